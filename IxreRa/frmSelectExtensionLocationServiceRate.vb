' A WinForms picker that loads every extension location service rate into a filtered view and lets
' the user narrow it by site, client, extension, location service, prefix, time band and a
' keyword. Site, client and extension combos cascade: each one's list depends on the one above it.
' ShowExtensionLocationServiceRate must run before anything else, because it fetches theView,
' fills the combos and only then wires their change handlers. Every filter change ends in
' LoadDataView, which pushes the selections into theView and rebinds the grid. Select opens the
' chosen rate for editing, and Add opens a new rate seeded with the current selections.
Imports BrameVo.ExtensionLocationServiceRateView

Public Class frmSelectExtensionLocationServiceRate


#Region "Control Properties"

    ''' <summary>
    ''' Holds the view fetched in ShowExtensionLocationServiceRate, and is replaced each time that
    ''' method runs. LoadDataView and btnSelect_Click both read it, so it must be set before any
    ''' handler fires.
    ''' </summary>
    Private WithEvents theView As BrameVo.ExtensionLocationServiceRateView

    Private ReadOnly Property SelectedSearchColumn() As BrameVo.ExtensionLocationServiceRateView.ExtensionLocationServiceRateSearchFiledEnum
        Get
            ' Maps the combo position to a search field. Any other index, including -1 when
            ' nothing is chosen, falls back to ClientCode.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ExtensionLocationServiceRateSearchFiledEnum.ClientCode
                Case 1
                    Return ExtensionLocationServiceRateSearchFiledEnum.CompanyName
                Case 2
                    Return ExtensionLocationServiceRateSearchFiledEnum.ClientID
                Case 3
                    Return ExtensionLocationServiceRateSearchFiledEnum.Extension
                Case Else
                    Return ExtensionLocationServiceRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the "- Select All -" entry, so combo index n maps to collection item n-1
            ' (index 3 gives Sites.Item(2)). Zero or -1 returns Nothing, meaning no site filter.
            ' This works only while LoadSite fills the combo from the same collection in the same
            ' order.
            If cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites.Item(cboSite.SelectedIndex - 1), BrameVo.Site)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            ' Clients come from SelectedSite, so a non-zero index relies on LoadClient having
            ' added clients only for a selected site.
            If cboClient.SelectedIndex > 0 Then
                Return CType(SelectedSite.Clients.Item(cboClient.SelectedIndex - 1), BrameVo.Client)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedExtensionAllocation() As BrameVo.ExtensionAllocation
        Get
            ' Extensions come from SelectedClient.DistinctExtensions, the same list
            ' LoadExtensionAllocation adds after its placeholder.
            If cboExtension.SelectedIndex > 0 Then
                Return CType(SelectedClient.DistinctExtensions.Item(cboExtension.SelectedIndex - 1), BrameVo.ExtensionAllocation)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedLocationService() As BrameVo.LocationService
        Get
            If cboLocationService.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.LocationServices.Item(cboLocationService.SelectedIndex - 1), BrameVo.LocationService)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                ' Uses the same offset of one as the other selectors, matching LoadObretroPrefix,
                ' which also fills from theSystem.ObretroPrefix.
                Return CType(theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return CType(theSystem.TimeBandTypes.Item(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region "Methods"
    Friend Sub ShowAddExtensionLocationServiceRate()
        ' The Add button is shown only on this entry path. The title is set after the form is
        ' displayed.
        btnAdd.Visible = True
        ShowExtensionLocationServiceRate()
        Me.Text = "O.T.I.I.S. CBS - Add Extension Location Service Rate -"
    End Sub

    Friend Sub ShowExtensionLocationServiceRate()
        ' Loads the full rate set once; later filtering works on this view instead of reloading
        ' it.
        theView = theSystem.GetAllExtensionLocationServiceRate()

        ' Reset Message
        tssSelectExtensionLocationServiceRate.Text = String.Empty

        ' Display Current Location
        lblLocation.Text = theSystem.CurrentLocation.Description
        ' Order matters: LoadClient reads SelectedSite and LoadExtensionAllocation reads
        ' SelectedClient, so the parent combos must be filled and reset first. Each reset to index
        ' 0 makes the child lists hold only their placeholder.
        LoadSite()
        LoadClient()
        LoadExtensionAllocation()
        LoadLocationService()
        LoadObretroPrefix()
        LoadTimeBandType()
        LoadDataView()

        ' Defaults the search field to ClientCode. No change handler is wired for this combo, so
        ' it takes effect only on the next LoadDataView.
        cboSearchBy.SelectedIndex = 0

        ' Handlers are attached after the combos are loaded, so the initial resets to index 0 do
        ' not trigger cascades or extra refreshes.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboExtension.SelectedIndexChanged, AddressOf cboExtension_SelectedIndexChanged
        AddHandler cboLocationService.SelectedIndexChanged, AddressOf cboLocationService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadDataView()

        ' Each selector passes Nothing for "Select All", so that filter is left unset on the view.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ExtensionAllocation = SelectedExtensionAllocation
        theView.LocationService = SelectedLocationService
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType

        ' The trimmed keyword is matched against the field named by SearchCol, such as
        ' "CompanyName" from the enum's ToString.
        theView.RowFilter = txtKeyword.Text.Trim
        theView.SearchCol = SelectedSearchColumn.ToString

        ' Runs after every filter property is assigned, so the view filters once with the complete
        ' set.
        theView.RefreshFilter()

        bsExtensionLocationServiceRate.DataSource = theView

        ' Turned off so the grid keeps its designer-defined columns instead of generating one per
        ' bound property.
        dgExtensionLocationServiceRate.AutoGenerateColumns = False
        dgExtensionLocationServiceRate.DataSource = bsExtensionLocationServiceRate

        tssSelectExtensionLocationServiceRate.ForeColor = Color.Black
        ' The count comes from the binding source, so it reflects the rows left after filtering.
        tssSelectExtensionLocationServiceRate.Text = "No of Extension Location Service Rates: " & bsExtensionLocationServiceRate.Count
    End Sub

    Private Sub LoadSite()

        ' Clearing the items and then setting index 0 changes the selection. Once handlers are
        ' wired, this raises the change event, so picking a site cascades through LoadClient and
        ' LoadExtensionAllocation down to LoadDataView.
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        For Each site As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(site.SiteName)
        Next

        cboSite.SelectedIndex = 0

    End Sub

    Private Sub LoadClient()

        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")

        ' With no site chosen, only the placeholder is listed, which keeps SelectedClient
        ' returning Nothing.
        If Not SelectedSite Is Nothing Then
            For Each client As BrameVo.Client In SelectedSite.Clients
                cboClient.Items.Add(client.CompanyName)
            Next
        End If

        cboClient.SelectedIndex = 0

    End Sub

    Private Sub LoadExtensionAllocation()

        cboExtension.Items.Clear()
        cboExtension.Items.Add("--Select All--")

        ' With no client chosen, only the placeholder is listed.
        If Not SelectedClient Is Nothing Then
            For Each extension As BrameVo.ExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(extension.Extension)
            Next
        End If

        cboExtension.SelectedIndex = 0

    End Sub

    Private Sub LoadLocationService()

        cboLocationService.Items.Clear()
        cboLocationService.Items.Add("- Select All -")
        For Each locationservice As BrameVo.LocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(locationservice.Name)
        Next

        cboLocationService.SelectedIndex = 0

    End Sub

    Private Sub LoadObretroPrefix()

        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each servprefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(servprefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0

    End Sub

    Private Sub LoadTimeBandType()

        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each TimeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(TimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0

    End Sub

#End Region

#Region "Event Handlers"

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Rebuilding the client list resets it to index 0, which in turn rebuilds the extensions
        ' and refreshes the grid.
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboLocationService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' The keyword and search field are read only here and by other refreshes, so typing alone
        ' does not filter.
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Shared by the grid's double-click and the Select button. CurrentRow is Nothing when the grid
    ''' has no rows, so that case only shows a red status message.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgExtensionLocationServiceRate.DoubleClick, btnSelect.Click

        If dgExtensionLocationServiceRate.CurrentRow Is Nothing Then
            tssSelectExtensionLocationServiceRate.ForeColor = Color.Red
            tssSelectExtensionLocationServiceRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmExtensionLocationServiceRate
        frm.MdiParent = Me.MdiParent
        ' The bound row object is handed back to theView, which returns the rate for the edit
        ' form. The new form shares this form's MDI parent.
        frm.ShowEdit(theView.GetExtensionLocationServiceRate(dgExtensionLocationServiceRate.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'Check that location services exist
        If theSystem.CurrentLocation.LocationServices.Count <= 0 Then
            ' A rate needs a location service, so adding is refused when the current location has
            ' none.
            CBSMessageBox.Show("Please select another Location. There is no Location Service for this Location.", "Select Location", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim frm As New frmExtensionLocationServiceRate
        frm.MdiParent = Me.MdiParent
        ' Passes the current filter selections as defaults; any of them may be Nothing when
        ' "Select All" is chosen.
        frm.ShowAdd(SelectedSite, SelectedClient, SelectedExtensionAllocation, SelectedLocationService, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed and then disposed, so it cannot be shown again afterwards.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
