<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionLocationServiceRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionLocationServiceRate))
        Me.lblTitleSiteEdit = New System.Windows.Forms.Label
        Me.lblTitleClientEdit = New System.Windows.Forms.Label
        Me.lblTitleObretroPrefixEdit = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandTypeEdit = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblTitleExtensionEdit = New System.Windows.Forms.Label
        Me.lblLocationService = New System.Windows.Forms.Label
        Me.lblTitleLocationServiceEdit = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.tssExtensionLocationServiceRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblCapAmountTitle = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblExtensionAdd = New System.Windows.Forms.Label
        Me.cboExtension = New System.Windows.Forms.ComboBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleSiteAdd = New System.Windows.Forms.Label
        Me.lblTitleClientAdd = New System.Windows.Forms.Label
        Me.cboLocationService = New System.Windows.Forms.ComboBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefixAdd = New System.Windows.Forms.Label
        Me.lblTitleLocationServiceAdd = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandTypeAdd = New System.Windows.Forms.Label
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.pnlEdit.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitleSiteEdit
        '
        Me.lblTitleSiteEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSiteEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSiteEdit.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSiteEdit.Name = "lblTitleSiteEdit"
        Me.lblTitleSiteEdit.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleSiteEdit.TabIndex = 266
        Me.lblTitleSiteEdit.Text = "Site"
        '
        'lblTitleClientEdit
        '
        Me.lblTitleClientEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientEdit.Location = New System.Drawing.Point(210, 0)
        Me.lblTitleClientEdit.Name = "lblTitleClientEdit"
        Me.lblTitleClientEdit.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleClientEdit.TabIndex = 267
        Me.lblTitleClientEdit.Text = "Client"
        '
        'lblTitleObretroPrefixEdit
        '
        Me.lblTitleObretroPrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixEdit.Location = New System.Drawing.Point(0, 118)
        Me.lblTitleObretroPrefixEdit.Name = "lblTitleObretroPrefixEdit"
        Me.lblTitleObretroPrefixEdit.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleObretroPrefixEdit.TabIndex = 201
        Me.lblTitleObretroPrefixEdit.Text = "Obretro Prefix"
        '
        'lbltTitleTimeBandTypeEdit
        '
        Me.lbltTitleTimeBandTypeEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeEdit.Location = New System.Drawing.Point(210, 118)
        Me.lbltTitleTimeBandTypeEdit.Name = "lbltTitleTimeBandTypeEdit"
        Me.lbltTitleTimeBandTypeEdit.Size = New System.Drawing.Size(210, 16)
        Me.lbltTitleTimeBandTypeEdit.TabIndex = 202
        Me.lbltTitleTimeBandTypeEdit.Text = "Time Band Type"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(239, 196)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(210, 16)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(210, 22)
        Me.lblClient.TabIndex = 265
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(0, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(210, 22)
        Me.lblSite.TabIndex = 264
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblExtension)
        Me.pnlEdit.Controls.Add(Me.lblTitleExtensionEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleSiteEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleClientEdit)
        Me.pnlEdit.Controls.Add(Me.lblTitleObretroPrefixEdit)
        Me.pnlEdit.Controls.Add(Me.lblClient)
        Me.pnlEdit.Controls.Add(Me.lbltTitleTimeBandTypeEdit)
        Me.pnlEdit.Controls.Add(Me.lblSite)
        Me.pnlEdit.Controls.Add(Me.lblLocationService)
        Me.pnlEdit.Controls.Add(Me.lblTitleLocationServiceEdit)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(430, 156)
        Me.pnlEdit.TabIndex = 304
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(0, 55)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(420, 22)
        Me.lblExtension.TabIndex = 268
        Me.lblExtension.Text = "lblExtension"
        Me.lblExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleExtensionEdit
        '
        Me.lblTitleExtensionEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionEdit.Location = New System.Drawing.Point(0, 39)
        Me.lblTitleExtensionEdit.Name = "lblTitleExtensionEdit"
        Me.lblTitleExtensionEdit.Size = New System.Drawing.Size(420, 16)
        Me.lblTitleExtensionEdit.TabIndex = 269
        Me.lblTitleExtensionEdit.Text = "Extension"
        '
        'lblLocationService
        '
        Me.lblLocationService.BackColor = System.Drawing.Color.White
        Me.lblLocationService.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationService.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationService.Location = New System.Drawing.Point(0, 94)
        Me.lblLocationService.Name = "lblLocationService"
        Me.lblLocationService.Size = New System.Drawing.Size(420, 22)
        Me.lblLocationService.TabIndex = 207
        Me.lblLocationService.Text = "lblNationalService"
        Me.lblLocationService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleLocationServiceEdit
        '
        Me.lblTitleLocationServiceEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocationServiceEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocationServiceEdit.Location = New System.Drawing.Point(0, 78)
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
        Me.lblTimeBandType.Location = New System.Drawing.Point(210, 134)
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
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 134)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(210, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tssExtensionLocationServiceRate
        '
        Me.tssExtensionLocationServiceRate.ForeColor = System.Drawing.Color.Red
        Me.tssExtensionLocationServiceRate.Name = "tssExtensionLocationServiceRate"
        Me.tssExtensionLocationServiceRate.Size = New System.Drawing.Size(166, 17)
        Me.tssExtensionLocationServiceRate.Text = "tssExtensionLocationServiceRate"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(315, 175)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(105, 20)
        Me.txtUnit.TabIndex = 10
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(105, 159)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleConnectionFee.TabIndex = 302
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(315, 159)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleUnit.TabIndex = 300
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(210, 159)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(105, 16)
        Me.lblTitleRate.TabIndex = 299
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssExtensionLocationServiceRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 223)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(421, 22)
        Me.StatusStrip1.TabIndex = 301
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for rate"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(105, 175)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(105, 20)
        Me.txtConnectionFee.TabIndex = 8
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(210, 22)
        Me.cboSite.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(333, 196)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblCapAmountTitle
        '
        Me.lblCapAmountTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCapAmountTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapAmountTitle.Location = New System.Drawing.Point(0, 159)
        Me.lblCapAmountTitle.Name = "lblCapAmountTitle"
        Me.lblCapAmountTitle.Size = New System.Drawing.Size(105, 16)
        Me.lblCapAmountTitle.TabIndex = 305
        Me.lblCapAmountTitle.Text = "Cap Amount ($)"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 175)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(105, 20)
        Me.txtCapAmount.TabIndex = 7
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.lblExtensionAdd)
        Me.pnlAdd.Controls.Add(Me.cboExtension)
        Me.pnlAdd.Controls.Add(Me.cboSite)
        Me.pnlAdd.Controls.Add(Me.cboClient)
        Me.pnlAdd.Controls.Add(Me.lblTitleSiteAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleClientAdd)
        Me.pnlAdd.Controls.Add(Me.cboLocationService)
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefixAdd)
        Me.pnlAdd.Controls.Add(Me.lblTitleLocationServiceAdd)
        Me.pnlAdd.Controls.Add(Me.lbltTitleTimeBandTypeAdd)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(433, 157)
        Me.pnlAdd.TabIndex = 303
        '
        'lblExtensionAdd
        '
        Me.lblExtensionAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionAdd.Location = New System.Drawing.Point(0, 38)
        Me.lblExtensionAdd.Name = "lblExtensionAdd"
        Me.lblExtensionAdd.Size = New System.Drawing.Size(420, 16)
        Me.lblExtensionAdd.TabIndex = 255
        Me.lblExtensionAdd.Text = "Extension"
        '
        'cboExtension
        '
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(0, 54)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(420, 22)
        Me.cboExtension.TabIndex = 3
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(210, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(210, 22)
        Me.cboClient.TabIndex = 2
        '
        'lblTitleSiteAdd
        '
        Me.lblTitleSiteAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSiteAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSiteAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSiteAdd.Name = "lblTitleSiteAdd"
        Me.lblTitleSiteAdd.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleSiteAdd.TabIndex = 203
        Me.lblTitleSiteAdd.Text = "Site"
        '
        'lblTitleClientAdd
        '
        Me.lblTitleClientAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientAdd.Location = New System.Drawing.Point(210, 0)
        Me.lblTitleClientAdd.Name = "lblTitleClientAdd"
        Me.lblTitleClientAdd.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleClientAdd.TabIndex = 204
        Me.lblTitleClientAdd.Text = "Client"
        '
        'cboLocationService
        '
        Me.cboLocationService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocationService.FormattingEnabled = True
        Me.cboLocationService.Location = New System.Drawing.Point(0, 92)
        Me.cboLocationService.Name = "cboLocationService"
        Me.cboLocationService.Size = New System.Drawing.Size(420, 22)
        Me.cboLocationService.TabIndex = 4
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 132)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(210, 22)
        Me.cboObretroPrefix.TabIndex = 5
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(210, 132)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(210, 22)
        Me.cboTimeBandType.TabIndex = 6
        '
        'lblTitleObretroPrefixAdd
        '
        Me.lblTitleObretroPrefixAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefixAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefixAdd.Location = New System.Drawing.Point(0, 116)
        Me.lblTitleObretroPrefixAdd.Name = "lblTitleObretroPrefixAdd"
        Me.lblTitleObretroPrefixAdd.Size = New System.Drawing.Size(210, 16)
        Me.lblTitleObretroPrefixAdd.TabIndex = 199
        Me.lblTitleObretroPrefixAdd.Text = "Obretro Prefix"
        '
        'lblTitleLocationServiceAdd
        '
        Me.lblTitleLocationServiceAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocationServiceAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocationServiceAdd.Location = New System.Drawing.Point(0, 76)
        Me.lblTitleLocationServiceAdd.Name = "lblTitleLocationServiceAdd"
        Me.lblTitleLocationServiceAdd.Size = New System.Drawing.Size(420, 16)
        Me.lblTitleLocationServiceAdd.TabIndex = 198
        Me.lblTitleLocationServiceAdd.Text = "Location Service"
        '
        'lbltTitleTimeBandTypeAdd
        '
        Me.lbltTitleTimeBandTypeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandTypeAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandTypeAdd.Location = New System.Drawing.Point(210, 116)
        Me.lbltTitleTimeBandTypeAdd.Name = "lbltTitleTimeBandTypeAdd"
        Me.lbltTitleTimeBandTypeAdd.Size = New System.Drawing.Size(210, 16)
        Me.lbltTitleTimeBandTypeAdd.TabIndex = 200
        Me.lbltTitleTimeBandTypeAdd.Text = "Time Band Type"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(0, 196)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 13
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(210, 175)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(105, 20)
        Me.txtRate.TabIndex = 9
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmExtensionLocationServiceRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 245)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblCapAmountTitle)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.txtRate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExtensionLocationServiceRate"
        Me.Text = "O.T.I.I.S. CBS - Extension Location Service Rate -"
        Me.pnlEdit.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlAdd.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleSiteEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleObretroPrefixEdit As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeEdit As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblLocationService As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocationServiceEdit As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents tssExtensionLocationServiceRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblCapAmountTitle As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSiteAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientAdd As System.Windows.Forms.Label
    Friend WithEvents cboLocationService As System.Windows.Forms.ComboBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefixAdd As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocationServiceAdd As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandTypeAdd As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtensionEdit As System.Windows.Forms.Label
    Friend WithEvents lblExtensionAdd As System.Windows.Forms.Label
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox
End Class
