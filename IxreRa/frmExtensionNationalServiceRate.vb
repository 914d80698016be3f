' Provides a form for adding a per-extension national service rate or editing an existing one,
' switching between two panels by mode. ShowAdd fills cascading combo boxes (site, then client,
' then extension) plus three independent lists from theSystem. ShowEdit shows the fixed keys as
' labels and lets only the amounts change. Every combo box puts a "-- Please Select --" header at
' index 0, and the Selected* properties subtract one to reach the backing collection. btnOK runs
' ValidateEntry first and then creates or updates the rate through the client or the rate object.
Imports BrameVo

Public Class frmExtensionNationalServiceRate

    ''' <summary>
    ''' Chosen by ShowAdd or ShowEdit; ValidateEntry checks the key selections only in Add mode, and
    ''' btnOK creates a new rate only in Add mode.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set only by ShowEdit, so it stays Nothing in Add mode; btnAddCustom passes it on as is.
    ''' </summary>
    Private _ExtensionNationalServiceRate As ExtensionNationalServiceRate
    Private CurrentMode As Mode

    ''' <summary>
    ''' Index 0 is the header, so any index of zero or less means no choice. The item at combo index
    ''' n maps to Sites(n - 1), which only works while the combo items follow the collection's
    ''' order.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
        End Get
    End Property

    ''' <summary>
    ''' Resolves through SelectedSite, so an empty site selection gives Nothing even if a client
    ''' index is set. Example: site index 2 and client index 3 give Sites(1).Clients(2).
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            If Me.SelectedSite IsNot Nothing Then
                Return Me.SelectedSite.Clients(cboClient.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Chains through SelectedClient and its DistinctExtensions, the same list
    ''' LoadExtensionAllocation fills, which keeps the indexes aligned.
    ''' </summary>
    Private ReadOnly Property SelectedExtension() As ExtensionAllocation
        Get
            If cboExtension.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            If Me.SelectedClient IsNot Nothing Then
                Return Me.SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            If cboNationalService.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            Return theSystem.NationalServices(cboNationalService.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            ' Remove header "-- Please Select --"
            Return theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property MyExtensionNationalServiceRate() As ExtensionNationalServiceRate
        Get
            Return _ExtensionNationalServiceRate
        End Get
    End Property

    ''' <summary>
    ''' Shows the rate's keys (site, client, extension, service, prefix, time band) as read-only
    ''' labels because Edit mode cannot change them. Only the cap, fee, unit and rate fields stay
    ''' editable.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionNationalServiceRate As ExtensionNationalServiceRate)

        _ExtensionNationalServiceRate = ExtensionNationalServiceRate

        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        ' Load current information to edit
        lblSite.Text = MyExtensionNationalServiceRate.Client.Site.SiteName
        lblClient.Text = MyExtensionNationalServiceRate.Client.CompanyName
        lblExtension.Text = MyExtensionNationalServiceRate.Extension
        lblNationalService.Text = MyExtensionNationalServiceRate.NationalService.Name
        lblObretroPrefix.Text = MyExtensionNationalServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyExtensionNationalServiceRate.TimeBandType.Name

        ' A cap amount can be null; it is shown as a blank box, and btnOK turns a blank box back
        ' into SetCapAmountNull.
        If MyExtensionNationalServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyExtensionNationalServiceRate.CapAmount
        End If

        txtConnectionFee.Text = MyExtensionNationalServiceRate.ConnectionFee.ToString
        txtUnit.Text = MyExtensionNationalServiceRate.Unit.ToString
        txtRate.Text = MyExtensionNationalServiceRate.Rate.ToString
        tssExtensionNationalServiceRate.Text = String.Empty

        ' Focus is set after Show because a control cannot take focus before its form is visible.
        Me.Show()

        txtCapAmount.Focus()

    End Sub

    ''' <summary>
    ''' Any argument may be Nothing, which leaves that combo on its header. The lists load in
    ''' dependency order: LoadClient reads SelectedSite and LoadExtensionAllocation reads
    ''' SelectedClient. So each preselection must be made before the next list is loaded.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal Extension As ExtensionAllocation, ByVal NationalService As NationalService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)

        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False

        LoadSite()
        If Site IsNot Nothing Then
            ' Matches by display text, so if two sites share a name the first one in the list is
            ' selected.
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

        LoadNationalService()
        If NationalService IsNot Nothing Then
            cboNationalService.SelectedItem = NationalService.Name
        End If

        LoadObretroPrefix()
        If ObretroPrefix IsNot Nothing Then
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If

        LoadTimeBandType()
        If TimeBandType IsNot Nothing Then
            cboTimeBandType.SelectedItem = TimeBandType.Name
        End If

        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssExtensionNationalServiceRate.Text = String.Empty
        ' Hidden in Add mode because no rate object exists yet to attach a custom rate to.
        btnAddCustom.Visible = False

        ' Attached only after preselection, so the loads above do not trigger a reload that would
        ' wipe the chosen client or extension. Only the site and client combos cascade; the other
        ' three lists do not depend on anything.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()

        cboSite.Focus()

    End Sub

    ''' <summary>
    ''' Clears the list and puts the header first, so item indexes stay one ahead of the Sites
    ''' collection.
    ''' </summary>
    Private Sub LoadSite()
        Dim OneSite As Site

        cboSite.Items.Clear()
        ' Add default "-- Please Select --"
        cboSite.Items.Add("-- Please Select --")
        For Each OneSite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(OneSite.SiteName)
        Next
        ' Always resets to the header, so a caller's choice must be applied after this call.
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' With no site selected, the list holds only the header.
    ''' </summary>
    Private Sub LoadClient()
        Dim OneClient As Client

        cboClient.Items.Clear()

        ' Add default "-- Please Select --"
        cboClient.Items.Add("-- Please Select --")
        If Me.SelectedSite IsNot Nothing Then
            For Each OneClient In Me.SelectedSite.Clients
                cboClient.Items.Add(OneClient.CompanyName)
            Next
        End If
        ' Moving from -1 after Clear to 0 raises cboClient's SelectedIndexChanged once its handler
        ' is attached, so a site change also refreshes the extension list.
        cboClient.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Uses SelectedClient.DistinctExtensions, the same source that SelectedExtension indexes into.
    ''' </summary>
    Private Sub LoadExtensionAllocation()
        Dim OneExtensionAllocation As ExtensionAllocation

        cboExtension.Items.Clear()

        ' Add default "-- Please Select --"
        cboExtension.Items.Add("-- Please Select --")
        If SelectedClient IsNot Nothing Then
            For Each OneExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(OneExtensionAllocation.Extension)
            Next
        End If
        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalService()
        Dim OneNationalService As NationalService

        cboNationalService.Items.Clear()

        ' Add default "-- Please Select --"
        cboNationalService.Items.Add("-- Please Select --")
        For Each OneNationalService In theSystem.NationalServices
            cboNationalService.Items.Add(OneNationalService.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim OneObretroPrefix As ObretroPrefix

        cboObretroPrefix.Items.Clear()
        ' Add default "-- Please Select --"
        cboObretroPrefix.Items.Add("-- Please Select --")
        For Each OneObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(OneObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Dim OneTimeBandType As TimeBandType

        cboTimeBandType.Items.Clear()
        ' Add default "-- Please Select --"
        cboTimeBandType.Items.Add("-- Please Select --")
        For Each OneTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(OneTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilding the client list resets it to the header, and through the client handler the
    ''' extension list follows.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    ''' <summary>
    ''' Opens the custom rate form as an MDI sibling at extension charge level for the rate being
    ''' edited. It is only reachable when the button is visible, which ShowAdd turns off.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click

        ' Add custom rate
        Dim frmSelectCustomRate As New frmSelectCustomRate

        frmSelectCustomRate.MdiParent = MdiParent
        frmSelectCustomRate.ShowAddCustomRate(enumChargeLevel.Extension, enumRateType.NationalServiceRate, MyExtensionNationalServiceRate)
    End Sub

    ''' <summary>
    ''' Closes and then disposes, so each ShowAdd or ShowEdit needs a new form instance.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved unless ValidateEntry passes, and that check is what lets the CDec and CInt
    ''' calls below run on numeric text.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' Create new one
            SelectedClient.AddExtensionNationalServiceRate(SelectedExtension, SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' Changes are written straight to the rate object held from ShowEdit; this form does
            ' no separate save.
            With MyExtensionNationalServiceRate
                ' A blank or all-space box clears the cap instead of storing zero.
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

        ' Exit now
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Gives live feedback while typing but blocks nothing; ValidateEntry repeats the check on OK.
    ''' All handlers share one status label, so the latest key press decides the message, and an
    ''' empty box clears it.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp

        ' Blank is allowed here because the cap amount is optional.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssExtensionNationalServiceRate.Text = String.Empty
        End If

    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp

        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssExtensionNationalServiceRate.Text = String.Empty
        End If

    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp

        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssExtensionNationalServiceRate.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Tests for a decimal point only after the numeric test, so "abc" reports "must be numeric"
    ''' while "12.5" and "12.0" report the decimal message.
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp

        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssExtensionNationalServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssExtensionNationalServiceRate.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Stops at the first failure: it sets one status message, selects and focuses the field at
    ''' fault, and returns False. Fields are checked in a fixed order: the selections (Add mode
    ''' only), then cap, unit, rate and connection fee.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        ' In Edit mode the keys are shown as labels, so they are neither checked nor compared for
        ' duplicates.
        If CurrentMode = Mode.Add Then
            ' Site
            If SelectedSite Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If
            ' Client
            If SelectedClient Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            ' Extension
            If SelectedExtension Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()
                Return False
            End If

            ' National Service
            If SelectedNationalService Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select National Service"
                cboNationalService.SelectAll()
                cboNationalService.Focus()
                Return False
            End If

            ' Obretro Prefix
            If SelectedObretroPrefix Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            ' Time Band Type
            If SelectedTimeBandType Is Nothing Then
                tssExtensionNationalServiceRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            ' Check whether this is already existing in the system
            If SelectedClient.GetExtensionNationalServiceRate(SelectedExtension, SelectedNationalService, SelectedTimeBandType, SelectedObretroPrefix) IsNot Nothing Then
                tssExtensionNationalServiceRate.Text = "This Client National Service Rate is already existing in the system"
                cboNationalService.SelectAll()
                cboNationalService.Focus()
                Return False
            End If
        End If
        ' Cap amount
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text) Then
            tssExtensionNationalServiceRate.Text = "Cap Amount must be Numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        ' Unit
        If txtUnit.Text.Trim.Length <= 0 Then
            tssExtensionNationalServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssExtensionNationalServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        End If

        ' Rate
        If txtRate.Text.Trim.Length <= 0 Then
            tssExtensionNationalServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        ' Connection Fee
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssExtensionNationalServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssExtensionNationalServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        ' Reached only when every check for the current mode has passed.
        Return True
    End Function

End Class
