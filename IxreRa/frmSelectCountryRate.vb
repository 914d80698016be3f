' Lists country rates in a grid, lets the user narrow them by ISO country, prefix and time band,
' and opens one for editing or starts a new one. ShowCountryRate gets the rate view from
' theSystem, fills the three filter combo boxes, wires their change events and binds the grid.
' Each later filter change reruns LoadDataView, which pushes the current selections into the view
' and rebinds it. Selecting and adding both open frmCountryRate under this form's MDI parent.
Imports BrameVo
Imports System
Imports System.Collections.Generic

''' -----------------------------------------------------------------------------
''' Project	 : Global (CBS)
''' Class	 : Select_Country_Rate
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Form Select_Country_Rate (select Country Rate from a list).
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class frmSelectCountryRate
#Region " Fields "
    Private WithEvents theView As CountryRateView
#End Region

#Region " Properties "

    ''' <summary>
    ''' Index 0 is the "- Select All -" entry, so it returns Nothing, meaning no country filter.
    ''' Index n maps to list item n-1: choosing the third entry (index 2) returns ISOCountries(1).
    ''' </summary>
    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ISOCountries(cboISOCountry.SelectedIndex - 1)
        End Get
    End Property
    ''' <summary>
    ''' Uses the same offset-by-one mapping as SelectedISOCountry, where index 0 means no prefix
    ''' filter.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
        End Get
    End Property
    ''' <summary>
    ''' Uses the same offset-by-one mapping, where index 0 means no time band filter.
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.TimeBandTypes(cboTimeBandType.SelectedIndex - 1)
        End Get
    End Property
#End Region

#Region " Methods "

#Region " Show "
    ''' <summary>
    ''' Makes the Add button visible before the shared setup runs, and retitles the form afterwards.
    ''' </summary>
    Friend Sub ShowAddCountryRate()
        btnAdd.Visible = True
        ShowCountryRate()
        Me.Text = "O.T.I.I.S. CBS - Add Country Rate -"
    End Sub

    Friend Sub ShowCountryRate()
        theView = theSystem.GetAllCountryRate
        tssSelectCountryRate.Text = String.Empty

        ' The combos are filled before their handlers are attached, so setting SelectedIndex to 0
        ' while loading does not trigger LoadDataView.
        LoadISOCountry()
        LoadObretroPrefix()
        LoadTimeBandType()

        AddHandler cboISOCountry.SelectedIndexChanged, AddressOf cboISOCountry_SelectedIndexChanged
        AddHandler cboObretroPrefix.SelectedIndexChanged, AddressOf cboObretroPrefix_SelectedIndexChanged
        AddHandler cboTimeBandType.SelectedIndexChanged, AddressOf cboTimeBandType_SelectedIndexChanged

        ' Binds the grid once with all filters at "Select All" before the form is shown.
        LoadDataView()
        Show()
    End Sub
#End Region

#Region " Startup "
    ''' <summary>
    ''' Filters are applied in the view itself and then rebound, so the status count reflects only
    ''' rows that match the current selections.
    ''' </summary>
    Private Sub LoadDataView()
        theView.ISOCountry = SelectedISOCountry
        theView.ObretroPrefix = SelectedObretroPrefix
        theView.TimeBandType = SelectedTimeBandType
        theView.RefreshFilter()
        bsCountryRate.DataSource = theView
        ' Keeps only the grid's designed columns instead of generating one per view property.
        dgCountryRate.AutoGenerateColumns = False
        dgCountryRate.DataSource = bsCountryRate
        tssSelectCountryRate.ForeColor = Color.Black
        tssSelectCountryRate.Text = "No of Country Rates: " & bsCountryRate.Count
    End Sub
    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- Select All -")
        For Each iso As ISOCountry In theSystem.ISOCountries
            cboISOCountry.Items.Add(iso.CountryName)
        Next
        ' Starts on "Select All", which SelectedISOCountry reads as no filter.
        cboISOCountry.SelectedIndex = 0
    End Sub
    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Select All -")
        For Each obretro As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(obretro.Name)
        Next
        cboObretroPrefix.SelectedIndex = 0
    End Sub
    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Select All -")
        For Each timeband As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(timeband.Name)
        Next
        cboTimeBandType.SelectedIndex = 0
    End Sub
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub cboObretroPrefix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub cboTimeBandType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    ''' <summary>
    ''' open the Country Rate page
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgCountryRate.DoubleClick, btnSelect.Click
        If dgCountryRate.CurrentRow Is Nothing Then
            tssSelectCountryRate.ForeColor = Color.Red
            tssSelectCountryRate.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmCountryRate
            frm.MdiParent = Me.MdiParent
            ' Maps the bound row item back to its country rate through the view.
            frm.ShowEdit(theView.GetCountryRate(dgCountryRate.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Refuses to add while no ISO country exists.
        If theSystem.ISOCountries.Count <= 0 Then
            CBSMessageBox.Show("There is no ISO Country in the system. Please add new ISO Country.", "Add New ISO Country", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim frm As New frmCountryRate
        frm.MdiParent = Me.MdiParent
        ' Passes the current filter choices as defaults. Any filter left on "Select All" passes
        ' Nothing.
        frm.ShowAdd(SelectedISOCountry, SelectedObretroPrefix, SelectedTimeBandType)
    End Sub

    ''' <summary>
    ''' close the data window
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposes the form right after closing it.
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#End Region

End Class
