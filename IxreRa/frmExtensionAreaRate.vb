''' <summary>
''' Lets the user add a new extension area rate for a client, or change the charges on an existing
''' one, in one form whose mode is set by whichever of ShowAdd or ShowEdit opens it. In add mode,
''' cascading combo boxes pick the site, client, extension, country, area, prefix and time band
''' type, and the Selected properties map each combo position back to an object in the matching
''' collection. In edit mode the key fields are shown as labels, and only cap amount, connection
''' fee, unit and rate can change. KeyUp handlers give live feedback in the status strip, but
''' ValidateEntry is the check that btnOK_Click must pass before it either calls the client's
''' AddExtensionAreaRate or writes the four values onto the held record. Both OK and Cancel close
''' and dispose the form, so one instance serves one operation.
''' </summary>
Public Class frmExtensionAreaRate

#Region "enumerator to indicate whether add mode or edit mode"
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region "CurrentMode"
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before Show is called, and read by ValidateEntry and btnOK_Click
    ''' to choose between the add path and the edit path.
    ''' </summary>
    Private CurrentMode As Mode
#End Region

#Region "member variable for the respective tying"
    ''' <summary>
    ''' Holds the record passed to ShowEdit and stays Nothing in add mode, which is why ShowAdd
    ''' hides the custom rate button that reads it.
    ''' </summary>
    Private _ExtensionAreaRate As BrameVo.ExtensionAreaRate
#End Region

#Region "data properties for OK button processing"
    ''' <summary>
    ''' Every combo on the add panel starts with a "-- Please Select --" entry at index 0, so an
    ''' index of 0 or -1 means no choice and any other index is shifted down by one to reach the
    ''' collection; for example, SelectedIndex 3 reads Sites(2). This relies on the collection
    ''' keeping the order it had when the list was filled.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
        End Get
    End Property
    ''' <summary>
    ''' The client list was built from the selected site's Clients, so with no site chosen this
    ''' returns Nothing even when a client index is set.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If Not SelectedSite Is Nothing Then
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Chained through SelectedClient and so through SelectedSite, so a non-Nothing result also
    ''' means a client is selected; ValidateEntry relies on this before calling
    ''' SelectedClient.GetExtensionAreaRate.
    ''' </summary>
    Private ReadOnly Property SelectedExtension() As BrameVo.ExtensionAllocation
        Get
            If cboExtension.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If Not SelectedClient Is Nothing Then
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
            End If
            Return CType(theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1), BrameVo.ISOCountry)
        End Get
    End Property
    ''' <summary>
    ''' Reads Areas from the selected country, so clearing the country makes the area Nothing
    ''' whatever cboArea shows.
    ''' </summary>
    Private ReadOnly Property SelectedArea() As BrameVo.Area
        Get
            If cboArea.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If Not SelectedISOCountry Is Nothing Then
                Return CType(SelectedISOCountry.Areas(cboArea.SelectedIndex - 1), BrameVo.Area)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Indexes theSystem.ObretroPrefix in the same order LoadObretroPrefix added the names, offset
    ''' by the placeholder.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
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
#End Region

#Region "data properties for add and edit"
    ''' <summary>
    ''' Used by the edit path of btnOK_Click and by the custom rate button; in add mode it returns
    ''' Nothing.
    ''' </summary>
    Private ReadOnly Property MyExtensionAreaRate() As BrameVo.ExtensionAreaRate
        Get
            Return _ExtensionAreaRate
        End Get
    End Property
#End Region

#Region "show method - edit version"
    ''' <summary>
    ''' The labels show fields that can't be changed here, and btnOK_Click later writes cap amount,
    ''' unit, rate and connection fee onto MyExtensionAreaRate, the value stored by this method.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ExtensionAreaRate As BrameVo.ExtensionAreaRate)
        _ExtensionAreaRate = ExtensionAreaRate

        ' processing for edit mode
        CurrentMode = Mode.Edit

        ' disable or enable panels
        pnlEdit.Visible = True
        ' Only pnlEdit is shown, so in this mode the add-panel combos are neither loaded nor wired
        ' to their cascade handlers.
        pnlAdd.Visible = False

        ' populate for edit mode
        lblSite.Text = MyExtensionAreaRate.Client.Site.SiteName
        lblClient.Text = MyExtensionAreaRate.Client.CompanyName
        lblExtension.Text = MyExtensionAreaRate.Extension
        lblRegion.Text = MyExtensionAreaRate.Area.ISOCountry.CountryName
        lblArea.Text = MyExtensionAreaRate.Area.Name
        lblObretroPrefix.Text = MyExtensionAreaRate.ObretroPrefix.Name
        lblTimeBandType.Text = MyExtensionAreaRate.TimeBandType.Name
        ' A null cap amount is shown as an empty box, the same blank that btnOK_Click turns back
        ' into SetCapAmountNull, so a null left untouched stays null.
        If MyExtensionAreaRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = CStr(MyExtensionAreaRate.CapAmount)
        End If
        txtConnectionFee.Text = MyExtensionAreaRate.ConnectionFee.ToString
        txtUnit.Text = MyExtensionAreaRate.Unit.ToString
        txtRate.Text = MyExtensionAreaRate.Rate.ToString

        ' tool bar default to empty
        tssAreaRate.Text = String.Empty

        ' show the form
        Show()

        ' move focus to cap amount
        txtCapAmount.Focus()
    End Sub
