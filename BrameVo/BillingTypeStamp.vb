''' <summary>
''' Read-only view of a tblBillingTypeStamp row in the call dataset, giving the location, period
''' code, billing type ID and name stored for it. ID returns the row's BillingTypeID, and only code
''' inside the assembly can construct it.
''' </summary>
Public Class BillingTypeStamp
    Private _Row As LordaNor.CBSCallDataSet.tblBillingTypeStampRow

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    Public ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property
    Public ReadOnly Property ID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
    End Property
    Public ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property

    Friend Sub New(ByVal aRow As LordaNor.CBSCallDataSet.tblBillingTypeStampRow)
        _Row = aRow
    End Sub
End Class
