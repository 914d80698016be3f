Imports BrameVo

Public Class frmNationalServiceRate

    Private _NationalServiceRate As BrameVo.NationalServiceRate
    Private Enum Mode
        Add
        Edit
    End Enum
    Private CurrentMode As Mode

#Region "Property"

    ''' <summary>
    ''' Index 0 of each combo is the "- Please Select -" placeholder added by the Load methods, so
    ''' the index is shifted down by one to reach the matching collection entry. For example,
    ''' SelectedIndex 3 returns theSystem.NationalServices(2), and the placeholder gives Nothing.
    ''' This mapping holds only while the combo items stay in the order in which LoadNationalService
    ''' enumerated the collection.
    ''' </summary>
    Private ReadOnly Property SelectedNationalService() As BrameVo.NationalService
        Get
            If cboNationalService.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.NationalServices(cboNationalService.SelectedIndex - 1), BrameVo.NationalService)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same placeholder offset as SelectedNationalService, mapped onto
    ''' theSystem.ObretroPrefix, which LoadObretroPrefix uses to fill the combo.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same placeholder offset, mapped onto theSystem.TimeBandType in the order
    ''' LoadTimeBandType added its names.
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Set only by ShowEdit, so it stays Nothing in Add mode.
    ''' </summary>
    Private ReadOnly Property MyNationalServiceRate() As BrameVo.NationalServiceRate
        Get
            Return _NationalServiceRate
        End Get
    End Property
#End Region

