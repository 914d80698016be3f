' Shows a modal list of extensions, filtered by keyword, and returns the one the user picks. A
' caller runs ShowExtension, which fills the grid and blocks until the dialog closes, then reads
' SelectedExtension when DialogResult is OK; Search reloads the same list.
Imports BrameVo
Public Class frmSelectExtension
    Private _Extension As Extension

#Region "Property"
    Public ReadOnly Property SelectedExtension() As Extension
        Get
            Return _Extension
        End Get
    End Property
#End Region
#Region "Subs"
    Friend Sub ShowExtension()
        bsExtension.DataSource = theSystem.GetAllExtension(txtKeyword.Text.Trim)
        LoadDataView()
        Me.ShowDialog()
    End Sub
#End Region
#Region "Private Function"
    Private Sub LoadDataView()
        ' A blank keyword keeps the current list instead of querying again.
        If txtKeyword.Text.Trim.Length > 0 Then
            bsExtension.DataSource = theSystem.GetAllExtension(txtKeyword.Text.Trim)
        End If
        ' Columns come from the designer, not from the bound items' properties.
        dgExtension.AutoGenerateColumns = False
        dgExtension.DataSource = bsExtension
        tssSelectMELDATIXClient.Text = "No of MELDATIX Client: " & bsExtension.Count
    End Sub
#End Region


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, _
    dgExtension.DoubleClick

        ' With no current row, such as an empty list, the dialog stays open with a status message.
        If dgExtension.CurrentRow Is Nothing Then
            tssSelectMELDATIXClient.Text = "Invalid selection. Data Not Found"
        Else
            _Extension = New Extension(dgExtension.CurrentRow.DataBoundItem)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub
End Class
