''' <summary>
''' Edits or creates a billing type in one modeless form, opened through ShowEdit or ShowAdd, which
''' fill the fields, record the mode and call Show. On OK, ValidateEntry rejects a blank name by
''' writing the reason to the status strip and keeping focus in the name box. Otherwise Add mode
''' passes the trimmed name and description to Globals.theSystem.AddBillingType, and Edit mode sets
''' them on the billing type held since ShowEdit. OK and Cancel both close and dispose the form, so
''' each instance serves one entry.
''' </summary>
Public Class frmBillingType

#Region "Private Fields"

    Private _BillingType As BrameVo.BillingType
    ''' <summary>
    ''' Add is the enum's zero value, so a form that never went through ShowEdit counts as Add in
    ''' btnOK_Click.
    ''' </summary>
    Private CurrentMode As Mode
#End Region

#Region "Private Properties"

    Private ReadOnly Property MyBillingType() As BrameVo.BillingType
        Get
            Return _BillingType
        End Get
    End Property

#End Region

#Region "Private Enum"

    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Launching the form for modifying the selected billing type.
    ''' </summary>
    Friend Sub ShowEdit(ByVal BillingType As BrameVo.BillingType)
        _BillingType = BillingType
        CurrentMode = Mode.Edit

        Me.lblID.Text = Me.MyBillingType.BillingTypeID.ToString
        Me.txtName.Text = Me.MyBillingType.Name
        Me.txtDescription.Text = Me.MyBillingType.Description
        Me.tssBillingType.Text = String.Empty

        Show()
    End Sub

    ''' <summary>
    ''' Launching the form for adding a new billing type.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        Me.lblID.Text = "--Calculated--"
        Me.txtName.Text = String.Empty
        Me.txtDescription.Text = String.Empty
        Me.tssBillingType.Text = String.Empty

        Show()
    End Sub

#End Region
#Region "Form Events"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' An invalid entry leaves the form open with the reason shown in the status strip.
        If Not ValidateEntry() Then Exit Sub
        If CurrentMode = Mode.Add Then
            Globals.theSystem.AddBillingType(Me.txtName.Text.Trim, Me.txtDescription.Text.Trim)
        Else
            With Me.MyBillingType
                .Name = Me.txtName.Text.Trim
                .Description = Me.txtDescription.Text.Trim
            End With
        End If
        Me.Close()
        Me.Dispose()
    End Sub

#End Region
#Region "Private Methods"

    Private Function ValidateEntry() As Boolean
        ' A name of only spaces also counts as blank, because the check runs on the trimmed text.
        If Me.txtName.Text.Trim.Length <= 0 Then
            Me.tssBillingType.Text = "Name cannot be blank"
            Me.txtName.SelectAll()
            Me.txtName.Focus()
            Return False
        End If

        Return True 'everything's fine

    End Function

#End Region
End Class
