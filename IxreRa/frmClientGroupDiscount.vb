''' <summary>
''' Lets the user add a client group discount (an amount with a rate) to a client, or change the
''' rate of an existing one. ShowAdd fills the site and client combos from the current location,
''' each with a placeholder at index 0, and SelectedSite and SelectedClient map the combo indexes
''' back to those collections. ShowEdit instead shows fixed labels and locks the amount, so only the
''' rate can change. CurrentMode, set by whichever Show method was called, chooses the path in both
''' ValidateEntry and btnOK_Click. On OK the entered rate goes through MarkupPercentageToDecimal
''' before it is stored, and the form then closes and disposes itself.
''' </summary>
Public Class frmClientGroupDiscount

#Region "Class level Declarations"
    ''' <summary>
    ''' Set only by ShowEdit, so it stays Nothing in Add mode and is read only on the Edit path.
    ''' </summary>
    Private _ClientGroupDiscount As BrameVo.ClientGroupDiscount
    Private CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region "Property"
    Private ReadOnly Property SelectedSite() As BrameVo.Site
        Get
            ' Index 0 is the placeholder and -1 means nothing is chosen, so both give Nothing.
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If
            ' Subtracting one skips the placeholder and relies on Sites keeping the order LoadSite
            ' listed them in; for example, combo index 2 gives Sites(1), the second site.
            Return CType(theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1), BrameVo.Site)
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As BrameVo.Client
        Get
            If cboClient.SelectedIndex <= 0 Then
                Return Nothing
            End If
            If Not SelectedSite Is Nothing Then
                ' Reads from the currently selected site's Clients, so it matches the list only
                ' while LoadClient has run for that same site.
                Return CType(SelectedSite.Clients(cboClient.SelectedIndex - 1), BrameVo.Client)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyClientGroupDiscount() As BrameVo.ClientGroupDiscount
        Get
            Return _ClientGroupDiscount
        End Get
    End Property
#End Region

#Region "Routines: ShowEdit(),ShowAdd(), LoadSite(), LoadClient()"
    Friend Sub ShowEdit(ByVal ClientGroupDiscount As BrameVo.ClientGroupDiscount)
        _ClientGroupDiscount = ClientGroupDiscount
        CurrentMode = Mode.Edit

        pnlAdd.Visible = False
        pnlEdit.Visible = True

        ' The amount identifies the discount within its client, so it stays fixed in Edit mode and
        ' only the rate is loaded for editing.
        txtAmount.Enabled = False
        txtAmount.BackColor = Color.White

        lblSite.Text = MyClientGroupDiscount.Client.Site.SiteName
        lblClient.Text = MyClientGroupDiscount.Client.CompanyName
        txtAmount.Text = MyClientGroupDiscount.Amount.ToString
        txtRate.Text = DecimalToMarkupPercentage(MyClientGroupDiscount.Rate)
        tssClientGroupDiscount.Text = String.Empty

        Me.Show()
        txtRate.Focus()
    End Sub

    Friend Sub ShowAdd(ByVal Site As BrameVo.Site, ByVal Client As BrameVo.Client)
        CurrentMode = Mode.Add

        pnlAdd.Visible = True
        pnlEdit.Visible = False

        ' LoadSite resets to the placeholder, and the preselection below overrides that when a
        ' site was passed in.
        LoadSite()
        If Not Site Is Nothing Then
            cboSite.SelectedItem = Site.SiteName
        End If

        ' Called here explicitly because the SelectedIndexChanged handler is not attached yet, so
        ' choosing the site above did not reload the clients.
        LoadClient()
        If Not Client Is Nothing Then
            cboClient.SelectedItem = Client.CompanyName
        End If

        txtAmount.Text = String.Empty
        txtRate.Text = String.Empty
        tssClientGroupDiscount.Text = String.Empty

        ' Attached only after the preselection so that later changes made by the user reload the
        ' client list.
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged

        Me.Show()
        cboSite.Focus()
    End Sub

    Private Sub LoadSite()
        Dim eachSite As BrameVo.Site

        cboSite.Items.Clear()
        cboSite.Items.Add("-- Please Select --")

        For Each eachSite In theSystem.CurrentLocation.Sites
            cboSite.Items.Add(eachSite.SiteName)
        Next

        cboSite.SelectedIndex = 0
    End Sub

    Private Sub LoadClient()
        Dim eachClient As BrameVo.Client

        cboClient.Items.Clear()
        cboClient.Items.Add("-- Please Select --")

        If Not SelectedSite Is Nothing Then
            For Each eachClient In SelectedSite.Clients
                cboClient.Items.Add(eachClient.CompanyName)
            Next
        End If

        ' Resetting to the placeholder means that changing the site always clears any previously
        ' chosen client.
        cboClient.SelectedIndex = 0
    End Sub
