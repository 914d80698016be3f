<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectExtensionCallCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectExtensionCallCharge))
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboExtension = New System.Windows.Forms.ComboBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleExtension = New System.Windows.Forms.Label
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.dgExtensionCallCharge = New System.Windows.Forms.DataGridView
        Me.ClientID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Extension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChargeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tssSelectExtensionCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.bsExtensionCallCharge = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgExtensionCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsExtensionCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(180, 16)
        Me.lblTitleSite.TabIndex = 343
        Me.lblTitleSite.Text = "Site"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(180, 22)
        Me.cboSite.TabIndex = 342
        '
        'cboExtension
        '
        Me.cboExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExtension.FormattingEnabled = True
        Me.cboExtension.Location = New System.Drawing.Point(430, 16)
        Me.cboExtension.Name = "cboExtension"
        Me.cboExtension.Size = New System.Drawing.Size(120, 22)
        Me.cboExtension.TabIndex = 341
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(180, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(250, 22)
        Me.cboClient.TabIndex = 340
        '
        'lblTitleExtension
        '
        Me.lblTitleExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtension.Location = New System.Drawing.Point(430, 0)
        Me.lblTitleExtension.Name = "lblTitleExtension"
        Me.lblTitleExtension.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleExtension.TabIndex = 339
        Me.lblTitleExtension.Text = "Extension"
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(180, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleClient.TabIndex = 338
        Me.lblTitleClient.Text = "Client"
        '
        'dgExtensionCallCharge
        '
        Me.dgExtensionCallCharge.AllowUserToAddRows = False
        Me.dgExtensionCallCharge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgExtensionCallCharge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgExtensionCallCharge.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgExtensionCallCharge.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClientID, Me.CompanyName, Me.Extension, Me.TotalAmount, Me.ChargeAmount})
        Me.dgExtensionCallCharge.Location = New System.Drawing.Point(0, 40)
        Me.dgExtensionCallCharge.Name = "dgExtensionCallCharge"
        Me.dgExtensionCallCharge.Size = New System.Drawing.Size(553, 512)
        Me.dgExtensionCallCharge.TabIndex = 337
        '
        'ClientID
        '
        Me.ClientID.DataPropertyName = "ClientID"
        Me.ClientID.HeaderText = "Client Code"
        Me.ClientID.Name = "ClientID"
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
        Me.Extension.Width = 60
        '
        'TotalAmount
        '
        Me.TotalAmount.DataPropertyName = "TotalAmount"
        Me.TotalAmount.HeaderText = "Total Amount"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Width = 90
        '
        'ChargeAmount
        '
        Me.ChargeAmount.DataPropertyName = "ChargeAmount"
        Me.ChargeAmount.HeaderText = "Charge Amount"
        Me.ChargeAmount.Name = "ChargeAmount"
        Me.ChargeAmount.Width = 90
        '
        'tssSelectExtensionCallCharge
        '
        Me.tssSelectExtensionCallCharge.Name = "tssSelectExtensionCallCharge"
        Me.tssSelectExtensionCallCharge.Size = New System.Drawing.Size(149, 17)
        Me.tssSelectExtensionCallCharge.Text = "tssSelectExtensionCallCharge"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectExtensionCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 591)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(553, 22)
        Me.StatusStrip1.TabIndex = 336
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(371, 558)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 28)
        Me.btnSelect.TabIndex = 334
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(465, 558)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.TabIndex = 335
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSelectExtensionCallCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 613)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.cboExtension)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblTitleExtension)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.dgExtensionCallCharge)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectExtensionCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Select Extension Call Charge -"
        CType(Me.dgExtensionCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsExtensionCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsExtensionCallCharge As System.Windows.Forms.BindingSource
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboExtension As System.Windows.Forms.ComboBox
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleExtension As System.Windows.Forms.Label
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents dgExtensionCallCharge As System.Windows.Forms.DataGridView
    Friend WithEvents tssSelectExtensionCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ClientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeAmount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
