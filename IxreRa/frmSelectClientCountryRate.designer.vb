<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectClientCountryRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectClientCountryRate))
        Me.tssSelectClientCountryRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleKeyword = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandType = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.bsClientCountryRate = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.dgClientCountryRate = New System.Windows.Forms.DataGridView
        Me.Site = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Client = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ISOCountryName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeBandTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConnectionFee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.bsClientCountryRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgClientCountryRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tssSelectClientCountryRate
        '
        Me.tssSelectClientCountryRate.Name = "tssSelectClientCountryRate"
        Me.tssSelectClientCountryRate.Size = New System.Drawing.Size(139, 17)
        Me.tssSelectClientCountryRate.Text = "tssSelectClientCountryRate"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Location = New System.Drawing.Point(720, 56)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 8
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(570, 56)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(150, 20)
        Me.txtKeyword.TabIndex = 7
        '
        'cboSearchBy
        '
        Me.cboSearchBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSearchBy.AutoCompleteCustomSource.AddRange(New String() {"Client Code", "Client Name", "Client ID"})
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Client Code", "Client Name", "Client ID"})
        Me.cboSearchBy.Location = New System.Drawing.Point(450, 56)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(120, 22)
        Me.cboSearchBy.TabIndex = 6
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(570, 40)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(230, 16)
        Me.lblTitleKeyword.TabIndex = 437
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'cboClient
        '
        Me.cboClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(250, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(300, 22)
        Me.cboClient.TabIndex = 2
        '
        'lblTitleClient
        '
        Me.lblTitleClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(250, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleClient.TabIndex = 430
        Me.lblTitleClient.Text = "Client"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(250, 22)
        Me.cboSite.TabIndex = 1
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleSite.TabIndex = 429
        Me.lblTitleSite.Text = "Site"
        '
        'lbltTitleTimeBandType
        '
        Me.lbltTitleTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandType.Location = New System.Drawing.Point(250, 40)
        Me.lbltTitleTimeBandType.Name = "lbltTitleTimeBandType"
        Me.lbltTitleTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandType.TabIndex = 427
        Me.lbltTitleTimeBandType.Text = "Time Band Type"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(250, 22)
        Me.cboObretroPrefix.TabIndex = 4
        '
        'cboISOCountry
        '
        Me.cboISOCountry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(550, 16)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(250, 22)
        Me.cboISOCountry.TabIndex = 3
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(250, 56)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 5
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleObretroPrefix.TabIndex = 426
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(550, 0)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleISOCountry.TabIndex = 425
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(617, 353)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 10
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(450, 40)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleSearchField.TabIndex = 438
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(95, 353)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 353)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 23
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(712, 353)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectClientCountryRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 379)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(801, 22)
        Me.StatusStrip1.TabIndex = 424
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'dgClientCountryRate
        '
        Me.dgClientCountryRate.AllowUserToAddRows = False
        Me.dgClientCountryRate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientCountryRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgClientCountryRate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgClientCountryRate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Site, Me.Client, Me.ISOCountryName, Me.ObretroPrefixName, Me.TimeBandTypeName, Me.CapAmount, Me.ConnectionFee, Me.Rate, Me.Unit})
        Me.dgClientCountryRate.Location = New System.Drawing.Point(0, 80)
        Me.dgClientCountryRate.Name = "dgClientCountryRate"
        Me.dgClientCountryRate.Size = New System.Drawing.Size(802, 270)
        Me.dgClientCountryRate.TabIndex = 9
        '
        'Site
        '
        Me.Site.DataPropertyName = "SiteName"
        Me.Site.HeaderText = "Site"
        Me.Site.Name = "Site"
        Me.Site.Width = 110
        '
        'Client
        '
        Me.Client.DataPropertyName = "CompanyName"
        Me.Client.HeaderText = "Client"
        Me.Client.Name = "Client"
        Me.Client.Width = 180
        '
        'ISOCountryName
        '
        Me.ISOCountryName.DataPropertyName = "ISOCountryName"
        Me.ISOCountryName.HeaderText = "ISO Country"
        Me.ISOCountryName.Name = "ISOCountryName"
        Me.ISOCountryName.Width = 70
        '
        'ObretroPrefixName
        '
        Me.ObretroPrefixName.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixName.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixName.Name = "ObretroPrefixName"
        Me.ObretroPrefixName.Width = 70
        '
        'TimeBandTypeName
        '
        Me.TimeBandTypeName.DataPropertyName = "TimeBandTypeName"
        Me.TimeBandTypeName.HeaderText = "Time Band Type"
        Me.TimeBandTypeName.Name = "TimeBandTypeName"
        Me.TimeBandTypeName.Width = 75
        '
        'CapAmount
        '
        Me.CapAmount.DataPropertyName = "CapAmount"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.CapAmount.DefaultCellStyle = DataGridViewCellStyle1
        Me.CapAmount.HeaderText = "Cap Amount"
        Me.CapAmount.Name = "CapAmount"
        Me.CapAmount.Width = 55
        '
        'ConnectionFee
        '
        Me.ConnectionFee.DataPropertyName = "ConnectionFee"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ConnectionFee.DefaultCellStyle = DataGridViewCellStyle2
        Me.ConnectionFee.HeaderText = "Connection Fee"
        Me.ConnectionFee.Name = "ConnectionFee"
        Me.ConnectionFee.Width = 65
        '
        'Rate
        '
        Me.Rate.DataPropertyName = "Rate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Rate.DefaultCellStyle = DataGridViewCellStyle3
        Me.Rate.HeaderText = "Rate"
        Me.Rate.Name = "Rate"
        Me.Rate.Width = 45
        '
        'Unit
        '
        Me.Unit.DataPropertyName = "Unit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle4
        Me.Unit.HeaderText = "Unit (Seconds)"
        Me.Unit.Name = "Unit"
        Me.Unit.Width = 60
        '
        'frmSelectClientCountryRate
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(801, 401)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.lbltTitleTimeBandType)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.cboISOCountry)
        Me.Controls.Add(Me.cboTimeBandType)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.lblTitleISOCountry)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgClientCountryRate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectClientCountryRate"
        Me.Text = "O.T.I.I.S. CBS - Select Client Country Rate -"
        CType(Me.bsClientCountryRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgClientCountryRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectClientCountryRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsClientCountryRate As System.Windows.Forms.BindingSource
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dgClientCountryRate As System.Windows.Forms.DataGridView
    Friend WithEvents Site As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISOCountryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeBandTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConnectionFee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