#End Region

#Region "show method - add version"
    ''' <summary>
    ''' Any argument may be Nothing, and its combo then stays on the placeholder. Each level is
    ''' loaded before the level that depends on it, and each choice is selected by its display text
    ''' in between, so LoadClient sees the site just chosen and LoadExtensionAllocation sees the
    ''' client. If two entries share a name, the first entry with that text is chosen.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client, ByVal Extension As BrameVo.ExtensionAllocation, ByVal ISOCountry As BrameVo.ISOCountry, ByVal Area As BrameVo.Area, ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal TimeBandType As BrameVo.TimeBandType)
        CurrentMode = Mode.Add

        ' processing for add mode
        pnlEdit.Visible = False
        pnlAdd.Visible = True

        ' load sites
        LoadSite()

        ' set the site combobox
        If Not Site Is Nothing Then cboSite.SelectedItem = Site.SiteName

        ' load clients
        LoadClient()

        ' set the client combobox
        If Not Client Is Nothing Then cboClient.SelectedItem = Client.CompanyName

        ' load extension
        LoadExtensionAllocation()

        'set the extension combo box
        If Not Extension Is Nothing Then cboExtension.SelectedItem = Extension.Extension

        ' load iso country
        LoadISOCountry()

        ' set the iso country
        If Not ISOCountry Is Nothing Then cboISOCountry.SelectedItem = ISOCountry.CountryName

        ' load area
        LoadArea()

        ' set the combo box to the appropriate value, if passed in
        If Not Area Is Nothing Then cboArea.SelectedItem = Area.Name

        ' load obretro prefix
        LoadObretroPrefix()

        ' set the obretro prefix
        If Not ObretroPrefix Is Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        ' load time band type
        LoadTimeBandType()

        ' set the time band type
        If Not TimeBandType Is Nothing Then cboTimeBandType.SelectedItem = TimeBandType.Name

        ' set fields to blank
        txtCapAmount.Text = String.Empty
        ' Connection fee, unit and rate must be filled in before saving, because ValidateEntry
        ' rejects them blank; cap amount may stay empty.
        txtConnectionFee.Text = String.Empty
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty

        ' disable custom rate button
        btnAddCustom.Visible = False

        ' clear toolstrip
        tssAreaRate.Text = String.Empty

        ' add event handler
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        ' The handlers are attached only after the initial fill, so the selections made above
        ' don't fire them. From here on, a site change reloads clients and a country change
        ' reloads areas, and each reload puts the dependent combo back on its placeholder. When
        ' that reset changes cboClient's index, the extensions are reloaded as well.
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged

        Show()

        ' move focus to site
        cboSite.Focus()
    End Sub
#End Region

#Region "load methods"
    ''' <summary>
    ''' The placeholder goes in first so that the list positions line up with the Selected
    ''' properties. Setting index 0 at the end also fires cboSite's handler once that handler is
    ''' attached.
    ''' </summary>
    Private Sub LoadSite()

        ' clear controls
        cboSite.Items.Clear()

        ' add standard text
        cboSite.Items.Add("-- Please Select --")

        For Each theSite As BrameVo.Site In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next

        ' set standard text
        cboSite.SelectedIndex = 0

    End Sub
    Private Sub LoadClient()

        ' clear controls
        cboClient.Items.Clear()

        ' add standard text
        cboClient.Items.Add("-- Please Select --")

        ' With no site chosen, the client combo holds only the placeholder, so SelectedClient
        ' stays Nothing.
        If Not SelectedSite Is Nothing Then
            For Each theClient As BrameVo.Client In SelectedSite.Clients
                cboClient.Items.Add(theClient.CompanyName)
            Next
        End If

        ' set standard text
        cboClient.SelectedIndex = 0

    End Sub
    Private Sub LoadExtensionAllocation()

        ' clear controls
        cboExtension.Items.Clear()

        ' add standard text
        cboExtension.Items.Add("-- Please Select --")

        ' With no client chosen, only the placeholder is listed and SelectedExtension stays
        ' Nothing.
        If Not SelectedClient Is Nothing Then
            For Each theExtensionAllocation As BrameVo.ExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(theExtensionAllocation.Extension)
            Next
        End If


        ' set standard text
        cboExtension.SelectedIndex = 0

    End Sub
    Private Sub LoadISOCountry()

        ' clear controls
        cboISOCountry.Items.Clear()

        ' add standard text
        cboISOCountry.Items.Add("-- Please Select --")

        For Each theISOCountry As BrameVo.ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(theISOCountry.CountryName)
        Next

        ' set standard text
        cboISOCountry.SelectedIndex = 0

    End Sub
    Private Sub LoadArea()

        ' clear controls
        cboArea.Items.Clear()

        ' add standard text
        cboArea.Items.Add("-- Please Select --")

        ' Areas are listed only for a chosen country; otherwise cboArea holds just the
        ' placeholder.
        If Not SelectedISOCountry Is Nothing Then
            For Each theArea As BrameVo.Area In SelectedISOCountry.Areas
                cboArea.Items.Add(theArea.Name)
            Next
        End If

        ' set standard text
        cboArea.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' This list and the time band type list come from theSystem alone and don't depend on any
    ''' other selection, so no handler reloads them; each ShowAdd fills them once.
    ''' </summary>
    Private Sub LoadObretroPrefix()

        ' clear controls
        cboObretroPrefix.Items.Clear()

        ' add standard text
        cboObretroPrefix.Items.Add("-- Please Select --")

        For Each theObretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next

        ' set standard text
        cboObretroPrefix.SelectedIndex = 0

    End Sub
    Private Sub LoadTimeBandType()

        ' clear controls
        cboTimeBandType.Items.Clear()

        ' add standard text
        cboTimeBandType.Items.Add("-- Please Select --")

        For Each theTimeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(theTimeBandType.Name)
        Next

        ' set standard text
        cboTimeBandType.SelectedIndex = 0

    End Sub
