' Read-only wrapper around one tblTimeBandTypeStampRow; each property reads the held row on every
' call, so it shows later edits to that row.
Imports LordaNor.CBSCallDataSet

Public Class TimeBandTypeStamp
    Private _Row As tblTimeBandTypeStampRow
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
    Public ReadOnly Property TimeBandTypeID() As Integer
        Get
            Return _Row.TimeBandTypeID
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property

    ''' <summary>
    ''' Only code in the same assembly can create an instance.
    ''' </summary>
    Friend Sub New(ByVal aRow As tblTimeBandTypeStampRow)
        _Row = aRow
    End Sub


End Class
