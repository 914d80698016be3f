<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocationServiceRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocationServiceRate))
        Me.cboLocationService = New System.Windows.Forms.ComboBox
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblCapAmountTitle = New System.Windows.Forms.Label
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssLocationServiceRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lbltTitleTimeBandTypeAdd = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixEdit = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandTypeEdit = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblLocationService = New System.Windows.Forms.Label
        Me.lblTitleLocationServiceEdit = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.lblTitleNationalServiceAdd = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixAdd = New System.Windows.Forms.Label
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.StatusStrip1.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboLocationService
        '
        Me.cboLocationService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocationService.FormattingEnabled = True
        Me.cboLocationService.Location = New System.Drawing.Point(0, 16)
        Me.cboLocationService.Name = "cboLocationService"
        Me.cboLocationService.Size = New System.Drawing.Size(420, 22)
        Me.cboLocationService.TabIndex = 1
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for rate"
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(315, 82)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleUnit.TabIndex = 258
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(210, 22)
        Me.cboObretroPrefix.TabIndex = 2
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(105, 98)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(105, 20)
        Me.txtConnectionFee.TabIndex = 5
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(210, 56)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(210, 22)
        Me.cboTimeBandType.TabIndex = 3
        '
        'lblCapAmountTitle
        '
        Me.lblCapAmountTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCapAmountTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapAmountTitle.Location = New System.Drawing.Point(0, 82)
        Me.lblCapAmountTitle.Name = "lblCapAmountTitle"
        Me.lblCapAmountTitle.Size = New System.Drawing.Size(105, 16)
        Me.lblCapAmountTitle.TabIndex = 263
        Me.lblCapAmountTitle.Text = "Cap Amount ($)"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(0, 120)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 10
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(105, 82)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleConnectionFee.TabIndex = 260
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssLocationServiceRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 146)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(424, 22)
        Me.StatusStrip1.TabIndex = 259
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssLocationServiceRate
        '
        Me.tssLocationServiceRate.ForeColor = System.Drawing.Color.Red
        Me.tssLocationServiceRate.Name = "tssLocationServiceRate"
        Me.tssLocationServiceRate.Size = New System.Drawing.Size(119, 17)
        Me.tssLocationServiceRate.Text = "tssLocationServiceRate"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(315, 98)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(105, 20)
        Me.txtUnit.TabIndex = 7
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(210, 98)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(105, 20)
        Me.txtRate.TabIndex = 6
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(210, 82)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleRate.TabIndex = 257
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(336, 120)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(242, 120)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lbltTitleTimeBandTypeAdd
        '
        Me.lbltTitleTimeBandTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeAdd.Location = New System.Drawing.Point(210, 40)
        Me.lbltTitleTimeBandTypeAdd.Name = "lbltTitleTimeBandTypeAdd"
        Me.lbltTitleTimeBandTypeAdd.Size = New System.Drawing.Size(210, 16)
        Me.lbltTitleTimeBandTypeAdd.TabIndex = 200
        Me.lbltTitleTimeBandTypeAdd.Text = "Time Band Type"
        '
        'lblTitleObretroPrefixEdit
        '
        Me.lblTitleObretroPrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixEdit.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleObretroPrefixEdit.Name = "lblTitleObretroPrefixEdit"
        Me.lblTitleObretroPrefixEdit.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleObretroPrefixEdit.TabIndex = 201
        Me.lblTitleObretroPrefixEdit.Text = "Obretro Prefix"
        '
        'lbltTitleTimeBandTypeEdit
        '
        Me.lbltTitleTimeBandTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeEdit.Location = New System.Drawing.Point(210, 40)
        Me.lbltTitleTimeBandTypeEdit.Name = "lbltTitleTimeBandTypeEdit"
        Me.lbltTitleTimeBandTypeEdit.Size = New System.Drawing.Size(210, 16)
        Me.lbltTitleTimeBandTypeEdit.TabIndex = 202
        Me.lbltTitleTimeBandTypeEdit.Text = "Time Band Type"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblTitleObretroPrefixEdit)
        Me.pnlEdit.Controls.Add(Me.lbltTitleTimeBandTypeEdit)
        Me.pnlEdit.Controls.Add(Me.lblLocationService)
        Me.pnlEdit.Controls.Add(Me.lblTitleLocationServiceEdit)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(1, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(430, 79)
        Me.pnlEdit.TabIndex = 262
        '
        'lblLocationService
        '
        Me.lblLocationService.BackColor = System.Drawing.Color.White
        Me.lblLocationService.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationService.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationService.Location = New System.Drawing.Point(0, 16)
        Me.lblLocationService.Name = "lblLocationService"
        Me.lblLocationService.Size = New System.Drawing.Size(420, 22)
        Me.lblLocationService.TabIndex = 207
        Me.lblLocationService.Text = "lblLocationService"
        Me.lblLocationService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleLocationServiceEdit
        '
        Me.lblTitleLocationServiceEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocationServiceEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocationServiceEdit.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocationServiceEdit.Name = "lblTitleLocationServiceEdit"
        Me.lblTitleLocationServiceEdit.Size = New System.Drawing.Size(420, 16)
        Me.lblTitleLocationServiceEdit.TabIndex = 201
        Me.lblTitleLocationServiceEdit.Text = "Location Service"
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(210, 56)
        Me.lblTimeBandType.Name = "lblTimeBandType"
        Me.lblTimeBandType.Size = New System.Drawing.Size(210, 22)
        Me.lblTimeBandType.TabIndex = 191
        Me.lblTimeBandType.Text = "lblTimeBandType"
        Me.lblTimeBandType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(210, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 98)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(105, 20)
        Me.txtCapAmount.TabIndex = 4
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleNationalServiceAdd
        '
        Me.lblTitleNationalServiceAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalServiceAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalServiceAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleNationalServiceAdd.Name = "lblTitleNationalServiceAdd"
        Me.lblTitleNationalServiceAdd.Size = New System.Drawing.Size(420, 16)
        Me.lblTitleNationalServiceAdd.TabIndex = 198
        Me.lblTitleNationalServiceAdd.Text = "National Service"
        '
        'lblTitleObretroPrefixAdd
        '
        Me.lblTitleObretroPrefixAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixAdd.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleObretroPrefixAdd.Name = "lblTitleObretroPrefixAdd"
        Me.lblTitleObretroPrefixAdd.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleObretroPrefixAdd.TabIndex = 199
        Me.lblTitleObretroPrefixAdd.Text = "Obretro Prefix"
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboLocationService)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefixAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleNationalServiceAdd)
        Me.pnlAdd.Controls.Add(Me.lbltTitleTimeBandTypeAdd)
        Me.pnlAdd.Location = New System.Drawing.Point(1, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(433, 80)
        Me.pnlAdd.TabIndex = 261
        '
        'frmLocationServiceRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 168)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.lblCapAmountTitle)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.pnlAdd)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocationServiceRate"
        Me.Text = "O.T.I.I.S. CBS - Location Service Rate -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboLocationService As System.Windows.Forms.ComboBox
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblCapAmountTitle As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssLocationServiceRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lbltTitleTimeBandTypeAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixEdit As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeEdit As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblLocationService As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocationServiceEdit As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleNationalServiceAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixAdd As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
End Class
