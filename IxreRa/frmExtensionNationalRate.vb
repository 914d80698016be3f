''' <summary>
''' A Windows form that either adds a national call rate for one extension of a client or edits the
''' charges of an existing one. ShowAdd fills a chain of combo boxes (site, then client, then
''' extension, plus call type, prefix and time band), each with a placeholder at index 0, and the
''' Selected* properties map combo index n back to collection item n-1. ShowEdit stores the rate in
''' _ExtensionNationalRate and shows its fixed keys as labels instead. btnOK_Click runs
''' ValidateEntry, then either calls the client's AddExtensionNationalRate or writes the four charge
''' fields onto the stored rate, and finally closes and disposes the form. The KeyUp handlers give
''' early status-bar feedback on the numeric boxes, and ValidateEntry repeats those checks.
''' </summary>
Public Class frmExtensionNationalRate

    ''' <summary>
    ''' Set only by ShowEdit, so in Add mode it stays Nothing; btnOK_Click's edit branch and
    ''' btnAddCustom_Click both read it through MyExtensionNationalRate.
    ''' </summary>
    Private _ExtensionNationalRate As BrameVo.ExtensionNationalRate

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    ''' <summary>
    ''' Decides which branches ValidateEntry and btnOK_Click take; it defaults to Add (0) until one
    ''' of the Show methods sets it.
    ''' </summary>
    Private CurrentMode As Mode

    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the placeholder and -1 means nothing is selected, so both give Nothing.
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If
            ' Relies on LoadSite having added the sites in collection order after the placeholder,
            ' e.g. combo index 3 is Sites(2).
            Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' The client list belongs to the selected site, so without a site there is nothing to
            ' index into.
            If Not SelectedSite Is Nothing Then
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
            End If

            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedExtension() As BrameVo.ExtensionAllocation
        Get
            If cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            End If

            If Not SelectedClient Is Nothing Then
                ' Indexes DistinctExtensions, the same list LoadExtensionAllocation fills the
                ' combo from, so both must keep the same order.
                Return CType(SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1), BrameVo.ExtensionAllocation)
            End If

            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' Same placeholder offset as the other Selected* properties, against the system-wide
            ' prefix list that LoadObretroPrefix uses.
            Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
        End Get
    End Property

    Private ReadOnly Property SelectedNationalCallType() As BrameVo.NationalCallType
        Get
            If cboNationalCallType.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' Reads the call types through the same location, city and country path that
            ' LoadNationalCallType uses, so both lists line up.
            Return CType(theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1), BrameVo.NationalCallType)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            End If

            Return CType(theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1), BrameVo.TimeBandType)
        End Get
    End Property

    Private ReadOnly Property MyExtensionNationalRate() As BrameVo.ExtensionNationalRate
        Get
            Return _ExtensionNationalRate
        End Get
    End Property

    ''' <summary>
    ''' The rate passed in must not be Nothing. Its Client.Site, NationalCallType, ObretroPrefix
    ''' and TimeBandType are all read without checks.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionNationalRate As BrameVo.ExtensionNationalRate)
        _ExtensionNationalRate = ExtensionNationalRate

        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        ' These labels stand in for the combo boxes because the key fields of an existing rate are
        ' not editable here.
        lblSite.Text = MyExtensionNationalRate.Client.Site.SiteName
        lblClient.Text = MyExtensionNationalRate.Client.CompanyName
        lblExtension.Text = MyExtensionNationalRate.Extension
        lblNationalCallType.Text = MyExtensionNationalRate.NationalCallType.Name
        lblObretroPrefix.Text = MyExtensionNationalRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyExtensionNationalRate.TimeBandType.Name

        ' A null cap shows as an empty box; btnOK_Click turns an empty box back into
        ' SetCapAmountNull, so a null cap survives an edit unchanged.
        If MyExtensionNationalRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(MyExtensionNationalRate.CapAmount)
        End If

        txtConnectionFee.Text = MyExtensionNationalRate.ConnectionFee.ToString
        txtRate.Text = MyExtensionNationalRate.Rate.ToString
        txtUnit.Text = MyExtensionNationalRate.Unit.ToString

        ' Clears any message left over from an earlier use of the status strip.
        tssExtensionNationalRate.Text = String.Empty

        Me.Show()
        ' Focus is set after Show so that the text box is visible when it takes focus.
        txtCapAmount.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client, ByVal Extension As BrameVo.ExtensionAllocation, ByVal NationalCallType As BrameVo.NationalCallType, ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal TimeBandType As BrameVo.TimeBandType)
        ' Add mode makes ValidateEntry require every selection and check for an existing rate
        ' before saving.
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' The order matters: LoadClient reads SelectedSite and LoadExtensionAllocation reads
        ' SelectedClient, so each parent must be selected before its child list is loaded.
        LoadSite()
        If Not Site Is Nothing Then
            ' Selection is by display name, so if two sites share a name the first one in the list
            ' is selected.
            cboSite.SelectedItem = Site.SiteName
        End If

        LoadClient()
        If Not Client Is Nothing Then
            cboClient.SelectedItem = Client.CompanyName
        End If

        LoadExtensionAllocation()
        If Not Extension Is Nothing Then
            cboExtension.SelectedItem = Extension.Extension
        End If

        LoadNationalCallType()
        If Not NationalCallType Is Nothing Then
            cboNationalCallType.SelectedItem = NationalCallType.Name
        End If

        LoadObretroPrefix()
        If Not ObretroPrefix Is Nothing Then
            cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If

        LoadTimeBandType()
        If Not TimeBandType Is Nothing Then
            cboTimeBandType.SelectedItem = TimeBandType.Name
        End If

        txtCapAmount.Text = String.Empty
        txtConnectionFee.Text = String.Empty
        txtRate.Text = String.Empty
        txtUnit.Text = String.Empty
        ' Adding a custom rate needs a stored rate, which Add mode does not have.
        btnAddCustom.Visible = False
        tssExtensionNationalRate.Text = String.Empty

        ' The cascade handlers are attached only after the preselection, so the explicit Load
        ' calls above do the loading instead of these events.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadSite()
        cboSite.Items.Clear()
        ' The placeholder keeps each combo index one above the matching collection index.
        cboSite.Items.Add("-- Please Select --")

        Dim Site As BrameVo.Site
        For Each Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(Site.SiteName)
        Next

        ' Resets the choice to the placeholder, which the Selected* properties read as Nothing.
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")

        Dim Client As BrameVo.Client
        ' Without a site only the placeholder is listed, so a client can't be picked before a
        ' site.
        If Not SelectedSite Is Nothing Then
            For Each Client In SelectedSite.Clients
                cboClient.Items.Add(Client.CompanyName)
            Next
        End If

        ' Once the handlers are attached, this reset raises cboClient's SelectedIndexChanged,
        ' which reloads the extension list, so a new site choice also clears the extension.
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadExtensionAllocation()
        cboExtension.Items.Clear()
        cboExtension.Items.Add("-- Please Select --")

        Dim Extension As BrameVo.ExtensionAllocation
        If Not SelectedClient Is Nothing Then
            ' Lists the client's distinct extensions by their Extension text; SelectedExtension
            ' maps the choice back by position.
            For Each Extension In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(Extension.Extension)
            Next
        End If

        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadNationalCallType()
        cboNationalCallType.Items.Clear()
        cboNationalCallType.Items.Add("-- Please Select --")

        Dim NationalCallType As BrameVo.NationalCallType
        For Each NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            cboNationalCallType.Items.Add(NationalCallType.Name)
        Next

        cboNationalCallType.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")

        Dim ObretroPrefix As BrameVo.ObretroPrefix
        For Each ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(ObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Please Select --")

        Dim TimeBandType As BrameVo.TimeBandType
        For Each TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(TimeBandType.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Rebuilds the client list for the new site, which cascades to the extension list.
        LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadExtensionAllocation()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing is saved on cancel; for an edit the stored rate object has not been touched yet.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On a failed check the form stays open with the message in the status strip and focus on
        ' the bad field.
        If Not ValidateEntry() Then
            Exit Sub
        End If

        ' In Add mode the cap goes through as trimmed text, possibly empty, while the other values
        ' are converted here; ValidateEntry has already checked that they are numeric, e.g.
        ' "12.50" becomes 12.5D.
        If CurrentMode = Mode.Add Then
            ' Add into extension national rate table
            SelectedClient.AddExtensionNationalRate(SelectedExtension, SelectedNationalCallType, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' Update extension national rate table
            With MyExtensionNationalRate
                ' An empty or all-space cap means no cap, so the null flag is set rather than
                ' storing a number.
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = CDec(txtCapAmount.Text)
                End If

                ' These setters change the rate object directly; the form does no further save
                ' step.
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
                .Rate = CDec(txtRate.Text.Trim)
                .Unit = CInt(txtUnit.Text.Trim)
            End With
        End If

        ' Reached only after a successful add or update.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        ' Opens the custom rate picker as a child of the same MDI parent, for this rate at
        ' extension charge level and national rate type.
        Dim frm As New frmSelectCustomRate

        frm.MdiParent = Me.MdiParent
        frm.ShowAddCustomRate(BrameVo.enumChargeLevel.Extension, BrameVo.enumRateType.NationalRate, MyExtensionNationalRate)
    End Sub

    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        ' Empty text is allowed here because the cap is optional.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssExtensionNationalRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssExtensionNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        ' Blank passes this live check, but ValidateEntry still rejects a blank fee when OK is
        ' pressed.
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssExtensionNationalRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssExtensionNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssExtensionNationalRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssExtensionNationalRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
            tssExtensionNationalRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssExtensionNationalRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssExtensionNationalRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in form order and stops at the first failure, setting the message and
    ''' focusing that control; the selection and duplicate checks apply only in Add mode.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            ' The site check comes before the client check because SelectedClient reads its list
            ' from the site.
            If SelectedSite Is Nothing Then
                tssExtensionNationalRate.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()

                Return False
            End If

            If SelectedClient Is Nothing Then
                tssExtensionNationalRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()

                Return False
            End If

            If SelectedExtension Is Nothing Then
                tssExtensionNationalRate.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()

                Return False
            End If

            If SelectedNationalCallType Is Nothing Then
                tssExtensionNationalRate.Text = "Please select National Call Type"
                cboNationalCallType.SelectAll()
                cboNationalCallType.Focus()

                Return False
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssExtensionNationalRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()

                Return False
            End If

            If SelectedTimeBandType Is Nothing Then
                tssExtensionNationalRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()

                Return False
            End If

            ' Blocks a second rate for the same extension, call type, time band and prefix. This
            ' lookup takes the time band before the prefix, while AddExtensionNationalRate takes
            ' the prefix first.
            If Not SelectedClient.GetExtensionNationalRate(SelectedExtension, SelectedNationalCallType, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                tssExtensionNationalRate.Text = "This Client National Rate is already existing in the system"
                ' Focus goes to the call type because it is usually the field that makes the new
                ' rate unique for this extension.
                cboNationalCallType.SelectAll()
                cboNationalCallType.Focus()

                Return False
            End If
        End If


        ' The cap may be left blank; only text that is not numeric is rejected.
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssExtensionNationalRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()

            Return False
        End If

        ' Connection fee, rate and unit each get a blank check and then a numeric check, so the
        ' CDec and CInt calls in btnOK_Click get non-blank numeric text.
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssExtensionNationalRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()

            Return False
        End If

        If Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssExtensionNationalRate.Text = "Connection Free must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()

            Return False
        End If

        If txtRate.Text.Trim.Length <= 0 Then
            tssExtensionNationalRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()

            Return False
        End If

        If Not IsNumeric(txtRate.Text.Trim) Then
            tssExtensionNationalRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()

            Return False
        End If

        If txtUnit.Text.Trim.Length <= 0 Then
            tssExtensionNationalRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()

            Return False
        End If

        If Not IsNumeric(txtUnit.Text.Trim) Then
            tssExtensionNationalRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()

            Return False
        End If

        ' Checked on the raw text, so a dot anywhere, even next to spaces, rejects the unit.
        If InStr(txtUnit.Text, ".") <> 0 Then
            tssExtensionNationalRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()

            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssExtensionNationalRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()

            Return False
        End If

        ' All checks passed; btnOK_Click goes on to add or update the rate.
        Return True
    End Function

End Class
