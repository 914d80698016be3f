' Lists ISO countries in a grid filtered by a keyword on code or name, and opens add or edit forms
' under the same MDI parent. The status strip shows the row count or a selection error.
Imports BrameVo

Public Class frmSelectISOCountry

    Friend Sub ShowAddISOCountry()
        btnAdd.Visible = True
        Me.ShowISOCountry()
        Me.Text = "O.T.I.I.S. CBS - Add ISO Country -"
    End Sub

    Friend Sub ShowISOCountry()
        tssSelectISOCountry.Text = String.Empty
        LoadDataView()
        ' This reset comes after LoadDataView, so the first load uses whatever search index the
        ' combo already held.
        cboSearchBy.SelectedIndex = 0
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        Dim aryFilter As String = String.Empty
        ' Single quotes are doubled so a keyword like O'Neil becomes O''Neil inside the quoted
        ' like pattern.
        Dim keyword As String = txtKeyword.Text.Trim.Replace("'", "''")
        ' Any index other than 0 or 1 leaves the filter empty.
        If Me.cboSearchBy.SelectedIndex = 0 Then
            aryFilter = " ISOCountryCode like '%" & keyword & "%'"
        ElseIf Me.cboSearchBy.SelectedIndex = 1 Then
            aryFilter = " CountryName like '%" & keyword & "%'"
        End If

        bsISOCountry.DataSource = theSystem.GetAllISOCountry(aryFilter)
        dgISOCountry.AutoGenerateColumns = False
        dgISOCountry.DataSource = bsISOCountry
        tssSelectISOCountry.Text = "No of ISO Country: " & bsISOCountry.Count
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim nfrmISOCountry As New frmISOCountry
        nfrmISOCountry.MdiParent = Me.MdiParent
        nfrmISOCountry.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' A grid double-click is handled the same as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgISOCountry.DoubleClick
        If dgISOCountry.CurrentRow Is Nothing Then
            tssSelectISOCountry.Text = "Invalid selection. Data Not Found"
        Else
            Dim nfrmISOCountry As New frmISOCountry
            nfrmISOCountry.MdiParent = Me.MdiParent
            nfrmISOCountry.ShowEdit(New ISOCountry(dgISOCountry.CurrentRow.DataBoundItem))
        End If
    End Sub
End Class
