<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternationalCountryPrefix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternationalCountryPrefix))
        Me.Label6 = New System.Windows.Forms.Label
        Me.tssInternationalCountryPrefix = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTitleCityPrefix = New System.Windows.Forms.Label
        Me.lblTitleCountryPrefix = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtCityPrefix = New System.Windows.Forms.TextBox
        Me.txtCountryPrefix = New System.Windows.Forms.TextBox
        Me.cboArea = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.gbPrefix = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.gbDestination = New System.Windows.Forms.GroupBox
        Me.lblCountryPrefix = New System.Windows.Forms.Label
        Me.lblCityPrefix = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.gbPrefix.SuspendLayout()
        Me.gbDestination.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(95, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 16)
        Me.Label6.TabIndex = 2709
        Me.Label6.Text = "-"
        '
        'tssInternationalCountryPrefix
        '
        Me.tssInternationalCountryPrefix.ForeColor = System.Drawing.Color.Red
        Me.tssInternationalCountryPrefix.Name = "tssInternationalCountryPrefix"
        Me.tssInternationalCountryPrefix.Size = New System.Drawing.Size(150, 17)
        Me.tssInternationalCountryPrefix.Text = "tssInternationalCountryPrefix"
        '
        'lblTitleCityPrefix
        '
        Me.lblTitleCityPrefix.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitleCityPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCityPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCityPrefix.Location = New System.Drawing.Point(110, 24)
        Me.lblTitleCityPrefix.Name = "lblTitleCityPrefix"
        Me.lblTitleCityPrefix.Size = New System.Drawing.Size(93, 16)
        Me.lblTitleCityPrefix.TabIndex = 2708
        Me.lblTitleCityPrefix.Text = "City/Mobile Prefix"
        '
        'lblTitleCountryPrefix
        '
        Me.lblTitleCountryPrefix.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitleCountryPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCountryPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCountryPrefix.Location = New System.Drawing.Point(4, 23)
        Me.lblTitleCountryPrefix.Name = "lblTitleCountryPrefix"
        Me.lblTitleCountryPrefix.Size = New System.Drawing.Size(85, 16)
        Me.lblTitleCountryPrefix.TabIndex = 2707
        Me.lblTitleCountryPrefix.Text = "Country Prefix"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssInternationalCountryPrefix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 156)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(427, 22)
        Me.StatusStrip1.TabIndex = 2706
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(339, 129)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2705
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(245, 129)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 2704
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtCityPrefix
        '
        Me.txtCityPrefix.Location = New System.Drawing.Point(110, 40)
        Me.txtCityPrefix.Name = "txtCityPrefix"
        Me.txtCityPrefix.Size = New System.Drawing.Size(93, 20)
        Me.txtCityPrefix.TabIndex = 2702
        '
        'txtCountryPrefix
        '
        Me.txtCountryPrefix.Location = New System.Drawing.Point(4, 39)
        Me.txtCountryPrefix.Name = "txtCountryPrefix"
        Me.txtCountryPrefix.Size = New System.Drawing.Size(85, 20)
        Me.txtCountryPrefix.TabIndex = 2701
        '
        'cboArea
        '
        Me.cboArea.FormattingEnabled = True
        Me.cboArea.Items.AddRange(New Object() {"True", "False"})
        Me.cboArea.Location = New System.Drawing.Point(3, 72)
        Me.cboArea.Name = "cboArea"
        Me.cboArea.Size = New System.Drawing.Size(200, 22)
        Me.cboArea.TabIndex = 2699
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 2698
        Me.Label1.Text = "City"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Items.AddRange(New Object() {"True", "False"})
        Me.cboISOCountry.Location = New System.Drawing.Point(3, 32)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(200, 22)
        Me.cboISOCountry.TabIndex = 2697
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(3, 16)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleISOCountry.TabIndex = 2696
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'gbPrefix
        '
        Me.gbPrefix.Controls.Add(Me.lblCityPrefix)
        Me.gbPrefix.Controls.Add(Me.lblCountryPrefix)
        Me.gbPrefix.Controls.Add(Me.Label6)
        Me.gbPrefix.Controls.Add(Me.lblTitleCityPrefix)
        Me.gbPrefix.Controls.Add(Me.lblTitleCountryPrefix)
        Me.gbPrefix.Controls.Add(Me.txtCountryPrefix)
        Me.gbPrefix.Controls.Add(Me.txtCityPrefix)
        Me.gbPrefix.Location = New System.Drawing.Point(215, 1)
        Me.gbPrefix.Name = "gbPrefix"
        Me.gbPrefix.Size = New System.Drawing.Size(209, 76)
        Me.gbPrefix.TabIndex = 2711
        Me.gbPrefix.TabStop = False
        Me.gbPrefix.Text = "Prefix"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(3, 101)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(56, 18)
        Me.CheckBox1.TabIndex = 2712
        Me.CheckBox1.Text = "Mobile"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'cboBillingType
        '
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Items.AddRange(New Object() {"True", "False"})
        Me.cboBillingType.Location = New System.Drawing.Point(215, 102)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(209, 22)
        Me.cboBillingType.TabIndex = 2714
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(215, 86)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(209, 16)
        Me.lblTitleBillingType.TabIndex = 2713
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'gbDestination
        '
        Me.gbDestination.Controls.Add(Me.lblTitleISOCountry)
        Me.gbDestination.Controls.Add(Me.cboISOCountry)
        Me.gbDestination.Controls.Add(Me.Label1)
        Me.gbDestination.Controls.Add(Me.CheckBox1)
        Me.gbDestination.Controls.Add(Me.cboArea)
        Me.gbDestination.Location = New System.Drawing.Point(0, 1)
        Me.gbDestination.Name = "gbDestination"
        Me.gbDestination.Size = New System.Drawing.Size(209, 124)
        Me.gbDestination.TabIndex = 2712
        Me.gbDestination.TabStop = False
        Me.gbDestination.Text = "Destination"
        '
        'lblCountryPrefix
        '
        Me.lblCountryPrefix.BackColor = System.Drawing.Color.White
        Me.lblCountryPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountryPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountryPrefix.Location = New System.Drawing.Point(4, 39)
        Me.lblCountryPrefix.Name = "lblCountryPrefix"
        Me.lblCountryPrefix.Size = New System.Drawing.Size(85, 20)
        Me.lblCountryPrefix.TabIndex = 2710
        Me.lblCountryPrefix.Text = "lblCountryPrefix"
        '
        'lblCityPrefix
        '
        Me.lblCityPrefix.BackColor = System.Drawing.Color.White
        Me.lblCityPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCityPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCityPrefix.Location = New System.Drawing.Point(110, 40)
        Me.lblCityPrefix.Name = "lblCityPrefix"
        Me.lblCityPrefix.Size = New System.Drawing.Size(93, 20)
        Me.lblCityPrefix.TabIndex = 2711
        Me.lblCityPrefix.Text = "City/Mobile Prefix"
        '
        'frmInternationalCountryPrefix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 178)
        Me.Controls.Add(Me.gbDestination)
        Me.Controls.Add(Me.cboBillingType)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.gbPrefix)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInternationalCountryPrefix"
        Me.Text = "O.T.I.I.S. CBS - International Country Prefix -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.gbPrefix.ResumeLayout(False)
        Me.gbPrefix.PerformLayout()
        Me.gbDestination.ResumeLayout(False)
        Me.gbDestination.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tssInternationalCountryPrefix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTitleCityPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleCountryPrefix As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtCityPrefix As System.Windows.Forms.TextBox
    Friend WithEvents txtCountryPrefix As System.Windows.Forms.TextBox
    Friend WithEvents cboArea As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents gbPrefix As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents gbDestination As System.Windows.Forms.GroupBox
    Friend WithEvents lblCountryPrefix As System.Windows.Forms.Label
    Friend WithEvents lblCityPrefix As System.Windows.Forms.Label
End Class
