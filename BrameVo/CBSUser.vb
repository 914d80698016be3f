Imports LordaNor
''' <summary>
''' Read-only wrapper over one CBS user row. Its Username is what the Add methods write into the
''' CreatedBy and UpdatedBy audit fields.
''' </summary>
Public Class CBSUser
    Private _Row As CBSDataSet.tblCBSUserRow

    Public ReadOnly Property Username() As String
        Get
            Return _Row.Username
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.tblCBSUserRow)
        _Row = aRow
    End Sub
End Class
