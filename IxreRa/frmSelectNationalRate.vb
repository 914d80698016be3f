''' <summary>
''' Lists national rates in a grid filtered by three combo boxes (national call type, Obretro prefix
''' and time band type) and opens frmNationalRate to edit the chosen rate or add a new one.
''' ShowNationalRate or ShowAddNationalRate must be called first, since they fetch theView and fill
''' the combos. Each combo change runs LoadDataView, which pushes the three Selected* properties
''' into theView, refreshes its filter and rebinds the grid. The combos and theSystem's collections
''' share one index scheme: combo index 0 is "- Select All -" and index i holds collection item i -
''' 1.
''' </summary>
Public Class frmSelectNationalRate
    Private WithEvents theView As BrameVo.NationalRateView
    ''' <summary>
    ''' Combo index 3 returns NationalCallTypes(2); index 0 (the placeholder) or -1 (no selection)
    ''' returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedNationalCallType() As BrameVo.NationalCallType
        Get
            If cboNationalCallType.SelectedIndex > 0 Then
                Return theSystem.CurrentLocation.City.Country.NationalCallTypes(cboNationalCallType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Uses the same offset as SelectedNationalCallType, so cboObretroPrefix must list
    ''' theSystem.ObretroPrefix in its own order.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As BrameVo.ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Index 0 or -1 gives Nothing; any other index i reads TimeBandTypes(i - 1).
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As BrameVo.TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same as ShowNationalRate but also reveals the Add button, which stays hidden in plain select
    ''' mode.
    ''' </summary>
    Friend Sub ShowAddNationalRate()
        btnAdd.Visible = True
        ShowNationalRate()
        Me.Text = "O.T.I.I.S. CBS - Add National Rate -"
    End Sub
    Friend Sub ShowNationalRate()
        ' theView is set before the loaders because setting SelectedIndex to 0 in them can raise
        ' SelectedIndexChanged, whose handlers call LoadDataView and read theView.
        theView = theSystem.GetAllNationalRate

        tssSelectNationalRate.Text = String.Empty

        LoadObretroPrefix()
        LoadNationalCallType()
        LoadTimeBandType()
        LoadDataView()
        AddHandler cboNationalCallType.SelectedIndexChanged, AddressOf Me.cboNationalCallType_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf Me.cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf Me.cboTimeBandType_SelectedIndexChanged
        Me.Show()
    End Sub
    ''' <summary>
    ''' All three filters are reapplied on every call, so changing one combo keeps the others'
    ''' current choices.
    ''' </summary>
    Private Sub LoadDataView()
        theView.NationalCallType = SelectedNationalCallType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        theView.RefreshFilter()

        bsNationalRate.DataSource = theView
        dgNationalRate.AutoGenerateColumns = False
        dgNationalRate.DataSource = bsNationalRate

        tssSelectNationalRate.ForeColor = Color.Black
        ' The count is read from the binding source after the filter is refreshed, so it shows
        ' only the rows that pass the filter.
        tssSelectNationalRate.Text = "No of National Rates: " & bsNationalRate.Count
    End Sub
    ''' <summary>
    ''' Names are added in collection order after the placeholder, which keeps the index mapping
    ''' used by SelectedNationalCallType valid.
    ''' </summary>
    Private Sub LoadNationalCallType()
        cboNationalCallType.Items.Clear()
        cboNationalCallType.Items.Add("- Select All -")

        For Each msNationalCallType As BrameVo.NationalCallType In theSystem.CurrentLocation.City.Country.NationalCallTypes
            cboNationalCallType.Items.Add(msNationalCallType.Name)
        Next
        cboNationalCallType.SelectedIndex = 0
    End Sub
    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")

        For Each msObretroPrefix As BrameVo.ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(msObretroPrefix.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub
    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")

        For Each msTimeBandType As BrameVo.TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(msTimeBandType.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Each of the three combo handlers only reruns LoadDataView with the combos' current values.
    ''' </summary>
    Private Sub cboNationalCallType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNationalCallType.SelectedIndexChanged
        LoadDataView()
    End Sub
    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboObretroPrefix.SelectedIndexChanged
        LoadDataView()
    End Sub
    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTimeBandType.SelectedIndexChanged
        LoadDataView()
    End Sub
    ''' <summary>
    ''' Also runs on a grid double-click; an empty grid has no CurrentRow and only shows a red
    ''' status message.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNationalRate.DoubleClick
        If dgNationalRate.CurrentRow Is Nothing Then
            tssSelectNationalRate.ForeColor = Color.Red
            tssSelectNationalRate.Text = "Invalid selection. Data Not Found"
        Else
            Dim selectedNationalRate As BrameVo.NationalRate

            ' The view maps the row's bound item back to its NationalRate before the edit form
            ' opens.
            selectedNationalRate = theView.GetNationalRate(dgNationalRate.CurrentRow.DataBoundItem)

            Dim ShowNationalRate As New frmNationalRate

            ShowNationalRate.MdiParent = MdiParent
            ShowNationalRate.ShowEdit(selectedNationalRate)
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is refused when the current country has no national call types.
        If theSystem.CurrentLocation.City.Country.NationalCallTypes.Count <= 0 Then
            CBSMessageBox.Show("There is no National Call Types for this Country. Please add new National Call Type.", "Add New National Call Type", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        Else
            Dim ShowNationalRate As New frmNationalRate

            ShowNationalRate.MdiParent = MdiParent
            ' The current filter choices are passed as defaults, with Nothing wherever "- Select
            ' All -" is chosen.
            ShowNationalRate.ShowAdd(SelectedNationalCallType, SelectedObretroPrefix, SelectedTimeBandType)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub
End Class
