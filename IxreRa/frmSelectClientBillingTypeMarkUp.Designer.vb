<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectClientBillingTypeMarkUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectClientBillingTypeMarkUp))
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.tssSelectClientBillingTypeMarkUp = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboBillingType = New System.Windows.Forms.ComboBox
        Me.lblTitleBillingType = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.bsSelectClientBillingTypeMarkUp = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnDelete = New System.Windows.Forms.Button
        Me.dgClientBillingTypeMarkUp = New System.Windows.Forms.DataGridView
        Me.Site = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Client = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BillingTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleKeyword = New System.Windows.Forms.Label
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        CType(Me.bsSelectClientBillingTypeMarkUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgClientBillingTypeMarkUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboClient
        '
        Me.cboClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Items.AddRange(New Object() {"--Select All--"})
        Me.cboClient.Location = New System.Drawing.Point(200, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(250, 22)
        Me.cboClient.TabIndex = 2
        '
        'lblTitleClient
        '
        Me.lblTitleClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleClient.TabIndex = 404
        Me.lblTitleClient.Text = "Client"
        '
        'tssSelectClientBillingTypeMarkUp
        '
        Me.tssSelectClientBillingTypeMarkUp.Name = "tssSelectClientBillingTypeMarkUp"
        Me.tssSelectClientBillingTypeMarkUp.Size = New System.Drawing.Size(163, 17)
        Me.tssSelectClientBillingTypeMarkUp.Text = "tssSelectClientBillingTypeMarkUp"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 401
        Me.Label1.Text = "Obretro Prefix"
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleSite.TabIndex = 399
        Me.lblTitleSite.Text = "Site"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(200, 22)
        Me.cboSite.TabIndex = 1
        '
        'cboBillingType
        '
        Me.cboBillingType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(450, 16)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(150, 22)
        Me.cboBillingType.TabIndex = 3
        '
        'lblTitleBillingType
        '
        Me.lblTitleBillingType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleBillingType.Location = New System.Drawing.Point(450, 0)
        Me.lblTitleBillingType.Name = "lblTitleBillingType"
        Me.lblTitleBillingType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleBillingType.TabIndex = 397
        Me.lblTitleBillingType.Text = "Billing Type"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 352)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(512, 352)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectClientBillingTypeMarkUp})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 379)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(600, 22)
        Me.StatusStrip1.TabIndex = 396
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(96, 352)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'dgClientBillingTypeMarkUp
        '
        Me.dgClientBillingTypeMarkUp.AllowUserToAddRows = False
        Me.dgClientBillingTypeMarkUp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientBillingTypeMarkUp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgClientBillingTypeMarkUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgClientBillingTypeMarkUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Site, Me.Client, Me.ObretroPrefixname, Me.BillingTypeName, Me.Rate})
        Me.dgClientBillingTypeMarkUp.Location = New System.Drawing.Point(0, 80)
        Me.dgClientBillingTypeMarkUp.Name = "dgClientBillingTypeMarkUp"
        Me.dgClientBillingTypeMarkUp.Size = New System.Drawing.Size(600, 270)
        Me.dgClientBillingTypeMarkUp.TabIndex = 8
        '
        'Site
        '
        Me.Site.DataPropertyName = "SiteName"
        Me.Site.HeaderText = "Site"
        Me.Site.Name = "Site"
        Me.Site.Width = 130
        '
        'Client
        '
        Me.Client.DataPropertyName = "CompanyName"
        Me.Client.HeaderText = "Client"
        Me.Client.Name = "Client"
        Me.Client.Width = 200
        '
        'ObretroPrefixname
        '
        Me.ObretroPrefixname.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixname.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixname.Name = "ObretroPrefixname"
        Me.ObretroPrefixname.Width = 70
        '
        'BillingTypeName
        '
        Me.BillingTypeName.DataPropertyName = "BillingTypeName"
        Me.BillingTypeName.HeaderText = "Billing Type"
        Me.BillingTypeName.Name = "BillingTypeName"
        Me.BillingTypeName.Width = 70
        '
        'Rate
        '
        Me.Rate.DataPropertyName = "Rate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Rate.DefaultCellStyle = DataGridViewCellStyle1
        Me.Rate.HeaderText = "Rate "
        Me.Rate.Name = "Rate"
        Me.Rate.Width = 60
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(418, 352)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 9
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Location = New System.Drawing.Point(520, 56)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(370, 56)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(150, 20)
        Me.txtKeyword.TabIndex = 6
        '
        'cboSearchBy
        '
        Me.cboSearchBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSearchBy.AutoCompleteCustomSource.AddRange(New String() {"Client Code", "Client Name", "Client ID"})
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Client Code", "Client Name", "Client ID"})
        Me.cboSearchBy.Location = New System.Drawing.Point(200, 56)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(170, 22)
        Me.cboSearchBy.TabIndex = 5
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(370, 40)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(230, 16)
        Me.lblTitleKeyword.TabIndex = 409
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(200, 40)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(170, 16)
        Me.lblTitleSearchField.TabIndex = 410
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'frmSelectClientBillingTypeMarkUp
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(600, 401)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.cboBillingType)
        Me.Controls.Add(Me.lblTitleBillingType)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.dgClientBillingTypeMarkUp)
        Me.Controls.Add(Me.btnSelect)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectClientBillingTypeMarkUp"
        Me.Text = "O.T.I.I.S. CBS - Select Client Billing Type Mark Up -"
        CType(Me.bsSelectClientBillingTypeMarkUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgClientBillingTypeMarkUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents tssSelectClientBillingTypeMarkUp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleBillingType As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents bsSelectClientBillingTypeMarkUp As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents dgClientBillingTypeMarkUp As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents Site As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
