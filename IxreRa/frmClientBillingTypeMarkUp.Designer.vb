<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientBillingTypeMarkUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientBillingTypeMarkUp))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssClientBillingTypeMarkUp = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblBillingType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.pnlEditSite = New System.Windows.Forms.Panel
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.pnlAddSite = New System.Windows.Forms.Panel
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.ttRate = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.pnlEditSite.SuspendLayout()
        Me.pnlAddSite.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssClientBillingTypeMarkUp})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 107)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(450, 22)
        Me.StatusStrip1.TabIndex = 284
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssClientBillingTypeMarkUp
        '
        Me.tssClientBillingTypeMarkUp.ForeColor = System.Drawing.Color.Red
        Me.tssClientBillingTypeMarkUp.Name = "tssClientBillingTypeMarkUp"
        Me.tssClientBillingTypeMarkUp.Size = New System.Drawing.Size(134, 17)
        Me.tssClientBillingTypeMarkUp.Text = "tssClientBillingTypeMarkUp"
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(225, 0)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(150, 22)
        Me.cboBillingType.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(270, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(375, 40)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(75, 16)
        Me.lblTitleRate.TabIndex = 281
        Me.lblTitleRate.Text = "Rate"
        Me.ttRate.SetToolTip(Me.lblTitleRate, "  0.2 = Mark Up 20%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 0.2 = Discount 20%")
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(225, 16)
        Me.lblTitleObretroPrefix.TabIndex = 278
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblBillingType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 56)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(377, 22)
        Me.pnlEdit.TabIndex = 283
        '
        'lblBillingType
        '
        Me.lblBillingType.BackColor = System.Drawing.Color.White
        Me.lblBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillingType.Location = New System.Drawing.Point(225, 0)
        Me.lblBillingType.Name = "lblBillingType"
        Me.lblBillingType.Size = New System.Drawing.Size(150, 22)
        Me.lblBillingType.TabIndex = 214
        Me.lblBillingType.Text = "lblBillingType"
        Me.lblBillingType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(225, 22)
        Me.lblObretroPrefix.TabIndex = 213
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(225, 40)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleBillingType.TabIndex = 280
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(375, 56)
        Me.txtRate.MaxLength = 5
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(75, 20)
        Me.txtRate.TabIndex = 5
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(225, 22)
        Me.cboObretroPrefix.TabIndex = 3
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(362, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboBillingType)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 56)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(375, 22)
        Me.pnlAdd.TabIndex = 282
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(225, 16)
        Me.lblTitleSite.TabIndex = 277
        Me.lblTitleSite.Text = "Site"
        '
        'pnlEditSite
        '
        Me.pnlEditSite.Controls.Add(Me.lblClient)
        Me.pnlEditSite.Controls.Add(Me.lblSite)
        Me.pnlEditSite.Location = New System.Drawing.Point(0, 16)
        Me.pnlEditSite.Name = "pnlEditSite"
        Me.pnlEditSite.Size = New System.Drawing.Size(474, 22)
        Me.pnlEditSite.TabIndex = 284
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(225, 0)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(225, 22)
        Me.lblClient.TabIndex = 214
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(0, 0)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(225, 22)
        Me.lblSite.TabIndex = 213
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(225, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(225, 16)
        Me.lblTitleClient.TabIndex = 285
        Me.lblTitleClient.Text = "Client"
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
        'pnlAddSite
        '
        Me.pnlAddSite.Controls.Add(Me.cboClient)
        Me.pnlAddSite.Controls.Add(Me.cboSite)
        Me.pnlAddSite.Location = New System.Drawing.Point(0, 16)
        Me.pnlAddSite.Name = "pnlAddSite"
        Me.pnlAddSite.Size = New System.Drawing.Size(474, 22)
        Me.pnlAddSite.TabIndex = 286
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
        'ttRate
        '
        Me.ttRate.ToolTipTitle = "Rate for Mark Up/ Discount"
        '
        'frmClientBillingTypeMarkUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 129)
        Me.Controls.Add(Me.pnlAddSite)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.pnlEditSite)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientBillingTypeMarkUp"
        Me.Text = "O.T.I.I.S. CBS - Client Billing Type Mark Up -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlEditSite.ResumeLayout(False)
        Me.pnlAddSite.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssClientBillingTypeMarkUp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblBillingType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents pnlEditSite As System.Windows.Forms.Panel
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents pnlAddSite As System.Windows.Forms.Panel
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents ttRate As System.Windows.Forms.ToolTip
End Class
