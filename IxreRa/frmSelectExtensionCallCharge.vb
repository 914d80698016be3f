''' <summary>
''' Lets the user narrow the extension call charge list by site, client and extension through three
''' cascading combo boxes, and open the chosen charge for editing. Each combo puts a "--Select
''' All--" entry at index 0, so a real item at combo index n maps to collection index n-1, and index
''' 0 yields Nothing. Changing the site combo reloads the clients, changing the client combo reloads
''' the extensions, and changing the extension combo rebinds the grid, so one site selection runs
''' the whole chain down to LoadDataView.
''' </summary>
Public Class frmSelectExtensionCallCharge

#Region "Declaration"
    Private WithEvents theView As BrameVo.ExtensionCallChargeView

    Private _Site As BrameVo.Site
    Private _Client As BrameVo.Client
    Private ReadOnly Property MySite() As BrameVo.Site
        Get
            Return _Site
        End Get
    End Property
    Private ReadOnly Property MyClient() As BrameVo.Client
        Get
            Return _Client
        End Get
    End Property



    ''' <summary>
    ''' Returns Nothing for "--Select All--" or no selection; otherwise combo index 3 reads
    ''' Sites(2).
    ''' </summary>
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            If cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
            End If
            Return Nothing
        End Get
    End Property


    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex > 0 Then
                ' A client index above 0 can only exist after LoadClient filled the list from
                ' SelectedSite, so SelectedSite is set whenever this line runs.
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedExtension() As BrameVo.ExtensionAllocation
        Get
            If cboExtension.SelectedIndex > 0 Then
                Return CType(SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), BrameVo.ExtensionAllocation)
            End If
            Return Nothing
        End Get
    End Property

#End Region

#Region "Method"

    Friend Sub ShowExtensionCallCharge()
        ' theView must be assigned before LoadSite, because selecting a site fires the event chain
        ' that ends in LoadDataView, which writes to theView.
        theView = theSystem.GetAllExtensionCallCharge()
        tssSelectExtensionCallCharge.Text = String.Empty
        LoadSite()
        LoadDataView()
        Me.Show()
    End Sub

    Friend Sub ShowExtensionCallCharge(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client)
        ' These fields stay set for the form's life, so LoadSite and LoadClient try to preselect
        ' them by name, and every later client reload tries MyClient's name again.
        _Site = Site
        _Client = Client
        ShowExtensionCallCharge()
    End Sub


    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("--Select All--")
        If theSystem.CurrentLocation IsNot Nothing Then
            Dim theSite As BrameVo.Site
            For Each theSite In theSystem.CurrentLocation.Sites
                cboSite.Items.Add(theSite.SiteName)
            Next
        End If
        If cboSite.Items.Count > 0 Then
            If MySite IsNot Nothing Then
                cboSite.SelectedItem = MySite.SiteName
            Else
                cboSite.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("--Select All--")
        If SelectedSite IsNot Nothing Then
            Dim theClient As BrameVo.Client
            For Each theClient In SelectedSite.Clients
                cboClient.Items.Add(theClient.CompanyName)
            Next
        End If
        If cboClient.Items.Count > 0 Then
            If MyClient IsNot Nothing Then
                cboClient.SelectedItem = MyClient.CompanyName
            End If
            ' Covers MyClient being Nothing or its name not being in this site's list; Items.Clear
            ' left the index at -1, so setting 0 fires the change event and reloads the
            ' extensions.
            If cboClient.SelectedIndex < 0 Then
                cboClient.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub LoadExtension()
        cboExtension.Items.Clear()
        cboExtension.Items.Add("--Select All--")
        If SelectedClient IsNot Nothing Then
            Dim theExtension As BrameVo.ExtensionAllocation
            For Each theExtension In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(theExtension.Extension)
            Next
        End If
        If cboExtension.Items.Count > 0 Then
            cboExtension.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadDataView()
        ' A level left at "--Select All--" passes Nothing to the view.
        theView.Client = SelectedClient
        theView.Site = SelectedSite
        theView.ExtensionAllocation = SelectedExtension

        bsExtensionCallCharge.DataSource = theView
        ' Columns come from the grid's own definitions, not from the view's properties.
        dgExtensionCallCharge.AutoGenerateColumns = False
        dgExtensionCallCharge.DataSource = bsExtensionCallCharge
        ' The count is read after binding, so it reflects the view with the filters just set.
        tssSelectExtensionCallCharge.Text = "No of Extension Call Charge: " & bsExtensionCallCharge.Count
    End Sub

#End Region

#Region "Event"

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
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
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for both the button and a double-click on the grid; CurrentRow is Nothing when the grid
    ''' has no rows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgExtensionCallCharge.DoubleClick, btnSelect.Click
        If dgExtensionCallCharge.CurrentRow Is Nothing Then
            tssSelectExtensionCallCharge.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmExtensionCallCharge()
            ' The edit form opens under the same MDI parent, and theView turns the row's bound
            ' item into the charge to edit.
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(theView.GetExtensionCallCharge(dgExtensionCallCharge.CurrentRow.DataBoundItem))
        End If
    End Sub

#End Region

End Class
