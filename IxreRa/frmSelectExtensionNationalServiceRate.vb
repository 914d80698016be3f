' Lets the user browse and filter extension national service rates and open one for editing or
' start adding a new one. Site, client and extension combos cascade: a site limits the clients
' listed, and a client limits the extensions listed. National service, prefix and time band combos
' filter independently. Every list puts a "Select All" entry at index 0, so each Selected*
' property subtracts one from the index and returns Nothing for that entry. LoadDataView pushes
' all current selections, the keyword and the search column into theView, then rebinds the grid.
Option Explicit On
Option Strict On

Imports BrameVo

Public Class frmSelectExtensionNationalServiceRate
    Private WithEvents theView As ExtensionNationalServiceRateView

#Region "Property"
    ''' <summary>
    ''' Maps the search-by combo position to the column the keyword is matched against. Index -1 (no
    ''' selection) and any index above 3 fall back to ClientCode.
    ''' </summary>
    Private ReadOnly Property SelectedSearchColumn() As ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum
        Get
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum.ClientCode
                Case 1
                    Return ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum.CompanyName
                Case 2
                    Return ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum.ClientID
                Case 3
                    Return ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum.Extension
                Case Else
                    Return ExtensionNationalServiceRateView.ExtensionNationalServiceRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is "- Select All -", so combo index 2 maps to Sites(1). Index 0 returns Nothing,
    ''' which LoadDataView passes to theView as the site filter.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), Site)
            Else : Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' A client index above 0 can only exist after LoadClient filled the list from a selected site,
    ''' so SelectedSite is non-null here.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex > 0 Then
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), Client)
            Else : Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Relies on the same invariant: extensions are listed only when SelectedClient is set, so the
    ''' index maps into that client's DistinctExtensions.
    ''' </summary>
    Private ReadOnly Property SelectedExtensionAllocation() As ExtensionAllocation
        Get
            If cboExtension.SelectedIndex > 0 Then
                Return CType(SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), ExtensionAllocation)
            Else : Return Nothing
            End If

        End Get
    End Property

    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            If cboNationalService.SelectedIndex > 0 Then
                Return CType(theSystem.NationalServices(cboNationalService.SelectedIndex - 1), NationalService)
            Else : Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            Else : Return Nothing
            End If
        End Get

    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return CType(theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1), TimeBandType)
            Else : Return Nothing
            End If
        End Get

    End Property
