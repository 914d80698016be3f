<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCallData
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCallData))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tssCallData = New System.Windows.Forms.ToolStripStatusLabel()
        Me.bsParseCallData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblOriginalExtension = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblExtension = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblDateOfCall = New System.Windows.Forms.Label()
        Me.lblTimeOfCall = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCallDataType = New System.Windows.Forms.Label()
        Me.txtNumberDialed = New System.Windows.Forms.TextBox()
        Me.cbIsBillable = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsParseCallData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssCallData})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 192)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(309, 22)
        Me.StatusStrip1.TabIndex = 309
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssCallData
        '
        Me.tssCallData.Name = "tssCallData"
        Me.tssCallData.Size = New System.Drawing.Size(61, 17)
        Me.tssCallData.Text = "tssCallData"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(217, 161)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(123, 161)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 16)
        Me.Label10.TabIndex = 387
        Me.Label10.Text = "OriginalExtension"
        '
        'lblOriginalExtension
        '
        Me.lblOriginalExtension.BackColor = System.Drawing.Color.White
        Me.lblOriginalExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOriginalExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOriginalExtension.Location = New System.Drawing.Point(6, 16)
        Me.lblOriginalExtension.Name = "lblOriginalExtension"
        Me.lblOriginalExtension.Size = New System.Drawing.Size(150, 22)
        Me.lblOriginalExtension.TabIndex = 388
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(156, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 16)
        Me.Label8.TabIndex = 389
        Me.Label8.Text = "Extension"
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(156, 16)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(150, 22)
        Me.lblExtension.TabIndex = 390
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(156, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 16)
        Me.Label14.TabIndex = 393
        Me.Label14.Text = "Time Call"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 16)
        Me.Label16.TabIndex = 391
        Me.Label16.Text = "Date of Call"
        '
        'lblDateOfCall
        '
        Me.lblDateOfCall.BackColor = System.Drawing.Color.White
        Me.lblDateOfCall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDateOfCall.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateOfCall.Location = New System.Drawing.Point(6, 54)
        Me.lblDateOfCall.Name = "lblDateOfCall"
        Me.lblDateOfCall.Size = New System.Drawing.Size(150, 22)
        Me.lblDateOfCall.TabIndex = 392
        '
        'lblTimeOfCall
        '
        Me.lblTimeOfCall.BackColor = System.Drawing.Color.White
        Me.lblTimeOfCall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeOfCall.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeOfCall.Location = New System.Drawing.Point(156, 54)
        Me.lblTimeOfCall.Name = "lblTimeOfCall"
        Me.lblTimeOfCall.Size = New System.Drawing.Size(150, 22)
        Me.lblTimeOfCall.TabIndex = 394
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 16)
        Me.Label18.TabIndex = 395
        Me.Label18.Text = "Number Dialed"
        '
        'lblDuration
        '
        Me.lblDuration.BackColor = System.Drawing.Color.White
        Me.lblDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDuration.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuration.Location = New System.Drawing.Point(156, 92)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(150, 22)
        Me.lblDuration.TabIndex = 398
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(156, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 16)
        Me.Label20.TabIndex = 397
        Me.Label20.Text = "Duration"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.TabIndex = 399
        Me.Label1.Text = "CallDataType"
        '
        'lblCallDataType
        '
        Me.lblCallDataType.BackColor = System.Drawing.Color.White
        Me.lblCallDataType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCallDataType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallDataType.Location = New System.Drawing.Point(6, 92)
        Me.lblCallDataType.Name = "lblCallDataType"
        Me.lblCallDataType.Size = New System.Drawing.Size(150, 22)
        Me.lblCallDataType.TabIndex = 400
        '
        'txtNumberDialed
        '
        Me.txtNumberDialed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumberDialed.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNumberDialed.Location = New System.Drawing.Point(6, 130)
        Me.txtNumberDialed.MaxLength = 50
        Me.txtNumberDialed.Name = "txtNumberDialed"
        Me.txtNumberDialed.Size = New System.Drawing.Size(150, 20)
        Me.txtNumberDialed.TabIndex = 1
        Me.txtNumberDialed.Text = "txtNumberDialed"
        '
        'cbIsBillable
        '
        Me.cbIsBillable.AutoSize = True
        Me.cbIsBillable.Location = New System.Drawing.Point(163, 134)
        Me.cbIsBillable.Name = "cbIsBillable"
        Me.cbIsBillable.Size = New System.Drawing.Size(15, 14)
        Me.cbIsBillable.TabIndex = 2
        Me.cbIsBillable.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(156, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 16)
        Me.Label4.TabIndex = 401
        Me.Label4.Text = "isBillable"
        '
        'frmCallData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 214)
        Me.Controls.Add(Me.cbIsBillable)
        Me.Controls.Add(Me.txtNumberDialed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCallDataType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblOriginalExtension)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblExtension)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblDateOfCall)
        Me.Controls.Add(Me.lblTimeOfCall)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblDuration)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCallData"
        Me.Text = "O.T.I.I.S. CBS - Call Data -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsParseCallData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssCallData As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsParseCallData As System.Windows.Forms.BindingSource
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblOriginalExtension As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblDateOfCall As System.Windows.Forms.Label
    Friend WithEvents lblTimeOfCall As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCallDataType As System.Windows.Forms.Label
    Friend WithEvents txtNumberDialed As System.Windows.Forms.TextBox
    Friend WithEvents cbIsBillable As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
