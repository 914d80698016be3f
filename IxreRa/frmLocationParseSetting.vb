''' <summary>
''' Edits the parse settings of the current location in a form that works in one of two modes.
''' ShowLocationParseSetting asks the current location for its setting. When there is none, the form
''' opens blank in Add mode; otherwise it opens filled from that setting in Edit mode. On OK,
''' ValidateEntry checks the text boxes in turn. Add mode then passes the trimmed values to the
''' location's AddLocationParseSetting, while Edit mode writes them onto the fetched setting object.
''' The three filter combo boxes map index 0 to True and index 1 to False, both when filling and
''' when saving, and failed checks or errors keep the form open.
''' </summary>
Public Class frmLocationParseSetting
#Region "Private Objects"
    ''' <summary>
    ''' Holds the setting fetched in ShowLocationParseSetting. It is Nothing in Add mode, and in
    ''' Edit mode it is the object that btnOK_Click changes in place.
    ''' </summary>
    Private _LocationParseSetting As BrameVo.LocationParseSetting
    ''' <summary>
    ''' Set only by ShowLocationParseSetting; if the form were shown any other way, this keeps its
    ''' default value 0, which is Add.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode As Integer
        Add = 0
        [Edit] = 1
    End Enum
#End Region
#Region "Private Properties"
    Private ReadOnly Property MyLocationParseSetting() As BrameVo.LocationParseSetting
        Get
            Return Me._LocationParseSetting
        End Get
    End Property
#End Region 'Private Properties
#Region "Methods Called"
    ''' <summary>
    ''' Must be called to open the form, since only this method sets the mode and fills the fields.
    ''' For example, a location that returns Nothing opens in Add mode with every box blank, and one
    ''' that returns a setting opens in Edit mode with that setting's values.
    ''' </summary>
    Friend Sub ShowLocationParseSetting()
        Me._LocationParseSetting = theSystem.CurrentLocation.GetLocationParseSetting()
        If Me.MyLocationParseSetting Is Nothing Then
            Me.CurrentMode = Mode.Add
            Me.ShowAddLocationParseSetting()
        Else
            Me.CurrentMode = Mode.Edit
            Me.ShowEditLocationParseSetting()
        End If
        ' Clears any status message left over from an earlier check.
        Me.tssSelectLocationParseSetting.Text = String.Empty
        Me.Show()
        ' Focus is given after Show, because a control on a form that is not yet visible cannot
        ' take focus.
        Me.txtCCMLocationCode.Focus()
    End Sub

    ''' <summary>
    ''' Copies each property into its box and shows ExtentionLength as its number text. Each flag
    ''' selects index 0 when True and index 1 when False, the same mapping that btnOK_Click reads
    ''' back.
    ''' </summary>
    Private Sub ShowEditLocationParseSetting()
        Me.lblLocationCode.Text = theSystem.CurrentLocation.LocationCode
        Me.txtCCMLocationCode.Text = Me.MyLocationParseSetting.CCMLocationCode
        Me.txtExtensionLength.Text = Me.MyLocationParseSetting.ExtentionLength.ToString
        Me.txtAccountCodePrefix.Text = Me.MyLocationParseSetting.AccountCodePrefix
        If Me.MyLocationParseSetting.FilterZeroDurations Then
            Me.cboFilterZeroDuration.SelectedIndex = 0
        Else
            Me.cboFilterZeroDuration.SelectedIndex = 1
        End If
        If Me.MyLocationParseSetting.FilterBlankND Then
            Me.cboFilterBlankND.SelectedIndex = 0
        Else
            Me.cboFilterBlankND.SelectedIndex = 1
        End If
        If Me.MyLocationParseSetting.FilterBlankExtension Then
            Me.cboFilterBlankExtension.SelectedIndex = 0
        Else
            Me.cboFilterBlankExtension.SelectedIndex = 1
        End If
        Me.txtExtensionRangeMin.Text = Me.MyLocationParseSetting.ExtensionRangeMin
        Me.txtExtensionRangeMax.Text = Me.MyLocationParseSetting.ExtensionRangeMax
        Me.txtFilterPartition.Text = Me.MyLocationParseSetting.FilterPartition
        Me.txtNDLeftStrip.Text = Me.MyLocationParseSetting.NDLeftStrip
        Me.txtPilotPoint.Text = Me.MyLocationParseSetting.PilotPoint
        Me.txtHash2CodeReplacement.Text = Me.MyLocationParseSetting.Hash2CodeReplacement
        Me.txtVoiceMailDN.Text = Me.MyLocationParseSetting.VoiceMailDN
    End Sub

    ''' <summary>
    ''' Every box is left blank and every combo is set to index 0, so a new setting has all three
    ''' filters set to True unless the user changes them.
    ''' </summary>
    Private Sub ShowAddLocationParseSetting()
        Me.lblLocationCode.Text = theSystem.CurrentLocation.LocationCode
        Me.txtCCMLocationCode.Text = String.Empty
        Me.txtExtensionLength.Text = String.Empty
        Me.txtAccountCodePrefix.Text = String.Empty
        Me.cboFilterZeroDuration.SelectedIndex = 0
        Me.cboFilterBlankND.SelectedIndex = 0
        Me.cboFilterBlankExtension.SelectedIndex = 0
        Me.txtExtensionRangeMin.Text = String.Empty
        Me.txtExtensionRangeMax.Text = String.Empty
        Me.txtFilterPartition.Text = String.Empty
        Me.txtNDLeftStrip.Text = String.Empty
        Me.txtPilotPoint.Text = String.Empty
        Me.txtHash2CodeReplacement.Text = String.Empty
        Me.txtVoiceMailDN.Text = String.Empty
    End Sub
