' Lets the user browse the extension national rates for the current location, then pick one to
' edit or start a new one. ShowExtensionNationalRate fetches the rate view from theSystem, fills
' six filter combos whose first item means no filter, and binds the grid through LoadDataView. The
' Selected properties turn each combo index back into an object by subtracting one for that
' leading item. LoadDataView copies those objects, the keyword and the search column into theView
' and then refreshes its filter. The site, client and extension combos cascade, so a change to a
' parent rebuilds the child list before the grid reloads.
Imports BrameVo

Public Class frmSelectExtensionNationalRate

#Region "Variable declaration"

    ''' <summary>
    ''' Replaced on each ShowExtensionNationalRate call; LoadDataView sets its filters and binds it
    ''' to the grid.
    ''' </summary>
    Private WithEvents theView As ExtensionNationalRateView

    Private ReadOnly Property SelectedSearchColumn() As ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum
        Get
            ' Positions follow the cboSearchBy items set in the designer (Client Code, Client
            ' Name, Client ID, Extension), so reordering those items changes which field is
            ' searched. Any other index, including -1 before a choice is made, falls back to
            ' ClientCode.
            Select Case Me.cboSearchBy.SelectedIndex
                Case 0
                    Return BrameVo.ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum.ClientCode
                Case 1
                    Return BrameVo.ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum.CompanyName
                Case 2
                    Return BrameVo.ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum.ClientID
                Case 3
                    Return BrameVo.ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum.EXTENSION
                Case Else
                    Return BrameVo.ExtensionNationalRateView.ExtensionNationalRateSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is the "- Select All -" entry, so it and -1 both give Nothing. Otherwise index 2,
    ''' for example, maps to Sites(1), which matches the order in which LoadSite added the names.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            If Me.cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Above 0 only after LoadClient has listed the clients of a chosen site, so SelectedSite is
    ''' not Nothing here. The list must be rebuilt on every site change, or the index would point
    ''' into another site's clients.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If Me.cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(SelectedSite.Clients(Me.cboClient.SelectedIndex - 1), BrameVo.Client)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads the selected client's DistinctExtensions, the same list LoadExtensionAllocation filled
    ''' the combo from, so it relies on the site and client combos being unchanged since then.
    ''' </summary>
    Private ReadOnly Property SelectedExtensionAllocation() As ExtensionAllocation
        Get
            If Me.cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(Me.SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), ExtensionAllocation)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same index-minus-one mapping against the national call types of the country of the
    ''' current location's city.
    ''' </summary>
    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            If Me.cboNationalCallType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1), NationalCallType)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If Me.cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If Me.cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1), TimeBandType)
            End If
        End Get
    End Property

#End Region

#Region "Show Extension National Rate"

    ''' <summary>
    ''' Add mode differs from plain browsing only by showing btnAdd and by the window title, which
    ''' is set after the form is already shown.
    ''' </summary>
    Friend Sub ShowAddExtensionNationalRate()
        btnAdd.Visible = True
        ShowExtensionNationalRate()
        Me.Text = "O.T.I.I.S. CBS - Add Extension National Rate -"
    End Sub

    Friend Sub ShowExtensionNationalRate()

        ' Each call fetches a fresh view, and LoadDataView then filters that view in place.
        theView = theSystem.GetAllExtensionNationalRate()
        tssSelectExtensionNationalRate.Text = String.Empty
        lblLocation.Text = theSystem.CurrentLocation.Description

        ' Order matters: LoadClient reads SelectedSite and LoadExtensionAllocation reads
        ' SelectedClient, so each parent combo must be filled and set to index 0 before its child.
        LoadSite()
        LoadClient()
        LoadExtensionAllocation()
        LoadNationalCallType()
        LoadObretroPrefix()
        LoadTimeBandType()
        LoadDataView()
        ' This is set after the first LoadDataView, so the first load runs with index -1 and uses
        ' the ClientCode fallback.
        Me.cboSearchBy.SelectedIndex = 0

        ' Handlers are attached only after the initial load, because every Load routine sets
        ' SelectedIndex and would otherwise reload the grid while later combos are still empty.
        AddHandler Me.cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler Me.cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler Me.cboExtension.SelectedIndexChanged, AddressOf cboExtension_SelectedIndexChanged
        AddHandler Me.cboNationalCallType.SelectedIndexChanged, AddressOf cboNationalCallType_SelectedIndexChanged
        AddHandler Me.cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler Me.cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
        Me.cboSite.Focus()
    End Sub

    ''' <summary>
    ''' A Nothing from a Selected property stands for the Select All choice on that filter, and
    ''' RefreshFilter applies all the settings together.
    ''' </summary>
    Private Sub LoadDataView()
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ExtensionAllocation = SelectedExtensionAllocation
        theView.NationalCallType = SelectedNationalCallType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType

        theView.RowFilter = Me.txtKeyword.Text.Trim()
        ' The search field is passed as the enum member's name, so renaming an enum member changes
        ' the string theView receives.
        theView.SearchCol = SelectedSearchColumn.ToString
        theView.RefreshFilter()

        Me.bsExtensionNationalRate.DataSource = theView
        Me.dgExtensionNationalRate.AutoGenerateColumns = False
        Me.dgExtensionNationalRate.DataSource = bsExtensionNationalRate

        Me.tssSelectExtensionNationalRate.ForeColor = Color.Black
        ' Taken from the binding source after RefreshFilter, so the count reflects what the view
        ' exposes at that moment, for example 0 when the keyword matches nothing.
        Me.tssSelectExtensionNationalRate.Text = "No of Extension National Rates: " & bsExtensionNationalRate.Count
    End Sub

    Private Sub LoadSite()
        Me.cboSite.Items.Clear()
        Me.cboSite.Items.Add("- Select All -")
        For Each theObj As BrameVo.Site In theSystem.CurrentLocation.Sites
            Me.cboSite.Items.Add(theObj.SiteName)
        Next
        ' Starts the form with no site filter.
        Me.cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        Me.cboClient.Items.Clear()
        Me.cboClient.Items.Add("- Select All -")
        ' With no site chosen the combo holds only the Select All entry, so SelectedClient never
        ' reaches SelectedSite.Clients while SelectedSite is Nothing.
        If Not SelectedSite Is Nothing Then
            For Each theClient As BrameVo.Client In SelectedSite.Clients
                Me.cboClient.Items.Add(theClient.CompanyName)
            Next
        End If
        ' Clearing leaves no selection, so this reset to 0 is a real change; after a site change
        ' it raises cboClient's handler, which rebuilds the extension list.
        Me.cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadExtensionAllocation()
        Me.cboExtension.Items.Clear()
        Me.cboExtension.Items.Add("--Select All--")
        If Not Me.SelectedClient Is Nothing Then
            For Each theExtension As ExtensionAllocation In Me.SelectedClient.DistinctExtensions
                Me.cboExtension.Items.Add(theExtension.Extension)
            Next
        End If
        ' After a client change this reset raises cboExtension's handler, which is how site and
        ' client changes reach LoadDataView.
        Me.cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalCallType()
        Me.cboNationalCallType.Items.Clear()
        Me.cboNationalCallType.Items.Add("- Select All -")
        For Each theNCT As NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            Me.cboNationalCallType.Items.Add(theNCT.Name)
        Next
        Me.cboNationalCallType.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("- Select All -")
        For Each theObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next
        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Me.cboTimeBandType.Items.Clear()
        Me.cboTimeBandType.Items.Add("- Select All -")
        For Each theTimeBandType As TimeBandType In theSystem.TimeBandType
            Me.cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next
        Me.cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

#Region "Control event"

    ''' <summary>
    ''' Site and client changes only rebuild the next combo; the grid refresh comes from the chained
    ''' index resets that end at cboExtension.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboNationalCallType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

