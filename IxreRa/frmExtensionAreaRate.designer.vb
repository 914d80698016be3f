<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionAreaRate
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionAreaRate))
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.tssAreaRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTitleClientEdit = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblCapAmountTitle = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblExtensionAdd = New System.Windows.Forms.Label
        Me.cboExtension = New System.Windows.Forms.ComboBox
        Me.lblClientAdd = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblSiteAdd = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.lblTitleTimeBandTypeAdd = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixAdd = New System.Windows.Forms.Label
        Me.cboArea = New System.Windows.Forms.ComboBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountryAdd = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.lblTitleAreaAdd = New System.Windows.Forms.Label
        Me.lblTitleSiteEdit = New System.Windows.Forms.Label
        Me.lblAreaEdit = New System.Windows.Forms.Label
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.lblArea = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.lblRegion = New System.Windows.Forms.Label
        Me.lblTitleISOCountryEdit = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixEdit = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lbltTitleTimeBandTypeEdit = New System.Windows.Forms.Label
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblTitleExtensionEdit = New System.Windows.Forms.Label
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Rate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Interval"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Interval (Seconds)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Unit"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Unit (Seconds)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Sequence"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(301, 242)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleUnit.TabIndex = 269
        Me.lblTitleUnit.Text = "Unit (seconds)"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(0, 56)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(400, 22)
        Me.lblClient.TabIndex = 248
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(91, 242)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 271
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'tssAreaRate
        '
        Me.tssAreaRate.ForeColor = System.Drawing.Color.Red
        Me.tssAreaRate.Name = "tssAreaRate"
        Me.tssAreaRate.Size = New System.Drawing.Size(67, 17)
        Me.tssAreaRate.Text = "tssAreaRate"
        '
        'lblTitleClientEdit
        '
        Me.lblTitleClientEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientEdit.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleClientEdit.Name = "lblTitleClientEdit"
        Me.lblTitleClientEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleClientEdit.TabIndex = 249
        Me.lblTitleClientEdit.Text = "Client"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssAreaRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 306)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(403, 22)
        Me.StatusStrip1.TabIndex = 270
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblCapAmountTitle
        '
        Me.lblCapAmountTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCapAmountTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapAmountTitle.Location = New System.Drawing.Point(1, 242)
        Me.lblCapAmountTitle.Name = "lblCapAmountTitle"
        Me.lblCapAmountTitle.Size = New System.Drawing.Size(90, 16)
        Me.lblCapAmountTitle.TabIndex = 274
        Me.lblCapAmountTitle.Text = "Cap Amount ($)"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(1, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(400, 22)
        Me.lblSite.TabIndex = 246
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.lblExtensionAdd)
        Me.pnlAdd.Controls.Add(Me.cboExtension)
        Me.pnlAdd.Controls.Add(Me.lblClientAdd)
        Me.pnlAdd.Controls.Add(Me.cboClient)
        Me.pnlAdd.Controls.Add(Me.lblSiteAdd)
        Me.pnlAdd.Controls.Add(Me.cboSite)
        Me.pnlAdd.Controls.Add(Me.lblTitleTimeBandTypeAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefixAdd)
        Me.pnlAdd.Controls.Add(Me.cboArea)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleISOCountryAdd)
        Me.pnlAdd.Controls.Add(Me.cboISOCountry)
        Me.pnlAdd.Controls.Add(Me.lblTitleAreaAdd)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(414, 242)
        Me.pnlAdd.TabIndex = 272
        '
        'lblExtensionAdd
        '
        Me.lblExtensionAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionAdd.Location = New System.Drawing.Point(0, 79)
        Me.lblExtensionAdd.Name = "lblExtensionAdd"
        Me.lblExtensionAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblExtensionAdd.TabIndex = 251
        Me.lblExtensionAdd.Text = "Extension"
        '
        'cboExtension
        '
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(0, 95)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(400, 22)
        Me.cboExtension.TabIndex = 3
        '
        'lblClientAdd
        '
        Me.lblClientAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClientAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientAdd.Location = New System.Drawing.Point(0, 39)
        Me.lblClientAdd.Name = "lblClientAdd"
        Me.lblClientAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblClientAdd.TabIndex = 249
        Me.lblClientAdd.Text = "Client"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(0, 55)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(400, 22)
        Me.cboClient.TabIndex = 2
        '
        'lblSiteAdd
        '
        Me.lblSiteAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSiteAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiteAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblSiteAdd.Name = "lblSiteAdd"
        Me.lblSiteAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblSiteAdd.TabIndex = 247
        Me.lblSiteAdd.Text = "Site"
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
        'lblTitleTimeBandTypeAdd
        '
        Me.lblTitleTimeBandTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleTimeBandTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTimeBandTypeAdd.Location = New System.Drawing.Point(200, 199)
        Me.lblTitleTimeBandTypeAdd.Name = "lblTitleTimeBandTypeAdd"
        Me.lblTitleTimeBandTypeAdd.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleTimeBandTypeAdd.TabIndex = 245
        Me.lblTitleTimeBandTypeAdd.Text = "Time Band Type"
        '
        'lblTitleObretroPrefixAdd
        '
        Me.lblTitleObretroPrefixAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixAdd.Location = New System.Drawing.Point(0, 199)
        Me.lblTitleObretroPrefixAdd.Name = "lblTitleObretroPrefixAdd"
        Me.lblTitleObretroPrefixAdd.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefixAdd.TabIndex = 244
        Me.lblTitleObretroPrefixAdd.Text = "Obretro Prefix"
        '
        'cboArea
        '
        Me.cboArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboArea.FormattingEnabled = True
        Me.cboArea.Location = New System.Drawing.Point(0, 175)
        Me.cboArea.Name = "cboArea"
        Me.cboArea.Size = New System.Drawing.Size(400, 22)
        Me.cboArea.TabIndex = 5
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 215)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 6
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 215)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 7
        '
        'lblTitleISOCountryAdd
        '
        Me.lblTitleISOCountryAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountryAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountryAdd.Location = New System.Drawing.Point(0, 119)
        Me.lblTitleISOCountryAdd.Name = "lblTitleISOCountryAdd"
        Me.lblTitleISOCountryAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountryAdd.TabIndex = 234
        Me.lblTitleISOCountryAdd.Text = "ISO Country"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 135)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.cboISOCountry.TabIndex = 4
        '
        'lblTitleAreaAdd
        '
        Me.lblTitleAreaAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleAreaAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleAreaAdd.Location = New System.Drawing.Point(0, 159)
        Me.lblTitleAreaAdd.Name = "lblTitleAreaAdd"
        Me.lblTitleAreaAdd.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleAreaAdd.TabIndex = 236
        Me.lblTitleAreaAdd.Text = "Area"
        '
        'lblTitleSiteEdit
        '
        Me.lblTitleSiteEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSiteEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSiteEdit.Location = New System.Drawing.Point(1, 0)
        Me.lblTitleSiteEdit.Name = "lblTitleSiteEdit"
        Me.lblTitleSiteEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleSiteEdit.TabIndex = 247
        Me.lblTitleSiteEdit.Text = "Site"
        '
        'lblAreaEdit
        '
        Me.lblAreaEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaEdit.Location = New System.Drawing.Point(1, 160)
        Me.lblAreaEdit.Name = "lblAreaEdit"
        Me.lblAreaEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblAreaEdit.TabIndex = 245
        Me.lblAreaEdit.Text = "Area"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(91, 258)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 262
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.Location = New System.Drawing.Point(1, 176)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(400, 22)
        Me.lblArea.TabIndex = 244
        Me.lblArea.Text = "lblArea"
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(201, 216)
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
        Me.lblObretroPrefix.Location = New System.Drawing.Point(1, 216)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegion
        '
        Me.lblRegion.BackColor = System.Drawing.Color.White
        Me.lblRegion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegion.Location = New System.Drawing.Point(1, 136)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(400, 22)
        Me.lblRegion.TabIndex = 225
        Me.lblRegion.Text = "lblISOCountry"
        Me.lblRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleISOCountryEdit
        '
        Me.lblTitleISOCountryEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountryEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountryEdit.Location = New System.Drawing.Point(1, 120)
        Me.lblTitleISOCountryEdit.Name = "lblTitleISOCountryEdit"
        Me.lblTitleISOCountryEdit.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountryEdit.TabIndex = 243
        Me.lblTitleISOCountryEdit.Text = "ISO Country"
        '
        'lblTitleObretroPrefixEdit
        '
        Me.lblTitleObretroPrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixEdit.Location = New System.Drawing.Point(1, 200)
        Me.lblTitleObretroPrefixEdit.Name = "lblTitleObretroPrefixEdit"
        Me.lblTitleObretroPrefixEdit.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefixEdit.TabIndex = 235
        Me.lblTitleObretroPrefixEdit.Text = "Obretro Prefix"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblTitleSiteEdit)
        Me.pnlEdit.Controls.Add(Me.lblAreaEdit)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblRegion)
        Me.pnlEdit.Controls.Add(Me.lblTitleISOCountryEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleObretroPrefixEdit)
        Me.pnlEdit.Controls.Add(Me.lbltTitleTimeBandTypeEdit)
        Me.pnlEdit.Controls.Add(Me.lblClient)
        Me.pnlEdit.Controls.Add(Me.lblExtension)
        Me.pnlEdit.Controls.Add(Me.lblTitleExtensionEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleClientEdit)
        Me.pnlEdit.Controls.Add(Me.lblArea)
        Me.pnlEdit.Controls.Add(Me.lblSite)
        Me.pnlEdit.Location = New System.Drawing.Point(1, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(411, 242)
        Me.pnlEdit.TabIndex = 273
        '
        'lbltTitleTimeBandTypeEdit
        '
        Me.lbltTitleTimeBandTypeEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltTitleTimeBandTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeEdit.Location = New System.Drawing.Point(201, 200)
        Me.lbltTitleTimeBandTypeEdit.Name = "lbltTitleTimeBandTypeEdit"
        Me.lbltTitleTimeBandTypeEdit.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandTypeEdit.TabIndex = 236
        Me.lbltTitleTimeBandTypeEdit.Text = "Time Band Type"
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(0, 96)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(400, 22)
        Me.lblExtension.TabIndex = 250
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
        Me.lblTitleExtensionEdit.TabIndex = 251
        Me.lblTitleExtensionEdit.Text = "Extension"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(301, 258)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(100, 20)
        Me.txtUnit.TabIndex = 264
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(201, 258)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 263
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(201, 242)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleRate.TabIndex = 268
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(1, 258)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtCapAmount.TabIndex = 261
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(2, 280)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 277
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(314, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 276
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(218, 280)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 275
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for rate"
        '
        'frmExtensionAreaRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 328)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblCapAmountTitle)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExtensionAreaRate"
        Me.Text = "O.T.I.I.S. CBS - Extension Area Rate -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlEdit.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents tssAreaRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTitleClientEdit As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblCapAmountTitle As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblExtensionAdd As System.Windows.Forms.Label
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox
    Friend WithEvents lblClientAdd As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblSiteAdd As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleTimeBandTypeAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleAreaAdd As System.Windows.Forms.Label
    Friend WithEvents cboArea As System.Windows.Forms.ComboBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountryAdd As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSiteEdit As System.Windows.Forms.Label
    Friend WithEvents lblAreaEdit As System.Windows.Forms.Label
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents lblTitleISOCountryEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixEdit As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtensionEdit As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeEdit As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
End Class
