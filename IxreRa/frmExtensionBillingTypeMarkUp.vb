' Adds or edits one mark-up rate record on a client. In add mode, cascading combo boxes are filled
' from theSystem (site, then client, then extension), along with flat prefix and billing-type
' lists, and OK creates a new record on the selected client. In edit mode the record's keys are
' shown as fixed labels and only the rate can change. Every combo has a placeholder at index 0, so
' each Selected property maps SelectedIndex - 1 back into the same collection its Load method
' listed, in that order. The rate is shown as a percentage and converted back to the stored
' decimal on OK.
Imports BrameVo

''' <summary>
''' Add/edit dialog for one mark-up rate keyed by client extension, Obretro prefix and billing
''' type. Open it through ShowAdd or ShowEdit, which set the mode and which panels are shown.
''' </summary>
Public Class frmExtensionBillingTypeMarkUp

#Region " Class Member Declarations "

    ''' <summary>
    ''' Set only by ShowEdit and stays Nothing in add mode, so it is only read on the edit paths.
    ''' </summary>
    Private _ExtensionBillingTypeMarkUp As ExtensionBillingTypeMarkUp

    ''' <summary>
    ''' Decides whether ValidateEntry checks the key selections and whether OK adds a new record or
    ''' updates the existing one.
    ''' </summary>
    Private CurrentMode As Mode

#End Region

#Region " Properties "

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is the placeholder, so for example SelectedIndex 3 maps to Sites(2); this
            ' works only while the combo lists the sites in collection order.
            If cboSite.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client
        Get
            If cboClient.SelectedIndex > 0 Then
                ' Clients are listed per site, so with no site selected there is no client to
                ' return even if an index is set.
                If SelectedSite IsNot Nothing Then
                    Return SelectedSite.Clients(cboClient.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedExtension() As ExtensionAllocation
        Get
            If cboExtension.SelectedIndex > 0 Then
                ' Indexes the selected client's DistinctExtensions, the same collection
                ' LoadExtensionAllocation lists, so both depend on the site and client selections
                ' above.
                If SelectedClient IsNot Nothing Then
                    Return SelectedClient.DistinctExtensions(cboExtension.SelectedIndex - 1)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType() As BillingType
        Get
            If cboBillingType.SelectedIndex > 0 Then
                Return theSystem.BillingTypes(cboBillingType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyExtensionBillingTypeMarkUp() As ExtensionBillingTypeMarkUp
        Get
            Return _ExtensionBillingTypeMarkUp
        End Get
    End Property

#End Region

#Region " Private and Protected Methods "

    Friend Sub ShowEdit(ByVal ExtensionBillingTypeMarkUp As ExtensionBillingTypeMarkUp)
        _ExtensionBillingTypeMarkUp = ExtensionBillingTypeMarkUp
        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlAddSite.Visible = False

        pnlEdit.Visible = True
        pnlEditSite.Visible = True

        ' In edit mode the keys are shown as labels rather than combos, so they cannot be changed
        ' and ValidateEntry skips them.
        lblSite.Text = MyExtensionBillingTypeMarkUp.Client.Site.SiteName
        lblClient.Text = MyExtensionBillingTypeMarkUp.Client.CompanyName
        lblExtension.Text = MyExtensionBillingTypeMarkUp.Extension
        lblObretroPrefix.Text = MyExtensionBillingTypeMarkUp.ObretroPrefix.Name
        lblBillingType.Text = MyExtensionBillingTypeMarkUp.BillingType.Name
        ' The stored rate is shown as a percentage; btnOK_Click converts the text back with
        ' MarkupPercentageToDecimal.
        txtRate.Text = DecimalToMarkupPercentage(MyExtensionBillingTypeMarkUp.Rate)

        tssExtensionBillingTypeMarkUp.Text = String.Empty

        Me.Show()
        txtRate.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal Site As Site, ByVal Client As Client, ByVal Extension As ExtensionAllocation, ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlAddSite.Visible = True

        pnlEdit.Visible = False
        pnlEditSite.Visible = False

        ' The order matters because each Load method reads the previous combo's selection: the
        ' site must be selected before LoadClient runs, and the client before
        ' LoadExtensionAllocation.
        Call LoadSite()
        If Site IsNot Nothing Then cboSite.SelectedItem = Site.SiteName

        Call LoadClient()
        If Client IsNot Nothing Then cboClient.SelectedItem = Client.CompanyName

        Call LoadExtensionAllocation()
        If Extension IsNot Nothing Then cboExtension.SelectedItem = Extension.Extension

        Call LoadObretroPrefix()
        If ObretroPrefix IsNot Nothing Then cboObretroPrefix.SelectedItem = ObretroPrefix.Name

        Call LoadBillingType()
        If BillingType IsNot Nothing Then cboBillingType.SelectedItem = BillingType.Name

        txtRate.Text = String.Empty

        tssExtensionBillingTypeMarkUp.Text = String.Empty

        ' The cascade handlers are wired only after the preselection, so setup drives the loads
        ' explicitly; from here on, user changes reload the dependent lists.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
        AddHandler cboClient.SelectedIndexChanged, AddressOf cboClient_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadSite()
        Dim aSite As Site

        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")

        For Each aSite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(aSite.SiteName)
        Next

        ' Leaves the site at the placeholder, so SelectedSite is Nothing until a site is chosen
        ' and LoadClient lists no clients.
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        Dim aClient As Client

        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")

        If SelectedSite IsNot Nothing Then
            For Each aClient In SelectedSite.Clients
                cboClient.Items.Add(aClient.CompanyName)
            Next
        End If

        ' Once the handlers are wired, this reset fires cboClient_SelectedIndexChanged whenever
        ' the index actually changes, which also clears the extension list.
        cboClient.SelectedIndex = 0
    End Sub

    Private Sub LoadExtensionAllocation()
        Dim anExtensionAllocation As ExtensionAllocation

        cboExtension.Items.Clear()
        cboExtension.Items.Add("-- Please Select --")

        If SelectedClient IsNot Nothing Then
            For Each anExtensionAllocation In SelectedClient.DistinctExtensions
                cboExtension.Items.Add(anExtensionAllocation.Extension)
            Next
        End If

        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim aObretroPrefix As ObretroPrefix

        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Please Select --")

        For Each aObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(aObretroPrefix.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        Dim aBillingType As BillingType

        cboBillingType.Items.Clear()
        cboBillingType.Items.Add("-- Please Select --")

        For Each aBillingType In theSystem.BillingTypes
            cboBillingType.Items.Add(aBillingType.Name)
        Next

        cboBillingType.SelectedIndex = 0
    End Sub

#End Region

#Region " Event Handlers "

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Picking a new site rebuilds the client list and resets it to the placeholder, which in
        ' turn empties the extensions.
        Call LoadClient()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call LoadExtensionAllocation()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' The form is disposed after closing, so each ShowAdd or ShowEdit call needs a new
        ' instance.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On success, ValidateEntry ensures that in add mode all three keys are selected and that
        ' the rate text passed CheckNumeric before CDec converts it.
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            ' SelectedClient is not Nothing here, because a selected extension can only come from
            ' a selected client.
            SelectedClient.AddExtensionBillingTypeMarkUp(SelectedExtension, SelectedObretroPrefix, SelectedBillingType, MarkupPercentageToDecimal(CDec(txtRate.Text.Trim)))
        Else
            With MyExtensionBillingTypeMarkUp
                ' Edit mode changes only the rate, updating the existing object in place.
                .Rate = MarkupPercentageToDecimal(CDec(txtRate.Text.Trim))
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        ' Gives live feedback while typing; empty text clears the message, and a blank rate is
        ' rejected only when OK is pressed.
        If txtRate.Text.Trim.Length > 0 AndAlso Not CheckNumeric(txtRate.Text.Trim) Then
            tssExtensionBillingTypeMarkUp.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssExtensionBillingTypeMarkUp.Text = String.Empty
        End If
    End Sub

#End Region

#Region " Local Functions "

    Private Function ValidateEntry() As Boolean
        ' The key checks run only in add mode; in edit mode the keys are fixed labels.
        If CurrentMode = Mode.Add Then

            If SelectedExtension Is Nothing Then
                tssExtensionBillingTypeMarkUp.Text = "Please select Extension"
                cboExtension.SelectAll()
                cboExtension.Focus()
                Return False
            End If

            If SelectedObretroPrefix Is Nothing Then
                tssExtensionBillingTypeMarkUp.Text = "Please select Obretro Prefix"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

            If SelectedBillingType Is Nothing Then
                tssExtensionBillingTypeMarkUp.Text = "Please select Billing Type"
                cboBillingType.SelectAll()
                cboBillingType.Focus()
                Return False
            End If

            ' Rejects a second record on this client with the same extension, prefix and billing
            ' type, and focuses the prefix combo as the likely one to change.
            If SelectedClient.GetExtensionBillingTypeMarkUp(SelectedExtension, SelectedObretroPrefix, SelectedBillingType) IsNot Nothing Then
                tssExtensionBillingTypeMarkUp.Text = "This Client Billing Type Mark Up is already existing in the system"
                cboObretroPrefix.SelectAll()
                cboObretroPrefix.Focus()
                Return False
            End If

        End If

        ' The rate checks apply in both modes, blank first, so a whitespace-only entry reports
        ' blank rather than non-numeric.
        If txtRate.Text.Trim.Length <= 0 Then
            tssExtensionBillingTypeMarkUp.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf Not CheckNumeric(txtRate.Text.Trim) Then
            tssExtensionBillingTypeMarkUp.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

#Region " Private Types "

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit and read by ValidateEntry and btnOK_Click.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

End Class
