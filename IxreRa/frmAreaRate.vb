' Creates or edits one area rate through a form with an Add mode and an Edit mode. ShowEdit shows
' an existing AreaRate's key fields as labels and its amounts in text boxes; ShowAdd fills four
' combo boxes from theSystem lists, each with a placeholder at index 0, and preselects any items
' passed in. The Selected properties map a combo index back into its source list by subtracting
' one for the placeholder, so combo order must match list order. KeyUp handlers give early
' feedback in the status strip, ValidateEntry repeats and extends those checks, and OK either adds
' a new rate to the current location or writes to the held AreaRate, then closes and disposes the
' form.
Imports BrameVo

Public Class frmAreaRate

#Region " Declaration "
    ''' <summary>
    ''' The rate being edited. Only ShowEdit sets it, so in Add mode it stays Nothing.
    ''' </summary>
    Private _AreaRate As BrameVo.AreaRate

    ''' <summary>
    ''' Set by ShowEdit or ShowAdd. It decides whether btnOK adds or updates, and whether
    ''' ValidateEntry checks the selections and duplicates.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

#End Region

#Region " Properties "
    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            ' Index 0 is the "-- Please Select --" placeholder and -1 means no selection, so both
            ' give Nothing. Index 3 maps to theSystem.ISOCountries(2).
            If Me.cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ISOCountries(Me.cboISOCountry.SelectedIndex - 1), ISOCountry)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedArea() As Area
        Get
            If Me.cboArea.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Areas come from the selected country's own list, which matches how LoadArea
                ' filled cboArea.
                Return CType(SelectedISOCountry.Areas(Me.cboArea.SelectedIndex - 1), Area)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If Me.cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ObretroPrefix(Me.cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If Me.cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.TimeBandType(Me.cboTimeBandType.SelectedIndex - 1), TimeBandType)
            End If
        End Get
    End Property

    Private ReadOnly Property MyAreaRate() As BrameVo.AreaRate
        Get
            Return Me._AreaRate
        End Get
    End Property
#End Region

