<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectClientCallCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectClientCallCharge))
        Me.btnSelect = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectClientCallCharge = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblTitleSite = New System.Windows.Forms.Label
        Me.bsClientCallCharge = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblTitleClient = New System.Windows.Forms.Label
        Me.dgClientCallCharge = New System.Windows.Forms.DataGridView
        Me.ClientID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChargeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsClientCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgClientCallCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(318, 555)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 354
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectClientCallCharge})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 582)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(501, 22)
        Me.StatusStrip1.TabIndex = 356
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectClientCallCharge
        '
        Me.tssSelectClientCallCharge.Name = "tssSelectClientCallCharge"
        Me.tssSelectClientCallCharge.Size = New System.Drawing.Size(129, 17)
        Me.tssSelectClientCallCharge.Text = "tssSelectClientCallCharge"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(412, 555)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 355
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblTitleSite
        '
        Me.lblTitleSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleSite.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleSite.Name = "lblTitleSite"
        Me.lblTitleSite.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleSite.TabIndex = 361
        Me.lblTitleSite.Text = "Site"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(0, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(200, 22)
        Me.cboSite.TabIndex = 360
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(200, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(300, 22)
        Me.cboClient.TabIndex = 359
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleClient.TabIndex = 358
        Me.lblTitleClient.Text = "Client"
        '
        'dgClientCallCharge
        '
        Me.dgClientCallCharge.AllowUserToAddRows = False
        Me.dgClientCallCharge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgClientCallCharge.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgClientCallCharge.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClientID, Me.CompanyName, Me.TotalAmount, Me.ChargeAmount})
        Me.dgClientCallCharge.Location = New System.Drawing.Point(0, 40)
        Me.dgClientCallCharge.Name = "dgClientCallCharge"
        Me.dgClientCallCharge.Size = New System.Drawing.Size(500, 512)
        Me.dgClientCallCharge.TabIndex = 357
        '
        'ClientID
        '
        Me.ClientID.DataPropertyName = "ClientID"
        Me.ClientID.HeaderText = "Client Code"
        Me.ClientID.Name = "ClientID"
        Me.ClientID.Width = 90
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.HeaderText = "CompanyName"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Width = 200
        '
        'TotalAmount
        '
        Me.TotalAmount.DataPropertyName = "TotalAmount"
        Me.TotalAmount.HeaderText = "Total Amount"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Width = 65
        '
        'ChargeAmount
        '
        Me.ChargeAmount.DataPropertyName = "ChargeAmount"
        Me.ChargeAmount.HeaderText = "Charge Amount"
        Me.ChargeAmount.Name = "ChargeAmount"
        Me.ChargeAmount.Width = 65
        '
        'frmSelectClientCallCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 604)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblTitleSite)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.dgClientCallCharge)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectClientCallCharge"
        Me.Text = "O.T.I.I.S. CBS - Select Client Call Charge -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsClientCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgClientCallCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectClientCallCharge As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblTitleSite As System.Windows.Forms.Label
    Friend WithEvents bsClientCallCharge As System.Windows.Forms.BindingSource
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents dgClientCallCharge As System.Windows.Forms.DataGridView
    Friend WithEvents ClientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeAmount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
