<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternationalDialPrefix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternationalDialPrefix))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssInternationalDialPrefix = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.lblTitlePrefix = New System.Windows.Forms.Label
        Me.lblTitleCountry = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtTitleDescription = New System.Windows.Forms.Label
        Me.lblPrefix = New System.Windows.Forms.Label
        Me.lblCountry = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssInternationalDialPrefix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 104)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(303, 22)
        Me.StatusStrip1.TabIndex = 145
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssInternationalDialPrefix
        '
        Me.tssInternationalDialPrefix.ForeColor = System.Drawing.Color.Red
        Me.tssInternationalDialPrefix.Name = "tssInternationalDialPrefix"
        Me.tssInternationalDialPrefix.Size = New System.Drawing.Size(128, 17)
        Me.tssInternationalDialPrefix.Text = "tssInternationalDialPrefix"
        '
        'txtPrefix
        '
        Me.txtPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPrefix.Location = New System.Drawing.Point(0, 56)
        Me.txtPrefix.MaxLength = 5
        Me.txtPrefix.Multiline = True
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(100, 20)
        Me.txtPrefix.TabIndex = 2
        Me.txtPrefix.Text = "txtPrefix"
        '
        'lblTitlePrefix
        '
        Me.lblTitlePrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePrefix.Location = New System.Drawing.Point(0, 40)
        Me.lblTitlePrefix.Name = "lblTitlePrefix"
        Me.lblTitlePrefix.Size = New System.Drawing.Size(100, 16)
        Me.lblTitlePrefix.TabIndex = 143
        Me.lblTitlePrefix.Text = "Prefix"
        '
        'lblTitleCountry
        '
        Me.lblTitleCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleCountry.Name = "lblTitleCountry"
        Me.lblTitleCountry.Size = New System.Drawing.Size(303, 16)
        Me.lblTitleCountry.TabIndex = 142
        Me.lblTitleCountry.Text = "Country"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(215, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(119, 78)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDescription.Location = New System.Drawing.Point(100, 56)
        Me.txtDescription.MaxLength = 250
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(203, 20)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Text = "txtDescription"
        '
        'txtTitleDescription
        '
        Me.txtTitleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTitleDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleDescription.Location = New System.Drawing.Point(100, 40)
        Me.txtTitleDescription.Name = "txtTitleDescription"
        Me.txtTitleDescription.Size = New System.Drawing.Size(203, 16)
        Me.txtTitleDescription.TabIndex = 147
        Me.txtTitleDescription.Text = "Description"
        '
        'lblPrefix
        '
        Me.lblPrefix.BackColor = System.Drawing.Color.White
        Me.lblPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrefix.Location = New System.Drawing.Point(0, 56)
        Me.lblPrefix.Name = "lblPrefix"
        Me.lblPrefix.Size = New System.Drawing.Size(100, 20)
        Me.lblPrefix.TabIndex = 266
        Me.lblPrefix.Text = "lblPrefix"
        Me.lblPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCountry
        '
        Me.lblCountry.BackColor = System.Drawing.Color.White
        Me.lblCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.Location = New System.Drawing.Point(0, 16)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(303, 22)
        Me.lblCountry.TabIndex = 267
        Me.lblCountry.Text = "lblCountry"
        Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInternationalDialPrefix
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(303, 126)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.lblPrefix)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtTitleDescription)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.lblTitlePrefix)
        Me.Controls.Add(Me.lblTitleCountry)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInternationalDialPrefix"
        Me.Text = "O.T.I.I.S. CBS - International Dial Prefix -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssInternationalDialPrefix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblTitlePrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleCountry As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtTitleDescription As System.Windows.Forms.Label
    Friend WithEvents lblPrefix As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
End Class