#End Region

#Region "Event Listeners"
    ''' <summary>
    ''' Nothing is written to the setting or the location before OK, so cancelling leaves both
    ''' unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim bFilterZeroDuration, bFilterBlankND, bFilterBlankExt As Boolean
        Try
            ' Check for entry validity. Do not exit form when invalid 
            If Not Me.ValidateEntry() Then Return

            ' Extension length is not among ValidateEntry's checks. The CByte conversions below
            ' throw on blank, non-numeric or out-of-range text such as "300" or "-3", and the
            ' catch reports that error.
            If Me.CurrentMode = Mode.Add Then
                If Me.cboFilterZeroDuration.SelectedIndex = 0 Then
                    bFilterZeroDuration = True
                Else
                    bFilterZeroDuration = False
                End If
                If Me.cboFilterBlankND.SelectedIndex = 0 Then
                    bFilterBlankND = True
                Else
                    bFilterBlankND = False
                End If
                If Me.cboFilterBlankExtension.SelectedIndex = 0 Then
                    bFilterBlankExt = True
                Else
                    bFilterBlankExt = False
                End If
                ' All arguments, including the CByte conversion, are evaluated before the call is
                ' made, so a failed conversion adds nothing.
                theSystem.CurrentLocation.AddLocationParseSetting(Me.txtCCMLocationCode.Text.Trim, _
                                                                  CByte(Me.txtExtensionLength.Text.Trim), _
                                                                  Me.txtAccountCodePrefix.Text.Trim, _
                                                                  bFilterZeroDuration, _
                                                                  bFilterBlankND, _
                                                                  bFilterBlankExt, _
                                                                  Me.txtFilterPartition.Text.Trim, _
                                                                  Me.txtExtensionRangeMin.Text.Trim, _
                                                                  Me.txtExtensionRangeMax.Text.Trim, _
                                                                  Me.txtNDLeftStrip.Text.Trim, _
                                                                  Me.txtPilotPoint.Text.Trim, _
                                                                  Me.txtHash2CodeReplacement.Text.Trim, _
                                                                  Me.txtVoiceMailDN.Text.Trim)
            Else
                ' Edit mode sets the properties of the fetched object directly and makes no other
                ' call here.
                With Me.MyLocationParseSetting
                    ' This property is converted and assigned first, so if CByte fails, no
                    ' property of the setting has been changed yet.
                    .ExtentionLength = CByte(Me.txtExtensionLength.Text.Trim)
                    .CCMLocationCode = Me.txtCCMLocationCode.Text.Trim
                    .AccountCodePrefix = Me.txtAccountCodePrefix.Text.Trim
                    If Me.cboFilterZeroDuration.SelectedIndex = 0 Then
                        .FilterZeroDurations = True
                    Else
                        .FilterZeroDurations = False
                    End If
                    If Me.cboFilterBlankND.SelectedIndex = 0 Then
                        .FilterBlankND = True
                    Else
                        .FilterBlankND = False
                    End If
                    If Me.cboFilterBlankExtension.SelectedIndex = 0 Then
                        .FilterBlankExtension = True
                    Else
                        .FilterBlankExtension = False
                    End If
                    .ExtensionRangeMin = Me.txtExtensionRangeMin.Text.Trim
                    .ExtensionRangeMax = Me.txtExtensionRangeMax.Text.Trim
                    .FilterPartition = Me.txtFilterPartition.Text.Trim
                    .NDLeftStrip = Me.txtNDLeftStrip.Text.Trim
                    .PilotPoint = Me.txtPilotPoint.Text.Trim
                    .Hash2CodeReplacement = Me.txtHash2CodeReplacement.Text.Trim
                    .VoiceMailDN = Me.txtVoiceMailDN.Text.Trim
                End With
            End If
        Catch ex As Exception
            ' Any exception is reported, and the form stays open with the entries, as after a
            ' failed check.
            CBSMessageBox.Show("Error:" + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        End Try
        ' Reached only when validation passed and the save threw no exception.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This only sets or clears the status message, after the key has reached the text. The key is
    ''' never blocked.
    ''' </summary>
    Private Sub txtExtentionLength_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtensionLength.KeyUp
        ' IsNumeric also accepts text such as "1.5" or "-3". For those inputs the status clears,
        ' even though the byte conversion on OK may still round the value or fail.
        If Me.txtExtensionLength.Text.Trim.Length <= 0 OrElse IsNumeric(Me.txtExtensionLength.Text.Trim) Then
            Me.tssSelectLocationParseSetting.Text = String.Empty
        Else
            Me.tssSelectLocationParseSetting.Text = "Extension Length must be numeric"
            Me.txtExtensionLength.SelectAll()
            Me.txtExtensionLength.Focus()
        End If
    End Sub
#End Region

#Region "Validation"
    ''' <summary>
    ''' Checks nine required text boxes in a fixed order and stops at the first one that is blank
    ''' after trimming, so whitespace alone counts as blank. For example, if both Account Code
    ''' Prefix and Pilot Point are empty, only the prefix message is shown and the prefix box takes
    ''' focus. Extension length and the combos are not checked, and the range minimum and maximum
    ''' are not compared to each other.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtCCMLocationCode.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "CCM Location Code cannot be blank"
            Me.txtCCMLocationCode.SelectAll()
            Me.txtCCMLocationCode.Focus()
            Return False
        End If
        If Me.txtAccountCodePrefix.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Account Code Prefix cannot be blank"
            Me.txtAccountCodePrefix.SelectAll()
            Me.txtAccountCodePrefix.Focus()
            Return False
        End If
        If Me.txtFilterPartition.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Filter Partition cannot be blank"
            Me.txtFilterPartition.SelectAll()
            Me.txtFilterPartition.Focus()
            Return False
        End If
        If Me.txtExtensionRangeMin.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Extension Range Min cannot be blank"
            Me.txtExtensionRangeMin.SelectAll()
            Me.txtExtensionRangeMin.Focus()
            Return False
        End If
        If Me.txtExtensionRangeMax.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Extension Range Max cannot be blank"
            Me.txtExtensionRangeMax.SelectAll()
            Me.txtExtensionRangeMax.Focus()
            Return False
        End If
        If Me.txtNDLeftStrip.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "ND Left Strip cannot be blank"
            Me.txtNDLeftStrip.SelectAll()
            Me.txtNDLeftStrip.Focus()
            Return False
        End If
        If Me.txtPilotPoint.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Pilot Point cannot be blank"
            Me.txtPilotPoint.SelectAll()
            Me.txtPilotPoint.Focus()
            Return False
        End If
        If Me.txtHash2CodeReplacement.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Has 2 Code Replacement cannot be blank"
            Me.txtHash2CodeReplacement.SelectAll()
            Me.txtHash2CodeReplacement.Focus()
            Return False
        End If
        If Me.txtVoiceMailDN.Text.Trim.Length <= 0 Then
            Me.tssSelectLocationParseSetting.Text = "Voice Mail DN cannot be blank"
            Me.txtVoiceMailDN.SelectAll()
            Me.txtVoiceMailDN.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

End Class
