' Lets the user add or edit dialing prefixes: a country-level region prefix tied to an ISO country
' and billing type, or a city/mobile area prefix under an existing region prefix and tied to an
' area. ShowAdd or ShowEdit records the target object and mode, fills the three combo boxes and
' shows the form; edit mode hides the prefix text boxes and shows the prefixes read-only in
' labels. Each combo box starts with a "- Please Select -" placeholder, so the Selected…
' properties map a combo index to the shared collection at index minus one. Picking a country
' reloads the area list, and OK runs ValidateEntry before writing to theSystem or to the edited
' object.
Imports BrameVo

Public Class frmInternationalCountryPrefix

#Region " Property "
    Private ReadOnly Property MyRegionPrefix() As RegionPrefix
        Get
            Return _RegionPrefix
        End Get
    End Property
    Private _RegionPrefix As RegionPrefix

    Private ReadOnly Property MyAreaPrefix() As AreaPrefix
        Get
            Return _AreaPrefix
        End Get
    End Property
    Private _AreaPrefix As AreaPrefix

    Private ReadOnly Property DefaultBillingType() As BillingType
        Get
            Return _DefaultBillingType
        End Get
    End Property
    Private _DefaultBillingType As BillingType

    ''' <summary>
    ''' SelectedIndex 0 is the placeholder and -1 means no selection, so both give Nothing;
    ''' otherwise the index shifts by one, e.g. index 3 returns theSystem.BillingTypes(2). This
    ''' relies on LoadBillingType having listed the names in the same order as
    ''' theSystem.BillingTypes.
    ''' </summary>
    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.BillingTypes(cboBillingType.SelectedIndex - 1), BillingType)
            End If
        End Get
    End Property
    Private _SelectedBillingType As BillingType

    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1), ISOCountry)
            End If
        End Get
    End Property
    Private _SelectedISOCountries As ISOCountry

    ''' <summary>
    ''' The index refers to the chosen country's Areas when a country is selected, otherwise to
    ''' theSystem.Areas, matching the two ways LoadArea fills cboArea. For that reason the area list
    ''' must be rebuilt whenever the country changes, or the index would point into the wrong
    ''' collection.
    ''' </summary>
    Private ReadOnly Property SelectedArea() As Area
        Get
            If cboArea.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not SelectedISOCountry Is Nothing Then
                    Return CType(SelectedISOCountry.Areas(cboArea.SelectedIndex - 1), Area)
                Else
                    Return CType(theSystem.Areas(cboArea.SelectedIndex - 1), Area)
                End If
            End If
        End Get
    End Property
    Private _SelectedArea As Area

#End Region

