<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionBillingTypeMarkUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionBillingTypeMarkUp))
        Me.pnlAddSite = New System.Windows.Forms.Panel
        Me.lblExtensionAdd = New System.Windows.Forms.Label
        Me.cboExtension = New System.Windows.Forms.ComboBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.pnlEditSite = New System.Windows.Forms.Panel
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblTitleExtensionEdit = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssExtensionBillingTypeMarkUp = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblBillingType = New System.Windows.Forms.Label
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.pnlAddSite.SuspendLayout()
        Me.pnlEditSite.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlAddSite
        '
        Me.pnlAddSite.Controls.Add(Me.lblExtensionAdd)
        Me.pnlAddSite.Controls.Add(Me.cboExtension)
        Me.pnlAddSite.Controls.Add(Me.cboClient)
        Me.pnlAddSite.Controls.Add(Me.cboSite)
        Me.pnlAddSite.Location = New System.Drawing.Point(0, 16)
        Me.pnlAddSite.Name = "pnlAddSite"
        Me.pnlAddSite.Size = New System.Drawing.Size(474, 63)
        Me.pnlAddSite.TabIndex = 299
        '
        'lblExtensionAdd
        '
        Me.lblExtensionAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionAdd.Location = New System.Drawing.Point(1, 23)
        Me.lblExtensionAdd.Name = "lblExtensionAdd"
        Me.lblExtensionAdd.Size = New System.Drawing.Size(449, 16)
        Me.lblExtensionAdd.TabIndex = 253
        Me.lblExtensionAdd.Text = "Extension"
        '
        'cboExtension
        '
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(1, 39)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(449, 22)
        Me.cboExtension.TabIndex = 3
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(225, 0)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(225, 22)
        Me.cboClient.TabIndex = 2
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 0)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(225, 22)
        Me.cboSite.TabIndex = 1
        '
        'pnlEditSite
        '
        Me.pnlEditSite.Controls.Add(Me.lblExtension)
        Me.pnlEditSite.Controls.Add(Me.lblClient)
        Me.pnlEditSite.Controls.Add(Me.lblTitleExtensionEdit)
        Me.pnlEditSite.Controls.Add(Me.lblSite)
        Me.pnlEditSite.Location = New System.Drawing.Point(0, 17)
        Me.pnlEditSite.Name = "pnlEditSite"
        Me.pnlEditSite.Size = New System.Drawing.Size(474, 63)
        Me.pnlEditSite.TabIndex = 296
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(1, 40)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(449, 22)
        Me.lblExtension.TabIndex = 254
        Me.lblExtension.Text = "lblExtension"
        Me.lblExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(225, 0)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(225, 24)
        Me.lblClient.TabIndex = 214
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleExtensionEdit
        '
        Me.lblTitleExtensionEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionEdit.Location = New System.Drawing.Point(1, 24)
        Me.lblTitleExtensionEdit.Name = "lblTitleExtensionEdit"
        Me.lblTitleExtensionEdit.Size = New System.Drawing.Size(449, 16)
        Me.lblTitleExtensionEdit.TabIndex = 255
        Me.lblTitleExtensionEdit.Text = "Extension"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(0, 0)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(225, 24)
        Me.lblSite.TabIndex = 213
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(225, 22)
        Me.cboObretroPrefix.TabIndex = 1
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(225, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(225, 17)
        Me.lblTitleClient.TabIndex = 298
        Me.lblTitleClient.Text = "Client"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssExtensionBillingTypeMarkUp})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 152)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(452, 22)
        Me.StatusStrip1.TabIndex = 297
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssExtensionBillingTypeMarkUp
        '
        Me.tssExtensionBillingTypeMarkUp.ForeColor = System.Drawing.Color.Red
        Me.tssExtensionBillingTypeMarkUp.Name = "tssExtensionBillingTypeMarkUp"
        Me.tssExtensionBillingTypeMarkUp.Size = New System.Drawing.Size(154, 17)
        Me.tssExtensionBillingTypeMarkUp.Text = "tssExtensionBillingTypeMarkUp"
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(225, 24)
        Me.lblObretroPrefix.TabIndex = 4
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(270, 123)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 81)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(225, 17)
        Me.lblTitleObretroPrefix.TabIndex = 291
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(225, 0)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(150, 22)
        Me.cboBillingType.TabIndex = 2
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblBillingType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 98)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(377, 24)
        Me.pnlEdit.TabIndex = 295
        '
        'lblBillingType
        '
        Me.lblBillingType.BackColor = System.Drawing.Color.White
        Me.lblBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillingType.Location = New System.Drawing.Point(225, 0)
        Me.lblBillingType.Name = "lblBillingType"
        Me.lblBillingType.Size = New System.Drawing.Size(150, 24)
        Me.lblBillingType.TabIndex = 5
        Me.lblBillingType.Text = "lblBillingType"
        Me.lblBillingType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(375, 81)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(75, 17)
        Me.lblTitleRate.TabIndex = 293
        Me.lblTitleRate.Text = "Rate"
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(225, 81)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(150, 17)
        Me.lblTitleBillingType.TabIndex = 292
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(375, 98)
        Me.txtRate.MaxLength = 5
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(75, 20)
        Me.txtRate.TabIndex = 6
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(362, 123)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboBillingType)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 98)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(375, 24)
        Me.pnlAdd.TabIndex = 294
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(225, 17)
        Me.lblTitleSite.TabIndex = 290
        Me.lblTitleSite.Text = "Site"
        '
        'frmExtensionBillingTypeMarkUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 174)
        Me.Controls.Add(Me.pnlAddSite)
        Me.Controls.Add(Me.pnlEditSite)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExtensionBillingTypeMarkUp"
        Me.Text = "O.T.I.I.S. CBS - Extension Billing Type Mark Up -"
        Me.pnlAddSite.ResumeLayout(False)
        Me.pnlEditSite.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlAddSite As System.Windows.Forms.Panel
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents pnlEditSite As System.Windows.Forms.Panel
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssExtensionBillingTypeMarkUp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblBillingType As System.Windows.Forms.Label
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents lblExtensionAdd As System.Windows.Forms.Label
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtensionEdit As System.Windows.Forms.Label
End Class
