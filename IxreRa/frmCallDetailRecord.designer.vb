<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCallDetailRecord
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
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCallDetailRecord))
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblTitlePeriod = New System.Windows.Forms.Label
        Me.lblTitleLocation = New System.Windows.Forms.Label
        Me.dgCallDetail = New System.Windows.Forms.DataGridView
        Me.pkid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.globalCallID_callId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.origLegCallIdentifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dateTimeOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.callingPartyNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.destLegIdentifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.originalCalledPartyNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.finalCalledPartyNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lastRedirectDn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.finalCalledPartyNumberPartition = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.origCallTerminationOnBehalfOf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.destCallTerminationOnBehalfOf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lastRedirectRedirectOnBehalfOf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.localDateTimeOrigination = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tssSelectLocation = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnParse = New System.Windows.Forms.Button
        Me.bsCallDetail = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgCallDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsCallDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPeriod
        '
        Me.lblPeriod.BackColor = System.Drawing.Color.White
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(400, 16)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(400, 22)
        Me.lblPeriod.TabIndex = 392
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.White
        Me.lblLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(0, 16)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(400, 22)
        Me.lblLocation.TabIndex = 391
        '
        'lblTitlePeriod
        '
        Me.lblTitlePeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitlePeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePeriod.Location = New System.Drawing.Point(400, 0)
        Me.lblTitlePeriod.Name = "lblTitlePeriod"
        Me.lblTitlePeriod.Size = New System.Drawing.Size(400, 16)
        Me.lblTitlePeriod.TabIndex = 390
        Me.lblTitlePeriod.Text = "Site"
        '
        'lblTitleLocation
        '
        Me.lblTitleLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleLocation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblTitleLocation.Name = "lblTitleLocation"
        Me.lblTitleLocation.Size = New System.Drawing.Size(400, 16)
        Me.lblTitleLocation.TabIndex = 389
        Me.lblTitleLocation.Text = "Location"
        '
        'dgCallDetail
        '
        Me.dgCallDetail.AllowUserToAddRows = False
        Me.dgCallDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCallDetail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgCallDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCallDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pkid, Me.globalCallID_callId, Me.origLegCallIdentifier, Me.dateTimeOrigination, Me.callingPartyNumber, Me.destLegIdentifier, Me.originalCalledPartyNumber, Me.finalCalledPartyNumber, Me.lastRedirectDn, Me.finalCalledPartyNumberPartition, Me.origCallTerminationOnBehalfOf, Me.destCallTerminationOnBehalfOf, Me.lastRedirectRedirectOnBehalfOf, Me.localDateTimeOrigination})
        Me.dgCallDetail.Location = New System.Drawing.Point(0, 41)
        Me.dgCallDetail.Name = "dgCallDetail"
        Me.dgCallDetail.Size = New System.Drawing.Size(802, 364)
        Me.dgCallDetail.TabIndex = 388
        '
        'pkid
        '
        Me.pkid.DataPropertyName = "pkid"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.pkid.DefaultCellStyle = DataGridViewCellStyle23
        Me.pkid.HeaderText = "PkId"
        Me.pkid.Name = "pkid"
        Me.pkid.Width = 50
        '
        'globalCallID_callId
        '
        Me.globalCallID_callId.DataPropertyName = "globalCallID_callId"
        Me.globalCallID_callId.HeaderText = "Global Call ID"
        Me.globalCallID_callId.Name = "globalCallID_callId"
        '
        'origLegCallIdentifier
        '
        Me.origLegCallIdentifier.DataPropertyName = "origLegCallIdentifier"
        Me.origLegCallIdentifier.HeaderText = "Original Leg Call Identifier"
        Me.origLegCallIdentifier.Name = "origLegCallIdentifier"
        Me.origLegCallIdentifier.Width = 80
        '
        'dateTimeOrigination
        '
        Me.dateTimeOrigination.DataPropertyName = "dateTimeOrigination"
        Me.dateTimeOrigination.HeaderText = "Origination Time of Call"
        Me.dateTimeOrigination.Name = "dateTimeOrigination"
        '
        'callingPartyNumber
        '
        Me.callingPartyNumber.DataPropertyName = "callingPartyNumber"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.callingPartyNumber.DefaultCellStyle = DataGridViewCellStyle24
        Me.callingPartyNumber.HeaderText = "Calling Party"
        Me.callingPartyNumber.Name = "callingPartyNumber"
        '
        'destLegIdentifier
        '
        Me.destLegIdentifier.DataPropertyName = "destLegIdentifier"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.destLegIdentifier.DefaultCellStyle = DataGridViewCellStyle25
        Me.destLegIdentifier.HeaderText = "Destiantion Leg Identifier"
        Me.destLegIdentifier.Name = "destLegIdentifier"
        Me.destLegIdentifier.Width = 150
        '
        'originalCalledPartyNumber
        '
        Me.originalCalledPartyNumber.DataPropertyName = "originalCalledPartyNumber"
        Me.originalCalledPartyNumber.HeaderText = "Original Called Party Number"
        Me.originalCalledPartyNumber.Name = "originalCalledPartyNumber"
        Me.originalCalledPartyNumber.Width = 150
        '
        'finalCalledPartyNumber
        '
        Me.finalCalledPartyNumber.DataPropertyName = "finalCalledPartyNumber"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.finalCalledPartyNumber.DefaultCellStyle = DataGridViewCellStyle26
        Me.finalCalledPartyNumber.HeaderText = "Final Called Party Number"
        Me.finalCalledPartyNumber.Name = "finalCalledPartyNumber"
        Me.finalCalledPartyNumber.Width = 50
        '
        'lastRedirectDn
        '
        Me.lastRedirectDn.DataPropertyName = "lastRedirectDn"
        Me.lastRedirectDn.HeaderText = "Last Redirect Dn"
        Me.lastRedirectDn.Name = "lastRedirectDn"
        Me.lastRedirectDn.Width = 50
        '
        'finalCalledPartyNumberPartition
        '
        Me.finalCalledPartyNumberPartition.DataPropertyName = "finalCalledPartyNumberPartition"
        Me.finalCalledPartyNumberPartition.HeaderText = "Final Called Party Number Partition"
        Me.finalCalledPartyNumberPartition.Name = "finalCalledPartyNumberPartition"
        '
        'origCallTerminationOnBehalfOf
        '
        Me.origCallTerminationOnBehalfOf.DataPropertyName = "origCallTerminationOnBehalfOf"
        Me.origCallTerminationOnBehalfOf.HeaderText = "Original Call Termination O nBehalf Of"
        Me.origCallTerminationOnBehalfOf.Name = "origCallTerminationOnBehalfOf"
        '
        'destCallTerminationOnBehalfOf
        '
        Me.destCallTerminationOnBehalfOf.DataPropertyName = "destCallTerminationOnBehalfOf"
        Me.destCallTerminationOnBehalfOf.HeaderText = "Destination Call Termination On Behalf Of"
        Me.destCallTerminationOnBehalfOf.Name = "destCallTerminationOnBehalfOf"
        '
        'lastRedirectRedirectOnBehalfOf
        '
        Me.lastRedirectRedirectOnBehalfOf.DataPropertyName = "lastRedirectRedirectOnBehalfOf"
        Me.lastRedirectRedirectOnBehalfOf.HeaderText = "Last Redirect Redirect On Behalf Of"
        Me.lastRedirectRedirectOnBehalfOf.Name = "lastRedirectRedirectOnBehalfOf"
        '
        'localDateTimeOrigination
        '
        Me.localDateTimeOrigination.DataPropertyName = "localDateTimeOrigination"
        Me.localDateTimeOrigination.HeaderText = "Local Time of Call"
        Me.localDateTimeOrigination.Name = "localDateTimeOrigination"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssSelectLocation})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 440)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(802, 22)
        Me.StatusStrip1.TabIndex = 387
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssSelectLocation
        '
        Me.tssSelectLocation.Name = "tssSelectLocation"
        Me.tssSelectLocation.Size = New System.Drawing.Size(90, 17)
        Me.tssSelectLocation.Text = "tssSelectLocation"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(714, 411)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 26)
        Me.btnClose.TabIndex = 386
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnParse
        '
        Me.btnParse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParse.Location = New System.Drawing.Point(620, 411)
        Me.btnParse.Name = "btnParse"
        Me.btnParse.Size = New System.Drawing.Size(88, 26)
        Me.btnParse.TabIndex = 385
        Me.btnParse.Text = "Parse"
        Me.btnParse.UseVisualStyleBackColor = True
        '
        'frmCallDetailRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 462)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblTitlePeriod)
        Me.Controls.Add(Me.lblTitleLocation)
        Me.Controls.Add(Me.dgCallDetail)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnParse)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCallDetailRecord"
        Me.Text = "O.T.I.I.S. CBS - Call Detail -"
        CType(Me.dgCallDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsCallDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblTitlePeriod As System.Windows.Forms.Label
    Friend WithEvents lblTitleLocation As System.Windows.Forms.Label
    Friend WithEvents dgCallDetail As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssSelectLocation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnParse As System.Windows.Forms.Button
    Friend WithEvents bsCallDetail As System.Windows.Forms.BindingSource
    Friend WithEvents pkid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents globalCallID_callId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents origLegCallIdentifier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateTimeOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents callingPartyNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents destLegIdentifier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents originalCalledPartyNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finalCalledPartyNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lastRedirectDn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finalCalledPartyNumberPartition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents origCallTerminationOnBehalfOf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents destCallTerminationOnBehalfOf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lastRedirectRedirectOnBehalfOf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents localDateTimeOrigination As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
