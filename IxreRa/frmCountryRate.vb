' Adds a country rate to the current location, or edits the cap amount, unit, rate and connection
' fee of an existing one. ShowAdd or ShowEdit must be called first: each sets CurrentMode, shows
' one of the add and edit panels and fills the inputs before showing the form. OK runs
' ValidateEntry. It then passes the selected country, prefix and time band, with the parsed
' numbers, to CurrentLocation.AddCountryRate, or writes the numbers straight onto the edited
' object. The KeyUp handlers repeat the per-field numeric checks as the user types and report
' through the same status label.
Imports BrameVo

Public Class frmCountryRate

    ''' <summary>
    ''' Set only by ShowEdit and still Nothing in Add mode, which is why ShowAdd hides the
    ''' custom-rate button that passes it on.
    ''' </summary>
    Private _CountryRate As CountryRate
    ''' <summary>
    ''' ValidateEntry reads this to decide whether the selection and duplicate checks run, and
    ''' btnOK_Click reads it to choose between adding and updating.
    ''' </summary>
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Item 0 of each combo is a placeholder, so combo index i maps to collection index i - 1; for
    ''' example, combo index 3 returns ISOCountries(2), and index 0 or -1 yields Nothing. The Load
    ''' methods add names in collection order, and this mapping depends on that.
    ''' </summary>
    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property MyCountryRate() As BrameVo.CountryRate
        Get
            Return _CountryRate
        End Get
    End Property

    ''' <summary>
    ''' Edit mode shows the key (country, prefix, time band) as fixed labels, so only the four
    ''' numbers can change. A null cap shows as a blank box, and btnOK_Click turns a blank box back
    ''' into null.
    ''' </summary>
    Friend Sub ShowEdit(ByVal CountryRate As BrameVo.CountryRate)
        _CountryRate = CountryRate
        CurrentMode = Mode.Edit
        pnlAdd.Visible = False
        pnlEdit.Visible = True
        lblISOCountry.Text = MyCountryRate.ISOCountry.CountryName
        lblObretroPrefix.Text = MyCountryRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyCountryRate.TimeBandType.Name
        If MyCountryRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyCountryRate.CapAmount
        End If
        txtUnit.Text = MyCountryRate.Unit.ToString
        txtRate.Text = MyCountryRate.Rate.ToString
        txtConnectionFee.Text = MyCountryRate.ConnectionFee.ToString
        tssCountryRate.Text = String.Empty
        Me.Show()
        txtCapAmount.Focus()
    End Sub


    ''' <summary>
    ''' Any argument may be Nothing, which leaves that combo on its placeholder. Each Load call
    ''' clears its combo and resets it to index 0, so the preselection must come after it. If names
    ''' repeat, selecting by name picks the first entry with that name.
    ''' </summary>
    Friend Sub ShowAdd(ByVal ISOCountry As ISOCountry, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False
        LoadISOCountry()
        If Not ISOCountry Is Nothing Then cboISOCountry.SelectedItem = ISOCountry.CountryName
        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name
        txtCapAmount.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        tssCountryRate.Text = String.Empty
        btnAddCustom.Visible = False
        Me.Show()
        cboISOCountry.Focus()
    End Sub

    ''' <summary>
    ''' Puts the placeholder first and then the names from theSystem.ISOCountries, the order that
    ''' SelectedISOCountry assumes.
    ''' </summary>
    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Please Select --")
        For Each aISOCountry As ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(aISOCountry.CountryName)
        Next
        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")
        For Each aObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")
        For Each aTimeBandType As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(aTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Nothing is written to the edited object before OK, so cancelling leaves it as it was.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' ValidateEntry has already confirmed that the fee, rate and unit are non-blank and numeric,
    ''' so the CDec and CInt conversions run on checked text. In Add mode the cap is passed as raw
    ''' text.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub
        If CurrentMode = Mode.Add Then
            theSystem.CurrentLocation.AddCountryRate(Me.SelectedISOCountry, Me.SelectedObretroPrefix, Me.SelectedTimeBandType, txtCapAmount.Text, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' In Edit mode the existing object is changed in place, and no add call is made.
            With MyCountryRate
                ' A blank cap sets the value to null, not to zero.
                If txtCapAmount.Text.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CDec(txtCapAmount.Text)
                .Unit = CInt(txtUnit.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the custom-rate picker as a sibling MDI child at the location charge level, passing
    ''' the country rate being edited.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddCustom.Click
        Dim frmSelectCustomRate As New frmSelectCustomRate
        frmSelectCustomRate.MdiParent = MdiParent
        frmSelectCustomRate.ShowAddCustomRate(enumChargeLevel.Location, enumRateType.CountryRate, MyCountryRate)
    End Sub

    ' to validate actual entry
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCapAmount.KeyUp
        ' Blank is allowed because the cap is optional. This message only guides the user, and
        ' ValidateEntry repeats the check on OK.
        If Not txtCapAmount.Text.Trim.Length <= 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssCountryRate.Text = String.Empty
        End If
    End Sub


    ' to validate actual entry
    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtConnectionFee.KeyUp
        ' Unlike ValidateEntry, this lets a blank fee pass; the rule that the fee is not blank is
        ' enforced only on OK.
        If Not txtConnectionFee.Text.Trim.Length <= 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssCountryRate.Text = String.Empty
        End If
    End Sub


    ''' <summary>
    ''' This is the same live check as for the fee: the text must be numeric or blank, and a blank
    ''' rate is caught later by ValidateEntry.
    ''' </summary>
    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtRate.KeyUp
        If Not txtRate.Text.Trim.Length <= 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtUnit.KeyUp
        If Not txtUnit.Text.Trim.Length <= 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssCountryRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssCountryRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, which sets the status message
    ''' and focuses the control at fault. The add-only checks come first, then the cap, fee, rate
    ''' and unit.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        'If this is an add then check if that Country Rate already exist
        If CurrentMode = Mode.Add Then
            If SelectedISOCountry Is Nothing Then
                tssCountryRate.Text = "Please select ISO Country"
                cboISOCountry.SelectAll()
                cboISOCountry.Focus()
                Return False

            ElseIf SelectedObretroPrefix Is Nothing Then
                tssCountryRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False

            ElseIf SelectedTimeBandType Is Nothing Then
                tssCountryRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False

            ElseIf Not theSystem.CurrentLocation.GetCountryRate(SelectedISOCountry, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                tssCountryRate.Text = "This Country Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        'validate actual entry
        If Not txtCapAmount.Text.Trim.Length <= 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        'validate actual entry
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssCountryRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False

            'validate actual entry
        ElseIf txtRate.Text.Trim.Length <= 0 Then
            tssCountryRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            tssCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False

            'validate actual entry
        ElseIf txtUnit.Text.Trim.Length <= 0 Then
            tssCountryRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssCountryRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssCountryRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        Else
            Return True
        End If
    End Function

End Class