#Region " Custom "
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before any Load method runs, because the Load methods and
    ''' ValidateEntry branch on it.
    ''' </summary>
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' When AreaPrefix is Nothing the region prefix is edited and shown alone; otherwise the labels
    ''' show the parent region prefix and the area prefix. LoadISOCountry must run before LoadArea,
    ''' since LoadArea reads SelectedISOCountry.
    ''' </summary>
    Friend Sub ShowEdit(ByVal RegionPrefix As RegionPrefix, ByVal AreaPrefix As AreaPrefix)
        _RegionPrefix = RegionPrefix
        _AreaPrefix = AreaPrefix
        CurrentMode = Mode.Edit
        LoadBillingType()
        LoadISOCountry()
        LoadArea()
        txtCountryPrefix.Visible = False
        txtCityPrefix.Visible = False
        lblCountryPrefix.Visible = True
        lblCityPrefix.Visible = True
        If AreaPrefix Is Nothing Then
            lblCountryPrefix.Text = MyRegionPrefix.RegionPrefix
            lblCityPrefix.Text = String.Empty
        Else
            lblCountryPrefix.Text = MyAreaPrefix.RegionPrefix.RegionPrefix
            lblCityPrefix.Text = MyAreaPrefix.AreaPrefix
        End If
        tssInternationalCountryPrefix.Text = String.Empty
        Show()
        cboBillingType.Focus()
    End Sub
    ''' <summary>
    ''' The default billing type, if given, is preselected by LoadBillingType; the country starts on
    ''' the placeholder, so the area list first holds all areas.
    ''' </summary>
    Friend Sub ShowAdd(ByVal DefaultBillingType As BillingType)
        _DefaultBillingType = DefaultBillingType
        CurrentMode = Mode.Add
        LoadBillingType()
        LoadISOCountry()
        LoadArea()
        txtCountryPrefix.Visible = True
        txtCityPrefix.Visible = True
        lblCountryPrefix.Visible = False
        lblCityPrefix.Visible = False
        txtCountryPrefix.Text = String.Empty
        txtCityPrefix.Text = String.Empty
        tssInternationalCountryPrefix.Text = String.Empty
        Show()
        cboISOCountry.Focus()
    End Sub

    Private Sub LoadBillingType()
        Dim theBillingType As BillingType

        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("- Please Select -")
        For Each theBillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(theBillingType.Name)
        Next

        ' Entries are selected by display name, so the first item whose name matches is chosen. In
        ' edit mode the billing type comes from the region prefix if one was given, otherwise from
        ' the area prefix's area.
        If CurrentMode = Mode.Add Then
            cboBillingType.SelectedIndex = 0
            If Not DefaultBillingType Is Nothing Then
                cboBillingType.SelectedItem = DefaultBillingType.Name
            End If
        Else
            If Not MyRegionPrefix Is Nothing Then
                cboBillingType.SelectedItem = MyRegionPrefix.BillingType.Name
            Else
                cboBillingType.SelectedItem = MyAreaPrefix.Area.BillingType.Name
            End If
        End If
    End Sub

    Private Sub LoadISOCountry()
        Dim theISOCountry As ISOCountry

        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- Please Select -")
        For Each theISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(theISOCountry.CountryName)
        Next

        ' Edit mode finds the region prefix's country by its code and selects the matching country
        ' name; a region prefix without a code keeps the placeholder.
        If CurrentMode = Mode.Add Then
            cboISOCountry.SelectedIndex = 0
        Else
            If Not MyRegionPrefix Is Nothing Then
                If Not MyRegionPrefix.ISOCountryCode Is Nothing Then
                    cboISOCountry.SelectedItem = ZALDEZOSystem.GetISOCountry(MyRegionPrefix.ISOCountryCode).CountryName
                Else
                    cboISOCountry.SelectedIndex = 0
                End If
            ElseIf Not MyAreaPrefix Is Nothing Then
                If Not ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode) Is Nothing Then
                    cboISOCountry.SelectedItem = ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode).CountryName
                End If
                cboISOCountry.SelectedIndex = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds cboArea from the selected country's areas, or from every area when no country is
    ''' chosen, and when an area prefix is being edited it reselects that prefix's area by name. It
    ''' is called from the Show methods and from cboISOCountry_SelectedIndexChanged, so every change
    ''' of country empties and refills the list.
    ''' </summary>
    Private Sub LoadArea()
        Dim theArea As Area

        cboArea.Items.Clear()
        cboArea.Items.Add("- Please Select -")

        If Not SelectedISOCountry Is Nothing Then
            Dim I As Integer = 0
            For Each theArea In SelectedISOCountry.Areas
                cboArea.Items.Add(theArea.Name)
                I = I + 1
            Next

            If Not MyAreaPrefix Is Nothing Then
                ' If this changes the country index, SelectedIndexChanged fires and re-enters
                ' LoadArea, which rebuilds the list for that country before this call goes on to
                ' select the area.
                cboISOCountry.SelectedItem = ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode).CountryName
                cboArea.SelectedItem = MyAreaPrefix.Area.Name
            Else
                cboArea.SelectedIndex = 0
            End If
        Else
            For Each theArea In theSystem.Areas
                cboArea.Items.Add(theArea.Name)
            Next
            If Not MyAreaPrefix Is Nothing Then
                If Not ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode) Is Nothing Then
                    cboISOCountry.SelectedItem = ZALDEZOSystem.GetISOCountry(MyAreaPrefix.RegionPrefix.ISOCountryCode).CountryName
                End If
                cboArea.SelectedItem = MyAreaPrefix.Area.Name
            Else
                cboArea.SelectedIndex = 0
            End If
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Keeps the area list in step with the indexing that SelectedArea uses; it also fires when the
    ''' Load methods change the country selection in code.
    ''' </summary>
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        LoadArea()
    End Sub

    ''' <summary>
    ''' The form is disposed after use, so each ShowAdd or ShowEdit needs a new instance.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        ' In add mode an empty city prefix means a new region prefix. Otherwise the area prefix
        ' goes under the region prefix found by the typed country prefix, which ValidateEntry has
        ' confirmed exists: for example, country prefix 44 with city prefix 20 adds area prefix 20
        ' under region prefix 44.
        If CurrentMode = Mode.Add Then
            If txtCityPrefix.Text.Trim.Length <= 0 Then
                theSystem.AddRegionPrefix(SelectedISOCountry, SelectedBillingType, txtCountryPrefix.Text.Trim)
            Else
                theSystem.GetRegionPrefix(txtCountryPrefix.Text.Trim).AddAreaPrefix(SelectedArea, txtCityPrefix.Text.Trim)
            End If
        Else
            ' A region prefix takes the billing type and country, an area prefix the area.
            ' ValidateEntry has already ensured that a billing type and a country or area are
            ' selected.
            If MyAreaPrefix Is Nothing Then
                MyRegionPrefix.BillingTypeID = SelectedBillingType.BillingTypeID
                MyRegionPrefix.ISOCountryCode = SelectedISOCountry.ISOCountryCode
            Else
                MyAreaPrefix.AreaID = SelectedArea.AreaID
            End If
        End If
        Close()
        Dispose()
    End Sub

    Private Sub txtCountryPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCountryPrefix.KeyUp
        ' KeyUp fires after the typed character reaches Text, so this checks the text as it is
        ' after the keystroke. The key is not blocked; only the status message changes.
        If txtCountryPrefix.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCountryPrefix.Text.Trim) Then
            tssInternationalCountryPrefix.Text = "Country Prefix must be numberic only"
            txtCountryPrefix.SelectAll()
            txtCountryPrefix.Focus()
        Else
            tssInternationalCountryPrefix.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Same live check as for the country prefix, with its own message; entries are actually
    ''' rejected in ValidateEntry.
    ''' </summary>
    Private Sub txtCityPrefix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCityPrefix.KeyUp
        If txtCityPrefix.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCityPrefix.Text.Trim) Then
            tssInternationalCountryPrefix.Text = "City/Mobile Prefix must be numberic or * or # only"
            txtCityPrefix.SelectAll()
            txtCityPrefix.Focus()
        Else
            tssInternationalCountryPrefix.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, which writes a message to the
    ''' status strip, focuses the control at fault and returns False, so btnOK_Click leaves the form
    ''' open. Prefix and area checks run only in add mode; the billing type check and the final
    ''' country or area check run in both modes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If txtCountryPrefix.Text.Trim.Length <= 0 Then
                tssInternationalCountryPrefix.Text = "Country Prefix cannot be blank"
                txtCountryPrefix.SelectAll()
                txtCountryPrefix.Focus()
                Return False
            ElseIf Not IsNumeric(txtCountryPrefix.Text.Trim) Then
                tssInternationalCountryPrefix.Text = "Prefix must be numberic or * or # only"
                txtCountryPrefix.SelectAll()
                txtCountryPrefix.Focus()
                Return False
            Else
                ' Without a city prefix the entry is a new region prefix, so the country prefix
                ' must not exist yet; with one, the country prefix must already exist as the
                ' parent region prefix.
                If txtCityPrefix.Text.Trim.Length <= 0 Then
                    If Not theSystem.GetRegionPrefix(txtCountryPrefix.Text.Trim) Is Nothing Then
                        tssInternationalCountryPrefix.Text = "This Region Prefix is already existed"
                        txtCountryPrefix.SelectAll()
                        txtCountryPrefix.Focus()
                        Return False
                    End If
                Else
                    If theSystem.GetRegionPrefix(txtCountryPrefix.Text.Trim) Is Nothing Then
                        tssInternationalCountryPrefix.Text = "This Region Prefix does not exist"
                        txtCountryPrefix.SelectAll()
                        txtCountryPrefix.Focus()
                        Return False
                    End If
                End If
            End If
            If txtCityPrefix.Text.Trim.Length > 0 Then
                ' A count of 1 means only the placeholder is listed, so the chosen country has no
                ' areas.
                If cboArea.Items.Count <= 1 Then
                    tssInternationalCountryPrefix.Text = "There are no City in this ISO Country, please select another ISO Country"
                    cboISOCountry.SelectAll()
                    cboISOCountry.Focus()
                    Return False
                ElseIf SelectedArea Is Nothing Then
                    tssInternationalCountryPrefix.Text = "Area cannot be blank"
                    cboArea.SelectAll()
                    cboArea.Focus()
                    Return False
                ElseIf Not IsNumeric(txtCityPrefix.Text.Trim) Then
                    tssInternationalCountryPrefix.Text = "City/Mobile Prefix must be numeric"
                    txtCityPrefix.SelectAll()
                    txtCityPrefix.Focus()
                    Return False
                End If
            End If
        End If
        If SelectedBillingType Is Nothing Then
            tssInternationalCountryPrefix.Text = "Please Select Billing Type"
            cboBillingType.SelectAll()
            cboBillingType.Focus()
            Return False
        Else
            ' The chosen billing type must equal that of the selected area. In add mode
            ' SelectedArea cannot be Nothing here, because the area check above has already
            ' returned False in that case.
            If txtCityPrefix.Text.Trim.Length > 0 Then
                If Not SelectedBillingType.BillingTypeID = SelectedArea.BillingType.BillingTypeID Then
                    tssInternationalCountryPrefix.Text = "Selected Billing Type is different with Selected Area Billing Type"
                    cboBillingType.SelectAll()
                    cboBillingType.Focus()
                    Return False
                End If
            End If
        End If
        ' A region prefix needs its country, and an area prefix being edited needs its area.
        If MyAreaPrefix Is Nothing AndAlso txtCityPrefix.Text.Trim.Length <= 0 AndAlso SelectedISOCountry Is Nothing Then
            tssInternationalCountryPrefix.Text = "Please Select ISO Country"
            cboISOCountry.SelectAll()
            cboISOCountry.Focus()
            Return False
        ElseIf Not MyAreaPrefix Is Nothing AndAlso SelectedArea Is Nothing Then
            tssInternationalCountryPrefix.Text = "Area cannot be blank"
            cboArea.SelectAll()
            cboArea.Focus()
            Return False
        End If
        Return True
    End Function

End Class
