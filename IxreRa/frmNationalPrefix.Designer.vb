<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNationalPrefix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNationalPrefix))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssNationalPrefix = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.lblTitlePrefix = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.lblTitleName = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.cboNationalCallType = New System.Windows.Forms.ComboBox
        Me.lblTitleNationalCallType = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblTitleDescription = New System.Windows.Forms.Label
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.lblPrefix = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssNationalPrefix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 172)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(400, 22)
        Me.StatusStrip1.TabIndex = 140
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssNationalPrefix
        '
        Me.tssNationalPrefix.ForeColor = System.Drawing.Color.Red
        Me.tssNationalPrefix.Name = "tssNationalPrefix"
        Me.tssNationalPrefix.Size = New System.Drawing.Size(88, 17)
        Me.tssNationalPrefix.Text = "tssNationalPrefix"
        '
        'txtPrefix
        '
        Me.txtPrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPrefix.Location = New System.Drawing.Point(300, 0)
        Me.txtPrefix.MaxLength = 5
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(100, 20)
        Me.txtPrefix.TabIndex = 1
        Me.txtPrefix.Text = "txtPrefix"
        '
        'lblTitlePrefix
        '
        Me.lblTitlePrefix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitlePrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePrefix.Location = New System.Drawing.Point(300, 0)
        Me.lblTitlePrefix.Name = "lblTitlePrefix"
        Me.lblTitlePrefix.Size = New System.Drawing.Size(100, 16)
        Me.lblTitlePrefix.TabIndex = 139
        Me.lblTitlePrefix.Text = "Prefix"
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtName.Location = New System.Drawing.Point(150, 56)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(250, 20)
        Me.txtName.TabIndex = 3
        Me.txtName.Text = "txtName"
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleLocation.TabIndex = 137
        Me.lblTitleLocation.Text = "Location"
        '
        'lblTitleName
        '
        Me.lblTitleName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleName.Location = New System.Drawing.Point(150, 40)
        Me.lblTitleName.Name = "lblTitleName"
        Me.lblTitleName.Size = New System.Drawing.Size(250, 16)
        Me.lblTitleName.TabIndex = 138
        Me.lblTitleName.Text = "Name"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(311, 146)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(217, 146)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'cboNationalCallType
        '
        Me.cboNationalCallType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNationalCallType.FormattingEnabled = True
        Me.cboNationalCallType.Location = New System.Drawing.Point(0, 56)
        Me.cboNationalCallType.Name = "cboNationalCallType"
        Me.cboNationalCallType.Size = New System.Drawing.Size(150, 22)
        Me.cboNationalCallType.TabIndex = 2
        '
        'lblTitleNationalCallType
        '
        Me.lblTitleNationalCallType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNationalCallType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNationalCallType.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleNationalCallType.Name = "lblTitleNationalCallType"
        Me.lblTitleNationalCallType.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleNationalCallType.TabIndex = 142
        Me.lblTitleNationalCallType.Text = "National Call Type"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDescription.Location = New System.Drawing.Point(0, 94)
        Me.txtDescription.MaxLength = 250
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(400, 50)
        Me.txtDescription.TabIndex = 4
        Me.txtDescription.Text = "txtDescription"
        '
        'lblTitleDescription
        '
        Me.lblTitleDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleDescription.Location = New System.Drawing.Point(0, 78)
        Me.lblTitleDescription.Name = "lblTitleDescription"
        Me.lblTitleDescription.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleDescription.TabIndex = 144
        Me.lblTitleDescription.Text = "Description"
        '
        'pnlAdd
        '
        Me.pnlAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAdd.Controls.Add(Me.lblPrefix)
        Me.pnlAdd.Controls.Add(Me.txtPrefix)
        Me.pnlAdd.Controls.Add(Me.lblLocation)
        Me.pnlAdd.Location = New System.Drawing.Point(0, 16)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(416, 22)
        Me.pnlAdd.TabIndex = 145
        '
        'lblPrefix
        '
        Me.lblPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrefix.BackColor = System.Drawing.Color.White
        Me.lblPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrefix.Location = New System.Drawing.Point(300, 0)
        Me.lblPrefix.Name = "lblPrefix"
        Me.lblPrefix.Size = New System.Drawing.Size(101, 22)
        Me.lblPrefix.TabIndex = 148
        Me.lblPrefix.Text = "lblPrefix"
        '
        'lblLocation
        '
        Me.lblLocation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(300, 22)
        Me.lblLocation.TabIndex = 147
        Me.lblLocation.Text = "lblLocation"
        '
        'frmNationalPrefix
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 194)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblTitleDescription)
        Me.Controls.Add(Me.cboNationalCallType)
        Me.Controls.Add(Me.lblTitleNationalCallType)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblTitlePrefix)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.lblTitleName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNationalPrefix"
        Me.Text = "O.T.I.I.S. CBS - National Prefix -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlAdd.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssNationalPrefix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblTitlePrefix As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleName As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboNationalCallType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleNationalCallType As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleDescription As System.Windows.Forms.Label
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents lblPrefix As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
End Class
