' Read-only wrapper exposing the ID and name of one tblRateTypeRow from the call dataset; only
' friend code can create it.
Imports LordaNor
Public Class RateType
    Private _Row As CBSCallDataSet.tblRateTypeRow

    ReadOnly Property RateTypeID() As Integer
        Get
            Return _Row.RateTypeID
        End Get
    End Property
    ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblRateTypeRow)
        _Row = aRow
    End Sub
End Class
