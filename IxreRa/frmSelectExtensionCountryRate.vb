' Lets a user filter extension country rates by site, client, extension, ISO country, prefix, time
' band and keyword, then open one rate for editing or start a new rate. ShowExtensionCountryRate
' gets a fresh view from theSystem, fills six combo boxes that each start with "- Select All -",
' and fills the grid. Only after that does it attach the SelectedIndexChanged handlers. Site,
' client and extension form a cascade: changing the site refills the clients, which refills the
' extensions, which reloads the grid. Each Selected* property maps a combo index minus one into a
' collection on theSystem or on the parent selection.
Imports BrameVo
Public Class frmSelectExtensionCountryRate


    Private WithEvents theView As ExtensionCountryRateView

#Region "Properties"

    ''' <summary>
    ''' Maps the position in cboSearchBy to a search field, so the combo's item order must stay as
    ''' follows: client code, company name, client ID, extension. Any other index, including -1 when
    ''' nothing is chosen, falls back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum
        Get
            Select Case Me.cboSearchBy.SelectedIndex
                Case 0 : Return ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum.ClientCode
                Case 1 : Return ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum.CompanyName
                Case 2 : Return ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum.ClientID
                Case 3 : Return ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum.Extension
                Case Else
                    Return ExtensionCountryRateView.ExtensionCountryRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is the "- Select All -" entry, so combo index n maps to Sites(n - 1). For example,
    ''' index 3 gives Sites(2). Returning Nothing means no single site is chosen.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            If Me.cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites(Me.cboSite.SelectedIndex - 1), BrameVo.Site)
            Else
                ' -- This Site is Nothing -- '
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If Me.cboClient.SelectedIndex > 0 Then
                ' Safe to read SelectedSite.Clients here because LoadClient only adds client
                ' entries when a site is selected. When no site is selected, the client index can
                ' only be 0.
                Return CType(SelectedSite.Clients(Me.cboClient.SelectedIndex - 1), BrameVo.Client)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedExtensionAllocation() As ExtensionAllocation
        Get
            If Me.cboExtension.SelectedIndex > 0 Then
                ' SelectedClient is not Nothing whenever the extension index is above 0, because
                ' LoadExtensionAllocation only lists extensions for a chosen client.
                Return CType(SelectedClient.DistinctExtensions(Me.cboExtension.SelectedIndex - 1), ExtensionAllocation)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            If Me.cboISOCountry.SelectedIndex > 0 Then
                ' Same offset rule as the other selections: combo index n maps to entry n - 1 of
                ' the list that LoadISOCountry loaded.
                Return CType(theSystem.ISOCountries(Me.cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If Me.cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(theSystem.ObretroPrefix(Me.cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If Me.cboTimeBandType.SelectedIndex > 0 Then
                Return CType(theSystem.TimeBandTypes(Me.cboTimeBandType.SelectedIndex - 1), TimeBandType)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Makes the Add button visible and then reuses the normal setup, so the title set afterwards
    ''' replaces the plain browse title.
    ''' </summary>
    Friend Sub ShowAddExtensionCountryRate()
        Me.btnAdd.Visible = True

        ShowExtensionCountryRate()

        Me.Text = "O.T.I.I.S. CBS - Add Extension Country Rate -"
    End Sub

    Friend Sub ShowExtensionCountryRate()
        ' -- Inititate new view -- '

        Me.theView = theSystem.GetAllExtensionCountryRate()

        ' -- Display Filtering default criteria -- '
        Me.cboSearchBy.SelectedIndex = 0
        Me.tssSelectExtensionCountryRate.Text = String.Empty

        Me.lblLocation.Text = theSystem.CurrentLocation.Description
        ' The order matters here. LoadClient reads SelectedSite, which depends on LoadSite having
        ' filled cboSite. LoadExtensionAllocation in turn reads SelectedClient.
        LoadSite()
        LoadClient()
        LoadExtensionAllocation()

        LoadISOCountry()
        LoadObretroPrefix()
        LoadTimeBandType()

        ' The change handlers are not attached yet, so the grid must be filled explicitly once
        ' here.
        LoadDataView()

        ' The handlers are attached only after every combo is set to index 0, so the initial loads
        ' do not trigger repeated cascades or grid reloads.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboExtension.SelectedIndexChanged, AddressOf cboExtension_SelectedIndexChanged
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        Me.cboSite.Focus()

    End Sub

    ''' <summary>
    ''' Copies every filter into the view and then refreshes it. A combo left on "- Select All -"
    ''' passes Nothing for its criterion.
    ''' </summary>
    Private Sub LoadDataView()
        Me.theView.MELDATIXSite = Me.SelectedSite
        Me.theView.Client = Me.SelectedClient
        Me.theView.ExtensionAllocation = Me.SelectedExtensionAllocation
        Me.theView.ISOCountry = Me.SelectedISOCountry
        Me.theView.ObretroPrefix = Me.SelectedObretroPrefix
        Me.theView.TimeBandType = Me.SelectedTimeBandType

        Me.theView.RowFilter = Me.txtKeyword.Text.Trim
        ' The view receives the enum member's name as text, for example "CompanyName", and uses it
        ' as the search column.
        Me.theView.SearchCol = Me.SelectedSearchColumn.ToString
        Me.theView.RefreshFilter()
        ' -- Set datgrid binding to extension country rate data view -- '
        Me.bsExtensionCountryRate.DataSource = Me.theView

        ' -- Fill in datagrid -- '
        Me.dgExtensionCountryRate.AutoGenerateColumns = False
        ' AutoGenerateColumns is False, so the grid shows only the columns defined in the
        ' designer, bound through bsExtensionCountryRate.
        Me.dgExtensionCountryRate.DataSource = Me.bsExtensionCountryRate

        Me.tssSelectExtensionCountryRate.ForeColor = Color.Black
        ' The binding source count is the number of rows left after RefreshFilter, not the total
        ' number of rates.
        Me.tssSelectExtensionCountryRate.Text = "No of Extension Country Rates: " & Me.bsExtensionCountryRate.Count
    End Sub

    Private Sub LoadSite()
        Me.cboSite.Items.Clear()
        Me.cboSite.Items.Add("- Select All -")

        For Each siteItem As BrameVo.Site In theSystem.CurrentLocation.Sites
            Me.cboSite.Items.Add(siteItem.SiteName)
        Next

        ' Selecting index 0 leaves the site filter open. Once the handlers are attached, it also
        ' sets off the client refill through cboSite_SelectedIndexChanged.
        Me.cboSite.SelectedIndex = 0

    End Sub

    Private Sub LoadClient()
        Me.cboClient.Items.Clear()
        Me.cboClient.Items.Add("- Select All -")

        ' With no site chosen, the client list holds only "- Select All -", so no client, and
        ' therefore no extension, can be picked.
        If Not Me.SelectedSite Is Nothing Then
            For Each clientItem As BrameVo.Client In SelectedSite.Clients
                Me.cboClient.Items.Add(clientItem.CompanyName)
            Next
        End If

        ' Resetting to index 0 raises cboClient's change event once the handlers are attached,
        ' which carries the cascade on to the extension list.
        Me.cboClient.SelectedIndex = 0

    End Sub

    Private Sub LoadExtensionAllocation()
        Me.cboExtension.Items.Clear()
        Me.cboExtension.Items.Add("- Select All -")
        If Not Me.SelectedClient Is Nothing Then
            For Each extensionAllocItem As ExtensionAllocation In SelectedClient.DistinctExtensions
                Me.cboExtension.Items.Add(extensionAllocItem.Extension)
            Next
        End If
        ' Resetting the extension combo raises its change event, and that event is what finally
        ' reloads the grid after a site or client change.
        Me.cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadISOCountry()
        Me.cboISOCountry.Items.Clear()
        Me.cboISOCountry.Items.Add("- Select All -")
        For Each ISOCountryItem As BrameVo.ISOCountry In theSystem.ISOCountries
            Me.cboISOCountry.Items.Add(ISOCountryItem.CountryName)
        Next
        Me.cboISOCountry.SelectedIndex = 0

    End Sub

    Private Sub LoadObretroPrefix()
        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("- Select All -")
        For Each obretroPrefixItem As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(obretroPrefixItem.Name)
        Next
        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Me.cboTimeBandType.Items.Clear()
        Me.cboTimeBandType.Items.Add("- Select All -")
        For Each timeBandTypeItem As BrameVo.TimeBandType In theSystem.TimeBandType
            Me.cboTimeBandType.Items.Add(timeBandTypeItem.Name)
        Next
        Me.cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The site change does not reload the grid directly. The reload comes through the client and
    ''' extension resets further down the chain.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' -- Reload client comboBox Item
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' The keyword box and cboSearchBy have no change handlers, so their values take effect only
    ''' through this button.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. The current row's DataBoundItem is passed to the
    ''' view, which turns it into the rate that the edit form shows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionCountryRate.DoubleClick
        ' -- Is there anything being selected? -- '
        If Me.dgExtensionCountryRate.CurrentRow Is Nothing Then
            ' -- Display invalid selection on status strip -- '
            Me.tssSelectExtensionCountryRate.ForeColor = Color.Red
            ' Shown in red when no row is current, for example when the filter left the grid
            ' empty.
            Me.tssSelectExtensionCountryRate.Text = "Invalid selection. Data Not Found"
        Else
            ' -- Initiate new form -
            Dim extensionCountryRateForm As New frmExtensionCountryRate
            ' Uses the same MDI parent so the editor opens inside the same container window as
            ' this list.
            extensionCountryRateForm.MdiParent = Me.MdiParent

            ' -- Show data -- '
            extensionCountryRateForm.ShowEdit(Me.theView.GetExtensionCountryRate(Me.dgExtensionCountryRate.CurrentRow.DataBoundItem))
        End If
    End Sub

    ''' <summary>
    ''' A new rate needs at least one ISO country, so the editor is not opened when theSystem has
    ''' none.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' -- Check isocountry in the system -- '
        If theSystem.ISOCountries.Count <= 0 Then

            ' -- Display warning message -- '
            CBSMessageBox.Show("There is no ISO Country in the system. Please add new ISO Country.", _
                "Add New ISO Country", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Warning, _
                MessageBoxDefaultButton.Button1)

        Else

            ' -- Show form -- '
            Dim extensionCountryRateForm As New frmExtensionCountryRate
            ' The add form is pre-filled with the current filter selections. Any of them may be
            ' Nothing when its combo shows "- Select All -".
            extensionCountryRateForm.MdiParent = Me.MdiParent

            ' -- Call Add show for adding data -- '
            extensionCountryRateForm.ShowAdd(Me.SelectedSite, Me.SelectedClient, Me.SelectedExtensionAllocation, Me.SelectedISOCountry, Me.SelectedObretroPrefix, Me.SelectedTimeBandType)

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposes the form right after closing it, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
