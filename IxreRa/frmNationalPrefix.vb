' Adds a national prefix to the current location, or edits an existing one. ShowAdd or ShowEdit
' sets the mode and state, fills the controls through LoadNationalCallType, and shows the form. In
' the combo, a placeholder sits at index 0 ahead of the country's call types, and
' SelectedNationalCallType maps the selection back to that list. OK runs ValidateEntry, then
' either creates the prefix or changes the existing object in place, and closes and disposes the
' form.
Imports System.configuration.ConfigurationSettings
Imports BrameVo

Public Class frmNationalPrefix
    Private _NationalPrefix As NationalPrefix
    Private CurrentMode As Mode
    Private _DefaultNationalCallType As NationalCallType

    Private ReadOnly Property DefaultNationalCallType() As NationalCallType
        Get
            Return _DefaultNationalCallType
        End Get
    End Property
    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            ' Index 0 is the "- Please Select -" placeholder, which yields Nothing. Any other
            ' index is shifted down by one, so index 3 gives NationalCallTypes(2). Each mode reads
            ' the same country list that LoadNationalCallType filled in that mode.
            If cboNationalCallType.SelectedIndex > 0 Then
                If Me.CurrentMode = frmNationalPrefix.Mode.Edit Then
                    Return CType(MyNationalPrefix.Location.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1), NationalCallType)
                Else
                    Return CType(theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1), NationalCallType)
                End If
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property MyNationalPrefix() As NationalPrefix
        Get
            Return Me._NationalPrefix
        End Get
    End Property
    Private Enum Mode
        Add
        Edit
    End Enum
    Friend Sub ShowEdit(ByVal NationalPrefix As NationalPrefix)
        ' The prefix and the Edit mode must be set before LoadNationalCallType, because it reads
        ' both to choose which list to fill and what to preselect.
        Me._NationalPrefix = NationalPrefix
        Me.CurrentMode = frmNationalPrefix.Mode.Edit
        Me.LoadNationalCallType()
        Me.lblPrefix.Visible = True
        ' In edit mode the prefix shows only as a label, so it can't be changed. Only the call
        ' type, name and description are saved.
        Me.txtPrefix.Visible = False
        Me.lblLocation.Text = MyNationalPrefix.Location.Description
        Me.lblPrefix.Text = MyNationalPrefix.Prefix
        Me.txtName.Text = MyNationalPrefix.Name
        Me.txtDescription.Text = MyNationalPrefix.Description
        Me.tssNationalPrefix.Text = String.Empty
        Me.Show()
        Me.cboNationalCallType.Focus()
    End Sub
    Friend Sub ShowAdd(ByVal DefaultNationalCallType As NationalCallType)
        Me.CurrentMode = frmNationalPrefix.Mode.Add
        Me._DefaultNationalCallType = DefaultNationalCallType
        Me.lblPrefix.Visible = False
        Me.txtPrefix.Visible = True
        Me.lblLocation.Text = theSystem.CurrentLocation.Description
        Me.LoadNationalCallType()
        Me.txtPrefix.Text = String.Empty
        Me.txtName.Text = String.Empty
        Me.txtDescription.Text = String.Empty
        Me.tssNationalPrefix.Text = String.Empty
        Me.Show()
    End Sub
    Private Sub LoadNationalCallType()
        ' The placeholder is added first so it takes index 0, which the index offset in
        ' SelectedNationalCallType depends on.
        Me.cboNationalCallType.Items.Add("- Please Select -")
        If Me.CurrentMode = frmNationalPrefix.Mode.Add Then
            For Each nct As NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
                Me.cboNationalCallType.Items.Add(nct.Name)
            Next
            If Me.cboNationalCallType.Items.Count > 0 Then
                If Not Me.DefaultNationalCallType Is Nothing Then
                    ' Matching is by display name, so the preselection relies on call type names
                    ' being the strings in the list.
                    Me.cboNationalCallType.SelectedItem = Me.DefaultNationalCallType.Name
                Else
                    Me.cboNationalCallType.SelectedIndex = 0
                End If
            End If
        ElseIf Me.CurrentMode = frmNationalPrefix.Mode.Edit Then
            For Each nct As NationalCallType In MyNationalPrefix.Location.City.Country.NationalCallTypes
                Me.cboNationalCallType.Items.Add(nct.Name)
            Next
            ' Preselects the prefix's current call type by its name.
            Me.cboNationalCallType.SelectedItem = MyNationalPrefix.NationalCallType.Name
        End If

    End Sub
    
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' The form is disposed on close, so each add or edit uses a new instance.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not Me.ValidateEntry() Then
            Exit Sub
        End If
        If Me.CurrentMode = frmNationalPrefix.Mode.Add Then
            ' All text values are trimmed before saving. The prefix was already checked for
            ' duplicates, blanks and allowed characters in ValidateEntry.
            theSystem.CurrentLocation.AddNationalPrefix(Me.txtName.Text.Trim, Me.txtPrefix.Text.Trim, Me.txtDescription.Text.Trim, Me.SelectedNationalCallType)
        Else
            With MyNationalPrefix
                ' The changes are written straight onto the NationalPrefix object passed to
                ' ShowEdit. No separate save call is made here.
                .NationalCallType = Me.SelectedNationalCallType
                .Name = Me.txtName.Text.Trim
                .Description = Me.txtDescription.Text.Trim
            End With
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        ' KeyUp runs after the typed character reaches the box, so this checks the text as it
        ' is after the keystroke. The key itself is never blocked; only a message is shown.
        If Not CheckPrefix(txtPrefix.Text.Trim) Then
            Me.tssNationalPrefix.Text = "Prefix must be numberic or * or # only"
            txtPrefix.SelectAll()
            txtPrefix.Focus()
        Else
            Me.tssNationalPrefix.Text = String.Empty
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = frmNationalPrefix.Mode.Add Then
            ' Checks run in order, and the first failure sets the status message, focuses the
            ' field and stops. The duplicate lookup runs before the blank check, so an empty
            ' trimmed prefix is looked up first.
            If Not theSystem.CurrentLocation.GetNationalPrefix(Me.txtPrefix.Text.Trim) Is Nothing Then
                Me.tssNationalPrefix.Text = "Prefix in this Location is already existing in the system."
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            ElseIf Me.txtPrefix.Text.Trim.Length <= 0 Then
                Me.tssNationalPrefix.Text = "Prefix cannot be blank"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            ElseIf Not CheckPrefix(Me.txtPrefix.Text.Trim) Then
                Me.tssNationalPrefix.Text = "Prefix must be numberic or * or # only"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If
        End If
        ' Applies in both modes. A placeholder selection gives Nothing, so the user must pick a
        ' real call type.
        If SelectedNationalCallType Is Nothing Then
            Me.tssNationalPrefix.Text = "Please select National Call Type"
            Me.cboNationalCallType.SelectAll()
            Me.cboNationalCallType.Focus()
            Return False
        ElseIf Me.txtName.Text.Trim.Length <= 0 Then
            Me.tssNationalPrefix.Text = "Name cannot be blank"
            Me.txtName.SelectAll()
            Me.txtName.Focus()
            Return False
        Else
            Return True
        End If
    End Function

End Class
