' Read-only wrapper over an extension view row, exposing the extension number and a Location built
' from the row's parent location row when the object is created. The Friend constructor takes a
' typed row. The public one takes a bound DataRowView, which must wrap an extension row or an
' InvalidCastException is raised.
Imports LordaNor
Public Class Extension
    Private _Row As CBSDataSet.view_MELDATIXExtensionRow
    Private _Location As Location
    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property
    Public ReadOnly Property ExtensionNo() As String
        Get
            Return _Row.ExtensionNo
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.view_MELDATIXExtensionRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
    End Sub
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.view_MELDATIXExtensionRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.view_MELDATIXExtensionRow)
            _Location = New Location(_Row.view_CYRETRAStblLocationRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
