' Lists every digit translation returned by theSystem in a grid bound through bsDigitTranslation,
' with the row count in the status strip. It opens frmDigitTranslation under the same MDI parent,
' either to edit the current row or to add a new entry. ShowAddDigitTranslation reveals the Add
' button, then reuses the edit-mode loading path.
Imports BrameVo

Public Class frmSelectDigitTranslation
#Region "Public Procedure Show Add Mode"
    Friend Sub ShowAddDigitTranslation()
        btnAdd.Visible = True
        ShowDigitTranslation()
        ' The title is set after the form has already been shown by ShowDigitTranslation.
        Me.Text = "O.T.I.I.S. CBS - Add Digit Translation -"
    End Sub
#End Region

#Region "Public Procedure Show Edit Mode"
    Friend Sub ShowDigitTranslation()
        bsDigitTranslation.DataSource = theSystem.GetAllDigitTranslation()
        tssSelectDigitTranslation.Text = String.Empty

        LoadDataView()
        Me.Show()
    End Sub
#End Region

#Region "Private Sub Routine"
    Private Sub LoadDataView()
        ' With auto-generation off, only columns already defined on the grid are displayed.
        dgObretroPrefix.AutoGenerateColumns = False
        dgObretroPrefix.DataSource = bsDigitTranslation
        tssSelectDigitTranslation.Text = "No of Digit Translation: " & CStr(bsDigitTranslation.Count)
    End Sub

#End Region

#Region "Event Raise"
    ''' <summary>
    ''' A double-click on the grid runs the same path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgObretroPrefix.DoubleClick
        ' When no row is current, for example on an empty list, the status strip reports it
        ' instead of opening the editor.
        If dgObretroPrefix.CurrentRow Is Nothing Then
            tssSelectDigitTranslation.Text = "Invalid selection. Data Not Found"
        Else
            Dim form As New frmDigitTranslation
            form.MdiParent = MdiParent
            form.ShowEdit(New DigitTranslation(dgObretroPrefix.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim form As New frmDigitTranslation
        form.MdiParent = MdiParent
        form.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
