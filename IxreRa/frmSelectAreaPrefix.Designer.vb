<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAreaPrefix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectAreaPrefix))
        Me.tssSelectAreaPrefix = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgAreaPrefix = New System.Windows.Forms.DataGridView
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleKeyword = New System.Windows.Forms.Label
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnSelect = New System.Windows.Forms.Button
        Me.bsAreaPrefix = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegionPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ISOCountryName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaName = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgAreaPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsAreaPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tssSelectAreaPrefix
        '
        Me.tssSelectAreaPrefix.Name = "tssSelectAreaPrefix"
        Me.tssSelectAreaPrefix.Size = New System.Drawing.Size(101, 17)
        Me.tssSelectAreaPrefix.Text = "tssSelectAreaPrefix"
        '
        'dgAreaPrefix
        '
        Me.dgAreaPrefix.AllowUserToAddRows = False
        Me.dgAreaPrefix.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAreaPrefix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgAreaPrefix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAreaPrefix.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RegionPrefix, Me.AreaPrefix, Me.ISOCountryName, Me.AreaName})
        Me.dgAreaPrefix.Location = New System.Drawing.Point(0, 40)
        Me.dgAreaPrefix.Name = "dgAreaPrefix"
        Me.dgAreaPrefix.Size = New System.Drawing.Size(565, 280)
        Me.dgAreaPrefix.TabIndex = 5
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(485, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(150, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(334, 20)
        Me.txtKeyword.TabIndex = 3
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Country", "Area"})
        Me.cboSearchBy.Location = New System.Drawing.Point(0, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(150, 22)
        Me.cboSearchBy.TabIndex = 2
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(150, 0)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(415, 16)
        Me.lblTitleKeyword.TabIndex = 124
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleSearchField.TabIndex = 125
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(96, 328)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(0, 328)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(477, 328)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectAreaPrefix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 354)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(565, 22)
        Me.StatusStrip1.TabIndex = 123
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(381, 328)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'RegionPrefix
        '
        Me.RegionPrefix.DataPropertyName = "RegionPrefix"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.RegionPrefix.DefaultCellStyle = DataGridViewCellStyle1
        Me.RegionPrefix.HeaderText = "Region Prefix"
        Me.RegionPrefix.Name = "RegionPrefix"
        '
        'AreaPrefix
        '
        Me.AreaPrefix.DataPropertyName = "AreaPrefix"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaPrefix.DefaultCellStyle = DataGridViewCellStyle2
        Me.AreaPrefix.HeaderText = "Area Prefix"
        Me.AreaPrefix.Name = "AreaPrefix"
        '
        'ISOCountryName
        '
        Me.ISOCountryName.DataPropertyName = "ISOCountryName"
        Me.ISOCountryName.HeaderText = "CountryName"
        Me.ISOCountryName.Name = "ISOCountryName"
        Me.ISOCountryName.Width = 150
        '
        'AreaName
        '
        Me.AreaName.DataPropertyName = "AreaName"
        Me.AreaName.HeaderText = "Area "
        Me.AreaName.Name = "AreaName"
        Me.AreaName.Width = 150
        '
        'frmSelectAreaPrefix
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(565, 376)
        Me.Controls.Add(Me.dgAreaPrefix)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSelect)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectAreaPrefix"
        Me.Text = "O.T.I.I.S. CBS - Select Area Prefix -"
        CType(Me.dgAreaPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsAreaPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectAreaPrefix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgAreaPrefix As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents bsAreaPrefix As System.Windows.Forms.BindingSource
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents RegionPrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaPrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISOCountryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
