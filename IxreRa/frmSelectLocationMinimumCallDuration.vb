' Lists location minimum call durations from a view supplied by theSystem, filtered by the prefix
' and billing type combo boxes, and opens frmLocationMinimumCallDuration to edit or add a record.
' ShowLocationMinimumCallDuration must run first: it fetches the view and fills both combos before
' LoadDataView binds the grid. Every combo change calls LoadDataView again to reapply the filter.
' The add variant only shows the add button and changes the title.
Imports BrameVo

Public Class frmSelectLocationMinimumCallDuration
    Private WithEvents theView As LocationMinimumCallDurationView

#Region "Property"
    Private ReadOnly Property SelectedObretroPrefix As ObretroPrefix
        Get
            ' Index 0 is the "- Select All -" entry, so list items are offset by one: index 3 maps
            ' to Item(2). Index 0 or -1 yields Nothing.
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ObretroPrefix.Item(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedBillingType As BillingType
        Get
            ' Same one-item offset as SelectedObretroPrefix; the placeholder or no selection gives
            ' Nothing.
            If cboBillingType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.BillingTypes.Item(cboBillingType.SelectedIndex - 1)
        End Get
    End Property
#End Region


#Region "Function"
    Friend Sub ShowAddLocationMinimumCallDuration()
        Me.btnAdd.Visible = True
        ShowLocationMinimumCallDuration()
        Me.Text = "O.T.I.I.S. CBS - Add Location Minimum Call Duration -"
    End Sub

    Friend Sub ShowLocationMinimumCallDuration()
        ' The view must be assigned before the combos are filled, because filling them raises
        ' SelectedIndexChanged, which calls LoadDataView.
        theView = theSystem.GetAllLocationMinimumCallDuration
        tssSelectLocationMinimumCallDuration.Text = String.Empty

        lblLocation.Text = theSystem.CurrentLocation.Description

        LoadObretroPrefix()
        LoadBillingType()

        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()

        ' Both filters are set before RefreshFilter so the view applies them together; a Nothing
        ' value comes from the "- Select All -" entry.
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.BillingType = SelectedBillingType

        theView.RefreshFilter()

        Me.bsLocationMinimumCallDuration.DataSource = theView

        dgLocationMinimumCallDuration.AutoGenerateColumns = False
        dgLocationMinimumCallDuration.DataSource = bsLocationMinimumCallDuration

        ' Update total records
        tssSelectLocationMinimumCallDuration.ForeColor = System.Drawing.Color.Black
        ' The count comes from the binding source after filtering, so it shows visible rows, not
        ' all records.
        tssSelectLocationMinimumCallDuration.Text = "No of Location Minimum Call Duration: " & bsLocationMinimumCallDuration.Count
    End Sub

    Private Sub LoadObretroPrefix()
        Dim theObretroPrefix As ObretroPrefix

        Me.cboObretroPrefix.Items.Clear()
        Me.cboObretroPrefix.Items.Add("- Select All -")
        For Each theObretroPrefix In theSystem.ObretroPrefix
            Me.cboObretroPrefix.Items.Add(theObretroPrefix.Name)
        Next
        ' Selecting the placeholder raises SelectedIndexChanged and reloads the grid.
        Me.cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadBillingType()
        Dim theBillingType As BillingType

        Me.cboBillingType.Items.Clear()
        Me.cboBillingType.Items.Add("- Select All -")
        For Each theBillingType In theSystem.BillingTypes
            Me.cboBillingType.Items.Add(theBillingType.Name)
        Next
        Me.cboBillingType.SelectedIndex = 0
    End Sub
#End Region


#Region "Control"
    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub cboBillingType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBillingType.SelectedIndexChanged
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click; CurrentRow is Nothing when the filtered grid has no rows.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationMinimumCallDuration.DoubleClick
        Dim theFrm As frmLocationMinimumCallDuration

        If dgLocationMinimumCallDuration.CurrentRow Is Nothing Then
            tssSelectLocationMinimumCallDuration.ForeColor = System.Drawing.Color.Red
            tssSelectLocationMinimumCallDuration.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        theFrm = New frmLocationMinimumCallDuration
        theFrm.MdiParent = MdiParent
        ' The row's bound item is passed back to the view to get the record to edit.
        theFrm.ShowEdit(theView.GetLocationMinimumCallDuration(dgLocationMinimumCallDuration.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theFrm As frmLocationMinimumCallDuration

        theFrm = New frmLocationMinimumCallDuration
        theFrm.MdiParent = Me.MdiParent
        ' The current filter selections are passed as defaults; either is Nothing while "- Select
        ' All -" is chosen.
        theFrm.ShowAdd(SelectedObretroPrefix, SelectedBillingType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region
End Class
