' Lists extension area rates and narrows them through cascading filter combo boxes plus a keyword
' search, then opens an edit or add form for a chosen row. Each combo box begins with a "- Select
' All -" entry, so the Selected* properties turn a combo index into an object from the matching
' collection by subtracting one, and return Nothing for that first entry. Site drives the client
' list, client drives the extension list, and ISO country drives the area list. Each filter change
' ends in LoadDataView, which copies every current selection into the shared view and rebinds the
' grid.
Imports BrameVo
Public Class frmSelectExtensionAreaRate

    ''' <summary>
    ''' Holds the filterable view of all extension area rates; it is fetched again each time
    ''' ShowExtensionAreaRate runs, and LoadDataView pushes filters into it.
    ''' </summary>
    Private WithEvents theView As ExtensionAreaRateView

    ''' <summary>
    ''' Maps the search combo position to a view search field; any other index, including -1 when
    ''' nothing is chosen, falls back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case Is = 0
                    Return ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum.ClientCode
                Case Is = 1
                    Return ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum.CompanyName
                Case Is = 2
                    Return ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum.ClientID
                Case Is = 3
                    Return ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum.Extension
                Case Else
                    Return ExtensionAreaRateView.ExtensionAreaRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is "- Select All -", so index 2 gives Sites(1), the second site; index 0 or -1 gives
    ''' Nothing, meaning no site filter.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Relies on cboClient having been filled from this same site's Clients by
                ' LoadClient, so the offset by one lines up.
                Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedExtensionAllocation() As BrameVo.ExtensionAllocation
        Get
            If cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' The extension list is built from SelectedClient.DistinctExtensions in
                ' LoadExtensionAllocation, so positions match that collection.
                Return SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedArea() As Area
        Get
            If cboArea.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Areas belong to a country, so without a chosen country there is no list to index
                ' and Nothing is returned.
                If Not SelectedISOCountry Is Nothing Then
                    Return SelectedISOCountry.Areas(cboArea.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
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
    ''' Shows the Add button before loading, so the form opens ready for adding as well as
    ''' selecting.
    ''' </summary>
    Friend Sub ShowAddExtensionAreaRate()

        btnAdd.Visible = True
        ShowExtensionAreaRate()
        Me.Text = "O.T.I.I.S. CBS - Add Extension Area Rate -"
    End Sub


    ''' <summary>
    ''' Loads every list and the grid, then opens the form.
    ''' </summary>
    Friend Sub ShowExtensionAreaRate()

        theView = theSystem.GetAllExtensionAreaRate()

        tssSelectExtensionAreaRate.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description

        ' Search defaults to the first field, which maps to ClientCode.
        cboSearchBy.SelectedIndex = 0

        ' Order matters: each dependent list reads the parent selection that the previous load has
        ' just reset to "- Select All -".
        LoadSite()
        LoadClient()
        LoadExtensionAllocation()
        LoadISOCountry()
        LoadArea()
        LoadObretroPrefix()
        LoadTimeBandType()

        ' Called explicitly once because the change handlers are not attached yet and no load
        ' above refreshes the grid.
        LoadDataView()

        ' Handlers are attached only after loading, so resetting each combo to index 0 during
        ' setup does not start cascades or repeated refreshes.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboExtension.SelectedIndexChanged, AddressOf cboExtension_SelectedIndexChanged

        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboArea.SelectedIndexChanged, AddressOf cboArea_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub

    Private Sub LoadDataView()

        ' Every filter is taken from the combo boxes at call time; Nothing for a filter means no
        ' restriction on it.
        With theView
            .MELDATIXSite = SelectedSite
            .Client = SelectedClient
            .ExtensionAllocation = SelectedExtensionAllocation
            .ISOCountry = SelectedISOCountry
            .Area = SelectedArea
            .ObretroPrefix = SelectedObretroPrefix
            .TimeBandType = SelectedTimeBandType
            .RowFilter = txtKeyword.Text.Trim
            ' Enum ToString gives the member name, such as "ClientCode", which the view uses as
            ' the column to search with the keyword.
            .SearchCol = SelectedSearchColumn.ToString
            .RowFilter = txtKeyword.Text.Trim
            .SearchCol = SelectedSearchColumn.ToString
            .RefreshFilter()

        End With

        ' The binding source is reassigned each time so the grid reflects the refreshed filter.
        bsExtensionAreaRate.DataSource = theView
        dgExtensionAreaRate.AutoGenerateColumns = False
        dgExtensionAreaRate.DataSource = bsExtensionAreaRate

        tssSelectExtensionAreaRate.ForeColor = Color.Black
        ' Count is taken after binding, so it shows the number of rows left after filtering.
        tssSelectExtensionAreaRate.Text = "No of Area Rates: " & bsExtensionAreaRate.Count

    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        Dim aSite As Site

        For Each aSite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(aSite.SiteName)
        Next

        ' Setting the index after Clear changes it from -1 to 0, which raises the change handler
        ' once handlers are attached.
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")
        Dim aClient As Client

        If Not SelectedSite Is Nothing Then

            For Each aClient In SelectedSite.Clients
                cboClient.Items.Add(aClient.CompanyName)
            Next

        End If

        ' With handlers attached this raises cboClient_SelectedIndexChanged, so a site change
        ' ripples on to the extension list and then to a grid refresh.
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadExtensionAllocation()
        cboExtension.Items.Clear()
        cboExtension.Items.Add("- Select All -")

        If Not SelectedClient Is Nothing Then

            Dim anAlocation As BrameVo.ExtensionAllocation

            For Each anAlocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(anAlocation.Extension)
            Next
        End If

        ' Raises cboExtension_SelectedIndexChanged once attached, which is what finally refreshes
        ' the grid after a site or client change.
        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- Select All -")

        Dim anISOCountry As ISOCountry
        For Each anISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(anISOCountry.CountryName)
        Next

        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadArea()
        cboArea.Items.Clear()
        cboArea.Items.Add("- Select All -")

        Dim anArea As Area
        If Not SelectedISOCountry Is Nothing Then
            For Each anArea In SelectedISOCountry.Areas
                cboArea.Items.Add(anArea.Name)
            Next
        End If

        ' A country change reaches the grid through this reset, which raises
        ' cboArea_SelectedIndexChanged.
        cboArea.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")

        Dim aObretroPrefix As ObretroPrefix
        For Each aObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")

        Dim aTimeBandType As TimeBandType
        For Each aTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(aTimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Only rebuilds clients; the refresh arrives through the chain of index resets below it.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Only rebuilds areas; the area reset then triggers LoadDataView.
    ''' </summary>
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadArea()
    End Sub

    Private Sub cboArea_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' The keyword box has no change handler, so typed text only applies when Search is pressed or
    ''' another filter changes.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Shared by the Select button and a grid double-click; the row's bound item is passed to the
    ''' view to obtain the rate for editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionAreaRate.DoubleClick

        If dgExtensionAreaRate.CurrentRow Is Nothing Then
            tssSelectExtensionAreaRate.ForeColor = Color.Red
            tssSelectExtensionAreaRate.Text = "Invalid selection. Data Not Found"
        Else
            Dim anEditForm As New frmExtensionAreaRate
            With anEditForm
                ' The edit form joins the same MDI parent so it opens alongside this list.
                .MdiParent = MdiParent
                .ShowEdit(theView.GetExtensionAreaRate(dgExtensionAreaRate.CurrentRow.DataBoundItem))
            End With
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Stops an add for a chosen country that has no areas; with "- Select All -" countries the
        ' check is skipped.
        If Not SelectedISOCountry Is Nothing Then
            If SelectedISOCountry.Areas.Count <= 0 Then
                CBSMessageBox.Show("There is no Areas in the ISO Country. Please select another ISO Country.", "Select ISO Country", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If

        ' The add form is prefilled with the current filters, each Nothing where "- Select All -"
        ' is chosen.
        Dim anAddForm As New frmExtensionAreaRate
        With anAddForm
            .MdiParent = MdiParent
            .ShowAdd(SelectedSite, SelectedClient, SelectedExtensionAllocation, SelectedISOCountry, SelectedArea, SelectedObretroPrefix, SelectedTimeBandType)
        End With

    End Sub


    ''' <summary>
    ''' Dispose follows Close so the form is released rather than reused.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
