' A Windows form that lists client country rates from a view fetched from theSystem and lets the
' user narrow them by site, client, ISO country, prefix, time band type and keyword, then opens
' frmClientCountryRate to edit or add one. ShowClientCountryRate, or ShowAddClientCountryRate
' which also shows the Add button, fills each combo with a leading "- Select All -" entry, applies
' the filter and only then wires the combo change handlers. The Selected properties turn combo
' indices back into collection items by skipping that leading entry. LoadDataView is the single
' path that pushes those selections into the view and rebinds the grid.
Imports BrameVo.ClientCountryRateView
Public Class frmSelectClientCountryRate

    Private WithEvents theView As BrameVo.ClientCountryRateView

    ''' <summary>
    ''' Maps the search combo position to a search field: 0 is ClientCode, 1 is CompanyName and 2 is
    ''' ClientID. Any other index, including -1 with nothing selected, falls back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As BrameVo.ClientCountryRateView.ClientCountryRateSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0 : Return ClientCountryRateSearchFiledEnum.ClientCode
                Case 1 : Return ClientCountryRateSearchFiledEnum.CompanyName
                Case 2 : Return ClientCountryRateSearchFiledEnum.ClientID
                Case Else : Return ClientCountryRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the "- Select All -" entry and gives Nothing. Otherwise one is
            ' subtracted, so index 3 returns Sites(2).
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            ' The index lines up with SelectedSite.Clients because LoadClient builds the list from
            ' that same site. With no site chosen, the list holds only the all entry, so this
            ' returns Nothing.
            Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
        End Get
    End Property
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property

#Region "Center methods"

    Friend Sub ShowAddClientCountryRate()
        btnAdd.Visible = True
        ShowClientCountryRate()
        Me.Text = "O.T.I.I.S. CBS - Add Client Country Rate -"
    End Sub

    Friend Sub ShowClientCountryRate()
        ' A fresh view is fetched on each call, replacing any earlier one and its filters.
        theView = theSystem.GetAllClientCountryRate

        tssSelectClientCountryRate.Text = String.Empty

        'Load search criterial
        cboSearchBy.SelectedIndex = 0
        'Load parameter
        Call LoadSite()
        ' Must follow LoadSite because it reads SelectedSite. With the site reset to the all
        ' entry, the client list holds only "- Select All -".
        Call LoadClient()
        Call LoadISOCountry()
        Call LoadObretroPrefix()
        Call LoadTimeBandType()
        ' Runs after every combo has been reset, so the first filter uses the all entries and the
        ' ClientCode search column.
        Call LoadDataView()


        ' Handlers are attached here rather than with Handles, so the Load calls above can reset
        ' their combos without each reset calling LoadDataView.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    ''' <summary>
    ''' Copies each selection into the view, using Nothing for an all entry, together with the
    ''' trimmed keyword and search column. RefreshFilter then applies them before the grid is
    ''' rebound.
    ''' </summary>
    Private Sub LoadDataView()
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ISOCountry = SelectedISOCountry
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        theView.RowFilter = txtKeyword.Text.Trim
        ' Passes the enum member's name as text, for example "CompanyName".
        theView.SearchCol = SelectedSearchColumn.ToString
        theView.RefreshFilter()


        bsClientCountryRate.DataSource = theView
        ' Turning off AutoGenerateColumns keeps the grid on its designer-defined columns.
        dgClientCountryRate.AutoGenerateColumns = False
        dgClientCountryRate.DataSource = bsClientCountryRate

        tssSelectClientCountryRate.ForeColor = Color.Black
        ' The count is read from the binding source after the refresh, so it reflects the filtered
        ' rows.
        tssSelectClientCountryRate.Text = "No of Client Country Rates: " & bsClientCountryRate.Count
    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")

        For Each theSite As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")
        ' Clients are listed only when a specific site is chosen.
        If SelectedSite Is Nothing = False Then
            For Each theClient As BrameVo.Client In SelectedSite.Clients
                cboClient.Items.Add(theClient.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- Select All -")

        For Each isoCountry As BrameVo.ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(isoCountry.CountryName)
        Next
        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")

        For Each obretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(obretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")

        For Each timeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(timeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

#End Region

#Region "Control events"

    ''' <summary>
    ''' Only rebuilds the client list. Any grid refresh comes from the client combo's handler if the
    ''' rebuild changes its selection.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Reload data in Client Combo box
        Call LoadClient()
    End Sub
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' The keyword and search column take effect only here or when a filter combo changes.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Call LoadDataView()
    End Sub

    ''' <summary>
    ''' Shared by the Select button and a grid double-click. With no current row, for example an
    ''' empty grid, the status bar turns red and no form opens.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClientCountryRate.DoubleClick
        If dgClientCountryRate.CurrentRow Is Nothing Then
            tssSelectClientCountryRate.ForeColor = Color.Red
            tssSelectClientCountryRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim fr As New frmClientCountryRate
        fr.MdiParent = Me.MdiParent
        ' The view converts the row's bound item into the rate object that the edit form receives.
        fr.ShowEdit(theView.GetClientCountryRate(dgClientCountryRate.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is blocked until at least one ISO country exists.
        If theSystem.ISOCountries.Count <= 0 Then
            CBSMessageBox.Show("There is no ISO Country in the system. Please add new ISO Country.", _
                                "Add New ISO Country", _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim fr As New frmClientCountryRate
        fr.MdiParent = Me.MdiParent
        ' The current filter selections pre-fill the new rate, with Nothing passed for any combo
        ' left on its all entry.
        fr.ShowAdd(SelectedSite, SelectedClient, SelectedISOCountry, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
