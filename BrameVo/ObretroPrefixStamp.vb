' Read-only wrapper over one tblObretroPrefixStampRow from the call dataset. It exposes the row's
' location code, period code, prefix and name exactly as stored, and only friend code can create
' one by passing the row.
Imports LordaNor
Public Class ObretroPrefixStamp
    Private _Row As CBSCallDataSet.tblObretroPrefixStampRow
    ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property
    ReadOnly Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get
    End Property
    ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblObretroPrefixStampRow)
        _Row = aRow
    End Sub
End Class
