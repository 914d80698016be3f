''' <summary>
''' A dialog that creates a national service or changes the billing type and name of an existing
''' one. ShowAdd or ShowEdit stores the target, fills the billing type list and shows the form
''' without blocking. The list holds a placeholder at index 0 followed by theSystem.BillingTypes in
''' order, so each combo index is one more than its collection position. OK validates the input,
''' then either has theSystem add a new service or writes the billing type ID and trimmed name onto
''' the edited object. OK and Cancel both close and dispose the form.
''' </summary>
Public Class frmNationalService
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _DefaultBillingType As BrameVo.BillingType
    Private _SelectedBillingType As BrameVo.BillingType
    Private _NationalService As BrameVo.NationalService

    ''' <summary>
    ''' ShowAdd never sets this, so a fresh form stays in Add, the enum's zero value, unless
    ''' ShowEdit switches it to Edit.
    ''' </summary>
    Private CurrentMode As Mode

    Private ReadOnly Property DefaultBillingType() As BrameVo.BillingType
        Get
            Return _DefaultBillingType
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            ' Maps past the placeholder: combo index 3 returns collection item 2. The placeholder,
            ' or no selection (-1), gives Nothing.
            If cboBillingType.SelectedIndex > 0 Then
                Return CType(theSystem.BillingTypes.Item(cboBillingType.SelectedIndex - 1), BrameVo.BillingType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyNationalService() As BrameVo.NationalService
        Get
            Return _NationalService
        End Get
    End Property

    Friend Sub ShowEdit(ByVal NationalService As BrameVo.NationalService)
        _NationalService = NationalService
        CurrentMode = Mode.Edit

        LoadBillingType()
        txtName.Text = MyNationalService.Name

        tssNationalService.Text = String.Empty

        Me.Show()
    End Sub

    Friend Sub ShowAdd(ByVal BillingType As BrameVo.BillingType)
        _DefaultBillingType = BillingType

        LoadBillingType()
        txtName.Text = String.Empty

        tssNationalService.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadBillingType()
        Dim myBT As BrameVo.BillingType

        cboBillingType.Items.Add("- Please Select -")

        For Each myBT In theSystem.BillingTypes
            cboBillingType.Items.Add(myBT.Name)
        Next

        If CurrentMode = Mode.Add Then
            cboBillingType.SelectedIndex = 0
            If DefaultBillingType IsNot Nothing Then
                ' Matching is by display name, so if two billing types share a name, the first is
                ' selected.
                cboBillingType.SelectedItem = DefaultBillingType.Name
            End If
        Else
            ' Edit mode needs the service's BillingType to be set, since its Name is read here.
            cboBillingType.SelectedItem = MyNationalService.BillingType.Name
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub

        If CurrentMode = Mode.Add Then
            theSystem.AddNationalService(SelectedBillingType, txtName.Text.Trim)
        Else
            With MyNationalService
                .BillingTypeID = SelectedBillingType.BillingTypeID
                .Name = txtName.Text.Trim
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If SelectedBillingType Is Nothing Then
            tssNationalService.Text = "Please select Billing Type"
            cboBillingType.Focus()
            cboBillingType.Select()
            Return False
        End If

        ' Trimming first makes a whitespace-only name count as blank.
        If txtName.Text.Trim.Length <= 0 Then
            tssNationalService.Text = "Name cannot be blank"
            txtName.SelectAll()
            txtName.Focus()
            Return False
        End If

        Return True
    End Function
End Class
