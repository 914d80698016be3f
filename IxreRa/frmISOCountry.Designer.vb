<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmISOCountry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmISOCountry))
        Me.txtCountryName = New System.Windows.Forms.TextBox
        Me.tssISOCountry = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtISOCountryCode = New System.Windows.Forms.TextBox
        Me.lblTitleISOCountryCode = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblTitleCountryName = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCountryName
        '
        Me.txtCountryName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountryName.Location = New System.Drawing.Point(100, 16)
        Me.txtCountryName.MaxLength = 250
        Me.txtCountryName.Multiline = True
        Me.txtCountryName.Name = "txtCountryName"
        Me.txtCountryName.Size = New System.Drawing.Size(300, 20)
        Me.txtCountryName.TabIndex = 2
        Me.txtCountryName.Text = "txtDescription"
        '
        'tssISOCountry
        '
        Me.tssISOCountry.ForeColor = System.Drawing.Color.Red
        Me.tssISOCountry.Name = "tssISOCountry"
        Me.tssISOCountry.Size = New System.Drawing.Size(78, 17)
        Me.tssISOCountry.Text = "tssISOCountry"
        '
        'txtISOCountryCode
        '
        Me.txtISOCountryCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtISOCountryCode.Location = New System.Drawing.Point(0, 16)
        Me.txtISOCountryCode.MaxLength = 2
        Me.txtISOCountryCode.Multiline = True
        Me.txtISOCountryCode.Name = "txtISOCountryCode"
        Me.txtISOCountryCode.Size = New System.Drawing.Size(100, 20)
        Me.txtISOCountryCode.TabIndex = 1
        Me.txtISOCountryCode.Text = "txtName"
        '
        'lblTitleISOCountryCode
        '
        Me.lblTitleISOCountryCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountryCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountryCode.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountryCode.Name = "lblTitleISOCountryCode"
        Me.lblTitleISOCountryCode.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleISOCountryCode.TabIndex = 141
        Me.lblTitleISOCountryCode.Text = "ISO Country Code"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(313, 38)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssISOCountry})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 64)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(401, 22)
        Me.StatusStrip1.TabIndex = 143
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblTitleCountryName
        '
        Me.lblTitleCountryName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCountryName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCountryName.Location = New System.Drawing.Point(100, 0)
        Me.lblTitleCountryName.Name = "lblTitleCountryName"
        Me.lblTitleCountryName.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleCountryName.TabIndex = 144
        Me.lblTitleCountryName.Text = "Country Name"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(219, 38)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmISOCountry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 86)
        Me.Controls.Add(Me.txtCountryName)
        Me.Controls.Add(Me.txtISOCountryCode)
        Me.Controls.Add(Me.lblTitleISOCountryCode)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblTitleCountryName)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmISOCountry"
        Me.Text = "O.T.I.I.S. CBS - ISO Country -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCountryName As System.Windows.Forms.TextBox
    Friend WithEvents tssISOCountry As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtISOCountryCode As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleISOCountryCode As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblTitleCountryName As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
