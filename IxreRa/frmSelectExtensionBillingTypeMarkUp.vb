' A search window over extension billing type mark ups: it takes a view from theSystem, narrows it
' by site, client, extension, billing type, prefix, keyword and search column, and shows the
' result in a grid. ShowExtensionBillingTypeMarkUp fills every combo, filters once, and only then
' attaches the SelectedIndexChanged handlers, so the initial fills run no extra filtering. Site
' and client changes cascade: a new site reloads clients, which reloads extensions, whose change
' refilters the grid. Each Selected property reads a combo index minus one as a position in the
' matching collection, so combo order must follow collection order. Select and Add open
' frmExtensionBillingTypeMarkUp under the same MDI parent.
Option Strict On
Option Explicit On

Imports BrameVo

''' <summary>
''' Form to display Select Extension Billing Type Mark Up 
''' </summary>
''' <remarks></remarks>
Public Class frmSelectExtensionBillingTypeMarkUp

#Region "Variable"

    ''' <summary>
    ''' Gets or sets the view.
    ''' </summary>
    ''' <value>The view.</value>
    ''' <remarks>Get or Set the value</remarks>
    Private WithEvents theView As Global.BrameVo.ExtensionBillingTypeMarkUpView

#End Region

#Region "Properties"

    Private ReadOnly Property SelectedSearchColumn() As Global.BrameVo.ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum
        Get
            ' Maps the search combo position to a search field. This assumes cboSearchBy lists its
            ' items in this order. An index of -1 or beyond 3 falls back to ClientCode.
            Select Case cboSearchBy.SelectedIndex
                Case 0
                    Return ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum.ClientCode
                Case 1
                    Return ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum.CompanyName
                Case 2
                    Return ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum.ClientID
                Case 3
                    Return ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum.Extension
                Case Else
                    Return ExtensionBillingTypeMarkUpView.ExtensionBillingTypeMarkUpSearchFiledEnum.ClientCode
            End Select
        End Get
    End Property
    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the "- Select All -" entry, so Nothing here means no site is chosen. For
            ' example, index 2 returns Sites item 1.
            If cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites.Item(cboSite.SelectedIndex - 1), Site)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedClient() As Client
        Get
            ' The client list is only filled when a site is chosen, so the index is read against
            ' the current site's Clients. With no site this always yields Nothing.
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            If Not SelectedSite Is Nothing Then
                Return CType(SelectedSite.Clients.Item(cboClient.SelectedIndex - 1), Client)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedExtension() As ExtensionAllocation
        Get
            ' Extensions come from the selected client's DistinctExtensions, matching how
            ' LoadExtensionAllocation fills the combo. This relies on that collection keeping its
            ' order between the fill and this read.
            If cboExtension.SelectedIndex <= 0 Then Return Nothing
            If Not SelectedClient Is Nothing Then
                Return CType(SelectedClient.DistinctExtensions.Item(cboExtension.SelectedIndex - 1), ExtensionAllocation)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' As with the other combos, position 0 is the "- Select All -" entry and returns
            ' Nothing.
            If cboBillingType.SelectedIndex > 0 Then
                Return CType(theSystem.BillingTypes.Item(cboBillingType.SelectedIndex - 1), BillingType)
            End If
            Return Nothing

        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Position 0 here is "- Please Select -". It maps to Nothing just like the "select
            ' all" entries.
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
            Return Nothing

        End Get
    End Property


#End Region

#Region "Show"

    ''' <summary>
    ''' Shows the add extension billing type mark up.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowAddExtensionBillingTypeMarkUp()
        ' Only this entry point shows the Add button. The plain ShowExtensionBillingTypeMarkUp
        ' leaves it as the designer set it.
        Me.btnAdd.Visible = True
        ShowExtensionBillingTypeMarkUp()
        ' The title is set after ShowExtensionBillingTypeMarkUp has already shown the form.
        Me.Text = "O.T.I.I.S. CBS - Add Extension Billing Type Mark Up -"
    End Sub

    ''' <summary>
    ''' Shows the extension billing type mark up.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowExtensionBillingTypeMarkUp()

        ' The view is fetched once per show. Later filtering only changes its settings and calls
        ' RefreshFilter.
        Me.theView = theSystem.GetAllExtensionBillingTypeMarkUp()

        Me.tssSelectExtensionBillingTypeMarkUp.Text = String.Empty

        Me.lblLocation.Text = theSystem.CurrentLocation.Description

        LoadSite()
        LoadClient()
        LoadExtensionAllocation()
        LoadBillingType()
        LoadObretroPrefix()
        ' Setting the search column before the first LoadDataView makes the initial SearchCol
        ' ClientCode.
        Me.cboSearchBy.SelectedIndex = 0
        LoadDataView()

        ' Handlers are attached after the Load calls. If they were attached first, every combo
        ' reset above would trigger reloads and refilters during setup.
        AddHandler Me.cboSite.SelectedIndexChanged, AddressOf Me.cboSite_SelectedIndexChanged
        AddHandler Me.cboClient.SelectedIndexChanged, AddressOf Me.cboClient_SelectedIndexChanged
        AddHandler Me.cboExtension.SelectedIndexChanged, AddressOf Me.cboExtension_SelectedIndexChanged
        AddHandler Me.cboBillingType.SelectedIndexChanged, AddressOf Me.cboBillingType_SelectedIndexChanged
        AddHandler Me.cboObretroPrefix.SelectedIndexChanged, AddressOf Me.cboObretroPrefix_SelectedIndexChanged
        Me.Show()
        Me.cboSite.Focus()


    End Sub
#End Region

#Region " Private Methods"

    'carry out the filtering in the view objects
    Private Sub LoadDataView()

        ' Every selection is pushed on each call. A combo left on its first entry passes Nothing,
        ' and all settings are applied together by RefreshFilter.
        theView.MELDATIXSite = SelectedSite
        theView.Client = SelectedClient
        theView.ExtensionAllocation = SelectedExtension
        theView.BillingType = SelectedBillingType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.RowFilter = Me.txtKeyword.Text.Trim
        ' The filter column is passed as the enum member name, for example "Extension" when index
        ' 3 is chosen.
        theView.SearchCol = SelectedSearchColumn.ToString()
        theView.RefreshFilter()
        bsSelectExtensionBillingTypeMarkUp.DataSource = theView
        ' With column auto-generation off, the grid shows only its designer-defined columns.
        Me.dgExtensionBillingTypeMarkUp.AutoGenerateColumns = False
        Me.dgExtensionBillingTypeMarkUp.DataSource = bsSelectExtensionBillingTypeMarkUp
        Me.tssSelectExtensionBillingTypeMarkUp.ForeColor = Color.Black
        ' The count is read from the binding source after the refresh, so it reflects the filtered
        ' rows.
        Me.tssSelectExtensionBillingTypeMarkUp.Text = "No of Client Billing Type Mark Ups: " & bsSelectExtensionBillingTypeMarkUp.Count

    End Sub

    'Load the site list with the sites of the current location
    Private Sub LoadSite()

        Me.cboSite.Items.Clear()
        Me.cboSite.Items.Add("- Select All -")

        Dim aSite As Site
        For Each aSite In theSystem.CurrentLocation.Sites
            Me.cboSite.Items.Add(aSite.SiteName)
        Next

        ' Resetting to the first entry after the clear means that, once the handlers are attached,
        ' a reload can raise the site handler and start the client/extension cascade.
        Me.cboSite.SelectedIndex = 0

    End Sub


    Private Sub LoadClient()

        Me.cboClient.Items.Clear()
        Me.cboClient.Items.Add("- Select All -")

        If Not SelectedSite Is Nothing Then
            Dim c As Client
            For Each c In SelectedSite.Clients
                Me.cboClient.Items.Add(c.CompanyName)
            Next
        End If

        ' This reset can raise cboClient_SelectedIndexChanged, which reloads the extensions.
        Me.cboClient.SelectedIndex = 0

    End Sub

    'Get a list of unique extension allocations
    Private Sub LoadExtensionAllocation()

        Dim anExtensionAlloc As ExtensionAllocation

        Me.cboExtension.Items.Clear()
        Me.cboExtension.Items.Add("--Select All--")

        If Not SelectedClient Is Nothing Then
            For Each anExtensionAlloc In SelectedClient.DistinctExtensions
                Me.cboExtension.Items.Add(anExtensionAlloc.Extension)
            Next
        End If
        ' This reset can raise cboExtension_SelectedIndexChanged, which is how a site or client
        ' change ends in LoadDataView.
        Me.cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()


        Dim anBillingType As BillingType

        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Select All -")

        For Each anBillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(anBillingType.Name)
        Next

        Me.cboBillingType.SelectedIndex = 0
    End Sub

    'Load the ObretroPrefix table
    Private Sub LoadObretroPrefix()

        Dim aObretroPrefix As ObretroPrefix

        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("- Please Select -")

        For Each aObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next

        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A site change does not refilter directly. It relies on the client and extension resets
        ' to reach LoadDataView.
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()

    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()

    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()

    End Sub


    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()

    End Sub

#End Region

#Region "Events"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub
    ''' <summary>
    ''' Opens the selected extension billing type mark up for editing
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnSelect.Click, dgExtensionBillingTypeMarkUp.DoubleClick

        ' CurrentRow is Nothing when the grid has no rows. The status strip turns red to report
        ' this, and LoadDataView sets it back to black.
        If Me.dgExtensionBillingTypeMarkUp.CurrentRow Is Nothing Then
            Me.tssSelectExtensionBillingTypeMarkUp.ForeColor = Color.Red
            Me.tssSelectExtensionBillingTypeMarkUp.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frmExtensionBillingTypeMarkUp As New frmExtensionBillingTypeMarkUp
        frmExtensionBillingTypeMarkUp.MdiParent = Me.MdiParent
        ' The row's DataBoundItem is turned into a mark up object by the view, then cast before
        ' being handed to the edit form.
        frmExtensionBillingTypeMarkUp.ShowEdit(CType(Me.theView.GetExtensionBillingTypeMarkUp(Me.dgExtensionBillingTypeMarkUp.CurrentRow.DataBoundItem), ExtensionBillingTypeMarkUp))


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmExtensionBillingTypeMarkUp As New frmExtensionBillingTypeMarkUp
        frmExtensionBillingTypeMarkUp.MdiParent = Me.MdiParent
        ' The current filter choices are passed as defaults for the new record, and any of them
        ' may be Nothing. Note the argument order: prefix comes before billing type.
        frmExtensionBillingTypeMarkUp.ShowAdd(SelectedSite, SelectedClient, SelectedExtension, SelectedObretroPrefix, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is disposed right after closing, so this instance must not be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
