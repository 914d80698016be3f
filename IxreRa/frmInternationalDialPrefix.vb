''' <summary>
''' A form for adding a new international dial prefix to the current location's country, or for
''' changing the description of an existing one. The caller opens it through ShowAdd or ShowEdit.
''' Each sets the shared CurrentMode field and shows either the editable prefix text box or the
''' read-only prefix label. ShowEdit also keeps the passed prefix object. OK runs ValidateEntry,
''' then either asks the country to add the prefix or writes the trimmed description back to the
''' kept object. Validation messages appear in the status strip label.
''' </summary>
Public Class frmInternationalDialPrefix

    ' Enums
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    ' Objects
    Private _InternationalDialPrefix As BrameVo.InternationalDialPrefix
    Private ReadOnly Property MyInternationalDialPrefix() As BrameVo.InternationalDialPrefix
        Get
            Return _InternationalDialPrefix
        End Get
    End Property

    ' Variables
    Private CurrentMode As Mode

#Region " Show "


    ''' <summary>
    ''' In edit mode the prefix is shown as a fixed label, so only the description can change. Focus
    ''' is set after Show because a control on a form that is not yet visible cannot take focus.
    ''' </summary>
    Friend Sub ShowEdit(ByVal InternationalDialPrefix As BrameVo.InternationalDialPrefix)
        _InternationalDialPrefix = InternationalDialPrefix
        CurrentMode = Mode.Edit
        lblPrefix.Visible = True
        txtPrefix.Visible = False
        lblCountry.Text = MyInternationalDialPrefix.Country.Description
        lblPrefix.Text = MyInternationalDialPrefix.Prefix
        txtDescription.Text = MyInternationalDialPrefix.Description
        tssInternationalDialPrefix.Text = String.Empty
        Me.Show()
        txtDescription.Focus()
    End Sub

    ''' <summary>
    ''' Add mode works on the country of theSystem.CurrentLocation's city rather than on a passed
    ''' object, and leaves _InternationalDialPrefix unchanged.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtPrefix.Visible = True
        lblPrefix.Visible = False
        lblCountry.Text = theSystem.CurrentLocation.City.Country.Description
        txtPrefix.Text = String.Empty
        txtDescription.Text = String.Empty
        tssInternationalDialPrefix.Text = String.Empty
        Me.Show()
    End Sub

#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' If ValidateEntry fails, the form stays open for correction. Otherwise the form closes after
    ''' the save attempt, including when the save threw and its message was shown. In add mode the
    ''' prefix is trimmed but the description is passed as typed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            If Not ValidateEntry() Then
                Exit Sub
            End If
            If CurrentMode = Mode.Add Then
                theSystem.CurrentLocation.City.Country.AddInternationalDialPrefix(txtPrefix.Text.Trim(), txtDescription.Text)
            Else
                ' Update
                MyInternationalDialPrefix.Description = txtDescription.Text.Trim()
            End If
        Catch ex As Exception
            CBSMessageBox.Show("Error:" & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyUp fires after the pressed key reaches Text, so this checks the text typed so far.
    ''' </summary>
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        If CheckPrefix(txtPrefix.Text.Trim()) Then
            tssInternationalDialPrefix.Text = String.Empty
        Else
            tssInternationalDialPrefix.Text = "Prefix must be numberic or * or # only"
            txtPrefix.SelectAll()
            txtPrefix.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only add mode is checked, so edit mode always returns True. The checks run in order:
    ''' duplicate, then blank, then characters. The first failure writes its message, selects the
    ''' prefix text and returns False. For example, " 44 " is reported as existing when the country
    ''' already holds "44".
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If theSystem.CurrentLocation.City.Country.GetInternationalDialPrefix(txtPrefix.Text.Trim()) IsNot Nothing Then
                tssInternationalDialPrefix.Text = "Prefix in this Country is already existing in the system."
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

            If txtPrefix.Text.Trim().Length <= 0 Then
                tssInternationalDialPrefix.Text = "Prefix cannot be blank"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If
            If CheckPrefix(txtPrefix.Text.Trim()) = False Then
                tssInternationalDialPrefix.Text = "Prefix must be numberic or * or # only"
                txtPrefix.SelectAll()
                txtPrefix.Focus()
                Return False
            End If

        End If
        Return True
    End Function
End Class
