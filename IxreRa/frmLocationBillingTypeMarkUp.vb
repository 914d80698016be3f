' A form for adding a markup rate for the current location under a chosen Obretro prefix and
' billing type, or for changing the rate of an existing markup. ShowAdd or ShowEdit must be called
' first: each sets the mode, switches between the add panel and the edit panel, and fills the
' fields. The OK button runs ValidateEntry, then either adds a new markup to
' Globals.theSystem.CurrentLocation or writes the new rate into the markup that was passed in.
' Both buttons close and dispose the form, so each add or edit needs a new instance.
Imports BrameVo
Public Class frmLocationBillingTypeMarkUp

#Region "Declaration"
    ''' <summary>
    ''' Set only by ShowEdit. In Add mode it stays Nothing, so it is read only on Edit paths.
    ''' </summary>
    Private _LocationBillingTypeMarkUp As LocationBillingTypeMarkUp
    ''' <summary>
    ''' Mode.Add is the first enum member, so a form that never went through ShowAdd or ShowEdit
    ''' behaves as Add mode.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region "Property"
    ''' <summary>
    ''' Index 0 is the "- Please Select -" entry, so combo index 3 maps to ObretroPrefix(2). This
    ''' holds only while the items are loaded in the same order as Globals.theSystem.ObretroPrefix.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return Globals.theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same offset as SelectedObretroPrefix: combo index 1 is BillingTypes(0), and the placeholder
    ''' gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex > 0 Then
                Return Globals.theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyLocationBillingTypeMarkUp() As LocationBillingTypeMarkUp
        Get
            Return _LocationBillingTypeMarkUp
        End Get
    End Property
#End Region


#Region "Private Sub"
    ''' <summary>
    ''' Expects the markup's Location, ObretroPrefix and BillingType to be set. Prefix and billing
    ''' type are shown as fixed labels, so only the rate can change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal LocationBillingTypeMarkUp As LocationBillingTypeMarkUp)
        _LocationBillingTypeMarkUp = LocationBillingTypeMarkUp
        CurrentMode = Mode.Edit
        lblLocation.Text = MyLocationBillingTypeMarkUp.Location.Description

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblObretroPrefix.Text = MyLocationBillingTypeMarkUp.ObretroPrefix.Name
        lblBillingType.Text = MyLocationBillingTypeMarkUp.BillingType.Name
        ' The stored Rate is converted to percentage text for editing. btnOK_Click converts it
        ' back with MarkupPercentageToDecimal.
        txtRate.Text = DecimalToMarkupPercentage(MyLocationBillingTypeMarkUp.Rate)
        tssLocationBillingTypeMarkUp.Text = String.Empty
        Show()
        txtRate.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType)
        CurrentMode = Mode.Add
        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then
            ' Matching is by display name, so if two prefixes share a name, IndexOf picks the
            ' first. SelectedObretroPrefix then maps to that first entry.
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If
        LoadBillingType()
        If Not BillingType Is Nothing Then
            cboBillingType.SelectedItem = BillingType.Name
        End If
        pnlAdd.Visible = True
        pnlEdit.Visible = False
        txtRate.Text = String.Empty
        ' Focus is set again after Show, once the form is visible.
        cboObretroPrefix.Focus()
        tssLocationBillingTypeMarkUp.Text = String.Empty
        Me.Show()
        cboObretroPrefix.Focus()
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each aObretroPrefix As ObretroPrefix In Globals.theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next
        ' Starting on the placeholder makes SelectedObretroPrefix return Nothing until the user
        ' picks an entry.
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Please Select -")
        For Each aBillingType As BillingType In Globals.theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next
        ' As with the prefixes, starting on the placeholder makes SelectedBillingType return
        ' Nothing until the user chooses.
        cboBillingType.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' The form is disposed, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' In Add mode the trimmed rate text is passed without conversion, while Edit mode
            ' converts it through MarkupPercentageToDecimal.
            Globals.theSystem.CurrentLocation.AddLocationBillingTypeMarkUp(SelectedObretroPrefix, SelectedBillingType, txtRate.Text.Trim)

        Else
            With MyLocationBillingTypeMarkUp
                ' The change is written into the object given to ShowEdit, and only once
                ' validation has passed. Cancel therefore leaves the object untouched.
                .Rate = MarkupPercentageToDecimal(txtRate.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        ' This gives live feedback only and does not block OK, which is why ValidateEntry repeats
        ' the numeric check. Empty text clears the message.
        If txtRate.Text.Trim.Length > 0 Then
            If Not CheckNumeric(txtRate.Text.Trim) Then
                tssLocationBillingTypeMarkUp.Text = "Rate must be numeric"
                txtRate.SelectAll()
                txtRate.Focus()
                Exit Sub
            End If
        End If
        tssLocationBillingTypeMarkUp.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Checks run in order: prefix, billing type, duplicate, then rate. The first failure shows its
    ''' message, focuses its control and returns False. Edit mode skips the first three because the
    ''' prefix and billing type are fixed.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Mode.Add Then
            If SelectedObretroPrefix Is Nothing Then
                tssLocationBillingTypeMarkUp.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
            If SelectedBillingType Is Nothing Then
                tssLocationBillingTypeMarkUp.Text = "Please select Billing Type"
                cboBillingType.SelectAll()
                cboBillingType.Focus()
                Return False
            End If
            ' For example, if the location already has a markup for prefix A with billing type B,
            ' adding A with B again is rejected here.
            If Not Globals.theSystem.CurrentLocation.GetLocationBillingTypeMarkUp(SelectedObretroPrefix, SelectedBillingType) Is Nothing Then
                tssLocationBillingTypeMarkUp.Text = "This Billing Type Mark Up is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        ' The rate is required in both modes. Blank text fails before the numeric check runs.
        If txtRate.Text.Trim.Length = 0 Then
            tssLocationBillingTypeMarkUp.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        Else
            If Not CheckNumeric(txtRate.Text.Trim) Then
                tssLocationBillingTypeMarkUp.Text = "Rate must be numeric"
                txtRate.SelectAll()
                txtRate.Focus()
                Return False
            End If
        End If

        Return True

    End Function
#End Region
End Class
