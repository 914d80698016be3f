<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectTimeBand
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectTimeBand))
        Me.tssSelectTimeBand = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.lblTitleTimeBandType = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.dgTimeBand = New System.Windows.Forms.DataGridView
        Me.bsTimeBand = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitleRegion = New System.Windows.Forms.Label
        Me.TimeBandTypeID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartDayOfWeekIndex = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndDayOfWeekIndex = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgTimeBand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTimeBand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tssSelectTimeBand
        '
        Me.tssSelectTimeBand.Name = "tssSelectTimeBand"
        Me.tssSelectTimeBand.Size = New System.Drawing.Size(96, 17)
        Me.tssSelectTimeBand.Text = "tssSelectTimeBand"
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Items.AddRange(New Object() {"--Select All--"})
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 16)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(160, 21)
        Me.cboTimeBandType.TabIndex = 4
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(360, 0)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(180, 16)
        Me.lblTitleObretroPrefix.TabIndex = 244
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Items.AddRange(New Object() {"IP PHONE"})
        Me.cboObretroPrefix.Location = New System.Drawing.Point(360, 16)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(180, 21)
        Me.cboObretroPrefix.TabIndex = 5
        '
        'lblTitleTimeBandType
        '
        Me.lblTitleTimeBandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTimeBandType.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleTimeBandType.Name = "lblTitleTimeBandType"
        Me.lblTitleTimeBandType.Size = New System.Drawing.Size(160, 16)
        Me.lblTitleTimeBandType.TabIndex = 245
        Me.lblTitleTimeBandType.Text = "Time Band Type"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(429, 425)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(94, 425)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 10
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
        Me.btnAdd.TabIndex = 9
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(522, 425)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectTimeBand})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 451)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(610, 22)
        Me.StatusStrip1.TabIndex = 239
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'dgTimeBand
        '
        Me.dgTimeBand.AllowUserToAddRows = False
        Me.dgTimeBand.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTimeBand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgTimeBand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTimeBand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TimeBandTypeID, Me.ObretroPrefix, Me.StartDayOfWeekIndex, Me.StartTime, Me.EndDayOfWeekIndex, Me.EndTime})
        Me.dgTimeBand.Location = New System.Drawing.Point(0, 40)
        Me.dgTimeBand.Name = "dgTimeBand"
        Me.dgTimeBand.Size = New System.Drawing.Size(609, 377)
        Me.dgTimeBand.TabIndex = 6
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(200, 21)
        Me.lblLocation.TabIndex = 412
        '
        'lblTitleRegion
        '
        Me.lblTitleRegion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRegion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRegion.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleRegion.Name = "lblTitleRegion"
        Me.lblTitleRegion.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleRegion.TabIndex = 411
        Me.lblTitleRegion.Text = "Location"
        '
        'TimeBandTypeID
        '
        Me.TimeBandTypeID.DataPropertyName = "TimeBandTypeName"
        Me.TimeBandTypeID.HeaderText = "Time Band Type"
        Me.TimeBandTypeID.Name = "TimeBandTypeID"
        Me.TimeBandTypeID.Width = 110
        '
        'ObretroPrefix
        '
        Me.ObretroPrefix.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefix.HeaderText = "Obretro Prefix"
        Me.ObretroPrefix.Name = "ObretroPrefix"
        '
        'StartDayOfWeekIndex
        '
        Me.StartDayOfWeekIndex.DataPropertyName = "StartDayOFWeek"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.StartDayOfWeekIndex.DefaultCellStyle = DataGridViewCellStyle1
        Me.StartDayOfWeekIndex.HeaderText = "Start Day"
        Me.StartDayOfWeekIndex.Name = "StartDayOfWeekIndex"
        Me.StartDayOfWeekIndex.Width = 80
        '
        'StartTime
        '
        Me.StartTime.DataPropertyName = "StartTime"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = Nothing
        Me.StartTime.DefaultCellStyle = DataGridViewCellStyle2
        Me.StartTime.HeaderText = "Start Time (24 Hours)"
        Me.StartTime.Name = "StartTime"
        Me.StartTime.Width = 85
        '
        'EndDayOfWeekIndex
        '
        Me.EndDayOfWeekIndex.DataPropertyName = "EndDayOfWeek"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.EndDayOfWeekIndex.DefaultCellStyle = DataGridViewCellStyle3
        Me.EndDayOfWeekIndex.HeaderText = "End Day"
        Me.EndDayOfWeekIndex.Name = "EndDayOfWeekIndex"
        Me.EndDayOfWeekIndex.Width = 80
        '
        'EndTime
        '
        Me.EndTime.DataPropertyName = "EndTime"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.EndTime.DefaultCellStyle = DataGridViewCellStyle4
        Me.EndTime.HeaderText = "End Time (24 Hours)"
        Me.EndTime.Name = "EndTime"
        Me.EndTime.Width = 85
        '
        'frmSelectTimeBand
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(610, 473)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleRegion)
        Me.Controls.Add(Me.cboTimeBandType)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.lblTitleTimeBandType)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgTimeBand)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectTimeBand"
        Me.Text = "O.T.I.I.S. CBS - Select Time Band -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgTimeBand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTimeBand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectTimeBand As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents bsTimeBand As System.Windows.Forms.BindingSource
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dgTimeBand As System.Windows.Forms.DataGridView
    Friend WithEvents TimeBandTypeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDayOfWeekIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndDayOfWeekIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleRegion As System.Windows.Forms.Label
End Class
