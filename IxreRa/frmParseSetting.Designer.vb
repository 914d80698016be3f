<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParseSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParseSetting))
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.lblCCMLocationCodeTitle = New System.Windows.Forms.Label
        Me.txtCCMLocationCode = New System.Windows.Forms.TextBox
        Me.lblExtensionLengthTitle = New System.Windows.Forms.Label
        Me.txtExtensionLength = New System.Windows.Forms.TextBox
        Me.lblAccountCodePrefixTitle = New System.Windows.Forms.Label
        Me.txtAccountCodePrefix = New System.Windows.Forms.TextBox
        Me.lblNDLeftStripTitle = New System.Windows.Forms.Label
        Me.txtNDLeftStrip = New System.Windows.Forms.TextBox
        Me.lblExtensionRangeMaxTitle = New System.Windows.Forms.Label
        Me.txtExtensionRangeMax = New System.Windows.Forms.TextBox
        Me.lblExtensionRangeMinTitle = New System.Windows.Forms.Label
        Me.txtExtensionRangeMin = New System.Windows.Forms.TextBox
        Me.lblOriginalIPReplacementTitle = New System.Windows.Forms.Label
        Me.txtOriginalIPReplacement = New System.Windows.Forms.TextBox
        Me.lblOriginalIPMaskTitle = New System.Windows.Forms.Label
        Me.txtOriginalIPMask = New System.Windows.Forms.TextBox
        Me.lblVoiceMailDNTitle = New System.Windows.Forms.Label
        Me.txtVoiceMailDN = New System.Windows.Forms.TextBox
        Me.lblPilotPointTitle = New System.Windows.Forms.Label
        Me.txtPilotPoint = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtHash2CodeReplacement = New System.Windows.Forms.TextBox
        Me.lblFilterPartitionTitle = New System.Windows.Forms.Label
        Me.txtFilterPartition = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssParseSetting = New System.Windows.Forms.ToolStripStatusLabel
        Me.cbYesFilterZeroDuration = New System.Windows.Forms.CheckBox
        Me.lblFilterZeroDurationTitle = New System.Windows.Forms.Label
        Me.cbNoFilterZeroDuration = New System.Windows.Forms.CheckBox
        Me.cbNoFilterBlankND = New System.Windows.Forms.CheckBox
        Me.lblFilterBlankND = New System.Windows.Forms.Label
        Me.cbYesFilterBlankND = New System.Windows.Forms.CheckBox
        Me.cbNoFilterBlankExtension = New System.Windows.Forms.CheckBox
        Me.lblFilerBlankExtension = New System.Windows.Forms.Label
        Me.cbYesFilterBlankExtension = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(390, 20)
        Me.lblLocation.TabIndex = 242
        Me.lblLocation.Text = "lblLocation"
        Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(390, 16)
        Me.lblTitleLocation.TabIndex = 241
        Me.lblTitleLocation.Text = "Location"
        '
        'lblCCMLocationCodeTitle
        '
        Me.lblCCMLocationCodeTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCCMLocationCodeTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCMLocationCodeTitle.Location = New System.Drawing.Point(0, 38)
        Me.lblCCMLocationCodeTitle.Name = "lblCCMLocationCodeTitle"
        Me.lblCCMLocationCodeTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblCCMLocationCodeTitle.TabIndex = 246
        Me.lblCCMLocationCodeTitle.Text = "CCM Location Code"
        '
        'txtCCMLocationCode
        '
        Me.txtCCMLocationCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCMLocationCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCCMLocationCode.Location = New System.Drawing.Point(0, 54)
        Me.txtCCMLocationCode.MaxLength = 8
        Me.txtCCMLocationCode.Name = "txtCCMLocationCode"
        Me.txtCCMLocationCode.Size = New System.Drawing.Size(130, 20)
        Me.txtCCMLocationCode.TabIndex = 245
        Me.txtCCMLocationCode.Text = "txtCCMLocationCode"
        '
        'lblExtensionLengthTitle
        '
        Me.lblExtensionLengthTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionLengthTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionLengthTitle.Location = New System.Drawing.Point(130, 38)
        Me.lblExtensionLengthTitle.Name = "lblExtensionLengthTitle"
        Me.lblExtensionLengthTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblExtensionLengthTitle.TabIndex = 248
        Me.lblExtensionLengthTitle.Text = "Extension Length"
        '
        'txtExtensionLength
        '
        Me.txtExtensionLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionLength.Location = New System.Drawing.Point(130, 54)
        Me.txtExtensionLength.MaxLength = 8
        Me.txtExtensionLength.Name = "txtExtensionLength"
        Me.txtExtensionLength.Size = New System.Drawing.Size(130, 20)
        Me.txtExtensionLength.TabIndex = 247
        Me.txtExtensionLength.Text = "txtExtensionLength"
        Me.txtExtensionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAccountCodePrefixTitle
        '
        Me.lblAccountCodePrefixTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccountCodePrefixTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountCodePrefixTitle.Location = New System.Drawing.Point(260, 38)
        Me.lblAccountCodePrefixTitle.Name = "lblAccountCodePrefixTitle"
        Me.lblAccountCodePrefixTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblAccountCodePrefixTitle.TabIndex = 250
        Me.lblAccountCodePrefixTitle.Text = "Account Code Prefix"
        '
        'txtAccountCodePrefix
        '
        Me.txtAccountCodePrefix.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountCodePrefix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountCodePrefix.Location = New System.Drawing.Point(260, 54)
        Me.txtAccountCodePrefix.MaxLength = 8
        Me.txtAccountCodePrefix.Name = "txtAccountCodePrefix"
        Me.txtAccountCodePrefix.Size = New System.Drawing.Size(130, 20)
        Me.txtAccountCodePrefix.TabIndex = 249
        Me.txtAccountCodePrefix.Text = "txtAccountCodePrefix"
        '
        'lblNDLeftStripTitle
        '
        Me.lblNDLeftStripTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNDLeftStripTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNDLeftStripTitle.Location = New System.Drawing.Point(0, 76)
        Me.lblNDLeftStripTitle.Name = "lblNDLeftStripTitle"
        Me.lblNDLeftStripTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblNDLeftStripTitle.TabIndex = 256
        Me.lblNDLeftStripTitle.Text = "ND Left Strip"
        '
        'txtNDLeftStrip
        '
        Me.txtNDLeftStrip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNDLeftStrip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNDLeftStrip.Location = New System.Drawing.Point(0, 92)
        Me.txtNDLeftStrip.MaxLength = 8
        Me.txtNDLeftStrip.Name = "txtNDLeftStrip"
        Me.txtNDLeftStrip.Size = New System.Drawing.Size(130, 20)
        Me.txtNDLeftStrip.TabIndex = 255
        Me.txtNDLeftStrip.Text = "txtNDLeftStrip"
        '
        'lblExtensionRangeMaxTitle
        '
        Me.lblExtensionRangeMaxTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionRangeMaxTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionRangeMaxTitle.Location = New System.Drawing.Point(260, 76)
        Me.lblExtensionRangeMaxTitle.Name = "lblExtensionRangeMaxTitle"
        Me.lblExtensionRangeMaxTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblExtensionRangeMaxTitle.TabIndex = 254
        Me.lblExtensionRangeMaxTitle.Text = "Extension Range Max."
        '
        'txtExtensionRangeMax
        '
        Me.txtExtensionRangeMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionRangeMax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionRangeMax.Location = New System.Drawing.Point(260, 92)
        Me.txtExtensionRangeMax.MaxLength = 8
        Me.txtExtensionRangeMax.Name = "txtExtensionRangeMax"
        Me.txtExtensionRangeMax.Size = New System.Drawing.Size(130, 20)
        Me.txtExtensionRangeMax.TabIndex = 253
        Me.txtExtensionRangeMax.Text = "txtExtensionRangeMax"
        '
        'lblExtensionRangeMinTitle
        '
        Me.lblExtensionRangeMinTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExtensionRangeMinTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtensionRangeMinTitle.Location = New System.Drawing.Point(130, 76)
        Me.lblExtensionRangeMinTitle.Name = "lblExtensionRangeMinTitle"
        Me.lblExtensionRangeMinTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblExtensionRangeMinTitle.TabIndex = 252
        Me.lblExtensionRangeMinTitle.Text = "Extension Range Min."
        '
        'txtExtensionRangeMin
        '
        Me.txtExtensionRangeMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtensionRangeMin.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExtensionRangeMin.Location = New System.Drawing.Point(130, 92)
        Me.txtExtensionRangeMin.MaxLength = 8
        Me.txtExtensionRangeMin.Name = "txtExtensionRangeMin"
        Me.txtExtensionRangeMin.Size = New System.Drawing.Size(130, 20)
        Me.txtExtensionRangeMin.TabIndex = 251
        Me.txtExtensionRangeMin.Text = "txtExtensionRangeMin"
        '
        'lblOriginalIPReplacementTitle
        '
        Me.lblOriginalIPReplacementTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOriginalIPReplacementTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOriginalIPReplacementTitle.Location = New System.Drawing.Point(260, 114)
        Me.lblOriginalIPReplacementTitle.Name = "lblOriginalIPReplacementTitle"
        Me.lblOriginalIPReplacementTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblOriginalIPReplacementTitle.TabIndex = 262
        Me.lblOriginalIPReplacementTitle.Text = "Original IP Replacement"
        '
        'txtOriginalIPReplacement
        '
        Me.txtOriginalIPReplacement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalIPReplacement.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOriginalIPReplacement.Location = New System.Drawing.Point(260, 130)
        Me.txtOriginalIPReplacement.MaxLength = 8
        Me.txtOriginalIPReplacement.Name = "txtOriginalIPReplacement"
        Me.txtOriginalIPReplacement.Size = New System.Drawing.Size(130, 20)
        Me.txtOriginalIPReplacement.TabIndex = 261
        Me.txtOriginalIPReplacement.Text = "txtOriginalIPReplacement"
        '
        'lblOriginalIPMaskTitle
        '
        Me.lblOriginalIPMaskTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOriginalIPMaskTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOriginalIPMaskTitle.Location = New System.Drawing.Point(130, 114)
        Me.lblOriginalIPMaskTitle.Name = "lblOriginalIPMaskTitle"
        Me.lblOriginalIPMaskTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblOriginalIPMaskTitle.TabIndex = 260
        Me.lblOriginalIPMaskTitle.Text = "Original IP Mask"
        '
        'txtOriginalIPMask
        '
        Me.txtOriginalIPMask.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalIPMask.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOriginalIPMask.Location = New System.Drawing.Point(130, 130)
        Me.txtOriginalIPMask.MaxLength = 8
        Me.txtOriginalIPMask.Name = "txtOriginalIPMask"
        Me.txtOriginalIPMask.Size = New System.Drawing.Size(130, 20)
        Me.txtOriginalIPMask.TabIndex = 259
        Me.txtOriginalIPMask.Text = "txtOriginalIPMask"
        '
        'lblVoiceMailDNTitle
        '
        Me.lblVoiceMailDNTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVoiceMailDNTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoiceMailDNTitle.Location = New System.Drawing.Point(0, 114)
        Me.lblVoiceMailDNTitle.Name = "lblVoiceMailDNTitle"
        Me.lblVoiceMailDNTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblVoiceMailDNTitle.TabIndex = 258
        Me.lblVoiceMailDNTitle.Text = "Voice Mail DN"
        '
        'txtVoiceMailDN
        '
        Me.txtVoiceMailDN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoiceMailDN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVoiceMailDN.Location = New System.Drawing.Point(0, 130)
        Me.txtVoiceMailDN.MaxLength = 8
        Me.txtVoiceMailDN.Name = "txtVoiceMailDN"
        Me.txtVoiceMailDN.Size = New System.Drawing.Size(130, 20)
        Me.txtVoiceMailDN.TabIndex = 257
        Me.txtVoiceMailDN.Text = "txtVoiceMailDN"
        '
        'lblPilotPointTitle
        '
        Me.lblPilotPointTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPilotPointTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotPointTitle.Location = New System.Drawing.Point(0, 152)
        Me.lblPilotPointTitle.Name = "lblPilotPointTitle"
        Me.lblPilotPointTitle.Size = New System.Drawing.Size(390, 16)
        Me.lblPilotPointTitle.TabIndex = 264
        Me.lblPilotPointTitle.Text = "Pilot Point"
        '
        'txtPilotPoint
        '
        Me.txtPilotPoint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPilotPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPilotPoint.Location = New System.Drawing.Point(0, 168)
        Me.txtPilotPoint.MaxLength = 8
        Me.txtPilotPoint.Name = "txtPilotPoint"
        Me.txtPilotPoint.Size = New System.Drawing.Size(390, 20)
        Me.txtPilotPoint.TabIndex = 263
        Me.txtPilotPoint.Text = "txtPilotPoint"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(390, 16)
        Me.Label10.TabIndex = 266
        Me.Label10.Text = "Hash 2 Code Replacement"
        '
        'txtHash2CodeReplacement
        '
        Me.txtHash2CodeReplacement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHash2CodeReplacement.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHash2CodeReplacement.Location = New System.Drawing.Point(0, 206)
        Me.txtHash2CodeReplacement.MaxLength = 8
        Me.txtHash2CodeReplacement.Name = "txtHash2CodeReplacement"
        Me.txtHash2CodeReplacement.Size = New System.Drawing.Size(390, 20)
        Me.txtHash2CodeReplacement.TabIndex = 265
        Me.txtHash2CodeReplacement.Text = "txtHash2CodeReplacement"
        '
        'lblFilterPartitionTitle
        '
        Me.lblFilterPartitionTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFilterPartitionTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilterPartitionTitle.Location = New System.Drawing.Point(0, 228)
        Me.lblFilterPartitionTitle.Name = "lblFilterPartitionTitle"
        Me.lblFilterPartitionTitle.Size = New System.Drawing.Size(390, 16)
        Me.lblFilterPartitionTitle.TabIndex = 268
        Me.lblFilterPartitionTitle.Text = "Filter Partition"
        '
        'txtFilterPartition
        '
        Me.txtFilterPartition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterPartition.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFilterPartition.Location = New System.Drawing.Point(0, 244)
        Me.txtFilterPartition.MaxLength = 8
        Me.txtFilterPartition.Multiline = True
        Me.txtFilterPartition.Name = "txtFilterPartition"
        Me.txtFilterPartition.Size = New System.Drawing.Size(390, 40)
        Me.txtFilterPartition.TabIndex = 267
        Me.txtFilterPartition.Text = "txtFilterPartition"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssParseSetting})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 374)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(391, 22)
        Me.StatusStrip1.TabIndex = 269
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssParseSetting
        '
        Me.tssParseSetting.ForeColor = System.Drawing.Color.Red
        Me.tssParseSetting.Name = "tssParseSetting"
        Me.tssParseSetting.Size = New System.Drawing.Size(82, 17)
        Me.tssParseSetting.Text = "tssParseSetting"
        '
        'cbYesFilterZeroDuration
        '
        Me.cbYesFilterZeroDuration.AutoSize = True
        Me.cbYesFilterZeroDuration.Location = New System.Drawing.Point(136, 292)
        Me.cbYesFilterZeroDuration.Name = "cbYesFilterZeroDuration"
        Me.cbYesFilterZeroDuration.Size = New System.Drawing.Size(46, 18)
        Me.cbYesFilterZeroDuration.TabIndex = 270
        Me.cbYesFilterZeroDuration.Text = "Yes"
        Me.cbYesFilterZeroDuration.UseVisualStyleBackColor = True
        '
        'lblFilterZeroDurationTitle
        '
        Me.lblFilterZeroDurationTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFilterZeroDurationTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilterZeroDurationTitle.Location = New System.Drawing.Point(0, 292)
        Me.lblFilterZeroDurationTitle.Name = "lblFilterZeroDurationTitle"
        Me.lblFilterZeroDurationTitle.Size = New System.Drawing.Size(130, 16)
        Me.lblFilterZeroDurationTitle.TabIndex = 271
        Me.lblFilterZeroDurationTitle.Text = "Filter Zero Duration"
        '
        'cbNoFilterZeroDuration
        '
        Me.cbNoFilterZeroDuration.AutoSize = True
        Me.cbNoFilterZeroDuration.Location = New System.Drawing.Point(188, 292)
        Me.cbNoFilterZeroDuration.Name = "cbNoFilterZeroDuration"
        Me.cbNoFilterZeroDuration.Size = New System.Drawing.Size(39, 18)
        Me.cbNoFilterZeroDuration.TabIndex = 272
        Me.cbNoFilterZeroDuration.Text = "No"
        Me.cbNoFilterZeroDuration.UseVisualStyleBackColor = True
        '
        'cbNoFilterBlankND
        '
        Me.cbNoFilterBlankND.AutoSize = True
        Me.cbNoFilterBlankND.Location = New System.Drawing.Point(188, 310)
        Me.cbNoFilterBlankND.Name = "cbNoFilterBlankND"
        Me.cbNoFilterBlankND.Size = New System.Drawing.Size(39, 18)
        Me.cbNoFilterBlankND.TabIndex = 275
        Me.cbNoFilterBlankND.Text = "No"
        Me.cbNoFilterBlankND.UseVisualStyleBackColor = True
        '
        'lblFilterBlankND
        '
        Me.lblFilterBlankND.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFilterBlankND.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilterBlankND.Location = New System.Drawing.Point(0, 310)
        Me.lblFilterBlankND.Name = "lblFilterBlankND"
        Me.lblFilterBlankND.Size = New System.Drawing.Size(130, 16)
        Me.lblFilterBlankND.TabIndex = 274
        Me.lblFilterBlankND.Text = "Filter Blank ND"
        '
        'cbYesFilterBlankND
        '
        Me.cbYesFilterBlankND.AutoSize = True
        Me.cbYesFilterBlankND.Location = New System.Drawing.Point(136, 310)
        Me.cbYesFilterBlankND.Name = "cbYesFilterBlankND"
        Me.cbYesFilterBlankND.Size = New System.Drawing.Size(46, 18)
        Me.cbYesFilterBlankND.TabIndex = 273
        Me.cbYesFilterBlankND.Text = "Yes"
        Me.cbYesFilterBlankND.UseVisualStyleBackColor = True
        '
        'cbNoFilterBlankExtension
        '
        Me.cbNoFilterBlankExtension.AutoSize = True
        Me.cbNoFilterBlankExtension.Location = New System.Drawing.Point(188, 328)
        Me.cbNoFilterBlankExtension.Name = "cbNoFilterBlankExtension"
        Me.cbNoFilterBlankExtension.Size = New System.Drawing.Size(39, 18)
        Me.cbNoFilterBlankExtension.TabIndex = 278
        Me.cbNoFilterBlankExtension.Text = "No"
        Me.cbNoFilterBlankExtension.UseVisualStyleBackColor = True
        '
        'lblFilerBlankExtension
        '
        Me.lblFilerBlankExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFilerBlankExtension.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilerBlankExtension.Location = New System.Drawing.Point(0, 328)
        Me.lblFilerBlankExtension.Name = "lblFilerBlankExtension"
        Me.lblFilerBlankExtension.Size = New System.Drawing.Size(130, 16)
        Me.lblFilerBlankExtension.TabIndex = 277
        Me.lblFilerBlankExtension.Text = "Filter Blank Extension"
        '
        'cbYesFilterBlankExtension
        '
        Me.cbYesFilterBlankExtension.AutoSize = True
        Me.cbYesFilterBlankExtension.Location = New System.Drawing.Point(136, 328)
        Me.cbYesFilterBlankExtension.Name = "cbYesFilterBlankExtension"
        Me.cbYesFilterBlankExtension.Size = New System.Drawing.Size(46, 18)
        Me.cbYesFilterBlankExtension.TabIndex = 276
        Me.cbYesFilterBlankExtension.Text = "Yes"
        Me.cbYesFilterBlankExtension.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(302, 348)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 280
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(208, 348)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 279
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmParseSetting
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(391, 396)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cbNoFilterBlankExtension)
        Me.Controls.Add(Me.lblFilerBlankExtension)
        Me.Controls.Add(Me.cbYesFilterBlankExtension)
        Me.Controls.Add(Me.cbNoFilterBlankND)
        Me.Controls.Add(Me.lblFilterBlankND)
        Me.Controls.Add(Me.cbYesFilterBlankND)
        Me.Controls.Add(Me.cbNoFilterZeroDuration)
        Me.Controls.Add(Me.lblFilterZeroDurationTitle)
        Me.Controls.Add(Me.cbYesFilterZeroDuration)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblFilterPartitionTitle)
        Me.Controls.Add(Me.txtFilterPartition)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtHash2CodeReplacement)
        Me.Controls.Add(Me.lblPilotPointTitle)
        Me.Controls.Add(Me.txtPilotPoint)
        Me.Controls.Add(Me.lblOriginalIPReplacementTitle)
        Me.Controls.Add(Me.txtOriginalIPReplacement)
        Me.Controls.Add(Me.lblOriginalIPMaskTitle)
        Me.Controls.Add(Me.txtOriginalIPMask)
        Me.Controls.Add(Me.lblVoiceMailDNTitle)
        Me.Controls.Add(Me.txtVoiceMailDN)
        Me.Controls.Add(Me.lblNDLeftStripTitle)
        Me.Controls.Add(Me.txtNDLeftStrip)
        Me.Controls.Add(Me.lblExtensionRangeMaxTitle)
        Me.Controls.Add(Me.txtExtensionRangeMax)
        Me.Controls.Add(Me.lblExtensionRangeMinTitle)
        Me.Controls.Add(Me.txtExtensionRangeMin)
        Me.Controls.Add(Me.lblAccountCodePrefixTitle)
        Me.Controls.Add(Me.txtAccountCodePrefix)
        Me.Controls.Add(Me.lblExtensionLengthTitle)
        Me.Controls.Add(Me.txtExtensionLength)
        Me.Controls.Add(Me.lblCCMLocationCodeTitle)
        Me.Controls.Add(Me.txtCCMLocationCode)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParseSetting"
        Me.Text = "O.T.I.I.S. CBS - Parse Setting -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents lblCCMLocationCodeTitle As System.Windows.Forms.Label
    Friend WithEvents txtCCMLocationCode As System.Windows.Forms.TextBox
    Friend WithEvents lblExtensionLengthTitle As System.Windows.Forms.Label
    Friend WithEvents txtExtensionLength As System.Windows.Forms.TextBox
    Friend WithEvents lblAccountCodePrefixTitle As System.Windows.Forms.Label
    Friend WithEvents txtAccountCodePrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblNDLeftStripTitle As System.Windows.Forms.Label
    Friend WithEvents txtNDLeftStrip As System.Windows.Forms.TextBox
    Friend WithEvents lblExtensionRangeMaxTitle As System.Windows.Forms.Label
    Friend WithEvents txtExtensionRangeMax As System.Windows.Forms.TextBox
    Friend WithEvents lblExtensionRangeMinTitle As System.Windows.Forms.Label
    Friend WithEvents txtExtensionRangeMin As System.Windows.Forms.TextBox
    Friend WithEvents lblOriginalIPReplacementTitle As System.Windows.Forms.Label
    Friend WithEvents txtOriginalIPReplacement As System.Windows.Forms.TextBox
    Friend WithEvents lblOriginalIPMaskTitle As System.Windows.Forms.Label
    Friend WithEvents txtOriginalIPMask As System.Windows.Forms.TextBox
    Friend WithEvents lblVoiceMailDNTitle As System.Windows.Forms.Label
    Friend WithEvents txtVoiceMailDN As System.Windows.Forms.TextBox
    Friend WithEvents lblPilotPointTitle As System.Windows.Forms.Label
    Friend WithEvents txtPilotPoint As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtHash2CodeReplacement As System.Windows.Forms.TextBox
    Friend WithEvents lblFilterPartitionTitle As System.Windows.Forms.Label
    Friend WithEvents txtFilterPartition As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssParseSetting As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cbYesFilterZeroDuration As System.Windows.Forms.CheckBox
    Friend WithEvents lblFilterZeroDurationTitle As System.Windows.Forms.Label
    Friend WithEvents cbNoFilterZeroDuration As System.Windows.Forms.CheckBox
    Friend WithEvents cbNoFilterBlankND As System.Windows.Forms.CheckBox
    Friend WithEvents lblFilterBlankND As System.Windows.Forms.Label
    Friend WithEvents cbYesFilterBlankND As System.Windows.Forms.CheckBox
    Friend WithEvents cbNoFilterBlankExtension As System.Windows.Forms.CheckBox
    Friend WithEvents lblFilerBlankExtension As System.Windows.Forms.Label
    Friend WithEvents cbYesFilterBlankExtension As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
