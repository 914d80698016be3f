' Adds a new client location service rate or edits an existing one. ShowAdd fills five combo
' boxes, each with a placeholder at index 0, and the Selected properties map a combo index back to
' its source collection. ShowEdit instead shows the fixed keys as labels and fills only the amount
' boxes. The KeyUp handlers give live feedback in the shared status strip, while btnOK runs
' ValidateEntry and then either creates the rate through the selected client or writes the values
' onto the edited object, then closes and disposes the form. One of ShowAdd or ShowEdit must run
' first, because it sets CurrentMode and the data the other members read.
Imports BrameVo

Public Class frmClientLocationServiceRate
    ''' <summary>
    ''' Set only by ShowEdit. In Add mode it stays Nothing, and btnAddCustom, the one Add-mode path
    ''' that would read it, is hidden.
    ''' </summary>
    Private _ClientLocationServiceRate As ClientLocationServiceRate
    ''' <summary>
    ''' Decides whether ValidateEntry checks the combo selections and duplicates, and whether btnOK
    ''' creates a rate or updates the existing one.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Private Properties"
    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the placeholder and -1 means no selection, so both give Nothing. Any
            ' other index n maps to Sites(n - 1); for example, SelectedIndex 3 gives Sites(2).
            ' This works only because LoadSite adds the names in the collection's own order.
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If

            Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), Site)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' Clients are indexed within the currently selected site, the same list LoadClient
            ' used to fill the combo. Without a site there can be no client.
            If SelectedSite IsNot Nothing Then
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), Client)
            End If

            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedLocationService() As LocationService
        Get
            If cboLocationService.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' Same placeholder offset as SelectedSite, applied to the current location's services
            ' as loaded by LoadLocationService.
            Return CType(theSystem.CurrentLocation.LocationServices(cboLocationService.SelectedIndex - 1), LocationService)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            End If

            Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            End If

            Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), TimeBandType)
        End Get
    End Property

    Private ReadOnly Property MyClientLocationServiceRate() As ClientLocationServiceRate
        Get
            Return _ClientLocationServiceRate
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Edit mode never loads the combo boxes, so the Selected properties are not used on this path.
    ''' The rate's keys are shown read-only, and only the amounts can change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ClientLocationServiceRate As ClientLocationServiceRate)
        _ClientLocationServiceRate = ClientLocationServiceRate

        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblSite.Text = MyClientLocationServiceRate.Client.Site.SiteName
        lblClient.Text = MyClientLocationServiceRate.Client.CompanyName
        lblLocationService.Text = MyClientLocationServiceRate.LocationService.Name
        lblObretroPrefix.Text = MyClientLocationServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyClientLocationServiceRate.TimeBandType.Name

        ' The cap amount is nullable, so a null cap is shown as an empty box. btnOK turns an empty
        ' box back into null.
        If MyClientLocationServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyClientLocationServiceRate.CapAmount
        End If

        txtConnectionFee.Text = MyClientLocationServiceRate.ConnectionFee.ToString
        txtUnit.Text = MyClientLocationServiceRate.Unit.ToString
        txtRate.Text = MyClientLocationServiceRate.Rate.ToString
        tssClientLocationServiceRate.Text = String.Empty

        Me.Show()
        txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Every argument may be Nothing, which leaves that combo on its placeholder. Preselection
    ''' works by display name, so if two entries share a name, the ComboBox picks the first match.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal LocationService As LocationService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        'Site
        LoadSite()
        ' The site is selected before LoadClient runs because LoadClient reads SelectedSite to
        ' build the client list. Reversing these steps would leave the client combo empty.
        If Site IsNot Nothing Then
            cboSite.SelectedItem = Site.SiteName
        End If

        'Client
        LoadClient()
        If Client IsNot Nothing Then
            cboClient.SelectedItem = Client.CompanyName
        End If

        LoadLocationService()
        If LocationService IsNot Nothing Then
            cboLocationService.SelectedItem = LocationService.Name
        End If

        ' Obretro Prefix
        LoadObretroPrefix()
        If ObretroPrefix IsNot Nothing Then
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If

        'Time Band Type
        LoadTimeBandType()
        If TimeBandType IsNot Nothing Then
            cboTimeBandType.SelectedItem = TimeBandType.Name
        End If

        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssClientLocationServiceRate.Text = String.Empty
        btnAddCustom.Visible = False

        ' The handler is attached only after the site and client are preselected. Attaching it
        ' earlier would make the site assignment call LoadClient again and reset the chosen client
        ' to the placeholder.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

#Region "Load control"
    ''' <summary>
    ''' Clearing first lets this run more than once without duplicating entries. Index 0 always
    ''' stays the placeholder, which the Selected properties rely on.
    ''' </summary>
    Private Sub LoadSite()
        cboSite.Items.Clear()
        '-- Please Select --
        cboSite.Items.Add("-- Please Select --")

        For Each s As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(s.SiteName)
        Next

        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds the client list for whichever site is selected, and returns to the placeholder.
    ''' ShowAdd calls it once, and cboSite_SelectedIndexChanged calls it after each site change.
    ''' </summary>
    Private Sub LoadClient()
        cboClient.Items.Clear()
        '-- Please Select --
        cboClient.Items.Add("-- Please Select --")

        If SelectedSite IsNot Nothing Then
            For Each c As Client In SelectedSite.Clients
                cboClient.Items.Add(c.CompanyName)
            Next
        End If

        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadLocationService()
        cboLocationService.Items.Clear()
        ' The placeholder text differs from the site and client combos, but only its position at
        ' index 0 matters.
        cboLocationService.Items.Add("- Please Select -")
        For Each l As LocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(l.Name)
        Next

        cboLocationService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")

        For Each s As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(s.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")

        For Each t As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(t.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

#Region "Control Handle"
    ''' <summary>
    ''' This handler is wired by AddHandler in ShowAdd, not by Handles, so it runs only after the
    ''' form has been opened in Add mode.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        ' Opens the custom-rate form as another child of the same MDI parent, passing the rate
        ' being edited at client charge level.
        Dim SelectCustomRate As New frmSelectCustomRate With {.MdiParent = Me.MdiParent}
        SelectCustomRate.ShowAddCustomRate(enumChargeLevel.Client, enumRateType.LocationServiceRate, MyClientLocationServiceRate)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' If validation fails, nothing is saved and the form stays open with the message and focus
    ''' that ValidateEntry set.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then
            Return
        End If

        If CurrentMode = Mode.Add Then
            ' The cap amount is passed as trimmed text and may be empty. The other values are
            ' converted only after ValidateEntry has passed them; for example, "12.50" becomes
            ' 12.5D and "60" becomes 60.
            SelectedClient.AddClientLocationServiceRate(SelectedLocationService, _
                                                        SelectedObretroPrefix, _
                                                        SelectedTimeBandType, _
                                                        txtCapAmount.Text.Trim, _
                                                        CDec(txtConnectionFee.Text.Trim), _
                                                        CDec(txtRate.Text.Trim), _
                                                        CInt(txtUnit.Text.Trim))
        Else
            With MyClientLocationServiceRate
                ' A box holding only spaces counts as blank and clears the cap, rather than
                ' failing CDec.
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CDec(txtCapAmount.Text)
                End If
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .Unit = CInt(txtUnit.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This runs on every key release to give immediate feedback, and an empty box is allowed. All
    ''' four boxes share one status strip, so a valid keystroke in any box clears a message left by
    ''' another.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssClientLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssClientLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssClientLocationServiceRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssClientLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssClientLocationServiceRate.Text = String.Empty
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, which puts its message in the
    ''' status strip and focuses the control concerned. The combo and duplicate checks apply only in
    ''' Add mode, because Edit mode cannot change the keys.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedSite Is Nothing Then
                tssClientLocationServiceRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If

            If SelectedClient Is Nothing Then
                tssClientLocationServiceRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            If SelectedLocationService Is Nothing Then
                tssClientLocationServiceRate.Text = "Please select Location Service"
                cboLocationService.SelectAll()
                cboLocationService.Focus()
                Return False
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssClientLocationServiceRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            If SelectedTimeBandType Is Nothing Then
                tssClientLocationServiceRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            ' A client may hold only one rate for a given combination of location service, time
            ' band type and prefix. This lookup takes them in a different argument order than
            ' AddClientLocationServiceRate.
            If SelectedClient.GetClientLocationServiceRate(SelectedLocationService, SelectedTimeBandType, SelectedObretroPrefix) IsNot Nothing Then
                tssClientLocationServiceRate.Text = "This Client Location Service Rate is already existing in the system"
                cboLocationService.SelectAll()
                cboLocationService.Focus()
                Return False
            End If
        End If


        ' The cap amount is optional: blank passes, and only non-numeric text is rejected.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text) Then
            tssClientLocationServiceRate.Text = "Cap Amount must be Numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        ' Unit is required, must be numeric, must contain no dot, and must pass FitsInteger. These
        ' checks let the CInt conversion in btnOK go ahead; "Unit is out of range" is shown when
        ' FitsInteger returns False.
        If txtUnit.Text.Trim.Length <= 0 Then
            tssClientLocationServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        If Not IsNumeric(txtUnit.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        If InStr(txtUnit.Text, ".") <> 0 Then
            tssClientLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Rate must be present and numeric before btnOK converts it with CDec.
        If txtRate.Text.Trim.Length <= 0 Then
            tssClientLocationServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        If Not IsNumeric(txtRate.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        ' Connection fee follows the same rules as rate, so both CDec conversions in btnOK only
        ' ever see text that IsNumeric accepted.
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssClientLocationServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        If Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssClientLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        Return True
    End Function
End Class
