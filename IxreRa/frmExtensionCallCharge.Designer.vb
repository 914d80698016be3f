<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionCallCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionCallCharge))
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblTitlePeriod = New System.Windows.Forms.Label
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblTitleExtension = New System.Windows.Forms.Label
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblTitleTotalAmount = New System.Windows.Forms.Label
        Me.lblTotalAmount = New System.Windows.Forms.Label
        Me.lblTitleChargeAmount = New System.Windows.Forms.Label
        Me.lblChargeAmount = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.tssExtensionCallCharge = New System.Windows.Forms.ToolStripStatusLabel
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
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(250, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleSite.TabIndex = 402
        Me.lblTitleSite.Text = "Site"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(250, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(250, 22)
        Me.lblSite.TabIndex = 403
        '
        'lblTitlePeriod
        '
        Me.lblTitlePeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePeriod.Location = New System.Drawing.Point(0, 38)
        Me.lblTitlePeriod.Name = "lblTitlePeriod"
        Me.lblTitlePeriod.Size = New System.Drawing.Size(250, 16)
        Me.lblTitlePeriod.TabIndex = 404
        Me.lblTitlePeriod.Text = "Period"
        '
        'lblPeriod
        '
        Me.lblPeriod.BackColor = System.Drawing.Color.White
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(0, 54)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(250, 22)
        Me.lblPeriod.TabIndex = 405
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(250, 38)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleClient.TabIndex = 406
        Me.lblTitleClient.Text = "Client"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(250, 54)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(250, 22)
        Me.lblClient.TabIndex = 407
        '
        'lblTitleExtension
        '
        Me.lblTitleExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtension.Location = New System.Drawing.Point(0, 76)
        Me.lblTitleExtension.Name = "lblTitleExtension"
        Me.lblTitleExtension.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleExtension.TabIndex = 408
        Me.lblTitleExtension.Text = "Extension"
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(0, 92)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(250, 22)
        Me.lblExtension.TabIndex = 409
        '
        'lblTitleTotalAmount
        '
        Me.lblTitleTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleTotalAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTotalAmount.Location = New System.Drawing.Point(250, 76)
        Me.lblTitleTotalAmount.Name = "lblTitleTotalAmount"
        Me.lblTitleTotalAmount.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleTotalAmount.TabIndex = 410
        Me.lblTitleTotalAmount.Text = "Total Amount"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.BackColor = System.Drawing.Color.White
        Me.lblTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(250, 92)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblTotalAmount.TabIndex = 411
        '
        'lblTitleChargeAmount
        '
        Me.lblTitleChargeAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleChargeAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleChargeAmount.Location = New System.Drawing.Point(0, 114)
        Me.lblTitleChargeAmount.Name = "lblTitleChargeAmount"
        Me.lblTitleChargeAmount.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleChargeAmount.TabIndex = 412
        Me.lblTitleChargeAmount.Text = "Charge Amount"
        '
        'lblChargeAmount
        '
        Me.lblChargeAmount.BackColor = System.Drawing.Color.White
        Me.lblChargeAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChargeAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeAmount.Location = New System.Drawing.Point(0, 130)
        Me.lblChargeAmount.Name = "lblChargeAmount"
        Me.lblChargeAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblChargeAmount.TabIndex = 413
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(412, 156)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(318, 156)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tssExtensionCallCharge
        '
        Me.tssExtensionCallCharge.ForeColor = System.Drawing.Color.Black
        Me.tssExtensionCallCharge.Name = "tssExtensionCallCharge"
        Me.tssExtensionCallCharge.Size = New System.Drawing.Size(100, 17)
        Me.tssExtensionCallCharge.Text = "tssExtensionCallCharge"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssExtensionCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 184)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(500, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmExtensionCallCharge
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(500, 206)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.lblTitlePeriod)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.lblTitleExtension)
        Me.Controls.Add(Me.lblExtension)
        Me.Controls.Add(Me.lblTitleTotalAmount)
        Me.Controls.Add(Me.lblTotalAmount)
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
        Me.Name = "frmExtensionCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Extension Call Charge -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblTitlePeriod As System.Windows.Forms.Label
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtension As System.Windows.Forms.Label
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lblTitleChargeAmount As System.Windows.Forms.Label
    Friend WithEvents lblChargeAmount As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents tssExtensionCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
