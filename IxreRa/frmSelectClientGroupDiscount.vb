''' <summary>
''' Lets the user filter client group discounts by site, client, search column and keyword, then
''' open a chosen discount for editing or start a new one. ShowClientGroupDiscount fetches the view,
''' fills the site combo and then the client combo, applies the first filter, and only afterwards
''' attaches the combo change handlers. A site change refills the client combo, and a client change
''' or the Search button reapplies the filter. Both combos put "- Select All -" at index 0, so a
''' combo index maps to one less in the matching Sites or Clients list.
''' </summary>
Public Class frmSelectClientGroupDiscount

    Private WithEvents theView As BrameVo.ClientGroupDiscountView

    Private ReadOnly Property SelectedSearchColumn() As BrameVo.ClientGroupDiscountView.ClientGroupDiscountSearchFiledEnum
        Get
            ' Indexes 0 to 2 map to a column, and any other index, including -1 when nothing is
            ' chosen, falls back to ClientCode.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.ClientGroupDiscountView.ClientGroupDiscountSearchFiledEnum.ClientCode
                Case 1
                    Return BrameVo.ClientGroupDiscountView.ClientGroupDiscountSearchFiledEnum.CompanyName
                Case 2
                    Return BrameVo.ClientGroupDiscountView.ClientGroupDiscountSearchFiledEnum.ClientID
                Case Else
                    Return BrameVo.ClientGroupDiscountView.ClientGroupDiscountSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is "- Select All -" and gives Nothing, and index 3 gives Sites(2).
            If cboSite.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            ' Client entries come from SelectedSite.Clients in LoadClient, so the index only lines
            ' up while the site is the one the combo was filled from.
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            If Not SelectedSite Is Nothing Then
                Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Sub ShowAddClientGroupDiscount()
        ' The Add button is made visible only on this entry path, and the rest of the setup is
        ' shared with ShowClientGroupDiscount.
        btnAdd.Visible = True

        ShowClientGroupDiscount()

        Me.Text = "O.T.I.I.S. CBS - Add Client Group Discount -"
    End Sub

    Friend Sub ShowClientGroupDiscount()
        theView = theSystem.GetAllClientGroupDiscount
        tssSelectClientGroupDiscount.Text = String.Empty

        LoadSite()
        LoadClient()

        'default set to display by 
        cboSearchBy.SelectedIndex = 0
        'display
        LoadDataView()

        ' The handlers are attached only after both combos are filled and the first filter is
        ' shown, so the initial loading does not run these handlers.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub

    Private Sub LoadDataView()

        ' Site, client, keyword and search column must all be on the view before RefreshFilter
        ' applies them.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString

        theView.RefreshFilter()

        'assign back some value after reload the data
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString

        bsSelectClientGroupDiscount.DataSource = theView

        'set not to generate columns
        dgClientGroupDiscount.AutoGenerateColumns = False
        'set data source
        dgClientGroupDiscount.DataSource = bsSelectClientGroupDiscount

        tssSelectClientGroupDiscount.ForeColor = Color.Black
        ' The count comes from the binding source, so it reports the rows left after filtering.
        tssSelectClientGroupDiscount.Text = "No of Client Group Discounts: " & bsSelectClientGroupDiscount.Count

    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")

        For Each s As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(s.SiteName)
        Next

        ' This is always true after adding the "- Select All -" entry, so the site combo always
        ' starts at "- Select All -".
        If cboSite.Items.Count > 0 Then cboSite.SelectedIndex = 0

    End Sub

    Private Sub LoadClient()

        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")

        ' With no site chosen, the client list holds only "- Select All -".
        If Not SelectedSite Is Nothing Then

            For Each c As BrameVo.Client In SelectedSite.Clients
                cboClient.Items.Add(c.CompanyName)
            Next

        End If

        If cboClient.Items.Count > 0 Then cboClient.SelectedIndex = 0

    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'get new list of client when site change
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgClientGroupDiscount.DoubleClick, btnSelect.Click

        ' An empty grid has no current row, so the status turns red and nothing is opened.
        If dgClientGroupDiscount.CurrentRow Is Nothing Then
            tssSelectClientGroupDiscount.ForeColor = Color.Red
            tssSelectClientGroupDiscount.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim menu As New frmClientGroupDiscount
        menu.MdiParent = Me.MdiParent
        ' The view turns the bound row item into the discount object, and the edit form shares
        ' this form's MDI parent.
        menu.ShowEdit(theView.GetClientGroupDiscount(dgClientGroupDiscount.CurrentRow.DataBoundItem))

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim menu As New frmClientGroupDiscount
        menu.MdiParent = Me.MdiParent
        ' Either argument is Nothing when its combo is on "- Select All -".
        menu.ShowAdd(SelectedSite, SelectedClient)

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
