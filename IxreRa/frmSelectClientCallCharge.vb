' Lists client call charges in a grid, filtered by a site combo and a dependent client combo, and
' opens a chosen row for editing. Filling the site combo cascades through the change handlers: a
' new site reloads the clients, and a new client pushes both selections into the view and rebinds
' the grid.
Imports BrameVo

Partial Public Class frmSelectClientCallCharge

#Region "Members"
    Private WithEvents theView As ClientCallChargeView
    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the '--Select All--' entry, so combo index 3 maps to Sites(2), and index
            ' 0 or -1 yields Nothing.
            If cboSite.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex > 0 Then
                ' Uses the same one-place offset as the site combo, over the clients of the
                ' selected site.
                Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
#End Region

#Region "Methods"
    Friend Sub ShowClientCallCharge()
        ' The view must be assigned before LoadSite, because filling the site combo fires the
        ' handlers that reach LoadDataView.
        theView = theSystem.GetAllClientCallCharge()
        tssSelectClientCallCharge.Text = String.Empty
        LoadSite()
        LoadDataView()
        Show()
    End Sub
    Private Sub LoadSite()
        Dim aSite As Site
        cboSite.Items.Clear()
        cboSite.Items.Add("--Select All--")
        If theSystem.CurrentLocation IsNot Nothing Then
            For Each aSite In theSystem.CurrentLocation.Sites
                cboSite.Items.Add(aSite.SiteName)
            Next
        End If
        If cboSite.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, which reloads the client combo.
            cboSite.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadClient()
        Dim aClient As Client
        cboClient.Items.Clear()
        cboClient.Items.Add("--Select All--")
        If SelectedSite IsNot Nothing Then
            For Each aClient In SelectedSite.Clients
                cboClient.Items.Add(aClient.CompanyName)
            Next
        End If
        If cboClient.Items.Count > 0 Then
            ' Setting the index raises the client change handler, which rebinds the grid to the
            ' new selection.
            cboClient.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadDataView()
        ' Each combo's '--Select All--' entry makes its property pass Nothing here.
        theView.Client = SelectedClient
        theView.Site = SelectedSite
        bsClientCallCharge.DataSource = theView
        dgClientCallCharge.AutoGenerateColumns = False
        dgClientCallCharge.DataSource = bsClientCallCharge
        tssSelectClientCallCharge.Text = "No of Client Call Charge: " & bsClientCallCharge.Count
    End Sub
#End Region

#Region "Events Procedures"
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        LoadClient()
    End Sub
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        LoadDataView()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClientCallCharge.DoubleClick
        ' Also runs on grid double-click; with no current row nothing is opened.
        If dgClientCallCharge.CurrentRow Is Nothing Then
            tssSelectClientCallCharge.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmClientCallCharge()
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(theView.GetClientCallCharge(dgClientCallCharge.CurrentRow.DataBoundItem))
        End If
    End Sub
#End Region

End Class
