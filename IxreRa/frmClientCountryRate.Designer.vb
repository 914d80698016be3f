<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientCountryRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientCountryRate))
        Me.lblTitleCapAmount = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.tssClientCountryRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblTitleClientAdd = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleSiteAdd = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandType = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblTitleClientEdit = New System.Windows.Forms.Label
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblTitleSiteEdit = New System.Windows.Forms.Label
        Me.lblISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditTimeBandType = New System.Windows.Forms.Label
        Me.lblTitleEditISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditObretroPrefix = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitleCapAmount
        '
        Me.lblTitleCapAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCapAmount.Location = New System.Drawing.Point(0, 162)
        Me.lblTitleCapAmount.Name = "lblTitleCapAmount"
        Me.lblTitleCapAmount.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleCapAmount.TabIndex = 256
        Me.lblTitleCapAmount.Text = "Cap Amount ($)"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 178)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtCapAmount.TabIndex = 6
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(300, 178)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(100, 20)
        Me.txtUnit.TabIndex = 9
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tssClientCountryRate
        '
        Me.tssClientCountryRate.ForeColor = System.Drawing.Color.Red
        Me.tssClientCountryRate.Name = "tssClientCountryRate"
        Me.tssClientCountryRate.Size = New System.Drawing.Size(110, 17)
        Me.tssClientCountryRate.Text = "tssClientCountryRate"
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(300, 162)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleUnit.TabIndex = 251
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(200, 162)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleRate.TabIndex = 250
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(200, 178)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 8
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for rate"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(312, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(221, 200)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssClientCountryRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 228)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(401, 22)
        Me.StatusStrip1.TabIndex = 252
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(90, 178)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 7
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(90, 162)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 253
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(1, 200)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(102, 26)
        Me.btnAddCustom.TabIndex = 16
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'pnlAdd
        '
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
        Me.pnlAdd.Size = New System.Drawing.Size(403, 158)
        Me.pnlAdd.TabIndex = 257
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
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 136)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 4
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 136)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 5
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountry.TabIndex = 215
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'lbltTitleTimeBandType
        '
        Me.lbltTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandType.Location = New System.Drawing.Point(200, 120)
        Me.lbltTitleTimeBandType.Name = "lbltTitleTimeBandType"
        Me.lbltTitleTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandType.TabIndex = 217
        Me.lbltTitleTimeBandType.Text = "Time Band Type"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 96)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.cboISOCountry.TabIndex = 3
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 120)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefix.TabIndex = 216
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'pnlEdit
        '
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
        Me.pnlEdit.Size = New System.Drawing.Size(403, 158)
        Me.pnlEdit.TabIndex = 258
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
        Me.lblISOCountry.Location = New System.Drawing.Point(0, 96)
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
        Me.lblTitleEditTimeBandType.Location = New System.Drawing.Point(200, 120)
        Me.lblTitleEditTimeBandType.Name = "lblTitleEditTimeBandType"
        Me.lblTitleEditTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleEditTimeBandType.TabIndex = 225
        Me.lblTitleEditTimeBandType.Text = "Time Band Type"
        '
        'lblTitleEditISOCountry
        '
        Me.lblTitleEditISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditISOCountry.Location = New System.Drawing.Point(0, 80)
        Me.lblTitleEditISOCountry.Name = "lblTitleEditISOCountry"
        Me.lblTitleEditISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleEditISOCountry.TabIndex = 224
        Me.lblTitleEditISOCountry.Text = "ISO Country"
        '
        'lblTitleEditObretroPrefix
        '
        Me.lblTitleEditObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditObretroPrefix.Location = New System.Drawing.Point(0, 120)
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
        Me.lblTimeBandType.Location = New System.Drawing.Point(200, 136)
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
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 136)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmClientCountryRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 250)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.lblTitleCapAmount)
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
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientCountryRate"
        Me.Text = "O.T.I.I.S. CBS - Client Country Rate -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlEdit.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleCapAmount As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents tssClientCountryRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblTitleSiteAdd As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientEdit As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblTitleSiteEdit As System.Windows.Forms.Label
    Friend WithEvents lblTitleClientAdd As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
End Class
