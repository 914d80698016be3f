Option Explicit On
Option Strict On

Imports System.Windows.Forms
Imports BrameVo

Public Class frmSelectClientLocationServiceRate

    Private WithEvents theView As ClientLocationServiceRateView

    ''' <summary>
    ''' Get selected search column
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedSearchColumn() As ClientLocationServiceRateView.ClientLocationServiceRateSearchFiledEnum
        Get
            ' The cases follow the order of the cboSearchBy items (Client Code, Client Name,
            ' Client ID). With nothing chosen the index is -1 and the search falls back to client
            ' code.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ClientLocationServiceRateView.ClientLocationServiceRateSearchFiledEnum.ClientCode
                Case 1
                    Return ClientLocationServiceRateView.ClientLocationServiceRateSearchFiledEnum.CompanyName
                Case 2
                    Return ClientLocationServiceRateView.ClientLocationServiceRateSearchFiledEnum.ClientID
                Case Else
                    Return ClientLocationServiceRateView.ClientLocationServiceRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Get selected Site
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the "- Select All -" entry, so it maps to Nothing (no site filter) and
            ' every other index is shifted down by one. For example, index 3 picks Sites item 2.
            ' This relies on LoadSite adding names in the same order as the collection.
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(theSystem.CurrentLocation.Sites.Item(cboSite.SelectedIndex - 1), Site)
        End Get
    End Property

    ''' <summary>
    ''' Get selected Client
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedClient() As Client
        Get
            ' The "All" check must come first: with no site chosen the client list holds only the
            ' "All" entry, so SelectedSite is never read as Nothing here.
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            ' Client positions are relative to the currently selected site's Clients, matching how
            ' LoadClient fills the list.
            Return DirectCast(SelectedSite.Clients.Item(cboClient.SelectedIndex - 1), Client)
        End Get
    End Property

    ''' <summary>
    ''' Get selected Location Service
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedLocationService() As LocationService
        Get
            If cboLocationService.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(theSystem.CurrentLocation.LocationServices.Item(cboLocationService.SelectedIndex - 1), LocationService)
        End Get
    End Property

    ''' <summary>
    ''' Get selected Obretro Prefix
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
        End Get
    End Property

    ''' <summary>
    ''' Get selected Time Band Type
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(theSystem.TimeBandTypes.Item(cboTimeBandType.SelectedIndex - 1), TimeBandType)
        End Get
    End Property

    ''' <summary>
    ''' Show add new client location service rate
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowAddClientLocationServiceRate()
        ' The Add button is hidden by default and appears only on this path.
        btnAdd.Visible = True
        ShowClientLocationServiceRate()
        Text = "O.T.I.I.S. CBS - Add Client Location Service Rate -"
    End Sub

    ''' <summary>
    ''' Show this WinForm
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowClientLocationServiceRate()
        ' The view must exist before LoadDataView sets its filters.
        theView = theSystem.GetAllClientLocationServiceRate()
        ' Sites load before clients because LoadClient reads SelectedSite.
        LoadSite()
        LoadClient()
        LoadLocationService()
        LoadObretroPrefix()
        LoadTimeBandType()
        tssSelectClientLocationServiceRate.Text = String.Empty
        LoadDataView()
        ' Handlers are attached only after every list is filled and reset to index 0. Otherwise
        ' each reset would rebuild the grid, and a site change would fire during loading.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboLocationService.SelectedIndexChanged, AddressOf cboLocationService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged
        Show()
        cboSite.Focus()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDataView()
        ' Each filter is Nothing when its list shows "- Select All -". All filters are set before
        ' RefreshFilter so they apply in one pass.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.LocationService = SelectedLocationService
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        ' Leading and trailing spaces in the keyword are ignored.
        theView.RowFilter = txtKeyword.Text.Trim
        ' The search column is passed as the enum member name.
        theView.SearchCol = SelectedSearchColumn.ToString
        theView.RefreshFilter()
        bsClientLocationServiceRate.DataSource = theView
        ' Only the designer columns are shown, each bound through its DataPropertyName.
        dgClientLocationServiceRate.AutoGenerateColumns = False
        dgClientLocationServiceRate.DataSource = bsClientLocationServiceRate
        tssSelectClientLocationServiceRate.ForeColor = Color.Black
        ' The count is taken after filtering, so it shows only the matching rates.
        tssSelectClientLocationServiceRate.Text = "No of Area Rates: " & bsClientLocationServiceRate.Count
    End Sub

    ''' <summary>
    ''' Load Site List
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        For Each theSite As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Load Client List by Selected Site
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")
        If SelectedSite Is Nothing = False Then
            For Each theClient As Client In SelectedSite.Clients
                cboClient.Items.Add(theClient.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Load all Location Services
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadLocationService()
        cboLocationService.Items.Clear()
        cboLocationService.Items.Add("- Select All -")
        For Each theLocationService As LocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(theLocationService.Name)
        Next
        cboLocationService.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Load all Obretro Prefix
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each theObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Load all Time Band Type
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each theTimeBandType As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Load Client and then load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clients are reloaded before the view so the client selection is reset to "All" for the
        ' new site. Keeping the old index would point into a different site's client list.
        LoadClient()
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboLocationService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Data View
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Load Selected Client Location Service Rate
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClientLocationServiceRate.DoubleClick
        ' CurrentRow is Nothing when the filters leave the grid empty. Double-clicking the grid
        ' also runs this check.
        If dgClientLocationServiceRate.CurrentRow Is Nothing Then
            tssSelectClientLocationServiceRate.ForeColor = Color.Red
            tssSelectClientLocationServiceRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        ' The edit form opens as a modeless child of the same MDI parent, so this list stays open
        ' behind it.
        With New frmClientLocationServiceRate
            .MdiParent = MdiParent
            .ShowEdit(theView.GetClientLocationServiceRate(dgClientLocationServiceRate.CurrentRow.DataBoundItem))
        End With
    End Sub

    ''' <summary>
    ''' Add new Client Location Service Rate
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A rate cannot be added when the current location has no location services.
        If theSystem.CurrentLocation.LocationServices.Count <= 0 Then
            CBSMessageBox.Show("Please select another Location. There is no Location Service for this Location.", "Select Location", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning, Windows.Forms.MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        With New frmClientLocationServiceRate
            .MdiParent = MdiParent
            ' Current selections prefill the new rate, and any list left on "All" passes Nothing.
            .ShowAdd(SelectedSite, SelectedClient, SelectedLocationService, SelectedObretroPrefix, SelectedTimeBandType)
        End With
    End Sub

    ''' <summary>
    ''' Close Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

End Class
