' A Windows Forms dialog that adds or edits a location's minimum call duration, keyed by an
' Obretro prefix and a billing type. ShowAdd fills both combo boxes from theSystem's collections,
' optionally preselects given entries and shows the add panel. ShowEdit keeps the passed record,
' shows its prefix and billing type as labels and prefills the duration. The mode set by whichever
' Show method ran decides what OK does: Add validates the selections and uniqueness, then has the
' current location create the record, while Edit only validates the duration and writes it to the
' held record.
Option Strict On
Option Explicit On

Imports BrameVo

Public Class frmLocationMinimumCallDuration

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before the form is shown; ValidateEntry and btnOK_Click branch on
    ''' it.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum


#Region "Private Attributes"
    ''' <summary>
    ''' Set only by ShowEdit, so in Add mode it stays Nothing and MyLocationMinimumCallDuration is
    ''' only read in Edit mode.
    ''' </summary>
    Private _LocationMinimumCallDuration As LocationMinimumCallDuration
    Private CurrentMode As Mode

#End Region

#Region "Private Function"

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Index 0 is the "- Please Select -" entry, so a selection there (or -1 for none)
            ' means no prefix. Item N maps to collection entry N-1, which relies on
            ' LoadObretroPrefix adding names in collection order.
            If Me.cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.ObretroPrefix(Me.cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Same offset-by-one mapping as SelectedObretroPrefix, relying on LoadBillingType
            ' adding names in BillingTypes order; selected index 3 returns BillingTypes(2).
            If Me.cboBillingType.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.BillingTypes(Me.cboBillingType.SelectedIndex - 1), BillingType)
        End Get
    End Property


    Private ReadOnly Property MyLocationMinimumCallDuration() As LocationMinimumCallDuration
        Get
            Return _LocationMinimumCallDuration
        End Get
    End Property

#End Region

#Region "Inheritants"
    Friend Sub ShowEdit(ByVal LocationMinimumCallDuration As LocationMinimumCallDuration)

        Me._LocationMinimumCallDuration = LocationMinimumCallDuration

        Me.CurrentMode = Mode.Edit

        ' Edit mode shows the record's own Location, while ShowAdd uses theSystem.CurrentLocation.
        Me.lblLocation.Text = Me.MyLocationMinimumCallDuration.Location.Description


        ' The key of an existing record is shown only as labels, so it cannot change here, and
        ' ValidateEntry skips the selection checks in this mode.
        Me.pnlAdd.Visible = False
        Me.pnlEdit.Visible = True

        Me.lblObretroPrefix.Text = Me.MyLocationMinimumCallDuration.ObretroPrefix.Name
        Me.lblBillingType.Text = Me.MyLocationMinimumCallDuration.BillingType.Name

        ' Shown as text; btnOK_Click converts it back to Integer.
        Me.txtMinCallDuration.Text = CType(Me.MyLocationMinimumCallDuration.Duration, String)

        Me.tssLocationMinimumCallDuration.Text = String.Empty

        Me.Show()
        Me.txtMinCallDuration.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType)

        Me.CurrentMode = Mode.Add

        Me.lblLocation.Text = theSystem.CurrentLocation.Description

        Me.LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then
            ' Items are name strings, so selection matches by name; with two equal names the first
            ' one is selected.
            Me.cboObretroPrefix.SelectedItem = ObretroPrefix.Name()
        End If

        Me.LoadBillingType()
        If Not BillingType Is Nothing Then
            Me.cboBillingType.SelectedItem = BillingType.Name()
        End If

        Me.pnlAdd.Visible = True
        Me.pnlEdit.Visible = False

        Me.txtMinCallDuration.Text = String.Empty

        Me.tssLocationMinimumCallDuration.Text = String.Empty

        Me.Show()
        Me.cboObretroPrefix.Focus()

    End Sub
#End Region

#Region " Private Sub "

    ''' <summary>
    ''' Rebuilds the list on each call so item positions line up with theSystem.ObretroPrefix;
    ''' resetting to index 0 leaves no prefix selected until the user picks one.
    ''' </summary>
    Private Sub LoadObretroPrefix()

        Dim ObretroPrefix As ObretroPrefix

        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("- Please Select -")

        For Each ObretroPrefix In theSystem.ObretroPrefix()
            Me.cboObretroPrefix.Items.Add(ObretroPrefix.Name())
        Next

        Me.cboObretroPrefix.SelectedIndex = 0

    End Sub

    Private Sub LoadBillingType()
        Dim BillingType As BillingType

        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Please Select -")

        For Each BillingType In theSystem.BillingTypes()
            Me.cboBillingType.Items.Add(BillingType.Name())
        Next

        Me.cboBillingType.SelectedIndex = 0
    End Sub

#End Region


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is disposed after either button, so it is not reused.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Save the Location Minimum Call Duration record

        If Not Me.ValidateEntry Then Return
        Dim MinimumCallDuration As BrameVo.LocationMinimumCallDuration

        If Me.CurrentMode = Mode.Add Then
            ' ValidateEntry has already ensured the trimmed text is numeric and whole, so "15" or
            ' "15.0" both become 15.
            theSystem.CurrentLocation.AddLocationMinimumCallDuration(Me.SelectedObretroPrefix, Me.SelectedBillingType, CType(Me.txtMinCallDuration.Text.Trim, Integer))
        Else
            MinimumCallDuration = Me.MyLocationMinimumCallDuration
            ' Edit changes the held record in place; no separate save call follows here.
            MinimumCallDuration.Duration = CType(Me.txtMinCallDuration.Text.Trim(), Integer)
            MinimumCallDuration = Nothing
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Gives feedback after each key release only and does not block OK, which relies on
    ''' ValidateEntry; empty text clears the message.
    ''' </summary>
    Private Sub txtMinCallDuration_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMinCallDuration.KeyUp
        If Me.txtMinCallDuration.Text.Trim.Length > 0 AndAlso Not IsNumeric(Me.txtMinCallDuration.Text.Trim) Then
            Me.tssLocationMinimumCallDuration.Text = "Min. Call Duration must be numeric"
            Me.txtMinCallDuration.SelectAll()
            Me.txtMinCallDuration.Focus()
        Else
            Me.tssLocationMinimumCallDuration.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first failing check, putting its message in the status strip and focusing the
    ''' control at fault.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If Me.CurrentMode = Mode.Add Then

            If Me.SelectedObretroPrefix Is Nothing Then
                Me.tssLocationMinimumCallDuration.Text = "Please select Obretro Prefix"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If

            If Me.SelectedBillingType Is Nothing Then
                Me.tssLocationMinimumCallDuration.Text = "Please select Billing Type"
                Me.cboBillingType.SelectAll()
                Me.cboBillingType.Focus()
                Return False
            End If

            ' Refuses a second record for the same prefix and billing type pair at the current
            ' location.
            If Not theSystem.CurrentLocation.GetLocationMinimumCallDuration(Me.SelectedObretroPrefix, Me.SelectedBillingType) Is Nothing Then
                Me.tssLocationMinimumCallDuration.Text = "This Location Minimum Call Duration is already existing in the system"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If
        End If

        If Me.txtMinCallDuration.Text.Trim.Length <= 0 Then
            Me.tssLocationMinimumCallDuration.Text = "Min. Call Duration cannot be blank"
            Me.txtMinCallDuration.SelectAll()
            Me.txtMinCallDuration.Focus()
            Return False
        End If

        ' Compares against Math.Floor to reject fractions: "7.5" fails since Floor gives 7, while
        ' "7" and "7.0" pass; OrElse keeps CDbl from running on non-numeric text.
        If Not IsNumeric(Me.txtMinCallDuration.Text.Trim) OrElse CDbl(Me.txtMinCallDuration.Text.Trim) <> Math.Floor(CDbl(Me.txtMinCallDuration.Text.Trim)) Then
            Me.tssLocationMinimumCallDuration.Text = "Min. Call Duration must be a whole number"
            Me.txtMinCallDuration.SelectAll()
            Me.txtMinCallDuration.Focus()
            Return False
        End If

        Return True

    End Function
End Class
