' Provides a dialog for adding or editing a single national rate, keyed by call type, prefix and
' time band, with a cap amount, connection fee, rate and unit. Callers open it with ShowAdd or
' ShowEdit, which set CurrentMode and switch between the add panel of combo boxes and the edit
' panel of read-only labels. The OK handler runs ValidateEntry and then does one of two things: it
' asks theSystem.CurrentLocation to create a rate from the combo selections, or it writes the text
' box values onto the rate held in _NationalRate. It then closes and disposes the form. KeyUp
' handlers on the text boxes give early feedback in the status strip but block nothing themselves.
Imports BrameVo

Public Class frmNationalRate

    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Variables and Properties"

#Region "Private Variables and Properties"
    ''' <summary>
    ''' The rate being edited. Only ShowEdit sets it, and both btnOK_Click in edit mode and
    ''' btnAddCustom_Click read it through MyNationalRate.
    ''' </summary>
    Private _NationalRate As NationalRate
    ''' <summary>
    ''' Decides whether btnOK_Click creates a rate or updates _NationalRate, and whether
    ''' ValidateEntry checks the three combo boxes.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Index 0 of each combo is the placeholder, so a combo index maps to the collection index
    ''' minus one. For example, SelectedIndex 3 returns item 2. The placeholder or no selection (-1)
    ''' gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If Me.cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' This relies on LoadObretroPrefix having filled the list in the same order as
                ' theSystem.ObretroPrefix.
                Return theSystem.ObretroPrefix.Item(Me.cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same minus-one offset, against the country's call types that LoadNationalCallType
    ''' listed in this order.
    ''' </summary>
    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            If Me.cboNationalCallType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.City.Country.NationalCallTypes.Item(Me.cboNationalCallType.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same minus-one offset, against theSystem.TimeBandType as listed by
    ''' LoadTimeBandType.
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.TimeBandType.Item(Me.cboTimeBandType.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property MyNationalRate() As NationalRate
        Get
            Return Me._NationalRate
        End Get
    End Property
#End Region

#End Region

#Region "Methods"

#Region "Public Methods"
    ''' <summary>
    ''' Puts the form in edit mode for an existing rate. The key fields appear only as labels, so
    ''' they cannot change here. The combos are never loaded, and ValidateEntry skips them in this
    ''' mode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal NationalRate As NationalRate)
        Me._NationalRate = NationalRate

        ' Set current mode to be edit mode
        Me.CurrentMode = Mode.Edit

        ' Show Edit Panel
        Me.pnlAdd.Visible = False
        Me.pnlEdit.Visible = True

        ' Load data
        Me.lblNationalCallType.Text = Me.MyNationalRate.NationalCallType.Name
        Me.lblObretroPrefix.Text = Me.MyNationalRate.ObretroPrefix.Name
        Me.lblTimeBandType.Text = Me.MyNationalRate.TimeBandType.Name
        ' A null cap is shown as an empty box, and btnOK_Click turns an empty box back into
        ' SetCapAmountNull.
        If Me.MyNationalRate.IsCapAmountNull Then
            Me.txtCapAmount.Text = String.Empty
        Else
            Me.txtCapAmount.Text = Me.MyNationalRate.CapAmount
        End If
        Me.txtConnectionFee.Text = Me.MyNationalRate.ConnectionFee.ToString
        Me.txtRate.Text = Me.MyNationalRate.Rate.ToString
        Me.txtUnit.Text = Me.MyNationalRate.Unit.ToString
        Me.tssNationalRate.Text = String.Empty

        ' Show is modeless, so the call returns at once. The form later closes and disposes itself
        ' from OK or Cancel.
        Me.Show()

        Me.txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Puts the form in add mode. Each argument may be Nothing. A non-Nothing argument preselects
    ''' its combo by matching Name, which is why each list is loaded before its selection is set.
    ''' </summary>
    Friend Sub ShowAdd(ByVal NationalCallType As NationalCallType, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        ' Set current mode to be add mode
        Me.CurrentMode = Mode.Add

        ' Load NationalCallType
        LoadNationalCallType()
        ' Select the NationalCallType selected
        If Not NationalCallType Is Nothing Then Me.cboNationalCallType.SelectedItem = NationalCallType.Name

        ' Load ObretroPrefix
        LoadObretroPrefix()
        ' Select the ObretroPrefix selected
        If Not ObretroPrefix Is Nothing Then Me.cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        ' Load Time Band Type
        LoadTimeBandType()
        ' SElect the TimeBandType selected
        If Not TimeBandType Is Nothing Then Me.cboTimeBandType.SelectedItem = TimeBandType.Name

        ' Show Add Panel
        Me.pnlAdd.Visible = True
        Me.pnlEdit.Visible = False

        ' Clear all data 
        Me.txtCapAmount.Text = String.Empty
        Me.txtConnectionFee.Text = String.Empty
        Me.txtRate.Text = String.Empty
        Me.txtUnit.Text = String.Empty
        Me.tssNationalRate.Text = String.Empty
        ' btnAddCustom_Click passes MyNationalRate, which add mode never sets, so the button is
        ' hidden here.
        Me.btnAddCustom.Visible = False

        Me.Show()

        Me.cboNationalCallType.Focus()
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Rebuilds the list with the placeholder at index 0, then the names in collection order, which
    ''' the Selected properties rely on. The selection is reset to the placeholder.
    ''' </summary>
    Private Sub LoadNationalCallType()
        Me.cboNationalCallType.Items.Clear()
        Me.cboNationalCallType.Items.Add("-- Please Select --")
        For Each item As NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            Me.cboNationalCallType.Items.Add(item.Name)
        Next
        Me.cboNationalCallType.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("-- Please Select --")
        For Each ObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(ObretroPrefix.Name)
        Next
        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Me.cboTimeBandType.Items.Clear()
        Me.cboTimeBandType.Items.Add("-- Please Select --")
        For Each item As TimeBandType In theSystem.TimeBandType
            Me.cboTimeBandType.Items.Add(item.Name)
        Next
        Me.cboTimeBandType.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Close followed by Dispose releases the form as soon as it is dismissed, so an instance is
    ''' not shown again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved unless ValidateEntry passes, so the CDec and CInt conversions below only
    ''' see text it has already accepted.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim NationalRate As NationalRate

        If ValidateEntry() = False Then Exit Sub

        If Me.CurrentMode = Mode.Add Then
            ' The cap is passed as trimmed text, possibly empty, so its null handling is left to
            ' AddNationalRate.
            theSystem.CurrentLocation.AddNationalRate(Me.SelectedNationalCallType, Me.SelectedObretroPrefix, Me.SelectedTimeBandType, Me.txtCapAmount.Text.Trim, CDec(Me.txtConnectionFee.Text.Trim), CDec(Me.txtRate.Text.Trim), CInt(Me.txtUnit.Text.Trim))

        Else
            NationalRate = Me.MyNationalRate
            ' A blank cap clears the value rather than storing zero.
            If Me.txtCapAmount.Text.Trim.Length <= 0 Then
                NationalRate.SetCapAmountNull()
            Else
                NationalRate.CapAmount = CDec(Me.txtCapAmount.Text)
            End If
            ' The fields are written straight onto the rate object given to ShowEdit. This handler
            ' calls nothing else to store them.
            NationalRate.ConnectionFee = CDec(Me.txtConnectionFee.Text.Trim)
            NationalRate.Rate = CDec(Me.txtRate.Text.Trim)
            NationalRate.Unit = CInt(Me.txtUnit.Text.Trim)
            NationalRate = Nothing
        End If

        ' Close form
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the custom rate selector as another MDI child of the same parent, at location level,
    ''' for the rate being edited.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frmCustom As New frmSelectCustomRate

        frmCustom.MdiParent = Me.MdiParent
        frmCustom.ShowAddCustomRate(enumChargeLevel.Location, enumRateType.NationalRate, MyNationalRate)
    End Sub

    ''' <summary>
    ''' Gives live feedback only. A blank box is accepted, and non-numeric text is selected so the
    ''' next keystroke replaces it. ValidateEntry repeats this check on OK.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If Me.txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtCapAmount.Text.Trim) Then
            Me.tssNationalRate.Text = "Cap Amount must be numeric"
            Me.txtCapAmount.SelectAll()
            Me.txtCapAmount.Focus()
        Else
            Me.tssNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If Me.txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtConnectionFee.Text.Trim) Then
            Me.tssNationalRate.Text = "Connection Fee must be numeric"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
        Else
            Me.tssNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If Me.txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtRate.Text.Trim) Then
            Me.tssNationalRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
        Else
            Me.tssNationalRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Text such as 12.5 passes IsNumeric, so the separate dot check is what rejects it while
    ''' typing.
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If Me.txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtUnit.Text.Trim) Then
            Me.tssNationalRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
        ElseIf InStr(Me.txtUnit.Text, ".") <> 0 Then
            Me.tssNationalRate.Text = "Unit cannot be a decimal number"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
        Else
            Me.tssNationalRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, showing the message in the
    ''' status strip and focusing the offending field. In add mode, all three selections are
    ''' required before the duplicate lookup, because that lookup dereferences each of them.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        ' Validate National Call Type
        If Me.CurrentMode = Mode.Add Then
            If Me.SelectedNationalCallType Is Nothing Then
                Me.tssNationalRate.Text = "Please select National Call Type"
                Me.cboNationalCallType.SelectAll()
                Me.cboNationalCallType.Focus()
                Return False
            End If

            ' Validate Obretro Prefix
            If Me.SelectedObretroPrefix Is Nothing Then
                Me.tssNationalRate.Text = "Please select Obretro Prefix"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If

            ' Validate Time Band Type
            If Me.SelectedTimeBandType Is Nothing Then
                Me.tssNationalRate.Text = "Please select Time Band Type"
                Me.cboTimeBandType.SelectAll()
                Me.cboTimeBandType.Focus()
                Return False
            End If

            ' Refuses a second rate with the same call type, time band and prefix, found by call
            ' type ID, time band ID and prefix.
            If Not theSystem.CurrentLocation.GetNationalRate(SelectedNationalCallType.NationalCallTypeID, SelectedTimeBandType.TimeBandTypeID, SelectedObretroPrefix.Prefix) Is Nothing Then
                Me.tssNationalRate.Text = "This National Rate is already existing in the system"
                Me.cboNationalCallType.SelectAll()
                Me.cboNationalCallType.Focus()
                Return False
            End If
        End If

        ' Validate CapAmount
        If Me.txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtCapAmount.Text.Trim) Then
            Me.tssNationalRate.Text = "Cap Amount must be numeric"
            Me.txtCapAmount.SelectAll()
            Me.txtCapAmount.Focus()
            Return False
        End If

        ' Validate Connection Fee
        If Me.txtConnectionFee.Text.Trim.Length <= 0 Then
            Me.tssNationalRate.Text = "Connection Fee cannot be blank"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtConnectionFee.Text.Trim) Then
            Me.tssNationalRate.Text = "Connection Free must be numeric"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
            Return False
        End If

        ' Validate Rate 
        If Me.txtRate.Text.Trim.Length <= 0 Then
            Me.tssNationalRate.Text = "Rate cannot be blank"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtRate.Text.Trim) Then
            Me.tssNationalRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        ' Validate Unit 
        If Me.txtUnit.Text.Trim.Length <= 0 Then
            Me.tssNationalRate.Text = "Unit cannot be blank"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtUnit.Text.Trim) Then
            Me.tssNationalRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf InStr(Me.txtUnit.Text, ".") <> 0 Then
            Me.tssNationalRate.Text = "Unit cannot be a decimal number"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(Me.txtUnit.Text.Trim) Then
            Me.tssNationalRate.Text = "Unit is out of range"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

#End Region

End Class
