Option Explicit On
Option Strict On
Imports BrameVo


Public Class frmNationalServicePrefix
    ''' <summary>
    ''' Add creates a new prefix under the current location's country, while Edit only renames the
    ''' prefix passed to ShowEdit.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
    Private ReadOnly Property MyNationalServicePrefix() As NationalServicePrefix
        Get
            Return _NationalServicePrefix
        End Get
    End Property
    ''' <summary>
    ''' Combo index 0 is the placeholder, so index n maps to NationalServices(n - 1). For example,
    ''' index 3 gives NationalServices(2). This relies on LoadNationalService adding the names in
    ''' collection order.
    ''' </summary>
    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            If cboNationalService.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.NationalServices(cboNationalService.SelectedIndex - 1), NationalService)
        End Get
    End Property

    Private _NationalServicePrefix As NationalServicePrefix
    Private CurrentMode As Mode
    ''' <summary>
    ''' The prefix is shown in a read-only label, so it cannot be changed here. The field must be
    ''' assigned before LoadNationalService runs, because that method reads it to preselect the
    ''' service.
    ''' </summary>
    Friend Sub ShowEdit(ByVal NationalServicePrefix As NationalServicePrefix)
        _NationalServicePrefix = NationalServicePrefix
        CurrentMode = Mode.Edit
        lblPrefix.Visible = True
        txtPrefix.Visible = False
        lblCountry.Text = MyNationalServicePrefix.Country.Description
        lblPrefix.Text = MyNationalServicePrefix.Prefix
        txtName.Text = MyNationalServicePrefix.Name
        tssNationalServicePrefix.Text = String.Empty

        LoadNationalService()
        Me.Show()
        txtName.Focus()
    End Sub
    ''' <summary>
    ''' Leaves _NationalServicePrefix unassigned. The country shown comes from the current location,
    ''' which is also where btnOK adds the new prefix.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtPrefix.Visible = True
        lblPrefix.Visible = False
        lblCountry.Text = theSystem.CurrentLocation.City.Country.Description
        txtPrefix.Text = String.Empty
        txtName.Text = String.Empty
        tssNationalServicePrefix.Text = String.Empty
        LoadNationalService()
        Me.Show()
    End Sub
    ''' <summary>
    ''' Items are appended after the placeholder, so each service name sits one position after its
    ''' index in NationalServices.
    ''' </summary>
    Private Sub LoadNationalService()
        cboNationalService.Items.Add("- Please Select -")
        For Each obj As NationalService In theSystem.NationalServices
            cboNationalService.Items.Add(obj.Name)
        Next

        If CurrentMode = Mode.Add Then
            cboNationalService.SelectedIndex = 0
        Else
            ' Selects the item by matching its name text, not by its ID.
            cboNationalService.SelectedItem = MyNationalServicePrefix.NationalService.Name
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes and disposes the form without changing any data.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any failed check leaves the form open, with the reason shown in the status strip.
        If ValidateEntry() = False Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' In Add mode, ValidateEntry has already rejected a missing service, so
            ' SelectedNationalService is not Nothing here.
            theSystem.CurrentLocation.City.Country.AddNationalServicePrifix(SelectedNationalService.NationalServiceID, txtPrefix.Text.Trim, txtName.Text.Trim)
        Else
            ' Edit mode writes back only the trimmed name, so the combo choice is not applied.
            MyNationalServicePrefix.Name = txtName.Text.Trim
        End If

        Me.Close()
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' KeyUp fires after the typed character reaches Text, so this checks the text as it is
    ''' after the key. It only sets the status message and never blocks the key.
    ''' </summary>
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        ' An empty box clears the message, so blank input is reported only when OK is pressed.
        If txtPrefix.Text.Trim.Length > 0 AndAlso IsNumeric(txtPrefix.Text.Trim) = False Then
            tssNationalServicePrefix.Text = "Prefix must be numberic"
            txtPrefix.SelectAll()
            txtPrefix.Focus()
        Else
            tssNationalServicePrefix.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' The checks run only in Add mode, and Edit mode always passes. In Add mode they run in order,
    ''' and the first failure sets focus and returns False. The duplicate lookup runs before the
    ''' blank and numeric checks. For example, "12a" that matches no existing prefix, with a service
    ''' selected, fails at the IsNumeric check.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If (theSystem.CurrentLocation.City.Country.GetNationalServicePrefix(txtPrefix.Text.Trim) Is Nothing) = False Then
                tssNationalServicePrefix.Text = "Prefix in this Country is already existing in the system."
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

            If (SelectedNationalService Is Nothing) Then
                tssNationalServicePrefix.Text = "Please select National Service"
                cboNationalService.Focus()
                cboNationalService.Select()
                Return False
            End If
            If txtPrefix.Text.Trim.Length <= 0 Then
                tssNationalServicePrefix.Text = "Prefix cannot be blank"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If
            If IsNumeric(txtPrefix.Text.Trim) = False Then
                tssNationalServicePrefix.Text = "Prefix must be numberic or * or # only"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

            If txtName.Text.Trim.Length <= 0 Then
                tssNationalServicePrefix.Text = "Name cannot be blank"
                txtName.SelectAll()
                txtName.Focus()
                Return False
            End If

        End If
        Return True
    End Function

End Class