#End Region

#Region "Control Events' Handlers: cboSite_SelectedIndexChanged(), btnCancel_Click(), btnOK_Click(), txtAmount_KeyUp(), txtRate_KeyUp()"
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadClient()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' ValidateEntry has already ensured that SelectedClient is set and that both fields
            ' are numeric, so CDec here should not fail on the input it checked.
            SelectedClient.AddClientGroupDiscount(CDec(txtAmount.Text.Trim), MarkupPercentageToDecimal(CDec(txtRate.Text.Trim)))
        Else
            With MyClientGroupDiscount
                ' Only the rate is written back; the amount shown in Edit mode is never saved.
                .Rate = MarkupPercentageToDecimal(CDec(txtRate.Text.Trim))
            End With
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        ' Gives live feedback but allows a blank field; ValidateEntry is what rejects a blank
        ' amount on OK.
        If txtAmount.Text.Trim.Length > 0 AndAlso Not CheckNumeric(txtAmount.Text.Trim) Then
            tssClientGroupDiscount.Text = "Amount must be numeric"
            txtAmount.SelectAll()
            txtAmount.Focus()
        Else
            tssClientGroupDiscount.Text = String.Empty
        End If
    End Sub

    Private Sub txtRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRate.KeyUp
        ' Like txtAmount_KeyUp, this leaves the blank case to ValidateEntry.
        If txtRate.Text.Trim.Length > 0 AndAlso Not CheckNumeric(txtRate.Text.Trim) Then
            tssClientGroupDiscount.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
        Else
            tssClientGroupDiscount.Text = String.Empty
        End If
    End Sub
#End Region

#Region "Function: ValidateEntry()"
    Private Function ValidateEntry() As Boolean
        ' The site, client and amount checks run only when adding, while the rate checks below
        ' apply in both modes. The first failure sets the status message, focuses the field and
        ' stops.
        If CurrentMode = Mode.Add Then

            If SelectedSite Is Nothing Then
                tssClientGroupDiscount.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If

            If SelectedClient Is Nothing Then
                tssClientGroupDiscount.Text = "Please select Client"
                cboClient.SelectAll()
                cboClient.Focus()
                Return False
            End If

            If txtAmount.Text.Trim.Length <= 0 Then
                tssClientGroupDiscount.Text = "Amount cannot be blank"
                txtAmount.SelectAll()
                txtAmount.Focus()
                Return False
            End If

            If Not CheckNumeric(txtAmount.Text.Trim) Then
                tssClientGroupDiscount.Text = "Amount must be numeric"
                txtAmount.SelectAll()
                txtAmount.Focus()
                Return False
            End If

            ' Rejects an amount the client already holds; for example, if the client has a
            ' discount for 500, entering 500 again fails here.
            If Not SelectedClient.GetClientGroupDiscount(CDec(txtAmount.Text.Trim)) Is Nothing Then
                tssClientGroupDiscount.Text = "This Client Group Discount is already existing in the system"
                txtAmount.SelectAll()
                txtAmount.Focus()
                Return False
            End If
        End If


        If txtRate.Text.Trim.Length <= 0 Then
            tssClientGroupDiscount.Text = "Rate cannot be blank"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If


        If Not CheckNumeric(txtRate.Text.Trim) Then
            tssClientGroupDiscount.Text = "Rate must be numeric"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
