<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientCallCharge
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientCallCharge))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dgGroupDiscount = New System.Windows.Forms.DataGridView
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tssClientCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblChargeAmount = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblTotalAmount = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnShow = New System.Windows.Forms.Button
        Me.btnShowAllExtensionCallCharges = New System.Windows.Forms.Button
        Me.bsGroupDiscount = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgGroupDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsGroupDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dgGroupDiscount)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(503, 122)
        Me.GroupBox3.TabIndex = 424
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Group Discount"
        '
        'dgGroupDiscount
        '
        Me.dgGroupDiscount.AllowUserToAddRows = False
        Me.dgGroupDiscount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGroupDiscount.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGroupDiscount.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Amount, Me.Rate})
        Me.dgGroupDiscount.Location = New System.Drawing.Point(4, 19)
        Me.dgGroupDiscount.Name = "dgGroupDiscount"
        Me.dgGroupDiscount.Size = New System.Drawing.Size(493, 98)
        Me.dgGroupDiscount.TabIndex = 375
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.Width = 200
        '
        'Rate
        '
        Me.Rate.DataPropertyName = "Rate"
        Me.Rate.HeaderText = "Rate (%)"
        Me.Rate.Name = "Rate"
        Me.Rate.Width = 200
        '
        'tssClientCallCharge
        '
        Me.tssClientCallCharge.ForeColor = System.Drawing.Color.Black
        Me.tssClientCallCharge.Name = "tssClientCallCharge"
        Me.tssClientCallCharge.Size = New System.Drawing.Size(100, 17)
        Me.tssClientCallCharge.Text = "tssClientCallCharge"
        '
        'lblPeriod
        '
        Me.lblPeriod.BackColor = System.Drawing.Color.White
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(0, 56)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(180, 22)
        Me.lblPeriod.TabIndex = 425
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssClientCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 273)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(503, 22)
        Me.StatusStrip1.TabIndex = 420
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblChargeAmount
        '
        Me.lblChargeAmount.BackColor = System.Drawing.Color.White
        Me.lblChargeAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChargeAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeAmount.Location = New System.Drawing.Point(250, 96)
        Me.lblChargeAmount.Name = "lblChargeAmount"
        Me.lblChargeAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblChargeAmount.TabIndex = 415
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(250, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(250, 16)
        Me.Label14.TabIndex = 414
        Me.Label14.Text = "Charge Amount"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.BackColor = System.Drawing.Color.White
        Me.lblTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(0, 96)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(250, 22)
        Me.lblTotalAmount.TabIndex = 413
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 16)
        Me.Label16.TabIndex = 412
        Me.Label16.Text = "Total Amount"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(180, 56)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(320, 22)
        Me.lblClient.TabIndex = 411
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(180, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(320, 16)
        Me.Label12.TabIndex = 410
        Me.Label12.Text = "Client"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(250, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(250, 22)
        Me.lblSite.TabIndex = 409
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(250, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 16)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Site"
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(250, 22)
        Me.lblLocation.TabIndex = 407
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 16)
        Me.Label4.TabIndex = 406
        Me.Label4.Text = "Location"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(415, 246)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 419
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(321, 246)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 418
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 16)
        Me.Label2.TabIndex = 423
        Me.Label2.Text = "Period "
        '
        'btnShow
        '
        Me.btnShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShow.Location = New System.Drawing.Point(0, 246)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(126, 24)
        Me.btnShow.TabIndex = 428
        Me.btnShow.Text = "Show All Call Charges"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'btnShowAllExtensionCallCharges
        '
        Me.btnShowAllExtensionCallCharges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowAllExtensionCallCharges.Location = New System.Drawing.Point(132, 246)
        Me.btnShowAllExtensionCallCharges.Name = "btnShowAllExtensionCallCharges"
        Me.btnShowAllExtensionCallCharges.Size = New System.Drawing.Size(183, 24)
        Me.btnShowAllExtensionCallCharges.TabIndex = 429
        Me.btnShowAllExtensionCallCharges.Text = "Show All Extension Call Charges"
        Me.btnShowAllExtensionCallCharges.UseVisualStyleBackColor = True
        '
        'frmClientCallCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(503, 295)
        Me.Controls.Add(Me.btnShowAllExtensionCallCharges)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblChargeAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Client Call Charge -"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgGroupDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsGroupDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dgGroupDiscount As System.Windows.Forms.DataGridView
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tssClientCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblChargeAmount As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnShowAllExtensionCallCharges As System.Windows.Forms.Button
    Friend WithEvents bsGroupDiscount As System.Windows.Forms.BindingSource
End Class
