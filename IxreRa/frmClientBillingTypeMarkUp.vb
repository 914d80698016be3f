''' <summary>
''' Lets the user create a markup rate for a client's pairing of prefix and billing type, or change
''' the rate of an existing markup. ShowAdd fills four combo boxes from theSystem, each with a
''' placeholder at index 0, and the Selected properties map a combo index back to its collection
''' item. ShowEdit instead shows fixed labels for a given markup and only the rate can change. On
''' OK, ValidateEntry gates the save, which either adds a markup to the chosen client or sets Rate
''' on the held one, after which the form closes and disposes itself.
''' </summary>
Public Class frmClientBillingTypeMarkUp


#Region "Controls"

    ''' <summary>
    ''' The markup being edited; only ShowEdit sets it, so it stays Nothing in Add mode.
    ''' </summary>
    Private _ClientBillingTypeMarkUp As BrameVo.ClientBillingTypeMarkUp
    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Set by ShowEdit or ShowAdd before showing; it decides which checks ValidateEntry runs and
    ''' which save path btnOK_Click takes.
    ''' </summary>
    Private CurrentMode As Mode
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the placeholder, so combo index n maps to Sites(n - 1), e.g. index 3
            ' gives Sites(2); this holds only while the combo order matches the Sites order that
            ' LoadSite copied.
            If Me.cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.CurrentLocation.Sites(Me.cboSite.SelectedIndex - 1), BrameVo.Site)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If Me.cboClient.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Client items come from the selected site's own Clients list, as LoadClient
                ' filled them, so with no site chosen the result is Nothing.
                If Not Me.SelectedSite Is Nothing Then
                    Return CType(Me.SelectedSite.Clients(Me.cboClient.SelectedIndex - 1), BrameVo.Client)
                End If
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If Me.cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Same one-off mapping as the site combo, against theSystem.ObretroPrefix.
                Return CType(theSystem.ObretroPrefix(Me.cboObretroPrefix.SelectedIndex - 1), BrameVo.ObretroPrefix)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedBillingType() As BrameVo.BillingType
        Get
            If Me.cboBillingType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' Same one-off mapping, against theSystem.BillingTypes.
                Return CType(theSystem.BillingTypes(Me.cboBillingType.SelectedIndex - 1), BrameVo.BillingType)
            End If
        End Get
    End Property

    Private ReadOnly Property MyClientBillingTypeMarkUp() As BrameVo.ClientBillingTypeMarkUp
        Get
            Return _ClientBillingTypeMarkUp
        End Get
    End Property

#End Region

#Region "Startup"

    ''' <summary>
    ''' The markup and its Client, Client.Site, ObretroPrefix and BillingType must all be set,
    ''' because each is read to fill the labels.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ClientBillingTypeMarkUp As BrameVo.ClientBillingTypeMarkUp)

        ' Stored first because every label below reads through MyClientBillingTypeMarkUp.
        _ClientBillingTypeMarkUp = ClientBillingTypeMarkUp

        Me.CurrentMode = Mode.Edit

        Me.pnlAdd.Visible = False
        Me.pnlAddSite.Visible = False
        Me.pnlEdit.Visible = True
        Me.pnlEditSite.Visible = True

        Me.lblSite.Text = Me.MyClientBillingTypeMarkUp.Client.Site.SiteName
        Me.lblClient.Text = Me.MyClientBillingTypeMarkUp.Client.CompanyName
        Me.lblObretroPrefix.Text = Me.MyClientBillingTypeMarkUp.ObretroPrefix.Name
        Me.lblBillingType.Text = Me.MyClientBillingTypeMarkUp.BillingType.Name

        ' The rate is kept as a decimal and shown as a percentage; btnOK_Click converts back with
        ' MarkupPercentageToDecimal.
        Me.txtRate.Text = Globals.DecimalToMarkupPercentage(Me.MyClientBillingTypeMarkUp.Rate)

        Me.tssClientBillingTypeMarkUp.Text = String.Empty

        Me.Show()

        Me.txtRate.Focus()

    End Sub
    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client, ByVal ObretroPrefix As BrameVo.ObretroPrefix, ByVal BillingType As BrameVo.BillingType)

        Me.CurrentMode = Mode.Add

        Me.pnlAdd.Visible = True
        Me.pnlAddSite.Visible = True
        Me.pnlEdit.Visible = False
        Me.pnlEditSite.Visible = False

        ' Order matters: LoadClient reads SelectedSite, so the site list must be loaded and the
        ' site chosen before clients are listed, or the client combo holds only the placeholder.
        Me.LoadSite()

        If Not Site Is Nothing Then
            ' Selection is by display text, so the item is found by name rather than by object.
            Me.cboSite.SelectedItem = Site.SiteName
        End If

        Me.LoadClient()

        If Not Client Is Nothing Then
            Me.cboClient.SelectedItem = Client.CompanyName
        End If

        Me.LoadObretroPrefix()

        If Not ObretroPrefix Is Nothing Then
            Me.cboObretroPrefix.SelectedItem = ObretroPrefix.Name
        End If

        Me.LoadBillingType()

        If Not BillingType Is Nothing Then
            Me.cboBillingType.SelectedItem = BillingType.Name
        End If

        Me.txtRate.Text = String.Empty

        Me.tssClientBillingTypeMarkUp.Text = String.Empty

        ' Attached only after the preset selections, so choosing the preset site here does not
        ' rerun LoadClient and wipe the preset client.
        AddHandler Me.cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()

        Me.cboSite.Focus()

    End Sub

    Private Sub LoadSite()

        Dim theSite As BrameVo.Site

        Me.cboSite.Items.Clear()

        ' This placeholder at index 0 is why each Selected property subtracts one.
        Me.cboSite.Items.Add("-- Please Select --")

        For Each theSite In theSystem.CurrentLocation.Sites
            Me.cboSite.Items.Add(theSite.SiteName)
        Next

        Me.cboSite.SelectedIndex = 0

    End Sub
    Private Sub LoadClient()

        Dim theClient As BrameVo.Client

        Me.cboClient.Items.Clear()

        Me.cboClient.Items.Add("-- Please Select --")

        ' With no site chosen, the client combo holds only the placeholder.
        If Not Me.SelectedSite Is Nothing Then

            For Each theClient In Me.SelectedSite.Clients
                Me.cboClient.Items.Add(theClient.CompanyName)
            Next

        End If

        Me.cboClient.SelectedIndex = 0

    End Sub
    Private Sub LoadObretroPrefix()

        Dim theObretroPrefix As BrameVo.ObretroPrefix

        Me.cboObretroPrefix.Items.Clear()

        Me.cboObretroPrefix.Items.Add("-- Please Select --")

        For Each theObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next

        Me.cboObretroPrefix.SelectedIndex = 0

    End Sub
    Private Sub LoadBillingType()

        Dim theBillingType As BrameVo.BillingType

        Me.cboBillingType.Items.Clear()

        Me.cboBillingType.Items.Add("-- Please Select --")

        For Each theBillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(theBillingType.Name)
        Next

        Me.cboBillingType.SelectedIndex = 0

    End Sub

