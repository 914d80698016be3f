' Adds a new ISO country or edits the name of an existing one. Callers open it with ShowEdit or
' ShowAdd, which set the mode, fill the text boxes and clear the status text. OK validates, then
' either adds through theSystem or writes the trimmed name onto the held country; both OK and
' Cancel close and dispose the form.
Imports BrameVo
Public Class frmISOCountry
    Private ReadOnly Property MyISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
    End Property

    Private Enum Mode
        Add
        Edit
    End Enum

    Private _ISOCountry As ISOCountry
    Private CurrentMode As Mode

    ''' <summary>
    ''' Keeps a reference to the passed country; the code box is shown but never written back, so OK
    ''' changes only the name.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ISOCountry As ISOCountry)
        _ISOCountry = ISOCountry
        CurrentMode = Mode.Edit
        txtISOCountryCode.Text = MyISOCountry.ISOCountryCode
        txtCountryName.Text = MyISOCountry.CountryName
        tssISOCountry.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Leaves _ISOCountry as it was; MyISOCountry is read only in Edit mode.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtISOCountryCode.Text = String.Empty
        txtCountryName.Text = String.Empty
        tssISOCountry.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, with the message in the status strip.
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            theSystem.AddISOCountry(txtISOCountryCode.Text.Trim(), txtCountryName.Text.Trim())
        Else
            MyISOCountry.CountryName = txtCountryName.Text.Trim()
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' In Edit mode every check is skipped and True is returned.
        If CurrentMode = Mode.Add Then
            If txtISOCountryCode.Text.Trim.Length <= 0 Then
                tssISOCountry.Text = "ISO Country Code cannot be blank"
                txtISOCountryCode.SelectAll()
                txtISOCountryCode.Focus()
                Return False
            ElseIf txtISOCountryCode.Text.Trim.Length <> 2 Then
                tssISOCountry.Text = "ISO Country Code must be 2 characters"
                txtISOCountryCode.SelectAll()
                txtISOCountryCode.Focus()
                Return False
            ElseIf Not ZALDEZOSystem.GetISOCountry(txtISOCountryCode.Text.Trim()) Is Nothing Then
                tssISOCountry.Text = "This ISO Country is already existed"
                txtISOCountryCode.SelectAll()
                txtISOCountryCode.Focus()
                Return False
            ElseIf txtCountryName.Text.Trim.Length <= 0 Then
                tssISOCountry.Text = "Country Name cannot be blank"
                txtCountryName.SelectAll()
                txtCountryName.Focus()
                Return False
            End If
        End If
        Return True
    End Function

End Class
