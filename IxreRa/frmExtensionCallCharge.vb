' The form shows one extension call charge in labels for viewing only; nothing is written back.
' ShowEdit must be the first call, because it stores the charge, fills every label and only then
' opens the form.
Imports BrameVo

Public Class frmExtensionCallCharge

#Region "Member Variables"

    Private _ExtensionCallCharge As ExtensionCallCharge

#End Region

#Region "Properties"

    Private ReadOnly Property MyExtensionCallCharge() As ExtensionCallCharge
        Get
            Return _ExtensionCallCharge
        End Get
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Entry point of the form, which opens modeless and shows the extension call charge
    ''' read-only. Location and Site must not be Nothing, as in frmClientCallCharge.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionCallCharge As ExtensionCallCharge)

        _ExtensionCallCharge = ExtensionCallCharge

        ' Location and Site are dereferenced directly, so a charge without either throws here,
        ' before the form appears.
        Me.lblLocation.Text = MyExtensionCallCharge.Location.Description
        Me.lblSite.Text = MyExtensionCallCharge.Site.SiteName
        Me.lblPeriod.Text = MyExtensionCallCharge.PeriodCode
        Me.lblClient.Text = MyExtensionCallCharge.ClientID
        Me.lblExtension.Text = MyExtensionCallCharge.Extension
        Me.lblTotalAmount.Text = MyExtensionCallCharge.TotalAmount
        Me.lblChargeAmount.Text = MyExtensionCallCharge.ChargeAmount

        ' The status strip is cleared so no designer text remains.
        Me.tssExtensionCallCharge.Text = String.Empty

        Me.Show()
    End Sub

#End Region

#Region "Control Events"

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' OK and Cancel do the same thing, because nothing on the form can be changed.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()
        Me.Dispose()

    End Sub

#End Region

End Class
