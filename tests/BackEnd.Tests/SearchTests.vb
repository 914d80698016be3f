Imports BrameVo

''' <summary>The search of every list form, through one of BrameVo's views over the seed areas.</summary>
<Collection("Service")>
Public Class SearchTests

    ''' <summary>
    ''' The unfiltered count is the baseline, and each filter must leave at least one row but fewer
    ''' than this, so the seed data needs two or more areas.
    ''' </summary>
    <Fact>
    Public Sub AreaViewFiltersByEqualAndLikeColumnsAndShowsAllRowsWhenEmpty()
        Dim theSystem As New ZALDEZOSystem("admin")
        Dim view As AreaView = theSystem.GetAllArea
        Dim all As Integer = view.Count
        Assert.True(all >= 2)

        view.SearchCol = AreaView.AreaSearchFiledEnum.Name.ToString
        ' Lowercase "york" is expected to match names containing "York", so the Name search must
        ' match a substring regardless of case.
        view.RowFilter = "york"
        Assert.True(view.Count >= 1 AndAlso view.Count < all)
        For Each row As DataRowView In view
            Assert.Contains("York", CStr(row("Name")))
        Next

        ' The text filter is cleared first so that the count below reflects the country filter
        ' alone.
        view.RowFilter = String.Empty
        For Each country As ISOCountry In theSystem.ISOCountries
            ' There is no early exit, so the last "GB" country is kept; if none matches, the
            ' country is never set and the count assertion fails.
            If country.ISOCountryCode = "GB" Then view.ISOCountry = country
        Next
        Assert.True(view.Count >= 1 AndAlso view.Count < all)
        For Each row As DataRowView In view
            Assert.Equal("GB", CStr(row("ISOCountryCode")))
        Next

        ' Setting Nothing must remove the country filter and bring back every row from the
        ' baseline count.
        view.ISOCountry = Nothing
        Assert.Equal(all, view.Count)
    End Sub

    ''' <summary>The package lists take a country and a city to filter on.</summary>
    <Fact>
    Public Sub PackageViewsFilterByCountryAndCity()
        Dim theSystem As New ZALDEZOSystem("admin")
        Dim city As City = CType(theSystem.Locations(0), Location).City
        ' Each view is new, and it is typed as Object so that Country and City are bound late, at
        ' run time; this needs Option Strict Off.
        For Each view As Object In New DataView() {New PackageMultiCallPlanView, New PackageMultiCallPlanBillingTypeView, New PackageCallCapPlanView, New PackageGroupDiscountView, New PackageBillingTypeMarkUpView}
            view.Country = city.Country
            view.City = city
            ' Every view is expected to be empty after filtering by the first location's country
            ' and city.
            Assert.Empty(CType(view, DataView))
        Next
    End Sub
End Class
