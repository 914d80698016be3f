''' <summary>
''' A form for browsing international country prefixes: it fills a grid from a view object taken
''' from theSystem, filters it by billing type, search column and keyword, and opens a
''' frmInternationalCountryPrefix form to edit the chosen row or add a new one.
''' ShowInternationalCountryPrefix has to run first, because it loads theView, which LoadDataView
''' then configures and rebinds each time the billing type changes, Enter is pressed in the keyword
''' box, or Search is clicked. A change in cboSearchBy alone does not refilter; it takes effect on
''' the next reload.
''' </summary>
Public Class frmSelectInternationalCountryPrefix

    Private CurrentMode As Mode

    Private WithEvents theView As BrameVo.InternationalCountryPrefixView

    ''' <summary>
    ''' Index 0 maps to RegionAreaPrefix and index 1 to Destination. Any other index, including -1
    ''' before a selection is made, falls back to RegionAreaPrefix.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As BrameVo.InternationalCountryPrefixView.InternationalCountryPrefixSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.InternationalCountryPrefixView.InternationalCountryPrefixSearchFiledEnum.RegionAreaPrefix
                Case 1
                    Return BrameVo.InternationalCountryPrefixView.InternationalCountryPrefixSearchFiledEnum.Destination
                Case Else
                    Return BrameVo.InternationalCountryPrefixView.InternationalCountryPrefixSearchFiledEnum.RegionAreaPrefix
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            ' Combo index 0 is the "- Select All -" entry and -1 means no selection. Both return
            ' Nothing.
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            End If
            ' The combo list is offset by one from theSystem.BillingTypes. For example, combo
            ' index 2 maps to BillingTypes(1).
            Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
        End Get
    End Property

#Region " Mode Control "
    Private Enum Mode
        Dialog
    End Enum
#End Region

#Region " Show Screen "
    Friend Sub ShowAddInternationalCountryPrefix()
        btnAdd.Visible = True
        Me.ShowInternationalCountryPrefix()
        Me.Text = "O.T.I.I.S. CBS - Add International Country Prefix -"
    End Sub

    Friend Sub ShowInternationalCountryPrefix()
        ' theView must be assigned before LoadBillingType, because setting the combo index raises
        ' SelectedIndexChanged, which calls LoadDataView on theView.
        theView = theSystem.GetAllInternationalCountryPrefix()
        Me.LoadBillingType()
        Me.LoadDataView()
        cboSearchBy.SelectedIndex = 0
        Me.Show()
    End Sub
#End Region

    ''' <summary>
    ''' Every call pushes all current filter inputs into the shared theView and rebinds it, so the
    ''' status count reflects the filtered row count.
    ''' </summary>
    Private Sub LoadDataView()
        theView.BillingType = Me.SelectedBillingType
        theView.InternationalCountryPrefixSearchType = Me.SelectedSearchColumn
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = Me.SelectedSearchColumn.ToString
        Me.bsInternationalCountryPrefix.DataSource = theView
        Me.dgInternationalCountryPrefix.AutoGenerateColumns = False
        Me.dgInternationalCountryPrefix.DataSource = Me.bsInternationalCountryPrefix
        Me.tssSelectInternationalCountryPrefix.Text = "No of InternationalCountry Prefix: " & bsInternationalCountryPrefix.Count
    End Sub

    Private Sub LoadBillingType()
        Dim aBillingType As BrameVo.BillingType
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Select All -")
        For Each aBillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next
        If cboBillingType.Items.Count > 0 Then
            ' Clear resets the index to -1, so this assignment fires the SelectedIndexChanged
            ' handler and reloads the grid.
            cboBillingType.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Shared by the Select button and by a grid double-click. CurrentRow is Nothing when the grid
    ''' has no rows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgInternationalCountryPrefix.DoubleClick
        If dgInternationalCountryPrefix.CurrentRow Is Nothing Then
            Me.tssSelectInternationalCountryPrefix.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim frm As frmInternationalCountryPrefix
        frm = New frmInternationalCountryPrefix
        frm.MdiParent = Me.MdiParent
        ' Region prefixes go in the first ShowEdit argument and area prefixes in the second, with
        ' Nothing passed in the other.
        If theView.IsAreaPrefix(dgInternationalCountryPrefix.CurrentRow.DataBoundItem) = False Then
            frm.ShowEdit(theView.GetRegionPrefix(dgInternationalCountryPrefix.CurrentRow.DataBoundItem), Nothing)
        Else
            frm.ShowEdit(Nothing, theView.GetAreaPrefix(dgInternationalCountryPrefix.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As frmInternationalCountryPrefix
        frm = New frmInternationalCountryPrefix()
        frm.MdiParent = Me.MdiParent
        ' Under "- Select All -" the add form receives Nothing.
        frm.ShowAdd(Me.SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKeyword.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

End Class
