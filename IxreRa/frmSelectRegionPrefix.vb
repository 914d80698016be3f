' Lists region prefixes from theSystem in a grid, filtered by billing type, search column and
' keyword, and either opens an editor for the chosen row or hands it back to a modal caller. The
' three Show methods fetch a fresh view, reset the search controls and fill the billing combo
' before binding. LoadDataView pushes the current filter choices onto theView and rebinds the grid
' whenever the billing type, the search button or Enter in the keyword box triggers it.
' CurrentMode decides what a selection does.
Imports BrameVo

Public Class frmSelectRegionPrefix
    Dim WithEvents theView As RegionPrefixView
    Private ReadOnly Property SelectedSearchColumn() As RegionPrefixView.RegionPrefixSearchFiledEnum
        Get
            ' Index 0 maps to Prefix and 1 to ISOCountryName; any other index, including -1 when
            ' nothing is selected, falls back to Prefix.
            Select Case (cboSearchBy.SelectedIndex)
                Case 0
                    Return RegionPrefixView.RegionPrefixSearchFiledEnum.Prefix
                Case 1
                    Return RegionPrefixView.RegionPrefixSearchFiledEnum.ISOCountryName
                Case Else
                    Return RegionPrefixView.RegionPrefixSearchFiledEnum.Prefix
            End Select
        End Get
    End Property
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Index 0 is the "- Select All -" entry added by LoadBillingType, so item n maps to
            ' BillingTypes(n - 1); e.g. index 2 gives BillingTypes(1).
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            End If
        End Get
    End Property
    Public ReadOnly Property MyRegionPrefix() As RegionPrefix
        Get
            Return _SelectedRegionPrefix
        End Get
    End Property
    ''' <summary>
    ''' Assigned only by btnSelect_Click in Dialog mode, so it stays Nothing if the dialog closes
    ''' without a selection.
    ''' </summary>
    Public _SelectedRegionPrefix As RegionPrefix
    Private CurrentMode As Mode
    Private Enum Mode
        ' Not 0: CurrentMode starts at 0 when the list is opened from the menu.
        Dialog = 1
    End Enum
    Friend Sub ShowAddRegionPrefix()
        btnAdd.Visible = True
        ShowRegionPrefix()
        Me.Text = "O.T.I.I.S. CBS - Add Region Prefix -"
    End Sub

    Friend Sub ShowRegionPrefix()
        ' Each call replaces theView with a fresh result from theSystem.
        theView = theSystem.GetAllRegionPrefix
        cboSearchBy.SelectedIndex = 0
        tssSelectRegionPrefix.Text = String.Empty
        ' Clearing the combo resets its index, so setting it back to 0 here also runs LoadDataView
        ' through the SelectedIndexChanged handler.
        LoadBillingType()
        LoadDataView()
        Me.Show()
    End Sub

    Friend Sub ShowDialogRegionPrefix()
        ' Nothing resets CurrentMode, so this form instance keeps returning selections instead of
        ' opening editors.
        CurrentMode = Mode.Dialog
        theView = theSystem.GetAllRegionPrefix
        cboSearchBy.SelectedIndex = 0
        tssSelectRegionPrefix.Text = String.Empty
        LoadBillingType()
        LoadDataView()
        ShowDialog()

    End Sub
    Private Sub LoadDataView()
        theView.BillingType = SelectedBillingType
        theView.RegionPrefixSearchType = SelectedSearchColumn
        theView.RowFilter = txtKeyword.Text.Trim
        ' Receives the enum member name, e.g. "Prefix" or "ISOCountryName".
        theView.SearchCol = SelectedSearchColumn.ToString
        bsRegionPrefix.DataSource = theView
        dgRegionPrefix.AutoGenerateColumns = False
        dgRegionPrefix.DataSource = bsRegionPrefix
        tssSelectRegionPrefix.Text = "No of Region Prefix: " & bsRegionPrefix.Count()
    End Sub
    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Select All -")
        Dim bt As BillingType
        For Each bt In theSystem.BillingTypes
            cboBillingType.Items.Add(bt.Name)
        Next
        If cboBillingType.Items.Count > 0 Then
            cboBillingType.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgRegionPrefix.DoubleClick
        ' An empty grid, e.g. after a keyword matches nothing, leaves no current row.
        If dgRegionPrefix.CurrentRow Is Nothing Then
            tssSelectRegionPrefix.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        If CurrentMode <> Mode.Dialog Then
            Dim theFrmRegionPrefix As New frmRegionPrefix()
            theFrmRegionPrefix.MdiParent = Me.MdiParent
            ' The editor opens as a sibling MDI child under this form's parent.
            theFrmRegionPrefix.ShowEdit(theView.GetRegionPrefix(dgRegionPrefix.CurrentRow.DataBoundItem))
        Else
            _SelectedRegionPrefix = theView.GetRegionPrefix(dgRegionPrefix.CurrentRow.DataBoundItem)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theFrmRegionPrefix As New frmRegionPrefix()
        theFrmRegionPrefix.MdiParent = Me.MdiParent
        ' Passes Nothing when "- Select All -" is chosen.
        theFrmRegionPrefix.ShowAdd(Me.SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Once disposed, this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub
End Class
