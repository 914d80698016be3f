<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectArea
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectArea))
        Me.tssSelectArea = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dgArea = New System.Windows.Forms.DataGridView()
        Me.BillingTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISOCountryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtKeyword = New System.Windows.Forms.TextBox()
        Me.cboSearchBy = New System.Windows.Forms.ComboBox()
        Me.lblTitleKeyword = New System.Windows.Forms.Label()
        Me.lblTitleSearchField = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.bsArea = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.cboBillingType = New System.Windows.Forms.ComboBox()
        Me.lblBillingType = New System.Windows.Forms.Label()
        Me.lblTitleISOCountry = New System.Windows.Forms.Label()
        Me.cboISOCountry = New System.Windows.Forms.ComboBox()
        CType(Me.dgArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tssSelectArea
        '
        Me.tssSelectArea.Name = "tssSelectArea"
        Me.tssSelectArea.Size = New System.Drawing.Size(73, 17)
        Me.tssSelectArea.Text = "tssSelectArea"
        '
        'dgArea
        '
        Me.dgArea.AllowUserToAddRows = False
        Me.dgArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgArea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgArea.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BillingTypeName, Me.ISOCountryName, Me.AreaName})
        Me.dgArea.Location = New System.Drawing.Point(0, 42)
        Me.dgArea.Name = "dgArea"
        Me.dgArea.Size = New System.Drawing.Size(570, 280)
        Me.dgArea.TabIndex = 129
        '
        'BillingTypeName
        '
        Me.BillingTypeName.DataPropertyName = "BillingTypeName"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BillingTypeName.DefaultCellStyle = DataGridViewCellStyle1
        Me.BillingTypeName.HeaderText = "Billing Type"
        Me.BillingTypeName.Name = "BillingTypeName"
        '
        'ISOCountryName
        '
        Me.ISOCountryName.DataPropertyName = "ISOCountryName"
        Me.ISOCountryName.HeaderText = "Country Name"
        Me.ISOCountryName.Name = "ISOCountryName"
        Me.ISOCountryName.Width = 150
        '
        'AreaName
        '
        Me.AreaName.DataPropertyName = "Name"
        Me.AreaName.HeaderText = "Area Name"
        Me.AreaName.Name = "AreaName"
        Me.AreaName.Width = 250
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(490, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 128
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(370, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(120, 20)
        Me.txtKeyword.TabIndex = 127
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Country Name ", "Area Name"})
        Me.cboSearchBy.Location = New System.Drawing.Point(270, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(100, 21)
        Me.cboSearchBy.TabIndex = 126
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(370, 0)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleKeyword.TabIndex = 135
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(270, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleSearchField.TabIndex = 136
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(96, 328)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 133
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(0, 328)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 130
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(482, 328)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 132
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectArea})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 355)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(570, 22)
        Me.StatusStrip1.TabIndex = 134
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(386, 328)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 131
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.FormattingEnabled = True
        Me.cboBillingType.Location = New System.Drawing.Point(0, 16)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(120, 21)
        Me.cboBillingType.TabIndex = 151
        '
        'lblBillingType
        '
        Me.lblBillingType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBillingType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillingType.Location = New System.Drawing.Point(0, 0)
        Me.lblBillingType.Name = "lblBillingType"
        Me.lblBillingType.Size = New System.Drawing.Size(120, 16)
        Me.lblBillingType.TabIndex = 152
        Me.lblBillingType.Text = "Billing Type"
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(120, 0)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleISOCountry.TabIndex = 267
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(120, 16)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(150, 21)
        Me.cboISOCountry.TabIndex = 266
        '
        'frmSelectArea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 377)
        Me.Controls.Add(Me.lblTitleISOCountry)
        Me.Controls.Add(Me.cboISOCountry)
        Me.Controls.Add(Me.cboBillingType)
        Me.Controls.Add(Me.lblBillingType)
        Me.Controls.Add(Me.dgArea)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectArea"
        Me.Text = "O.T.I.I.S. CBS - Select Area -"
        CType(Me.dgArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectArea As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgArea As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents bsArea As System.Windows.Forms.BindingSource
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents lblBillingType As System.Windows.Forms.Label
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents BillingTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISOCountryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
