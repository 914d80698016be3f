<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocationMinimumCallCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocationMinimumCallCharge))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssLocationMinimumCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblBillingType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleMinCallCharge = New System.Windows.Forms.Label
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.txtMinCallCharge = New System.Windows.Forms.TextBox
        Me.StatusStrip1.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssLocationMinimumCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 103)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(452, 22)
        Me.StatusStrip1.TabIndex = 262
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssLocationMinimumCallCharge
        '
        Me.tssLocationMinimumCallCharge.ForeColor = System.Drawing.Color.Red
        Me.tssLocationMinimumCallCharge.Name = "tssLocationMinimumCallCharge"
        Me.tssLocationMinimumCallCharge.Size = New System.Drawing.Size(153, 17)
        Me.tssLocationMinimumCallCharge.Text = "tssLocationMinimumCallCharge"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(364, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(272, 78)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblBillingType
        '
        Me.lblBillingType.BackColor = System.Drawing.Color.White
        Me.lblBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillingType.Location = New System.Drawing.Point(150, 0)
        Me.lblBillingType.Name = "lblBillingType"
        Me.lblBillingType.Size = New System.Drawing.Size(150, 22)
        Me.lblBillingType.TabIndex = 214
        Me.lblBillingType.Text = "Label4"
        Me.lblBillingType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(150, 22)
        Me.lblObretroPrefix.TabIndex = 213
        Me.lblObretroPrefix.Text = "Label3"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleMinCallCharge
        '
        Me.lblTitleMinCallCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleMinCallCharge.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleMinCallCharge.Location = New System.Drawing.Point(300, 38)
        Me.lblTitleMinCallCharge.Name = "lblTitleMinCallCharge"
        Me.lblTitleMinCallCharge.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleMinCallCharge.TabIndex = 256
        Me.lblTitleMinCallCharge.Text = "Min. Call Charge ($)"
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(150, 38)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleBillingType.TabIndex = 255
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(450, 20)
        Me.lblLocation.TabIndex = 254
        Me.lblLocation.Text = "lblLocation"
        Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 38)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleObretroPrefix.TabIndex = 253
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(450, 16)
        Me.lblTitleLocation.TabIndex = 252
        Me.lblTitleLocation.Text = "Location"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblBillingType)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 54)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(300, 22)
        Me.pnlEdit.TabIndex = 263
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboBillingType)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 54)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(311, 22)
        Me.pnlAdd.TabIndex = 266
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 0)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(150, 22)
        Me.cboObretroPrefix.TabIndex = 1
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(150, 0)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(150, 22)
        Me.cboBillingType.TabIndex = 2
        '
        'txtMinCallCharge
        '
        Me.txtMinCallCharge.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinCallCharge.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinCallCharge.Location = New System.Drawing.Point(300, 54)
        Me.txtMinCallCharge.MaxLength = 8
        Me.txtMinCallCharge.Name = "txtMinCallCharge"
        Me.txtMinCallCharge.Size = New System.Drawing.Size(150, 20)
        Me.txtMinCallCharge.TabIndex = 3
        Me.txtMinCallCharge.Text = "txtMinCallCharge"
        Me.txtMinCallCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmLocationMinimumCallCharge
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(452, 125)
        Me.Controls.Add(Me.txtMinCallCharge)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleMinCallCharge)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocationMinimumCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Minimum Call Charge -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssLocationMinimumCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblBillingType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleMinCallCharge As System.Windows.Forms.Label
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents txtMinCallCharge As System.Windows.Forms.TextBox
End Class
