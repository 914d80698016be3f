<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCallCharge
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCallCharge))
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitlePeriod = New System.Windows.Forms.Label
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.lblTitleExtension = New System.Windows.Forms.Label
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblTitleDateTimeOrigination = New System.Windows.Forms.Label
        Me.lblDateTimeOrigination = New System.Windows.Forms.Label
        Me.lblTitleNumberDialed = New System.Windows.Forms.Label
        Me.lblNumberDialed = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleDuration = New System.Windows.Forms.Label
        Me.lblDuration = New System.Windows.Forms.Label
        Me.lblTitleChargeableDuration = New System.Windows.Forms.Label
        Me.lblChargeableDuration = New System.Windows.Forms.Label
        Me.lblTitleCallAmount = New System.Windows.Forms.Label
        Me.lblCallAmount = New System.Windows.Forms.Label
        Me.lblTitleChargeAmount = New System.Windows.Forms.Label
        Me.lblChargeAmount = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.tssCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleLocation.TabIndex = 400
        Me.lblTitleLocation.Text = "Location"
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(250, 22)
        Me.lblLocation.TabIndex = 401
        '
        'lblTitlePeriod
        '
        Me.lblTitlePeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePeriod.Location = New System.Drawing.Point(250, 0)
        Me.lblTitlePeriod.Name = "lblTitlePeriod"
        Me.lblTitlePeriod.Size = New System.Drawing.Size(250, 16)
        Me.lblTitlePeriod.TabIndex = 402
        Me.lblTitlePeriod.Text = "Period"
        '
        'lblPeriod
        '
        Me.lblPeriod.BackColor = System.Drawing.Color.White
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(250, 16)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(250, 22)
        Me.lblPeriod.TabIndex = 403
        '
        'lblTitleExtension
        '
        Me.lblTitleExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtension.Location = New System.Drawing.Point(0, 38)
        Me.lblTitleExtension.Name = "lblTitleExtension"
        Me.lblTitleExtension.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleExtension.TabIndex = 404
        Me.lblTitleExtension.Text = "Extension"
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(0, 54)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(250, 22)
        Me.lblExtension.TabIndex = 405
        '
        'lblTitleDateTimeOrigination
        '
        Me.lblTitleDateTimeOrigination.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDateTimeOrigination.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDateTimeOrigination.Location = New System.Drawing.Point(250, 38)
        Me.lblTitleDateTimeOrigination.Name = "lblTitleDateTimeOrigination"
        Me.lblTitleDateTimeOrigination.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleDateTimeOrigination.TabIndex = 406
        Me.lblTitleDateTimeOrigination.Text = "Date / Time"
        '
        'lblDateTimeOrigination
        '
        Me.lblDateTimeOrigination.BackColor = System.Drawing.Color.White
        Me.lblDateTimeOrigination.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDateTimeOrigination.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTimeOrigination.Location = New System.Drawing.Point(250, 54)
        Me.lblDateTimeOrigination.Name = "lblDateTimeOrigination"
        Me.lblDateTimeOrigination.Size = New System.Drawing.Size(250, 22)
        Me.lblDateTimeOrigination.TabIndex = 407
        '
        'lblTitleNumberDialed
        '
        Me.lblTitleNumberDialed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNumberDialed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNumberDialed.Location = New System.Drawing.Point(0, 76)
        Me.lblTitleNumberDialed.Name = "lblTitleNumberDialed"
        Me.lblTitleNumberDialed.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleNumberDialed.TabIndex = 408
        Me.lblTitleNumberDialed.Text = "Number Dialed"
        '
        'lblNumberDialed
        '
        Me.lblNumberDialed.BackColor = System.Drawing.Color.White
        Me.lblNumberDialed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNumberDialed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberDialed.Location = New System.Drawing.Point(0, 92)
        Me.lblNumberDialed.Name = "lblNumberDialed"
        Me.lblNumberDialed.Size = New System.Drawing.Size(250, 22)
        Me.lblNumberDialed.TabIndex = 409
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(250, 76)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleObretroPrefix.TabIndex = 410
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(250, 92)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(250, 22)
        Me.lblObretroPrefix.TabIndex = 411
        '
        'lblTitleDuration
        '
        Me.lblTitleDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDuration.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDuration.Location = New System.Drawing.Point(0, 114)
        Me.lblTitleDuration.Name = "lblTitleDuration"
        Me.lblTitleDuration.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleDuration.TabIndex = 412
        Me.lblTitleDuration.Text = "Duration"
        '
        'lblDuration
        '
        Me.lblDuration.BackColor = System.Drawing.Color.White
        Me.lblDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDuration.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuration.Location = New System.Drawing.Point(0, 130)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(250, 22)
        Me.lblDuration.TabIndex = 413
        '
        'lblTitleChargeableDuration
        '
        Me.lblTitleChargeableDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleChargeableDuration.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleChargeableDuration.Location = New System.Drawing.Point(250, 114)
        Me.lblTitleChargeableDuration.Name = "lblTitleChargeableDuration"
        Me.lblTitleChargeableDuration.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleChargeableDuration.TabIndex = 414
        Me.lblTitleChargeableDuration.Text = "Chargeable Duration"
        '
        'lblChargeableDuration
        '
        Me.lblChargeableDuration.BackColor = System.Drawing.Color.White
        Me.lblChargeableDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChargeableDuration.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeableDuration.Location = New System.Drawing.Point(250, 130)
        Me.lblChargeableDuration.Name = "lblChargeableDuration"
        Me.lblChargeableDuration.Size = New System.Drawing.Size(250, 22)
        Me.lblChargeableDuration.TabIndex = 415
        '
        'lblTitleCallAmount
        '
        Me.lblTitleCallAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCallAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCallAmount.Location = New System.Drawing.Point(0, 152)
        Me.lblTitleCallAmount.Name = "lblTitleCallAmount"
        Me.lblTitleCallAmount.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleCallAmount.TabIndex = 416
        Me.lblTitleCallAmount.Text = "Call Amount"
        '
        'lblCallAmount
        '
        Me.lblCallAmount.BackColor = System.Drawing.Color.White
        Me.lblCallAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCallAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallAmount.Location = New System.Drawing.Point(0, 168)
        Me.lblCallAmount.Name = "lblCallAmount"
        Me.lblCallAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblCallAmount.TabIndex = 417
        '
        'lblTitleChargeAmount
        '
        Me.lblTitleChargeAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleChargeAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleChargeAmount.Location = New System.Drawing.Point(250, 152)
        Me.lblTitleChargeAmount.Name = "lblTitleChargeAmount"
        Me.lblTitleChargeAmount.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleChargeAmount.TabIndex = 418
        Me.lblTitleChargeAmount.Text = "Charge Amount"
        '
        'lblChargeAmount
        '
        Me.lblChargeAmount.BackColor = System.Drawing.Color.White
        Me.lblChargeAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChargeAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeAmount.Location = New System.Drawing.Point(250, 168)
        Me.lblChargeAmount.Name = "lblChargeAmount"
        Me.lblChargeAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblChargeAmount.TabIndex = 419
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(412, 194)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(318, 194)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tssCallCharge
        '
        Me.tssCallCharge.ForeColor = System.Drawing.Color.Black
        Me.tssCallCharge.Name = "tssCallCharge"
        Me.tssCallCharge.Size = New System.Drawing.Size(100, 17)
        Me.tssCallCharge.Text = "tssCallCharge"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 222)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(500, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmCallCharge
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(500, 244)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitlePeriod)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.lblTitleExtension)
        Me.Controls.Add(Me.lblExtension)
        Me.Controls.Add(Me.lblTitleDateTimeOrigination)
        Me.Controls.Add(Me.lblDateTimeOrigination)
        Me.Controls.Add(Me.lblTitleNumberDialed)
        Me.Controls.Add(Me.lblNumberDialed)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.lblObretroPrefix)
        Me.Controls.Add(Me.lblTitleDuration)
        Me.Controls.Add(Me.lblDuration)
        Me.Controls.Add(Me.lblTitleChargeableDuration)
        Me.Controls.Add(Me.lblChargeableDuration)
        Me.Controls.Add(Me.lblTitleCallAmount)
        Me.Controls.Add(Me.lblCallAmount)
        Me.Controls.Add(Me.lblTitleChargeAmount)
        Me.Controls.Add(Me.lblChargeAmount)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Call Charge -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitlePeriod As System.Windows.Forms.Label
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtension As System.Windows.Forms.Label
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleDateTimeOrigination As System.Windows.Forms.Label
    Friend WithEvents lblDateTimeOrigination As System.Windows.Forms.Label
    Friend WithEvents lblTitleNumberDialed As System.Windows.Forms.Label
    Friend WithEvents lblNumberDialed As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleDuration As System.Windows.Forms.Label
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblTitleChargeableDuration As System.Windows.Forms.Label
    Friend WithEvents lblChargeableDuration As System.Windows.Forms.Label
    Friend WithEvents lblTitleCallAmount As System.Windows.Forms.Label
    Friend WithEvents lblCallAmount As System.Windows.Forms.Label
    Friend WithEvents lblTitleChargeAmount As System.Windows.Forms.Label
    Friend WithEvents lblChargeAmount As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents tssCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
