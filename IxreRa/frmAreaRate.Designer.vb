<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaRate))
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox()
        Me.tssAreaRate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblISOCountry = New System.Windows.Forms.Label()
        Me.pnlEdit = New System.Windows.Forms.Panel()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblAreaEdit = New System.Windows.Forms.Label()
        Me.lblTimeBandType = New System.Windows.Forms.Label()
        Me.lblObretroPrefix = New System.Windows.Forms.Label()
        Me.lblTitleISOCountryEdit = New System.Windows.Forms.Label()
        Me.lblTitleObretroPrefixEdit = New System.Windows.Forms.Label()
        Me.lbltTitleTimeBandTypeEdit = New System.Windows.Forms.Label()
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox()
        Me.cboISOCountry = New System.Windows.Forms.ComboBox()
        Me.lblTitleISOCountryAdd = New System.Windows.Forms.Label()
        Me.pnlAdd = New System.Windows.Forms.Panel()
        Me.lblTitleTimeBandTypeAdd = New System.Windows.Forms.Label()
        Me.lblTitleObretroPrefixAdd = New System.Windows.Forms.Label()
        Me.lblTitleAreaAdd = New System.Windows.Forms.Label()
        Me.cboArea = New System.Windows.Forms.ComboBox()
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblTitleUnit = New System.Windows.Forms.Label()
        Me.btnAddCustom = New System.Windows.Forms.Button()
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label()
        Me.txtConnectionFee = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.lblTitleRate = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblCapAmountTitle = New System.Windows.Forms.Label()
        Me.txtCapAmount = New System.Windows.Forms.TextBox()
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 96)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 3
        '
        'tssAreaRate
        '
        Me.tssAreaRate.ForeColor = System.Drawing.Color.Red
        Me.tssAreaRate.Name = "tssAreaRate"
        Me.tssAreaRate.Size = New System.Drawing.Size(67, 17)
        Me.tssAreaRate.Text = "tssAreaRate"
        '
        'lblISOCountry
        '
        Me.lblISOCountry.BackColor = System.Drawing.Color.White
        Me.lblISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISOCountry.Location = New System.Drawing.Point(0, 16)
        Me.lblISOCountry.Name = "lblISOCountry"
        Me.lblISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.lblISOCountry.TabIndex = 225
        Me.lblISOCountry.Text = "lblISOCountry"
        Me.lblISOCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblArea)
        Me.pnlEdit.Controls.Add(Me.lblAreaEdit)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblISOCountry)
        Me.pnlEdit.Controls.Add(Me.lblTitleISOCountryEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleObretroPrefixEdit)
        Me.pnlEdit.Controls.Add(Me.lbltTitleTimeBandTypeEdit)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(411, 118)
        Me.pnlEdit.TabIndex = 242
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.Location = New System.Drawing.Point(0, 56)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(400, 22)
        Me.lblArea.TabIndex = 244
        Me.lblArea.Text = "lblArea"
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAreaEdit
        '
        Me.lblAreaEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaEdit.Location = New System.Drawing.Point(0, 40)
        Me.lblAreaEdit.Name = "lblAreaEdit"
        Me.lblAreaEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblAreaEdit.TabIndex = 245
        Me.lblAreaEdit.Text = "Area"
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(200, 96)
        Me.lblTimeBandType.Name = "lblTimeBandType"
        Me.lblTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.lblTimeBandType.TabIndex = 191
        Me.lblTimeBandType.Text = "lblTimeBandType"
        Me.lblTimeBandType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 96)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleISOCountryEdit
        '
        Me.lblTitleISOCountryEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountryEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountryEdit.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountryEdit.Name = "lblTitleISOCountryEdit"
        Me.lblTitleISOCountryEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountryEdit.TabIndex = 243
        Me.lblTitleISOCountryEdit.Text = "ISO Country"
        '
        'lblTitleObretroPrefixEdit
        '
        Me.lblTitleObretroPrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixEdit.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleObretroPrefixEdit.Name = "lblTitleObretroPrefixEdit"
        Me.lblTitleObretroPrefixEdit.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefixEdit.TabIndex = 235
        Me.lblTitleObretroPrefixEdit.Text = "Obretro Prefix"
        '
        'lbltTitleTimeBandTypeEdit
        '
        Me.lbltTitleTimeBandTypeEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltTitleTimeBandTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeEdit.Location = New System.Drawing.Point(200, 80)
        Me.lbltTitleTimeBandTypeEdit.Name = "lbltTitleTimeBandTypeEdit"
        Me.lbltTitleTimeBandTypeEdit.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandTypeEdit.TabIndex = 236
        Me.lbltTitleTimeBandTypeEdit.Text = "Time Band Type"
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 96)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 4
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 16)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.cboISOCountry.TabIndex = 1
        '
        'lblTitleISOCountryAdd
        '
        Me.lblTitleISOCountryAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountryAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountryAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountryAdd.Name = "lblTitleISOCountryAdd"
        Me.lblTitleISOCountryAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountryAdd.TabIndex = 234
        Me.lblTitleISOCountryAdd.Text = "ISO Country"
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.lblTitleTimeBandTypeAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefixAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleAreaAdd)
        Me.pnlAdd.Controls.Add(Me.cboArea)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleISOCountryAdd)
        Me.pnlAdd.Controls.Add(Me.cboISOCountry)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(414, 118)
        Me.pnlAdd.TabIndex = 241
        '
        'lblTitleTimeBandTypeAdd
        '
        Me.lblTitleTimeBandTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleTimeBandTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTimeBandTypeAdd.Location = New System.Drawing.Point(200, 80)
        Me.lblTitleTimeBandTypeAdd.Name = "lblTitleTimeBandTypeAdd"
        Me.lblTitleTimeBandTypeAdd.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleTimeBandTypeAdd.TabIndex = 245
        Me.lblTitleTimeBandTypeAdd.Text = "Time Band Type"
        '
        'lblTitleObretroPrefixAdd
        '
        Me.lblTitleObretroPrefixAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixAdd.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleObretroPrefixAdd.Name = "lblTitleObretroPrefixAdd"
        Me.lblTitleObretroPrefixAdd.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefixAdd.TabIndex = 244
        Me.lblTitleObretroPrefixAdd.Text = "Obretro Prefix"
        '
        'lblTitleAreaAdd
        '
        Me.lblTitleAreaAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleAreaAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleAreaAdd.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleAreaAdd.Name = "lblTitleAreaAdd"
        Me.lblTitleAreaAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleAreaAdd.TabIndex = 236
        Me.lblTitleAreaAdd.Text = "Area"
        '
        'cboArea
        '
        Me.cboArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboArea.FormattingEnabled = True
        Me.cboArea.Location = New System.Drawing.Point(0, 56)
        Me.cboArea.Name = "cboArea"
        Me.cboArea.Size = New System.Drawing.Size(400, 22)
        Me.cboArea.TabIndex = 2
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
        Me.lblTitleUnit.Location = New System.Drawing.Point(300, 120)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleUnit.TabIndex = 232
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(1, 159)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 11
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(90, 120)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 237
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(90, 136)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 6
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssAreaRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 185)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(402, 22)
        Me.StatusStrip1.TabIndex = 233
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(300, 136)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(100, 20)
        Me.txtUnit.TabIndex = 8
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(200, 136)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 7
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(200, 120)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleRate.TabIndex = 231
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(314, 159)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(218, 159)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblCapAmountTitle
        '
        Me.lblCapAmountTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCapAmountTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapAmountTitle.Location = New System.Drawing.Point(0, 120)
        Me.lblCapAmountTitle.Name = "lblCapAmountTitle"
        Me.lblCapAmountTitle.Size = New System.Drawing.Size(90, 16)
        Me.lblCapAmountTitle.TabIndex = 244
        Me.lblCapAmountTitle.Text = "Cap Amount ($)"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 136)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtCapAmount.TabIndex = 5
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmAreaRate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(402, 207)
        Me.Controls.Add(Me.lblCapAmountTitle)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreaRate"
        Me.Text = "O.T.I.I.S. CBS - Area Rate -"
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents tssAreaRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblISOCountry As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblAreaEdit As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleISOCountryEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixEdit As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeEdit As System.Windows.Forms.Label
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountryAdd As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleTimeBandTypeAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleAreaAdd As System.Windows.Forms.Label
    Friend WithEvents cboArea As System.Windows.Forms.ComboBox
    Friend WithEvents lblCapAmountTitle As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
End Class
