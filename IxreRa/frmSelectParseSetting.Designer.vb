<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectParseSetting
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectParseSetting))
        Me.lblTitleCountry = New System.Windows.Forms.Label
        Me.cboCountry = New System.Windows.Forms.ComboBox
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.cboCity = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgRegionRate = New System.Windows.Forms.DataGridView
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectRegionRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.LocationDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCMLocationCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountCodePrefix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilterPartition = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtensionRangeMin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtensionRangeMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OriginalIPMask = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgRegionRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitleCountry
        '
        Me.lblTitleCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleCountry.Name = "lblTitleCountry"
        Me.lblTitleCountry.Size = New System.Drawing.Size(180, 16)
        Me.lblTitleCountry.TabIndex = 279
        Me.lblTitleCountry.Text = "Country"
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.FormattingEnabled = True
        Me.cboCountry.Location = New System.Drawing.Point(0, 16)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(180, 22)
        Me.cboCountry.TabIndex = 272
        '
        'cboLocation
        '
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(360, 16)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(250, 22)
        Me.cboLocation.TabIndex = 274
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(360, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleLocation.TabIndex = 281
        Me.lblTitleLocation.Text = "Location"
        '
        'btnAdd
        '
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdd.Location = New System.Drawing.Point(0, 500)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 276
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'cboCity
        '
        Me.cboCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCity.FormattingEnabled = True
        Me.cboCity.Location = New System.Drawing.Point(180, 16)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Size = New System.Drawing.Size(180, 22)
        Me.cboCity.TabIndex = 273
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(180, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 16)
        Me.Label1.TabIndex = 280
        Me.Label1.Text = "City"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(426, 500)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 277
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgRegionRate
        '
        Me.dgRegionRate.AllowUserToAddRows = False
        Me.dgRegionRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgRegionRate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRegionRate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationDesc, Me.CCMLocationCode, Me.AccountCodePrefix, Me.FilterPartition, Me.ExtensionRangeMin, Me.ExtensionRangeMax, Me.OriginalIPMask})
        Me.dgRegionRate.Location = New System.Drawing.Point(0, 40)
        Me.dgRegionRate.Name = "dgRegionRate"
        Me.dgRegionRate.Size = New System.Drawing.Size(610, 452)
        Me.dgRegionRate.TabIndex = 275
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(522, 500)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 278
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectRegionRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 526)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(611, 22)
        Me.StatusStrip1.TabIndex = 282
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectRegionRate
        '
        Me.tssSelectRegionRate.Name = "tssSelectRegionRate"
        Me.tssSelectRegionRate.Size = New System.Drawing.Size(106, 17)
        Me.tssSelectRegionRate.Text = "tssSelectRegionRate"
        '
        'LocationDesc
        '
        Me.LocationDesc.DataPropertyName = "LocationCode"
        Me.LocationDesc.HeaderText = "Location"
        Me.LocationDesc.Name = "LocationDesc"
        Me.LocationDesc.Width = 50
        '
        'CCMLocationCode
        '
        Me.CCMLocationCode.DataPropertyName = "CCMLocationCode"
        Me.CCMLocationCode.HeaderText = "CCM Location Code"
        Me.CCMLocationCode.Name = "CCMLocationCode"
        '
        'AccountCodePrefix
        '
        Me.AccountCodePrefix.DataPropertyName = "AccountCodePrefix"
        Me.AccountCodePrefix.HeaderText = "Account Code Prefix"
        Me.AccountCodePrefix.Name = "AccountCodePrefix"
        Me.AccountCodePrefix.Width = 90
        '
        'FilterPartition
        '
        Me.FilterPartition.DataPropertyName = "FilterPartition"
        Me.FilterPartition.HeaderText = "FilterPartition"
        Me.FilterPartition.Name = "FilterPartition"
        Me.FilterPartition.Width = 50
        '
        'ExtensionRangeMin
        '
        Me.ExtensionRangeMin.DataPropertyName = "ExtensionRangeMin"
        Me.ExtensionRangeMin.HeaderText = "Extension Range Min"
        Me.ExtensionRangeMin.Name = "ExtensionRangeMin"
        Me.ExtensionRangeMin.Width = 90
        '
        'ExtensionRangeMax
        '
        Me.ExtensionRangeMax.DataPropertyName = "ExtensionRangeMax"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "C2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.ExtensionRangeMax.DefaultCellStyle = DataGridViewCellStyle26
        Me.ExtensionRangeMax.HeaderText = "Extension Range Max"
        Me.ExtensionRangeMax.Name = "ExtensionRangeMax"
        Me.ExtensionRangeMax.Width = 70
        '
        'OriginalIPMask
        '
        Me.OriginalIPMask.HeaderText = "Original IP Mask"
        Me.OriginalIPMask.Name = "OriginalIPMask"
        Me.OriginalIPMask.Width = 85
        '
        'frmSelectParseSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 548)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblTitleCountry)
        Me.Controls.Add(Me.cboCountry)
        Me.Controls.Add(Me.cboLocation)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cboCity)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgRegionRate)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectParseSetting"
        Me.Text = "O.T.I.I.S. CBS - Select Parse Setting -"
        CType(Me.dgRegionRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitleCountry As System.Windows.Forms.Label
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboCity As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgRegionRate As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectRegionRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LocationDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCMLocationCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountCodePrefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterPartition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtensionRangeMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtensionRangeMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalIPMask As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
