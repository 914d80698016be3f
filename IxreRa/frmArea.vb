''' <summary>
''' Dialog for creating a new Area or changing an existing one, driven by a Mode chosen when the
''' caller opens it. ShowAdd or ShowEdit records the mode and context, then fills two combo boxes
''' from theSystem's ISOCountries and BillingTypes lists, each behind a placeholder entry at index
''' 0. On OK, ValidateEntry checks the selections and description; if they pass, Add mode hands them
''' to theSystem.AddArea, while Edit mode writes them onto the Area object given to ShowEdit. Both
''' OK and Cancel close and dispose the form, so each instance serves one use.
''' </summary>
Public Class frmArea

#Region "Private Enumeration"
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region "Private Property"

    Private _DefaultISOCountry As BrameVo.ISOCountry
    Private ReadOnly Property DefaultISOCountry() As BrameVo.ISOCountry
        Get
            Return _DefaultISOCountry
        End Get
    End Property

    Private _SelectedISOCountry As BrameVo.ISOCountry
    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            ' Index 0 is the placeholder, so the list is offset by one: SelectedIndex 3 maps to
            ' ISOCountries(2), and the placeholder gives Nothing, which ValidateEntry treats as no
            ' selection.
            If cboISOCountry.SelectedIndex > 0 Then
                Return CType(theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private _DefaultBillingType As BrameVo.BillingType
    Private ReadOnly Property DefaultBillingType() As BrameVo.BillingType
        Get
            Return _DefaultBillingType
        End Get
    End Property

    Private _SelectedBillingType As BrameVo.BillingType
    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            ' Same offset as the country combo: index 0 is the placeholder and yields Nothing.
            If cboBillingType.SelectedIndex > 0 Then
                Return CType(theSystem.BillingTypes(cboBillingType.SelectedIndex - 1), BrameVo.BillingType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private _Area As BrameVo.Area
    Private ReadOnly Property MyArea() As BrameVo.Area
        Get
            Return _Area
        End Get
    End Property

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before the combos load; LoadISOCountry, LoadBillingType and
    ''' btnOK_Click branch on it.
    ''' </summary>
    Private CurrentMode As Mode

#End Region

#Region "Friend Method"
    Friend Overloads Sub ShowEdit(ByVal Area As BrameVo.Area)
        _Area = Area
        ' The mode must be set before the Load calls, since they use it to select the Area's
        ' current values instead of the placeholder.
        CurrentMode = Mode.Edit
        txtDescription.Text = MyArea.Name
        LoadISOCountry()
        LoadBillingType()
        tssArea.Text = String.Empty
        Me.Show()
    End Sub

    Friend Overloads Sub ShowAdd(ByVal DefaultISOCountry As BrameVo.ISOCountry, ByVal DefaultBillingType As BrameVo.BillingType)
        _DefaultISOCountry = DefaultISOCountry
        _DefaultBillingType = DefaultBillingType
        CurrentMode = Mode.Add
        LoadISOCountry()
        LoadBillingType()
        txtDescription.Text = String.Empty
        tssArea.Text = String.Empty
        Me.Show()
    End Sub

#End Region

#Region "Private Method"
    Private Sub LoadISOCountry()
        Dim theISOCountry As BrameVo.ISOCountry
        cboISOCountry.Items.Add("- Please Select -")

        For Each theISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(theISOCountry.CountryName)
        Next

        If CurrentMode = frmArea.Mode.Edit Then
            ' Selection is by display text, so the first item whose text equals the Area's country
            ' name is chosen.
            cboISOCountry.SelectedItem = MyArea.ISOCountry.CountryName
        Else
            cboISOCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadBillingType()
        Dim theBillingType As BrameVo.BillingType
        cboBillingType.Items.Add("- Please Select -")

        For Each theBillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(theBillingType.Name)
        Next

        If CurrentMode = frmArea.Mode.Edit Then
            cboBillingType.SelectedItem = MyArea.BillingType.Name
        Else
            cboBillingType.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = frmArea.Mode.Add Then
            theSystem.AddArea(SelectedISOCountry, SelectedBillingType, txtDescription.Text.Trim())
        Else
            ' ValidateEntry has already rejected a Nothing selection, so both Selected properties
            ' are non-null here.
            MyArea.ISOCountryCode = SelectedISOCountry.ISOCountryCode
            MyArea.BillingTypeID = SelectedBillingType.BillingTypeID
            MyArea.Name = txtDescription.Text.Trim()
        End If

        Me.Close()
        Me.Dispose()
    End Sub

#Region "Validate Entry"
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message in the status
    ''' strip, moves focus to the offending control and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        'iso country
        If SelectedISOCountry Is Nothing Then
            tssArea.Text = "Please select ISO Country"
            cboISOCountry.Focus()
            cboISOCountry.Select()
            Return False
        End If

        'Billing type
        If SelectedBillingType Is Nothing Then
            tssArea.Text = "Please select Billing Type"
            cboBillingType.Focus()
            cboBillingType.Select()
            Return False
        End If

        'description
        If txtDescription.Text.Trim.Length <= 0 Then
            tssArea.Text = "Description cannot be blank"
            txtDescription.SelectAll()
            txtDescription.Focus()
            Return False
        End If

        ' Rejects the entry when an Area already exists for this country and billing type whose
        ' name equals the trimmed, lower-cased description.
        If Not BrameVo.ZALDEZOSystem.GetArea(SelectedISOCountry, SelectedBillingType) Is Nothing AndAlso _
           BrameVo.ZALDEZOSystem.GetArea(SelectedISOCountry, SelectedBillingType).Name = txtDescription.Text.Trim.ToLower() Then
            tssArea.Text = "This Area in this ISO Country and Billing Type is already existing in the system"
            txtDescription.Focus()
            txtDescription.SelectAll()
            Return False
        End If

        Return True
    End Function
#End Region
#End Region

End Class
