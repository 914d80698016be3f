<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCallCharge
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCallCharge))
        Me.dgCallCharge = New System.Windows.Forms.DataGridView()
        Me.SiteID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Extension = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Destination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tssSelectCallCharge = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.bsCallCharge = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTitleClient = New System.Windows.Forms.Label()
        Me.lblTitleExtension = New System.Windows.Forms.Label()
        Me.cboClient = New System.Windows.Forms.ComboBox()
        Me.cboExtension = New System.Windows.Forms.ComboBox()
        Me.lblTitleSite = New System.Windows.Forms.Label()
        Me.cboSite = New System.Windows.Forms.ComboBox()
        CType(Me.dgCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgCallCharge
        '
        Me.dgCallCharge.AllowUserToAddRows = False
        Me.dgCallCharge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgCallCharge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgCallCharge.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCallCharge.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SiteID, Me.ClientID, Me.CompanyName, Me.Extension, Me.DateOrigination, Me.TimeOrigination, Me.Destination, Me.Duration, Me.RateTypeName, Me.ChargeAmount})
        Me.dgCallCharge.Location = New System.Drawing.Point(0, 40)
        Me.dgCallCharge.Name = "dgCallCharge"
        Me.dgCallCharge.Size = New System.Drawing.Size(992, 512)
        Me.dgCallCharge.TabIndex = 322
        '
        'SiteID
        '
        Me.SiteID.DataPropertyName = "SiteID"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.NullValue = Nothing
        Me.SiteID.DefaultCellStyle = DataGridViewCellStyle1
        Me.SiteID.HeaderText = "Site"
        Me.SiteID.Name = "SiteID"
        Me.SiteID.Width = 50
        '
        'ClientID
        '
        Me.ClientID.DataPropertyName = "ClientID"
        Me.ClientID.HeaderText = "Client"
        Me.ClientID.Name = "ClientID"
        Me.ClientID.Width = 120
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.HeaderText = "CompanyName"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Width = 150
        '
        'Extension
        '
        Me.Extension.DataPropertyName = "Extension"
        Me.Extension.HeaderText = "Extension"
        Me.Extension.Name = "Extension"
        Me.Extension.Width = 70
        '
        'DateOrigination
        '
        Me.DateOrigination.DataPropertyName = "DateOrigination"
        Me.DateOrigination.HeaderText = "Date "
        Me.DateOrigination.Name = "DateOrigination"
        Me.DateOrigination.Width = 80
        '
        'TimeOrigination
        '
        Me.TimeOrigination.DataPropertyName = "TimeOrigination"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.TimeOrigination.DefaultCellStyle = DataGridViewCellStyle2
        Me.TimeOrigination.HeaderText = "Time"
        Me.TimeOrigination.Name = "TimeOrigination"
        Me.TimeOrigination.Width = 80
        '
        'Destination
        '
        Me.Destination.DataPropertyName = "Destination"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Destination.DefaultCellStyle = DataGridViewCellStyle3
        Me.Destination.HeaderText = "Destination"
        Me.Destination.Name = "Destination"
        Me.Destination.Width = 150
        '
        'Duration
        '
        Me.Duration.DataPropertyName = "Duration"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Duration.DefaultCellStyle = DataGridViewCellStyle4
        Me.Duration.HeaderText = "Duration"
        Me.Duration.Name = "Duration"
        Me.Duration.Width = 60
        '
        'RateTypeName
        '
        Me.RateTypeName.DataPropertyName = "RateTypeName"
        Me.RateTypeName.HeaderText = "Rate Level"
        Me.RateTypeName.Name = "RateTypeName"
        '
        'ChargeAmount
        '
        Me.ChargeAmount.DataPropertyName = "ChargeAmount"
        Me.ChargeAmount.HeaderText = "Amount"
        Me.ChargeAmount.Name = "ChargeAmount"
        Me.ChargeAmount.Width = 65
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 591)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(992, 22)
        Me.StatusStrip1.TabIndex = 321
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectCallCharge
        '
        Me.tssSelectCallCharge.Name = "tssSelectCallCharge"
        Me.tssSelectCallCharge.Size = New System.Drawing.Size(102, 17)
        Me.tssSelectCallCharge.Text = "tssSelectCallCharge"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(904, 558)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.TabIndex = 320
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(810, 558)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 28)
        Me.btnSelect.TabIndex = 319
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(180, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleClient.TabIndex = 323
        Me.lblTitleClient.Text = "Client"
        '
        'lblTitleExtension
        '
        Me.lblTitleExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtension.Location = New System.Drawing.Point(430, 0)
        Me.lblTitleExtension.Name = "lblTitleExtension"
        Me.lblTitleExtension.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleExtension.TabIndex = 324
        Me.lblTitleExtension.Text = "Extension"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(180, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(250, 22)
        Me.cboClient.TabIndex = 325
        '
        'cboExtension
        '
        Me.cboExtension.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(430, 16)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(120, 22)
        Me.cboExtension.TabIndex = 326
        '
        'lblTitleSite
        '
        Me.lblTitleSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(180, 16)
        Me.lblTitleSite.TabIndex = 328
        Me.lblTitleSite.Text = "Site"
        '
        'cboSite
        '
        Me.cboSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(180, 22)
        Me.cboSite.TabIndex = 327
        '
        'frmSelectCallCharge
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(992, 613)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.cboExtension)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblTitleExtension)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.dgCallCharge)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Select Call Charge -"
        CType(Me.dgCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgCallCharge As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsCallCharge As System.Windows.Forms.BindingSource
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtension As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents SiteID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Destination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeAmount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
