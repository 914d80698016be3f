' Lists client area rates in a grid and lets the user narrow them by site, client, ISO country,
' area, prefix, time band type and a keyword in a chosen column. Each combo box holds a "-- Select
' All --" entry at index 0, so list index n maps to item n-1 of the matching collection, and index
' 0 yields Nothing, meaning no filter. ShowClientAreaRate fetches the view, fills every combo,
' applies the filter and only then attaches the change handlers. Any filter change rebuilds the
' view's settings through LoadDataView. Select or double-click opens the current row for editing,
' and Add opens a new rate prefilled with the current selections.
Imports BrameVo
Public Class frmSelectClientAreaRate

#Region "Variable declarations"

    ''' <summary>
    ''' Holds the rate list from theSystem.GetAllClientAreaRate. LoadDataView copies the filters
    ''' into it, and btnSelect_Click uses it to turn a grid row back into a rate object.
    ''' </summary>
    Private WithEvents theView As ClientAreaRateView
#End Region

#Region "Properties"
    Private ReadOnly Property SelectedSearchColumn() As ClientAreaRateView.ClientAreaRateSearchFiledEnum
        Get
            ' Combo positions 0, 1 and 2 map to ClientCode, CompanyName and ClientID. Any other
            ' index, including -1 when nothing is selected, falls back to ClientCode.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ClientAreaRateView.ClientAreaRateSearchFiledEnum.ClientCode
                Case 1
                    Return ClientAreaRateView.ClientAreaRateSearchFiledEnum.CompanyName
                Case 2
                    Return ClientAreaRateView.ClientAreaRateSearchFiledEnum.ClientID
                Case Else
                    Return ClientAreaRateView.ClientAreaRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' The placeholder shifts the list by one, so combo index 3 returns Sites.Item(2), the
            ' third site.
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.CurrentLocation.Sites.Item(cboSite.SelectedIndex - 1), BrameVo.Site)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            ' Clients are indexed in the selected site's collection because LoadClient filled
            ' cboClient from that same collection. With no site selected, the list holds only the
            ' placeholder.
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            If Not SelectedSite Is Nothing Then
                Return CType(SelectedSite.Clients.Item(cboClient.SelectedIndex - 1), Client)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.ISOCountries.Item(cboISOCountry.SelectedIndex - 1), ISOCountry)
        End Get
    End Property

    Private ReadOnly Property SelectedArea() As Area
        Get
            ' SelectedISOCountry is not checked here. cboArea only has entries past the
            ' placeholder after LoadArea found a selected country, and a country change always
            ' reloads the areas.
            If cboArea.SelectedIndex <= 0 Then Return Nothing
            Return CType(SelectedISOCountry.Areas.Item(cboArea.SelectedIndex - 1), Area)
        End Get
    End Property


    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing

            Return CType(theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing

            Return CType(theSystem.TimeBandTypes.Item(cboTimeBandType.SelectedIndex - 1), TimeBandType)
        End Get
    End Property
#End Region

#Region "Shows"
    Friend Sub ShowAddClientAreaRate()
        btnAdd.Visible = True
        ShowClientAreaRate()
        Me.Text = "O.T.I.I.S. CBS - Add Client Area Rate -"
    End Sub

    Friend Sub ShowClientAreaRate()
        ' The view is set before the loads, and LoadDataView at the end reads every combo. So
        ' LoadDataView must stay after all the Load calls.
        Me.theView = theSystem.GetAllClientAreaRate()

        tssSelectClientAreaRate.Text = String.Empty

        cboSearchBy.SelectedIndex = 0
        LoadSite()
        LoadClient()
        LoadISOCountry()
        LoadArea()
        LoadObretroPrefix()
        LoadTimeBandType()
        LoadDataView()


        ' The handlers are attached only after loading. This keeps each SelectedIndex = 0
        ' assignment during the loads from triggering its own refresh, leaving the single
        ' LoadDataView call above.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboArea.SelectedIndexChanged, AddressOf cboArea_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub
#End Region

#Region "Loads"
    Private Sub LoadDataView()


        ' A placeholder selection passes Nothing into the view for that filter.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ISOCountry = SelectedISOCountry
        theView.Area = SelectedArea
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        ' The keyword is trimmed, so text made only of spaces becomes an empty filter.
        theView.RowFilter = txtKeyword.Text.Trim()
        ' The view receives the enum member name as text, for example "CompanyName".
        theView.SearchCol = SelectedSearchColumn.ToString()

        ' The properties set above take effect here, so this call must come after all of them.
        theView.RefreshFilter()

        bsClientAreaRate.DataSource = theView
        dgClientAreaRate.AutoGenerateColumns = False
        dgClientAreaRate.DataSource = bsClientAreaRate


        tssSelectClientAreaRate.ForeColor = System.Drawing.Color.Black
        ' The count is read after the filter is applied, so it reflects the visible rows, not the
        ' full list.
        tssSelectClientAreaRate.Text = "No of Client Area Rates: " & bsClientAreaRate.Count
    End Sub

    Private Sub LoadSite()

        Dim theSite As BrameVo.Site

        cboSite.Items.Clear()
        cboSite.Items.Add("-- Select All --")
        For Each theSite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next

        ' Resetting to the placeholder leaves no site selected, so the client list built
        ' afterwards holds only its placeholder.
        cboSite.SelectedIndex = 0

    End Sub

    Private Sub LoadClient()
        Dim theClient As Client

        cboClient.Items.Clear()
        cboClient.Items.Add("-- Select All --")

        ' Without a site, the client combo gets only "-- Select All --".
        If Not SelectedSite Is Nothing Then
            For Each theClient In SelectedSite.Clients
                cboClient.Items.Add(theClient.CompanyName)
            Next
        End If

        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadISOCountry()
        Dim theISOCountry As ISOCountry

        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Select All --")

        For Each theISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(theISOCountry.CountryName)
        Next

        cboISOCountry.SelectedIndex = 0
    End Sub
    Private Sub LoadArea()
        Dim theArea As Area

        cboArea.Items.Clear()
        cboArea.Items.Add("-- Select All --")

        If Not SelectedISOCountry Is Nothing Then
            For Each theArea In SelectedISOCountry.Areas
                cboArea.Items.Add(theArea.Name)
            Next
        End If

        cboArea.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim theObretroPrefix As ObretroPrefix

        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Select All --")

        For Each theObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub


    Private Sub LoadTimeBandType()
        Dim theTimeBandType As TimeBandType

        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Select All --")

        For Each theTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

#Region "Data Change Events"
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A site change rebuilds the client list. Its reset to index 0 can also raise cboClient's
        ' handler, which calls LoadDataView as well.
        LoadClient()
        LoadDataView()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub


    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A country change rebuilds the area list so area indexes stay in step with the new
        ' country's Areas collection.
        LoadArea()
        LoadDataView()
    End Sub

    Private Sub cboArea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
#End Region

#Region "Control Events"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClientAreaRate.DoubleClick

        ' An empty or filtered-out grid has no current row, so a red status message is shown
        ' instead of opening a form.
        If dgClientAreaRate.CurrentRow Is Nothing Then
            tssSelectClientAreaRate.ForeColor = Color.Red
            tssSelectClientAreaRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmClientAreaRate()
        frm.MdiParent = Me.MdiParent
        ' The row's bound item is handed back to the view to get the rate object that the edit
        ' form works on.
        frm.ShowEdit(Me.theView.GetClientAreaRate(dgClientAreaRate.CurrentRow.DataBoundItem))

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is blocked only when a country is chosen and it has no areas. With no country
        ' selected, the add form opens.
        If Not SelectedISOCountry Is Nothing Then
            If SelectedISOCountry.Areas.Count <= 0 Then
                CBSMessageBox.Show("There is no Areas in the ISO Country. Please select another ISO Country.", "Select ISO Country", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If


        Dim frm As New frmClientAreaRate()
        frm.MdiParent = Me.MdiParent
        ' Each filter left at "-- Select All --" reaches the add form as Nothing.
        frm.ShowAdd(SelectedSite, SelectedClient, SelectedISOCountry, SelectedArea, SelectedObretroPrefix, SelectedTimeBandType)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed and then disposed, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub
#End Region


End Class
