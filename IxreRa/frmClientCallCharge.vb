' Shows one client call charge for viewing: ShowEdit stores the charge, copies its location, site,
' period, client and amounts into labels, binds its group discount stamps to a grid, then shows
' the form. The other buttons open related forms as children of the same MDI parent, using the
' stored charge, so ShowEdit must run first.
Imports BrameVo

Public Class frmClientCallCharge

#Region "Member Variables"

    Private _ClientCallCharge As ClientCallCharge
    Private CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Properties"

    Private ReadOnly Property MyClientCallCharge() As ClientCallCharge
        Get
            Return _ClientCallCharge
        End Get
    End Property

#End Region

#Region "Methods"

    Friend Sub ShowEdit(ByVal ClientCallCharge As ClientCallCharge)

        _ClientCallCharge = ClientCallCharge

        Me.CurrentMode = Mode.Edit

        Me.lblLocation.Text = MyClientCallCharge.Location.Description
        Me.lblSite.Text = MyClientCallCharge.Site.SiteName

        Me.lblPeriod.Text = MyClientCallCharge.PeriodCode

        Me.lblClient.Text = MyClientCallCharge.Client.CompanyName
        Me.lblTotalAmount.Text = MyClientCallCharge.TotalAmount
        Me.lblChargeAmount.Text = MyClientCallCharge.ChargeAmount

        ' Load Group Discount to datagrid
        LoadGroupDiscount()

        ' Clears any leftover status text.
        Me.tssClientCallCharge.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadGroupDiscount()
        ' The binding source wraps whatever GetClientGroupDiscountStamp returns, and the grid
        ' binds to the binding source.
        Me.bsGroupDiscount.DataSource = Me.MyClientCallCharge.GetClientGroupDiscountStamp
        ' Set before binding so the grid keeps only its designer-defined columns instead of adding
        ' one per property.
        Me.dgGroupDiscount.AutoGenerateColumns = False
        Me.dgGroupDiscount.DataSource = Me.bsGroupDiscount
    End Sub
#End Region

#Region "Control Events"

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' OK does the same as Cancel; nothing here writes changes back to the charge.
        Me.Close()
        Me.Dispose()

    End Sub


#End Region

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click

        Dim frmSelectCallCharge As New frmSelectCallCharge
        ' Sharing the MDI parent keeps the new form inside the same container window.
        frmSelectCallCharge.MdiParent = Me.MdiParent
        frmSelectCallCharge.ShowClientCallCharge(Me.MyClientCallCharge)

    End Sub

    'this to allow
    'specific branch user  to
    'view callcharges(exception,extension,teleco)
    'of their respective branch only
    Private Sub btnShowAllExtensionCallCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAllExtensionCallCharges.Click

        Dim frmSelectExtensionCallCharge As New frmSelectExtensionCallCharge
        frmSelectExtensionCallCharge.MdiParent = Me.MdiParent
        ' Only the site and client are passed, not the whole charge.
        frmSelectExtensionCallCharge.ShowExtensionCallCharge(Me.MyClientCallCharge.Site, Me.MyClientCallCharge.Client)

    End Sub
End Class