#End Region

#Region "selected index changed event"
    ''' <summary>
    ''' Part of the cascade wired in ShowAdd; a lower combo is always rebuilt from the current
    ''' parent selection, so it can't list children of an earlier choice.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        LoadClient()
    End Sub
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        LoadExtensionAllocation()
    End Sub
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        LoadArea()
    End Sub
#End Region

#Region "cancel button processing"
    ''' <summary>
    ''' The form is disposed rather than hidden, so anything entered is dropped and the instance is
    ''' not shown again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub
#End Region

#Region "ok button processing"
    ''' <summary>
    ''' ValidateEntry must pass first; on failure it has already put a message in the status strip
    ''' and focus on the first bad control.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        ' In add mode the cap amount is passed as trimmed text, possibly empty, while fee, rate
        ' and unit are converted with CDec and CInt after ValidateEntry has checked them. For
        ' example, fee "0.5", rate "1.25" and unit "60" arrive as 0.5, 1.25 and 60.
        If CurrentMode = Mode.Add Then
            ' add
            SelectedClient.AddExtensionAreaRate(SelectedExtension, SelectedArea, SelectedObretroPrefix, SelectedTimeBandType, txtCapAmount.Text.Trim, CDec(txtConnectionFee.Text.Trim), CDec(txtRate.Text.Trim), CInt(txtUnit.Text.Trim))
        Else
            ' edit
            With MyExtensionAreaRate
                ' set cap amount
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    ' field is blank - treated as null
                    .SetCapAmountNull()
                Else
                    ' Reached only with non-blank text that passed ValidateEntry's IsNumeric
                    ' check.
                    .CapAmount = CDec(txtCapAmount.Text)
                End If

                ' set unit
                .Unit = CInt(txtUnit.Text.Trim)

                ' set rate
                .Rate = CDec(txtRate.Text.Trim)

                ' set connection fee
                .ConnectionFee = CDec(txtConnectionFee.Text.Trim)
            End With
        End If

        ' close the method after update
        Close()

        Dispose()
    End Sub
#End Region

#Region "add custom rate processing"
    ''' <summary>
    ''' Opens the custom rate picker for the record being edited, passing MyExtensionAreaRate, which
    ''' is Nothing in add mode; that is why ShowAdd hides this button.
    ''' </summary>
    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click
        Dim frmCustomRate As New frmSelectCustomRate

        ' Sharing the MDI parent makes the picker open as another child of the same container.
        frmCustomRate.MdiParent = MdiParent
        frmCustomRate.ShowAddCustomRate(BrameVo.enumChargeLevel.Extension, BrameVo.enumRateType.AreaRate, MyExtensionAreaRate)

    End Sub
#End Region

#Region "Validate Entry Methods"
    ''' <summary>
    ''' Gives feedback while the user types but blocks nothing: a non-numeric entry shows a message
    ''' and selects the text, and any acceptable entry clears the shared status strip, including a
    ''' message left there by another field. Empty text counts as acceptable here, because blank
    ''' entries are handled only by ValidateEntry.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            tssAreaRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssAreaRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        If txtRate.Text.Trim.Length > 0 AndAlso IsNumeric(txtRate.Text.Trim) = False Then
            tssAreaRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' IsNumeric accepts text such as "2.5", so a second test for a dot rejects fractional units:
    ''' "60" passes and "60.0" is refused.
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp
        If txtUnit.Text.Trim.Length > 0 AndAlso IsNumeric(txtUnit.Text.Trim) = False Then
            tssAreaRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssAreaRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, which sets the status text
    ''' and focus for that control. Each failure returns Nothing, which a Boolean function returns
    ''' as False, so the Not ValidateEntry test in btnOK_Click exits.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedExtension Is Nothing Then
                tssAreaRate.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()
                Return Nothing
            End If

            If SelectedArea Is Nothing Then
                tssAreaRate.Text = "Please select Area"
                cboArea.SelectAll()
                cboArea.Focus()
                Return Nothing
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssAreaRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return Nothing
            End If

            If SelectedTimeBandType Is Nothing Then
                tssAreaRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return Nothing
            End If

            ' ensure there is no existing extension area rate existing
            If Not SelectedClient.GetExtensionAreaRate(SelectedExtension, SelectedArea, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                ' Rejects a combination the client already holds. SelectedExtension being set here
                ' implies that SelectedClient is set too, so this call is never made on Nothing.
                tssAreaRate.Text = "This Extension Area Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return Nothing
            End If
        End If

        ' cap amount validation
        If txtCapAmount.Text.Trim.Length > 0 AndAlso IsNumeric(txtCapAmount.Text.Trim) = False Then
            ' Cap amount is the only optional numeric field: blank passes, and anything else must
            ' be numeric.
            tssAreaRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
            Return Nothing
        End If

        ' connection fee validation
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return Nothing
        ElseIf IsNumeric(txtConnectionFee.Text.Trim) = False Then
            tssAreaRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return Nothing
        End If

        ' rate validation
        If txtRate.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return Nothing
        ElseIf IsNumeric(txtRate.Text.Trim) = False Then
            tssAreaRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return Nothing
        End If

        ' unit validation
        If txtUnit.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return Nothing
        ElseIf IsNumeric(txtUnit.Text.Trim) = False Then
            tssAreaRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return Nothing
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssAreaRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return Nothing
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssAreaRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return Nothing
        End If

        ' Reached only when every check that applies has passed; in edit mode only the four text
        ' fields are checked.
        Return True
    End Function
#End Region

End Class
