<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionCountryRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionCountryRate))
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblTitleClientEdit = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblTitleExtensionEdit = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblTitleSiteEdit = New System.Windows.Forms.Label
        Me.lblISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditTimeBandType = New System.Windows.Forms.Label
        Me.lblTitleEditISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditObretroPrefix = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleSiteAdd = New System.Windows.Forms.Label
        Me.lblTitleCapAmount = New System.Windows.Forms.Label
        Me.lblTitleClientAdd = New System.Windows.Forms.Label
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblExtensionAdd = New System.Windows.Forms.Label
        Me.cboExtension = New System.Windows.Forms.ComboBox
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandType = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.tssExtensionCountryRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(0, 56)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(400, 22)
        Me.lblClient.TabIndex = 228
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleClientEdit
        '
        Me.lblTitleClientEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientEdit.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleClientEdit.Name = "lblTitleClientEdit"
        Me.lblTitleClientEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleClientEdit.TabIndex = 229
        Me.lblTitleClientEdit.Text = "Client"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblExtension)
        Me.pnlEdit.Controls.Add(Me.lblTitleExtensionEdit)
        Me.pnlEdit.Controls.Add(Me.lblClient)
        Me.pnlEdit.Controls.Add(Me.lblTitleClientEdit)
        Me.pnlEdit.Controls.Add(Me.lblSite)
        Me.pnlEdit.Controls.Add(Me.lblTitleSiteEdit)
        Me.pnlEdit.Controls.Add(Me.lblISOCountry)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditISOCountry)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(415, 200)
        Me.pnlEdit.TabIndex = 272
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(0, 96)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(400, 22)
        Me.lblExtension.TabIndex = 258
        Me.lblExtension.Text = "lblExtension"
        Me.lblExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleExtensionEdit
        '
        Me.lblTitleExtensionEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionEdit.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleExtensionEdit.Name = "lblTitleExtensionEdit"
        Me.lblTitleExtensionEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleExtensionEdit.TabIndex = 259
        Me.lblTitleExtensionEdit.Text = "Extension"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(0, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(400, 22)
        Me.lblSite.TabIndex = 226
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleSiteEdit
        '
        Me.lblTitleSiteEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSiteEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSiteEdit.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSiteEdit.Name = "lblTitleSiteEdit"
        Me.lblTitleSiteEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleSiteEdit.TabIndex = 227
        Me.lblTitleSiteEdit.Text = "Site"
        '
        'lblISOCountry
        '
        Me.lblISOCountry.BackColor = System.Drawing.Color.White
        Me.lblISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISOCountry.Location = New System.Drawing.Point(0, 136)
        Me.lblISOCountry.Name = "lblISOCountry"
        Me.lblISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.lblISOCountry.TabIndex = 191
        Me.lblISOCountry.Text = "lblISOCountry"
        Me.lblISOCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleEditTimeBandType
        '
        Me.lblTitleEditTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditTimeBandType.Location = New System.Drawing.Point(200, 160)
        Me.lblTitleEditTimeBandType.Name = "lblTitleEditTimeBandType"
        Me.lblTitleEditTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleEditTimeBandType.TabIndex = 225
        Me.lblTitleEditTimeBandType.Text = "Time Band Type"
        '
        'lblTitleEditISOCountry
        '
        Me.lblTitleEditISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditISOCountry.Location = New System.Drawing.Point(0, 120)
        Me.lblTitleEditISOCountry.Name = "lblTitleEditISOCountry"
        Me.lblTitleEditISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleEditISOCountry.TabIndex = 224
        Me.lblTitleEditISOCountry.Text = "ISO Country"
        '
        'lblTitleEditObretroPrefix
        '
        Me.lblTitleEditObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditObretroPrefix.Location = New System.Drawing.Point(0, 160)
        Me.lblTitleEditObretroPrefix.Name = "lblTitleEditObretroPrefix"
        Me.lblTitleEditObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleEditObretroPrefix.TabIndex = 224
        Me.lblTitleEditObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(200, 176)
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
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 176)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(0, 56)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(400, 22)
        Me.cboClient.TabIndex = 2
        '
        'lblTitleSiteAdd
        '
        Me.lblTitleSiteAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSiteAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSiteAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSiteAdd.Name = "lblTitleSiteAdd"
        Me.lblTitleSiteAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleSiteAdd.TabIndex = 219
        Me.lblTitleSiteAdd.Text = "Site"
        '
        'lblTitleCapAmount
        '
        Me.lblTitleCapAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCapAmount.Location = New System.Drawing.Point(0, 202)
        Me.lblTitleCapAmount.Name = "lblTitleCapAmount"
        Me.lblTitleCapAmount.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleCapAmount.TabIndex = 270
        Me.lblTitleCapAmount.Text = "Cap Amount ($)"
        '
        'lblTitleClientAdd
        '
        Me.lblTitleClientAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientAdd.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleClientAdd.Name = "lblTitleClientAdd"
        Me.lblTitleClientAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleClientAdd.TabIndex = 221
        Me.lblTitleClientAdd.Text = "Client"
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.lblExtensionAdd)
        Me.pnlAdd.Controls.Add(Me.cboExtension)
        Me.pnlAdd.Controls.Add(Me.lblTitleClientAdd)
        Me.pnlAdd.Controls.Add(Me.cboClient)
        Me.pnlAdd.Controls.Add(Me.lblTitleSiteAdd)
        Me.pnlAdd.Controls.Add(Me.cboSite)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleISOCountry)
        Me.pnlAdd.Controls.Add(Me.lbltTitleTimeBandType)
        Me.pnlAdd.Controls.Add(Me.cboISOCountry)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefix)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(408, 202)
        Me.pnlAdd.TabIndex = 271
        '
        'lblExtensionAdd
        '
        Me.lblExtensionAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionAdd.Location = New System.Drawing.Point(1, 81)
        Me.lblExtensionAdd.Name = "lblExtensionAdd"
        Me.lblExtensionAdd.Size = New System.Drawing.Size(399, 16)
        Me.lblExtensionAdd.TabIndex = 255
        Me.lblExtensionAdd.Text = "Extension"
        '
        'cboExtension
        '
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(1, 97)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(399, 22)
        Me.cboExtension.TabIndex = 3
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(400, 22)
        Me.cboSite.TabIndex = 1
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 176)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 5
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 176)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 6
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(0, 120)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountry.TabIndex = 215
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'lbltTitleTimeBandType
        '
        Me.lbltTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandType.Location = New System.Drawing.Point(200, 160)
        Me.lbltTitleTimeBandType.Name = "lbltTitleTimeBandType"
        Me.lbltTitleTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandType.TabIndex = 217
        Me.lbltTitleTimeBandType.Text = "Time Band Type"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 136)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.cboISOCountry.TabIndex = 4
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 160)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefix.TabIndex = 216
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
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
        Me.lblTitleUnit.Location = New System.Drawing.Point(300, 202)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleUnit.TabIndex = 267
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 218)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtCapAmount.TabIndex = 7
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(300, 218)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(100, 20)
        Me.txtUnit.TabIndex = 10
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(200, 202)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleRate.TabIndex = 266
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(200, 218)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 9
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(312, 240)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'tssExtensionCountryRate
        '
        Me.tssExtensionCountryRate.ForeColor = System.Drawing.Color.Red
        Me.tssExtensionCountryRate.Name = "tssExtensionCountryRate"
        Me.tssExtensionCountryRate.Size = New System.Drawing.Size(130, 17)
        Me.tssExtensionCountryRate.Text = "tssExtensionCountryRate"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(221, 240)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssExtensionCountryRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 269)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(401, 22)
        Me.StatusStrip1.TabIndex = 268
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(90, 218)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 8
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(90, 202)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 269
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(0, 240)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(102, 26)
        Me.btnAddCustom.TabIndex = 13
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'frmExtensionCountryRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 291)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.lblTitleCapAmount)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExtensionCountryRate"
        Me.Text = "O.T.I.I.S. CBS - Extension Country Rate -"
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientEdit As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblTitleSiteEdit As System.Windows.Forms.Label
    Friend WithEvents lblISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSiteAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleCapAmount As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientAdd As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tssExtensionCountryRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtensionEdit As System.Windows.Forms.Label
    Friend WithEvents lblExtensionAdd As System.Windows.Forms.Label
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox

End Class
