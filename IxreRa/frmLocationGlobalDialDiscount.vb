''' <summary>
''' A dialog that adds a global dial discount to the current location or changes the rate of an
''' existing one. ShowAdd or ShowEdit sets the mode, fills the controls and shows the form.
''' btnOK_Click runs ValidateEntry, then either passes a new prefix and rate to the current location
''' or writes the converted rate onto the record given to ShowEdit. Key-up handlers give early
''' feedback in the status strip. Cancel and a successful OK both close and dispose the form.
''' </summary>
Public Class frmLocationGlobalDialDiscount

    ''' <summary>
    ''' Set only by ShowEdit and read only in Edit mode; in Add mode it is never assigned.
    ''' </summary>
    Private _GlobalDialDiscount As BrameVo.LocationGlobalDialDiscount

    Private Enum Mode
        Add
        Edit
    End Enum
    Private ReadOnly Property MyGlobalDialDiscount() As BrameVo.LocationGlobalDialDiscount
        Get
            Return Me._GlobalDialDiscount
        End Get
    End Property

    ''' <summary>
    ''' Decides whether the prefix is editable, whether ValidateEntry checks it, and whether OK adds
    ''' or updates.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Sub ShowEdit(ByVal GlobalDialDiscount As BrameVo.LocationGlobalDialDiscount)
        Me._GlobalDialDiscount = GlobalDialDiscount
        Me.CurrentMode = Mode.Edit

        Me.lblLocation.Text = Me.MyGlobalDialDiscount.Location.Description

        ' The prefix cannot be changed in Edit mode, so it is shown in a label and only the rate
        ' is saved.
        Me.txtPrefix.Visible = False
        Me.lblPrefix.Visible = True
        Me.lblPrefix.Text = Me.MyGlobalDialDiscount.Prefix

        ' The stored rate is shown as a percentage, and btnOK_Click converts it back with
        ' DiscountPercentageToDecimal.
        Me.txtRate.Text = DeciamlToDiscountPercentage(Me.MyGlobalDialDiscount.Rate)

        Me.txtRate.Focus()

        Me.tssGlobalDialDiscount.Text = String.Empty

        Me.Show()

        ' Focus is set again once the form is visible.
        Me.txtRate.Focus()
    End Sub

    Friend Sub ShowAdd()
        Me.CurrentMode = Mode.Add

        Me.lblLocation.Text = theSystem.CurrentLocation.Description

        Me.txtPrefix.Visible = True
        Me.lblPrefix.Visible = False
        Me.txtPrefix.Text = String.Empty

        Me.txtRate.Text = String.Empty

        Me.txtPrefix.Focus()

        Me.tssGlobalDialDiscount.Text = String.Empty

        Me.Show()

        Me.txtPrefix.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Validate entry
        If Me.ValidateEntry() = False Then Exit Sub

        If Me.CurrentMode = Mode.Add Then
            ' The trimmed prefix and rate text are passed as entered; ValidateEntry has already
            ' confirmed the prefix is not in use.
            theSystem.CurrentLocation.AddGlobalDialDiscount(Me.txtPrefix.Text.Trim, Me.txtRate.Text.Trim)
        Else
            With Me.MyGlobalDialDiscount()
                ' Only the rate changes on the record passed to ShowEdit.
                .Rate = DiscountPercentageToDecimal(Me.txtRate.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Feedback only: empty text clears the message, and the full checks run again in ValidateEntry
    ''' when OK is pressed.
    ''' </summary>
    Private Sub txtPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyUp
        If Me.txtPrefix.Text.Trim.Length > 0 Then
            If IsNumeric(Me.txtPrefix.Text.Trim) = False Then
                Me.tssGlobalDialDiscount.Text = "Prefix must be numeric"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Exit Sub
            End If
        End If

        Me.tssGlobalDialDiscount.Text = String.Empty
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If Me.txtRate.Text.Trim.Length > 0 Then
            If CheckNumeric(Me.txtRate.Text.Trim) = False Then
                Me.tssGlobalDialDiscount.Text = "Rate must be numeric"
                Me.txtRate.SelectAll()
                Me.txtRate.Focus()
                Exit Sub
            End If

        End If

        Me.tssGlobalDialDiscount.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and moves focus to
    ''' the bad field. For example, prefix "12a" fails IsNumeric before CheckPrefix runs.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = Mode.Add Then
            If Me.txtPrefix.Text.Trim.Length <= 0 Then
                Me.tssGlobalDialDiscount.Text = "Prefix cannot be blank"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If

            If IsNumeric(Me.txtPrefix.Text.Trim) = False Then
                Me.tssGlobalDialDiscount.Text = "Prefix must be numeric"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If

            If CheckPrefix(Me.txtPrefix.Text.Trim) = False Then
                Me.tssGlobalDialDiscount.Text = "Prefix must be numberic or * or # only"
                Me.txtPrefix.SelectAll()
                Me.txtPrefix.Focus()
                Return False
            End If

            ' A result other than Nothing means the location already holds this prefix, so a
            ' duplicate is rejected.
            If Not theSystem.CurrentLocation.GetGlobalDialDiscount(Me.txtPrefix.Text.Trim) Is Nothing Then
                Me.tssGlobalDialDiscount.Text = "This Global Dial Discount is already existing in the system"
                Me.txtPrefix.Focus()
                Me.txtPrefix.Select()
                Return False
            End If
        End If


        ' The rate checks apply in both Add and Edit mode.
        If Me.txtRate.Text.Trim.Length <= 0 Then
            Me.tssGlobalDialDiscount.Text = "Rate cannot be blank"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        If CheckNumeric(Me.txtRate.Text.Trim) = False Then
            Me.tssGlobalDialDiscount.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        Return True
    End Function
End Class
