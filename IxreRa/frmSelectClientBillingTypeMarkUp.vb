' Lists client billing type mark ups, filtered by site, client, billing type, prefix and a keyword
' search, and opens a chosen one for editing or a new one for adding. ShowClientBillingTypeMarkUp
' fetches the view, fills every combo with a "-- Select All --" entry at index 0 followed by its
' collection, and applies the filters once before wiring the change handlers. Each Selected
' property turns a combo index back into an object by subtracting one, so each combo must list
' items in the same order as its source collection. Any filter change, or the Search button,
' funnels into LoadDataView, which pushes all selections into the view and rebinds the grid.
Imports BrameVo
Public Class frmSelectClientBillingTypeMarkUp
    Private WithEvents theView As ClientBillingTypeMarkUpView

    ''' <summary>
    ''' Indexes 0, 1 and 2 map to ClientCode, CompanyName and ClientID; any other index, including
    ''' -1 when nothing is chosen, falls back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ClientBillingTypeMarkUpView.ClientBillingTypeMarkUpSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ClientBillingTypeMarkUpView.ClientBillingTypeMarkUpSearchFiledEnum.ClientCode
                Case 1
                    Return ClientBillingTypeMarkUpView.ClientBillingTypeMarkUpSearchFiledEnum.CompanyName
                Case 2
                    Return ClientBillingTypeMarkUpView.ClientBillingTypeMarkUpSearchFiledEnum.ClientID
                Case Else
                    Return ClientBillingTypeMarkUpView.ClientBillingTypeMarkUpSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Index 0 is the "Select All" entry, so 0 or -1 gives Nothing, meaning no site filter; index 3
    ''' gives Sites(2).
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If

            Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
        End Get
    End Property

    ''' <summary>
    ''' The client combo holds only the selected site's clients, so the lookup goes through
    ''' SelectedSite and yields Nothing when no site is chosen.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If SelectedSite IsNot Nothing Then
                Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Same offset of one as the site combo, against theSystem.BillingTypes.
    ''' </summary>
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    ''' <summary>
    ''' The Add button is made visible before the shared setup runs, and the window title is set
    ''' afterwards.
    ''' </summary>
    Friend Sub ShowAddClientBillingTypeMarkUp()
        btnAdd.Visible = True
        ShowClientBillingTypeMarkUp()
        Me.Text = "O.T.I.I.S. CBS - Add Client Billing Type Mark Up -"
    End Sub
    Friend Sub ShowClientBillingTypeMarkUp()
        theView = theSystem.GetAllClientBillingTypeMarkUp()

        LoadSite()
        LoadClient()
        LoadBillingType()
        LoadObretroPrefix()
        ' Set before LoadDataView so SelectedSearchColumn reads a real index.
        cboSearchBy.SelectedIndex = 0
        tssSelectClientBillingTypeMarkUp.Text = String.Empty
        LoadDataView()

        ' Handlers are attached only after the combos are filled, so the index resets inside the
        ' Load methods do not each trigger a grid reload.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboBillingType.SelectedIndexChanged, AddressOf cboBillingType_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged

        Show()

        cboSite.Focus()

    End Sub
    ''' <summary>
    ''' A Nothing selection is passed through as-is, which the view treats as "all" for that field;
    ''' the keyword is trimmed before use.
    ''' </summary>
    Private Sub LoadDataView()

        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.BillingType = SelectedBillingType
        theView.ObretroPrefix = SelectedObretroPrefix

        theView.RowFilter = txtKeyword.Text.Trim
        ' The search column is passed as the enum member name, for example "CompanyName" when
        ' "Client Name" is chosen.
        theView.SearchCol = SelectedSearchColumn.ToString

        theView.RefreshFilter()

        bsSelectClientBillingTypeMarkUp.DataSource = theView

        ' Keeps the grid to the columns defined on it instead of generating one per property of
        ' the bound items.
        dgClientBillingTypeMarkUp.AutoGenerateColumns = False
        dgClientBillingTypeMarkUp.DataSource = bsSelectClientBillingTypeMarkUp

        tssSelectClientBillingTypeMarkUp.ForeColor = Color.Black
        tssSelectClientBillingTypeMarkUp.Text = "No of Client Billing Type Mark Ups: " & bsSelectClientBillingTypeMarkUp.Count()

    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Select All --")

        For Each otiissite As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(otiissite.SiteName)
        Next
        ' The placeholder entry means the count is at least one here.
        If cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Select All --")

        If SelectedSite IsNot Nothing Then
            For Each siteClient As Client In SelectedSite.Clients
                cboClient.Items.Add(siteClient.CompanyName)
            Next
        End If
        If cboClient.Items.Count > 0 Then
            cboClient.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("-- Select All --")

        For Each billingTypeItem As BillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(billingTypeItem.Name)
        Next
        cboBillingType.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Select All --")
        For Each servprefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(servprefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The client list must be rebuilt first, because client indexes refer to the previous
        ' site's Clients collection.
        LoadClient()
        LoadDataView()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClientBillingTypeMarkUp.DoubleClick
        ' CurrentRow is Nothing when the filtered grid is empty, so a red status message is shown
        ' instead of opening a form.
        If dgClientBillingTypeMarkUp.CurrentRow Is Nothing Then
            tssSelectClientBillingTypeMarkUp.ForeColor = Color.Red
            tssSelectClientBillingTypeMarkUp.Text = "Invalid selection. Data Not Found"
        Else
            Dim markUpForm As New frmClientBillingTypeMarkUp
            markUpForm.MdiParent = MdiParent
            ' The row's bound item is handed back to the view to obtain the mark up object for
            ' editing.
            markUpForm.ShowEdit(theView.GetClientBillingTypeMarkUp(dgClientBillingTypeMarkUp.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim markUpForm As New frmClientBillingTypeMarkUp
        markUpForm.MdiParent = MdiParent
        ' The new record is prefilled from the current filters; any of them may be Nothing when
        ' "Select All" is chosen.
        markUpForm.ShowAdd(SelectedSite, SelectedClient, SelectedObretroPrefix, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed and then disposed explicitly.
        Close()
        Dispose()

    End Sub
End Class
