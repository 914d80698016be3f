<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAreaRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectAreaRate))
        Me.dgAreaRate = New System.Windows.Forms.DataGridView
        Me.ISOCountryName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeBandTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConnectionFee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsAreaRate = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tssSelectAreaRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblTitleArea = New System.Windows.Forms.Label
        Me.cboArea = New System.Windows.Forms.ComboBox
        CType(Me.dgAreaRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAreaRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgAreaRate
        '
        Me.dgAreaRate.AllowUserToAddRows = False
        Me.dgAreaRate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAreaRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgAreaRate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAreaRate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ISOCountryName, Me.AreaName, Me.ObretroPrefixName, Me.TimeBandTypeName, Me.CapAmount, Me.ConnectionFee, Me.Rate, Me.Unit})
        Me.dgAreaRate.Location = New System.Drawing.Point(0, 40)
        Me.dgAreaRate.Name = "dgAreaRate"
        Me.dgAreaRate.Size = New System.Drawing.Size(751, 315)
        Me.dgAreaRate.TabIndex = 5
        '
        'ISOCountryName
        '
        Me.ISOCountryName.DataPropertyName = "ISOCountryName"
        Me.ISOCountryName.HeaderText = "ISO Country Name"
        Me.ISOCountryName.Name = "ISOCountryName"
        Me.ISOCountryName.Width = 150
        '
        'AreaName
        '
        Me.AreaName.DataPropertyName = "AreaName"
        Me.AreaName.HeaderText = "Area Name"
        Me.AreaName.Name = "AreaName"
        Me.AreaName.Width = 140
        '
        'ObretroPrefixName
        '
        Me.ObretroPrefixName.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixName.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixName.Name = "ObretroPrefixName"
        Me.ObretroPrefixName.Width = 65
        '
        'TimeBandTypeName
        '
        Me.TimeBandTypeName.DataPropertyName = "TimeBandTypeName"
        Me.TimeBandTypeName.HeaderText = "Time Band Type"
        Me.TimeBandTypeName.Name = "TimeBandTypeName"
        Me.TimeBandTypeName.Width = 85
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
        Me.ConnectionFee.Width = 70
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
        Me.Rate.Width = 55
        '
        'Unit
        '
        Me.Unit.DataPropertyName = "Unit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle4
        Me.Unit.HeaderText = "Unit (Seconds)"
        Me.Unit.Name = "Unit"
        Me.Unit.Width = 60
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(450, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 16)
        Me.Label3.TabIndex = 298
        Me.Label3.Text = "Obretro Prefix"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(600, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 16)
        Me.Label4.TabIndex = 299
        Me.Label4.Text = "Time Band Type"
        '
        'tssSelectAreaRate
        '
        Me.tssSelectAreaRate.Name = "tssSelectAreaRate"
        Me.tssSelectAreaRate.Size = New System.Drawing.Size(96, 17)
        Me.tssSelectAreaRate.Text = "tssSelectAreaRate"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(450, 15)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(150, 22)
        Me.cboObretroPrefix.TabIndex = 3
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(567, 361)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 6
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(96, 361)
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
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 361)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(663, 361)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(600, 15)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(150, 22)
        Me.cboTimeBandType.TabIndex = 4
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(225, 16)
        Me.lblTitleISOCountry.TabIndex = 301
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 15)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(225, 22)
        Me.cboISOCountry.TabIndex = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectAreaRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 388)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(751, 22)
        Me.StatusStrip1.TabIndex = 294
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblTitleArea
        '
        Me.lblTitleArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleArea.Location = New System.Drawing.Point(225, 0)
        Me.lblTitleArea.Name = "lblTitleArea"
        Me.lblTitleArea.Size = New System.Drawing.Size(225, 16)
        Me.lblTitleArea.TabIndex = 303
        Me.lblTitleArea.Text = "Area"
        '
        'cboArea
        '
        Me.cboArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboArea.FormattingEnabled = True
        Me.cboArea.Location = New System.Drawing.Point(225, 15)
        Me.cboArea.Name = "cboArea"
        Me.cboArea.Size = New System.Drawing.Size(225, 22)
        Me.cboArea.TabIndex = 2
        '
        'frmSelectAreaRate
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(751, 410)
        Me.Controls.Add(Me.lblTitleArea)
        Me.Controls.Add(Me.cboArea)
        Me.Controls.Add(Me.dgAreaRate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.cboTimeBandType)
        Me.Controls.Add(Me.lblTitleISOCountry)
        Me.Controls.Add(Me.cboISOCountry)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectAreaRate"
        Me.Text = "O.T.I.I.S. CBS - Select Area Rate -"
        CType(Me.dgAreaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAreaRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgAreaRate As System.Windows.Forms.DataGridView
    Friend WithEvents bsAreaRate As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tssSelectAreaRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblTitleArea As System.Windows.Forms.Label
    Friend WithEvents cboArea As System.Windows.Forms.ComboBox
    Friend WithEvents ISOCountryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeBandTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConnectionFee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
