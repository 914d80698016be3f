' Lets the user narrow a list of call charges through linked site, client and extension
' drop-downs, then open the chosen charge in an edit form. Each Show method may first store a
' default site, client and extension, then loads every call charge into theView and fills the site
' list. Changing a combo's selection refills the next combo, and an extension change applies all
' three selections to theView, which feeds the grid. Index 0 of each combo is a "Select All"
' entry, so a combo index minus one gives the position in the matching collection.
Imports BrameVo

Public Class frmSelectCallCharge


#Region " Properties "

    'Variables
    Private WithEvents theView As CallChargeView
    Private _Site As Site
    Private _Client As Client
    Private _DefaultExtension As String

    Private ReadOnly Property MySite() As Site
        Get
            Return _Site
        End Get
    End Property

    Private ReadOnly Property MyClient() As Client
        Get
            Return _Client
        End Get
    End Property

    Private ReadOnly Property MyExtension() As String
        Get
            Return _DefaultExtension
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Because of the "Select All" entry, index 3 maps to Sites(2), while index 0 or -1
            ' gives Nothing; this relies on LoadSite adding sites in collection order.
            Return If(cboSite.SelectedIndex > 0, theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), Nothing)
        End Get
    End Property
    Private ReadOnly Property SelectedClient() As Client
        Get
            ' Safe to index only because LoadClient adds client names only while a site is
            ' selected.
            Return If(cboClient.SelectedIndex > 0, SelectedSite.Clients(cboClient.SelectedIndex - 1), Nothing)
        End Get
    End Property
    Private ReadOnly Property SelectedExtension() As ExtensionAllocation
        Get
            Return If(cboExtension.SelectedIndex > 0, SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), Nothing)
        End Get
    End Property

#End Region

#Region " Methods "

    Friend Sub ShowCallCharge()
        'Populate Default Criteria 
        tssSelectCallCharge.Text = String.Empty

        ' The view must exist before LoadSite runs, since selecting a site sets off the change
        ' chain that ends in LoadDataView.
        theView = theSystem.GetAllCallCharge()

        LoadSite()
        ' Binds the grid and updates the count even if no selection-change event reached
        ' LoadDataView.
        LoadDataView()
        Me.Show()
    End Sub

    Friend Sub ShowClientCallCharge(ByVal SelectedClientCallCharge As ClientCallCharge)
        'Populate Default Criteria 

        _Client = SelectedClientCallCharge.Client
        ' Stored before ShowCallCharge so LoadSite and LoadClient can preselect them.
        _Site = SelectedClientCallCharge.Site

        ShowCallCharge()
    End Sub

    Friend Sub ShowExtensionCallCharge(ByVal SelectedExtensionCallCharge As ExtensionCallCharge)
        'Populate Default Criteria 
        _Site = SelectedExtensionCallCharge.Site
        _Client = SelectedExtensionCallCharge.ClientCallCharge.Client
        _DefaultExtension = SelectedExtensionCallCharge.Extension

        ShowCallCharge()
    End Sub

#End Region

#Region " Functions "

    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("--Select All--")
        If theSystem.CurrentLocation Is Nothing = False Then
            For Each aSite As Site In theSystem.CurrentLocation.Sites
                cboSite.Items.Add(aSite.SiteName)
            Next
        End If

        ' Always true, because "Select All" was just added.
        If cboSite.Items.Count > 0 Then
            If MySite Is Nothing = False Then
                ' Matches by displayed name, so the first site with that name is chosen.
                cboSite.SelectedItem = MySite.SiteName
            Else
                cboSite.SelectedIndex = 0
            End If

        End If
    End Sub
    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("--Select All--")

        If SelectedSite Is Nothing = False Then
            For Each aClient As Client In SelectedSite.Clients
                cboClient.Items.Add(aClient.CompanyName)
            Next
        End If

        If cboClient.Items.Count > 0 Then
            If MyClient Is Nothing = False Then
                cboClient.SelectedItem = MyClient.CompanyName
                ' An unmatched name leaves the index at -1, so fall back to "Select All".
                If cboClient.SelectedIndex < 0 Then cboClient.SelectedIndex = 0
            Else
                cboClient.SelectedIndex = 0
            End If
        End If
    End Sub
    Private Sub LoadExtension()
        cboExtension.Items.Clear()
        cboExtension.Items.Add("--Select All--")

        If SelectedClient Is Nothing = False Then
            For Each ExtAlloc As ExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(ExtAlloc.Extension)
            Next
        End If

        If cboExtension.Items.Count > 0 Then

            If MyExtension Is Nothing = False Then
                ' Compared with the Extension strings added above.
                cboExtension.SelectedItem = MyExtension
                If cboExtension.SelectedIndex < 0 Then cboExtension.SelectedIndex = 0
            Else
                cboExtension.SelectedIndex = 0
            End If
        End If
    End Sub
    Private Sub LoadDataView()

        ' Each filter is Nothing when its combo shows "Select All".
        theView.Client = SelectedClient
        theView.Site = SelectedSite
        theView.ExtensionAllocation = SelectedExtension

        bsCallCharge.DataSource = theView

        ' Only the columns defined on the grid are shown, not one per property.
        dgCallCharge.AutoGenerateColumns = False
        dgCallCharge.DataSource = bsCallCharge

        ' Counts the rows left after the filters were applied.
        tssSelectCallCharge.Text = "No of Call Charge: " & bsCallCharge.Count
    End Sub

#End Region

#Region " Control Events Handlers "

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        ' Site changes refill clients, client changes refill extensions, and extension changes
        ' reload the grid.
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        LoadExtension()
    End Sub

    Private Sub cboExtension_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExtension.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' The form is disposed after closing, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub txtKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            LoadDataView()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCallCharge.DoubleClick
        ' A click or double-click on an empty grid has no current row.
        If dgCallCharge.CurrentRow Is Nothing Then
            tssSelectCallCharge.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmCallCharge
        frm.MdiParent = Me.MdiParent
        ' The row's bound item is handed back to theView to get the charge, and the edit form
        ' opens under the same MDI parent.
        frm.ShowEdit(theView.GetCallCharge(dgCallCharge.CurrentRow.DataBoundItem))

    End Sub

#End Region

End Class
