' Lists location service rates in a grid that is filtered by three combo boxes: location service,
' prefix and time band type. ShowLocationServiceRate must run first: it fetches the rate view,
' fills each combo with a leading "- Select All -" entry, wires the change handlers and binds the
' grid. Every filter change calls LoadDataView, which copies the three current selections into the
' view, refreshes it and rebinds it. The Select and Add buttons open a separate rate form, either
' for the chosen row or with the current filter choices.
Imports BrameVo

Public Class frmSelectLocationServiceRate

    Private WithEvents theView As LocationServiceRateView

    ''' <summary>
    ''' Combo position 0 is the "- Select All -" entry, so the index is shifted down by one into the
    ''' collection; selecting position 2 returns LocationServices(1). The placeholder gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedLocationService() As LocationService
        Get
            If cboLocationService.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.LocationServices(cboLocationService.SelectedIndex - 1)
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

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Sub ShowAddLocationServiceRate()
        btnAdd.Visible = True
        ShowLocationServiceRate()
        Me.Text = "O.T.I.I.S. CBS - Add Location Service Rate -"
    End Sub

    ''' <summary>
    ''' The view is fetched before the combos are filled, because LoadDataView writes the selections
    ''' into it.
    ''' </summary>
    Friend Sub ShowLocationServiceRate()
        theView = theSystem.GetAllLocationServiceRate()
        LoadObretroPrefix()
        LoadLocationService()
        LoadTimeBandType()

        ' The handlers are attached only after each loader has set its combo to index 0, so
        ' filling the combos does not trigger a refresh for each list.
        AddHandler cboLocationService.SelectedIndexChanged, AddressOf cboLocationService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        tssSelectLocationServiceRate.Text = String.Empty
        LoadDataView()
        Me.Show()
    End Sub

    ''' <summary>
    ''' All three filters are written on every call, so any one change reapplies the complete filter
    ''' set before the grid is rebound.
    ''' </summary>
    Private Sub LoadDataView()
        theView.LocationService = SelectedLocationService
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        theView.RefreshFilter()
        bsLocationServiceRate.DataSource = theView
        dgLocationServiceRate.AutoGenerateColumns = False
        dgLocationServiceRate.DataSource = bsLocationServiceRate
        ' Resets the red colour that an invalid selection may have left on the status text.
        tssSelectLocationServiceRate.ForeColor = Color.Black
        tssSelectLocationServiceRate.Text = "No of Location Service Rates: " & bsLocationServiceRate.Count
    End Sub

    Private Sub LoadLocationService()
        Dim oLocationService As LocationService
        cboLocationService.Items.Clear()
        ' This entry occupies position 0, which is the offset the Selected* properties subtract.
        cboLocationService.Items.Add("- Select All -")
        For Each oLocationService In theSystem.CurrentLocation.LocationServices
            cboLocationService.Items.Add(oLocationService.Name)
        Next
        cboLocationService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        Dim oObretroPrefix As ObretroPrefix
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each oObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(oObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        Dim oTimeBandType As TimeBandType
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each oTimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(oTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub cboLocationService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' A double-click on the grid and the Select button share this path.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgLocationServiceRate.DoubleClick, btnSelect.Click
        If dgLocationServiceRate.CurrentRow Is Nothing Then
            tssSelectLocationServiceRate.ForeColor = Color.Red
            tssSelectLocationServiceRate.Text = "Invalid selection. Data Not Found"
        Else
            Dim frmLocationServiceRate As New frmLocationServiceRate
            frmLocationServiceRate.MdiParent = Me.MdiParent
            ' The bound row item is passed back to the view to get the rate object that the edit
            ' form opens.
            frmLocationServiceRate.ShowEdit(theView.GetLocationServiceRate(dgLocationServiceRate.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is refused when the current location has no services, because a rate is tied to
        ' one of them.
        If theSystem.CurrentLocation.LocationServices.Count <= 0 Then
            CBSMessageBox.Show("Please select another Location. There is no Location Service for this Location.", "Select Location", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            Dim frmLocationServiceRate As New frmLocationServiceRate
            frmLocationServiceRate.MdiParent = Me.MdiParent
            ' The current filter choices are passed as defaults, with Nothing for any combo left
            ' on "- Select All -".
            frmLocationServiceRate.ShowAdd(SelectedLocationService, SelectedObretroPrefix, SelectedTimeBandType)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed and then disposed, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
