' The form adds or edits a client's rate for a national service, keyed by site, client, national
' service, prefix and time band type. ShowAdd fills five drop-down lists from Globals.theSystem,
' each with a placeholder at index 0, and the Selected* properties map a list index back to its
' source collection. ShowEdit instead shows the fixed keys as labels and loads the stored amounts
' into text boxes. Both entry points set CurrentMode, which ValidateEntry and btnOK_Click read to
' choose between creating a rate on the selected client and updating the held one.
Imports BrameVo
Public Class frmClientNationalServiceRate

#Region "Enumerable"

    ''' <summary>
    ''' The mode decides whether ValidateEntry checks the selection lists and whether OK creates a
    ''' new rate or writes to the held rate.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Private Properties"

    ''' <summary>
    ''' The rate being edited is set only by ShowEdit, so it stays Nothing in Add mode;
    ''' btnAddCustom_Click also passes it on.
    ''' </summary>
    Private _ClientNationalServiceRate As ClientNationalServiceRate
    Private CurrentMode As Mode

#End Region

#Region "Implementation"

    ''' <summary>
    ''' Index 0 is the placeholder, so index n maps to Sites(n - 1); for example, index 3 returns
    ''' Sites(2). The mapping holds only while the list still matches the order in which LoadSite
    ''' read CurrentLocation.Sites.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(Globals.theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), Site)
            End If
        End Get
    End Property

    ''' <summary>
    ''' LoadClient builds this list from the selected site's Clients, so the lookup goes through
    ''' SelectedSite. With no site selected it returns Nothing, even when a client index is set.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not (SelectedSite Is Nothing) Then
                    Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), Client)
                Else
                    Return Nothing
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same placeholder offset against NationalServices; an index of 0 or -1 yields
    ''' Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            If cboNationalService.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(Globals.theSystem.NationalServices(Me.cboNationalService.SelectedIndex - 1), NationalService)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same placeholder offset against the ObretroPrefix collection.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(Globals.theSystem.ObretroPrefix(Me.cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(Globals.theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), TimeBandType)
            End If
        End Get
    End Property

    Private ReadOnly Property MyClientNationalServiceRate() As ClientNationalServiceRate
        Get
            Return _ClientNationalServiceRate
        End Get
    End Property

    ''' <summary>
    ''' The key fields become read-only labels because the edit path only updates the amounts. The
    ''' rate's Client, its Site, NationalService, ObretroPrefix and TimeBandType must all be set,
    ''' since each is dereferenced without a check.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ClientNationalServiceRate As ClientNationalServiceRate)
        _ClientNationalServiceRate = ClientNationalServiceRate

        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblSite.Text = MyClientNationalServiceRate.Client.Site.SiteName
        lblClient.Text = MyClientNationalServiceRate.Client.CompanyName
        lblNationalService.Text = MyClientNationalServiceRate.NationalService.Name
        lblObretroPrefix.Text = MyClientNationalServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyClientNationalServiceRate.TimeBandType.Name
        ' A null cap shows as an empty box, and btnOK_Click turns an empty box back into
        ' SetCapAmountNull, so the null state survives an edit.
        If MyClientNationalServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyClientNationalServiceRate.CapAmount
        End If
        txtConnectionFee.Text = MyClientNationalServiceRate.ConnectionFee.ToString
        txtUnit.Text = MyClientNationalServiceRate.Unit.ToString
        txtRate.Text = MyClientNationalServiceRate.Rate.ToString

        tssClientNationalServiceRate.Text = String.Empty

        Me.Show()
        txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Any argument may be Nothing, which leaves that list on its placeholder; a non-null argument
    ''' preselects the entry by matching its display name.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal NationalService As NationalService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' The site must be chosen before LoadClient runs, because LoadClient reads SelectedSite to
        ' decide which clients to list; otherwise only the placeholder would appear.
        LoadSite()
        If Not Site Is Nothing Then cboSite.SelectedItem = Site.SiteName
        LoadClient()
        If Not Client Is Nothing Then cboClient.SelectedItem = Client.CompanyName
        LoadNationalService()
        If Not NationalService Is Nothing Then cboNationalService.SelectedItem = NationalService.Name
        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name
        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssClientNationalServiceRate.Text = String.Empty
        btnAddCustom.Visible = False

        ' The handler is attached after the preselection, so choosing the site programmatically
        ' above does not call LoadClient again. Later site changes by the user reload the client
        ' list and reset it to the placeholder.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub

    ''' <summary>
    ''' Every Load method clears its list, adds a placeholder at index 0 and then one entry per item
    ''' in collection order. That layout is what keeps the minus-one offset in the matching Selected
    ''' property valid.
    ''' </summary>
    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")
        For Each Site As Site In Globals.theSystem.CurrentLocation.Sites
            cboSite.Items.Add(Site.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' With no site selected, only the placeholder is added, so SelectedClient stays Nothing until
    ''' a site is picked.
    ''' </summary>
    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")
        If Not SelectedSite Is Nothing Then

            For Each Client As Client In SelectedSite.Clients
                cboClient.Items.Add(Client.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalService()
        cboNationalService.Items.Clear()
        cboNationalService.Items.Add("- Please Select -")
        For Each NationalService As NationalService In Globals.theSystem.NationalServices
            cboNationalService.Items.Add(NationalService.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each ObretroPrefix As ObretroPrefix In Globals.theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(ObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")
        For Each TimeBandType As TimeBandType In Globals.theSystem.TimeBandType
            cboTimeBandType.Items.Add(TimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilding the list sets the client back to the placeholder, so a client belonging to the
    ''' previous site cannot stay selected.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    ''' <summary>
    ''' Opens the custom rate picker as a sibling MDI child, at client charge level and for the
    ''' national service rate type, passing the rate held by this form.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frm As New frmSelectCustomRate
        With frm
            .MdiParent = Me.MdiParent
            .ShowAddCustomRate(enumChargeLevel.Client, enumRateType.NationalServiceRate, _
                      Me.MyClientNationalServiceRate)
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves only after ValidateEntry passes, because the conversions below rely on its checks; for
    ''' example, CInt on Unit is reached only after the text proved numeric, free of a decimal point
    ''' and within range.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Return

        If CurrentMode = Mode.Add Then
            ' The cap amount is passed as trimmed text, which is empty when no cap was entered,
            ' while the other amounts are converted here. The key order in this call is service,
            ' prefix, then time band type.
            SelectedClient.AddClientNationalServiceRate(SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            With MyClientNationalServiceRate
                ' An empty cap clears the stored cap rather than writing zero.
                If txtCapAmount.Text.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CDec(txtCapAmount.Text)
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .Unit = CInt(txtUnit.Text.Trim)
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This and the other KeyUp handlers only give live feedback on the status strip and never
    ''' block typing. An empty box or a valid value clears the message, and ValidateEntry repeats
    ''' the checks at OK.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If txtCapAmount.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtCapAmount.Text.Trim) Then
                tssClientNationalServiceRate.Text = "Cap Amount must be numeric"
                txtCapAmount.SelectAll()
                txtCapAmount.Focus()
                Return
            End If
        End If
        tssClientNationalServiceRate.Text = String.Empty
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtConnectionFee.Text.Trim) Then
                tssClientNationalServiceRate.Text = "Connection Fee must be numeric"
                txtConnectionFee.SelectAll()
                txtConnectionFee.Focus()
                Return
            End If
        End If
        tssClientNationalServiceRate.Text = String.Empty
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtRate.Text.Trim) Then
                tssClientNationalServiceRate.Text = "Rate must be numeric"
                txtRate.SelectAll()
                txtRate.Focus()
                Return
            End If
        End If
        tssClientNationalServiceRate.Text = String.Empty
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtUnit.Text.Trim) Then
                tssClientNationalServiceRate.Text = "Unit must be numeric"
                txtUnit.SelectAll()
                txtUnit.Focus()
                Return
            ElseIf InStr(txtUnit.Text, ".") <> 0 Then
                tssClientNationalServiceRate.Text = "Unit cannot be a decimal number"
                txtUnit.SelectAll()
                txtUnit.Focus()
                Return
            End If
        End If
        tssClientNationalServiceRate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, which shows its message on
    ''' the status strip and focuses the offending control. In Edit mode the selection and duplicate
    ''' checks are skipped because the keys cannot change.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedSite Is Nothing Then
                tssClientNationalServiceRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If

            If SelectedClient Is Nothing Then
                tssClientNationalServiceRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            If SelectedNationalService Is Nothing Then
                tssClientNationalServiceRate.Text = "Please select National Service"
                cboNationalService.SelectAll()
                cboNationalService.Focus()
                Return False
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssClientNationalServiceRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            If SelectedTimeBandType Is Nothing Then
                tssClientNationalServiceRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            ' Rejects a rate the client already has for the same service, time band type and
            ' prefix. This lookup takes time band type before prefix, the reverse of
            ' AddClientNationalServiceRate.
            If Not SelectedClient.GetClientNationalServiceRate(SelectedNationalService, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                tssClientNationalServiceRate.Text = "This Client National Service Rate is already existing in the system"
                cboNationalService.SelectAll()
                cboNationalService.Focus()
                Return False
            End If
        End If

        ' The cap amount is optional; a blank value passes and is saved as no cap.
        If txtCapAmount.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtCapAmount.Text) Then
                tssClientNationalServiceRate.Text = "Cap Amount must be Numeric"
                txtCapAmount.SelectAll()
                txtCapAmount.Focus()
                Return False
            End If
        End If

        If txtUnit.Text.Trim.Length <= 0 Then
            tssClientNationalServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        If Not IsNumeric(txtUnit.Text.Trim) Then
            tssClientNationalServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' The decimal-point test runs before FitsInteger, so "1.5" gets the decimal message rather
        ' than the range message; FitsInteger receives the trimmed text.
        If InStr(txtUnit.Text, ".") <> 0 Then
            tssClientNationalServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssClientNationalServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Rate and connection fee are both required and are only checked to be numeric, with no
        ' range or sign check here.
        If txtRate.Text.Trim.Length <= 0 Then
            tssClientNationalServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        If Not IsNumeric(txtRate.Text.Trim) Then
            tssClientNationalServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssClientNationalServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        If Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssClientNationalServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
