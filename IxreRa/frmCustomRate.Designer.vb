<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCustomRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomRate))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssCustomRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblSequenceTitle = New System.Windows.Forms.Label
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblTitleInterval = New System.Windows.Forms.Label
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.txtSequence = New System.Windows.Forms.TextBox
        Me.txtInterval = New System.Windows.Forms.TextBox
        Me.lblSequence = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(180, 76)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 290
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssCustomRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 102)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(270, 22)
        Me.StatusStrip1.TabIndex = 289
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssCustomRate
        '
        Me.tssCustomRate.ForeColor = System.Drawing.Color.Red
        Me.tssCustomRate.Name = "tssCustomRate"
        Me.tssCustomRate.Size = New System.Drawing.Size(80, 17)
        Me.tssCustomRate.Text = "tssCustomRate"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(86, 76)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 288
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblSequenceTitle
        '
        Me.lblSequenceTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSequenceTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSequenceTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblSequenceTitle.Name = "lblSequenceTitle"
        Me.lblSequenceTitle.Size = New System.Drawing.Size(120, 16)
        Me.lblSequenceTitle.TabIndex = 287
        Me.lblSequenceTitle.Text = "Sequence"
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(120, 0)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(148, 16)
        Me.lblTitleRate.TabIndex = 284
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(0, 54)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(120, 20)
        Me.txtUnit.TabIndex = 3
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(120, 16)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(148, 20)
        Me.txtRate.TabIndex = 2
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleInterval
        '
        Me.lblTitleInterval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleInterval.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleInterval.Location = New System.Drawing.Point(120, 38)
        Me.lblTitleInterval.Name = "lblTitleInterval"
        Me.lblTitleInterval.Size = New System.Drawing.Size(148, 16)
        Me.lblTitleInterval.TabIndex = 286
        Me.lblTitleInterval.Text = "Interval (seconds)"
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(0, 38)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleUnit.TabIndex = 285
        Me.lblTitleUnit.Text = "Unit (seconds)"
        '
        'txtSequence
        '
        Me.txtSequence.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSequence.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSequence.Location = New System.Drawing.Point(0, 16)
        Me.txtSequence.MaxLength = 3
        Me.txtSequence.Name = "txtSequence"
        Me.txtSequence.Size = New System.Drawing.Size(120, 20)
        Me.txtSequence.TabIndex = 1
        Me.txtSequence.Text = "txtSequence"
        Me.txtSequence.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInterval
        '
        Me.txtInterval.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterval.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInterval.Location = New System.Drawing.Point(120, 54)
        Me.txtInterval.MaxLength = 16
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(148, 20)
        Me.txtInterval.TabIndex = 4
        Me.txtInterval.Text = "txtInterval"
        Me.txtInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSequence
        '
        Me.lblSequence.BackColor = System.Drawing.Color.White
        Me.lblSequence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSequence.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSequence.Location = New System.Drawing.Point(0, 16)
        Me.lblSequence.Name = "lblSequence"
        Me.lblSequence.Size = New System.Drawing.Size(120, 20)
        Me.lblSequence.TabIndex = 291
        Me.lblSequence.Text = "lblSequence"
        Me.lblSequence.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSequence.Visible = False
        '
        'frmCustomRate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(270, 124)
        Me.Controls.Add(Me.lblSequence)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblSequenceTitle)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblTitleInterval)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.txtSequence)
        Me.Controls.Add(Me.txtInterval)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomRate"
        Me.Text = "frmCustomRate"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssCustomRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblSequenceTitle As System.Windows.Forms.Label
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleInterval As System.Windows.Forms.Label
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents txtSequence As System.Windows.Forms.TextBox
    Friend WithEvents txtInterval As System.Windows.Forms.TextBox
    Friend WithEvents lblSequence As System.Windows.Forms.Label
End Class
