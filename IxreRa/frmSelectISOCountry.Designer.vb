<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectISOCountry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectISOCountry))
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.lblTitleSearch = New System.Windows.Forms.Label
        Me.dgISOCountry = New System.Windows.Forms.DataGridView
        Me.ISOCountryCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountryName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectISOCountry = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.bsISOCountry = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgISOCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsISOCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Country Code", "Country Name"})
        Me.cboSearchBy.Location = New System.Drawing.Point(0, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(150, 21)
        Me.cboSearchBy.TabIndex = 411
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleSearchField.TabIndex = 410
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(342, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 409
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(150, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(192, 20)
        Me.txtKeyword.TabIndex = 408
        '
        'lblTitleSearch
        '
        Me.lblTitleSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearch.Location = New System.Drawing.Point(150, 0)
        Me.lblTitleSearch.Name = "lblTitleSearch"
        Me.lblTitleSearch.Size = New System.Drawing.Size(272, 16)
        Me.lblTitleSearch.TabIndex = 407
        Me.lblTitleSearch.Text = "Search"
        '
        'dgISOCountry
        '
        Me.dgISOCountry.AllowUserToAddRows = False
        Me.dgISOCountry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgISOCountry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ISOCountryCode, Me.CountryName})
        Me.dgISOCountry.Location = New System.Drawing.Point(0, 40)
        Me.dgISOCountry.Name = "dgISOCountry"
        Me.dgISOCountry.Size = New System.Drawing.Size(422, 382)
        Me.dgISOCountry.TabIndex = 412
        '
        'ISOCountryCode
        '
        Me.ISOCountryCode.DataPropertyName = "ISOCountryCode"
        Me.ISOCountryCode.HeaderText = "Country Code"
        Me.ISOCountryCode.Name = "ISOCountryCode"
        '
        'CountryName
        '
        Me.CountryName.DataPropertyName = "CountryName"
        Me.CountryName.HeaderText = "Country Name"
        Me.CountryName.Name = "CountryName"
        Me.CountryName.Width = 250
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(335, 426)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 414
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(241, 426)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 413
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectISOCountry})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 453)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(423, 22)
        Me.StatusStrip1.TabIndex = 415
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectISOCountry
        '
        Me.tssSelectISOCountry.Name = "tssSelectISOCountry"
        Me.tssSelectISOCountry.Size = New System.Drawing.Size(107, 17)
        Me.tssSelectISOCountry.Text = "tssSelectISOCountry"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 428)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 416
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'frmSelectISOCountry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 475)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgISOCountry)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.lblTitleSearch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectISOCountry"
        Me.Text = "O.T.I.I.S. CBS - Select ISO Country -"
        CType(Me.dgISOCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsISOCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleSearch As System.Windows.Forms.Label
    Friend WithEvents dgISOCountry As System.Windows.Forms.DataGridView
    Friend WithEvents ISOCountryCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectISOCountry As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents bsISOCountry As System.Windows.Forms.BindingSource
End Class
