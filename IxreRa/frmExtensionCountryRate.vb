''' <summary>
''' Presents a form for adding a new extension country rate or editing an existing one, depending on
''' whether ShowAdd or ShowEdit is called; each sets CurrentMode before the form is shown. In add
''' mode, cascading combo boxes pick the site, client, extension, ISO country, Obretro prefix and
''' time band type, each with a placeholder at index 0. The Selected properties map combo indexes
''' back into the same collections the Load routines enumerated. In edit mode the keys appear as
''' labels and only cap amount, unit, rate and connection fee can change. btnOK_Click runs
''' ValidateEntry, then either asks the selected client to add the rate or writes the fields onto
''' the held rate, and closes the form.
''' </summary>
Public Class frmExtensionCountryRate

#Region "Private Constants"
    ''' <summary>
    ''' Decides which panel is shown, whether ValidateEntry checks the key selections and
    ''' duplicates, and whether btnOK_Click creates a rate or updates MyExtensionCountryRate.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region "Private Properties"

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the placeholder and -1 means no selection, so both yield Nothing; index 3
            ' maps to Sites(2), matching the order in which LoadSite added the names.
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            ' Clients are read from the currently selected site, the same list LoadClient filled
            ' the combo from, so with no site chosen this returns Nothing even if an index is set.
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            ElseIf SelectedSite IsNot Nothing Then
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedExtension() As BrameVo.ExtensionAllocation
        Get
            ' Indexes into the selected client's DistinctExtensions, the list
            ' LoadExtensionAllocation enumerated, and returns Nothing whenever the placeholder is
            ' selected or no client is selected.
            If cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            ElseIf SelectedClient IsNot Nothing Then
                Return CType(SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), BrameVo.ExtensionAllocation)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As BrameVo.ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Index 0 is the placeholder entry, so combo index N maps to ObretroPrefix(N -
                ' 1).
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
            End If
        End Get
    End Property

    Private ReadOnly Property MyExtensionCountryRate() As BrameVo.ExtensionCountryRate
        Get
            ' Assigned only in ShowEdit; read by btnOK_Click in edit mode and by
            ' btnAddCustom_Click.
            Return _ExtensionCountryRate
        End Get
    End Property

#End Region

    Private _ExtensionCountryRate As BrameVo.ExtensionCountryRate
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before the form is shown; btnOK_Click and ValidateEntry both
    ''' branch on it.
    ''' </summary>
    Private CurrentMode As Mode

#Region "Friend Methods"

    ''' <summary>
    ''' Shows the form for an existing rate: the key fields become read-only labels on pnlEdit and
    ''' the four numeric fields are filled in for change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionCountryRate As BrameVo.ExtensionCountryRate)
        ' Set Extension Country Rate 
        _ExtensionCountryRate = ExtensionCountryRate

        CurrentMode = Mode.Edit

        'Repopulate the forms
        pnlAdd.Visible = False
        pnlEdit.Visible = True

        'Setup the Edit
        lblSite.Text = MyExtensionCountryRate.Client.Site.SiteName
        lblClient.Text = MyExtensionCountryRate.Client.CompanyName
        lblExtension.Text = MyExtensionCountryRate.Extension
        lblISOCountry.Text = MyExtensionCountryRate.ISOCountry.CountryName
        lblObretroPrefix.Text = MyExtensionCountryRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyExtensionCountryRate.TimeBandType.Name

        ' A null cap is shown as an empty box, and btnOK_Click turns an empty box back into
        ' SetCapAmountNull, so a null cap round-trips unchanged.
        If MyExtensionCountryRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(MyExtensionCountryRate.CapAmount)
        End If

        txtUnit.Text = MyExtensionCountryRate.Unit.ToString
        txtRate.Text = MyExtensionCountryRate.Rate.ToString
        txtConnectionFee.Text = MyExtensionCountryRate.ConnectionFee.ToString
        ' Clears any message left in the status strip from earlier use of the form.
        tssExtensionCountryRate.Text = String.Empty

        Me.Show()

        'Reset control
        txtCapAmount.Focus()

    End Sub

    ''' <summary>
    ''' Prepares a blank add form, preselecting whichever of the six key objects are supplied; any
    ''' passed as Nothing leave their combo on the placeholder.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client, _
    ByVal Extension As BrameVo.ExtensionAllocation, ByVal ISOCountry As BrameVo.ISOCountry, _
    ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal TimeBandType As BrameVo.TimeBandType)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' Order matters: LoadClient reads SelectedSite and LoadExtensionAllocation reads
        ' SelectedClient, so each child list is filled only after its parent's preselection has
        ' been applied.
        LoadSite()
        If Site IsNot Nothing Then
            ' Selection is by displayed name, so the first item whose text equals the name is the
            ' one picked.
            cboSite.SelectedItem = Site.SiteName
        End If
        LoadClient()
        If Client IsNot Nothing Then
            cboClient.SelectedItem = Client.CompanyName
        End If
        LoadExtensionAllocation()
        If Extension IsNot Nothing Then
            cboExtension.SelectedItem = Extension.Extension
        End If
        LoadISOCountry()
        If ISOCountry IsNot Nothing Then
            cboISOCountry.SelectedItem = ISOCountry.CountryName
        End If
        LoadObretroPrefix()
        If ObretroPrefix IsNot Nothing Then
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If
        LoadTimeBandType()
        If TimeBandType IsNot Nothing Then
            cboTimeBandType.SelectedItem = TimeBandType.Name
        End If

        'Setup the Edit
        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssExtensionCountryRate.Text = String.Empty
        ' The custom-rate button works on MyExtensionCountryRate, which ShowAdd does not set, so
        ' it is hidden here.
        btnAddCustom.Visible = False

        ' The cascade handlers are attached only after loading and preselection, so the
        ' programmatic selections above do not trigger reloads that would reset the child combos.
        ' From here on, a user change of site reloads the clients, and the resulting client reset
        ' reloads the extensions.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()
        'Reset control
        cboSite.Focus()
    End Sub

#End Region

#Region "Private Methods"

    Private Sub LoadSite()

        ' Clears and rebuilds from scratch on every call, so repeated calls never accumulate
        ' duplicate entries.
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")

        For Each Site As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(Site.SiteName)
        Next

        cboSite.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Rebuilds the client list for the selected site, leaving only the placeholder when no site is
    ''' selected; resetting to index 0 drops any previously chosen client whenever the site changes.
    ''' </summary>
    Private Sub LoadClient()
        Dim Client As BrameVo.Client

        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")

        If SelectedSite IsNot Nothing Then
            For Each Client In SelectedSite.Clients
                cboClient.Items.Add(Client.CompanyName)
            Next
        End If

        cboClient.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same pattern one level down: the extensions come from the selected client, and the selection
    ''' returns to the placeholder each time the list is rebuilt.
    ''' </summary>
    Private Sub LoadExtensionAllocation()
        Dim Extension As BrameVo.ExtensionAllocation

        cboExtension.Items.Clear()
        cboExtension.Items.Add("-- Please Select --")

        If SelectedClient IsNot Nothing Then
            For Each Extension In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(Extension.Extension)
            Next
        End If

        cboExtension.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' The country, prefix and time band lists do not depend on other selections, so ShowAdd loads
    ''' them once.
    ''' </summary>
    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Please Select --")

        For Each ISOCountry As BrameVo.ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(ISOCountry.CountryName)
        Next

        cboISOCountry.SelectedIndex = 0

    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")

        For Each ObretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(ObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0

    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Please Select --")

        For Each TimeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(TimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0

    End Sub

#End Region

#Region "Private Events"

    ''' <summary>
    ''' Attached by ShowAdd rather than through Handles, so it runs only once the add form has been
    ''' set up.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    ''' <summary>
    ''' Closes and disposes without touching any rate, so values typed in edit mode are discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Nothing is written unless ValidateEntry passes; it runs the blank and numeric checks
        ' before the CDec and CInt conversions below.
        If ValidateEntry() = False Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' Add mode passes the cap amount as trimmed text, possibly empty, while fee, rate and
            ' unit are converted here; ValidateEntry has already rejected a rate that duplicates
            ' the same extension, country, time band and prefix.
            SelectedClient.AddExtensionCountryRate( _
                SelectedExtension, SelectedISOCountry, SelectedObretroPrefix, SelectedTimeBandType, _
                txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' Edit mode changes the held rate in place, and its key fields stay as they were.
            With MyExtensionCountryRate
                ' An empty cap box clears the cap rather than storing zero.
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
        'Add Custom Rate
        Dim frmSCR As New frmSelectCustomRate

        ' Opens the custom rate selector as a child of the same MDI parent, passing the edited
        ' rate at extension charge level for country rates.
        frmSCR.MdiParent = Me.MdiParent
        frmSCR.ShowAddCustomRate(BrameVo.enumChargeLevel.Extension, BrameVo.enumRateType.CountryRate, MyExtensionCountryRate)
    End Sub

    Private Sub txtCapAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        ' Gives feedback while typing only; the form can still be submitted, and ValidateEntry
        ' repeats this check. Empty text is accepted because the cap is optional.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssExtensionCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        ' A blank fee is not flagged here; ValidateEntry rejects it when OK is pressed.
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssExtensionCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso IsNumeric(txtRate.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssExtensionCountryRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        ' A two-stage check: '1.5' is numeric and passes the first test but contains a dot, so it
        ' is flagged as decimal; '15' clears the message.
        If txtUnit.Text.Trim.Length > 0 AndAlso IsNumeric(txtUnit.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            If InStr(txtUnit.Text, ".") <> 0 Then
                tssExtensionCountryRate.Text = "Unit cannot be a decimal number"
                txtUnit.SelectAll()
                txtUnit.Focus()
            Else
                tssExtensionCountryRate.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first failing check after writing its message to the status strip and
    ''' focusing the offending control. Checks run in a fixed order (selections, duplicate, cap,
    ''' fee, rate, unit), so only one problem is reported per press of OK.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            ' Selections are checked only in add mode because edit mode fixes them as labels. No
            ' separate site or client check is needed, since SelectedExtension is Nothing whenever
            ' either is missing.
            If SelectedExtension Is Nothing Then
                tssExtensionCountryRate.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()
                Return False
            End If
            If SelectedISOCountry Is Nothing Then
                tssExtensionCountryRate.Text = "Please select ISO Country"
                cboISOCountry.SelectAll()
                cboISOCountry.Focus()
                Return False
            End If
            If SelectedObretroPrefix Is Nothing Then
                tssExtensionCountryRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
            If SelectedTimeBandType Is Nothing Then
                tssExtensionCountryRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If
            ' Reached only with an extension chosen, which implies a client, so SelectedClient is
            ' not Nothing here; an existing rate with the same four keys blocks the add.
            If SelectedClient.GetExtensionCountryRate(SelectedExtension, SelectedISOCountry, SelectedTimeBandType, SelectedObretroPrefix) IsNot Nothing Then
                tssExtensionCountryRate.Text = "This Country Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

        End If
        ' The cap is optional: an empty box passes, while any non-empty text must be numeric.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssExtensionCountryRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False

        ElseIf txtRate.Text.Trim.Length <= 0 Then
            tssExtensionCountryRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf IsNumeric(txtRate.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False

        ElseIf txtUnit.Text.Trim.Length <= 0 Then
            tssExtensionCountryRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf IsNumeric(txtUnit.Text.Trim) = False Then
            tssExtensionCountryRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssExtensionCountryRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssExtensionCountryRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        Return True

    End Function

#End Region

End Class
