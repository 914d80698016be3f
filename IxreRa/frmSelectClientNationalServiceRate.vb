' Drives a search-and-pick screen for client national service rates: the rates come from theSystem
' as a ClientNationalServiceRateView, and five combo boxes plus a keyword box narrow that view
' before it is bound to the grid. ShowClientNationalServiceRate, or
' ShowAddClientNationalServiceRate, which also reveals the Add button, must run first, because it
' creates theView and fills every combo before LoadDataView reads them. Each filter change leads
' to LoadDataView, which pushes the current selections into theView, refreshes its filter and
' rebinds the grid. Select or a grid double-click opens the chosen rate for editing, and Add opens
' a new rate prefilled with the current selections.
Imports BrameVo
Imports BrameVo.ClientNationalServiceRateView

Public Class frmSelectClientNationalServiceRate

#Region "Variables"

    ''' <summary>
    ''' Filtered rate collection read by LoadDataView and btnSelect_Click; it is replaced on each
    ''' call to ShowClientNationalServiceRate.
    ''' </summary>
    Private WithEvents theView As ClientNationalServiceRateView

#End Region

#Region "Properties"

    ''' <summary>
    ''' Maps the search combo position to a search field: 0 is ClientCode, 1 is CompanyName and 2 is
    ''' ClientID, and any other index, including -1 when nothing is chosen, falls back to
    ''' ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ClientNationalServiceRateSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ClientNationalServiceRateSearchFiledEnum.ClientCode
                Case 1
                    Return ClientNationalServiceRateSearchFiledEnum.CompanyName
                Case 2
                    Return ClientNationalServiceRateSearchFiledEnum.ClientID
                Case Else
                    Return ClientNationalServiceRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the "- Select All -" placeholder, so index k maps to Sites(k - 1); for
            ' example, index 3 gives Sites(2), while 0 or -1 gives Nothing.
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            ' Relies on LoadClient having filled cboClient from the current site, so an index
            ' above 0 means a site is chosen and SelectedSite is not Nothing.
            Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            If cboNationalService.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.NationalServices(cboNationalService.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property

#End Region

#Region "Other Methods"

    Friend Sub ShowAddClientNationalServiceRate()
        btnAdd.Visible = True
        ShowClientNationalServiceRate()
        Me.Text = "O.T.I.I.S. CBS - Add Client National Service Rate -"
    End Sub

    Friend Sub ShowClientNationalServiceRate()
        ' A fresh view is fetched each time the screen is shown, and the filters below are applied
        ' to it.
        theView = theSystem.GetAllClientNationalServiceRate()
        tssSelectClientNationalServiceRate.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description
        ' LoadSite must come before LoadClient, because LoadClient reads SelectedSite, and all
        ' combos must be filled before LoadDataView reads their selections.
        LoadSite()
        LoadClient()
        LoadNationalService()
        LoadObretroPrefix()
        LoadTimeBandType()
        LoadDataView()

        ' The handlers are attached only after the loads, so setting SelectedIndex to 0 during
        ' loading does not rebuild the grid repeatedly or reload the client list.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboNationalService.SelectedIndexChanged, AddressOf cboNationalService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        'Set focus and show form
        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadDataView()
        ' A Nothing selection, meaning the "- Select All -" entry, is passed through unchanged for
        ' each filter.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.NationalService = SelectedNationalService
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        theView.RowFilter = txtKeyword.Text.Trim
        ' The enum member name is passed as text, for example "CompanyName" when the search combo
        ' is at index 1.
        theView.SearchCol = SelectedSearchColumn.ToString()
        theView.RefreshFilter()
        ' The binding source is reattached after each refresh, so the grid and the count below
        ' reflect the newly filtered view.
        bsClientNationalServiceRate.DataSource = theView

        ' Automatic column generation is turned off, so the grid shows only the columns already
        ' defined on it.
        dgClientNationalServiceRate.AutoGenerateColumns = False
        dgClientNationalServiceRate.DataSource = bsClientNationalServiceRate

        'Display total number of client national service rates in summary field
        tssSelectClientNationalServiceRate.ForeColor = System.Drawing.Color.Black
        ' The count is the number of rows left after filtering, not the total number of rates in
        ' the system.
        tssSelectClientNationalServiceRate.Text = "No of Client National Service Rates: " & bsClientNationalServiceRate.Count
    End Sub

#Region "Load Combo Box"

    ' Following methods are to load value to combo box.
    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        For Each S As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(S.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")

        ' With no site chosen, the client list holds only the placeholder, so no client can be
        ' picked without a site.
        If SelectedSite IsNot Nothing Then
            For Each C As Client In SelectedSite.Clients
                cboClient.Items.Add(C.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalService()
        cboNationalService.Items.Clear()
        cboNationalService.Items.Add("- Select All -")
        For Each N As NationalService In theSystem.NationalServices
            cboNationalService.Items.Add(N.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each S As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(S.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each T As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(T.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

#End Region

#Region "Events handler"

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A site change does not rebuild the grid directly: LoadClient resets the client combo to
        ' index 0, and the grid refreshes through the client handler when that reset changes the
        ' index.
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboNationalService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Keyword text is applied only here or when another combo's handler calls LoadDataView,
        ' not while the user is typing.
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnSelect.Click, dgClientNationalServiceRate.DoubleClick
        ' Guards against a click with no current row, for example when the filter leaves the grid
        ' empty.
        If dgClientNationalServiceRate.CurrentRow Is Nothing Then
            tssSelectClientNationalServiceRate.ForeColor = System.Drawing.Color.Red
            tssSelectClientNationalServiceRate.Text = "Invalid selection. Data Not Found"
            Return
        End If

        Dim frm As New frmClientNationalServiceRate
        frm.MdiParent = Me.MdiParent
        ' The row's bound item is turned back into a rate object by theView, and the edit form
        ' opens as a sibling MDI child of this screen.
        frm.ShowEdit(theView.GetClientNationalServiceRate(dgClientNationalServiceRate.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'If there are no national service show warning and stop
        If theSystem.NationalServices.Count <= 0 Then
            CBSMessageBox.Show("There are no National Service in the system. Please add new National Service first", _
                               "Add new National Service", MessageBoxButtons.OK, MessageBoxIcon.Warning, _
                               MessageBoxDefaultButton.Button1)
            Return
        End If

        Dim frm As New frmClientNationalServiceRate
        frm.MdiParent = Me.MdiParent
        ' The current filter selections become the defaults of the new rate, and each may be
        ' Nothing when its combo is on "- Select All -".
        frm.ShowAdd(SelectedSite, SelectedClient, SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close is followed by an explicit Dispose, which releases the form and its controls.
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
