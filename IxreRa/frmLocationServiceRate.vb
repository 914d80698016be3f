''' <summary>
''' Form for adding a new location service rate or editing an existing one. ShowAdd or ShowEdit must
''' be called first: each sets CurrentMode, shows the matching panel and fills the controls before
''' the form is displayed. In add mode the user picks a location service, prefix and time band type
''' from combo boxes whose index 0 is a placeholder. The Selected* properties map each combo index
''' back to the same position in the list it was loaded from. On OK, ValidateEntry gates the save;
''' add mode then calls AddLocationServiceRate on the current location, while edit mode writes the
''' typed values into the rate object passed to ShowEdit.
''' </summary>
Public Class frmLocationServiceRate

#Region " Private Variable "
    ''' <summary>
    ''' Rate being edited. Only ShowEdit sets it; btnOK and btnAddCustom read it through
    ''' MyLocationServiceRate.
    ''' </summary>
    Private _LocationServiceRate As BrameVo.LocationServiceRate
    ''' <summary>
    ''' Decides which panel is visible, whether ValidateEntry checks the three selections and
    ''' duplicates, and which branch btnOK takes.
    ''' </summary>
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region " Private Properties"
    Private ReadOnly Property SelectedLocationService() As BrameVo.LocationService
        Get
            ' Index 0 is the placeholder, so the combo index is one ahead of the list position.
            ' For example, SelectedIndex 3 returns LocationServices(2), the third service. The
            ' placeholder yields Nothing, which ValidateEntry treats as no choice.
            If cboLocationService.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.LocationServices(cboLocationService.SelectedIndex - 1), BrameVo.LocationService)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            ' Relies on theSystem.ObretroPrefix keeping the same order it had when
            ' LoadObretroPrefix filled the combo.
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Private ReadOnly Property MyLocationServiceRate() As BrameVo.LocationServiceRate
        Get
            Return _LocationServiceRate
        End Get
    End Property
#End Region

#Region " Friend Function/Sub "
    ''' <summary>
    ''' Requires a rate whose LocationService, ObretroPrefix and TimeBandType are all set, since
    ''' their names are read with no null check.
    ''' </summary>
    Friend Sub ShowEdit(ByVal LocationServiceRate As BrameVo.LocationServiceRate)

        ' The reference itself is kept, so btnOK later changes this same object rather than a copy
        ' made here.
        _LocationServiceRate = LocationServiceRate
        CurrentMode = Mode.Edit
        pnlAdd.Visible = False
        pnlEdit.Visible = True
        lblLocationService.Text = MyLocationServiceRate.LocationService.Name
        lblObretroPrefix.Text = MyLocationServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyLocationServiceRate.TimeBandType.Name
        ' A null cap appears as an empty box, and btnOK turns an empty box back into
        ' SetCapAmountNull, so a null cap survives an unchanged edit.
        If MyLocationServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(MyLocationServiceRate.CapAmount)
        End If
        txtConnectionFee.Text = MyLocationServiceRate.ConnectionFee.ToString
        txtRate.Text = MyLocationServiceRate.Rate.ToString
        txtUnit.Text = MyLocationServiceRate.Unit.ToString

        tssLocationServiceRate.Text = String.Empty
        Me.Show()
        txtCapAmount.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal LocationService As BrameVo.LocationService, ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal TimeBandType As BrameVo.TimeBandType)
        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False
        ' Each Load call resets its combo to the placeholder, so passing Nothing for an argument
        ' leaves that choice to the user.
        LoadLocationService()
        If Not LocationService Is Nothing Then
            ' Selection is made by matching the name string, so the first combo entry with an
            ' equal name is chosen.
            cboLocationService.SelectedItem = LocationService.Name
        End If
        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If
        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then
            cboTimeBandType.SelectedItem = TimeBandType.Name
        End If
        txtCapAmount.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        txtRate.Text = String.Empty
        txtUnit.Text = String.Empty
        ' Hidden in add mode. The button passes MyLocationServiceRate, which only ShowEdit sets.
        btnAddCustom.Visible = False

        tssLocationServiceRate.Text = String.Empty
        Me.Show()
        cboLocationService.Focus()
    End Sub
#End Region

#Region " Private Function/Sub "
    Private Sub LoadLocationService()
        Dim theLocationService As BrameVo.LocationService
        ' Clearing first stops repeated ShowAdd calls from appending duplicates. The placeholder
        ' added next occupies index 0, which the Selected* properties skip by subtracting one.
        cboLocationService.Items.Clear()
        cboLocationService.Items.Add("-- Please Select --")

        For Each theLocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(theLocationService.Name)
        Next

        cboLocationService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim theObretroPrefix As BrameVo.ObretroPrefix
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")

        For Each theObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub


    Private Sub LoadTimeBandType()
        Dim theTimeBandType As BrameVo.TimeBandType
        cboTimeBandType.Items.Clear()
        ' The placeholder text differs from the other combos. Only its position at index 0 matters
        ' to the Selected* properties.
        cboTimeBandType.Items.Add("- Please Select -")

        For Each theTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Values typed in edit mode are written to the rate only in btnOK, so closing here leaves
        ' the rate object untouched.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim theLocationServiceRate As BrameVo.LocationServiceRate
        ' ValidateEntry returns False on the first bad field, which keeps the CDec and CInt
        ' conversions below from receiving blank or non-numeric text.
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' Cap amount goes through as trimmed text, which may be empty because the cap is
            ' optional; the other three values are converted first.
            theSystem.CurrentLocation.AddLocationServiceRate(SelectedLocationService, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            theLocationServiceRate = MyLocationServiceRate
            ' A blank cap clears the amount to null instead of converting, since CDec cannot parse
            ' an empty string.
            If txtCapAmount.Text.Trim.Length <= 0 Then
                theLocationServiceRate.SetCapAmountNull()
            Else
                theLocationServiceRate.CapAmount = CDec(txtCapAmount.Text)
            End If
            theLocationServiceRate.Unit = CInt(txtUnit.Text.Trim)
            theLocationServiceRate.Rate = CDec(txtRate.Text.Trim)
            theLocationServiceRate.ConnectionFee = CDec(txtConnectionFee.Text.Trim)

            theLocationServiceRate = Nothing
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim ShowAddCustomRate As New frmSelectCustomRate
        ShowAddCustomRate.MdiParent = Me.MdiParent
        ' Opens the custom rate picker at location charge level for this rate, as a sibling child
        ' of the same MDI parent.
        ShowAddCustomRate.ShowAddCustomRate(BrameVo.enumChargeLevel.Location, BrameVo.enumRateType.LocationServiceRate, MyLocationServiceRate)
    End Sub

    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        ' Key-up checks only give live feedback in the status strip. They do not stop OK, so
        ' ValidateEntry repeats them.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssLocationServiceRate.Text = "Cap Anount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The three selection checks apply only in add mode. In edit mode these keys appear as
        ' labels and cannot change.
        If CurrentMode = Mode.Add AndAlso SelectedLocationService Is Nothing Then
            tssLocationServiceRate.Text = "Please select Location Service"
            cboLocationService.SelectAll()
            cboLocationService.Focus()
            Return False
        End If

        If CurrentMode = Mode.Add AndAlso SelectedObretroPrefix Is Nothing Then
            tssLocationServiceRate.Text = "Please select Obretro Prefix"
            cboObretroPrefix.SelectAll()
            cboObretroPrefix.Focus()
            Return False
        End If

        If CurrentMode = Mode.Add AndAlso SelectedTimeBandType Is Nothing Then
            tssLocationServiceRate.Text = "Please select Time Band Type"
            cboTimeBandType.SelectAll()
            cboTimeBandType.Focus()
            Return False
        End If

        ' Duplicate check for the same service, time band and prefix. Note that the argument order
        ' here is service, time band, prefix, not the order used by AddLocationServiceRate.
        If CurrentMode = Mode.Add AndAlso theSystem.CurrentLocation.GetLocationServiceRate(SelectedLocationService, SelectedTimeBandType, SelectedObretroPrefix) IsNot Nothing Then
            tssLocationServiceRate.Text = "This Location Service Rate is already existing in the system"
            cboObretroPrefix.SelectAll()
            cboObretroPrefix.Focus()
            Return False
        End If

        ' The cap may be left blank, but any text entered must be numeric.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssLocationServiceRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        If txtUnit.Text.Trim.Length <= 0 Then
            tssLocationServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssLocationServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Connection fee is required and must be numeric before btnOK passes it to CDec.
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssLocationServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        If txtRate.Text.Trim.Length <= 0 Then
            tssLocationServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            tssLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        If txtUnit.Text.Trim.Length <= 0 Then
            tssLocationServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Reached only after every check passes. Each failed check sets its own message and focus
        ' before returning, so only the first problem is reported.
        Return True
    End Function

#End Region
End Class
