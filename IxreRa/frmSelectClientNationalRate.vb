' Lets the user filter a list of client national rates by site, client, national call type,
' ObretroPrefix and time band type, plus a keyword in a chosen column, then open a rate for
' editing or start adding one. Each filter combo box has a "Select All" entry at index 0, and the
' Selected* properties turn a combo index into the matching object, or Nothing for "Select All".
' Whenever a combo or the search button changes, LoadDataView pushes all current selections into
' the shared theView, refreshes its filter and rebinds the grid. ShowClientNationalRate must run
' first, because it fetches theView and fills the combos before wiring their change handlers.
Imports BrameVo
Public Class frmSelectClientNationalRate
    Private WithEvents theView As ClientNationalRateView
    ''' <summary>
    ''' Maps the cboSearchBy position to a search field: 0 is ClientCode, 1 is CompanyName and 2 is
    ''' ClientID. Any other index, including -1 for no selection, falls back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ClientNationalRateView.ClientNationalRateSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ClientNationalRateView.ClientNationalRateSearchFiledEnum.ClientCode
                Case 1
                    Return ClientNationalRateView.ClientNationalRateSearchFiledEnum.CompanyName
                Case 2
                    Return ClientNationalRateView.ClientNationalRateSearchFiledEnum.ClientID
                Case Else
                    Return ClientNationalRateView.ClientNationalRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property
    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is "-- Select All --", so the list index is one less than the combo index.
            ' With sites A and B, index 2 gives Sites(1), which is B.
            If cboSite.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedClient() As Client
        Get
            ' Clients are only listed for a chosen site, so with no site the client is always
            ' Nothing, whatever the combo shows.
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If SelectedSite Is Nothing Then
                Return Nothing
            End If
            Return SelectedSite.Clients(cboClient.SelectedIndex - 1)

        End Get
    End Property
    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            If cboNationalCallType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1)
            End If
        End Get

    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get

    End Property
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
            End If
        End Get

    End Property
    ''' <summary>
    ''' Same as ShowClientNationalRate, but it also shows the Add button. The title is set after the
    ''' form has been shown.
    ''' </summary>
    Friend Sub ShowAddClientNationalRate()
        btnAdd.Visible = True
        ShowClientNationalRate()
        Me.Text = "O.T.I.I.S. CBS - Add Client National Rate -"

    End Sub
    Friend Sub ShowClientNationalRate()
        ' theView must be set before the combos are loaded, because LoadDataView writes into it.
        theView = theSystem.GetAllClientNationalRate
        LoadSite()
        LoadClient()
        LoadNationalCallType()
        LoadObretroPrefix()
        LoadTimeBandType()
        tssSelectClientNationalRate.Text = String.Empty
        LoadDataView()

        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboNationalCallType.SelectedIndexChanged, AddressOf cboNationalCallType_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged
        Me.Show()
        cboSite.Focus()
    End Sub
    Private Sub LoadDataView()
        ' A Nothing value, meaning "Select All", is passed through as is for each criterion.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.NationalCallType = SelectedNationalCallType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType

        theView.RowFilter = txtKeyword.Text.Trim
        ' The enum name, such as "CompanyName", tells the view which column the keyword is matched
        ' against.
        theView.SearchCol = SelectedSearchColumn.ToString
        theView.RefreshFilter()
        bsClientNationalRate.DataSource = theView
        ' The grid uses only the columns defined in the designer and does not generate one per
        ' view property.
        dgClientNationalRate.AutoGenerateColumns = False
        dgClientNationalRate.DataSource = bsClientNationalRate

        tssSelectClientNationalRate.ForeColor = Color.Black
        ' The count is taken from the binding source, so it reflects the rows left after
        ' filtering.
        tssSelectClientNationalRate.Text = "No of Client National Rates: " & bsClientNationalRate.Count

    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Select All --")
        ' Names are added in collection order. This order must match the collection that
        ' SelectedSite indexes, or a combo position will point at the wrong site.
        For Each aSite As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(aSite.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub
    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Select All --")
        ' The client list is rebuilt from the currently selected site. It stays at just "Select
        ' All" when no site is chosen.
        If SelectedSite IsNot Nothing Then
            For Each aClient As Client In SelectedSite.Clients
                cboClient.Items.Add(aClient.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub
    Private Sub LoadNationalCallType()
        cboNationalCallType.Items.Clear()
        cboNationalCallType.Items.Add("- Select All -")
        For Each aNationalCallType As NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            cboNationalCallType.Items.Add(aNationalCallType.Name)
        Next
        cboNationalCallType.SelectedIndex = 0
    End Sub
    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each aObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub
    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each aTimeBandType As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(aTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0

    End Sub
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The client list depends on the site, so it is reloaded first. Clearing and resetting
        ' cboClient can raise its own SelectedIndexChanged, which also calls LoadDataView.
        LoadClient()
        LoadDataView()
    End Sub
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()

    End Sub

    Private Sub cboNationalCallType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub
    ''' <summary>
    ''' This handler serves both a grid double-click and the Select button. The current row's bound
    ''' item is turned back into a rate, which is opened for editing as a sibling MDI child.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgClientNationalRate.DoubleClick, btnSelect.Click
        If dgClientNationalRate.CurrentRow Is Nothing Then
            tssSelectClientNationalRate.ForeColor = Color.Red
            tssSelectClientNationalRate.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmClientNationalRate
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(theView.GetClientNationalRate(dgClientNationalRate.CurrentRow.DataBoundItem))
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding a rate requires at least one national call type for the current country.
        ' Otherwise a warning is shown and no form opens.
        If theSystem.CurrentLocation.City.Country.NationalCallTypes.Count <= 0 Then
            CBSMessageBox.Show("There is no National Call Types for this Country. " _
                                & "Please add new National Call Type.", "Add New National Call Type", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else


            Dim frm As New frmClientNationalRate
            frm.MdiParent = Me.MdiParent
            ' The current filter selections are passed on as starting values, and any of them may
            ' be Nothing.
            frm.ShowAdd(SelectedSite, SelectedClient, SelectedNationalCallType, SelectedObretroPrefix, SelectedTimeBandType)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
