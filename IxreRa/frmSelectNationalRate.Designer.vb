<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectNationalRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectNationalRate))
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandType = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboNationalCallType = New System.Windows.Forms.ComboBox
        Me.lblTitleNationalCallType = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectNationalRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgNationalRate = New System.Windows.Forms.DataGridView
        Me.bsNationalRate = New System.Windows.Forms.BindingSource(Me.components)
        Me.NationalCallTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeBandTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConnectionFee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgNationalRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNationalRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(400, 16)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(210, 22)
        Me.cboTimeBandType.TabIndex = 3
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefix.TabIndex = 225
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lbltTitleTimeBandType
        '
        Me.lbltTitleTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandType.Location = New System.Drawing.Point(400, 0)
        Me.lbltTitleTimeBandType.Name = "lbltTitleTimeBandType"
        Me.lbltTitleTimeBandType.Size = New System.Drawing.Size(210, 16)
        Me.lbltTitleTimeBandType.TabIndex = 227
        Me.lbltTitleTimeBandType.Text = "Time Band Type"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(200, 16)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 2
        '
        'cboNationalCallType
        '
        Me.cboNationalCallType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNationalCallType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNationalCallType.FormattingEnabled = True
        Me.cboNationalCallType.Location = New System.Drawing.Point(0, 16)
        Me.cboNationalCallType.Name = "cboNationalCallType"
        Me.cboNationalCallType.Size = New System.Drawing.Size(200, 22)
        Me.cboNationalCallType.TabIndex = 1
        '
        'lblTitleNationalCallType
        '
        Me.lblTitleNationalCallType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleNationalCallType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalCallType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalCallType.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleNationalCallType.Name = "lblTitleNationalCallType"
        Me.lblTitleNationalCallType.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleNationalCallType.TabIndex = 223
        Me.lblTitleNationalCallType.Text = "National Call Type"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(428, 425)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 5
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(96, 425)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 425)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(523, 425)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectNationalRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 451)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(611, 22)
        Me.StatusStrip1.TabIndex = 216
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectNationalRate
        '
        Me.tssSelectNationalRate.Name = "tssSelectNationalRate"
        Me.tssSelectNationalRate.Size = New System.Drawing.Size(112, 17)
        Me.tssSelectNationalRate.Text = "tssSelectNationalRate"
        '
        'dgNationalRate
        '
        Me.dgNationalRate.AllowUserToAddRows = False
        Me.dgNationalRate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgNationalRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgNationalRate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNationalRate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NationalCallTypeName, Me.ObretroPrefixName, Me.TimeBandTypeName, Me.CapAmount, Me.ConnectionFee, Me.Rate, Me.Unit})
        Me.dgNationalRate.Location = New System.Drawing.Point(0, 40)
        Me.dgNationalRate.Name = "dgNationalRate"
        Me.dgNationalRate.Size = New System.Drawing.Size(612, 379)
        Me.dgNationalRate.TabIndex = 4
        '
        'NationalCallTypeName
        '
        Me.NationalCallTypeName.DataPropertyName = "NationalCallTypeName"
        Me.NationalCallTypeName.HeaderText = "National Call Type"
        Me.NationalCallTypeName.Name = "NationalCallTypeName"
        Me.NationalCallTypeName.Width = 120
        '
        'ObretroPrefixName
        '
        Me.ObretroPrefixName.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixName.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixName.Name = "ObretroPrefixName"
        Me.ObretroPrefixName.Width = 75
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
        Me.CapAmount.Width = 75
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
        Me.ConnectionFee.Width = 75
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
        Me.Rate.Width = 50
        '
        'Unit
        '
        Me.Unit.DataPropertyName = "Unit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle4
        Me.Unit.HeaderText = "Unit (Seconds)"
        Me.Unit.Name = "Unit"
        Me.Unit.Width = 65
        '
        'frmSelectNationalRate
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(611, 473)
        Me.Controls.Add(Me.cboTimeBandType)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.lbltTitleTimeBandType)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.cboNationalCallType)
        Me.Controls.Add(Me.lblTitleNationalCallType)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgNationalRate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectNationalRate"
        Me.Text = "O.T.I.I.S. CBS - Select National Rate -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgNationalRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNationalRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboNationalCallType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleNationalCallType As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectNationalRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsNationalRate As System.Windows.Forms.BindingSource
    Friend WithEvents dgNationalRate As System.Windows.Forms.DataGridView
    Friend WithEvents NationalCallTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeBandTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConnectionFee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