#Region "Display"

    ''' <summary>
    ''' Edit mode keeps the rate's identifying triple (service, prefix, time band) fixed by showing
    ''' it as labels, and only the four amounts can be changed. Changes are written back to the
    ''' passed object itself when OK is pressed.
    ''' </summary>
    Friend Sub ShowEdit(ByVal NationalServiceRate As BrameVo.NationalServiceRate)
        _NationalServiceRate = NationalServiceRate

        CurrentMode = Mode.Edit
        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblNationalService.Text = MyNationalServiceRate.NationalService.Name
        lblObretroPrefix.Text = MyNationalServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyNationalServiceRate.TimeBandType.Name
        ' A null cap amount is shown as a blank box, and btnOK_Click turns a blank box back into
        ' SetCapAmountNull, so the null state survives an edit with no change.
        If MyNationalServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyNationalServiceRate.CapAmount
        End If
        txtConnectionFee.Text = MyNationalServiceRate.ConnectionFee.ToString
        txtUnit.Text = MyNationalServiceRate.Unit.ToString
        txtRate.Text = MyNationalServiceRate.Rate.ToString
        tssNationalServiceRate.Text = String.Empty

        Me.Show()
        txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Any of the three arguments may be Nothing, which leaves that combo on its placeholder. Each
    ''' combo is reloaded before its preset is applied because the Load methods clear the items and
    ''' reset the selection to 0.
    ''' </summary>
    Friend Sub ShowAdd(ByVal NationalService As BrameVo.NationalService, ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal TimeBandType As BrameVo.TimeBandType)
        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False

        LoadNationalService()
        ' The item is matched by name string, not by object, so if two services share a name the
        ' preset lands on the first one in the list.
        If Not NationalService Is Nothing Then cboNationalService.SelectedItem = NationalService.Name

        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name

        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssNationalServiceRate.Text = String.Empty

        ' The custom-rate button is hidden in Add mode, because the only rate it can pass,
        ' MyNationalServiceRate, is not set here.
        btnAddCustom.Visible = False
        Me.Show()
        cboNationalService.Focus()
    End Sub

    Private Sub LoadNationalService()
        cboNationalService.Items.Clear()
        cboNationalService.Items.Add("- Please Select -")
        For Each tmpNationalService As BrameVo.NationalService In theSystem.NationalServices
            cboNationalService.Items.Add(tmpNationalService.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each tmpObretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(tmpObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")
        For Each mytimebandtype As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(mytimebandtype.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

#End Region

#Region "Button"

    Private Sub btnAddCustom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frm As New frmSelectCustomRate
        frm.MdiParent = Me.MdiParent
        ' Opens the custom rate selector as a sibling MDI child, passing the charge level, the
        ' rate type and the rate being edited.
        frm.ShowAddCustomRate(enumChargeLevel.Location, enumRateType.NationalServiceRate, MyNationalServiceRate)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Dispose follows Close so the form's resources are freed as soon as it closes.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Every conversion below depends on ValidateEntry having already checked that Unit, Rate
        ' and Connection Fee are non-blank and numeric, and that Unit is whole and in range.
        If ValidateEntry() = False Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' The cap amount is passed as trimmed text rather than converted, so a blank cap
            ' reaches AddNationalServiceRate as an empty string.
            theSystem.CurrentLocation.AddNationalServiceRate(SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            With MyNationalServiceRate
                ' A blank cap clears the value instead of converting it, because CDec on an empty
                ' string would throw.
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CDec(txtCapAmount.Text)
                End If
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .Unit = CInt(txtUnit.Text.Trim)
            End With
        End If
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "txt"

    ''' <summary>
    ''' Gives live feedback while the user types. A blank box passes here because blank is treated
    ''' as "no cap", and the empty Then branch is the accepting case, which clears the status
    ''' message.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If txtCapAmount.Text.Trim.Length <= 0 OrElse IsNumeric(txtCapAmount.Text.Trim) Then
        Else
            tssNationalServiceRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Exit Sub
        End If
        tssNationalServiceRate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Blank is accepted while typing, but ValidateEntry rejects a blank connection fee when OK is
    ''' pressed.
    ''' </summary>
    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length <= 0 OrElse IsNumeric(txtConnectionFee.Text.Trim) Then
        Else
            tssNationalServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Exit Sub
        End If
        tssNationalServiceRate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Blank is accepted while typing, and the required check waits for ValidateEntry.
    ''' </summary>
    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length <= 0 OrElse IsNumeric(txtRate.Text.Trim) Then
        Else
            tssNationalServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Exit Sub
        End If
        tssNationalServiceRate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Runs the numeric check first and then the decimal-point check, so that "abc" reports
    ''' "numeric" rather than "decimal".
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length <= 0 OrElse IsNumeric(txtUnit.Text.Trim) Then
        Else
            tssNationalServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        End If

        ' InStr returns the position of the first "." or 0 if there is none, and any non-zero
        ' position counts as True. For example, "12.0" gives 3 and is rejected even though it is a
        ' whole value.
        If InStr(txtUnit.Text, ".") Then
            tssNationalServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        End If

        tssNationalServiceRate.Text = String.Empty
    End Sub

#End Region

#Region "Validate"

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, putting a message in the
    ''' status strip and focus on the bad field. The combo and duplicate checks run only in Add
    ''' mode, because Edit mode cannot change the identifying triple.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedNationalService Is Nothing Then
                tssNationalServiceRate.Text = "Please select National Service"
                cboNationalService.SelectAll()
                cboNationalService.Focus()
                Return False
            End If

            If SelectedObretroPrefix() Is Nothing Then
                tssNationalServiceRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
            If SelectedTimeBandType() Is Nothing Then
                tssNationalServiceRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            ' The lookup takes its arguments in the order service, time band, prefix, which
            ' differs from the order AddNationalServiceRate uses. A match on the current location
            ' means adding would duplicate an existing rate.
            If Not theSystem.CurrentLocation.GetNationalServiceRate(SelectedNationalService(), SelectedTimeBandType(), SelectedObretroPrefix()) Is Nothing Then
                tssNationalServiceRate.Text = "This National Service Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        ' Cap Amount is optional, so only non-blank text that is not numeric fails.
        If Not (txtCapAmount.Text.Trim.Length <= 0 OrElse IsNumeric(txtCapAmount.Text)) Then
            tssNationalServiceRate.Text = "Cap Amount must be Numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        ' The checks run in order blank, numeric, whole number, range. For example, "5.5" passes
        ' IsNumeric but then fails the "." check.
        If txtUnit.Text.Trim.Length <= 0 Then
            tssNationalServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf IsNumeric(txtUnit.Text.Trim) = False Then
            tssNationalServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") Then
            tssNationalServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssNationalServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Rate, unlike the cap, is required and has to convert with CDec in btnOK_Click.
        If txtRate.Text.Trim.Length <= 0 Then
            tssNationalServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf IsNumeric(txtRate.Text.Trim) = False Then
            tssNationalServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        ' Connection Fee is required and is checked last, so it gets focus only when every earlier
        ' field has passed.
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssNationalServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssNationalServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
