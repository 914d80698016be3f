' A Windows form that either creates a new extension location service rate for a client or edits
' the amounts of an existing one. ShowAdd fills a chain of combo boxes (site, client, extension,
' plus location service, prefix and time band type) and wires site and client changes so each
' choice reloads the lists that depend on it. ShowEdit shows the fixed keys of an existing record
' as labels. The Selected properties turn each combo index back into an object by skipping the
' placeholder at index 0. On OK, ValidateEntry gates the save, which either asks the selected
' client to add a rate or writes the fields onto the edited record, and the form then closes and
' disposes itself.
Imports BrameVo

Public Class frmExtensionLocationServiceRate
    ''' <summary>
    ''' Record being edited; assigned only by ShowEdit, so it stays Nothing when the form was opened
    ''' through ShowAdd.
    ''' </summary>
    Dim _ExtensionLocationServiceRate As ExtensionLocationServiceRate

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit and read by ValidateEntry and btnOK_Click to choose between the
    ''' add and edit paths.
    ''' </summary>
    Dim CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Members"

    ''' <summary>
    ''' Each combo holds a placeholder at index 0 followed by names in the same order as the source
    ''' collection, so the object sits at index minus 1; for example SelectedIndex 3 returns
    ''' Sites(2), while 0 or -1 returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Clients are looked up in the selected site, so this returns Nothing whenever no site is
    ''' chosen, even if the client combo still shows a selection.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not Me.SelectedSite Is Nothing Then
                    Return Me.SelectedSite.Clients(cboClient.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Depends on SelectedClient, which in turn depends on SelectedSite, so any gap in the site to
    ''' client to extension chain yields Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedExtension() As BrameVo.ExtensionAllocation
        Get
            If cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not Me.SelectedClient Is Nothing Then
                    Return Me.SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Location services, prefixes and time band types do not depend on the chosen site or client;
    ''' they are read from lists held by theSystem.
    ''' </summary>
    Private ReadOnly Property SelectedLocationService() As BrameVo.LocationService
        Get
            If cboLocationService.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.LocationServices(cboLocationService.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property MyExtensionLocationServiceRate() As BrameVo.ExtensionLocationServiceRate
        Get
            Return _ExtensionLocationServiceRate
        End Get
    End Property

    ''' <summary>
    ''' Edit mode: the key fields are shown read-only as labels and only cap amount, connection fee,
    ''' unit and rate can change; the add panel with its combos is hidden.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionLocationServiceRate As ExtensionLocationServiceRate)
        _ExtensionLocationServiceRate = ExtensionLocationServiceRate

        CurrentMode = Mode.Edit
        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblSite.Text = Me.MyExtensionLocationServiceRate.Client.Site.SiteName
        lblClient.Text = Me.MyExtensionLocationServiceRate.Client.CompanyName
        lblExtension.Text = Me.MyExtensionLocationServiceRate.Extension
        lblLocationService.Text = Me.MyExtensionLocationServiceRate.LocationService.Name
        lblObretroPrefix.Text = Me.MyExtensionLocationServiceRate.ObretroPrefix.Name
        lblTimeBandType.Text = Me.MyExtensionLocationServiceRate.TimeBandType.Name
        ' A null cap shows as a blank box, which btnOK_Click turns back into a null cap on save.
        If Me.MyExtensionLocationServiceRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(Me.MyExtensionLocationServiceRate.CapAmount)
        End If
        txtConnectionFee.Text = Me.MyExtensionLocationServiceRate.ConnectionFee.ToString
        txtUnit.Text = Me.MyExtensionLocationServiceRate.Unit.ToString
        txtRate.Text = Me.MyExtensionLocationServiceRate.Rate.ToString

        tssExtensionLocationServiceRate.Text = String.Empty

        ' Shown modeless, so the caller is not blocked and the save happens later in btnOK_Click.
        Me.Show()
        txtCapAmount.Focus()

    End Sub

    ''' <summary>
    ''' Add mode: each parameter may be Nothing, in which case that combo stays on its placeholder.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal Extension As ExtensionAllocation, ByVal LocationService As LocationService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add
        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' Loads run in dependency order because LoadClient and LoadExtensionAllocation read the
        ' site and client already selected; setting SelectedItem to a name selects the matching
        ' entry, and a name not in the list leaves the placeholder.
        LoadSite()
        If Not Site Is Nothing Then cboSite.SelectedItem = Site.SiteName

        LoadClient()
        If Not Client Is Nothing Then cboClient.SelectedItem = Client.CompanyName

        LoadExtensionAllocation()
        If Not Extension Is Nothing Then cboExtension.SelectedItem = Extension.Extension

        LoadLocationService()
        If Not LocationService Is Nothing Then cboLocationService.SelectedItem = LocationService.Name

        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name

        txtCapAmount.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        tssExtensionLocationServiceRate.Text = String.Empty

        ' Custom rates are opened for an existing record, which only the edit path provides.
        btnAddCustom.Visible = False

        ' Handlers are attached only after the combos are filled and preselected, so the
        ' preselection does not trigger extra reloads; from here a user change of site or client
        ' reloads the dependent combos.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub

#End Region

#Region "Combo"

    ''' <summary>
    ''' Clearing first keeps repeated calls from duplicating entries; names must be added in
    ''' collection order so SelectedSite maps the index back to the right site.
    ''' </summary>
    Private Sub LoadSite()
        cboSite.Items.Clear()

        cboSite.Items.Add("-- Please Select --")

        For Each Site As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(Site.SiteName)
        Next

        ' Resetting to the placeholder means the site has to be chosen again after each reload.
        cboSite.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Once the change handlers are attached, setting the index to 0 at the end can raise
    ''' cboClient's change event when the index differs, which in turn reloads the extension list.
    ''' </summary>
    Private Sub LoadClient()
        cboClient.Items.Clear()

        cboClient.Items.Add("-- Please Select --")

        If Not Me.SelectedSite Is Nothing Then
            For Each Client As BrameVo.Client In Me.SelectedSite.Clients
                cboClient.Items.Add(Client.CompanyName)
            Next
        End If

        cboClient.SelectedIndex = 0
    End Sub


    Private Sub LoadExtensionAllocation()
        cboExtension.Items.Clear()

        cboExtension.Items.Add("-- Please Select --")

        If Not Me.SelectedClient Is Nothing Then
            For Each Extension As BrameVo.ExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(Extension.Extension)
            Next
        End If
        cboExtension.SelectedIndex = 0
    End Sub
    Private Sub LoadLocationService()
        cboLocationService.Items.Clear()

        cboLocationService.Items.Add("-- Please Select --")

        For Each LocationService As BrameVo.LocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(LocationService.Name)

        Next

        cboLocationService.SelectedIndex = 0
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

    ''' <summary>
    ''' A site change empties and refills the client list, leaving the client on its placeholder.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    ''' <summary>
    ''' Passes the record being edited; in add mode the button is hidden and the record field is
    ''' Nothing.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim Frm As New frmSelectCustomRate
        Frm.MdiParent = Me.MdiParent
        Frm.ShowAddCustomRate(enumChargeLevel.Extension, BrameVo.enumRateType.LocationServiceRate, Me.MyExtensionLocationServiceRate)

    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Nothing is saved here; values typed for an edited record are only written in btnOK_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open with the message in the status strip and focus on the
        ' offending control.
        If Not Me.ValidateEntry Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' Cap amount is passed as its trimmed text, so a blank cap reaches the client as an
            ' empty string, while the other three values are converted here after ValidateEntry
            ' has checked them.
            Me.SelectedClient.AddExtensionLocationServiceRate(Me.SelectedExtension, Me.SelectedLocationService, Me.SelectedObretroPrefix, Me.SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' The existing object is changed in place; the keys shown as labels are not touched.
            With Me.MyExtensionLocationServiceRate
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
        ' Close then Dispose on both OK and Cancel, so each form instance serves one add or edit.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "Validation"

    ''' <summary>
    ''' KeyUp checks only give immediate feedback and do not stop the user; ValidateEntry repeats
    ''' them when OK is pressed, and a blank box counts as valid here.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp

        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Exit Sub
        End If

        Me.tssExtensionLocationServiceRate.Text = String.Empty

    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp

        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Exit Sub
        End If
        Me.tssExtensionLocationServiceRate.Text = String.Empty
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp

        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Exit Sub
        End If
        Me.tssExtensionLocationServiceRate.Text = String.Empty

    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp

        ' IsNumeric accepts values such as 2.5, so a separate search for a dot rejects decimals;
        ' for example "2.5" passes the first test and fails the second.
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            Me.tssExtensionLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Exit Sub
        End If

        Me.tssExtensionLocationServiceRate.Text = String.Empty

    End Sub


    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, which sets the status strip
    ''' message and focuses that control; the selection and duplicate checks apply only in add mode
    ''' because an edited record's keys cannot change.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Mode.Add Then
            If Me.SelectedSite Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If
            If Me.SelectedClient Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If
            If Me.SelectedExtension Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()
                Return False
            End If
            If Me.SelectedLocationService Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Location Service"
                cboLocationService.SelectAll()
                cboLocationService.Focus()
                Return False
            End If
            If Me.SelectedObretroPrefix Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
            If Me.SelectedTimeBandType Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If
            ' Duplicate guard: a rate already stored for the same client, extension, location
            ' service, time band type and prefix is refused, with focus sent to the location
            ' service combo.
            If Not Me.SelectedClient.GetExtensionLocationServiceRate(Me.SelectedExtension, Me.SelectedLocationService, Me.SelectedTimeBandType, Me.SelectedObretroPrefix) Is Nothing Then
                Me.tssExtensionLocationServiceRate.Text = "This Client Location Service Rate is already existing in the system"
                cboLocationService.SelectAll()
                cboLocationService.Focus()
                Return False
            End If
        End If

        ' Cap amount is optional, so only non-blank text is tested; unit, rate and connection fee
        ' are required.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text) Then
            Me.tssExtensionLocationServiceRate.Text = "Cap Amount must be Numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        ElseIf txtUnit.Text.Trim.Length <= 0 Then
            Me.tssExtensionLocationServiceRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            Me.tssExtensionLocationServiceRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf txtRate.Text.Trim.Length <= 0 Then
            Me.tssExtensionLocationServiceRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf txtConnectionFee.Text.Trim.Length <= 0 Then
            Me.tssExtensionLocationServiceRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            Me.tssExtensionLocationServiceRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        Else
            Return True
        End If

    End Function

#End Region

End Class
