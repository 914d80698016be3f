''' <summary>
''' Lets the user create a client country rate or edit an existing one, using one form in two modes
''' chosen by ShowAdd or ShowEdit. In Add mode, cascading combo boxes pick the site, client, ISO
''' country, prefix and time band type. In Edit mode those keys are shown as fixed labels and only
''' the amounts can change. CurrentMode, set by the Show method, decides which panel is visible,
''' which checks ValidateEntry runs and whether btnOK_Click creates a new rate or updates the held
''' one. The form closes and disposes itself after a save or a cancel.
''' </summary>
Public Class frmClientCountryRate
    ''' <summary>
    ''' Set only by ShowEdit, so it holds Nothing in Add mode; btnOK_Click in Edit mode and
    ''' btnAddCustom_Click read it through MyClientCountryRate.
    ''' </summary>
    Private _ClientCountryRate As BrameVo.ClientCountryRate
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Private Property"
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the "-- Please Select --" placeholder added by LoadSite, so combo index i
            ' maps to collection item i-1; for example, SelectedIndex 3 returns Sites(2), and 0 or
            ' -1 returns Nothing.
            If cboSite.SelectedIndex > 0 Then
                Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            ' Clients are listed from the selected site, so there is no client without a site; the
            ' same i-1 offset used for sites applies here.
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If SelectedSite Is Nothing Then Return Nothing
            Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            ' Same placeholder offset as SelectedSite: index i returns ISOCountries(i-1).
            If cboISOCountry.SelectedIndex > 0 Then
                Return CType(theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyClientCountryRate() As BrameVo.ClientCountryRate
        Get
            Return _ClientCountryRate
        End Get
    End Property
#End Region

#Region "Public Function"
    Friend Sub ShowEdit(ByVal ClientCountryRate As BrameVo.ClientCountryRate)
        _ClientCountryRate = ClientCountryRate
        CurrentMode = Mode.Edit
        pnlAdd.Visible = False
        pnlEdit.Visible = True

        ' The key fields are shown as read-only labels, so in Edit mode a rate cannot be moved to
        ' another client, country, prefix or time band.
        lblSite.Text = MyClientCountryRate.Client.Site.SiteName
        lblClient.Text = MyClientCountryRate.Client.CompanyName
        lblISOCountry.Text = MyClientCountryRate.ISOCountry.CountryName
        lblObretroPrefix.Text = MyClientCountryRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyClientCountryRate.TimeBandType.Name
        ' A null cap is shown as a blank box, and btnOK_Click turns a blank box back into a null
        ' cap.
        If MyClientCountryRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(MyClientCountryRate.CapAmount)
        End If
        txtUnit.Text = MyClientCountryRate.Unit.ToString
        txtRate.Text = MyClientCountryRate.Rate.ToString
        txtConnectionFee.Text = MyClientCountryRate.ConnectionFee.ToString

        tssClientCountryRate.Text = String.Empty
        Me.Show()
        txtCapAmount.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, _
                       ByVal Client As BrameVo.Client, _
                       ByVal ISOCountry As BrameVo.ISOCountry, _
                       ByVal ObretroPrefix As BrameVo.ObretroPrefix, _
                       ByVal TimeBandType As BrameVo.TimeBandType)
        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' The order matters: the site has to be selected before LoadClient runs, because the
        ' client list is built from SelectedSite. Each preset is matched by its display name
        ' against the items just loaded.
        LoadSite()
        If Not Site Is Nothing Then cboSite.SelectedItem = Site.SiteName
        LoadClient()
        If Not Client Is Nothing Then cboClient.SelectedItem = Client.CompanyName
        LoadISOCountry()
        If Not ISOCountry Is Nothing Then cboISOCountry.SelectedItem = ISOCountry.CountryName
        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name

        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssClientCountryRate.Text = String.Empty
        ' Custom rates need an existing rate, held in MyClientCountryRate, so the button is hidden
        ' while adding.
        btnAddCustom.Visible = False

        ' The handler is attached only after the site preset is applied, so that setup does not
        ' fire an extra client reload. It is not declared with Handles, so it is not attached in
        ' Edit mode.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadSite()
        ' Each Load method clears its combo and adds the placeholder first, which keeps the i-1
        ' index mapping used by the Selected properties.
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")
        For Each _Site As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(_Site.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")
        ' With no site selected, only the placeholder is listed, so SelectedClient stays Nothing
        ' until a site is chosen.
        If Not SelectedSite Is Nothing Then
            For Each _Client As BrameVo.Client In SelectedSite.Clients
                cboClient.Items.Add(_Client.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Please Select --")
        For Each _ISOCountry As BrameVo.ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(_ISOCountry.CountryName)
        Next
        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")
        For Each _ObretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(_ObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Please Select --")
        For Each _TimeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(_TimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When the site changes, the client list is rebuilt and reset to the placeholder, which
        ' clears any earlier client choice.
        LoadClient()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateEntry shows its own message and sets focus, so a failed check simply leaves the
        ' form open.
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' The cap is passed as trimmed text, so converting it and handling a blank value are
            ' left to AddClientCountryRate. The other three values are converted here after
            ' ValidateEntry has checked them.
            SelectedClient.AddClientCountryRate(SelectedISOCountry, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            With MyClientCountryRate
                ' A blank cap clears the stored cap rather than setting it to zero.
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CDec(txtCapAmount.Text)
                End If
                .Unit = CInt(txtUnit.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frmAdd As New frmSelectCustomRate
        frmAdd.MdiParent = Me.MdiParent
        ' Opens the custom-rate form in the same MDI parent for this rate, at client charge level
        ' and of country-rate type.
        frmAdd.ShowAddCustomRate(BrameVo.enumChargeLevel.Client, BrameVo.enumRateType.CountryRate, MyClientCountryRate)
    End Sub

    Private Sub txtCapAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        ' The KeyUp checks give feedback while the user types but do not block OK, and
        ' ValidateEntry repeats them. They share a single status label, so a valid keystroke in
        ' one box clears a message raised by another box.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssClientCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Exit Sub
        Else
            tssClientCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssClientCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Exit Sub
        Else
            tssClientCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssClientCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Exit Sub
        Else
            tssClientCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssClientCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssClientCountryRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        Else
            tssClientCountryRate.Text = String.Empty
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The key selections and the duplicate check apply only to Add mode, because in Edit mode
        ' the keys come from the existing rate. Checks run in the order of the form, and the first
        ' failure sets the message and focus and then stops.
        If CurrentMode = Mode.Add Then
            If SelectedClient Is Nothing Then
                tssClientCountryRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            If SelectedISOCountry Is Nothing Then
                tssClientCountryRate.Text = "Please select ISO Country"
                cboISOCountry.SelectAll()
                cboISOCountry.Focus()
                Return False
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssClientCountryRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            If SelectedTimeBandType Is Nothing Then
                tssClientCountryRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            ' The lookup takes its arguments in the order country, time band, prefix, which
            ' differs from the order used by AddClientCountryRate. On a duplicate, focus goes to
            ' the prefix combo as the usual field to change.
            If Not SelectedClient.GetClientCountryRate(SelectedISOCountry, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                tssClientCountryRate.Text = "This Country Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        ' The cap is optional, so only text that is present must be numeric. Connection fee, rate
        ' and unit are required.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssClientCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssClientCountryRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssClientCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        If txtRate.Text.Trim.Length <= 0 Then
            tssClientCountryRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            tssClientCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        If txtUnit.Text.Trim.Length <= 0 Then
            tssClientCountryRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssClientCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssClientCountryRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssClientCountryRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        Return True
    End Function

End Class
