' Read-only wrapper over a client type view row, exposing its numeric ClientType column as
' ClientTypeID together with its description.
Imports LordaNor
Public Class ClientType
    Private _Row As CBSDataSet.view_CYRETRAStblClientTypeRow
    Public ReadOnly Property ClientTypeID() As Integer
        Get
            Return _Row.ClientType
        End Get
    End Property
    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblClientTypeRow)
        _Row = aRow
    End Sub

End Class
