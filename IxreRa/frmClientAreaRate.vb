' Lets a user create a new client area rate or change the amounts of an existing one, using one
' window with an add panel and an edit panel. ShowEdit takes an existing rate, shows its key
' fields as labels and loads its cap amount, connection fee, unit and rate into text boxes.
' ShowAdd instead fills linked combo boxes: choosing a site reloads the clients, and choosing a
' country reloads the areas. The Selected properties turn combo positions back into objects from
' the same collections the lists were filled from. On OK, ValidateEntry must pass before the form
' either asks the selected client to add a rate or writes the text boxes onto the existing rate,
' and then closes.
Imports BrameVo

Public Class frmClientAreaRate

    ''' <summary>
    ''' Set only by ShowEdit, so it stays Nothing in add mode; every use of MyClientAreaRate (the
    ''' edit branch of OK and the custom-rate button) depends on edit mode.
    ''' </summary>
    Private _ClientAreaRate As ClientAreaRate
    ''' <summary>
    ''' Set by ShowEdit or ShowAdd; it decides which panel shows, whether ValidateEntry checks the
    ''' combo selections, and which save branch btnOK_Click takes. Until either runs it holds 0,
    ''' which is Add.
    ''' </summary>
    Private CurrentMode As Mode

#Region "Properties"
    Private Enum Mode As Integer
        Add = 0
        Edit = 1
    End Enum

    ''' <summary>
    ''' Index 0 is the placeholder added by LoadSite and -1 means no selection, so both give
    ''' Nothing; any other index is shifted down by one, e.g. SelectedIndex 3 returns Sites(2). This
    ''' holds only while the combo items stay in the same order as that collection.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Indexes into the clients of the site selected right now, so the client combo must be
    ''' reloaded whenever the site changes, or the index would point into another site's list.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not SelectedSite Is Nothing Then
                    Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Like SelectedClient, the area index only means something against the Areas of the country
    ''' currently selected.
    ''' </summary>
    Private ReadOnly Property SelectedArea() As Area
        Get
            If cboArea.SelectedIndex <= 0 Then
                Return Nothing
            Else
                If Not SelectedISOCountry Is Nothing Then
                    Return SelectedISOCountry.Areas(cboArea.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property MyClientAreaRate() As ClientAreaRate
        Get
            Return _ClientAreaRate
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The key fields are shown as fixed labels because only the amounts can change here; the
    ''' labels follow the rate's links, so the rate needs a client with a site, an area with a
    ''' country, a prefix and a time band.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ClientAreaRate As ClientAreaRate)

        _ClientAreaRate = ClientAreaRate
        Me.CurrentMode = Mode.Edit

        pnlEdit.Visible = True
        pnlAdd.Visible = False

        lblSite.Text = Me.MyClientAreaRate.Client.Site.SiteName
        lblClient.Text = Me.MyClientAreaRate.Client.CompanyName
        lblRegion.Text = Me.MyClientAreaRate.Area.ISOCountry.CountryName
        lblArea.Text = Me.MyClientAreaRate.Area.Name
        lblObretroPrefix.Text = Me.MyClientAreaRate.ObretroPrefix.Name
        lblTimeBandType.Text = Me.MyClientAreaRate.TimeBandType.Name
        ' Cap amount is optional: a null cap shows as an empty box, and saving an empty box in
        ' edit mode sets it back to null.
        If Me.MyClientAreaRate.IsCapAmountNull Then
            txtCapAmount.Text = String.Empty
        Else
            txtCapAmount.Text = Me.MyClientAreaRate.CapAmount
        End If
        txtConnectionFee.Text = Me.MyClientAreaRate.ConnectionFee.ToString
        txtUnit.Text = Me.MyClientAreaRate.Unit.ToString
        txtRate.Text = Me.MyClientAreaRate.Rate.ToString

        tssAreaRate.Text = String.Empty

        Me.Show()
        txtCapAmount.Focus()

    End Sub

    ''' <summary>
    ''' Each argument that is not Nothing preselects its combo by display name, so the dialog can
    ''' open already narrowed to a site, client, country and so on.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Site As Site, _
                       ByVal Client As Client, _
                       ByVal ISOCountry As ISOCountry, _
                       ByVal Area As Area, _
                       ByVal ObretroPrefix As ObretroPrefix, _
                       ByVal TimeBandType As TimeBandType)

        Me.CurrentMode = Mode.Add

        pnlEdit.Visible = False
        pnlAdd.Visible = True

        ' Each list is loaded before its own preselection and the dependent list after it:
        ' LoadClient reads SelectedSite, so choosing the site first fills the client list with
        ' that site's clients; country then area works the same way.
        LoadSite()
        If Not Site Is Nothing Then
            cboSite.SelectedItem = Site.SiteName
        End If

        LoadClient()
        If Not Client Is Nothing Then
            cboClient.SelectedItem = Client.CompanyName
        End If

        LoadISOCountry()
        If Not ISOCountry Is Nothing Then
            cboISOCountry.SelectedItem = ISOCountry.CountryName
        End If

        LoadArea()
        If Not Area Is Nothing Then
            cboArea.SelectedItem = Area.Name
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
        txtUnit.Text = String.Empty
        txtRate.Text = String.Empty
        ' Custom rates need an existing rate object, which add mode does not have yet.
        btnAddCustom.Visible = False

        tssAreaRate.Text = String.Empty

        ' Attached only after the preselection above, so setting the site and country here does
        ' not reload and clear the client and area just chosen.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()

    End Sub

    ''' <summary>
    ''' Every Load method rebuilds its list with the placeholder at index 0 and selects it, which is
    ''' the offset the Selected properties undo.
    ''' </summary>
    Private Sub LoadSite()

        Dim ASite As Site

        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")
        For Each ASite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(ASite.SiteName)
        Next
        cboSite.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' With no site selected the list holds only the placeholder; resetting to index 0 also drops
    ''' any earlier client choice.
    ''' </summary>
    Private Sub LoadClient()

        Dim AClient As Client

        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")
        If Not SelectedSite Is Nothing Then
            For Each AClient In SelectedSite.Clients
                cboClient.Items.Add(AClient.CompanyName)
            Next
        End If
        cboClient.SelectedIndex = 0

    End Sub

    Private Sub LoadISOCountry()

        Dim AISOCountry As ISOCountry

        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Please Select --")
        For Each AISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(AISOCountry.CountryName)
        Next
        cboISOCountry.SelectedIndex = 0

    End Sub
    Private Sub LoadArea()

        Dim AArea As Area

        cboArea.Items.Clear()
        cboArea.Items.Add("-- Please Select --")
        If Not SelectedISOCountry Is Nothing Then
            For Each AArea In SelectedISOCountry.Areas
                cboArea.Items.Add(AArea.Name)
            Next
        End If
        cboArea.SelectedIndex = 0

    End Sub

    Private Sub LoadObretroPrefix()

        Dim AObretroPrefix As ObretroPrefix

        cboObretroPrefix.Items.Clear()
        ' The placeholder text differs from the other lists, but it still sits at index 0, which
        ' is all the lookup depends on.
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each AObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(AObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0

    End Sub

    Private Sub LoadTimeBandType()

        Dim ATimeBandType As TimeBandType

        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")
        For Each ATimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(ATimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Keeps the client list in step with the site so SelectedClient reads the right site's
    ''' clients.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        LoadClient()

    End Sub

    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Picking the placeholder leaves the area list as it is; a country with no areas is
        ' reported and the area list is reset to its placeholder.
        If Not SelectedISOCountry Is Nothing Then
            ' Both branches reload the area list, so cboArea's index is never read against a
            ' different country's Areas.
            If SelectedISOCountry.Areas.Count > 0 Then
                LoadArea()
                tssAreaRate.Text = String.Empty
            Else
                LoadArea()
                tssAreaRate.Text = "There is no Area in this ISO Country. Please select another ISO Country."
                cboISOCountry.SelectAll()
                cboISOCountry.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Nothing is written back; in edit mode the rate keeps its values because changes are applied
    ''' only in btnOK_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' On any failed check the form stays open with the message and focus that ValidateEntry
        ' set.
        If Not ValidateEntry() Then Exit Sub

        'Update data to db
        If Me.CurrentMode = Mode.Add Then
            ' The values go in as trimmed strings in the order cap amount, connection fee, rate,
            ' unit; an empty cap amount is passed as an empty string here, whereas the edit branch
            ' turns it into a null.
            SelectedClient.AddClientAreaRate(SelectedArea, SelectedObretroPrefix, SelectedTimeBandType, _
                                             txtCapAmount.Text.Trim, txtConnectionFee.Text.Trim, txtRate.Text.Trim, txtUnit.Text.Trim)
        Else
            ' The existing object is changed in place, and the text is assigned straight to its
            ' properties with implicit conversion.
            With MyClientAreaRate
                If txtCapAmount.Text.Trim.Length <= 0 Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = txtCapAmount.Text
                End If
                .Unit = txtUnit.Text.Trim
                .Rate = txtRate.Text.Trim
                .ConnectionFee = txtConnectionFee.Text.Trim
            End With
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnAddCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustom.Click

        ' Opens the custom-rate picker as another child of the same MDI parent, at client charge
        ' level for an area rate, passing this rate; ShowAdd hides the button, so this runs with a
        ' rate from ShowEdit.
        Dim f As New frmSelectCustomRate
        f.MdiParent = Me.MdiParent
        f.ShowAddCustomRate(enumChargeLevel.Client, _
                            enumRateType.AreaRate, _
                            MyClientAreaRate)

    End Sub

    ''' <summary>
    ''' These KeyUp checks give feedback while typing but block nothing; an empty box clears the
    ''' message, and ValidateEntry repeats the checks, including the blank ones, when OK is pressed.
    ''' Clearing the status here also removes any message left by another check.
    ''' </summary>
    Private Sub txtCapAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCapAmount.KeyUp

        'Validate new data
        If txtCapAmount.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtCapAmount.Text.Trim) Then
            tssAreaRate.Text = "Cap Amount must be numeric"
            txtCapAmount.SelectAll()
            txtCapAmount.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If

    End Sub

    Private Sub txtConnectionFee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConnectionFee.KeyUp

        'Validate new data
        If txtConnectionFee.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssAreaRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If

    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp

        'Validate new data
        If txtRate.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtRate.Text.Trim) Then
            tssAreaRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssAreaRate.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' The text must be numeric and also contain no decimal point, e.g. "2.5" passes IsNumeric, but
    ''' InStr finds "." at position 2, so it is rejected; "15" clears the message.
    ''' </summary>
    Private Sub txtUnit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnit.KeyUp

        If txtUnit.Text.Trim.Length > 0 AndAlso Not IsNumeric(txtUnit.Text.Trim) Then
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
    ''' Checks run in a fixed order and stop at the first failure, which sets the status text and
    ''' focuses the control at fault before returning False; True comes back only when every check
    ''' passes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        ' The selection checks apply only in add mode, since in edit mode the key fields are fixed
        ' labels.
        If Me.CurrentMode = Mode.Add Then
            'Validate Client
            If SelectedClient Is Nothing Then
                tssAreaRate.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            'Validate Area
            If SelectedArea Is Nothing Then
                tssAreaRate.Text = "Please select Area"
                cboArea.SelectAll()
                cboArea.Focus()
                Return False
            End If

            'Validate Obretro Prefix
            If SelectedObretroPrefix Is Nothing Then
                tssAreaRate.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            'Validate TimeBandType
            If SelectedTimeBandType Is Nothing Then
                tssAreaRate.Text = "Please select Time Band Type"
                cboTimeBandType.SelectAll()
                cboTimeBandType.Focus()
                Return False
            End If

            'Verify existing client area rate
            If Not SelectedClient.GetClientAreaRate(SelectedArea, SelectedTimeBandType, SelectedObretroPrefix) Is Nothing Then
                tssAreaRate.Text = "This Client Area Rate is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If
        End If

        'Validate Cap Amount
        If txtCapAmount.Text.Trim.Length > 0 Then
            If Not IsNumeric(txtCapAmount.Text.Trim) Then
                tssAreaRate.Text = "Cap Amount must be numeric"
                txtCapAmount.SelectAll()
                txtCapAmount.Focus()
                Return False
            End If
        End If

        'Validate Connection Fee
        If txtConnectionFee.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Connection Fee cannot be blank"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnectionFee.Text.Trim) Then
            tssAreaRate.Text = "Connection Fee must be numeric"
            txtConnectionFee.SelectAll()
            txtConnectionFee.Focus()
            Return False
        End If

        'Validate Rate
        If txtRate.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text.Trim) Then
            tssAreaRate.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        'Validate Unit
        If txtUnit.Text.Trim.Length <= 0 Then
            tssAreaRate.Text = "Unit cannot be blank"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
            tssAreaRate.Text = "Unit must be numeric"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf InStr(txtUnit.Text, ".") <> 0 Then
            tssAreaRate.Text = "Unit cannot be a decimal number"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        ElseIf Not FitsInteger(txtUnit.Text.Trim) Then
            tssAreaRate.Text = "Unit is out of range"
            txtUnit.SelectAll()
            txtUnit.Focus()
            Return False
        Else
            Return True
        End If

    End Function

End Class