#Region " Methods "
    ''' <summary>
    ''' In Edit mode country, area, prefix and time band appear only as labels and cannot be
    ''' changed; only cap, fee, unit and rate are editable.
    ''' </summary>
    Friend Sub ShowEdit(ByVal AreaRate As BrameVo.AreaRate)
        Me._AreaRate = AreaRate

        CurrentMode = Mode.Edit

        Me.pnlEdit.Visible = True
        Me.pnlAdd.Visible = False

        Me.lblISOCountry.Text = Me.MyAreaRate.Area.ISOCountry.CountryName
        Me.lblArea.Text = Me.MyAreaRate.Area.Name
        Me.lblObretroPrefix.Text = Me.MyAreaRate.ObretroPrefix.Name
        Me.lblTimeBandType.Text = Me.MyAreaRate.TimeBandType.Name
        ' A null cap is shown as an empty box, and btnOK turns an empty box back into
        ' SetCapAmountNull.
        If Me.MyAreaRate.IsCapAmountNull Then
            Me.txtCapAmount.Text = String.Empty
        Else
            Me.txtCapAmount.Text = Me.MyAreaRate.CapAmount
        End If
        Me.txtConnectionFee.Text = Me.MyAreaRate.ConnectionFee.ToString
        Me.txtUnit.Text = Me.MyAreaRate.Unit.ToString
        Me.txtRate.Text = Me.MyAreaRate.Rate.ToString
        Me.tssAreaRate.Text = String.Empty

        ' Focus is set after Show because a control on a hidden form cannot take focus.
        Me.Show()

        Me.txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Any of the four arguments may be Nothing, which leaves that combo on the placeholder.
    ''' </summary>
    Friend Sub ShowAdd(ByVal ISOCountry As ISOCountry, ByVal Area As Area, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add

        Me.LoadISOCountry()
        ' Order matters: the country must be loaded and selected before LoadArea, because LoadArea
        ' reads SelectedISOCountry to list that country's areas. Items are matched by their
        ' displayed name.
        If Not ISOCountry Is Nothing Then Me.cboISOCountry.SelectedItem = ISOCountry.CountryName
        Me.LoadArea()
        If Not Area Is Nothing Then Me.cboArea.SelectedItem = Area.Name
        Me.LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then Me.cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        Me.LoadTimeBandType()
        If Not TimeBandType Is Nothing Then Me.cboTimeBandType.SelectedItem = TimeBandType.Name

        Me.pnlEdit.Visible = False
        Me.pnlAdd.Visible = True

        Me.txtCapAmount.Text = String.Empty
        Me.txtConnectionFee.Text = String.Empty
        Me.txtUnit.Text = String.Empty
        Me.txtRate.Text = String.Empty
        Me.btnAddCustom.Visible = False
        Me.tssAreaRate.Text = String.Empty

        ' The handler is attached only here, after the combos are filled, so the loading above
        ' does not trigger it. From now on, choosing another country reloads the areas and resets
        ' the area to the placeholder.
        AddHandler Me.cboISOCountry.SelectedIndexChanged, AddressOf Me.cboISOCountry_SelectedIndexChanged

        Me.Show()

        Me.cboISOCountry.Focus()
    End Sub

    ''' <summary>
    ''' Puts the placeholder first and then the names in theSystem.ISOCountries order, which
    ''' SelectedISOCountry relies on when it subtracts one. The same pattern is used for the prefix
    ''' and time band lists.
    ''' </summary>
    Private Sub LoadISOCountry()
        Dim ctr As ISOCountry

        Me.cboISOCountry.Items.Clear()

        Me.cboISOCountry.Items.Add("-- Please Select --")

        For Each ctr In theSystem.ISOCountries
            Me.cboISOCountry.Items.Add(ctr.CountryName)
        Next

        Me.cboISOCountry.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' When no country is chosen, only the placeholder is listed.
    ''' </summary>
    Private Sub LoadArea()
        Dim Area As Area

        Me.cboArea.Items.Clear()

        Me.cboArea.Items.Add("-- Please Select --")

        If Not SelectedISOCountry Is Nothing Then
            For Each Area In SelectedISOCountry.Areas
                Me.cboArea.Items.Add(Area.Name)
            Next
        End If

        Me.cboArea.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim SCPrefix As ObretroPrefix

        Me.cboObretroPrefix.Items.Clear()

        Me.cboObretroPrefix.Items.Add("-- Please Select --")

        For Each SCPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(SCPrefix.Name)
        Next

        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Dim TBType As TimeBandType

        Me.cboTimeBandType.Items.Clear()

        Me.cboTimeBandType.Items.Add("-- Please Select --")

        For Each TBType In theSystem.TimeBandType
            Me.cboTimeBandType.Items.Add(TBType.Name)
        Next

        Me.cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Wired by the AddHandler in ShowAdd rather than by Handles.
    ''' </summary>
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LoadArea()
    End Sub

    ''' <summary>
    ''' Closes without writing anything to the AreaRate or the location.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' ValidateEntry must pass first, because the conversions below assume fee, rate and unit hold
    ''' numbers in range.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry = False Then
            Exit Sub
        End If

        If Me.CurrentMode = Mode.Add Then
            ' The cap amount is passed as trimmed text, which is empty when left blank. Argument
            ' order here is area, prefix, time band, while GetAreaRate in ValidateEntry takes
            ' area, time band, prefix.
            theSystem.CurrentLocation.AddAreaRate(Me.SelectedArea, Me.SelectedObretroPrefix, Me.SelectedTimeBandType, Me.txtCapAmount.Text.Trim, CType(Me.txtConnectionFee.Text.Trim, Decimal), CType(Me.txtRate.Text.Trim, Decimal), CType(Me.txtUnit.Text.Trim, Integer))
        Else
            ' Edit mode changes the held AreaRate object directly, one property at a time.
            With Me.MyAreaRate
                If Me.txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CType(Me.txtCapAmount.Text, Decimal)
                End If
                .ConnectionFee = CType(Me.txtConnectionFee.Text.Trim, Decimal)
                .Rate = CType(Me.txtRate.Text.Trim, Decimal)
                .Unit = CType(Me.txtUnit.Text.Trim, Integer)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens frmSelectCustomRate under the same MDI parent, at location charge level, for this area
    ''' rate. ShowAdd hides this button, so it is reached only from Edit mode.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frmSC As New frmSelectCustomRate
        frmSC.MdiParent = Me.MdiParent
        frmSC.ShowAddCustomRate(enumChargeLevel.Location, enumRateType.AreaRate, Me.MyAreaRate)
    End Sub

    ''' <summary>
    ''' Only shows a message and moves focus. Nothing is blocked here, and OK validates again. Empty
    ''' text is accepted because the cap is optional.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If Me.txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtCapAmount.Text.Trim) Then
            Me.tssAreaRate.Text = "Cap Amount must be numeric"
            Me.txtCapAmount.SelectAll()
            Me.txtCapAmount.Focus()
        Else
            Me.tssAreaRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If Me.txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtConnectionFee.Text.Trim) Then
            Me.tssAreaRate.Text = "Connection Fee must be numeric"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
        Else
            Me.tssAreaRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If Me.txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtRate.Text.Trim) Then
            Me.tssAreaRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
        Else
            Me.tssAreaRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If Me.txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtUnit.Text.Trim) Then
            Me.tssAreaRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
        Else
            ' IsNumeric accepts "2.5", so a separate dot check is needed to reject fractional
            ' units.
            If InStr(Me.txtUnit.Text, ".") <> 0 Then
                Me.tssAreaRate.Text = "Unit cannot be a decimal number"
                Me.txtUnit.SelectAll()
                Me.txtUnit.Focus()
            Else
                Me.tssAreaRate.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in order and stops at the first failure: it shows the message in the status
    ''' strip, focuses the offending control and returns False. It returns True only when every
    ''' check passes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = Mode.Add Then
            If Me.SelectedISOCountry Is Nothing Then
                Me.tssAreaRate.Text = "Please select ISO Country"
                Me.cboISOCountry.SelectAll()
                Me.cboISOCountry.Focus()
                Return False
            End If

            If Me.SelectedArea Is Nothing Then
                Me.tssAreaRate.Text = "Please select Area"
                Me.cboArea.SelectAll()
                Me.cboArea.Focus()
                Return False
            End If

            If Me.SelectedObretroPrefix Is Nothing Then
                Me.tssAreaRate.Text = "Please select Obretro Prefix"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If

            If Me.SelectedTimeBandType Is Nothing Then
                Me.tssAreaRate.Text = "Please select Time Band Type"
                Me.cboTimeBandType.SelectAll()
                Me.cboTimeBandType.Focus()
                Return False
            End If

            ' Blocks adding a rate when the current location already has one for the same area,
            ' time band and prefix. Edit mode skips this because the keys cannot change.
            If theSystem.CurrentLocation.GetAreaRate(Me.SelectedArea, Me.SelectedTimeBandType, Me.SelectedObretroPrefix) Is Nothing = False Then
                Me.tssAreaRate.Text = "This Area Rate is already existing in the system"
                Me.cboISOCountry.SelectAll()
                Me.cboISOCountry.Focus()
                Return False
            End If
        End If

        ' The cap may be blank, which means null. Fee, rate and unit must each be non-blank and
        ' numeric.
        If Me.txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtCapAmount.Text.Trim) Then
            Me.tssAreaRate.Text = "Cap Amount must be numeric"
            Me.txtCapAmount.SelectAll()
            Me.txtCapAmount.Focus()
            Return False
        End If

        If Me.txtConnectionFee.Text.Trim.Length <= 0 Then
            Me.tssAreaRate.Text = "Connection Fee cannot be blank"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
            Return False
        End If

        If Not IsNumeric(Me.txtConnectionFee.Text.Trim) Then
            Me.tssAreaRate.Text = "Connection Fee must be numeric"
            Me.txtConnectionFee.SelectAll()
            Me.txtConnectionFee.Focus()
            Return False
        End If

        If Me.txtRate.Text.Trim.Length <= 0 Then
            Me.tssAreaRate.Text = "Rate cannot be blank"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        If Not IsNumeric(Me.txtRate.Text.Trim) Then
            Me.tssAreaRate.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        If Me.txtUnit.Text.Trim.Length <= 0 Then
            Me.tssAreaRate.Text = "Unit cannot be blank"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        End If

        If Not IsNumeric(Me.txtUnit.Text.Trim) Then
            Me.tssAreaRate.Text = "Unit must be numeric"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        End If

        ' "12" passes both tests and "12.0" fails the dot test. A value such as "99999999999"
        ' passes the dot test but is caught by FitsInteger, which keeps the Integer conversion in
        ' btnOK from failing.
        If InStr(Me.txtUnit.Text, ".") <> 0 Then
            Me.tssAreaRate.Text = "Unit cannot be a decimal number"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(Me.txtUnit.Text.Trim) Then
            Me.tssAreaRate.Text = "Unit is out of range"
            Me.txtUnit.SelectAll()
            Me.txtUnit.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
