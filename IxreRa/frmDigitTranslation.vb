' Dialog that adds a digit translation to the current location or changes the target digits of an
' existing one. ShowAdd or ShowEdit must be called first, since they set the mode and choose which
' DigitFrom control is visible. OK runs ValidateEntry, then either adds through
' theSystem.CurrentLocation or writes DigitTo onto the held object. The KeyUp handlers give live
' feedback in the status strip using the same CheckPrefix test.
Imports BrameVo.Constants
Public Class frmDigitTranslation
    ''' <summary>
    ''' Set only by ShowEdit; in Add mode it is left as it was and not read.
    ''' </summary>
    Private _DigitTranslation As BrameVo.DigitTranslation
    Private ReadOnly Property MyDigitTranslation() As BrameVo.DigitTranslation
        Get
            Return _DigitTranslation
        End Get
    End Property
    Private Enum Mode
        Add = 0
        [Edit] = 1
    End Enum
    ''' <summary>
    ''' Defaults to Add (0) until ShowAdd or ShowEdit runs.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' DigitFrom goes into a read-only label, so in Edit mode only DigitTo can change; OK writes
    ''' straight onto the object passed in.
    ''' </summary>
    Friend Sub ShowEdit(ByVal DigitTranslation As BrameVo.DigitTranslation)
        _DigitTranslation = DigitTranslation
        CurrentMode = Mode.Edit
        lblDigitFrom.Visible = True
        txtDigitFrom.Visible = False
        lblDigitFrom.Text = MyDigitTranslation.DigitFrom
        txtDigitTo.Text = MyDigitTranslation.DigitTo
        txtDigitFrom.Visible = False
        tssDigitTranslation.Text = String.Empty
        Me.Show()
        txtDigitTo.Focus()
    End Sub
    ''' <summary>
    ''' Clears both boxes and the status text so a reused form starts empty.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        lblDigitFrom.Visible = False
        txtDigitFrom.Visible = True
        txtDigitFrom.Text = String.Empty
        txtDigitTo.Text = String.Empty
        tssDigitTranslation.Text = String.Empty
        Me.Show()
        txtDigitFrom.Focus()
    End Sub

    ''' <summary>
    ''' Nothing is saved; the form is disposed and cannot be shown again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Exit Sub skips the Close below, so a failed check leaves the form open showing its
            ' message.
            If Not ValidateEntry() Then Exit Sub
            If CurrentMode = Mode.Add Then
                theSystem.CurrentLocation.AddDigitTranslation(txtDigitFrom.Text.Trim, txtDigitTo.Text.Trim)
            Else
                MyDigitTranslation.DigitTo = txtDigitTo.Text.Trim
            End If
        Catch ex As Exception
            CBSMessageBox.Show("Error:" & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyUp fires after the typed character reaches Text, so this checks the text as it stands
    ''' after the key; the full value is checked again in ValidateEntry.
    ''' </summary>
    Private Sub txtDigitFrom_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDigitFrom.KeyUp
        If Not CheckPrefix(txtDigitFrom.Text.Trim) Then
            tssDigitTranslation.Text = "Digit From must be numberic or * or # only"
            txtDigitFrom.SelectAll()
            txtDigitFrom.Focus()
        Else
            tssDigitTranslation.Text = String.Empty
        End If
    End Sub

    Private Sub txtDigitTo_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDigitTo.KeyUp
        If Not CheckPrefix(txtDigitTo.Text.Trim) Then
            tssDigitTranslation.Text = "Digit To must be numberic or * or # only"
            txtDigitTo.SelectAll()
            txtDigitTo.Focus()
        Else
            tssDigitTranslation.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Stops at the first failure, putting its message in the status strip and focusing that box.
    ''' DigitFrom is checked only in Add mode, in order blank, CheckPrefix, duplicate; DigitTo is
    ''' checked in both modes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If txtDigitFrom.Text.Trim.Length <= 0 Then
                tssDigitTranslation.Text = "Digit From cannot be blank"
                txtDigitFrom.SelectAll()
                txtDigitFrom.Focus()
                Return False
            End If
            If Not CheckPrefix(txtDigitFrom.Text.Trim) Then
                tssDigitTranslation.Text = "Digit From must be numeric * or # only"
                txtDigitFrom.SelectAll()
                txtDigitFrom.Focus()
                Return False
            End If
            ' For example, if the location already has a translation for "9", adding "9" again is
            ' refused here.
            If theSystem.CurrentLocation.GetDigitTranslation(txtDigitFrom.Text.Trim) IsNot Nothing Then
                tssDigitTranslation.Text = "Digit From is already existing in the system"
                txtDigitFrom.SelectAll()
                txtDigitFrom.Focus()
                Return False
            End If
        End If
        If txtDigitTo.Text.Trim.Length <= 0 Then
            tssDigitTranslation.Text = "Digit To cannot be blank"
            txtDigitTo.SelectAll()
            txtDigitTo.Focus()
            Return False
        End If
        If Not CheckPrefix(txtDigitTo.Text.Trim) Then
            tssDigitTranslation.Text = "Digit To must be numeric * or # only"
            txtDigitTo.SelectAll()
            txtDigitTo.Focus()
            Return False
        End If
        Return True
    End Function

End Class
