Imports BrameVo

Public Class frmCallCharge

#Region "Member Variables"

    ''' <summary>
    ''' Kept only so the labels can be filled from it; nothing on the form changes it.
    ''' </summary>
    Private _CallCharge As CallCharge

#End Region

#Region "Properties"

    Private ReadOnly Property MyCallCharge() As CallCharge
        Get
            Return _CallCharge
        End Get
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Entry point of the form, which opens modeless and shows the call charge read-only.
    ''' </summary>
    Friend Sub ShowEdit(ByVal CallCharge As CallCharge)

        _CallCharge = CallCharge

        Me.lblLocation.Text = MyCallCharge.LocationCode
        Me.lblPeriod.Text = MyCallCharge.PeriodCode
        Me.lblExtension.Text = MyCallCharge.Extension
        ' Date's ToString follows the current culture, so the label's layout depends on the
        ' machine's regional settings.
        Me.lblDateTimeOrigination.Text = MyCallCharge.DateTimeOrigination.ToString
        Me.lblNumberDialed.Text = MyCallCharge.NumberDialed
        Me.lblObretroPrefix.Text = MyCallCharge.ObretroPrefix
        Me.lblDuration.Text = MyCallCharge.Duration
        Me.lblChargeableDuration.Text = MyCallCharge.ChargeableDuration
        Me.lblCallAmount.Text = MyCallCharge.CallAmount
        Me.lblChargeAmount.Text = MyCallCharge.ChargeAmount

        ' Clears the designer's placeholder status text.
        Me.tssCallCharge.Text = String.Empty

        ' Show returns at once, leaving the form modeless, so the caller's code goes on while it
        ' is open.
        Me.Show()
    End Sub

#End Region

#Region "Control Events"

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' OK does the same as Cancel, since the charge is shown read-only and there is nothing to
    ''' save; both dispose the form, so each ShowEdit needs a new instance.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()
        Me.Dispose()

    End Sub

#End Region

End Class
