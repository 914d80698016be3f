<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArea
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArea))
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.tssArea = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblTitleDescription = New System.Windows.Forms.Label
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleBillingType.TabIndex = 161
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(200, 16)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(200, 22)
        Me.cboBillingType.TabIndex = 2
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 16)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(200, 22)
        Me.cboISOCountry.TabIndex = 1
        '
        'tssArea
        '
        Me.tssArea.ForeColor = System.Drawing.Color.Red
        Me.tssArea.Name = "tssArea"
        Me.tssArea.Size = New System.Drawing.Size(44, 17)
        Me.tssArea.Text = "tssArea"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssArea})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 104)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(401, 22)
        Me.StatusStrip1.TabIndex = 159
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDescription.Location = New System.Drawing.Point(0, 56)
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(400, 20)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Text = "txtDescription"
        '
        'lblTitleDescription
        '
        Me.lblTitleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDescription.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleDescription.Name = "lblTitleDescription"
        Me.lblTitleDescription.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleDescription.TabIndex = 157
        Me.lblTitleDescription.Text = "Description"
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleISOCountry.TabIndex = 156
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(313, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(219, 78)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmArea
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(401, 126)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.cboBillingType)
        Me.Controls.Add(Me.cboISOCountry)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblTitleDescription)
        Me.Controls.Add(Me.lblTitleISOCountry)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmArea"
        Me.Text = "O.T.I.I.S. CBS - Area -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents tssArea As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleDescription As System.Windows.Forms.Label
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
