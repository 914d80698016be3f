' Lists area prefixes in a grid, filtered by a keyword against a chosen column, and opens the area
' prefix form for an edit or an add. ShowAreaPrefix resets the status text and search column, then
' loads and shows the form. LoadDataView fetches a fresh view each time; the Search button and the
' Enter key both rerun it with the current keyword. Select and a grid double-click pass the
' current row to an edit form, and Add opens a blank one, both under this form's MDI parent.
Imports System.Windows.Forms
Imports BrameVo

Public Class frmSelectAreaPrefix

#Region " Declare theView "
    Private WithEvents theView As AreaPrefixView
#End Region

#Region " Show AreaPrefix "

    ''' <summary>
    ''' btnAdd is made visible here only; ShowAreaPrefix alone leaves it as designed. The title is
    ''' set after the form is shown.
    ''' </summary>
    Friend Sub ShowAddAreaPrefix()
        btnAdd.Visible = True
        ShowAreaPrefix()
        Me.Text = "O.T.I.I.S. CBS - Add Area Prefix -"
    End Sub

    Friend Sub ShowAreaPrefix()
        tssSelectAreaPrefix.Text = String.Empty
        ' This sets index 0 before LoadDataView reads SelectedSearchColumn, so each open starts on
        ' the first column.
        cboSearchBy.SelectedIndex = 0
        LoadDataView()
        Me.Show()
    End Sub

#End Region

#Region " LoadDataView "

    Private Sub LoadDataView()
        ' A new view is requested on every load, so earlier filter settings do not carry over, and
        ' select uses this latest view.
        theView = theSystem.GetAllAreaPrefix()
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString
        bsAreaPrefix.DataSource = theView
        dgAreaPrefix.AutoGenerateColumns = False
        dgAreaPrefix.DataSource = bsAreaPrefix
        tssSelectAreaPrefix.Text = "No of Area Prefix: " & bsAreaPrefix.Count
    End Sub

#End Region

#Region " Search Selection "

    Private ReadOnly Property SelectedSearchColumn() As AreaPrefixView.AreaPrefixSearchFiledEnum
        Get
            ' The cases follow the order of the cboSearchBy items: "Country" (0) searches
            ' ISOCountryName and "Area" (1) searches AreaName. Reordering those items changes which
            ' column is searched. Any other index, such as -1 with nothing picked, falls back to
            ' ISOCountryName.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return AreaPrefixView.AreaPrefixSearchFiledEnum.ISOCountryName
                Case 1
                    Return AreaPrefixView.AreaPrefixSearchFiledEnum.AreaName
                Case Else
                    Return AreaPrefixView.AreaPrefixSearchFiledEnum.ISOCountryName
            End Select
        End Get
    End Property

#End Region

#Region " btnSearch_Click "

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

#End Region

#Region " btnSelect_Click "

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgAreaPrefix.DoubleClick
        ' An empty result, such as a keyword that matches nothing, leaves no current row.
        If dgAreaPrefix.CurrentRow Is Nothing Then
            tssSelectAreaPrefix.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim _AreaPrefix As New frmAreaPrefix
        _AreaPrefix.MdiParent = MdiParent
        ' The bound item is resolved through theView, the same view the grid is bound to.
        _AreaPrefix.ShowEdit(theView.GetAreaPrefix(dgAreaPrefix.CurrentRow.DataBoundItem))

    End Sub

#End Region

#Region " btnAdd_Click "

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim _AreaPrefix As New frmAreaPrefix
        _AreaPrefix.MdiParent = MdiParent
        _AreaPrefix.ShowAdd()
    End Sub

#End Region

#Region " btnClose_Click "

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region " txtKeyword_KeyDown "

    Private Sub txtKeyword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

#End Region

End Class
