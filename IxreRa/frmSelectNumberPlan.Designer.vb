<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectNumberPlan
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectNumberPlan))
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.cmsAddPrefixType = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiRegionPrefix = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAreaPrefix = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiNationalPrefix = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiNationalServicePrefix = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLocationServicePrefix = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboPrefixType = New System.Windows.Forms.ComboBox()
        Me.lblTitlePrefixType = New System.Windows.Forms.Label()
        Me.cboBillingType = New System.Windows.Forms.ComboBox()
        Me.lblTitleBillingType = New System.Windows.Forms.Label()
        Me.cboSearchBy = New System.Windows.Forms.ComboBox()
        Me.lblTitleSearchField = New System.Windows.Forms.Label()
        Me.dgNumberPlan = New System.Windows.Forms.DataGridView()
        Me.txtKeyword = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblTitleKeyword = New System.Windows.Forms.Label()
        Me.tssSelectNumberPlan = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.bsNumberPlan = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.RegionAreaPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NationalPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NationalServicePrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationServicePrefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Destination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrefixTypes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmsAddPrefixType.SuspendLayout()
        CType(Me.dgNumberPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNumberPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.ContextMenuStrip = Me.cmsAddPrefixType
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAdd.Location = New System.Drawing.Point(0, 678)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 181
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'cmsAddPrefixType
        '
        Me.cmsAddPrefixType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiRegionPrefix, Me.tsmiAreaPrefix, Me.tsmiNationalPrefix, Me.tsmiNationalServicePrefix, Me.tsmiLocationServicePrefix})
        Me.cmsAddPrefixType.Name = "cmsAddPrefixType"
        Me.cmsAddPrefixType.Size = New System.Drawing.Size(184, 114)
        '
        'tsmiRegionPrefix
        '
        Me.tsmiRegionPrefix.Name = "tsmiRegionPrefix"
        Me.tsmiRegionPrefix.Size = New System.Drawing.Size(183, 22)
        Me.tsmiRegionPrefix.Text = "Region Prefix"
        '
        'tsmiAreaPrefix
        '
        Me.tsmiAreaPrefix.Name = "tsmiAreaPrefix"
        Me.tsmiAreaPrefix.Size = New System.Drawing.Size(183, 22)
        Me.tsmiAreaPrefix.Text = "Area Prefix"
        '
        'tsmiNationalPrefix
        '
        Me.tsmiNationalPrefix.Name = "tsmiNationalPrefix"
        Me.tsmiNationalPrefix.Size = New System.Drawing.Size(183, 22)
        Me.tsmiNationalPrefix.Text = "National Prefix"
        '
        'tsmiNationalServicePrefix
        '
        Me.tsmiNationalServicePrefix.Name = "tsmiNationalServicePrefix"
        Me.tsmiNationalServicePrefix.Size = New System.Drawing.Size(183, 22)
        Me.tsmiNationalServicePrefix.Text = "National Service Prefix"
        '
        'tsmiLocationServicePrefix
        '
        Me.tsmiLocationServicePrefix.Name = "tsmiLocationServicePrefix"
        Me.tsmiLocationServicePrefix.Size = New System.Drawing.Size(183, 22)
        Me.tsmiLocationServicePrefix.Text = "Location Service Prefix"
        '
        'cboPrefixType
        '
        Me.cboPrefixType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrefixType.FormattingEnabled = True
        Me.cboPrefixType.Location = New System.Drawing.Point(150, 16)
        Me.cboPrefixType.Name = "cboPrefixType"
        Me.cboPrefixType.Size = New System.Drawing.Size(150, 22)
        Me.cboPrefixType.TabIndex = 179
        '
        'lblTitlePrefixType
        '
        Me.lblTitlePrefixType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePrefixType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePrefixType.Location = New System.Drawing.Point(150, 0)
        Me.lblTitlePrefixType.Name = "lblTitlePrefixType"
        Me.lblTitlePrefixType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitlePrefixType.TabIndex = 180
        Me.lblTitlePrefixType.Text = "Prefix Types"
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(0, 16)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(150, 22)
        Me.cboBillingType.TabIndex = 177
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleBillingType.TabIndex = 178
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Prefix", "Destination"})
        Me.cboSearchBy.Location = New System.Drawing.Point(300, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(150, 22)
        Me.cboSearchBy.TabIndex = 175
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(300, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleSearchField.TabIndex = 176
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'dgNumberPlan
        '
        Me.dgNumberPlan.AllowUserToAddRows = False
        Me.dgNumberPlan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgNumberPlan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgNumberPlan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNumberPlan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RegionAreaPrefix, Me.NationalPrefix, Me.NationalServicePrefix, Me.LocationServicePrefix, Me.Destination, Me.BillingTypeName, Me.PrefixTypes})
        Me.dgNumberPlan.Location = New System.Drawing.Point(0, 40)
        Me.dgNumberPlan.Name = "dgNumberPlan"
        Me.dgNumberPlan.Size = New System.Drawing.Size(702, 632)
        Me.dgNumberPlan.TabIndex = 169
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(450, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(171, 20)
        Me.txtKeyword.TabIndex = 167
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(621, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 168
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(450, 0)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleKeyword.TabIndex = 173
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'tssSelectNumberPlan
        '
        Me.tssSelectNumberPlan.Name = "tssSelectNumberPlan"
        Me.tssSelectNumberPlan.Size = New System.Drawing.Size(107, 17)
        Me.tssSelectNumberPlan.Text = "tssSelectNumberPlan"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(614, 678)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 171
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.Location = New System.Drawing.Point(520, 678)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 170
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectNumberPlan})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 705)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(702, 22)
        Me.StatusStrip1.TabIndex = 172
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'RegionAreaPrefix
        '
        Me.RegionAreaPrefix.DataPropertyName = "RegionAreaPrefix"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.RegionAreaPrefix.DefaultCellStyle = DataGridViewCellStyle8
        Me.RegionAreaPrefix.HeaderText = "Country Prefix"
        Me.RegionAreaPrefix.Name = "RegionAreaPrefix"
        Me.RegionAreaPrefix.Width = 70
        '
        'NationalPrefix
        '
        Me.NationalPrefix.DataPropertyName = "NationalPrefix"
        Me.NationalPrefix.HeaderText = "National Prefix"
        Me.NationalPrefix.Name = "NationalPrefix"
        Me.NationalPrefix.Width = 70
        '
        'NationalServicePrefix
        '
        Me.NationalServicePrefix.DataPropertyName = "NationalServicePrefix"
        Me.NationalServicePrefix.HeaderText = "National Service Prefix"
        Me.NationalServicePrefix.Name = "NationalServicePrefix"
        Me.NationalServicePrefix.Width = 70
        '
        'LocationServicePrefix
        '
        Me.LocationServicePrefix.DataPropertyName = "LocationServicePrefix"
        Me.LocationServicePrefix.HeaderText = "Location Service Prefix"
        Me.LocationServicePrefix.Name = "LocationServicePrefix"
        Me.LocationServicePrefix.Width = 70
        '
        'Destination
        '
        Me.Destination.DataPropertyName = "Destination"
        Me.Destination.HeaderText = "Destination"
        Me.Destination.Name = "Destination"
        Me.Destination.Width = 150
        '
        'BillingTypeName
        '
        Me.BillingTypeName.DataPropertyName = "BillingTypeName"
        Me.BillingTypeName.HeaderText = "Billing Type"
        Me.BillingTypeName.Name = "BillingTypeName"
        '
        'PrefixTypes
        '
        Me.PrefixTypes.DataPropertyName = "PrefixType"
        Me.PrefixTypes.HeaderText = "Prefix Types"
        Me.PrefixTypes.Name = "PrefixTypes"
        '
        'frmSelectNumberPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 727)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cboPrefixType)
        Me.Controls.Add(Me.lblTitlePrefixType)
        Me.Controls.Add(Me.cboBillingType)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.dgNumberPlan)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectNumberPlan"
        Me.Text = "O.T.I.I.S. CBS - Number Plan -"
        Me.cmsAddPrefixType.ResumeLayout(False)
        CType(Me.dgNumberPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNumberPlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboPrefixType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitlePrefixType As System.Windows.Forms.Label
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents dgNumberPlan As System.Windows.Forms.DataGridView
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents tssSelectNumberPlan As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsNumberPlan As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents cmsAddPrefixType As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiRegionPrefix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAreaPrefix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiNationalPrefix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiNationalServicePrefix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiLocationServicePrefix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegionAreaPrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NationalPrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NationalServicePrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationServicePrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Destination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefixTypes As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
