<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientGroupDiscount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientGroupDiscount))
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblTitleClientAdd = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssClientGroupDiscount = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTitleAmount = New System.Windows.Forms.Label
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblTitleClientEdit = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.ttRate = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlAdd.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(0, 40)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(300, 22)
        Me.cboClient.TabIndex = 4
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 0)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(300, 22)
        Me.cboSite.TabIndex = 3
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboSite)
        Me.pnlAdd.Controls.Add(Me.lblTitleClientAdd)
        Me.pnlAdd.Controls.Add(Me.cboClient)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 16)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(300, 62)
        Me.pnlAdd.TabIndex = 296
        '
        'lblTitleClientAdd
        '
        Me.lblTitleClientAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientAdd.Location = New System.Drawing.Point(0, 24)
        Me.lblTitleClientAdd.Name = "lblTitleClientAdd"
        Me.lblTitleClientAdd.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleClientAdd.TabIndex = 298
        Me.lblTitleClientAdd.Text = "Client"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(0, 40)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(300, 22)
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
        Me.lblSite.Size = New System.Drawing.Size(300, 22)
        Me.lblSite.TabIndex = 213
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssClientGroupDiscount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 143)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(300, 22)
        Me.StatusStrip1.TabIndex = 297
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssClientGroupDiscount
        '
        Me.tssClientGroupDiscount.ForeColor = System.Drawing.Color.Red
        Me.tssClientGroupDiscount.Name = "tssClientGroupDiscount"
        Me.tssClientGroupDiscount.Size = New System.Drawing.Size(118, 17)
        Me.tssClientGroupDiscount.Text = "tssClientGroupDiscount"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(121, 118)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 288
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTitleAmount
        '
        Me.lblTitleAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleAmount.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleAmount.Name = "lblTitleAmount"
        Me.lblTitleAmount.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleAmount.TabIndex = 291
        Me.lblTitleAmount.Text = "Amount"
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(150, 80)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleRate.TabIndex = 293
        Me.lblTitleRate.Text = "Rate"
        Me.ttRate.SetToolTip(Me.lblTitleRate, "  0.2 = Mark Up 20%")
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(150, 96)
        Me.txtRate.MaxLength = 5
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(150, 20)
        Me.txtRate.TabIndex = 287
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(213, 118)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 289
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleSite.TabIndex = 290
        Me.lblTitleSite.Text = "Site"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblTitleClientEdit)
        Me.pnlEdit.Controls.Add(Me.lblClient)
        Me.pnlEdit.Controls.Add(Me.lblSite)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 16)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(300, 62)
        Me.pnlEdit.TabIndex = 298
        '
        'lblTitleClientEdit
        '
        Me.lblTitleClientEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientEdit.Location = New System.Drawing.Point(0, 24)
        Me.lblTitleClientEdit.Name = "lblTitleClientEdit"
        Me.lblTitleClientEdit.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleClientEdit.TabIndex = 298
        Me.lblTitleClientEdit.Text = "Client"
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAmount.Location = New System.Drawing.Point(0, 96)
        Me.txtAmount.MaxLength = 5
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(150, 20)
        Me.txtAmount.TabIndex = 299
        Me.txtAmount.Text = "txtAmount"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ttRate
        '
        Me.ttRate.ToolTipTitle = "Rate for Mark Up/ Discount"
        '
        'frmClientGroupDiscount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 165)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleAmount)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientGroupDiscount"
        Me.Text = "O.T.I.I.S. CBS - Select Client Group Discount -"
        Me.pnlAdd.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientAdd As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssClientGroupDiscount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleAmount As System.Windows.Forms.Label
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblTitleClientEdit As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents ttRate As System.Windows.Forms.ToolTip
End Class
