<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocationParseSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocationParseSetting))
        Me.tssSelectLocationParseSetting = New System.Windows.Forms.ToolStripStatusLabel()
        Me.bsObretroPrefix = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblTitleFilterZeroDurations = New System.Windows.Forms.Label()
        Me.lblTitleLocationCode = New System.Windows.Forms.Label()
        Me.lblTitleExtensionLength = New System.Windows.Forms.Label()
        Me.txtExtensionLength = New System.Windows.Forms.TextBox()
        Me.txtAccountCodePrefix = New System.Windows.Forms.TextBox()
        Me.lblTitleAccountCodePrefix = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtCCMLocationCode = New System.Windows.Forms.TextBox()
        Me.lblLocationCode = New System.Windows.Forms.Label()
        Me.lblTitleCCMLocationCode = New System.Windows.Forms.Label()
        Me.lblTitleFilterBlankND = New System.Windows.Forms.Label()
        Me.lblTitleFilterBlankExtension = New System.Windows.Forms.Label()
        Me.txtExtensionRangeMin = New System.Windows.Forms.TextBox()
        Me.lblTitleExtensionRangeMin = New System.Windows.Forms.Label()
        Me.txtFilterPartition = New System.Windows.Forms.TextBox()
        Me.lblTitleFilterPartition = New System.Windows.Forms.Label()
        Me.txtExtensionRangeMax = New System.Windows.Forms.TextBox()
        Me.lblTitleExtensionRangeMax = New System.Windows.Forms.Label()
        Me.txtNDLeftStrip = New System.Windows.Forms.TextBox()
        Me.lblTitleNDLeftStrip = New System.Windows.Forms.Label()
        Me.txtPilotPoint = New System.Windows.Forms.TextBox()
        Me.lblTitlePilotPoint = New System.Windows.Forms.Label()
        Me.txtHash2CodeReplacement = New System.Windows.Forms.TextBox()
        Me.lblTitleHash2CodeReplacement = New System.Windows.Forms.Label()
        Me.txtVoiceMailDN = New System.Windows.Forms.TextBox()
        Me.lblTitleVoiceMailDN = New System.Windows.Forms.Label()
        Me.cboFilterZeroDuration = New System.Windows.Forms.ComboBox()
        Me.cboFilterBlankND = New System.Windows.Forms.ComboBox()
        Me.cboFilterBlankExtension = New System.Windows.Forms.ComboBox()
        CType(Me.bsObretroPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tssSelectLocationParseSetting
        '
        Me.tssSelectLocationParseSetting.ForeColor = System.Drawing.Color.Red
        Me.tssSelectLocationParseSetting.Name = "tssSelectLocationParseSetting"
        Me.tssSelectLocationParseSetting.Size = New System.Drawing.Size(121, 17)
        Me.tssSelectLocationParseSetting.Text = "tssSelectObretroPrefix"
        '
        'bsObretroPrefix
        '
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectLocationParseSetting})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 183)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(431, 22)
        Me.StatusStrip1.TabIndex = 116
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblTitleFilterZeroDurations
        '
        Me.lblTitleFilterZeroDurations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleFilterZeroDurations.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleFilterZeroDurations.Location = New System.Drawing.Point(0, 38)
        Me.lblTitleFilterZeroDurations.Name = "lblTitleFilterZeroDurations"
        Me.lblTitleFilterZeroDurations.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleFilterZeroDurations.TabIndex = 253
        Me.lblTitleFilterZeroDurations.Text = "Filter Zero Durations"
        '
        'lblTitleLocationCode
        '
        Me.lblTitleLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocationCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocationCode.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocationCode.Name = "lblTitleLocationCode"
        Me.lblTitleLocationCode.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleLocationCode.TabIndex = 258
        Me.lblTitleLocationCode.Text = "Location Code"
        '
        'lblTitleExtensionLength
        '
        Me.lblTitleExtensionLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionLength.Location = New System.Drawing.Point(200, 0)
        Me.lblTitleExtensionLength.Name = "lblTitleExtensionLength"
        Me.lblTitleExtensionLength.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleExtensionLength.TabIndex = 255
        Me.lblTitleExtensionLength.Text = "Extension Length"
        '
        'txtExtensionLength
        '
        Me.txtExtensionLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionLength.Location = New System.Drawing.Point(200, 16)
        Me.txtExtensionLength.MaxLength = 16
        Me.txtExtensionLength.Name = "txtExtensionLength"
        Me.txtExtensionLength.Size = New System.Drawing.Size(110, 20)
        Me.txtExtensionLength.TabIndex = 2
        Me.txtExtensionLength.Text = "txtExtensionLength"
        Me.txtExtensionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAccountCodePrefix
        '
        Me.txtAccountCodePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountCodePrefix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountCodePrefix.Location = New System.Drawing.Point(310, 16)
        Me.txtAccountCodePrefix.MaxLength = 10
        Me.txtAccountCodePrefix.Name = "txtAccountCodePrefix"
        Me.txtAccountCodePrefix.Size = New System.Drawing.Size(120, 20)
        Me.txtAccountCodePrefix.TabIndex = 3
        Me.txtAccountCodePrefix.Text = "txtAccountCodePrefix"
        Me.txtAccountCodePrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleAccountCodePrefix
        '
        Me.lblTitleAccountCodePrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleAccountCodePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleAccountCodePrefix.Location = New System.Drawing.Point(310, 0)
        Me.lblTitleAccountCodePrefix.Name = "lblTitleAccountCodePrefix"
        Me.lblTitleAccountCodePrefix.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleAccountCodePrefix.TabIndex = 252
        Me.lblTitleAccountCodePrefix.Text = "Account Code Prefix"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(343, 156)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(252, 156)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtCCMLocationCode
        '
        Me.txtCCMLocationCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCMLocationCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCCMLocationCode.Location = New System.Drawing.Point(90, 16)
        Me.txtCCMLocationCode.MaxLength = 3
        Me.txtCCMLocationCode.Name = "txtCCMLocationCode"
        Me.txtCCMLocationCode.Size = New System.Drawing.Size(110, 20)
        Me.txtCCMLocationCode.TabIndex = 1
        Me.txtCCMLocationCode.Text = "txtCCMLocationCode"
        Me.txtCCMLocationCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLocationCode
        '
        Me.lblLocationCode.BackColor = System.Drawing.Color.White
        Me.lblLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationCode.Location = New System.Drawing.Point(0, 16)
        Me.lblLocationCode.Name = "lblLocationCode"
        Me.lblLocationCode.Size = New System.Drawing.Size(90, 20)
        Me.lblLocationCode.TabIndex = 259
        Me.lblLocationCode.Text = "lblLocationCode"
        '
        'lblTitleCCMLocationCode
        '
        Me.lblTitleCCMLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleCCMLocationCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCCMLocationCode.Location = New System.Drawing.Point(90, 0)
        Me.lblTitleCCMLocationCode.Name = "lblTitleCCMLocationCode"
        Me.lblTitleCCMLocationCode.Size = New System.Drawing.Size(110, 16)
        Me.lblTitleCCMLocationCode.TabIndex = 260
        Me.lblTitleCCMLocationCode.Text = "CCM Location Code"
        '
        'lblTitleFilterBlankND
        '
        Me.lblTitleFilterBlankND.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleFilterBlankND.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleFilterBlankND.Location = New System.Drawing.Point(110, 38)
        Me.lblTitleFilterBlankND.Name = "lblTitleFilterBlankND"
        Me.lblTitleFilterBlankND.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleFilterBlankND.TabIndex = 262
        Me.lblTitleFilterBlankND.Text = "Filter Blank ND"
        '
        'lblTitleFilterBlankExtension
        '
        Me.lblTitleFilterBlankExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleFilterBlankExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleFilterBlankExtension.Location = New System.Drawing.Point(200, 38)
        Me.lblTitleFilterBlankExtension.Name = "lblTitleFilterBlankExtension"
        Me.lblTitleFilterBlankExtension.Size = New System.Drawing.Size(115, 16)
        Me.lblTitleFilterBlankExtension.TabIndex = 264
        Me.lblTitleFilterBlankExtension.Text = "Filter Blank Extension"
        '
        'txtExtensionRangeMin
        '
        Me.txtExtensionRangeMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionRangeMin.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionRangeMin.Location = New System.Drawing.Point(315, 54)
        Me.txtExtensionRangeMin.MaxLength = 4
        Me.txtExtensionRangeMin.Name = "txtExtensionRangeMin"
        Me.txtExtensionRangeMin.Size = New System.Drawing.Size(115, 20)
        Me.txtExtensionRangeMin.TabIndex = 2675
        Me.txtExtensionRangeMin.Text = "txtExtensionRangeMin"
        Me.txtExtensionRangeMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleExtensionRangeMin
        '
        Me.lblTitleExtensionRangeMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionRangeMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionRangeMin.Location = New System.Drawing.Point(315, 38)
        Me.lblTitleExtensionRangeMin.Name = "lblTitleExtensionRangeMin"
        Me.lblTitleExtensionRangeMin.Size = New System.Drawing.Size(115, 16)
        Me.lblTitleExtensionRangeMin.TabIndex = 266
        Me.lblTitleExtensionRangeMin.Text = "Extension Range Min"
        '
        'txtFilterPartition
        '
        Me.txtFilterPartition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterPartition.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFilterPartition.Location = New System.Drawing.Point(120, 94)
        Me.txtFilterPartition.MaxLength = 100
        Me.txtFilterPartition.Name = "txtFilterPartition"
        Me.txtFilterPartition.Size = New System.Drawing.Size(310, 20)
        Me.txtFilterPartition.TabIndex = 9
        Me.txtFilterPartition.Text = "txtFilterPartition"
        Me.txtFilterPartition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleFilterPartition
        '
        Me.lblTitleFilterPartition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleFilterPartition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleFilterPartition.Location = New System.Drawing.Point(120, 78)
        Me.lblTitleFilterPartition.Name = "lblTitleFilterPartition"
        Me.lblTitleFilterPartition.Size = New System.Drawing.Size(310, 16)
        Me.lblTitleFilterPartition.TabIndex = 268
        Me.lblTitleFilterPartition.Text = "Filter Partition"
        '
        'txtExtensionRangeMax
        '
        Me.txtExtensionRangeMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionRangeMax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionRangeMax.Location = New System.Drawing.Point(0, 94)
        Me.txtExtensionRangeMax.MaxLength = 4
        Me.txtExtensionRangeMax.Name = "txtExtensionRangeMax"
        Me.txtExtensionRangeMax.Size = New System.Drawing.Size(120, 20)
        Me.txtExtensionRangeMax.TabIndex = 8
        Me.txtExtensionRangeMax.Text = "txtExtensionRangeMax"
        Me.txtExtensionRangeMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleExtensionRangeMax
        '
        Me.lblTitleExtensionRangeMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleExtensionRangeMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleExtensionRangeMax.Location = New System.Drawing.Point(0, 78)
        Me.lblTitleExtensionRangeMax.Name = "lblTitleExtensionRangeMax"
        Me.lblTitleExtensionRangeMax.Size = New System.Drawing.Size(120, 16)
        Me.lblTitleExtensionRangeMax.TabIndex = 270
        Me.lblTitleExtensionRangeMax.Text = "Extension Range Max"
        '
        'txtNDLeftStrip
        '
        Me.txtNDLeftStrip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNDLeftStrip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNDLeftStrip.Location = New System.Drawing.Point(0, 133)
        Me.txtNDLeftStrip.MaxLength = 10
        Me.txtNDLeftStrip.Name = "txtNDLeftStrip"
        Me.txtNDLeftStrip.Size = New System.Drawing.Size(90, 20)
        Me.txtNDLeftStrip.TabIndex = 10
        Me.txtNDLeftStrip.Text = "txtNDLeftStrip"
        Me.txtNDLeftStrip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleNDLeftStrip
        '
        Me.lblTitleNDLeftStrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleNDLeftStrip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNDLeftStrip.Location = New System.Drawing.Point(0, 117)
        Me.lblTitleNDLeftStrip.Name = "lblTitleNDLeftStrip"
        Me.lblTitleNDLeftStrip.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleNDLeftStrip.TabIndex = 272
        Me.lblTitleNDLeftStrip.Text = "ND Left Strip"
        '
        'txtPilotPoint
        '
        Me.txtPilotPoint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPilotPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPilotPoint.Location = New System.Drawing.Point(90, 133)
        Me.txtPilotPoint.MaxLength = 50
        Me.txtPilotPoint.Name = "txtPilotPoint"
        Me.txtPilotPoint.Size = New System.Drawing.Size(90, 20)
        Me.txtPilotPoint.TabIndex = 11
        Me.txtPilotPoint.Text = "txtPilotPoint"
        Me.txtPilotPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitlePilotPoint
        '
        Me.lblTitlePilotPoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePilotPoint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePilotPoint.Location = New System.Drawing.Point(90, 117)
        Me.lblTitlePilotPoint.Name = "lblTitlePilotPoint"
        Me.lblTitlePilotPoint.Size = New System.Drawing.Size(90, 16)
        Me.lblTitlePilotPoint.TabIndex = 274
        Me.lblTitlePilotPoint.Text = "Pilot Point"
        '
        'txtHash2CodeReplacement
        '
        Me.txtHash2CodeReplacement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHash2CodeReplacement.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHash2CodeReplacement.Location = New System.Drawing.Point(180, 133)
        Me.txtHash2CodeReplacement.MaxLength = 50
        Me.txtHash2CodeReplacement.Name = "txtHash2CodeReplacement"
        Me.txtHash2CodeReplacement.Size = New System.Drawing.Size(160, 20)
        Me.txtHash2CodeReplacement.TabIndex = 12
        Me.txtHash2CodeReplacement.Text = "txtHash2CodeReplacement"
        Me.txtHash2CodeReplacement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleHash2CodeReplacement
        '
        Me.lblTitleHash2CodeReplacement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleHash2CodeReplacement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleHash2CodeReplacement.Location = New System.Drawing.Point(180, 117)
        Me.lblTitleHash2CodeReplacement.Name = "lblTitleHash2CodeReplacement"
        Me.lblTitleHash2CodeReplacement.Size = New System.Drawing.Size(160, 16)
        Me.lblTitleHash2CodeReplacement.TabIndex = 276
        Me.lblTitleHash2CodeReplacement.Text = "Hash 2 Code Replacement"
        '
        'txtVoiceMailDN
        '
        Me.txtVoiceMailDN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoiceMailDN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVoiceMailDN.Location = New System.Drawing.Point(340, 133)
        Me.txtVoiceMailDN.MaxLength = 4
        Me.txtVoiceMailDN.Name = "txtVoiceMailDN"
        Me.txtVoiceMailDN.Size = New System.Drawing.Size(90, 20)
        Me.txtVoiceMailDN.TabIndex = 13
        Me.txtVoiceMailDN.Text = "txtVoiceMailDN"
        Me.txtVoiceMailDN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitleVoiceMailDN
        '
        Me.lblTitleVoiceMailDN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleVoiceMailDN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleVoiceMailDN.Location = New System.Drawing.Point(340, 117)
        Me.lblTitleVoiceMailDN.Name = "lblTitleVoiceMailDN"
        Me.lblTitleVoiceMailDN.Size = New System.Drawing.Size(90, 16)
        Me.lblTitleVoiceMailDN.TabIndex = 278
        Me.lblTitleVoiceMailDN.Text = "Voice Mail DN"
        '
        'cboFilterZeroDuration
        '
        Me.cboFilterZeroDuration.FormattingEnabled = True
        Me.cboFilterZeroDuration.Items.AddRange(New Object() {"True", "False"})
        Me.cboFilterZeroDuration.Location = New System.Drawing.Point(0, 54)
        Me.cboFilterZeroDuration.Name = "cboFilterZeroDuration"
        Me.cboFilterZeroDuration.Size = New System.Drawing.Size(110, 22)
        Me.cboFilterZeroDuration.TabIndex = 2676
        '
        'cboFilterBlankND
        '
        Me.cboFilterBlankND.FormattingEnabled = True
        Me.cboFilterBlankND.Items.AddRange(New Object() {"True", "False"})
        Me.cboFilterBlankND.Location = New System.Drawing.Point(110, 54)
        Me.cboFilterBlankND.Name = "cboFilterBlankND"
        Me.cboFilterBlankND.Size = New System.Drawing.Size(90, 22)
        Me.cboFilterBlankND.TabIndex = 2677
        '
        'cboFilterBlankExtension
        '
        Me.cboFilterBlankExtension.FormattingEnabled = True
        Me.cboFilterBlankExtension.Items.AddRange(New Object() {"True", "False"})
        Me.cboFilterBlankExtension.Location = New System.Drawing.Point(200, 54)
        Me.cboFilterBlankExtension.Name = "cboFilterBlankExtension"
        Me.cboFilterBlankExtension.Size = New System.Drawing.Size(115, 22)
        Me.cboFilterBlankExtension.TabIndex = 2678
        '
        'frmLocationParseSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 205)
        Me.Controls.Add(Me.cboFilterBlankExtension)
        Me.Controls.Add(Me.cboFilterBlankND)
        Me.Controls.Add(Me.cboFilterZeroDuration)
        Me.Controls.Add(Me.txtVoiceMailDN)
        Me.Controls.Add(Me.lblTitleVoiceMailDN)
        Me.Controls.Add(Me.txtHash2CodeReplacement)
        Me.Controls.Add(Me.lblTitleHash2CodeReplacement)
        Me.Controls.Add(Me.txtPilotPoint)
        Me.Controls.Add(Me.lblTitlePilotPoint)
        Me.Controls.Add(Me.txtNDLeftStrip)
        Me.Controls.Add(Me.lblTitleNDLeftStrip)
        Me.Controls.Add(Me.txtExtensionRangeMax)
        Me.Controls.Add(Me.lblTitleExtensionRangeMax)
        Me.Controls.Add(Me.txtFilterPartition)
        Me.Controls.Add(Me.lblTitleFilterPartition)
        Me.Controls.Add(Me.txtExtensionRangeMin)
        Me.Controls.Add(Me.lblTitleExtensionRangeMin)
        Me.Controls.Add(Me.lblTitleFilterBlankExtension)
        Me.Controls.Add(Me.lblTitleFilterBlankND)
        Me.Controls.Add(Me.lblTitleCCMLocationCode)
        Me.Controls.Add(Me.lblLocationCode)
        Me.Controls.Add(Me.lblTitleLocationCode)
        Me.Controls.Add(Me.lblTitleExtensionLength)
        Me.Controls.Add(Me.txtExtensionLength)
        Me.Controls.Add(Me.lblTitleFilterZeroDurations)
        Me.Controls.Add(Me.txtAccountCodePrefix)
        Me.Controls.Add(Me.lblTitleAccountCodePrefix)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtCCMLocationCode)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocationParseSetting"
        Me.Text = "O.T.I.I.S. CBS - Location Parse Setting -"
        CType(Me.bsObretroPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tssSelectLocationParseSetting As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsObretroPrefix As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblTitleFilterZeroDurations As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocationCode As System.Windows.Forms.Label
    Friend WithEvents lblTitleExtensionLength As System.Windows.Forms.Label
    Friend WithEvents txtExtensionLength As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountCodePrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleAccountCodePrefix As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtCCMLocationCode As System.Windows.Forms.TextBox
    Friend WithEvents lblLocationCode As System.Windows.Forms.Label
    Friend WithEvents lblTitleCCMLocationCode As System.Windows.Forms.Label
    Friend WithEvents lblTitleFilterBlankND As System.Windows.Forms.Label
    Friend WithEvents lblTitleFilterBlankExtension As System.Windows.Forms.Label
    Friend WithEvents txtExtensionRangeMin As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleExtensionRangeMin As System.Windows.Forms.Label
    Friend WithEvents txtFilterPartition As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleFilterPartition As System.Windows.Forms.Label
    Friend WithEvents txtExtensionRangeMax As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleExtensionRangeMax As System.Windows.Forms.Label
    Friend WithEvents txtNDLeftStrip As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleNDLeftStrip As System.Windows.Forms.Label
    Friend WithEvents txtPilotPoint As System.Windows.Forms.TextBox
    Friend WithEvents lblTitlePilotPoint As System.Windows.Forms.Label
    Friend WithEvents txtHash2CodeReplacement As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleHash2CodeReplacement As System.Windows.Forms.Label
    Friend WithEvents txtVoiceMailDN As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleVoiceMailDN As System.Windows.Forms.Label
    Friend WithEvents cboFilterZeroDuration As System.Windows.Forms.ComboBox
    Friend WithEvents cboFilterBlankND As System.Windows.Forms.ComboBox
    Friend WithEvents cboFilterBlankExtension As System.Windows.Forms.ComboBox
End Class
