' Lets the user add a new national call type or edit an existing one. ShowAdd or ShowEdit sets the
' mode, fills the billing type list and shows the form. OK runs ValidateEntry, then either asks
' the current location's country to add a new entry or writes the fields onto the object being
' edited. The combo box holds a placeholder at index 0, followed by theSystem.BillingTypes in
' their order, and SelectedBillingType depends on that layout.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms

Imports BrameVo
Public Class frmNationalCallType
    'Member Variables
    Private _NationalCallType As NationalCallType
    Private _SelectedBillingType As BillingType
    ''' <summary>
    ''' Starts as Add (0) until ShowEdit changes it.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    'Member Variables

    'Properties Access
    Private ReadOnly Property MyNationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            ' Index 0 is the placeholder, so it and -1 (nothing selected) both give Nothing. Any
            ' other index is shifted back by one to skip the placeholder, so index 3 gives
            ' BillingTypes(2).
            If cboBillingType.SelectedIndex > 0 Then
                SelectedBillingType = theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            Else
                SelectedBillingType = Nothing
            End If
        End Get
    End Property

    'Implementation function to show this form (for Edit)
    Friend Sub ShowEdit(ByVal NationalCallType As NationalCallType)
        _NationalCallType = NationalCallType

        ' This must be set before LoadBillingType is called, because that method picks the initial
        ' selection by mode.
        CurrentMode = Mode.Edit

        lblCountry.Text = MyNationalCallType.Country.Description

        'Load Billing Type
        Call LoadBillingType()
        'Load Billing Type

        txtName.Text = MyNationalCallType.Name
        txtDescription.Text = MyNationalCallType.Description

        tssNationalCallType.Text = String.Empty

        Show()
    End Sub

    'Implementation function to show this form (for Add)
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        lblCountry.Text = theSystem.CurrentLocation.City.Country.Description

        'Load Billing Type
        Call LoadBillingType()
        'Load Billing Type

        txtName.Text = String.Empty
        txtDescription.Text = String.Empty

        tssNationalCallType.Text = String.Empty

        Show()
    End Sub

    Private Sub LoadBillingType()
        cboBillingType.Items.Add("- Please Select -")

        Dim objBillingType As BillingType

        For Each objBillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(objBillingType.Name)
        Next

        If CurrentMode = Mode.Add Then
            cboBillingType.SelectedIndex = 0
        ElseIf CurrentMode = Mode.Edit Then
            ' Selects the first list entry whose text equals the current billing type's name.
            cboBillingType.SelectedItem = MyNationalCallType.BillingType.Name
        End If
    End Sub

    'Handles Cancel button
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    'Handles OK button
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, and ValidateEntry has already put the reason in the
        ' status strip.
        If Not ValidateEntry() Then
            Exit Sub
        Else
            If CurrentMode = Mode.Add Then
                'Save
                theSystem.CurrentLocation.City.Country.AddNationalCallType(txtName.Text.Trim(), txtDescription.Text.Trim(), SelectedBillingType)
            Else
                'Edit
                With MyNationalCallType
                    ' Edit mode changes the object passed to ShowEdit directly, rather than
                    ' creating a new one.
                    .BillingType = SelectedBillingType
                    .Name = txtName.Text.Trim()
                    .Description = txtDescription.Text.Trim()
                End With
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    'Data Validation before save
    Private Function ValidateEntry() As Boolean
        ' Billing type is checked before the name, so only the first problem is reported each time
        ' OK is pressed.
        If SelectedBillingType Is Nothing Then
            tssNationalCallType.Text = "Please select Billing Type"
            cboBillingType.SelectAll()
            cboBillingType.Focus()
            Return False

        ElseIf txtName.Text.Trim.Length <= 0 Then
            ' The name is trimmed before its length is checked, so a name of only spaces counts as
            ' blank.
            tssNationalCallType.Text = "Name cannot be blank"

            txtName.SelectAll()
            txtName.Focus()
            Return False
        Else
            Return True
        End If

    End Function

End Class