#End Region

#Region "User Interactions"

    ''' <summary>
    ''' The client list belongs to the chosen site, so a site change rebuilds it and resets the
    ''' client to the placeholder.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

        Me.LoadClient()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click

        Me.Close()

        ' The form is not reused after closing.
        Me.Dispose()

    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click


        ' Validation must come first: the Decimal conversions below run only on text that passed
        ' CheckNumeric.
        If Not Me.ValidateEntry Then
            Exit Sub
        End If

        If Me.CurrentMode = Mode.Add Then
            ' The typed percentage is converted to the stored decimal form before the client
            ' creates the markup.
            SelectedClient.AddClientBillingTypeMarkUp(Me.SelectedObretroPrefix, Me.SelectedBillingType, Globals.MarkupPercentageToDecimal(CType(Me.txtRate.Text.Trim, Decimal)))
        Else
            With MyClientBillingTypeMarkUp
                .Rate = Globals.MarkupPercentageToDecimal(CType(Me.txtRate.Text.Trim, Decimal))
            End With
        End If

        Me.Close()

        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Gives feedback on each key release but blocks nothing; ValidateEntry repeats the numeric
    ''' check on OK, and empty text simply clears the message.
    ''' </summary>
    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtRate.KeyUp

        If Me.txtRate.Text.Trim.Length > 0 AndAlso Globals.CheckNumeric(Me.txtRate.Text.Trim) = False Then
            Me.tssClientBillingTypeMarkUp.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
        Else
            Me.tssClientBillingTypeMarkUp.Text = String.Empty
        End If

    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, showing a message and focusing the
    ''' offending control; selections and duplicates are checked only in Add mode, the rate in both
    ''' modes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If Me.CurrentMode = Mode.Add Then

            If Me.SelectedSite Is Nothing Then
                Me.tssClientBillingTypeMarkUp.Text = "Please select Site"
                Me.cboSite.SelectAll()
                Me.cboSite.Focus()
                Return False
            End If

            If Me.SelectedClient Is Nothing Then
                Me.tssClientBillingTypeMarkUp.Text = "Please select Client"
                Me.cboClient.SelectAll()
                Me.cboClient.Focus()
                Return False
            End If

            If Me.SelectedObretroPrefix Is Nothing Then
                Me.tssClientBillingTypeMarkUp.Text = "Please select Obretro Prefix"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If

            If Me.SelectedBillingType Is Nothing Then
                Me.tssClientBillingTypeMarkUp.Text = "Please select Billing Type"
                Me.cboBillingType.SelectAll()
                Me.cboBillingType.Focus()
                Return False
            End If

            ' Stops a second markup for the same client, prefix and billing type from being added.
            If Not SelectedClient.GetClientBillingTypeMarkUp(Me.SelectedObretroPrefix, Me.SelectedBillingType) Is Nothing Then
                Me.tssClientBillingTypeMarkUp.Text = "This Client Billing Type Mark Up is already existing in the system"
                Me.cboObretroPrefix.SelectAll()
                Me.cboObretroPrefix.Focus()
                Return False
            End If

        End If

        ' The text is trimmed, so a rate made only of spaces counts as blank.
        If Me.txtRate.Text.Trim.Length <= 0 Then
            Me.tssClientBillingTypeMarkUp.Text = "Rate cannot be blank"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If

        If Not Globals.CheckNumeric(Me.txtRate.Text.Trim) Then
            Me.tssClientBillingTypeMarkUp.Text = "Rate must be numeric"
            Me.txtRate.SelectAll()
            Me.txtRate.Focus()
            Return False
        End If


        Return True

    End Function

#End Region

End Class
