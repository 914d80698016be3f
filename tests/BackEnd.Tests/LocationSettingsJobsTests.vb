Imports System.Windows.Forms
Imports BrameVo
Imports IxreRa

''' <summary>
''' The Location settings menu: each job through its list form and its add / edit form,
''' as frmMain's menu handlers open them.
''' </summary>
<Collection("Service")>
Public Class LocationSettingsJobsTests

    ''' <summary>
    ''' Each test gets a freshly initialised system logged in as "admin" and starts at location NSM;
    ''' the switch runs only when the current location is not already NSM. The class keeps no state
    ''' of its own, so every step goes through the shared system object.
    ''' </summary>
    Public Sub New()
        IxreRa.Globals.InitialiseSystem("admin")
        If theSystem.CurrentLocation.LocationCode <> "NSM" Then SwitchLocation(theSystem, "NSM")
    End Sub

    ''' <summary>
    ''' Reads the global system on every use rather than caching it, so it always gives whatever
    ''' object InitialiseSystem or SwitchLocation last left in place.
    ''' </summary>
    Private Shared ReadOnly Property theSystem() As ZALDEZOSystem
        Get
            Return IxreRa.Globals.theSystem
        End Get
    End Property

#Region "Helpers"
    ''' <summary>
    ''' A new Obretro prefix (five characters at most), so a rate keyed on it is new in every run.
    ''' </summary>
    Private Shared Function NewObretroPrefix() As ObretroPrefix
        ' Candidates are drawn until GetObretroPrefix returns Nothing for one, so the prefix added
        ' below is one the system does not hold yet, and each rate keyed on it is new.
        Dim prefix As String
        Do
            prefix = "*" & Digits()
        Loop Until theSystem.GetObretroPrefix(prefix) Is Nothing
        ' The prefix is registered under the name "LS " plus its code and then read back, so the
        ' test holds the object the system stores rather than one it built itself.
        theSystem.AddObretroPrefix("LS " & prefix, prefix)
        Return theSystem.GetObretroPrefix(prefix)
    End Function

    ''' <summary>
    ''' Gives the DataRowView behind the grid row whose column holds the value, so asserts see
    ''' stored column values rather than formatted cell text. If FindRow gives Nothing, reading
    ''' DataBoundItem throws.
    ''' </summary>
    Private Shared Function BoundRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As DataRowView
        Return CType(FindRow(grid, column, value).DataBoundItem, DataRowView)
    End Function

    ''' <summary>
    ''' Makes the row current and presses Select, as a double click does; returns the edit form
    ''' Select opened.
    ''' </summary>
    Private Shared Function SelectRow(Of T As Form)(ByVal grid As DataGridView, ByVal row As DataGridViewRow, ByVal btnSelect As Button) As T
        ' A DataGridView refuses a hidden cell as its current cell, so the first visible cell is
        ' used; First throws if the row has no visible cell.
        grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' PerformClick runs the Select handler at once, so the edit form it opens is already there
        ' when Opened looks for it.
        btnSelect.PerformClick()
        Return Opened(Of T)()
    End Function
#End Region

    <Fact>
    Public Sub NationalRateListsAddsAndEdits()
        ' Showing the list fills its grid from the location's rates; the count check proves seed
        ' rows load before anything is added.
        Dim list As New frmSelectNationalRate
        list.ShowAddNationalRate()
        Assert.True(list.dgNationalRate.Rows.Count > 0)

        ' A new prefix makes the key (call type, time band, prefix) free, so OK adds a rate
        ' instead of raising the duplicate message checked in
        ' FormsRefuseABadEntryWithTheirMessage.
        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim callType As NationalCallType = CType(theSystem.CurrentLocation.City.Country.NationalCallTypes(0), NationalCallType)
        Dim timeBandType As TimeBandType = CType(theSystem.TimeBandType(0), TimeBandType)
        Dim add As New frmNationalRate
        ' The add form is opened on its own with its key fixed, not through the list's Add button;
        ' the row found below shows the open list still picks up the new rate.
        add.ShowAdd(callType, prefix, timeBandType)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.25"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()

        Dim row As DataGridViewRow = FindRow(list.dgNationalRate, "ObretroPrefix", prefix.Prefix)
        Assert.NotNull(row)
        ' The edit form must show the rate text exactly as it was typed, "0.25".
        Dim edit As frmNationalRate = SelectRow(Of frmNationalRate)(list.dgNationalRate, row, list.btnSelect)
        Assert.Equal("0.25", edit.txtRate.Text)
        edit.txtRate.Text = "0.3"
        edit.txtCapAmount.Text = "5"
        edit.btnOK.PerformClick()

        ' The rate is read back through the location by its three key parts, so the edit is
        ' checked both in the stored object and in the list's bound row.
        Dim rate As NationalRate = theSystem.CurrentLocation.GetNationalRate(callType.NationalCallTypeID, timeBandType.TimeBandTypeID, prefix.Prefix)
        Assert.Equal(0.3D, rate.Rate)
        Assert.Equal(5D, rate.CapAmount)
        Assert.Equal(0.3D, CDec(BoundRow(list.dgNationalRate, "ObretroPrefix", prefix.Prefix)("Rate")))
        list.Close()
    End Sub

    <Fact>
    Public Sub NationalServiceRateListsAddsAndEdits()
        Dim list As New frmSelectNationalServiceRate
        ' Same path as the national rate test, with a national service in place of a call type.
        list.ShowAddNationalServiceRate()
        Assert.True(list.dgNationalServiceRate.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmNationalServiceRate
        add.ShowAdd(CType(theSystem.NationalServices(0), NationalService), prefix, CType(theSystem.TimeBandType(0), TimeBandType))
        add.txtConnectionFee.Text = "0"
        add.txtRate.Text = "1.5"
        add.txtUnit.Text = "1"
        add.btnOK.PerformClick()

        ' The row is found by the new prefix and opened for edit from the list, as a double click
        ' would.
        Dim edit As frmNationalServiceRate = SelectRow(Of frmNationalServiceRate)(list.dgNationalServiceRate, FindRow(list.dgNationalServiceRate, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal("1.5", edit.txtRate.Text)
        edit.txtRate.Text = "1.75"
        edit.btnOK.PerformClick()

        ' The list's bound row must carry the edited rate after OK, with no reopening of the list.
        Assert.Equal(1.75D, CDec(BoundRow(list.dgNationalServiceRate, "ObretroPrefix", prefix.Prefix)("Rate")))
        list.Close()
    End Sub

    <Fact>
    Public Sub LocationServiceRateListsAddsAndEdits()
        Dim list As New frmSelectLocationServiceRate
        ' The location service rate list holds only rates of the current location, whose first
        ' location service keys the new rate.
        list.ShowAddLocationServiceRate()
        Assert.True(list.dgLocationServiceRate.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmLocationServiceRate
        add.ShowAdd(CType(theSystem.CurrentLocation.LocationServices(0), LocationService), prefix, CType(theSystem.TimeBandType(0), TimeBandType))
        add.txtConnectionFee.Text = "0.2"
        add.txtRate.Text = "0.5"
        add.txtUnit.Text = "30"
        add.btnOK.PerformClick()

        Dim edit As frmLocationServiceRate = SelectRow(Of frmLocationServiceRate)(list.dgLocationServiceRate, FindRow(list.dgLocationServiceRate, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        ' Here the unit is the field edited; the check reads it back as a whole number from the
        ' row's "Unit" column.
        Assert.Equal("30", edit.txtUnit.Text)
        edit.txtUnit.Text = "45"
        edit.btnOK.PerformClick()

        Assert.Equal(45, CInt(BoundRow(list.dgLocationServiceRate, "ObretroPrefix", prefix.Prefix)("Unit")))
        list.Close()
    End Sub

    <Fact>
    Public Sub CountryRateListsAddsAndEdits()
        Dim list As New frmSelectCountryRate
        list.ShowAddCountryRate()
        Assert.True(list.dgCountryRate.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmCountryRate
        ' A country rate is keyed on the first ISO country, the new prefix and the first time band
        ' type.
        add.ShowAdd(CType(theSystem.ISOCountries(0), ISOCountry), prefix, CType(theSystem.TimeBandType(0), TimeBandType))
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.9"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()

        Dim edit As frmCountryRate = SelectRow(Of frmCountryRate)(list.dgCountryRate, FindRow(list.dgCountryRate, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal("0.9", edit.txtRate.Text)
        edit.txtRate.Text = "0.95"
        edit.btnOK.PerformClick()

        Assert.Equal(0.95D, CDec(BoundRow(list.dgCountryRate, "ObretroPrefix", prefix.Prefix)("Rate")))
        list.Close()
    End Sub

    <Fact>
    Public Sub AreaRateListsAddsAndEdits()
        Dim list As New frmSelectAreaRate
        list.ShowAddAreaRate()
        Assert.True(list.dgAreaRate.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim area As Area = CType(theSystem.Areas(0), Area)
        Dim add As New frmAreaRate
        ' An area rate needs its area's own country as well as the area, so the country is taken
        ' from the area itself.
        add.ShowAdd(area.ISOCountry, area, prefix, CType(theSystem.TimeBandType(0), TimeBandType))
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.4"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()

        Dim edit As frmAreaRate = SelectRow(Of frmAreaRate)(list.dgAreaRate, FindRow(list.dgAreaRate, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal("0.4", edit.txtRate.Text)
        edit.txtRate.Text = "0.45"
        edit.btnOK.PerformClick()

        Assert.Equal(0.45D, CDec(BoundRow(list.dgAreaRate, "ObretroPrefix", prefix.Prefix)("Rate")))
        list.Close()
    End Sub

    <Fact>
    Public Sub TimeBandListsAddsAndEditsWithItsDays()
        Dim list As New frmSelectTimeBand
        list.ShowAddTimeBand()
        Assert.True(list.dgTimeBand.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmTimeBand
        add.ShowAdd(theSystem.CurrentLocation, CType(theSystem.TimeBandType(0), TimeBandType), prefix)
        ' The day combos are set by the plain day names, and the list keeps the days as those same
        ' names in its StartDayOFWeek and EndDayOfWeek columns.
        add.cboStartDay.SelectedItem = "Tuesday"
        add.cboEndDay.SelectedItem = "Friday"
        ' The masked boxes take the time as "HH:mm" text; 08:00 to 17:59 from Tuesday to Friday is
        ' the band being added.
        add.mtxtStartTime.Text = "08:00"
        add.mtxtEndTime.Text = "17:59"
        add.btnOK.PerformClick()

        Dim item As DataRowView = BoundRow(list.dgTimeBand, "ObretroPrefix", prefix.Prefix)
        Assert.Equal("Tuesday", item("StartDayOFWeek"))
        Assert.Equal("Friday", item("EndDayOfWeek"))

        ' Edited, the band is checked against the other bands of its prefix, not against itself.
        Dim edit As frmTimeBand = SelectRow(Of frmTimeBand)(list.dgTimeBand, FindRow(list.dgTimeBand, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal("Tuesday", CStr(edit.cboStartDay.SelectedItem))
        ' Only the end time moves, from 17:59 to 18:29; an empty status strip after OK means the
        ' edit passed the overlap check.
        edit.mtxtEndTime.Text = "18:29"
        edit.btnOK.PerformClick()
        Assert.Equal(String.Empty, edit.tssTimeBand.Text)

        item = BoundRow(list.dgTimeBand, "ObretroPrefix", prefix.Prefix)
        ' EndTime comes back as the text "18:29", and the end day is left as it was.
        Assert.Equal("18:29", item("EndTime"))
        Assert.Equal("Friday", item("EndDayOfWeek"))
        list.Close()
    End Sub

    <Fact>
    Public Sub BillingTypeMarkUpListsAddsAndEdits()
        Dim list As New frmSelectLocationBillingTypeMarkUp
        list.ShowAddBillingTypeMarkUp()
        Assert.True(list.dgLocationBillingTypeMarkUp.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmLocationBillingTypeMarkUp
        add.ShowAdd(prefix, CType(theSystem.BillingTypes(0), BillingType))
        ' The mark-up is typed as a fraction; the edit form shows it again as text, so it is
        ' compared as a decimal.
        add.txtRate.Text = "0.15"
        add.btnOK.PerformClick()

        Dim edit As frmLocationBillingTypeMarkUp = SelectRow(Of frmLocationBillingTypeMarkUp)(list.dgLocationBillingTypeMarkUp, FindRow(list.dgLocationBillingTypeMarkUp, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal(0.15D, CDec(edit.txtRate.Text))
        edit.txtRate.Text = "0.2"
        edit.btnOK.PerformClick()

        Assert.Equal(0.2D, CDec(BoundRow(list.dgLocationBillingTypeMarkUp, "ObretroPrefix", prefix.Prefix)("Rate")))
        ' For the 0.2 entered, the location's object is expected to read 1.2 while the list row
        ' keeps 0.2, so the object holds one plus the entered fraction.
        Assert.Equal(1.2D, theSystem.CurrentLocation.GetLocationBillingTypeMarkUp(prefix, CType(theSystem.BillingTypes(0), BillingType)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub GlobalDialDiscountListsAddsAndEdits()
        Dim list As New frmSelectLocationGlobalDialDiscount
        list.ShowAddGlobalDialDiscount()
        Assert.True(list.dgGlobalDialDiscount.Rows.Count > 0)

        ' Global dial discounts are keyed on a plain numeric string, not a prefix object, so a
        ' "7"-led number is drawn until the location has no discount for it.
        Dim prefix As String
        Do
            prefix = "7" & Digits()
        Loop Until theSystem.CurrentLocation.GetGlobalDialDiscount(prefix) Is Nothing
        Dim add As New frmLocationGlobalDialDiscount
        ' ShowAdd takes no key here; the prefix is typed into the form instead.
        add.ShowAdd()
        add.txtPrefix.Text = prefix
        add.txtRate.Text = "0.1"
        add.btnOK.PerformClick()

        Dim edit As frmLocationGlobalDialDiscount = SelectRow(Of frmLocationGlobalDialDiscount)(list.dgGlobalDialDiscount, FindRow(list.dgGlobalDialDiscount, "Prefix", prefix), list.btnSelect)
        Assert.Equal(0.1D, CDec(edit.txtRate.Text))
        edit.txtRate.Text = "0.25"
        edit.btnOK.PerformClick()

        Assert.Equal(0.25D, CDec(BoundRow(list.dgGlobalDialDiscount, "Prefix", prefix)("Rate")))
        ' For the 0.25 entered, the location's object is expected to read 0.75, one minus the
        ' entered fraction, while the list row keeps 0.25.
        Assert.Equal(0.75D, theSystem.CurrentLocation.GetGlobalDialDiscount(prefix).Rate)
        ' Filtering the full view on the new prefix and refreshing it must leave exactly that one
        ' row; the array is compared element by element with the filtered prefixes.
        Dim discounts As LocationGlobalDialDiscountView = theSystem.GetAllLocationGlobalDialDiscount
        discounts.Prefix = prefix
        discounts.RefreshFilter()
        Assert.Equal({prefix}, discounts.Cast(Of DataRowView).Select(Function(r) CStr(r("Prefix"))))
        list.Close()
    End Sub

    <Fact>
    Public Sub MinimumCallChargeListsAddsAndEdits()
        Dim list As New frmSelectLocationMinimumCallCharge
        list.ShowAddLocationMinimumCallCharge()
        Assert.True(list.dgLocationMinimumCallCharge.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmLocationMinimumCallCharge
        add.ShowAdd(prefix, CType(theSystem.BillingTypes(0), BillingType))
        ' A minimum call charge is keyed on prefix and billing type only, and is stored in the
        ' row's "Amount" column.
        add.txtMinCallCharge.Text = "0.3"
        add.btnOK.PerformClick()

        Dim edit As frmLocationMinimumCallCharge = SelectRow(Of frmLocationMinimumCallCharge)(list.dgLocationMinimumCallCharge, FindRow(list.dgLocationMinimumCallCharge, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal(0.3D, CDec(edit.txtMinCallCharge.Text))
        edit.txtMinCallCharge.Text = "0.35"
        edit.btnOK.PerformClick()

        Assert.Equal(0.35D, CDec(BoundRow(list.dgLocationMinimumCallCharge, "ObretroPrefix", prefix.Prefix)("Amount")))
        list.Close()
    End Sub

    <Fact>
    Public Sub MinimumCallDurationListsAddsAndEdits()
        Dim list As New frmSelectLocationMinimumCallDuration
        list.ShowAddLocationMinimumCallDuration()
        Assert.True(list.dgLocationMinimumCallDuration.Rows.Count > 0)

        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim add As New frmLocationMinimumCallDuration
        add.ShowAdd(prefix, CType(theSystem.BillingTypes(0), BillingType))
        add.txtMinCallDuration.Text = "10"
        add.btnOK.PerformClick()

        Dim edit As frmLocationMinimumCallDuration = SelectRow(Of frmLocationMinimumCallDuration)(list.dgLocationMinimumCallDuration, FindRow(list.dgLocationMinimumCallDuration, "ObretroPrefix", prefix.Prefix), list.btnSelect)
        Assert.Equal("10", edit.txtMinCallDuration.Text)
        ' A decimal duration is refused with its message and the form stays open, so the same form
        ' takes the whole number "12" next.
        edit.txtMinCallDuration.Text = "2.5"
        edit.btnOK.PerformClick()
        Assert.Equal("Min. Call Duration must be a whole number", edit.tssLocationMinimumCallDuration.Text)
        edit.txtMinCallDuration.Text = "12"
        edit.btnOK.PerformClick()

        Assert.Equal(12, CInt(BoundRow(list.dgLocationMinimumCallDuration, "ObretroPrefix", prefix.Prefix)("Duration")))
        list.Close()
    End Sub

    <Fact>
    Public Sub DigitTranslationListsAddsAndEdits()
        Dim list As New frmSelectDigitTranslation
        list.ShowAddDigitTranslation()
        Assert.True(list.dgObretroPrefix.Rows.Count > 0)

        ' Digit translations are keyed on the DigitFrom text, here "#7" followed by five digits.
        Dim digitFrom As String = "#7" & Digits(5)
        Dim add As New frmDigitTranslation
        add.ShowAdd()
        add.txtDigitFrom.Text = digitFrom
        add.txtDigitTo.Text = "0299990000"
        add.btnOK.PerformClick()

        Dim edit As frmDigitTranslation = SelectRow(Of frmDigitTranslation)(list.dgObretroPrefix, FindRow(list.dgObretroPrefix, "DigitFrom", digitFrom), list.btnSelect)
        Assert.Equal("0299990000", edit.txtDigitTo.Text)
        edit.txtDigitTo.Text = "0299991111"
        edit.btnOK.PerformClick()

        ' The list of digit translations sits in a grid named dgObretroPrefix and is searched by
        ' its DigitFrom column.
        Assert.Equal("0299991111", BoundRow(list.dgObretroPrefix, "DigitFrom", digitFrom)("DigitTo"))
        list.Close()
    End Sub

    ''' <summary>
    ''' The lists of the menu, as GetAll gives them to the list forms.
    ''' </summary>
    Private Shared Function Lists() As DataView()
        ' Eleven views, one per menu list, built afresh on every call so that after a location
        ' switch they reflect the new location; ShownRows keeps this order, which lets arrays from
        ' two calls be compared position by position.
        Return New DataView() {theSystem.GetAllNationalRate, theSystem.GetAllNationalServiceRate, theSystem.GetAllLocationServiceRate,
            theSystem.GetAllCountryRate, theSystem.GetAllAreaRate, theSystem.GetAllTimeBand, theSystem.GetAllLocationBillingTypeMarkUp,
            theSystem.GetAllLocationMinimumCallCharge, theSystem.GetAllLocationMinimumCallDuration,
            theSystem.GetAllLocationGlobalDialDiscount, theSystem.GetAllDigitTranslation}
    End Function

    ''' <summary>
    ''' For each list, whether it shows a row keyed on the new prefix (global dial discounts on the
    ''' dial prefix, digit translations on the digits). Every list also holds seed rows, all of the
    ''' current location.
    ''' </summary>
    Private Shared Function ShownRows(ByVal prefix As ObretroPrefix, ByVal dialPrefix As String) As Boolean()
        ' One entry per list, in the order Lists gives them.
        Dim shown As New List(Of Boolean)
        For Each list As DataView In Lists()
            Dim rows As List(Of DataRowView) = list.Cast(Of DataRowView).ToList
            ' The view's type name is the failure message, so an empty list names itself.
            Assert.True(rows.Count > 0, list.GetType.Name)
            ' Each view may hold only rows of the current location; a row of another location
            ' fails here.
            Assert.All(rows, Sub(r) Assert.Equal(theSystem.CurrentLocation.LocationCode, r("LocationCode")))
            ' Lists keyed on a prefix object compare its code; the others compare the dial prefix
            ' in "Prefix" if they have that column, or else in "DigitFrom". Object.Equals is used
            ' because the cells are Object and may hold DBNull, which compares false without
            ' throwing.
            If list.Table.Columns.Contains("ObretroPrefix") Then
                shown.Add(rows.Any(Function(r) Object.Equals(r("ObretroPrefix"), prefix.Prefix)))
            Else
                Dim column As String = If(list.Table.Columns.Contains("Prefix"), "Prefix", "DigitFrom")
                shown.Add(rows.Any(Function(r) Object.Equals(r(column), dialPrefix)))
            End If
        Next
        Return shown.ToArray
    End Function

    <Fact>
    Public Sub RowsAddedAtOneLocationAreSavedAndShowOnlyThere()
        Dim location As Location = theSystem.CurrentLocation
        Dim prefix As ObretroPrefix = NewObretroPrefix()
        ' The same digits with "*" swapped for "7" give a numeric dial prefix for the two lists
        ' keyed on dial digits.
        Dim dialPrefix As String = prefix.Prefix.Replace("*", "7")
        Dim peak As TimeBandType = CType(theSystem.TimeBandType(0), TimeBandType)
        Dim billingType As BillingType = CType(theSystem.BillingTypes(0), BillingType)
        Dim area As Area = CType(theSystem.Areas(0), Area)
        ' Each of the eleven stores gets one row through Location directly, bypassing the forms,
        ' so this test checks saving and per-location loading only.
        location.AddNationalRate(CType(location.City.Country.NationalCallTypes(0), NationalCallType), prefix, peak, "", 0, 0.2D, 60)
        location.AddNationalServiceRate(CType(theSystem.NationalServices(0), NationalService), prefix, peak, "", 0, 1, 1)
        location.AddLocationServiceRate(CType(location.LocationServices(0), LocationService), prefix, peak, "", 0, 0.5D, 30)
        location.AddCountryRate(area.ISOCountry, prefix, peak, "10", 0, 0.9D, 60)
        location.AddAreaRate(area, prefix, peak, "", 0, 0.4D, 60)
        ' Band times are dates on 1/1/1900 that carry only a time of day; day and month are both
        ' 1, so the text parses the same whichever order the culture reads them in.
        location.AddTimeBand(peak, prefix, CDate("1/1/1900 08:00"), DayOfWeekIndex.Monday, CDate("1/1/1900 17:59"), DayOfWeekIndex.Friday)
        location.AddLocationBillingTypeMarkUp(prefix, billingType, 0.1D)
        location.AddLocationMinimumCallCharge(prefix, billingType, 0.3D)
        location.AddLocationMinimumCallDuration(prefix, billingType, 10)
        location.AddGlobalDialDiscount(dialPrefix, 0.1D)
        location.AddDigitTranslation(dialPrefix, "0299990000")
        ' saveCBSdata must report success before the lists are compared.
        Assert.True(theSystem.saveCBSdata())

        ' At NSM every list shows its row; at MLV none does; back at NSM the array must match the
        ' first one exactly, so the rows were saved and reloaded for their own location only.
        Dim all() As Boolean = ShownRows(prefix, dialPrefix)
        Assert.All(all, Sub(shown) Assert.True(shown))
        SwitchLocation(theSystem, "MLV")
        Assert.All(ShownRows(prefix, dialPrefix), Sub(shown) Assert.False(shown))
        SwitchLocation(theSystem, "NSM")
        Assert.Equal(all, ShownRows(prefix, dialPrefix))
        ' The band's end time must survive the save and reload unchanged.
        Assert.Equal(CDate("1/1/1900 17:59"), theSystem.CurrentLocation.GetTimeBand(prefix).EndTime)
    End Sub

    <Fact>
    Public Sub FormsRefuseABadEntryWithTheirMessage()
        Dim location As Location = theSystem.CurrentLocation
        Dim prefix As ObretroPrefix = NewObretroPrefix()
        Dim peak As TimeBandType = CType(theSystem.TimeBandType(0), TimeBandType)
        ' An existing Tuesday 08:00 to 17:59 band for the prefix is what the form's entry is
        ' checked against.
        location.AddTimeBand(peak, prefix, CDate("1/1/1900 08:00"), DayOfWeekIndex.Tuesday, CDate("1/1/1900 17:59"), DayOfWeekIndex.Tuesday)

        Dim timeBand As New frmTimeBand
        timeBand.ShowAdd(location, peak, prefix)
        timeBand.cboStartDay.SelectedItem = "Tuesday"
        timeBand.cboEndDay.SelectedItem = "Tuesday"
        ' "25:00" is refused as a start time before any overlap check runs.
        timeBand.mtxtStartTime.Text = "25:00"
        timeBand.mtxtEndTime.Text = "13:00"
        timeBand.btnOK.PerformClick()
        Assert.Equal("Invalid Start Time.", timeBand.tssTimeBand.Text)
        ' 12:00 to 13:00 on Tuesday falls inside the existing band, so the overlap message shows,
        ' and the prefix still has exactly one band.
        timeBand.mtxtStartTime.Text = "12:00"
        timeBand.btnOK.PerformClick()
        Assert.Equal("Time Range has been overlapped with other Time Band.", timeBand.tssTimeBand.Text)
        Assert.Equal(1, location.GetTimeBand.Cast(Of TimeBand).Count(Function(t) t.Prefix = prefix.Prefix))
        timeBand.Close()

        Dim callType As NationalCallType = CType(location.City.Country.NationalCallTypes(0), NationalCallType)
        ' A rate with the same key is added first, so the form's add is a duplicate; the stored
        ' rate must stay 0.2 rather than take the form's 0.3.
        location.AddNationalRate(callType, prefix, peak, "", 0, 0.2D, 60)
        Dim nationalRate As New frmNationalRate
        nationalRate.ShowAdd(callType, prefix, peak)
        nationalRate.txtConnectionFee.Text = "0"
        nationalRate.txtRate.Text = "0.3"
        nationalRate.txtUnit.Text = "60"
        nationalRate.btnOK.PerformClick()
        Assert.Equal("This National Rate is already existing in the system", nationalRate.tssNationalRate.Text)
        Assert.Equal(0.2D, location.GetNationalRate(callType.NationalCallTypeID, peak.TimeBandTypeID, prefix.Prefix).Rate)
        nationalRate.Close()

        Dim minimumCallCharge As New frmLocationMinimumCallCharge
        minimumCallCharge.ShowAdd(prefix, CType(theSystem.BillingTypes(0), BillingType))
        ' OK with the charge left empty gives the blank message.
        minimumCallCharge.btnOK.PerformClick()
        Assert.Equal("Min. Call Charge cannot be blank", minimumCallCharge.tssLocationMinimumCallCharge.Text)
        minimumCallCharge.Close()

        Dim globalDialDiscount As New frmLocationGlobalDialDiscount
        globalDialDiscount.ShowAdd()
        ' "14x" is refused as non-numeric and no discount is stored under it.
        globalDialDiscount.txtPrefix.Text = "14x"
        globalDialDiscount.txtRate.Text = "0.1"
        globalDialDiscount.btnOK.PerformClick()
        Assert.Equal("Prefix must be numeric", globalDialDiscount.tssGlobalDialDiscount.Text)
        Assert.Null(location.GetGlobalDialDiscount("14x"))
        globalDialDiscount.Close()

        Dim digitTranslation As New frmDigitTranslation
        digitTranslation.ShowAdd()
        digitTranslation.txtDigitTo.Text = "0299990000"
        digitTranslation.btnOK.PerformClick()
        Assert.Equal("Digit From cannot be blank", digitTranslation.tssDigitTranslation.Text)
        digitTranslation.Close()

        Dim parseSetting As New frmLocationParseSetting
        parseSetting.ShowLocationParseSetting()
        ' A single space is treated as blank, and the stored CCM code stays "NSM".
        parseSetting.txtCCMLocationCode.Text = " "
        parseSetting.btnOK.PerformClick()
        Assert.Equal("CCM Location Code cannot be blank", parseSetting.tssSelectLocationParseSetting.Text)
        Assert.Equal("NSM", location.GetLocationParseSetting.CCMLocationCode)
        ' An Extension Length over 255 is refused with an error box (closed here once it shows),
        ' and the form stays open with the entries.
        Dim closeError As New Timer With {.Interval = 50}
        ' The error box runs its own message loop while PerformClick waits, so this timer still
        ' ticks and closes any open form whose type name contains "MessageBox", letting
        ' PerformClick return.
        AddHandler closeError.Tick, Sub(sender, e)
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name.Contains("MessageBox")).ToList()
                                            f.Close()
                                        Next
                                    End Sub
        closeError.Start()
        parseSetting.txtCCMLocationCode.Text = "NSX"
        parseSetting.txtExtensionLength.Text = "256"
        parseSetting.btnOK.PerformClick()
        ' Disposing the timer stops it, so it cannot close forms in later tests.
        closeError.Dispose()
        ' After the refusal the form is still open with the typed code, and nothing reached the
        ' stored setting.
        Assert.False(parseSetting.IsDisposed)
        Assert.Equal("NSX", parseSetting.txtCCMLocationCode.Text)
        Assert.Equal("NSM", location.GetLocationParseSetting.CCMLocationCode)
        parseSetting.Close()
    End Sub

    <Fact>
    Public Sub LocationParseSettingShowsTheLocationsSettingAndEditsIt()
        Dim edit As New frmLocationParseSetting
        edit.ShowLocationParseSetting()
        ' The form shows the current location's code in a label and its CCM code in a box, both
        ' "NSM".
        Assert.Equal("NSM", edit.lblLocationCode.Text)
        Assert.Equal("NSM", edit.txtCCMLocationCode.Text)
        ' The seed values are kept so that the end of the test can put them back.
        Dim voiceMail As String = edit.txtVoiceMailDN.Text
        Dim blankND As Object = edit.cboFilterBlankND.SelectedItem
        Dim pilotPoint As String = edit.txtPilotPoint.Text
        edit.txtVoiceMailDN.Text = "2998"
        ' The combo holds the strings "True" and "False", not Boolean values.
        edit.cboFilterBlankND.SelectedItem = "False"
        edit.btnOK.PerformClick()
        Assert.True(theSystem.saveCBSdata())

        ' Edited again after the save, and saved again.
        Dim again As New frmLocationParseSetting
        ' A second form opened after the save must show the saved value, and its own edit is saved
        ' again.
        again.ShowLocationParseSetting()
        Assert.Equal("2998", again.txtVoiceMailDN.Text)
        again.txtPilotPoint.Text = "2100:3"
        again.btnOK.PerformClick()
        Assert.True(theSystem.saveCBSdata())

        ' Switching away and back reloads the location, so the three values are read from what was
        ' saved rather than from memory.
        SwitchLocation(theSystem, "MLV")
        SwitchLocation(theSystem, "NSM")
        Dim shown As New frmLocationParseSetting
        shown.ShowLocationParseSetting()
        Assert.Equal("2998", shown.txtVoiceMailDN.Text)
        Assert.Equal("False", CStr(shown.cboFilterBlankND.SelectedItem))
        Assert.Equal("2100:3", shown.txtPilotPoint.Text)

        ' The seed setting is put back for the call parsing tests.
        shown.txtVoiceMailDN.Text = voiceMail
        shown.cboFilterBlankND.SelectedItem = blankND
        shown.txtPilotPoint.Text = pilotPoint
        shown.btnOK.PerformClick()
        Assert.True(theSystem.saveCBSdata())
    End Sub

End Class
