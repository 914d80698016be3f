' Runs a form that either creates a minimum call charge for the current location or changes the
' amount of an existing one, and CurrentMode records which of the two it is doing. ShowAdd or
' ShowEdit opens the form, and each sets the mode and fills the labels or combos first. On OK,
' ValidateEntry runs before anything is saved. In Add mode the chosen prefix and billing type are
' read from combo positions and passed to the current location's AddLocationMinimumCallCharge,
' while Edit mode only overwrites Amount on the held object. OK and Cancel both close and dispose
' the form, so each instance serves one add or one edit.
Imports BrameVo

''' <summary>
''' Adds or edits one location's minimum call charge, keyed by a Obretro prefix and a billing type.
''' </summary>
Public Class frmLocationMinimumCallCharge

#Region "Private Enum"
    ''' <summary>
    ''' In Add mode ValidateEntry also requires a prefix, a billing type and no existing charge for
    ''' that pair, while Edit checks only the amount.
    ''' </summary>
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
#End Region

#Region "Member Variables"
    ''' <summary>
    ''' Set only by ShowEdit, and read only on the Edit path.
    ''' </summary>
    Private _LocationMinimumCallCharge As LocationMinimumCallCharge
    Private CurrentMode As Mode
#End Region

#Region "Properties"
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' A SelectedIndex of -1 (no item) is also caught here, and ValidateEntry treats
            ' Nothing as no selection.
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Index 0 of the combo is the "- Please Select -" placeholder, so subtracting one
                ' maps a combo index to its position in ObretroPrefix. This only holds while
                ' LoadObretroPrefix adds the names in the same order as that collection.
                Return Globals.theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' The same offset rule as SelectedObretroPrefix applies, and it depends on the
                ' order LoadBillingType uses.
                Return Globals.theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property MyLocationMinimumCallCharge() As LocationMinimumCallCharge
        Get
            Return _LocationMinimumCallCharge
        End Get
    End Property

#End Region

#Region "Public Methods"
    ''' <summary>
    ''' The prefix and billing type are shown as fixed labels because only the amount can change,
    ''' and OK edits the passed object in place.
    ''' </summary>
    Friend Overloads Sub ShowEdit(ByVal LocationMinimumCallCharge As LocationMinimumCallCharge)
        _LocationMinimumCallCharge = LocationMinimumCallCharge

        CurrentMode = Me.Mode.Edit
        lblLocation.Text = MyLocationMinimumCallCharge.Location.Description
        pnlAdd.Visible = False
        pnlEdit.Visible = True
        lblObretroPrefix.Text = MyLocationMinimumCallCharge.ObretroPrefix.Name
        lblBillingType.Text = MyLocationMinimumCallCharge.BillingType.Name
        txtMinCallCharge.Text = MyLocationMinimumCallCharge.Amount
        txtMinCallCharge.Focus()
        tssLocationMinimumCallCharge.Text = String.Empty

        Me.Show()
    End Sub

    Friend Overloads Sub ShowAdd(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType)
        CurrentMode = Me.Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False
        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        ' Loading clears the items and resets the index to 0, so it must run before the
        ' preselection on the next line.
        LoadObretroPrefix()
        ' A match is made by name, so when two prefixes share a name the first one in the list is
        ' selected.
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name()
        LoadBillingType()
        If Not BillingType Is Nothing Then cboBillingType.SelectedItem = BillingType.Name()
        txtMinCallCharge.Text = String.Empty
        tssLocationMinimumCallCharge.Text = String.Empty

        Me.Show()
        cboObretroPrefix.Focus()
    End Sub
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' The list is rebuilt as the placeholder followed by the prefix names in collection order,
    ''' which is the order SelectedObretroPrefix relies on.
    ''' </summary>
    Private Sub LoadObretroPrefix()
        Dim vObretroPrefix As ObretroPrefix

        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each vObretroPrefix In Globals.theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(vObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        Dim vBillingType As BillingType

        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Please Select -")
        For Each vBillingType In Globals.theSystem.BillingTypes
            cboBillingType.Items.Add(vBillingType.Name)
        Next
        cboBillingType.SelectedIndex = 0
    End Sub
#End Region

#Region " Control Event Handlers"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' ValidateEntry has already set the message and focus, so the form simply stays open.
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Me.Mode.Add Then
            ' ValidateEntry has checked the trimmed text, so for example " 1.50 " becomes "1.50"
            ' and then 1.5.
            Globals.theSystem.CurrentLocation.AddLocationMinimumCallCharge(SelectedObretroPrefix, SelectedBillingType, CDec(txtMinCallCharge.Text.Trim()))
        Else
            With MyLocationMinimumCallCharge
                ' Only Amount is written, and the prefix and billing type of the edited charge
                ' stay as they were.
                .Amount = CDec(txtMinCallCharge.Text.Trim())

            End With
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub txtMinCallCharge_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMinCallCharge.KeyUp
        ' A blank box clears the message here, because a blank amount is reported only by
        ' ValidateEntry when OK is pressed.
        If txtMinCallCharge.Text.Trim().Length > 0 AndAlso Not IsNumeric(txtMinCallCharge.Text.Trim()) Then
            tssLocationMinimumCallCharge.Text = "Min. Call Charge must be numeric"
            txtMinCallCharge.SelectAll()
            txtMinCallCharge.Focus()
            Exit Sub
        Else
            tssLocationMinimumCallCharge.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The checks run as prefix, billing type and duplicate (Add only), then amount, and the first
    ''' failure sets the status text, focuses its control and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Me.Mode.Add Then
            If SelectedObretroPrefix Is Nothing Then
                tssLocationMinimumCallCharge.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            If SelectedBillingType Is Nothing Then
                tssLocationMinimumCallCharge.Text = "Please select Billing Type"
                cboBillingType.SelectAll()
                cboBillingType.Focus()
                Return False
            End If

            ' If the current location already holds a charge for this prefix and billing type
            ' pair, the add is refused.
            If Not Globals.theSystem.CurrentLocation.GetLocationMinimumCallCharge _
            (SelectedObretroPrefix, SelectedBillingType) Is Nothing Then
                tssLocationMinimumCallCharge.Text = "This Location Minimum Call Charge is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        ' For example, "   " trims to length 0 and gives the blank message, while "abc" fails the
        ' numeric check below.
        If txtMinCallCharge.Text.Trim().Length <= 0 Then
            tssLocationMinimumCallCharge.Text = "Min. Call Charge cannot be blank"
            txtMinCallCharge.SelectAll()
            txtMinCallCharge.Focus()
            Return False
        ElseIf Not IsNumeric(txtMinCallCharge.Text.Trim()) Then
            tssLocationMinimumCallCharge.Text = "Min. Call Charge must be numeric"
            txtMinCallCharge.SelectAll()
            txtMinCallCharge.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
