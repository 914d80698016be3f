' Dialog for creating or editing an extension allocation at the current location. Callers open it
' with ShowAdd or ShowEdit, which set the mode, fill the labels and show the form. In add mode the
' user picks a site from the combo, and a client and an extension through two selection dialogs.
' In edit mode site, client and extension are shown as labels, and OK writes back only the dates.
' OK runs ValidateEntry first, and both OK and Cancel close and dispose the form.
Imports BrameVo
Public Class frmExtensionAllocation

#Region "Data member"

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit; btnOK_Click and ValidateEntry branch on it.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Combo index 0 is the placeholder item added by LoadSite, so the index is shifted down by one
    ''' into Sites; index 3 gives Sites(2). Index 0, or -1 for no selection, yields Nothing, which
    ''' ValidateEntry reports.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return Globals.theSystem.CurrentLocation.Sites(cboSite.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private _SelectedClient As Client
    Private ReadOnly Property SelectedClient() As Client
        Get
            Return _SelectedClient
        End Get
    End Property

    ''' <summary>
    ''' Set only by btnSearchClient_Click when the selection dialog returns OK; btnOK_Click reads
    ''' its ID, code and name in add mode.
    ''' </summary>
    Private _SelectedMELDATIXClient As MELDATIXClient
    Private ReadOnly Property SelectedMELDATIXClient() As MELDATIXClient
        Get
            Return _SelectedMELDATIXClient
        End Get
    End Property

    ''' <summary>
    ''' Set by ShowEdit; this is the object btnOK_Click updates in edit mode.
    ''' </summary>
    Private _ExtensionAllocation As ExtensionAllocation
    Private ReadOnly Property MyExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
    End Property

    Private CurrentMode As Mode

#End Region

#Region "Public method"

    Friend Sub ShowEdit(ByVal ExtensionAllocation As ExtensionAllocation)
        _ExtensionAllocation = ExtensionAllocation
        CurrentMode = Mode.Edit

        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        ' In edit mode the site is resolved from the allocation's SiteID rather than from the
        ' combo.
        lblSite.Text = Globals.theSystem.CurrentLocation.GetSite(MyExtensionAllocation.SiteID).SiteName
        lblClient.Text = MyExtensionAllocation.Client.CompanyName
        lblExtension.Text = MyExtensionAllocation.Extension
        dtpStartDay.Value = MyExtensionAllocation.StartDate
        ' An EndDate equal to the default date means no end date: the picker is blanked with a
        ' single-space custom format and the allocation is marked continuous.
        If MyExtensionAllocation.EndDate <> Nothing Then
            dtpEndDate.Value = MyExtensionAllocation.EndDate
        Else
            dtpEndDate.Format = DateTimePickerFormat.Custom
            dtpEndDate.CustomFormat = " "
            chkContinuous.Checked = True
        End If
        tssExtensionAllocation.Text = String.Empty
        ' Show is modeless, so this returns at once; saving happens later in btnOK_Click.
        Me.Show()

    End Sub

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        lblLocation.Text = Globals.theSystem.CurrentLocation.Description
        lblSite.Visible = False
        cboSite.Visible = True
        ' LoadSite selects the placeholder, so SelectedSite stays Nothing until the user picks a
        ' site.
        LoadSite()

        lblClient.Text = String.Empty
        lblExtension.Text = String.Empty

        tssExtensionAllocation.Text = String.Empty

        btnSearchClient.Focus()

        Me.Show()
    End Sub

#End Region

#Region "Private method"

    ''' <summary>
    ''' Rebuilds the combo with the placeholder first, keeping each combo position one ahead of the
    ''' Sites index that SelectedSite relies on.
    ''' </summary>
    Private Sub LoadSite()
        cboSite.Items.Clear()
        cboSite.Items.Add("- Select All -")
        For Each oSite As Site In Globals.theSystem.CurrentLocation.Sites
            cboSite.Items.Add(oSite.SiteName)
        Next
        cboSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Any date change undoes the blank format set by ShowEdit, so a newly picked end date becomes
    ''' visible.
    ''' </summary>
    Private Sub dtpEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpEndDate.ValueChanged
        dtpEndDate.Format = DateTimePickerFormat.Long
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
            ' The client is registered on the site first and then looked up by ClientID, so the
            ' extension allocation is attached to the site's own Client object.
            SelectedSite.AddClientAllocation(SelectedMELDATIXClient.ClientID, SelectedMELDATIXClient.ClientCode, SelectedMELDATIXClient.CompanyName)
            Dim oClientAllocation As Client = SelectedSite.GetClientAllocation(SelectedMELDATIXClient.ClientID)
            ' Dates are parsed from the pickers' displayed text, and the continuous flag is passed
            ' along with the end date.
            oClientAllocation.AddExtensionAllocation(lblExtension.Text, CDate(dtpStartDay.Text), CDate(dtpEndDate.Text), chkContinuous.Checked)
        Else
            With MyExtensionAllocation
                .StartDate = CDate(dtpStartDay.Text)
                If Not chkContinuous.Checked Then
                    ' Read from Value, not the text: a picker opened blank (no end date) has no
                    ' date text. Date drops the time of day, as parsing the text does.
                    .EndDate = dtpEndDate.Value.Date

                Else
                    .SetCapAmountNull()
                End If
            End With
        End If

        ' Close then Dispose, as in btnCancel_Click; this form instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim oFrmSelectMELDATIXClient As New frmSelectMELDATIXClient
        oFrmSelectMELDATIXClient.ShowClient()
        ' The result is read after ShowClient returns; only OK updates the label and the stored
        ' client, so any other result keeps the previous choice.
        If oFrmSelectMELDATIXClient.DialogResult = Windows.Forms.DialogResult.OK Then
            lblClient.Text = oFrmSelectMELDATIXClient.SelectedMELDATIXClient.CompanyName
            _SelectedMELDATIXClient = oFrmSelectMELDATIXClient.SelectedMELDATIXClient
        End If
        oFrmSelectMELDATIXClient.Dispose()
    End Sub

    Private Sub btnSearchExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchExtension.Click
        Dim oFrmSelectExtension As New frmSelectExtension
        oFrmSelectExtension.ShowExtension()
        If oFrmSelectExtension.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Only the extension number is kept, as label text, which btnOK_Click passes to
            ' AddExtensionAllocation.
            lblExtension.Text = oFrmSelectExtension.SelectedExtension.ExtensionNo
        End If
    End Sub

    ''' <summary>
    ''' Checks run only in add mode, in the order site, client, extension. The first gap sets the
    ''' status text, moves focus and stops the check. Edit mode always passes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If SelectedSite Is Nothing Then
                tssExtensionAllocation.Text = "Please select Site"
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If

            If lblClient.Text.Trim.Length <= 0 Then
                tssExtensionAllocation.Text = "Please select Client"
                btnSearchClient.Focus()
                Return False
            End If

            If lblExtension.Text.Trim.Length <= 0 Then
                tssExtensionAllocation.Text = "Please select Extension"
                btnSearchExtension.Focus()
                Return False
            End If
        End If


        Return True
    End Function

#End Region

End Class
