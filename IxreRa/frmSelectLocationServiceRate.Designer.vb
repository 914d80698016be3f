<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectLocationServiceRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectLocationServiceRate))
        Me.tssSelectLocationServiceRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTitleNationalService = New System.Windows.Forms.Label
        Me.cboLocationService = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgLocationServiceRate = New System.Windows.Forms.DataGridView
        Me.LocationServiceName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeBandTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConnectionFee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsLocationServiceRate = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgLocationServiceRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLocationServiceRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tssSelectLocationServiceRate
        '
        Me.tssSelectLocationServiceRate.Name = "tssSelectLocationServiceRate"
        Me.tssSelectLocationServiceRate.Size = New System.Drawing.Size(148, 17)
        Me.tssSelectLocationServiceRate.Text = "tssSelectLocationServiceRate"
        '
        'lblTitleNationalService
        '
        Me.lblTitleNationalService.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalService.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalService.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleNationalService.Name = "lblTitleNationalService"
        Me.lblTitleNationalService.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleNationalService.TabIndex = 298
        Me.lblTitleNationalService.Text = "Location Service"
        '
        'cboLocationService
        '
        Me.cboLocationService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocationService.FormattingEnabled = True
        Me.cboLocationService.Location = New System.Drawing.Point(0, 16)
        Me.cboLocationService.Name = "cboLocationService"
        Me.cboLocationService.Size = New System.Drawing.Size(250, 22)
        Me.cboLocationService.TabIndex = 1
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(450, 16)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(450, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 296
        Me.Label4.Text = "Time Band Type"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(250, 16)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(250, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.TabIndex = 294
        Me.Label3.Text = "Obretro Prefix"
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
        Me.btnClose.Location = New System.Drawing.Point(564, 425)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectLocationServiceRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 451)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(652, 22)
        Me.StatusStrip1.TabIndex = 287
        Me.StatusStrip1.Text = "StatusStrip1"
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
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(468, 425)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 5
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgLocationServiceRate
        '
        Me.dgLocationServiceRate.AllowUserToAddRows = False
        Me.dgLocationServiceRate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLocationServiceRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgLocationServiceRate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLocationServiceRate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationServiceName, Me.ObretroPrefixname, Me.TimeBandTypeName, Me.CapAmount, Me.ConnectionFee, Me.Rate, Me.Unit})
        Me.dgLocationServiceRate.Location = New System.Drawing.Point(0, 40)
        Me.dgLocationServiceRate.Name = "dgLocationServiceRate"
        Me.dgLocationServiceRate.Size = New System.Drawing.Size(652, 379)
        Me.dgLocationServiceRate.TabIndex = 4
        '
        'LocationServiceName
        '
        Me.LocationServiceName.DataPropertyName = "LocationServiceName"
        Me.LocationServiceName.HeaderText = "Location Service"
        Me.LocationServiceName.Name = "LocationServiceName"
        Me.LocationServiceName.Width = 180
        '
        'ObretroPrefixname
        '
        Me.ObretroPrefixname.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixname.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixname.Name = "ObretroPrefixname"
        Me.ObretroPrefixname.Width = 70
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
        Me.CapAmount.Width = 65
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
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle4
        Me.Unit.HeaderText = "Unit (Seconds)"
        Me.Unit.Name = "Unit"
        Me.Unit.Width = 60
        '
        'frmSelectLocationServiceRate
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.lblTitleNationalService)
        Me.Controls.Add(Me.cboLocationService)
        Me.Controls.Add(Me.cboTimeBandType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgLocationServiceRate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectLocationServiceRate"
        Me.Text = "O.T.I.I.S. CBS - Select Location Service Rate -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgLocationServiceRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLocationServiceRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectLocationServiceRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTitleNationalService As System.Windows.Forms.Label
    Friend WithEvents cboLocationService As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgLocationServiceRate As System.Windows.Forms.DataGridView
    Friend WithEvents bsLocationServiceRate As System.Windows.Forms.BindingSource
    Friend WithEvents LocationServiceName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeBandTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConnectionFee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
