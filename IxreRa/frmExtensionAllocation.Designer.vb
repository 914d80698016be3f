<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtensionAllocation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtensionAllocation))
        Me.dtpStartDay = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tssExtensionAllocation = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblTitleClient = New System.Windows.Forms.Label()
        Me.lblTitleExtension = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.lblTitleLocation = New System.Windows.Forms.Label()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.btnSearchClient = New System.Windows.Forms.Button()
        Me.btnSearchExtension = New System.Windows.Forms.Button()
        Me.lblExtension = New System.Windows.Forms.Label()
        Me.ddlSite = New System.Windows.Forms.Label()
        Me.cboSite = New System.Windows.Forms.ComboBox()
        Me.chkContinuous = New System.Windows.Forms.CheckBox()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpStartDay
        '
        Me.dtpStartDay.Location = New System.Drawing.Point(0, 96)
        Me.dtpStartDay.Name = "dtpStartDay"
        Me.dtpStartDay.Size = New System.Drawing.Size(225, 20)
        Me.dtpStartDay.TabIndex = 306
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Location = New System.Drawing.Point(225, 96)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(225, 20)
        Me.dtpEndDate.TabIndex = 305
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssExtensionAllocation})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 143)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(451, 22)
        Me.StatusStrip1.TabIndex = 304
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssExtensionAllocation
        '
        Me.tssExtensionAllocation.ForeColor = System.Drawing.Color.Red
        Me.tssExtensionAllocation.Name = "tssExtensionAllocation"
        Me.tssExtensionAllocation.Size = New System.Drawing.Size(114, 17)
        Me.tssExtensionAllocation.Text = "tssExtensionAllocation"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(362, 118)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 297
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(269, 118)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 296
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTitleClient
        '
        Me.lblTitleClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleClient.Location = New System.Drawing.Point(0, 40)
        Me.lblTitleClient.Name = "lblTitleClient"
        Me.lblTitleClient.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleClient.TabIndex = 301
        Me.lblTitleClient.Text = "Client"
        '
        'lblTitleExtension
        '
        Me.lblTitleExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtension.Location = New System.Drawing.Point(300, 40)
        Me.lblTitleExtension.Name = "lblTitleExtension"
        Me.lblTitleExtension.Size = New System.Drawing.Size(150, 16)
        Me.lblTitleExtension.TabIndex = 300
        Me.lblTitleExtension.Text = "Extension"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(225, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(225, 16)
        Me.Label3.TabIndex = 303
        Me.Label3.Text = "End Day"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 16)
        Me.Label4.TabIndex = 302
        Me.Label4.Text = "Start Day"
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(300, 20)
        Me.lblLocation.TabIndex = 299
        Me.lblLocation.Text = "lblLocation"
        Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(300, 16)
        Me.lblTitleLocation.TabIndex = 298
        Me.lblTitleLocation.Text = "Location"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.White
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(0, 56)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(220, 20)
        Me.lblClient.TabIndex = 307
        Me.lblClient.Text = "lblClient"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Location = New System.Drawing.Point(220, 56)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(80, 20)
        Me.btnSearchClient.TabIndex = 308
        Me.btnSearchClient.Text = "Search"
        Me.btnSearchClient.UseVisualStyleBackColor = True
        '
        'btnSearchExtension
        '
        Me.btnSearchExtension.Location = New System.Drawing.Point(370, 56)
        Me.btnSearchExtension.Name = "btnSearchExtension"
        Me.btnSearchExtension.Size = New System.Drawing.Size(80, 20)
        Me.btnSearchExtension.TabIndex = 309
        Me.btnSearchExtension.Text = "Search"
        Me.btnSearchExtension.UseVisualStyleBackColor = True
        '
        'lblExtension
        '
        Me.lblExtension.BackColor = System.Drawing.Color.White
        Me.lblExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtension.Location = New System.Drawing.Point(300, 56)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(70, 20)
        Me.lblExtension.TabIndex = 310
        Me.lblExtension.Text = "lblExtension"
        Me.lblExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ddlSite
        '
        Me.ddlSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ddlSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlSite.Location = New System.Drawing.Point(300, 0)
        Me.ddlSite.Name = "ddlSite"
        Me.ddlSite.Size = New System.Drawing.Size(150, 16)
        Me.ddlSite.TabIndex = 311
        Me.ddlSite.Text = "Site"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.FormattingEnabled = True
        Me.cboSite.Location = New System.Drawing.Point(300, 15)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(150, 22)
        Me.cboSite.TabIndex = 312
        '
        'chkContinuous
        '
        Me.chkContinuous.AutoSize = True
        Me.chkContinuous.Location = New System.Drawing.Point(0, 122)
        Me.chkContinuous.Name = "chkContinuous"
        Me.chkContinuous.Size = New System.Drawing.Size(226, 18)
        Me.chkContinuous.TabIndex = 313
        Me.chkContinuous.Text = "Do Not Set End Date (Continuous Charge)"
        Me.chkContinuous.UseVisualStyleBackColor = True
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.White
        Me.lblSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.Location = New System.Drawing.Point(300, 16)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(150, 20)
        Me.lblSite.TabIndex = 314
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmExtensionAllocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 165)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.chkContinuous)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.ddlSite)
        Me.Controls.Add(Me.lblExtension)
        Me.Controls.Add(Me.btnSearchExtension)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.dtpStartDay)
        Me.Controls.Add(Me.dtpEndDate)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitleClient)
        Me.Controls.Add(Me.lblTitleExtension)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExtensionAllocation"
        Me.Text = "O.T.I.I.S. CBS - Extension Allocation -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpStartDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssExtensionAllocation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTitleClient As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtension As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents btnSearchExtension As System.Windows.Forms.Button
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents ddlSite As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents chkContinuous As System.Windows.Forms.CheckBox
    Friend WithEvents lblSite As System.Windows.Forms.Label
End Class
