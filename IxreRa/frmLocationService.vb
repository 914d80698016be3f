' A dialog that adds a location service to the current location or edits an existing one's billing
' type, name and description. ShowAdd or ShowEdit sets the mode and fills the billing type combo
' through LoadBillingType before the form appears. btnOK_Click runs ValidateEntry, then either
' calls AddLocationService on theSystem.CurrentLocation or writes the values back to the held
' LocationService. Combo index 0 is a placeholder, so combo indices sit one above their positions
' in theSystem.BillingTypes.
Imports BrameVo

Public Class frmLocationService

    Private _DefaultBillingType As BillingType
    Private _SelectedBillingType As BillingType

    Private _LocationService As LocationService

#Region " Form Mode "
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region " Properties "
    Private ReadOnly Property DefaultBillingType() As BillingType
        Get
            Return _DefaultBillingType
        End Get
    End Property
    ''' <summary>
    ''' Maps the combo position back to theSystem.BillingTypes by subtracting the placeholder. For
    ''' example, index 3 returns BillingTypes(2), and index 0 returns Nothing. This holds only while
    ''' the combo order matches the order LoadBillingType added the names.
    ''' </summary>
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex > 0 Then
                Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property MyLocationService() As LocationService
        Get
            Return _LocationService
        End Get
    End Property
#End Region

#Region " Show Form "
    ''' <summary>
    ''' The service and the Edit mode must be set before LoadBillingType, because in Edit mode it
    ''' reads MyLocationService.BillingType. The dial number is shown as a label and cannot be
    ''' changed here.
    ''' </summary>
    Friend Sub ShowEdit(ByVal LocationService As LocationService)
        _LocationService = LocationService

        CurrentMode = Mode.Edit

        LoadBillingType()

        lblLocation.Text = MyLocationService.Location.Description

        lblDialNumber.Visible = True
        txtDialNumber.Visible = False
        lblDialNumber.Text = MyLocationService.DialNumber
        txtName.Text = MyLocationService.Name
        txtDescription.Text = MyLocationService.Description
        tssLocationService.Text = String.Empty
        Me.Show()

    End Sub
    ''' <summary>
    ''' The mode and the default must be set before LoadBillingType, which reads both.
    ''' </summary>
    Friend Sub ShowAdd(ByVal DefaultBillingType As BillingType)
        CurrentMode = Mode.Add
        _DefaultBillingType = DefaultBillingType

        lblLocation.Text = theSystem.CurrentLocation.Description

        LoadBillingType()

        lblDialNumber.Visible = False
        txtDialNumber.Visible = True
        txtDialNumber.Text = String.Empty
        txtName.Text = String.Empty
        txtDescription.Text = String.Empty
        tssLocationService.Text = String.Empty
        Me.Show()

    End Sub
#End Region

#Region " Form Function "

    Private Sub LoadBillingType()
        Dim BillingType As BillingType

        cboBillingType.Items.Add("- Please Select -")
        For Each BillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(BillingType.Name)
        Next

        ' SelectedItem is matched by name, so if two billing types share a name, the first one in
        ' the list is chosen.
        If CurrentMode = Mode.Add Then
            cboBillingType.SelectedIndex = 0
            If Not DefaultBillingType Is Nothing Then
                cboBillingType.SelectedItem = DefaultBillingType.Name
            End If
        Else
            cboBillingType.SelectedItem = MyLocationService.BillingType.Name
        End If

    End Sub
#End Region

#Region " Command Button "
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        ' In Add mode the new service is built by the current location. In Edit mode only the
        ' billing type ID, name and description are written, and the dial number is left
        ' unchanged.
        If CurrentMode = Mode.Add Then
            theSystem.CurrentLocation.AddLocationService(SelectedBillingType, txtName.Text.Trim, txtDialNumber.Text.Trim, txtDescription.Text.Trim)
        Else
            MyLocationService.BillingTypeID = SelectedBillingType.BillingTypeID
            MyLocationService.Name = txtName.Text.Trim
            MyLocationService.Description = txtDescription.Text.Trim
        End If

        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#Region " Validating Data "
    Private Function ValidateEntry() As Boolean

        ' Dial number checks run only in Add mode, since Edit mode shows the number read-only. The
        ' duplicate lookup runs before the blank check, so an empty number is looked up first.
        If CurrentMode = Mode.Add Then
            If Not theSystem.CurrentLocation.GetLocationService(txtDialNumber.Text.Trim) Is Nothing Then
                tssLocationService.Text = "Dial Number in this Location is already existing in the system."
                txtDialNumber.SelectAll()
                txtDialNumber.Focus()
                Return False
            End If

            If txtDialNumber.Text.Trim.Length <= 0 Then
                tssLocationService.Text = "Dial Number cannot be blank"
                txtDialNumber.SelectAll()
                txtDialNumber.Focus()
                Return False
            End If

            If Not CheckPrefix(txtDialNumber.Text.Trim) Then
                tssLocationService.Text = "Dial Number must be numberic or * or # only"
                txtDialNumber.SelectAll()
                txtDialNumber.Focus()
                Return False
            End If
        End If

        ' Each check returns on the first failure. It puts its message in the status strip and
        ' focuses the control to correct.
        If SelectedBillingType Is Nothing Then
            tssLocationService.Text = "Please select Billing Type"
            cboBillingType.SelectAll()
            cboBillingType.Focus()
            Return False
        End If

        If txtName.Text.Trim.Length <= 0 Then
            tssLocationService.Text = "Name cannot be blank"
            txtName.SelectAll()
            txtName.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
