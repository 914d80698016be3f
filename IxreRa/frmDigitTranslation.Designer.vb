<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigitTranslation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitTranslation))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssDigitTranslation = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtDigitFrom = New System.Windows.Forms.TextBox
        Me.lblTitleDigitFrom = New System.Windows.Forms.Label
        Me.txtDigitTo = New System.Windows.Forms.TextBox
        Me.lblTitleDigitTo = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblDigitFrom = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssDigitTranslation})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 64)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(251, 22)
        Me.StatusStrip1.TabIndex = 130
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssDigitTranslation
        '
        Me.tssDigitTranslation.ForeColor = System.Drawing.Color.Red
        Me.tssDigitTranslation.Name = "tssDigitTranslation"
        Me.tssDigitTranslation.Size = New System.Drawing.Size(95, 17)
        Me.tssDigitTranslation.Text = "tssDigitTranslation"
        '
        'txtDigitFrom
        '
        Me.txtDigitFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDigitFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDigitFrom.Location = New System.Drawing.Point(0, 16)
        Me.txtDigitFrom.MaxLength = 20
        Me.txtDigitFrom.Multiline = True
        Me.txtDigitFrom.Name = "txtDigitFrom"
        Me.txtDigitFrom.Size = New System.Drawing.Size(125, 20)
        Me.txtDigitFrom.TabIndex = 1
        Me.txtDigitFrom.Text = "txtDigitFrom"
        '
        'lblTitleDigitFrom
        '
        Me.lblTitleDigitFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDigitFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDigitFrom.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleDigitFrom.Name = "lblTitleDigitFrom"
        Me.lblTitleDigitFrom.Size = New System.Drawing.Size(125, 16)
        Me.lblTitleDigitFrom.TabIndex = 129
        Me.lblTitleDigitFrom.Text = "Digit From"
        '
        'txtDigitTo
        '
        Me.txtDigitTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDigitTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDigitTo.Location = New System.Drawing.Point(125, 16)
        Me.txtDigitTo.MaxLength = 20
        Me.txtDigitTo.Multiline = True
        Me.txtDigitTo.Name = "txtDigitTo"
        Me.txtDigitTo.Size = New System.Drawing.Size(125, 20)
        Me.txtDigitTo.TabIndex = 2
        Me.txtDigitTo.Text = "txtDigitTo"
        '
        'lblTitleDigitTo
        '
        Me.lblTitleDigitTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDigitTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDigitTo.Location = New System.Drawing.Point(125, 0)
        Me.lblTitleDigitTo.Name = "lblTitleDigitTo"
        Me.lblTitleDigitTo.Size = New System.Drawing.Size(125, 16)
        Me.lblTitleDigitTo.TabIndex = 128
        Me.lblTitleDigitTo.Text = "Digit To"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(162, 38)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 127
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(68, 38)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 126
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblDigitFrom
        '
        Me.lblDigitFrom.BackColor = System.Drawing.Color.White
        Me.lblDigitFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDigitFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigitFrom.Location = New System.Drawing.Point(0, 16)
        Me.lblDigitFrom.Name = "lblDigitFrom"
        Me.lblDigitFrom.Size = New System.Drawing.Size(125, 20)
        Me.lblDigitFrom.TabIndex = 131
        Me.lblDigitFrom.Text = "lblDigitFrom"
        '
        'frmDigitTranslation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 86)
        Me.Controls.Add(Me.lblDigitFrom)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtDigitFrom)
        Me.Controls.Add(Me.lblTitleDigitFrom)
        Me.Controls.Add(Me.txtDigitTo)
        Me.Controls.Add(Me.lblTitleDigitTo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDigitTranslation"
        Me.Text = "O.T.I.I.S. CBS - Digit Translation -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssDigitTranslation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtDigitFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleDigitFrom As System.Windows.Forms.Label
    Friend WithEvents txtDigitTo As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleDigitTo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblDigitFrom As System.Windows.Forms.Label
End Class
