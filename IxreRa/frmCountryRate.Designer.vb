<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCountryRate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCountryRate))
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.lblISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditTimeBandType = New System.Windows.Forms.Label
        Me.lblTitleEditISOCountry = New System.Windows.Forms.Label
        Me.lblTitleEditObretroPrefix = New System.Windows.Forms.Label
        Me.lblTimeBandType = New System.Windows.Forms.Label
        Me.lblObretroPrefix = New System.Windows.Forms.Label
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.cboObretroPrefix = New System.Windows.Forms.ComboBox
        Me.cboTimeBandType = New System.Windows.Forms.ComboBox
        Me.lblTitleISOCountry = New System.Windows.Forms.Label
        Me.lbltTitleTimeBandType = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.lblTitleObretroPrefix = New System.Windows.Forms.Label
        Me.lblTitleConnectionFee = New System.Windows.Forms.Label
        Me.txtConnectionFee = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssCountryRate = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.lblTitleUnit = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblTitleRate = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ttUnit = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnAddCustom = New System.Windows.Forms.Button
        Me.lblTitleCapAmount = New System.Windows.Forms.Label
        Me.txtCapAmount = New System.Windows.Forms.TextBox
        Me.pnlEdit.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.lblISOCountry)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditISOCountry)
        Me.pnlEdit.Controls.Add(Me.lblTitleEditObretroPrefix)
        Me.pnlEdit.Controls.Add(Me.lblTimeBandType)
        Me.pnlEdit.Controls.Add(Me.lblObretroPrefix)
        Me.pnlEdit.Location = New System.Drawing.Point(0, 0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(403, 78)
        Me.pnlEdit.TabIndex = 223
        '
        'lblISOCountry
        '
        Me.lblISOCountry.BackColor = System.Drawing.Color.White
        Me.lblISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISOCountry.Location = New System.Drawing.Point(0, 16)
        Me.lblISOCountry.Name = "lblISOCountry"
        Me.lblISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.lblISOCountry.TabIndex = 191
        Me.lblISOCountry.Text = "lblISOCountry"
        Me.lblISOCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleEditTimeBandType
        '
        Me.lblTitleEditTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditTimeBandType.Location = New System.Drawing.Point(200, 40)
        Me.lblTitleEditTimeBandType.Name = "lblTitleEditTimeBandType"
        Me.lblTitleEditTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleEditTimeBandType.TabIndex = 225
        Me.lblTitleEditTimeBandType.Text = "Time Band Type"
        '
        'lblTitleEditISOCountry
        '
        Me.lblTitleEditISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditISOCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleEditISOCountry.Name = "lblTitleEditISOCountry"
        Me.lblTitleEditISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleEditISOCountry.TabIndex = 224
        Me.lblTitleEditISOCountry.Text = "ISO Country"
        '
        'lblTitleEditObretroPrefix
        '
        Me.lblTitleEditObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleEditObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEditObretroPrefix.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleEditObretroPrefix.Name = "lblTitleEditObretroPrefix"
        Me.lblTitleEditObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleEditObretroPrefix.TabIndex = 224
        Me.lblTitleEditObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTimeBandType
        '
        Me.lblTimeBandType.BackColor = System.Drawing.Color.White
        Me.lblTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeBandType.Location = New System.Drawing.Point(200, 56)
        Me.lblTimeBandType.Name = "lblTimeBandType"
        Me.lblTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.lblTimeBandType.TabIndex = 191
        Me.lblTimeBandType.Text = "lblTimeBandType"
        Me.lblTimeBandType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblObretroPrefix
        '
        Me.lblObretroPrefix.BackColor = System.Drawing.Color.White
        Me.lblObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.lblObretroPrefix.Name = "lblObretroPrefix"
        Me.lblObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.lblObretroPrefix.TabIndex = 190
        Me.lblObretroPrefix.Text = "lblObretroPrefix"
        Me.lblObretroPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAdd
        '
        Me.pnlAdd.Controls.Add(Me.cboObretroPrefix)
        Me.pnlAdd.Controls.Add(Me.cboTimeBandType)
        Me.pnlAdd.Controls.Add(Me.lblTitleISOCountry)
        Me.pnlAdd.Controls.Add(Me.lbltTitleTimeBandType)
        Me.pnlAdd.Controls.Add(Me.cboISOCountry)
        Me.pnlAdd.Controls.Add(Me.lblTitleObretroPrefix)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(412, 78)
        Me.pnlAdd.TabIndex = 222
        '
        'cboObretroPrefix
        '
        Me.cboObretroPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObretroPrefix.FormattingEnabled = True
        Me.cboObretroPrefix.Location = New System.Drawing.Point(0, 56)
        Me.cboObretroPrefix.Name = "cboObretroPrefix"
        Me.cboObretroPrefix.Size = New System.Drawing.Size(200, 22)
        Me.cboObretroPrefix.TabIndex = 2
        '
        'cboTimeBandType
        '
        Me.cboTimeBandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeBandType.FormattingEnabled = True
        Me.cboTimeBandType.Location = New System.Drawing.Point(200, 56)
        Me.cboTimeBandType.Name = "cboTimeBandType"
        Me.cboTimeBandType.Size = New System.Drawing.Size(200, 22)
        Me.cboTimeBandType.TabIndex = 3
        '
        'lblTitleISOCountry
        '
        Me.lblTitleISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleISOCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleISOCountry.Name = "lblTitleISOCountry"
        Me.lblTitleISOCountry.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleISOCountry.TabIndex = 215
        Me.lblTitleISOCountry.Text = "ISO Country"
        '
        'lbltTitleTimeBandType
        '
        Me.lbltTitleTimeBandType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltTitleTimeBandType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltTitleTimeBandType.Location = New System.Drawing.Point(200, 40)
        Me.lbltTitleTimeBandType.Name = "lbltTitleTimeBandType"
        Me.lbltTitleTimeBandType.Size = New System.Drawing.Size(200, 16)
        Me.lbltTitleTimeBandType.TabIndex = 217
        Me.lbltTitleTimeBandType.Text = "Time Band Type"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.FormattingEnabled = True
        Me.cboISOCountry.Location = New System.Drawing.Point(0, 16)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(400, 22)
        Me.cboISOCountry.TabIndex = 1
        '
        'lblTitleObretroPrefix
        '
        Me.lblTitleObretroPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleObretroPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleObretroPrefix.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleObretroPrefix.Name = "lblTitleObretroPrefix"
        Me.lblTitleObretroPrefix.Size = New System.Drawing.Size(200, 16)
        Me.lblTitleObretroPrefix.TabIndex = 216
        Me.lblTitleObretroPrefix.Text = "Obretro Prefix"
        '
        'lblTitleConnectionFee
        '
        Me.lblTitleConnectionFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleConnectionFee.Location = New System.Drawing.Point(90, 81)
        Me.lblTitleConnectionFee.Name = "lblTitleConnectionFee"
        Me.lblTitleConnectionFee.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleConnectionFee.TabIndex = 218
        Me.lblTitleConnectionFee.Text = "Connection Fee ($)"
        '
        'txtConnectionFee
        '
        Me.txtConnectionFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConnectionFee.Location = New System.Drawing.Point(90, 97)
        Me.txtConnectionFee.MaxLength = 16
        Me.txtConnectionFee.Name = "txtConnectionFee"
        Me.txtConnectionFee.Size = New System.Drawing.Size(110, 20)
        Me.txtConnectionFee.TabIndex = 5
        Me.txtConnectionFee.Text = "txtConnectionFee"
        Me.txtConnectionFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssCountryRate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 145)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(402, 22)
        Me.StatusStrip1.TabIndex = 214
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssCountryRate
        '
        Me.tssCountryRate.ForeColor = System.Drawing.Color.Red
        Me.tssCountryRate.Name = "tssCountryRate"
        Me.tssCountryRate.Size = New System.Drawing.Size(83, 17)
        Me.tssCountryRate.Text = "tssCountryRate"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUnit.Location = New System.Drawing.Point(299, 97)
        Me.txtUnit.MaxLength = 16
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(100, 20)
        Me.txtUnit.TabIndex = 7
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleUnit
        '
        Me.lblTitleUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleUnit.Location = New System.Drawing.Point(300, 81)
        Me.lblTitleUnit.Name = "lblTitleUnit"
        Me.lblTitleUnit.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleUnit.TabIndex = 213
        Me.lblTitleUnit.Text = "Unit (seconds)"
        Me.ttUnit.SetToolTip(Me.lblTitleUnit, "Unit is calculated by second")
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRate.Location = New System.Drawing.Point(200, 97)
        Me.txtRate.MaxLength = 16
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 6
        Me.txtRate.Text = "txtRate"
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleRate
        '
        Me.lblTitleRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleRate.Location = New System.Drawing.Point(200, 81)
        Me.lblTitleRate.Name = "lblTitleRate"
        Me.lblTitleRate.Size = New System.Drawing.Size(100, 16)
        Me.lblTitleRate.TabIndex = 212
        Me.lblTitleRate.Text = "Rate ($)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(313, 119)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(217, 119)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ttUnit
        '
        Me.ttUnit.AutoPopDelay = 2000
        Me.ttUnit.InitialDelay = 500
        Me.ttUnit.ReshowDelay = 100
        Me.ttUnit.ToolTipTitle = "Unit for rate"
        '
        'btnAddCustom
        '
        Me.btnAddCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddCustom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddCustom.Location = New System.Drawing.Point(0, 119)
        Me.btnAddCustom.Name = "btnAddCustom"
        Me.btnAddCustom.Size = New System.Drawing.Size(110, 24)
        Me.btnAddCustom.TabIndex = 10
        Me.btnAddCustom.Text = "Add Custom Rate"
        Me.btnAddCustom.UseVisualStyleBackColor = True
        '
        'lblTitleCapAmount
        '
        Me.lblTitleCapAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCapAmount.Location = New System.Drawing.Point(0, 81)
        Me.lblTitleCapAmount.Name = "lblTitleCapAmount"
        Me.lblTitleCapAmount.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleCapAmount.TabIndex = 242
        Me.lblTitleCapAmount.Text = "Cap Amount ($)"
        '
        'txtCapAmount
        '
        Me.txtCapAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCapAmount.Location = New System.Drawing.Point(0, 97)
        Me.txtCapAmount.MaxLength = 16
        Me.txtCapAmount.Name = "txtCapAmount"
        Me.txtCapAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtCapAmount.TabIndex = 4
        Me.txtCapAmount.Text = "txtCapAmount"
        Me.txtCapAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmCountryRate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(402, 167)
        Me.Controls.Add(Me.lblTitleCapAmount)
        Me.Controls.Add(Me.txtCapAmount)
        Me.Controls.Add(Me.btnAddCustom)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.lblTitleConnectionFee)
        Me.Controls.Add(Me.txtConnectionFee)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblTitleUnit)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblTitleRate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCountryRate"
        Me.Text = "O.T.I.I.S. CBS - Country Rate -"
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlAdd.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents lblTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents cboObretroPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimeBandType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleConnectionFee As System.Windows.Forms.Label
    Friend WithEvents lbltTitleTimeBandType As System.Windows.Forms.Label
    Friend WithEvents txtConnectionFee As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssCountryRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleUnit As System.Windows.Forms.Label
    Friend WithEvents ttUnit As System.Windows.Forms.ToolTip
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleRate As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleEditTimeBandType As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditISOCountry As System.Windows.Forms.Label
    Friend WithEvents lblTitleEditObretroPrefix As System.Windows.Forms.Label
    Friend WithEvents btnAddCustom As System.Windows.Forms.Button
    Friend WithEvents lblTitleCapAmount As System.Windows.Forms.Label
    Friend WithEvents txtCapAmount As System.Windows.Forms.TextBox
End Class
