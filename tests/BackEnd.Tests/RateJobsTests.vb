Imports System.Windows.Forms
Imports BrameVo
Imports IxreRa

''' <summary>
''' The Extension and Clients menu jobs: each list opens with the seed rows, Select opens
''' the rate form to edit, Add opens it to add, and OK writes the rate, as frmMain's menu items do.
''' Each test works at Melbourne (MLV), whose rates no call charge test prices calls with, and goes
''' back to North Sydney (NSM) 201001 at its end.
''' </summary>
<Collection("Service")>
Public Class RateJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts from a freshly initialised system moved to MLV, so the rates it edits are
    ''' MLV rates.
    ''' </summary>
    Public Sub New()
        Globals.InitialiseSystem("admin")
        ChangeLocation(Nothing, "MLV")
    End Sub

    ''' <summary>
    ''' xUnit disposes the test class instance after each test, so the move back to NSM happens even
    ''' when a test fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ChangeLocation(Nothing, "NSM")
    End Sub

#Region "Helpers"

    ''' <summary>The first combination of the lists' items (first list outermost) that Free accepts.</summary>
    Private Shared Function FreeKey(ByVal Free As Func(Of Object(), Boolean), ByVal ParamArray Lists() As IList) As Object()
        ' One key slot per list; FillKey fills the slots, and when no combination is free the test
        ' fails with a clear message instead of going on with a Nothing key.
        Dim key(Lists.Length - 1) As Object
        If FillKey(key, 0, Lists, Free) Then Return key
        Throw New Xunit.Sdk.XunitException("No free key left")
    End Function

    ''' <summary>
    ''' Depth-first search over the lists: depth i tries each item of Lists(i) in turn and recurses,
    ''' and at full depth Free judges the key. With lists {A, B} and {P, Q} it tries (A,P), (A,Q),
    ''' (B,P), (B,Q) and stops at the first accepted one. The array is filled in place, so on True
    ''' the caller's key holds the winning combination; an empty list at any depth gives False.
    ''' </summary>
    Private Shared Function FillKey(ByVal key() As Object, ByVal i As Integer, ByVal Lists() As IList, ByVal Free As Func(Of Object(), Boolean)) As Boolean
        If i = Lists.Length Then Return Free(key)
        For Each item As Object In Lists(i)
            key(i) = item
            If FillKey(key, i + 1, Lists, Free) Then Return True
        Next
        Return False
    End Function

    ''' <summary>The seed client of the current location that has extensions (at MLV: Coastal Traders).</summary>
    Private Shared Function SeedClient() As Client
        ' Sites are walked in order, then their clients, and the first client with any distinct
        ' extension is returned.
        For Each s As Site In Globals.theSystem.CurrentLocation.Sites
            For Each c As Client In s.Clients
                If c.DistinctExtensions.Count > 0 Then Return c
            Next
        Next
        Throw New Xunit.Sdk.XunitException("No client with extensions at " & Globals.theSystem.CurrentLocation.LocationCode)
    End Function

    ''' <summary>Picks the site, client and (if given) extension in a rate form's add panel.</summary>
    Private Shared Sub PickOwner(ByVal cboSite As ComboBox, ByVal cboClient As ComboBox, ByVal cboExtension As ComboBox, ByVal Client As Client, ByVal Extension As ExtensionAllocation)
        ' Items are picked by their display text, in the order site, client, extension; a Nothing
        ' extension combo skips the last step, and Extension is then never read, so client-level
        ' forms pass Nothing for it.
        Pick(cboSite, Client.Site.SiteName)
        Pick(cboClient, Client.CompanyName)
        If cboExtension IsNot Nothing Then Pick(cboExtension, Extension.Extension)
    End Sub

    ''' <summary>Selects the grid's first row and presses Select.</summary>
    Private Shared Sub SelectFirst(ByVal grid As DataGridView, ByVal btnSelect As Button)
        ' Row 0, cell 0 becomes the current cell, so Select opens the list's first row.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        btnSelect.PerformClick()
    End Sub

    ''' <summary>
    ''' Both helpers return the system's lists as IList so they can be passed straight into
    ''' FreeKey's ParamArray.
    ''' </summary>
    Private Shared Function ObretroPrefixes() As IList
        Return Globals.theSystem.ObretroPrefix
    End Function

    Private Shared Function TimeBandTypes() As IList
        Return Globals.theSystem.TimeBandType
    End Function

#End Region

#Region "Extension menu"

    <Fact>
    Public Sub ExtensionBillingTypeMarkUpIsListedEditedAddedAndSaved()
        Dim list As New frmSelectExtensionBillingTypeMarkUp
        list.ShowAddExtensionBillingTypeMarkUp()
        ' The binding source count is the baseline; an add must raise it by exactly one.
        Dim count As Integer = list.bsSelectExtensionBillingTypeMarkUp.Count
        Assert.True(count >= 1)

        ' The first row is edited, and the list's first row must show 0.35 right after OK, without
        ' reopening the list.
        SelectFirst(list.dgExtensionBillingTypeMarkUp, list.btnSelect)
        Dim edit As frmExtensionBillingTypeMarkUp = Opened(Of frmExtensionBillingTypeMarkUp)()
        edit.txtRate.Text = "0.35"
        edit.btnOK.PerformClick()
        Assert.Equal(0.35D, CDec(list.bsSelectExtensionBillingTypeMarkUp(0)("Rate")))

        Dim c As Client = SeedClient()
        ' The key is (extension, prefix, billing type) with no mark-up yet for this client. The
        ' key items are Object, so calls and member reads on them are late bound.
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionBillingTypeMarkUp(k(0), k(1), k(2)) Is Nothing, c.DistinctExtensions, ObretroPrefixes, Globals.theSystem.BillingTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionBillingTypeMarkUp = Opened(Of frmExtensionBillingTypeMarkUp)()
        ' key(0) is the ExtensionAllocation found by FreeKey, so its extension number is what gets
        ' picked.
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboBillingType, key(2).Name)
        add.txtRate.Text = "0.15"
        add.btnOK.PerformClick()
        ' The open list must gain the added row.
        Assert.Equal(count + 1, list.bsSelectExtensionBillingTypeMarkUp.Count)
        list.Close()

        SaveAndRevisit(Nothing, "NSM")
        Dim again As New frmSelectExtensionBillingTypeMarkUp
        ' A new list shown after SaveAndRevisit must still hold the added row with all three key
        ' parts and its 0.15 rate.
        again.ShowExtensionBillingTypeMarkUp()
        Assert.Contains(again.bsSelectExtensionBillingTypeMarkUp.Cast(Of DataRowView), Function(r) r("Extension") = key(0).Extension AndAlso r("ObretroPrefix") = key(1).Prefix AndAlso r("BillingTypeID") = key(2).BillingTypeID AndAlso r("Rate") = 0.15D)
        again.Close()
    End Sub

    <Fact>
    Public Sub ExtensionNationalRateIsListedEditedAndAdded()
        Dim list As New frmSelectExtensionNationalRate
        list.ShowAddExtensionNationalRate()
        Dim count As Integer = list.bsExtensionNationalRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgExtensionNationalRate, list.btnSelect)
        Dim edit As frmExtensionNationalRate = Opened(Of frmExtensionNationalRate)()
        edit.txtRate.Text = "0.21"
        edit.btnOK.PerformClick()
        Assert.Equal(0.21D, CDec(list.bsExtensionNationalRate(0)("Rate")))

        Dim c As Client = SeedClient()
        ' The lists are ordered extension, call type, prefix, time band, but the lookup takes time
        ' band before prefix, so k(3) goes before k(2). The same swap shows in the read back
        ' below.
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionNationalRate(k(0), k(1), k(3), k(2)) Is Nothing, c.DistinctExtensions, Globals.theSystem.CurrentLocation.City.Country.NationalCallTypes, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionNationalRate = Opened(Of frmExtensionNationalRate)()
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        Pick(add.cboNationalCallType, key(1).Name)
        Pick(add.cboObretroPrefix, key(2).Name)
        Pick(add.cboTimeBandType, key(3).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.12"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsExtensionNationalRate.Count)
        Assert.Equal(0.12D, c.GetExtensionNationalRate(key(0), key(1), key(3), key(2)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ExtensionNationalServiceRateIsListedEditedAndAdded()
        Dim list As New frmSelectExtensionNationalServiceRate
        list.ShowAddExtensionNationalServiceRate()
        Dim count As Integer = list.bsExtensionNationalServiceRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgExtensionNationalServiceRate, list.btnSelect)
        Dim edit As frmExtensionNationalServiceRate = Opened(Of frmExtensionNationalServiceRate)()
        edit.txtRate.Text = "0.22"
        edit.btnOK.PerformClick()
        Assert.Equal(0.22D, CDec(list.bsExtensionNationalServiceRate(0)("Rate")))

        Dim c As Client = SeedClient()
        ' Same key layout as the national rate, with national services in the second slot.
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionNationalServiceRate(k(0), k(1), k(3), k(2)) Is Nothing, c.DistinctExtensions, Globals.theSystem.NationalServices, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionNationalServiceRate = Opened(Of frmExtensionNationalServiceRate)()
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        Pick(add.cboNationalService, key(1).Name)
        Pick(add.cboObretroPrefix, key(2).Name)
        Pick(add.cboTimeBandType, key(3).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.13"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsExtensionNationalServiceRate.Count)
        Assert.Equal(0.13D, c.GetExtensionNationalServiceRate(key(0), key(1), key(3), key(2)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ExtensionLocationServiceRateIsListedEditedAndAdded()
        Dim list As New frmSelectExtensionLocationServiceRate
        list.ShowAddExtensionLocationServiceRate()
        Dim count As Integer = list.bsExtensionLocationServiceRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgExtensionLocationServiceRate, list.btnSelect)
        Dim edit As frmExtensionLocationServiceRate = Opened(Of frmExtensionLocationServiceRate)()
        edit.txtRate.Text = "0.23"
        edit.btnOK.PerformClick()
        Assert.Equal(0.23D, CDec(list.bsExtensionLocationServiceRate(0)("Rate")))

        Dim c As Client = SeedClient()
        ' The location services of the current location fill the second slot.
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionLocationServiceRate(k(0), k(1), k(3), k(2)) Is Nothing, c.DistinctExtensions, Globals.theSystem.CurrentLocation.LocationServices, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionLocationServiceRate = Opened(Of frmExtensionLocationServiceRate)()
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        Pick(add.cboLocationService, key(1).Name)
        Pick(add.cboObretroPrefix, key(2).Name)
        Pick(add.cboTimeBandType, key(3).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.14"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsExtensionLocationServiceRate.Count)
        Assert.Equal(0.14D, c.GetExtensionLocationServiceRate(key(0), key(1), key(3), key(2)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ExtensionCountryRateIsListedEditedAndAdded()
        Dim list As New frmSelectExtensionCountryRate
        list.ShowAddExtensionCountryRate()
        Dim count As Integer = list.bsExtensionCountryRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgExtensionCountryRate, list.btnSelect)
        Dim edit As frmExtensionCountryRate = Opened(Of frmExtensionCountryRate)()
        edit.txtRate.Text = "0.24"
        edit.btnOK.PerformClick()
        Assert.Equal(0.24D, CDec(list.bsExtensionCountryRate(0)("Rate")))

        Dim c As Client = SeedClient()
        ' Countries are picked by CountryName rather than by Name.
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionCountryRate(k(0), k(1), k(3), k(2)) Is Nothing, c.DistinctExtensions, Globals.theSystem.ISOCountries, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionCountryRate = Opened(Of frmExtensionCountryRate)()
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        Pick(add.cboISOCountry, key(1).CountryName)
        Pick(add.cboObretroPrefix, key(2).Name)
        Pick(add.cboTimeBandType, key(3).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.15"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsExtensionCountryRate.Count)
        Assert.Equal(0.15D, c.GetExtensionCountryRate(key(0), key(1), key(3), key(2)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ExtensionAreaRateIsListedEditedAndAdded()
        Dim list As New frmSelectExtensionAreaRate
        list.ShowAddExtensionAreaRate()
        Dim count As Integer = list.bsExtensionAreaRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgExtensionAreaRate, list.btnSelect)
        Dim edit As frmExtensionAreaRate = Opened(Of frmExtensionAreaRate)()
        edit.txtRate.Text = "0.25"
        edit.btnOK.PerformClick()
        Assert.Equal(0.25D, CDec(list.bsExtensionAreaRate(0)("Rate")))

        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetExtensionAreaRate(k(0), k(1), k(3), k(2)) Is Nothing, c.DistinctExtensions, Globals.theSystem.Areas, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmExtensionAreaRate = Opened(Of frmExtensionAreaRate)()
        PickOwner(add.cboSite, add.cboClient, add.cboExtension, c, key(0))
        ' The area's country is picked before the area itself.
        Pick(add.cboISOCountry, key(1).ISOCountry.CountryName)
        Pick(add.cboArea, key(1).Name)
        Pick(add.cboObretroPrefix, key(2).Name)
        Pick(add.cboTimeBandType, key(3).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.16"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsExtensionAreaRate.Count)
        Assert.Equal(0.16D, c.GetExtensionAreaRate(key(0), key(1), key(3), key(2)).Rate)
        ' The added rate shows its country, and a country picked in the list keeps only its rates.
        Assert.Contains(list.bsExtensionAreaRate.Cast(Of DataRowView), Function(r) CDec(r("Rate")) = 0.16D AndAlso r("ISOCountryName").ToString = key(1).ISOCountry.CountryName)
        Pick(list.cboISOCountry, "United States")
        Assert.All(list.bsExtensionAreaRate.Cast(Of DataRowView), Sub(r) Assert.Equal("US", r("ISOCountryCode").ToString))
        list.Close()
    End Sub

#End Region

#Region "Clients menu"

    <Fact>
    Public Sub ClientBillingTypeMarkUpIsListedEditedAndAddedAsPercentages()
        Dim list As New frmSelectClientBillingTypeMarkUp
        list.ShowAddClientBillingTypeMarkUp()
        Dim count As Integer = list.bsSelectClientBillingTypeMarkUp.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgClientBillingTypeMarkUp, list.btnSelect)
        Dim edit As frmClientBillingTypeMarkUp = Opened(Of frmClientBillingTypeMarkUp)()
        edit.txtRate.Text = "0.3"
        edit.btnOK.PerformClick()
        Assert.Equal(0.3D, CDec(list.bsSelectClientBillingTypeMarkUp(0)("Rate")))

        Dim c As Client = SeedClient()
        ' A client mark-up is keyed on prefix and billing type only, so no extension is picked.
        Dim key() As Object = FreeKey(Function(k) c.GetClientBillingTypeMarkUp(k(0), k(1)) Is Nothing, ObretroPrefixes, Globals.theSystem.BillingTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientBillingTypeMarkUp = Opened(Of frmClientBillingTypeMarkUp)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        Pick(add.cboObretroPrefix, key(0).Name)
        Pick(add.cboBillingType, key(1).Name)
        add.txtRate.Text = "0.2"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsSelectClientBillingTypeMarkUp.Count)
        ' For the 0.2 entered, the client's object is expected to read 1.2, one plus the entered
        ' fraction.
        Assert.Equal(1.2D, c.GetClientBillingTypeMarkUp(key(0), key(1)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ClientGroupDiscountIsListedEditedAddedAndSaved()
        Dim list As New frmSelectClientGroupDiscount
        list.ShowAddClientGroupDiscount()
        Dim count As Integer = list.bsSelectClientGroupDiscount.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgClientGroupDiscount, list.btnSelect)
        Dim edit As frmClientGroupDiscount = Opened(Of frmClientGroupDiscount)()
        edit.txtRate.Text = "0.05"
        edit.btnOK.PerformClick()
        Assert.Equal(0.05D, CDec(list.bsSelectClientGroupDiscount(0)("Rate")))

        Dim c As Client = SeedClient()
        ' Counting up from 1000 finds the first amount with no group discount for this client, so
        ' the add cannot be a duplicate.
        Dim amount As Decimal = 1000
        While c.GetClientGroupDiscount(amount) IsNot Nothing
            amount += 1
        End While
        list.btnAdd.PerformClick()
        Dim add As frmClientGroupDiscount = Opened(Of frmClientGroupDiscount)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        add.txtAmount.Text = amount.ToString
        add.txtRate.Text = "0.1"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsSelectClientGroupDiscount.Count)
        list.Close()

        SaveAndRevisit(Nothing, "NSM")
        Dim again As New frmSelectClientGroupDiscount
        again.ShowClientGroupDiscount()
        ' The row must come back after the save with its client, amount and 0.1 rate.
        Assert.Contains(again.bsSelectClientGroupDiscount.Cast(Of DataRowView), Function(r) r("ClientID") = c.ClientID AndAlso r("Amount") = amount AndAlso r("Rate") = 0.1D)
        again.Close()
    End Sub

    <Fact>
    Public Sub ClientNationalRateIsListedEditedAndAdded()
        Dim list As New frmSelectClientNationalRate
        list.ShowAddClientNationalRate()
        Dim count As Integer = list.bsClientNationalRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgClientNationalRate, list.btnSelect)
        Dim edit As frmClientNationalRate = Opened(Of frmClientNationalRate)()
        edit.txtRate.Text = "0.31"
        edit.btnOK.PerformClick()
        Assert.Equal(0.31D, CDec(list.bsClientNationalRate(0)("Rate")))

        Dim c As Client = SeedClient()
        ' Client rate lookups take call type, time band, then prefix, so k(2) goes before k(1),
        ' while the lists are ordered call type, prefix, time band.
        Dim key() As Object = FreeKey(Function(k) c.GetClientNationalRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.CurrentLocation.City.Country.NationalCallTypes, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientNationalRate = Opened(Of frmClientNationalRate)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        Pick(add.cboNationalCallType, key(0).Name)
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboTimeBandType, key(2).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.32"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsClientNationalRate.Count)
        Assert.Equal(0.32D, c.GetClientNationalRate(key(0), key(2), key(1)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ClientNationalServiceRateIsListedEditedAndAdded()
        Dim list As New frmSelectClientNationalServiceRate
        list.ShowAddClientNationalServiceRate()
        Dim count As Integer = list.bsClientNationalServiceRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgClientNationalServiceRate, list.btnSelect)
        Dim edit As frmClientNationalServiceRate = Opened(Of frmClientNationalServiceRate)()
        edit.txtRate.Text = "0.33"
        edit.btnOK.PerformClick()
        Assert.Equal(0.33D, CDec(list.bsClientNationalServiceRate(0)("Rate")))

        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetClientNationalServiceRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.NationalServices, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientNationalServiceRate = Opened(Of frmClientNationalServiceRate)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        Pick(add.cboNationalService, key(0).Name)
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboTimeBandType, key(2).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.34"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsClientNationalServiceRate.Count)
        Assert.Equal(0.34D, c.GetClientNationalServiceRate(key(0), key(2), key(1)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ClientLocationServiceRateIsListedEditedAndAdded()
        Dim list As New frmSelectClientLocationServiceRate
        list.ShowAddClientLocationServiceRate()
        Dim count As Integer = list.bsClientLocationServiceRate.Count
        ' The status strip must show the row count after exactly this text.
        Assert.Equal("No of Area Rates: " & count, list.tssSelectClientLocationServiceRate.Text)
        Assert.True(count >= 1)

        SelectFirst(list.dgClientLocationServiceRate, list.btnSelect)
        Dim edit As frmClientLocationServiceRate = Opened(Of frmClientLocationServiceRate)()
        edit.txtRate.Text = "0.35"
        edit.btnOK.PerformClick()
        Assert.Equal(0.35D, CDec(list.bsClientLocationServiceRate(0)("Rate")))

        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetClientLocationServiceRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.CurrentLocation.LocationServices, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientLocationServiceRate = Opened(Of frmClientLocationServiceRate)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        Pick(add.cboLocationService, key(0).Name)
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboTimeBandType, key(2).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.36"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsClientLocationServiceRate.Count)
        Assert.Equal(0.36D, c.GetClientLocationServiceRate(key(0), key(2), key(1)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ClientCountryRateIsListedEditedAndAdded()
        Dim list As New frmSelectClientCountryRate
        list.ShowAddClientCountryRate()
        Dim count As Integer = list.bsClientCountryRate.Count
        Assert.True(count >= 1)

        SelectFirst(list.dgClientCountryRate, list.btnSelect)
        Dim edit As frmClientCountryRate = Opened(Of frmClientCountryRate)()
        edit.txtRate.Text = "0.37"
        edit.btnOK.PerformClick()
        Assert.Equal(0.37D, CDec(list.bsClientCountryRate(0)("Rate")))

        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetClientCountryRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.ISOCountries, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientCountryRate = Opened(Of frmClientCountryRate)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        Pick(add.cboISOCountry, key(0).CountryName)
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboTimeBandType, key(2).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.38"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsClientCountryRate.Count)
        Assert.Equal(0.38D, c.GetClientCountryRate(key(0), key(2), key(1)).Rate)
        list.Close()
    End Sub

    <Fact>
    Public Sub ClientAreaRateIsListedEditedAndAdded()
        Dim list As New frmSelectClientAreaRate
        list.ShowAddClientAreaRate()
        Dim count As Integer = list.bsClientAreaRate.Count
        Assert.True(count >= 1)
        ' A country picked in the list keeps only its rates (the seed rate is a United Kingdom one).
        Pick(list.cboISOCountry, "United States")
        Assert.All(list.bsClientAreaRate.Cast(Of DataRowView), Sub(r) Assert.Equal("US", CStr(r("ISOCountryCode"))))
        Assert.True(list.bsClientAreaRate.Count < count)
        Pick(list.cboISOCountry, "-- Select All --")

        SelectFirst(list.dgClientAreaRate, list.btnSelect)
        Dim edit As frmClientAreaRate = Opened(Of frmClientAreaRate)()
        edit.txtRate.Text = "0.39"
        edit.btnOK.PerformClick()
        Assert.Equal(0.39D, CDec(list.bsClientAreaRate(0)("Rate")))

        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetClientAreaRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.Areas, ObretroPrefixes, TimeBandTypes)
        list.btnAdd.PerformClick()
        Dim add As frmClientAreaRate = Opened(Of frmClientAreaRate)()
        PickOwner(add.cboSite, add.cboClient, Nothing, c, Nothing)
        ' A country with no areas empties the area list, and OK asks for an area.
        Pick(add.cboISOCountry, "United Kingdom")
        Pick(add.cboArea, "London")
        Pick(add.cboISOCountry, "Worldwide")
        add.btnOK.PerformClick()
        Assert.Equal("Please select Area", add.tssAreaRate.Text)
        ' The key's own country and area are then picked, and the add goes through.
        Pick(add.cboISOCountry, key(0).ISOCountry.CountryName)
        Pick(add.cboArea, key(0).Name)
        Pick(add.cboObretroPrefix, key(1).Name)
        Pick(add.cboTimeBandType, key(2).Name)
        add.txtConnectionFee.Text = "0.1"
        add.txtRate.Text = "0.4"
        add.txtUnit.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsClientAreaRate.Count)
        Assert.Equal(0.4D, c.GetClientAreaRate(key(0), key(2), key(1)).Rate)
        list.Close()
    End Sub

#End Region

#Region "Custom rates"

    ''' <summary>
    ''' "Add Custom" on a rate form of each level: frmSelectCustomRate lists the rate's tiers, its Add
    ''' opens frmCustomRate to add a tier and its Select opens frmCustomRate to edit one.
    ''' </summary>
    <Theory>
    <InlineData(enumChargeLevel.Location, enumRateType.NationalRate, "NationalRate")>
    <InlineData(enumChargeLevel.Location, enumRateType.NationalServiceRate, "NationalServiceRate")>
    <InlineData(enumChargeLevel.Location, enumRateType.LocationServiceRate, "LocationServiceRate")>
    <InlineData(enumChargeLevel.Location, enumRateType.CountryRate, "CountryRate")>
    <InlineData(enumChargeLevel.Location, enumRateType.AreaRate, "AreaRate")>
    <InlineData(enumChargeLevel.Client, enumRateType.NationalRate, "ClientNationalRate")>
    <InlineData(enumChargeLevel.Client, enumRateType.NationalServiceRate, "ClientNationalServiceRate")>
    <InlineData(enumChargeLevel.Client, enumRateType.LocationServiceRate, "ClientLocationServiceRate")>
    <InlineData(enumChargeLevel.Client, enumRateType.CountryRate, "ClientCountryRate")>
    <InlineData(enumChargeLevel.Client, enumRateType.AreaRate, "ClientAreaRate")>
    <InlineData(enumChargeLevel.Extension, enumRateType.NationalRate, "ExtensionNationalRate")>
    <InlineData(enumChargeLevel.Extension, enumRateType.NationalServiceRate, "ExtensionNationalServiceRate")>
    <InlineData(enumChargeLevel.Extension, enumRateType.LocationServiceRate, "ExtensionLocationServiceRate")>
    <InlineData(enumChargeLevel.Extension, enumRateType.CountryRate, "ExtensionCountryRate")>
    <InlineData(enumChargeLevel.Extension, enumRateType.AreaRate, "ExtensionAreaRate")>
    Public Sub CustomRateTierIsAddedAndEditedFromEachRate(ByVal Level As enumChargeLevel, ByVal RateType As enumRateType, ByVal Name As String)
        ' The rate the rate form's list would open: the first row of its view.
        Dim rates As DataView = CallByName(Globals.theSystem, "GetAll" & Name, CallType.Method)
        ' CallByName gives the rate object behind the view's first row, the one the rate form
        ' would open for edit.
        Dim rate As Object = CallByName(rates, "Get" & Name, CallType.Method, rates(0))

        Dim list As New frmSelectCustomRate
        ' The list is shown for this level, rate type and rate, and holds only that rate's tiers.
        list.ShowAddCustomRate(Level, RateType, rate)
        Dim count As Integer = list.bsCustomRate.Count
        ' The next free sequence is one above the highest tier, or 1 when the rate has none; tiers
        ' 1 and 3 give 4.
        Dim sequence As Integer = 1
        For Each tier As DataRowView In list.bsCustomRate
            sequence = Math.Max(sequence, CInt(tier("Sequence")) + 1)
        Next

        list.btnAdd.PerformClick()
        Dim add As frmCustomRate = Opened(Of frmCustomRate)()
        add.txtSequence.Text = sequence.ToString
        add.txtRate.Text = "0.5"
        add.txtUnit.Text = "30"
        add.txtInterval.Text = "60"
        add.btnOK.PerformClick()
        Assert.Equal(count + 1, list.bsCustomRate.Count)

        ' Find gives the new tier's index, used both to select it and to read it back after the
        ' edit.
        Dim row As Integer = list.bsCustomRate.Find("Sequence", sequence)
        list.dgCustomRate.CurrentCell = list.dgCustomRate.Rows(row).Cells(0)
        list.btnSelect.PerformClick()
        Dim edit As frmCustomRate = Opened(Of frmCustomRate)()
        ' On edit the sequence shows in a label, not a box, so it cannot be changed.
        Assert.Equal(sequence.ToString, edit.lblSequence.Text)
        edit.txtRate.Text = "0.45"
        edit.btnOK.PerformClick()
        Assert.Equal(0.45D, CDec(list.bsCustomRate(row)("Rate")))
        list.Close()
    End Sub

    <Fact>
    Public Sub ExtensionNationalServiceRateListsOnlyItsOwnExtensionsTiers()
        ' MLV's seed rate of extension 3001 (national service 1, band 1, no prefix) has one tier.
        Dim c As Client = SeedClient()
        ' The lookup takes extension, national service, time band, then prefix.
        Dim seed As ExtensionNationalServiceRate = c.GetExtensionNationalServiceRate("3001", 1, 1, "")
        Assert.Equal(1, seed.GetAllExtensionNationalServiceCustomRate().Count)
        c.AddExtensionAllocation("3002", New Date(2009, 7, 1), New Date(2009, 7, 1), True)
        Dim other As ExtensionAllocation = c.DistinctExtensions.Cast(Of ExtensionAllocation).First(Function(x) x.Extension = "3002")
        ' A second extension gets a rate with the same service, prefix and band as the seed rate.
        c.AddExtensionNationalServiceRate(other, seed.NationalService, seed.ObretroPrefix, seed.TimeBandType, String.Empty, 0D, 0.8D, 60)
        ' The new rate has no tiers, so tiers belong to their own extension's rate, not to the
        ' shared key.
        Assert.Equal(0, c.GetExtensionNationalServiceRate("3002", 1, 1, "").GetAllExtensionNationalServiceCustomRate().Count)
    End Sub

    ''' <summary>
    ''' Two multi-call plans of one client show in a list opened before they were added and in one
    ''' opened after; once the extension of one is changed, both lists show it under the new
    ''' extension and its row gives the plan.
    ''' </summary>
    <Fact>
    Public Sub ExtensionMultiCallPlanListShowsPlansAndFollowsAChangedExtension()
        Dim c As Client = SeedClient()
        ' The second extension is "8" plus three digits.
        Dim second As String = "8" & Digits(3)
        c.AddExtensionAllocation(second, New Date(2010, 1, 1), Nothing, True)
        ' This view is created before the plans exist, so it must pick up rows added afterwards.
        Dim open As New ExtensionMultiCallPlanView
        For Each ext As ExtensionAllocation In c.DistinctExtensions
            ' One plan per distinct extension of the client, so each list should show that many
            ' rows for it.
            ext.AddExtensionMultiCallPlan(Nothing, 60, 1D)
        Next
        Dim moved As String = "9" & Digits(3)
        ' The first extension's plan is moved to a new "9"-led number.
        CType(c.DistinctExtensions(0), ExtensionAllocation).GetExtensionMultiCallPlan().Extension = moved
        ' The same checks run on the view opened before and on a new one.
        For Each list As ExtensionMultiCallPlanView In {open, New ExtensionMultiCallPlanView}
            Dim rows As List(Of DataRowView) = list.Cast(Of DataRowView).Where(Function(r) CStr(r("ClientID")) = c.ClientID).ToList
            Assert.Equal(c.DistinctExtensions.Count, rows.Count)
            Assert.Contains(second, rows.Select(Function(r) CStr(r("Extension"))))
            ' Exactly one row must carry the moved number, and the view must hand back the plan
            ' for that row with the number changed.
            Dim row As DataRowView = rows.Single(Function(r) CStr(r("Extension")) = moved)
            Assert.Equal(moved, list.GetExtensionMultiCallPlan(row).Extension)
        Next
    End Sub

    <Fact>
    Public Sub CustomTiersAddedToARateAreSavedAndReadBackInOrder()
        Dim c As Client = SeedClient()
        Dim key() As Object = FreeKey(Function(k) c.GetClientNationalRate(k(0), k(2), k(1)) Is Nothing, Globals.theSystem.CurrentLocation.City.Country.NationalCallTypes, ObretroPrefixes, TimeBandTypes)
        ' The rate is added directly with connection fee 0.1, rate 0.2 and unit 60, so its tier
        ' list starts empty.
        c.AddClientNationalRate(key(0), key(1), key(2), String.Empty, 0.1D, 0.2D, 60)

        Dim list As New frmSelectCustomRate
        list.ShowAddCustomRate(enumChargeLevel.Client, enumRateType.NationalRate, c.GetClientNationalRate(key(0), key(2), key(1)))
        ' Three tiers with sequences 1, 2, 3: rates 0.1, 0.2, 0.3 and units 30, 60, 90. The rate
        ' text comes from a Double's ToString, so it follows the current culture.
        For sequence As Integer = 1 To 3
            list.btnAdd.PerformClick()
            Dim add As frmCustomRate = Opened(Of frmCustomRate)()
            add.txtSequence.Text = sequence.ToString
            add.txtRate.Text = (sequence / 10).ToString
            add.txtUnit.Text = (sequence * 30).ToString
            add.txtInterval.Text = "60"
            add.btnOK.PerformClick()
        Next
        Assert.Equal(3, list.bsCustomRate.Count)
        list.Close()

        ' After SaveAndRevisit the client is looked up again, so the tiers come from the reloaded
        ' data, in sequence order.
        SaveAndRevisit(Nothing, "NSM")
        Dim tiers As ArrayList = SeedClient().GetClientNationalRate(key(0), key(2), key(1)).GetClientNationalCustomRate()
        Assert.Equal(New Integer() {1, 2, 3}, tiers.Cast(Of ClientNationalCustomRate).Select(Function(t) t.Sequence))
        Assert.Equal(New Decimal() {0.1D, 0.2D, 0.3D}, tiers.Cast(Of ClientNationalCustomRate).Select(Function(t) t.Rate))
        Assert.Equal(New Integer() {30, 60, 90}, tiers.Cast(Of ClientNationalCustomRate).Select(Function(t) t.Unit))
    End Sub

    <Fact>
    Public Sub CustomRateFormRefusesABlankOrDecimalOrNonNumericEntry()
        Dim rates As ExtensionNationalRateView = Globals.theSystem.GetAllExtensionNationalRate()
        ' The form is opened directly, without a list, on the first extension national rate; its
        ' tier count is the baseline.
        Dim rate As ExtensionNationalRate = rates.GetExtensionNationalRate(rates(0))
        Dim count As Integer = rate.GetExtensionNationalCustomRate().Count
        Dim form As New frmCustomRate
        form.ShowAddCustomRate(enumChargeLevel.Extension, enumRateType.NationalRate, rate)
        ' Valid rate, unit and interval go in first, so each row below breaks one field only.
        form.txtRate.Text = "0.5"
        form.txtUnit.Text = "30"
        form.txtInterval.Text = "60"

        ' Each row gives a box name, a bad entry and the message OK must show.
        For Each entry As String() In New String()() {
                New String() {"txtSequence", "", "Sequence cannot be blank"},
                New String() {"txtSequence", "1.5", "Sequence cannot be a decimal number"},
                New String() {"txtUnit", "", "Unit cannot be blank"},
                New String() {"txtUnit", "7.5", "Unit cannot be a decimal number"},
                New String() {"txtRate", "abc", "Rate must be numeric"},
                New String() {"txtInterval", "x", "Interval must be numeric"},
                New String() {"txtUnit", "99999999999", "Unit is out of range"},
                New String() {"txtInterval", "99999999999", "Interval is out of range"}}
            ' Find searches all nested controls, so boxes inside panels are found by name.
            Dim box As TextBox = DirectCast(form.Controls.Find(entry(0), True)(0), TextBox)
            Dim good As String = box.Text
            ' For the other fields the sequence is set to "9" so that its own check passes and the
            ' field under test gives the message.
            If entry(0) <> "txtSequence" Then form.txtSequence.Text = "9"
            box.Text = entry(1)
            form.btnOK.PerformClick()
            ' After each refusal the form stays open with the message, and the good text is put
            ' back before the next row.
            Assert.False(form.IsDisposed)
            Assert.Equal(entry(2), form.tssCustomRate.Text)
            box.Text = good
        Next
        ' No refused entry may add a tier.
        Assert.Equal(count, rate.GetExtensionNationalCustomRate().Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub RateFormsRefuseAMissingChoiceADuplicateAndABadAmount()
        Dim c As Client = SeedClient()
        Dim seed As ExtensionBillingTypeMarkUp = Nothing
        ' All extension, prefix and billing type combinations are scanned, and only the first
        ' existing mark-up found is kept.
        For Each ext As ExtensionAllocation In c.DistinctExtensions
            For Each p As ObretroPrefix In Globals.theSystem.ObretroPrefix
                For Each b As BillingType In Globals.theSystem.BillingTypes
                    If seed Is Nothing Then seed = c.GetExtensionBillingTypeMarkUp(ext, p, b)
                Next
            Next
        Next

        ' Mark up: no extension chosen, then one that already has this mark up.
        Dim markup As New frmExtensionBillingTypeMarkUp
        ' Opened with no extension, OK must ask for one.
        markup.ShowAdd(c.Site, c, Nothing, seed.ObretroPrefix, seed.BillingType)
        markup.txtRate.Text = "0.1"
        markup.btnOK.PerformClick()
        Assert.Equal("Please select Extension", markup.tssExtensionBillingTypeMarkUp.Text)
        ' Picking the seed's own extension makes the key a duplicate, and the form stays open with
        ' this exact message.
        Pick(markup.cboExtension, seed.Extension)
        markup.btnOK.PerformClick()
        Assert.Equal("This Client Billing Type Mark Up is already existing in the system", markup.tssExtensionBillingTypeMarkUp.Text)
        Assert.False(markup.IsDisposed)
        markup.Close()

        ' Group discount: the amount left blank.
        Dim discount As New frmClientGroupDiscount
        discount.ShowAdd(c.Site, c)
        discount.txtRate.Text = "0.1"
        discount.btnOK.PerformClick()
        ' With the amount left empty, OK gives the blank message.
        Assert.Equal("Amount cannot be blank", discount.tssClientGroupDiscount.Text)
        discount.Close()

        ' A rate's edit: a unit with decimals is refused and the rate keeps its unit.
        Dim rates As ClientNationalRateView = Globals.theSystem.GetAllClientNationalRate()
        Dim rate As ClientNationalRate = rates.GetClientNationalRate(rates(0))
        ' The unit is kept before the edit to check that a refused entry leaves it unchanged.
        Dim unit As Integer = rate.Unit
        Dim edit As New frmClientNationalRate
        edit.ShowEdit(rate)
        edit.txtUnit.Text = "1.5"
        edit.btnOK.PerformClick()
        Assert.Equal("Unit cannot be a decimal number", edit.tssClientNationalRate.Text)
        ' The rate is read again through the view and must still have its old unit.
        Assert.Equal(unit, rates.GetClientNationalRate(rates(0)).Unit)
        ' A unit too large for its range gives its own message.
        edit.txtUnit.Text = "99999999999"
        edit.btnOK.PerformClick()
        Assert.Equal("Unit is out of range", edit.tssClientNationalRate.Text)
        edit.Close()
    End Sub

#End Region

End Class
