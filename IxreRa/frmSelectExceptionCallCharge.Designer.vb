<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectExceptionCallCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectExceptionCallCharge))
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.dgParseCallData = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectExceptionCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleSearch = New System.Windows.Forms.Label
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtKeyword = New System.Windows.Forms.TextBox
        Me.cboSearchBy = New System.Windows.Forms.ComboBox
        Me.lblTitleSearchField = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboResult = New System.Windows.Forms.ComboBox
        Me.bsExceptionCallCharge = New System.Windows.Forms.BindingSource(Me.components)
        Me.pkid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Extension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OriginalExtension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TimeOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObretroPrefixName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BillingTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Destination = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumberDialed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CalculateResultName = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgParseCallData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsExceptionCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(200, 21)
        Me.lblLocation.TabIndex = 391
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleLocation.TabIndex = 389
        Me.lblTitleLocation.Text = "Location"
        '
        'dgParseCallData
        '
        Me.dgParseCallData.AllowUserToAddRows = False
        Me.dgParseCallData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgParseCallData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgParseCallData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgParseCallData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pkid, Me.Extension, Me.OriginalExtension, Me.DateOrigination, Me.TimeOrigination, Me.ObretroPrefixName, Me.BillingTypeName, Me.Destination, Me.NumberDialed, Me.Amount, Me.CalculateResultName})
        Me.dgParseCallData.Location = New System.Drawing.Point(0, 40)
        Me.dgParseCallData.Name = "dgParseCallData"
        Me.dgParseCallData.Size = New System.Drawing.Size(1003, 440)
        Me.dgParseCallData.TabIndex = 388
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectExceptionCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 516)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1003, 22)
        Me.StatusStrip1.TabIndex = 387
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectExceptionCallCharge
        '
        Me.tssSelectExceptionCallCharge.Name = "tssSelectExceptionCallCharge"
        Me.tssSelectExceptionCallCharge.Size = New System.Drawing.Size(90, 17)
        Me.tssSelectExceptionCallCharge.Text = "tssSelectLocation"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(915, 487)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 26)
        Me.btnClose.TabIndex = 386
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalculate.Location = New System.Drawing.Point(821, 487)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(88, 26)
        Me.btnCalculate.TabIndex = 385
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        Me.btnCalculate.Visible = False
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleObretroPrefix.TabIndex = 393
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTitleSearch
        '
        Me.lblTitleSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearch.Location = New System.Drawing.Point(750, 0)
        Me.lblTitleSearch.Name = "lblTitleSearch"
        Me.lblTitleSearch.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleSearch.TabIndex = 395
        Me.lblTitleSearch.Text = "Search"
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Items.AddRange(New Object() {"Name", "Country Code", "Prefix"})
        Me.cboObretroPrefix.Location = New System.Drawing.Point(200, 16)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(150, 21)
        Me.cboObretroPrefix.TabIndex = 396
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(920, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 399
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtKeyword
        '
        Me.txtKeyword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeyword.Location = New System.Drawing.Point(750, 16)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(170, 20)
        Me.txtKeyword.TabIndex = 398
        '
        'cboSearchBy
        '
        Me.cboSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchBy.FormattingEnabled = True
        Me.cboSearchBy.Items.AddRange(New Object() {"Extension", "Date", "Destination"})
        Me.cboSearchBy.Location = New System.Drawing.Point(600, 15)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Size = New System.Drawing.Size(150, 21)
        Me.cboSearchBy.TabIndex = 401
        '
        'lblTitleSearchField
        '
        Me.lblTitleSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSearchField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSearchField.Location = New System.Drawing.Point(600, 0)
        Me.lblTitleSearchField.Name = "lblTitleSearchField"
        Me.lblTitleSearchField.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleSearchField.TabIndex = 400
        Me.lblTitleSearchField.Text = "Search Field"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(350, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 16)
        Me.Label1.TabIndex = 402
        Me.Label1.Text = "Result Type"
        '
        'cboResult
        '
        Me.cboResult.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResult.FormattingEnabled = True
        Me.cboResult.Items.AddRange(New Object() {"Name", "Country Code", "Prefix"})
        Me.cboResult.Location = New System.Drawing.Point(350, 16)
        Me.cboResult.Name = "cboResult"
        Me.cboResult.Size = New System.Drawing.Size(250, 21)
        Me.cboResult.TabIndex = 403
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
        'Extension
        '
        Me.Extension.DataPropertyName = "Extension"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Extension.DefaultCellStyle = DataGridViewCellStyle2
        Me.Extension.HeaderText = "Extension"
        Me.Extension.Name = "Extension"
        Me.Extension.Width = 80
        '
        'OriginalExtension
        '
        Me.OriginalExtension.DataPropertyName = "OriginalExtension"
        Me.OriginalExtension.HeaderText = "Original Extension"
        Me.OriginalExtension.Name = "OriginalExtension"
        Me.OriginalExtension.Width = 80
        '
        'DateOrigination
        '
        Me.DateOrigination.DataPropertyName = "DateOrigination"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DateOrigination.DefaultCellStyle = DataGridViewCellStyle3
        Me.DateOrigination.HeaderText = "Date Of Call"
        Me.DateOrigination.Name = "DateOrigination"
        Me.DateOrigination.Width = 75
        '
        'TimeOrigination
        '
        Me.TimeOrigination.DataPropertyName = "TimeOrigination"
        Me.TimeOrigination.HeaderText = "Time of Call"
        Me.TimeOrigination.Name = "TimeOrigination"
        Me.TimeOrigination.Width = 75
        '
        'ObretroPrefixName
        '
        Me.ObretroPrefixName.DataPropertyName = "ObretroPrefixName"
        Me.ObretroPrefixName.HeaderText = "Obretro Prefix"
        Me.ObretroPrefixName.Name = "ObretroPrefixName"
        '
        'BillingTypeName
        '
        Me.BillingTypeName.DataPropertyName = "BillingTypeName"
        Me.BillingTypeName.HeaderText = "Billing Type"
        Me.BillingTypeName.Name = "BillingTypeName"
        Me.BillingTypeName.Width = 80
        '
        'Destination
        '
        Me.Destination.DataPropertyName = "Destination"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Destination.DefaultCellStyle = DataGridViewCellStyle4
        Me.Destination.HeaderText = "Destination"
        Me.Destination.Name = "Destination"
        Me.Destination.Width = 120
        '
        'NumberDialed
        '
        Me.NumberDialed.DataPropertyName = "NumberDialed"
        Me.NumberDialed.HeaderText = "Number Dialled"
        Me.NumberDialed.Name = "NumberDialed"
        Me.NumberDialed.Width = 130
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "CallAmount"
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'CalculateResultName
        '
        Me.CalculateResultName.DataPropertyName = "CalculateResultName"
        Me.CalculateResultName.HeaderText = "Calculate Result"
        Me.CalculateResultName.Name = "CalculateResultName"
        Me.CalculateResultName.Width = 150
        '
        'frmSelectExceptionCallCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 538)
        Me.Controls.Add(Me.cboResult)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboSearchBy)
        Me.Controls.Add(Me.lblTitleSearchField)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtKeyword)
        Me.Controls.Add(Me.cboObretroPrefix)
        Me.Controls.Add(Me.lblTitleSearch)
        Me.Controls.Add(Me.lblTitleObretroPrefix)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.dgParseCallData)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalculate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectExceptionCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Select Exception Call Charge -"
        CType(Me.dgParseCallData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsExceptionCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents dgParseCallData As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectExceptionCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitleSearch As System.Windows.Forms.Label
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtKeyword As System.Windows.Forms.TextBox
    Friend WithEvents cboSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSearchField As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboResult As System.Windows.Forms.ComboBox
    Friend WithEvents bsExceptionCallCharge As System.Windows.Forms.BindingSource
    Friend WithEvents pkid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalExtension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObretroPrefixName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Destination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDialed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalculateResultName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
