<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCallData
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCallData))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectCallData = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgParseCallData = New System.Windows.Forms.DataGridView
        Me.pkid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocationCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PeriodCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Extension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumberDialed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOfCall = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeOfCall = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallDataTypeID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.isBillable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.btnClose = New System.Windows.Forms.Button
        Me.bsParseCallData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleKeyword = New System.Windows.Forms.Label
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.cboIsBillable = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgParseCallData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsParseCallData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectCallData})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 363)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(681, 22)
        Me.StatusStrip1.TabIndex = 387
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectCallData
        '
        Me.tssSelectCallData.Name = "tssSelectCallData"
        Me.tssSelectCallData.Size = New System.Drawing.Size(90, 17)
        Me.tssSelectCallData.Text = "tssSelectLocation"
        '
        'dgParseCallData
        '
        Me.dgParseCallData.AllowUserToAddRows = False
        Me.dgParseCallData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgParseCallData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgParseCallData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgParseCallData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pkid, Me.LocationCode, Me.PeriodCode, Me.Extension, Me.AccountCode, Me.NumberDialed, Me.DateOfCall, Me.TimeOfCall, Me.Duration, Me.CallDataTypeID, Me.isBillable})
        Me.dgParseCallData.Location = New System.Drawing.Point(-1, 39)
        Me.dgParseCallData.Name = "dgParseCallData"
        Me.dgParseCallData.Size = New System.Drawing.Size(683, 281)
        Me.dgParseCallData.TabIndex = 5
        '
        'pkid
        '
        Me.pkid.DataPropertyName = "pkid"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.NullValue = Nothing
        Me.pkid.DefaultCellStyle = DataGridViewCellStyle1
        Me.pkid.HeaderText = "ID"
        Me.pkid.Name = "pkid"
        Me.pkid.Visible = False
        Me.pkid.Width = 50
        '
        'LocationCode
        '
        Me.LocationCode.DataPropertyName = "LocationCode"
        Me.LocationCode.HeaderText = "Location Code"
        Me.LocationCode.Name = "LocationCode"
        Me.LocationCode.Visible = False
        '
        'PeriodCode
        '
        Me.PeriodCode.DataPropertyName = "Period Code"
        Me.PeriodCode.HeaderText = "Period Code"
        Me.PeriodCode.Name = "PeriodCode"
        Me.PeriodCode.Visible = False
        Me.PeriodCode.Width = 80
        '
        'Extension
        '
        Me.Extension.DataPropertyName = "Extension"
        Me.Extension.HeaderText = "OriginalExtension"
        Me.Extension.Name = "Extension"
        '
        'AccountCode
        '
        Me.AccountCode.DataPropertyName = "AccountCode"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.AccountCode.DefaultCellStyle = DataGridViewCellStyle2
        Me.AccountCode.HeaderText = "Extension"
        Me.AccountCode.Name = "AccountCode"
        '
        'NumberDialed
        '
        Me.NumberDialed.DataPropertyName = "NumberDialed"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.NumberDialed.DefaultCellStyle = DataGridViewCellStyle3
        Me.NumberDialed.HeaderText = "Number Dialed"
        Me.NumberDialed.Name = "NumberDialed"
        Me.NumberDialed.Width = 150
        '
        'DateOfCall
        '
        Me.DateOfCall.DataPropertyName = "DateTimeOrigination"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DateOfCall.DefaultCellStyle = DataGridViewCellStyle4
        Me.DateOfCall.HeaderText = "Date"
        Me.DateOfCall.Name = "DateOfCall"
        Me.DateOfCall.Width = 80
        '
        'TimeOfCall
        '
        Me.TimeOfCall.DataPropertyName = "DateTimeOrigination"
        DataGridViewCellStyle5.Format = "T"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.TimeOfCall.DefaultCellStyle = DataGridViewCellStyle5
        Me.TimeOfCall.HeaderText = "Time"
        Me.TimeOfCall.Name = "TimeOfCall"
        Me.TimeOfCall.Width = 80
        '
        'Duration
        '
        Me.Duration.DataPropertyName = "Duration"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Duration.DefaultCellStyle = DataGridViewCellStyle6
        Me.Duration.HeaderText = "Duration"
        Me.Duration.Name = "Duration"
        Me.Duration.Width = 50
        '
        'CallDataTypeID
        '
        Me.CallDataTypeID.DataPropertyName = "CallDataTypeName"
        Me.CallDataTypeID.HeaderText = "Call Data Type"
        Me.CallDataTypeID.Name = "CallDataTypeID"
        Me.CallDataTypeID.Visible = False
        Me.CallDataTypeID.Width = 50
        '
        'isBillable
        '
        Me.isBillable.DataPropertyName = "isBillable"
        Me.isBillable.HeaderText = "Billable"
        Me.isBillable.Name = "isBillable"
        Me.isBillable.Width = 50
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(594, 330)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCalculate.Location = New System.Drawing.Point(0, 330)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(88, 28)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(500, 330)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 28)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Location = New System.Drawing.Point(434, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(227, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(211, 20)
        Me.txtKeyword.TabIndex = 3
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"OriginalExtension", "Extension", "NumberDialed"})
        Me.cboSearchBy.Location = New System.Drawing.Point(99, 16)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(129, 22)
        Me.cboSearchBy.TabIndex = 2
        '
        'lblTitleKeyword
        '
        Me.lblTitleKeyword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleKeyword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleKeyword.Location = New System.Drawing.Point(229, 0)
        Me.lblTitleKeyword.Name = "lblTitleKeyword"
        Me.lblTitleKeyword.Size = New System.Drawing.Size(285, 16)
        Me.lblTitleKeyword.TabIndex = 393
        Me.lblTitleKeyword.Text = "Search Criteria"
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(100, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(129, 16)
        Me.lblTitleSearchField.TabIndex = 394
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'cboIsBillable
        '
        Me.cboIsBillable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIsBillable.FormattingEnabled = True
        Me.cboIsBillable.Items.AddRange(New Object() {"- Select All -", "Billable", "Not Billable"})
        Me.cboIsBillable.Location = New System.Drawing.Point(-1, 16)
        Me.cboIsBillable.Name = "cboIsBillable"
        Me.cboIsBillable.Size = New System.Drawing.Size(100, 22)
        Me.cboIsBillable.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 396
        Me.Label1.Text = "Billable"
        '
        'frmSelectCallData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 385)
        Me.Controls.Add(Me.cboIsBillable)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleKeyword)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgParseCallData)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalculate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectCallData"
        Me.Text = "O.T.I.I.S. CBS - Call Data -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgParseCallData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParseCallData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectCallData As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgParseCallData As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents bsParseCallData As System.Windows.Forms.BindingSource
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleKeyword As System.Windows.Forms.Label
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents cboIsBillable As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pkid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PeriodCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDialed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOfCall As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOfCall As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallDataTypeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents isBillable As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
