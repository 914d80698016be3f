' Lets the user create a new client national rate, or edit the charge figures of an existing one,
' in one form that has an add mode and an edit mode. ShowAdd fills the selection combos, and the
' index-mapping Selected* properties turn combo positions back into domain objects. ShowEdit shows
' the fixed keys as labels and loads the current figures into text boxes. The KeyUp handlers give
' live feedback as the user types. On OK, ValidateEntry must pass before the data is written: add
' mode goes through the client's AddClientNationalRate, and edit mode assigns the values directly
' to the held rate object.
Imports BrameVo
Public Class frmClientNationalRate
    ''' <summary>
    ''' Set only by ShowEdit, so it is Nothing in add mode.
    ''' </summary>
    Private _ClientNationalRate As ClientNationalRate
    ''' <summary>
    ''' Chooses the branch taken in ValidateEntry and btnOK_Click.
    ''' </summary>
    Private CurrentMode As Mode

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the "-- Please Select --" placeholder, so it returns Nothing. Every other
            ' index is shifted down by one into the source collection: for example, SelectedIndex
            ' 3 maps to Sites.Item(2). This only works while the combo holds exactly the
            ' collection's items in the same order that LoadSite added them.
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.CurrentLocation.Sites.Item(cboSite.SelectedIndex - 1), Site)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then Return Nothing
            ' The client combo is filled from the selected site's Clients, so the index is only
            ' meaningful against that same site. Without a site there is nothing to map to.
            If SelectedSite Is Nothing = False Then
                Return CType(SelectedSite.Clients.Item(cboClient.SelectedIndex - 1), Client)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
        End Get
    End Property

    Private ReadOnly Property SelectedNationalCallType() As NationalCallType
        Get
            If cboNationalCallType.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.CurrentLocation.City.Country.NationalCallTypes.Item(cboNationalCallType.SelectedIndex - 1), NationalCallType)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.TimeBandType.Item(cboTimeBandType.SelectedIndex - 1), TimeBandType)
        End Get
    End Property

    Private ReadOnly Property MyClientNationalRate() As ClientNationalRate
        Get
            Return _ClientNationalRate
        End Get
    End Property

    ''' <summary>
    ''' Edit mode assumes the rate already has its Client, call type, prefix and time band set.
    ''' These key fields are shown as read-only labels and cannot be changed here.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ClientNationalRate As ClientNationalRate)
        _ClientNationalRate = ClientNationalRate
        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        lblSite.Text = MyClientNationalRate.Client.Site.SiteName
        lblClient.Text = MyClientNationalRate.Client.CompanyName
        lblNationalCallType.Text = MyClientNationalRate.NationalCallType.Name
        lblObretroPrefix.Text = MyClientNationalRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyClientNationalRate.TimeBandType.Name

        ' A null cap is shown as an empty box. btnOK_Click maps an empty box back to
        ' SetCapAmountNull.
        If MyClientNationalRate.IsCapAmountNull = True Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = MyClientNationalRate.CapAmount
        End If

        txtConnectionFee.Text = MyClientNationalRate.ConnectionFee.ToString
        txtRate.Text = MyClientNationalRate.Rate.ToString
        txtUnit.Text = MyClientNationalRate.Unit.ToString

        tssClientNationalRate.Text = String.Empty

        Me.Show()

        txtCapAmount.Focus()
    End Sub

    ''' <summary>
    ''' Any of the arguments may be Nothing, in which case that combo stays on the placeholder. A
    ''' non-null argument is preselected by its display text, which must match the text the Load
    ''' methods put in the list.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal NationalCallType As NationalCallType, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' The site must be loaded and selected before LoadClient runs, because LoadClient reads
        ' SelectedSite to decide which clients to list.
        LoadSite()
        If Site Is Nothing = False Then cboSite.SelectedItem = Site.SiteName

        LoadClient()
        If Client Is Nothing = False Then cboClient.SelectedItem = Client.CompanyName

        LoadNationalCallType()
        If NationalCallType Is Nothing = False Then cboNationalCallType.SelectedItem = NationalCallType.Name

        LoadObretroPrefix()
        If ObretroPrefix Is Nothing = False Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        LoadTimeBandType()
        If TimeBandType Is Nothing = False Then cboTimeBandType.SelectedItem = TimeBandType.Name

        txtCapAmount.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        txtRate.Text = String.Empty
        txtUnit.Text = String.Empty

        btnAddCustom.Visible = False

        tssClientNationalRate.Text = String.Empty

        ' The handler is attached only after the initial selection, so it does not fire during
        ' setup. From here on, each site change reloads the client list and resets it to the
        ' placeholder.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()

        cboSite.Focus()
    End Sub

    ''' <summary>
    ''' Each Load method clears the list, adds the placeholder at index 0, then adds names in
    ''' collection order. The Selected* properties depend on this layout, and each method ends on
    ''' the placeholder.
    ''' </summary>
    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")
        For Each fSite As Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(fSite.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' With no site selected, only the placeholder is listed.
    ''' </summary>
    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")
        If SelectedSite Is Nothing = False Then
            For Each fClient As Client In SelectedSite.Clients
                cboClient.Items.Add(fClient.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalCallType()
        cboNationalCallType.Items.Clear()
        cboNationalCallType.Items.Add("-- Please Select --")
        For Each fNationalCallType As NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            cboNationalCallType.Items.Add(fNationalCallType.Name)
        Next
        cboNationalCallType.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")
        For Each fObretroPrefix As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(fObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Please Select --")
        For Each fTimeBandType As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(fTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved unless ValidateEntry passes. The conversions below rely on it having
    ''' already checked that the fields are numeric.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' In add mode the cap amount is passed as its trimmed text, which may be empty, while
            ' the other three fields are converted first.
            SelectedClient.AddClientNationalRate(SelectedNationalCallType, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CType(txtConnectionFee.Text.Trim, Decimal), CType(txtRate.Text.Trim, Decimal), CType(txtUnit.Text.Trim, Integer))
        Else
            With MyClientNationalRate
                ' An empty or whitespace-only cap clears it to null instead of storing zero.
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CType(txtCapAmount.Text, Decimal)
                End If
                .ConnectionFee = CType(txtConnectionFee.Text.Trim, Decimal)
                .Rate = CType(txtRate.Text.Trim, Decimal)
                .Unit = CType(txtUnit.Text.Trim, Integer)
            End With
        End If

        ' The form closes only after a successful save. A failed validation leaves it open with
        ' the message shown in the status strip.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Uses MyClientNationalRate, which is only assigned in ShowEdit. ShowAdd hides this button.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frm As New frmSelectCustomRate

        frm.MdiParent = Me.MdiParent
        frm.ShowAddCustomRate(enumChargeLevel.Client, enumRateType.NationalRate, MyClientNationalRate)
    End Sub

    ''' <summary>
    ''' These KeyUp checks only give live feedback and allow an empty box. The blocking checks are
    ''' repeated in ValidateEntry on OK.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            tssClientNationalRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssClientNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssClientNationalRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssClientNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso IsNumeric(txtRate.Text.Trim) = False Then
            tssClientNationalRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssClientNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso IsNumeric(txtUnit.Text.Trim) = False Then
            tssClientNationalRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssClientNationalRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssClientNationalRate.Text = String.Empty
        End If
    End Sub

#Region "Functions"
    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. Each failure sets the status
    ''' text, focuses the offending control and returns False. The combo checks apply only in add
    ''' mode, because edit mode cannot change them.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedSite Is Nothing Then
                tssClientNationalRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            ElseIf SelectedClient Is Nothing Then
                tssClientNationalRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            ElseIf SelectedNationalCallType Is Nothing Then
                tssClientNationalRate.Text = "Please select National Call Type"
                cboNationalCallType.SelectAll()
                cboNationalCallType.Focus()
                Return False
            ElseIf SelectedObretroPrefix Is Nothing Then
                tssClientNationalRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            ElseIf SelectedTimeBandType Is Nothing Then
                tssClientNationalRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            ElseIf SelectedClient.GetClientNationalRate(SelectedNationalCallType.NationalCallTypeID, SelectedTimeBandType.TimeBandTypeID, SelectedObretroPrefix.Prefix) Is Nothing = False Then
                tssClientNationalRate.Text = "This Client National Rate is already existing in the system"
                cboNationalCallType.SelectAll()
                cboNationalCallType.Focus()
                Return False
            End If
        End If

        ' The cap is optional, so it is checked only when non-empty. Connection fee, rate and unit
        ' are all required.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            tssClientNationalRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return False
        End If

        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssClientNationalRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssClientNationalRate.Text = "Connection Free must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf txtRate.Text.Trim.Length <= 0 Then
            tssClientNationalRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf IsNumeric(txtRate.Text.Trim) = False Then
            tssClientNationalRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf txtUnit.Text.Trim.Length <= 0 Then
            tssClientNationalRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf IsNumeric(txtUnit.Text.Trim) = False Then
            tssClientNationalRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssClientNationalRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssClientNationalRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "Enum"
    ''' <summary>
    ''' Add uses the combos on pnlAdd and Edit uses the labels on pnlEdit, as set in ShowAdd and
    ''' ShowEdit.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region
End Class
