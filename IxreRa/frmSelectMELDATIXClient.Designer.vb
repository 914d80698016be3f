<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectMELDATIXClient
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectMELDATIXClient))
        Me.lblTitleClientType = New System.Windows.Forms.Label
        Me.lblTitleKeyword = New System.Windows.Forms.Label
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectMELDATIXClient = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.cboClientType = New System.Windows.Forms.ComboBox
        Me.dgMELDATIXClient = New System.Windows.Forms.DataGridView
        Me.ClientCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClientType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.bsMELDATIXClient = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgMELDATIXClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMELDATIXClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitleClientType
        '
        Me.lblTitleClientType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClientType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClientType.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleClientType.Name = "lblTitleClientType"
        Me.lblTitleClientType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleClientType.TabIndex = 147
        Me.lblTitleClientType.Text = "Client Type"
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(270, 0)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(280, 16)
        Me.lblTitleKeyword.TabIndex = 146
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(270, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(200, 20)
        Me.txtKeyword.TabIndex = 138
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(470, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 139
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSelect.Location = New System.Drawing.Point(369, 324)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 142
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectMELDATIXClient})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 350)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(551, 22)
        Me.StatusStrip1.TabIndex = 145
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectMELDATIXClient
        '
        Me.tssSelectMELDATIXClient.Name = "tssSelectMELDATIXClient"
        Me.tssSelectMELDATIXClient.Size = New System.Drawing.Size(105, 17)
        Me.tssSelectMELDATIXClient.Text = "tssSelectMELDATIXClient"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(463, 324)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 143
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'cboClientType
        '
        Me.cboClientType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientType.FormattingEnabled = True
        Me.cboClientType.Location = New System.Drawing.Point(0, 16)
        Me.cboClientType.Name = "cboClientType"
        Me.cboClientType.Size = New System.Drawing.Size(150, 22)
        Me.cboClientType.TabIndex = 137
        '
        'dgMELDATIXClient
        '
        Me.dgMELDATIXClient.AllowUserToAddRows = False
        Me.dgMELDATIXClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgMELDATIXClient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgMELDATIXClient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgMELDATIXClient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClientCode, Me.CompanyName, Me.ClientType})
        Me.dgMELDATIXClient.Location = New System.Drawing.Point(0, 40)
        Me.dgMELDATIXClient.Name = "dgMELDATIXClient"
        Me.dgMELDATIXClient.Size = New System.Drawing.Size(551, 282)
        Me.dgMELDATIXClient.TabIndex = 140
        '
        'ClientCode
        '
        Me.ClientCode.DataPropertyName = "ClientCode"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ClientCode.DefaultCellStyle = DataGridViewCellStyle1
        Me.ClientCode.HeaderText = "Client Code"
        Me.ClientCode.Name = "ClientCode"
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.HeaderText = "Country Name"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Width = 300
        '
        'ClientType
        '
        Me.ClientType.DataPropertyName = "ClientTypeName"
        Me.ClientType.HeaderText = "ClientType"
        Me.ClientType.Name = "ClientType"
        Me.ClientType.Width = 90
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Client Code", "Company Name"})
        Me.cboSearchBy.Location = New System.Drawing.Point(150, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(120, 22)
        Me.cboSearchBy.TabIndex = 148
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(150, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleSearchField.TabIndex = 149
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'frmSelectMELDATIXClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 372)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.dgMELDATIXClient)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboClientType)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.lblTitleClientType)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSelect)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectMELDATIXClient"
        Me.Text = "O.T.I.I.S. CBS - Select MELDATIX Client -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgMELDATIXClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMELDATIXClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleClientType As System.Windows.Forms.Label
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectMELDATIXClient As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboClientType As System.Windows.Forms.ComboBox
    Friend WithEvents dgMELDATIXClient As System.Windows.Forms.DataGridView
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents bsMELDATIXClient As System.Windows.Forms.BindingSource
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents ClientCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientType As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