#End Region

    ''' <summary>
    ''' Shows the form in add mode by making the Add button visible before the shared setup runs.
    ''' </summary>
    Friend Sub ShowAddExtensionNationalServiceRate()
        btnAdd.Visible = True
        ShowExtensionNationalServiceRate()
        Me.Text = "O.T.I.I.S. CBS - Add Extension National Service Rate -"
    End Sub

    ''' <summary>
    ''' Loads the rate view, fills every combo, then runs one initial filter. The
    ''' SelectedIndexChanged handlers are attached only after the combos are filled, so loading them
    ''' cannot trigger the cascade or repeated refreshes.
    ''' </summary>
    Friend Sub ShowExtensionNationalServiceRate()
        theView = theSystem.GetAllExtensionNationalServiceRate()
        tssSelectExtensionNationalServiceRate.Text = String.Empty

        lblLocation.Text = theSystem.CurrentLocation.Description

        ' Order matters: LoadClient reads SelectedSite, and LoadExtensionAllocation reads
        ' SelectedClient. Each must run after the list it depends on is filled.
        LoadSite()
        LoadClient()
        LoadExtensionAllocation()

        LoadNationalService()
        LoadObretroPrefix()
        LoadTimeBandType()

        LoadDataView()

        cboSearchBy.SelectedIndex = 0
        AddHandler cboSite.SelectedIndexChanged, AddressOf Me.cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf Me.cboClient_SelectedIndexChanged
        AddHandler cboExtension.SelectedIndexChanged, AddressOf Me.cboExtension_SelectedIndexChanged
        AddHandler cboNationalService.SelectedIndexChanged, AddressOf Me.cboNationalService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf Me.cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf Me.cboTimeBandType_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    ''' <summary>
    ''' Copies every filter into theView before RefreshFilter, so each refresh uses the full current
    ''' selection and not just the combo that changed. A Nothing filter comes from a "Select All"
    ''' entry.
    ''' </summary>
    Private Sub LoadDataView()
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ExtensionAllocation = SelectedExtensionAllocation
        theView.NationalService = SelectedNationalService
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType

        theView.RowFilter = txtKeyword.Text.Trim
        ' The view gets the enum member's name as a string, for example "CompanyName".
        theView.SearchCol = SelectedSearchColumn.ToString
        theView.RefreshFilter()

        bsExtensionNationalServiceRate.DataSource = theView

        ' With auto-generation off, the grid shows only its designer-defined columns even though
        ' the whole view is bound.
        dgExtensionNationalServiceRate.AutoGenerateColumns = False
        dgExtensionNationalServiceRate.DataSource = bsExtensionNationalServiceRate

        tssSelectExtensionNationalServiceRate.ForeColor = Color.Black
        ' The count is read from the binding source after RefreshFilter, so it reports the
        ' filtered rows, not all rates.
        tssSelectExtensionNationalServiceRate.Text = "No of Extension National Service Rates: " & CStr(bsExtensionNationalServiceRate.Count)
    End Sub

    Private Sub LoadSite()
        Dim site As Site
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        For Each site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(site.SiteName)
        Next
        ' Runs before handlers are attached on first load. On later calls it resets the choice to
        ' "Select All".
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Called when the site changes. With no site selected, only "- Select All -" is listed, so no
    ''' client can be chosen.
    ''' </summary>
    Private Sub LoadClient()
        Dim Client As Client
        cboClient.Items.Clear()
        cboClient.Items.Add("- Select All -")
        If Not SelectedSite Is Nothing Then
            For Each Client In SelectedSite.Clients
                cboClient.Items.Add(Client.CompanyName)
            Next
        End If
        ' Resetting to index 0 can, through cboClient's handler, rebuild the extension list. That
        ' in turn refreshes the grid through cboExtension's handler.
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadExtensionAllocation()
        Dim Extension As ExtensionAllocation
        cboExtension.Items.Clear()
        ' This placeholder reads "--Select All--", unlike the other lists, but it is still at
        ' index 0 as SelectedExtensionAllocation expects.
        cboExtension.Items.Add("--Select All--")
        If Not SelectedClient Is Nothing Then
            For Each Extension In Me.SelectedClient.DistinctExtensions
                cboExtension.Items.Add(Extension.Extension)
            Next
        End If
        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalService()
        Dim theNationalService As NationalService
        cboNationalService.Items.Clear()
        cboNationalService.Items.Add("- Select All -")
        For Each theNationalService In theSystem.NationalServices
            cboNationalService.Items.Add(theNationalService.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim theObretroPrefix As ObretroPrefix
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each theObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Dim theTimeBandType As TimeBandType
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each theTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Site and client changes do not refresh the grid themselves. They rebuild the dependent list,
    ''' and a grid refresh comes from the extension combo's handler.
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

    Private Sub cboNationalService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Also applies a changed keyword or search column, because those controls have no handlers of
    ''' their own.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Serves both the Select button and a double-click on the grid. The current row's bound item
    ''' is turned back into a rate object by theView and opened for editing in a child of the same
    ''' MDI parent.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionNationalServiceRate.DoubleClick
        If Not dgExtensionNationalServiceRate.CurrentRow Is Nothing Then
            Dim frmExtensionNationalServiceRate As New frmExtensionNationalServiceRate
            frmExtensionNationalServiceRate.MdiParent = Me.MdiParent
            frmExtensionNationalServiceRate.ShowEdit(theView.GetExtensionNationalServiceRate(dgExtensionNationalServiceRate.CurrentRow.DataBoundItem))
        Else
            ' Red text marks the error. LoadDataView sets the colour back to black on the next
            ' refresh.
            tssSelectExtensionNationalServiceRate.ForeColor = Color.Red
            tssSelectExtensionNationalServiceRate.Text = "Invalid selection. Data Not Found"
        End If
    End Sub

    ''' <summary>
    ''' Adding needs at least one national service. Otherwise a warning is shown and no form opens.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If theSystem.NationalServices.Count > 0 Then
            Dim frm As New frmExtensionNationalServiceRate
            frm.MdiParent = Me.MdiParent
            ' Passes the current filter selections through to the add form; any of them may be
            ' Nothing when "Select All" is chosen.
            frm.ShowAdd(SelectedSite, SelectedClient, SelectedExtensionAllocation, SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType)
        Else
            CBSMessageBox.Show("There are no National Service in the system. Please add new National Service first", "Add new National Service", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Return
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes the form and then disposes it, so it cannot be shown again after this.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