#End Region

#Region "button event"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Wired to both the button and a grid double-click. CurrentRow is Nothing when the grid has no
    ''' rows, and then a red status message is shown instead of opening the editor.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionNationalRate.DoubleClick
        If dgExtensionNationalRate.CurrentRow Is Nothing Then
            tssSelectExtensionNationalRate.ForeColor = Color.Red
            tssSelectExtensionNationalRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim frm As New frmExtensionNationalRate
        frm.MdiParent = Me.MdiParent
        ' The bound row item is handed back to theView to get the rate object that the edit form
        ' works on, and the editor opens under the same MDI parent.
        frm.ShowEdit(Me.theView.GetExtensionNationalRate(dgExtensionNationalRate.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is refused while the current location's country lists no national call types.
        If theSystem.CurrentLocation.City.Country.NationalCallTypes.Count <= 0 Then
            CBSMessageBox.Show("There is no National Call Types for this Country. Please add new National Call Type.", "Add New National Call Type", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim frm As New frmExtensionNationalRate
        frm.MdiParent = Me.MdiParent
        ' The current filter choices pre-fill the new rate, and any filter left on Select All is
        ' passed as Nothing.
        frm.ShowAdd(SelectedSite, SelectedClient, SelectedExtensionAllocation, SelectedNationalCallType, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Dispose follows Close, so this instance cannot be shown again and a new form is needed.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
