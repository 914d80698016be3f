' Lists national service rates in a grid, filtered by three combo boxes (national service, prefix
' and time band type), and opens frmNationalServiceRate to edit the chosen rate or add a new one.
' ShowNationalServiceRate gets the view from theSystem and fills each combo with a leading "-
' Select All -" entry. It then wires the combo change handlers so that each later selection change
' re-runs LoadDataView. The Selected... properties turn combo positions back into objects, and
' both the filter and the add form read them.
Imports BrameVo
Public Class frmSelectNationalServiceRate

    Private WithEvents theView As NationalServiceRateView

    Private ReadOnly Property SelectedNationalService() As NationalService
        Get
            ' Index 0 is the "- Select All -" entry and -1 means nothing is chosen, so both give
            ' Nothing. Because of that one-entry offset, combo index 3 maps to item 2 of
            ' theSystem.NationalServices.
            If cboNationalService.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.NationalServices(cboNationalService.SelectedIndex - 1), NationalService)
            End If
        End Get
    End Property


    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            ' Same offset rule as SelectedNationalService: the combo's first entry is the "-
            ' Select All -" placeholder.
            If cboObretroPrefix.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1), ObretroPrefix)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1), TimeBandType)
            End If
        End Get
    End Property

    Friend Sub ShowAddNationalServiceRate()
        btnAdd.Visible = True
        ' Me.Text is set after the form is shown, so this add caption replaces the one the form
        ' already had.
        ShowNationalServiceRate()
        Me.Text = "O.T.I.I.S. CBS - Add National Service Rate -"
    End Sub

    Friend Sub ShowNationalServiceRate()
        theView = theSystem.GetAllNationalServiceRate
        LoadNationalService()
        LoadObretroPrefix()
        LoadTimeBandType()
        ' The handlers are attached only after the three Load calls have set SelectedIndex to 0.
        ' Filling the combos therefore does not fire LoadDataView, and the single explicit call
        ' below applies the first filter.
        AddHandler cboNationalService.SelectedIndexChanged, AddressOf cboNationalService_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged
        tssSelectNationalServiceRate.Text = String.Empty
        LoadDataView()
        Me.Show()
        cboNationalService.Focus()
    End Sub

    Private Sub LoadDataView()
        ' Each combo's selection, or Nothing for "- Select All -", is copied onto the view before
        ' RefreshFilter. The grid and the count below therefore reflect all three filters
        ' together.
        theView.NationalService = SelectedNationalService
        theView.TimeBandType = SelectedTimeBandType
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.RefreshFilter()
        bsNationalServiceRate.DataSource = theView

        ' Columns come from the grid's designer setup, not from the view's properties.
        dgNationalServiceRate.AutoGenerateColumns = False
        dgNationalServiceRate.DataSource = bsNationalServiceRate
        tssSelectNationalServiceRate.ForeColor = Color.Black
        ' The count is read from the binding source after rebinding, so it is the number of rows
        ' the filter leaves.
        tssSelectNationalServiceRate.Text = "No of National Service Rates: " & bsNationalServiceRate.Count
    End Sub

    Private Sub LoadNationalService()
        cboNationalService.Items.Clear()
        ' The placeholder must stay at index 0 because the Selected... properties subtract one
        ' from the combo index.
        cboNationalService.Items.Add("- Select All -")
        Dim item As NationalService
        For Each item In theSystem.NationalServices
            cboNationalService.Items.Add(item.Name)
        Next
        cboNationalService.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        Dim item As ObretroPrefix
        For Each item In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(item.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        Dim item As TimeBandType
        For Each item In theSystem.TimeBandType
            cboTimeBandType.Items.Add(item.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub

    Private Sub cboNationalService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgNationalServiceRate.DoubleClick, btnSelect.Click
        ' This handler serves both a double-click on the grid and the button. CurrentRow is
        ' Nothing when the filtered grid has no rows.
        If dgNationalServiceRate.CurrentRow Is Nothing Then
            tssSelectNationalServiceRate.ForeColor = Color.Red
            tssSelectNationalServiceRate.Text = "Invalid selection. Data Not Found"
        Else
            ' The edit form shares this form's MDI parent and gets the rate that the view resolves
            ' from the row's bound item.
            Dim fNationalServiceRate As New frmNationalServiceRate
            fNationalServiceRate.MdiParent = Me.MdiParent
            fNationalServiceRate.ShowEdit(theView.GetNationalServiceRate(dgNationalServiceRate.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding needs at least one national service, so with none a warning is shown and no form
        ' opens.
        If theSystem.NationalServices.Count <= 0 Then
            CBSMessageBox.Show("There is no National Service in the system. Please add new National Service.", "Add New National Service", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim fNationalServiceRate As New frmNationalServiceRate
        fNationalServiceRate.MdiParent = Me.MdiParent
        ' The current filter choices are passed as defaults for the new rate, and any left at "-
        ' Select All -" pass as Nothing.
        fNationalServiceRate.ShowAdd(SelectedNationalService, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing after Close releases the form, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
