<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientNationalRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientNationalRate))
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.cboNationalCallType = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefixAdd = New System.Windows.Forms.Label
        Me.lblTitleNationalCallTypeAdd = New System.Windows.Forms.Label
        Me.lblTitleTimeBandTypeAdd = New System.Windows.Forms.Label
        Me.lblNationalCallType = New System.Windows.Forms.Label
        Me.tssClientNationalRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixEdit = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleNationalCallTypeEdit = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandTypeEdit = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.lblTitleCapAmount = New System.Windows.Forms.Label
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.pnlAdd.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(220, 0)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(220, 22)
        Me.cboClient.TabIndex = 2
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboClient)
        Me.pnlAdd.Controls.Add(Me.cboSite)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.cboNationalCallType)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefixAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleNationalCallTypeAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleTimeBandTypeAdd)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 16)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(450, 62)
        Me.pnlAdd.TabIndex = 274
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 0)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(220, 22)
        Me.cboSite.TabIndex = 1
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(149, 40)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(146, 22)
        Me.cboObretroPrefix.TabIndex = 4
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(294, 40)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(146, 22)
        Me.cboTimeBandType.TabIndex = 5
        '
        'cboNationalCallType
        '
        Me.cboNationalCallType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNationalCallType.FormattingEnabled = True
        Me.cboNationalCallType.Location = New System.Drawing.Point(2, 40)
        Me.cboNationalCallType.Name = "cboNationalCallType"
        Me.cboNationalCallType.Size = New System.Drawing.Size(147, 22)
        Me.cboNationalCallType.TabIndex = 3
        '
        'lblTitleObretroPrefixAdd
        '
        Me.lblTitleObretroPrefixAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixAdd.Location = New System.Drawing.Point(147, 24)
        Me.lblTitleObretroPrefixAdd.Name = "lblTitleObretroPrefixAdd"
        Me.lblTitleObretroPrefixAdd.Size = New System.Drawing.Size(146, 16)
        Me.lblTitleObretroPrefixAdd.TabIndex = 255
        Me.lblTitleObretroPrefixAdd.Text = "Obretro Prefix"
        '
        'lblTitleNationalCallTypeAdd
        '
        Me.lblTitleNationalCallTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalCallTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalCallTypeAdd.Location = New System.Drawing.Point(0, 24)
        Me.lblTitleNationalCallTypeAdd.Name = "lblTitleNationalCallTypeAdd"
        Me.lblTitleNationalCallTypeAdd.Size = New System.Drawing.Size(147, 16)
        Me.lblTitleNationalCallTypeAdd.TabIndex = 254
        Me.lblTitleNationalCallTypeAdd.Text = "National Call Type"
        '
        'lblTitleTimeBandTypeAdd
        '
        Me.lblTitleTimeBandTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleTimeBandTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTimeBandTypeAdd.Location = New System.Drawing.Point(293, 24)
        Me.lblTitleTimeBandTypeAdd.Name = "lblTitleTimeBandTypeAdd"
        Me.lblTitleTimeBandTypeAdd.Size = New System.Drawing.Size(146, 16)
        Me.lblTitleTimeBandTypeAdd.TabIndex = 256
        Me.lblTitleTimeBandTypeAdd.Text = "Time Band Type"
        '
        'lblNationalCallType
        '
        Me.lblNationalCallType.BackColor = System.Drawing.Color.White
        Me.lblNationalCallType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNationalCallType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNationalCallType.Location = New System.Drawing.Point(0, 40)
        Me.lblNationalCallType.Name = "lblNationalCallType"
        Me.lblNationalCallType.Size = New System.Drawing.Size(147, 22)
        Me.lblNationalCallType.TabIndex = 191
        Me.lblNationalCallType.Text = "lblNationalCallType"
        Me.lblNationalCallType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tssClientNationalRate
        '
        Me.tssClientNationalRate.ForeColor = System.Drawing.Color.Red
        Me.tssClientNationalRate.Name = "tssClientNationalRate"
        Me.tssClientNationalRate.Size = New System.Drawing.Size(110, 17)
        Me.tssClientNationalRate.Text = "tssClientNationalRate"
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(292, 40)
        Me.lblTimeBandType.Name = "lblTimeBandType"
        Me.lblTimeBandType.Size = New System.Drawing.Size(146, 22)
        Me.lblTimeBandType.TabIndex = 191
        Me.lblTimeBandType.Text = "lblTimeBandType"
        Me.lblTimeBandType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblClient)
        Me.pnlEdit.Controls.Add(Me.lblSite)
        Me.pnlEdit.Controls.Add(Me.lblTitleObretroPrefixEdit)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblTitleNationalCallTypeEdit)
        Me.pnlEdit.Controls.Add(Me.lbltTitleTimeBandTypeEdit)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblNationalCallType)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 16)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(453, 62)
        Me.pnlEdit.TabIndex = 272
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(220, 0)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(220, 22)
        Me.lblClient.TabIndex = 260
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(0, 0)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(220, 22)
        Me.lblSite.TabIndex = 261
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleObretroPrefixEdit
        '
        Me.lblTitleObretroPrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixEdit.Location = New System.Drawing.Point(147, 24)
        Me.lblTitleObretroPrefixEdit.Name = "lblTitleObretroPrefixEdit"
        Me.lblTitleObretroPrefixEdit.Size = New System.Drawing.Size(146, 16)
        Me.lblTitleObretroPrefixEdit.TabIndex = 258
        Me.lblTitleObretroPrefixEdit.Text = "Obretro Prefix"
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(147, 40)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(146, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleNationalCallTypeEdit
        '
        Me.lblTitleNationalCallTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalCallTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalCallTypeEdit.Location = New System.Drawing.Point(0, 24)
        Me.lblTitleNationalCallTypeEdit.Name = "lblTitleNationalCallTypeEdit"
        Me.lblTitleNationalCallTypeEdit.Size = New System.Drawing.Size(147, 16)
        Me.lblTitleNationalCallTypeEdit.TabIndex = 257
        Me.lblTitleNationalCallTypeEdit.Text = "National Call Type"
        '
        'lbltTitleTimeBandTypeEdit
        '
        Me.lbltTitleTimeBandTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeEdit.Location = New System.Drawing.Point(293, 24)
        Me.lbltTitleTimeBandTypeEdit.Name = "lbltTitleTimeBandTypeEdit"
        Me.lbltTitleTimeBandTypeEdit.Size = New System.Drawing.Size(146, 16)
        Me.lbltTitleTimeBandTypeEdit.TabIndex = 259
        Me.lbltTitleTimeBandTypeEdit.Text = "Time Band Type"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 96)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(110, 20)
        Me.txtCapAmount.TabIndex = 6
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleCapAmount
        '
        Me.lblTitleCapAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCapAmount.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleCapAmount.Name = "lblTitleCapAmount"
        Me.lblTitleCapAmount.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleCapAmount.TabIndex = 273
        Me.lblTitleCapAmount.Text = "Cap Amount ($)"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(1, 118)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 12
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(110, 96)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 7
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(330, 96)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(110, 20)
        Me.txtUnit.TabIndex = 9
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(110, 80)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 271
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for Rate"
        Me.ttUnit.UseFading = False
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(330, 80)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleUnit.TabIndex = 269
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssClientNationalRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 145)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(442, 22)
        Me.StatusStrip1.TabIndex = 270
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(220, 96)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(110, 20)
        Me.txtRate.TabIndex = 8
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(220, 80)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleRate.TabIndex = 268
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(354, 118)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(260, 118)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(220, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(220, 16)
        Me.lblTitleClient.TabIndex = 260
        Me.lblTitleClient.Text = "Client"
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(220, 16)
        Me.lblTitleSite.TabIndex = 259
        Me.lblTitleSite.Text = "Site"
        '
        'frmClientNationalRate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(442, 167)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.lblTitleCapAmount)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.StatusStrip1)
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
        Me.Name = "frmClientNationalRate"
        Me.Text = "O.T.I.I.S. CBS - Select Client National Rate -"
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlEdit.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents cboNationalCallType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefixAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleNationalCallTypeAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleTimeBandTypeAdd As System.Windows.Forms.Label
    Friend WithEvents lblNationalCallType As System.Windows.Forms.Label
    Friend WithEvents tssClientNationalRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCapAmount As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleNationalCallTypeEdit As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeEdit As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
End Class
