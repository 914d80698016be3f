''' <summary>
''' The form lists every obretro prefix in a grid bound through a BindingSource and opens
''' frmObretroPrefix as a child of the same MDI parent, either to edit the current row or to add a
''' new prefix. ShowAddObretroPrefix differs from ShowObretroPrefix only by making the Add button
''' visible and setting the title.
''' </summary>
Public Class frmSelectObretroPrefix

    Friend Sub ShowAddObretroPrefix()

        btnAdd.Visible = True
        ShowObretroPrefix()
        ' The title is set after ShowObretroPrefix has already called Show.
        Me.Text = "O.T.I.I.S. CBS - Add Obretro Prefix -"

    End Sub

    Friend Sub ShowObretroPrefix()

        bsObretroPrefix.DataSource = theSystem.GetAllObretroPrefix()
        tssSelectObretroPrefix.Text = String.Empty
        LoadDataView()
        Me.Show()

    End Sub

    Private Sub LoadDataView()

        ' Only the designer columns Prefix and Name are shown.
        dgObretroPrefix.AutoGenerateColumns = False
        dgObretroPrefix.DataSource = bsObretroPrefix
        ' The count is taken once, at bind time, and is not refreshed later.
        tssSelectObretroPrefix.Text = "No of Obretro Prefixes: " & bsObretroPrefix.Count

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgObretroPrefix.DoubleClick

        ' CurrentRow is Nothing when the grid is empty; the status text then reports this instead
        ' of opening an editor.
        If dgObretroPrefix.CurrentRow Is Nothing Then
            tssSelectObretroPrefix.Text = "Invalid selection. Data Not Found"
        Else
            Dim oObretroPrefix As New frmObretroPrefix
            oObretroPrefix.MdiParent = Me.MdiParent
            oObretroPrefix.ShowEdit(New BrameVo.ObretroPrefix(dgObretroPrefix.CurrentRow.DataBoundItem))
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim oObretroPrefix As New frmObretroPrefix
        oObretroPrefix.MdiParent = Me.MdiParent
        oObretroPrefix.ShowAdd()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
        Me.Dispose()

    End Sub

End Class
