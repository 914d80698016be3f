' Lists international dial prefixes in a grid, filters them by a keyword against a chosen column,
' and opens a detail form to edit or add a prefix. Callers enter through
' ShowInternationalDialPrefix or ShowAddInternationalDialPrefix, which fetch the list from
' theSystem, reset the search controls and call LoadDataView. The Search button and the Enter key
' rerun the same filter. Detail forms share this form's MDI parent.
Imports BrameVo
Public Class frmSelectInternationalDialPrefix

#Region "Declaration"

    Private WithEvents theView As InternationalDialPrefixView
#End Region
    Friend Sub ShowAddInternationalDialPrefix()
        btnAdd.Visible = True
        ShowInternationalDialPrefix()
        Me.Text = "O.T.I.I.S. CBS - Add International Dial Prefix -"
    End Sub

    Friend Sub ShowInternationalDialPrefix()
        ' The list is fetched again on each call, replacing any earlier view.
        theView = theSystem.GetAllInternationalDialPrefix
        ' Index 0 must exist, because LoadDataView calls SelectedItem.ToString.
        cboSearchBy.SelectedIndex = 0
        tssSelectInternationalDialPrefix.Text = String.Empty
        lblCountry.Text = theSystem.CurrentLocation.City.Country.Description
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()

        ' Keyword and column are both set before RefreshFilter so the refresh applies them
        ' together.
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = cboSearchBy.SelectedItem.ToString
        theView.RefreshFilter()

        bsInternationalDialPrefix.DataSource = theView
        dgInternationalDialPrefix.AutoGenerateColumns = False
        dgInternationalDialPrefix.DataSource = bsInternationalDialPrefix
        ' The count is read from the binding source after filtering, so it counts the rows
        ' currently shown.
        tssSelectInternationalDialPrefix.Text = "No of International Dial Prefix: " & bsInternationalDialPrefix.Count
    End Sub

    ''' <summary>
    ''' Also handles grid double-clicks. When there is no current row, such as in an empty grid,
    ''' only a status message is set.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgInternationalDialPrefix.DoubleClick
        If dgInternationalDialPrefix.CurrentRow Is Nothing Then
            tssSelectInternationalDialPrefix.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmInternationalDialPrefix
            frm.MdiParent = Me.MdiParent
            ' The row's bound item is passed to theView to obtain the prefix that is handed to
            ' ShowEdit.
            frm.ShowEdit(theView.GetInternationalDialPrefix(dgInternationalDialPrefix.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmInternationalDialPrefix
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then LoadDataView()
    End Sub

End Class
