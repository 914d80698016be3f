' Shows area rates in a grid, narrowed by four combo boxes (ISO country, area, ObretroPrefix, time
' band type), and opens frmAreaRate to edit the chosen rate or add a new one. ShowAreaRate, or
' ShowAddAreaRate which also shows the Add button, gets the view from theSystem, fills each combo
' with a leading "-- Select All --" entry and then wires the change handlers. Every filter change
' ends in LoadDataView, which copies the Selected* properties onto the view and rebinds the grid.
' A country change first reloads the area list from that country.
Imports BrameVo

Public Class frmSelectAreaRate

#Region "Member Variables"
    ''' <summary>
    ''' Filtered view of every area rate; it is bound to the grid and resolves grid rows back to
    ''' rate objects.
    ''' </summary>
    Private WithEvents theView As AreaRateView
#End Region

#Region "Public Methods"
    Friend Sub ShowAddAreaRate()

        ' show controls
        btnAdd.Visible = True

        ' show area rate
        ShowAreaRate()
        Me.Text = "O.T.I.I.S. CBS - Add Area Rate -"
    End Sub

    Friend Sub ShowAreaRate()

        ' This must come before LoadISOCountry, because setting its SelectedIndex raises the
        ' Handles-wired country handler, which calls LoadDataView on theView.
        theView = theSystem.GetAllAreaRate()
        LoadISOCountry()
        LoadObretroPrefix()
        LoadTimeBandType()
        tssSelectAreaRate.Text = String.Empty
        LoadDataView()

        ' The other combos are wired only after their SelectedIndex = 0 reset, so filling them
        ' does not trigger extra grid reloads.
        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboArea.SelectedIndexChanged, AddressOf cboArea_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        Me.Show()
    End Sub

#End Region

#Region "Private Properties"
    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            ' Index 0 is "-- Select All --" and -1 means no selection; both give Nothing, meaning
            ' no filter on this field.
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing

            ' The combo lists the collection in order after one leading entry, so combo index 3
            ' maps to ISOCountries(2).
            Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedArea() As Area
        Get
            If cboArea.SelectedIndex <= 0 Then Return Nothing

            ' cboArea has entries past index 0 only when a country is selected, so
            ' SelectedISOCountry is set whenever this line runs.
            Return SelectedISOCountry.Areas(cboArea.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing

            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing

            Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property

#End Region

#Region "Private Methods"
    Private Sub LoadDataView()

        theView.ISOCountry = SelectedISOCountry
        theView.Area = SelectedArea
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        ' Nothing in any of the four filters corresponds to a "Select All" choice in its combo.
        theView.RefreshFilter()

        bsAreaRate.DataSource = theView
        ' Only the grid's designer-defined columns are shown, not one per view property.
        dgAreaRate.AutoGenerateColumns = False
        dgAreaRate.DataSource = bsAreaRate

        tssSelectAreaRate.ForeColor = Color.Black
        ' The count is the number of rows left after the filter.
        tssSelectAreaRate.Text = "No of Area Rates: " & bsAreaRate.Count
    End Sub

    Private Sub LoadISOCountry()

        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("-- Select All --")

        For Each c As ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(c.CountryName)
        Next

        cboISOCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadArea()

        cboArea.Items.Clear()
        cboArea.Items.Add("-- Select All --")

        If SelectedISOCountry IsNot Nothing Then
            For Each a As Area In SelectedISOCountry.Areas
                cboArea.Items.Add(a.Name)
            Next
        End If

        ' Resets the area to "Select All" so an old index is never applied to a different
        ' country's Areas list.
        cboArea.SelectedIndex = 0
    End Sub

    Private Sub LoadObretroPrefix()

        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("-- Select All --")

        For Each sp As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(sp.Name)
        Next

        cboObretroPrefix.SelectedIndex = 0
    End Sub

    Private Sub LoadTimeBandType()

        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("-- Select All --")

        For Each t As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(t.Name)
        Next

        cboTimeBandType.SelectedIndex = 0
    End Sub
#End Region

#Region "Events"
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        LoadArea()
        LoadDataView()
    End Sub

    Private Sub cboArea_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' Serves both the Select button and a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgAreaRate.DoubleClick

        ' CurrentRow is Nothing when the filtered grid has no rows.
        If dgAreaRate.CurrentRow Is Nothing Then
            tssSelectAreaRate.ForeColor = Color.Red
            tssSelectAreaRate.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmAreaRate
        frm.MdiParent = Me.MdiParent
        ' The grid row's bound item is passed to theView to get the rate to edit.
        frm.ShowEdit(theView.GetAreaRate(dgAreaRate.CurrentRow.DataBoundItem))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Only a specific country with zero areas is rejected. With "Select All", the form opens
        ' with a Nothing country and area.
        If (SelectedISOCountry IsNot Nothing) AndAlso (SelectedISOCountry.Areas.Count <= 0) Then
            CBSMessageBox.Show("There is no Areas in the ISO Country. Please select another ISO Country.", "Select ISO Country", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim frmAddAreaRate As New frmAreaRate
        frmAddAreaRate.MdiParent = Me.MdiParent
        ' The current filter choices are passed on to pre-fill the new rate.
        frmAddAreaRate.ShowAdd(SelectedISOCountry, SelectedArea, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
