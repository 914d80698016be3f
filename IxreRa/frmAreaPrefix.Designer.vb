<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaPrefix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaPrefix))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssAreaPrefix = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.lblTitlePrefix = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.lblRegionPrefix = New System.Windows.Forms.Label
        Me.lblTitlePrefixEdit = New System.Windows.Forms.Label
        Me.lblISOCountry = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboArea = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblPrefix = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssAreaPrefix})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 104)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(380, 22)
        Me.StatusStrip1.TabIndex = 131
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssAreaPrefix
        '
        Me.tssAreaPrefix.ForeColor = System.Drawing.Color.Red
        Me.tssAreaPrefix.Name = "tssAreaPrefix"
        Me.tssAreaPrefix.Size = New System.Drawing.Size(72, 17)
        Me.tssAreaPrefix.Text = "tssAreaPrefix"
        '
        'txtPrefix
        '
        Me.txtPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPrefix.Location = New System.Drawing.Point(279, 54)
        Me.txtPrefix.MaxLength = 10
        Me.txtPrefix.Multiline = True
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(100, 22)
        Me.txtPrefix.TabIndex = 3
        Me.txtPrefix.Text = "txtPrefix"
        '
        'lblTitlePrefix
        '
        Me.lblTitlePrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePrefix.Location = New System.Drawing.Point(280, 38)
        Me.lblTitlePrefix.Name = "lblTitlePrefix"
        Me.lblTitlePrefix.Size = New System.Drawing.Size(100, 16)
        Me.lblTitlePrefix.TabIndex = 127
        Me.lblTitlePrefix.Text = "Prefix"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(291, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(80, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 20)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblRegionPrefix
        '
        Me.lblRegionPrefix.BackColor = System.Drawing.Color.White
        Me.lblRegionPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegionPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegionPrefix.Location = New System.Drawing.Point(0, 16)
        Me.lblRegionPrefix.Name = "lblRegionPrefix"
        Me.lblRegionPrefix.Size = New System.Drawing.Size(80, 20)
        Me.lblRegionPrefix.TabIndex = 136
        Me.lblRegionPrefix.Text = "Region Prefix"
        '
        'lblTitlePrefixEdit
        '
        Me.lblTitlePrefixEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePrefixEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePrefixEdit.Location = New System.Drawing.Point(0, 0)
        Me.lblTitlePrefixEdit.Name = "lblTitlePrefixEdit"
        Me.lblTitlePrefixEdit.Size = New System.Drawing.Size(180, 16)
        Me.lblTitlePrefixEdit.TabIndex = 135
        Me.lblTitlePrefixEdit.Text = "Region Prefix"
        '
        'lblISOCountry
        '
        Me.lblISOCountry.BackColor = System.Drawing.Color.White
        Me.lblISOCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblISOCountry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISOCountry.Location = New System.Drawing.Point(160, 16)
        Me.lblISOCountry.Name = "lblISOCountry"
        Me.lblISOCountry.Size = New System.Drawing.Size(220, 20)
        Me.lblISOCountry.TabIndex = 139
        Me.lblISOCountry.Text = "ISO Country"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 16)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "ISO Country"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 16)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "Area"
        '
        'cboArea
        '
        Me.cboArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboArea.FormattingEnabled = True
        Me.cboArea.Location = New System.Drawing.Point(0, 54)
        Me.cboArea.Name = "cboArea"
        Me.cboArea.Size = New System.Drawing.Size(280, 22)
        Me.cboArea.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(197, 78)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblPrefix
        '
        Me.lblPrefix.BackColor = System.Drawing.Color.White
        Me.lblPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrefix.Location = New System.Drawing.Point(279, 54)
        Me.lblPrefix.Name = "lblPrefix"
        Me.lblPrefix.Size = New System.Drawing.Size(100, 22)
        Me.lblPrefix.TabIndex = 152
        Me.lblPrefix.Text = "lblPrefix"
        '
        'frmAreaPrefix
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(380, 126)
        Me.Controls.Add(Me.lblPrefix)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboArea)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblISOCountry)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblRegionPrefix)
        Me.Controls.Add(Me.lblTitlePrefixEdit)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.lblTitlePrefix)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSearch)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreaPrefix"
        Me.Text = "O.T.I.I.S. CBS - Area Prefix -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssAreaPrefix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblTitlePrefix As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblRegionPrefix As System.Windows.Forms.Label
    Friend WithEvents lblTitlePrefixEdit As System.Windows.Forms.Label
    Friend WithEvents lblISOCountry As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboArea As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblPrefix As System.Windows.Forms.Label
End Class
