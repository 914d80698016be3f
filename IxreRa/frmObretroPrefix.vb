' A form for adding a new ObretroPrefix or renaming an existing one. Callers open it with ShowAdd
' or ShowEdit, which set CurrentMode and choose which prefix control is visible before showing the
' window. btnOK_Click runs ValidateEntry, then either passes the trimmed text to
' theSystem.AddObretroPrefix or writes the name onto the held object. The form closes and disposes
' itself after Cancel or after OK, unless validation fails.
Imports System.Windows.Forms
Imports BrameVo

Public Class frmObretroPrefix

    Private Enum Mode
        Add = 0
        Edit
    End Enum

    Private _ObretroPrefix As BrameVo.ObretroPrefix
    ''' <summary>
    ''' Add is 0, so this is Mode.Add until ShowEdit sets it.
    ''' </summary>
    Private CurrentMode As Mode
    Private ReadOnly Property MyObretroPrefix() As BrameVo.ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property

    ''' <summary>
    ''' The prefix is shown in a label, so in Edit mode only the name can change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ObretroPrefix As BrameVo.ObretroPrefix)
        _ObretroPrefix = ObretroPrefix
        CurrentMode = Mode.Edit
        txtPrefix.Visible = False
        lblPrefix.Visible = True
        lblPrefix.Text = MyObretroPrefix.Prefix
        txtName.Text = MyObretroPrefix.Name
        tssObretroPrefix.Text = String.Empty
        Show()
        txtName.Focus()
    End Sub

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        lblPrefix.Visible = False
        txtPrefix.Visible = True
        txtPrefix.Text = String.Empty
        txtName.Text = String.Empty
        tssObretroPrefix.Text = String.Empty
        Show()
        txtPrefix.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' If validation fails, the form stays open with the message in the status strip. Every
            ' other path, including an exception, reaches Close and Dispose below.
            If Not ValidateEntry() Then Exit Sub

            If CurrentMode = Mode.Add Then
                theSystem.AddObretroPrefix(txtName.Text.Trim, txtPrefix.Text.Trim)
            Else
                ' The edit is written to the object passed to ShowEdit; theSystem is not called.
                MyObretroPrefix.Name = txtName.Text.Trim
            End If

        Catch ex As Exception
            CBSMessageBox.Show("Error:" & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyUp fires after the typed character reaches Text, so this checks the prefix as it
    ''' stands after the key.
    ''' </summary>
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        If Not CheckPrefix(txtPrefix.Text.Trim) Then
            tssObretroPrefix.Text = "Prefix must be numberic or * or # only"
            txtPrefix.SelectAll()
            txtPrefix.Focus()
        Else
            tssObretroPrefix.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Prefix checks run only in Add mode: format first, then duplicates. The name check runs in
    ''' both modes. The first failure sets the status text and selects and focuses its box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Mode.Add Then
            If Not CheckPrefix(txtPrefix.Text.Trim) Then
                tssObretroPrefix.Text = "Prefix must be numberic or * or # only"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

            ' Looks up the same trimmed text that AddObretroPrefix is given.
            If theSystem.GetObretroPrefix(txtPrefix.Text.Trim) IsNot Nothing Then
                tssObretroPrefix.Text = "Obretro Prefix is already existing in the system"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If
        End If

        ' Because of Trim, a name of "   " has length 0 and is rejected as blank.
        If txtName.Text.Trim.Length <= 0 Then
            tssObretroPrefix.Text = "Service Name cannot be blank"
            txtName.SelectAll()
            txtName.Focus()
            Return False
        End If

        Return True
    End Function


End Class
