''' <summary>
''' Shows every time band type from theSystem in a grid, and opens frmTimeBandType as a sibling MDI
''' child to edit the chosen row or add a new one. ShowAddTimeBandType makes the Add button visible,
''' then calls ShowTimeBandType, which binds the data, updates the status count and shows the form.
''' </summary>
Public Class frmSelectTimeBandType

    Friend Sub ShowAddTimeBandType()

        btnAdd.Visible = True
        ShowTimeBandType()
        Me.Text = "O.T.I.I.S. CBS - Add Time Band Type -"

    End Sub

    Friend Sub ShowTimeBandType()

        bsTimeBandType.DataSource = theSystem.GetAllTimeBandType()
        tssSelectTimeBandType.Text = String.Empty
        LoadDataView()
        Me.Show()

    End Sub

    Private Sub LoadDataView()

        ' Only the columns defined in the designer appear; the bound object's properties add none.
        dgTimeBandType.AutoGenerateColumns = False
        dgTimeBandType.DataSource = bsTimeBandType
        tssSelectTimeBandType.Text = "No of Time Band Types: " & bsTimeBandType.Count

    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTimeBandType.DoubleClick

        ' CurrentRow is Nothing when the grid has no rows.
        If dgTimeBandType.CurrentRow Is Nothing Then
            tssSelectTimeBandType.Text = "Invalid selection. Data Not Found"
        Else
            Dim oTimeBandType As New frmTimeBandType
            oTimeBandType.MdiParent = Me.MdiParent
            oTimeBandType.ShowEdit(New BrameVo.TimeBandType(dgTimeBandType.CurrentRow.DataBoundItem))
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim oTimeBandType As New frmTimeBandType
        oTimeBandType.MdiParent = Me.MdiParent
        oTimeBandType.ShowAdd()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
        Me.Dispose()

    End Sub

End Class
