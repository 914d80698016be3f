' Holds one location's row and offers upsert pairs over the shared MyZALDEZOData tables: each Add
' method looks up a row by LocationCode plus its keys. When it finds one it updates it through a
' wrapper, and otherwise it adds a new audited row. parseCallDetailRecord walks MyCCMCallData
' records in origination order, decides the call type of each, holds parent legs in three buffers
' and writes accepted rows into MyZALDEZOCallData.tblCallData. CalcualateAllCallCharge then turns
' billable call data into tblCallCharge rows, stamps destination, rates and markups, allocates
' extensions and rolls totals up to extension and client charges. Both passes read the parse
' setting cached here.
Imports LordaNor

Public Class Location
    ''' <summary>
    ''' Backing row for this location. LocationCode and Description are read straight from it, and
    ''' Sites and LocationServices walk its child rows through the typed dataset relations, so those
    ''' lists reflect the dataset at the moment they are read.
    ''' </summary>
    Private _Row As CBSDataSet.view_CYRETRAStblLocationRow
    Private _Description As String
    ''' <summary>
    ''' Built once in the constructor from the row's related city row and never replaced.
    ''' FindDestination reaches the national service prefixes through City.Country, so destination
    ''' lookup depends on this relation.
    ''' </summary>
    Private _City As City

    ''' <summary>
    ''' Cache filled by the first GetLocationParseSetting call that finds a row. Every parse helper
    ''' calls GetLocationParseSetting many times per record, so after the first hit no further table
    ''' scans happen for the life of this object.
    ''' </summary>
    Private _LocationParseSetting As LocationParseSetting = Nothing

    ''' <summary>
    ''' Parent call records held while parseCallDetailRecord walks records in time order: pilot
    ''' point parents, transfer parents and conference hosts. Child legs look their parent up here,
    ''' and matched pilot point and transfer entries are removed. All three lists are recreated at
    ''' the start of each parse.
    ''' </summary>
    Private _myPilotPointBuffer As New ArrayList
    Private _myTransferCallBuffer As New ArrayList
    Private _myHostConfCallBuffer As New ArrayList

#Region "Properties"
    ''' <summary>
    ''' Key that every lookup in this class uses to keep out rows of other locations, and that the
    ''' Add and stamp methods write into each row they create.
    ''' </summary>
    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Public ReadOnly Property City() As City
        Get
            Return _City
        End Get
    End Property

    ''' <summary>
    ''' Builds a new list of new Site wrappers on each read, so adding to or removing from the
    ''' returned list changes nothing stored. GetSite reads this property and so rebuilds the list
    ''' on every call.
    ''' </summary>
    Public ReadOnly Property Sites() As ArrayList
        Get
            Dim aList As New ArrayList
            Dim aSiteRow As CBSDataSet.view_CYRETRAStblSiteRow
            For Each aSiteRow In _Row.Getview_CYRETRAStblSiteRows
                aList.Add(New Site(aSiteRow))
            Next
            Return aList
        End Get
    End Property

#End Region

#Region "New"
    ''' <summary>
    ''' The related city row is read here, at construction, so City is fixed for this object's life
    ''' even if the row's city later changes.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblLocationRow)
        _Row = aRow
        _City = New City(aRow.view_CYRETRAStblCityRow)
    End Sub
#End Region

#Region "Location Billing Type Mark Up"
    ''' <summary>
    ''' Upsert for a markup keyed by this location, BillingTypeID and prefix. The caller gives a
    ''' percentage, and both branches store it through MarkupPercentageToDecimal. The stored Rate is
    ''' the converted value that FindDefaultBillingTypeMarkUp later puts into the markup stamp and
    ''' that SummarizeCallCharge multiplies the charge by.
    ''' </summary>
    Public Sub AddLocationBillingTypeMarkUp(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType, ByVal Rate As Decimal)
        Dim aLocationBillingTypeMarkUp As LocationBillingTypeMarkUp = GetLocationBillingTypeMarkUp(ObretroPrefix, BillingType)
        ' An existing entry gets only its Rate changed and its audit columns are left alone. The
        ' early exit keeps a second row from being added for the same key.
        If Not aLocationBillingTypeMarkUp Is Nothing Then
            aLocationBillingTypeMarkUp.Rate = Globals.MarkupPercentageToDecimal(Rate)
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblLocationBillingTypeMarkupRow
        ' NewtblLocationBillingTypeMarkupRow gives a detached row with the table's schema. It is
        ' filled completely before Rows.Add attaches it, and until then
        ' GetLocationBillingTypeMarkUp cannot see it.
        aRow = MyZALDEZOData.tblLocationBillingTypeMarkup.NewtblLocationBillingTypeMarkupRow
        With aRow
            .LocationCode = Me.LocationCode
            .BillingTypeID = BillingType.BillingTypeID
            .ObretroPrefix = ObretroPrefix.Prefix

            .Rate = MarkupPercentageToDecimal(Rate)

            ' Every new audited row in this class starts active, with creator and updater both set
            ' to CurrentUser and both timestamps taken from Now. Of the lookups here, only
            ' GetDigitTranslatedNumber tests IsActive.
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblLocationBillingTypeMarkup.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Unwraps the prefix and billing type objects so that FindDefaultBillingTypeMarkUp, which
    ''' holds only raw values from a call charge, can share the string and integer overload.
    ''' </summary>
    Public Function GetLocationBillingTypeMarkUp(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType) As LocationBillingTypeMarkUp
        Return GetLocationBillingTypeMarkUp(ObretroPrefix.Prefix, BillingType.BillingTypeID)
    End Function
    ''' <summary>
    ''' Linear scan over every row of the markup table. The first row in table order that matches
    ''' all three keys is returned in a new LocationBillingTypeMarkUp. Nothing means there is no
    ''' markup: AddLocationBillingTypeMarkUp takes that as the signal to insert, and
    ''' FindDefaultBillingTypeMarkUp creates no stamp.
    ''' </summary>
    Public Function GetLocationBillingTypeMarkUp(ByVal ObretroPrefix As String, ByVal BillingTypeID As Integer) As LocationBillingTypeMarkUp
        For Each aRow As CBSDataSet.tblLocationBillingTypeMarkupRow In MyZALDEZOData.tblLocationBillingTypeMarkup.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.BillingTypeID = BillingTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New LocationBillingTypeMarkUp(aRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Package BillingTypeMarkup"
    ''' <summary>
    ''' Upsert for a package markup keyed by location, package, billing type and prefix. A new row
    ''' stores Rate divided by 100, so an input of 15 is kept as 0.15.
    ''' </summary>
    Public Sub AddPackageBillingTypeMarkUp(ByVal Package As Package, ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType, ByVal Rate As Decimal)
        Dim aPackageBillingTypeMarkUp As PackageBillingTYpeMarkUp = GetPackageBillingTypeMarkUp(Package, ObretroPrefix, BillingType)
        If Not aPackageBillingTypeMarkUp Is Nothing Then
            aPackageBillingTypeMarkUp.Rate = Rate
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageBillingTypeMarkupRow
        aRow = MyZALDEZOData.tblPackageBillingTypeMarkup.NewtblPackageBillingTypeMarkupRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .BillingTypeID = BillingType.BillingTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            .Rate = Rate / 100
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageBillingTypeMarkup.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Matches on all four keys with short-circuit AndAlso and returns the first match in table
    ''' order, or Nothing. AddPackageBillingTypeMarkUp relies on Nothing to decide to insert.
    ''' </summary>
    Public Function GetPackageBillingTypeMarkUp(ByVal Package As Package, ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType) As PackageBillingTYpeMarkUp
        For Each aRow As CBSDataSet.tblPackageBillingTypeMarkupRow In MyZALDEZOData.tblPackageBillingTypeMarkup.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = Package.PackageID AndAlso _
               aRow.BillingTypeID = BillingType.BillingTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New PackageBillingTYpeMarkUp(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Package Group Discount"
    ''' <summary>
    ''' Upsert keyed by location, package and Amount, so each distinct Amount becomes its own
    ''' discount tier row for the package. Rate is stored exactly as passed in both branches.
    ''' </summary>
    Public Sub AddPackageGroupDiscount(ByVal Package As Package, ByVal Amount As Decimal, ByVal Rate As Decimal)
        Dim aPackageGroupDiscount As PackageGroupDiscount = GetPackageGroupDiscount(Package, Amount)
        If Not aPackageGroupDiscount Is Nothing Then
            aPackageGroupDiscount.Rate = Rate
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageGroupDiscountRow
        aRow = MyZALDEZOData.tblPackageGroupDiscount.NewtblPackageGroupDiscountRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .Amount = Amount
            .Rate = Rate
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageGroupDiscount.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Amount is matched by Decimal equality, so 10 and 10.00 find the same row, while 10 and 10.01
    ''' are separate tiers.
    ''' </summary>
    Public Function GetPackageGroupDiscount(ByVal Package As Package, ByVal Amount As Decimal) As PackageGroupDiscount
        For Each aRow As CBSDataSet.tblPackageGroupDiscountRow In MyZALDEZOData.tblPackageGroupDiscount.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = Package.PackageID AndAlso _
               aRow.Amount = Amount Then
                Return New PackageGroupDiscount(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Package Call Cap Plan"
    ''' <summary>
    ''' Allows one cap plan per location and package. The lookup ignores the amounts, so a second
    ''' call with different amounts overwrites FreeAmount and ChargeAmount on the existing plan
    ''' instead of adding a row.
    ''' </summary>
    Public Sub AddPackageCallCapPlan(ByVal Package As Package, ByVal FreeAmount As Decimal, ByVal ChargeAmount As Decimal)
        Dim aPackageCallCapPlan As PackageCallCapPlan = GetPackageCallCapPlan(Package)
        If Not aPackageCallCapPlan Is Nothing Then
            aPackageCallCapPlan.FreeAmount = FreeAmount
            aPackageCallCapPlan.ChargeAmount = ChargeAmount
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageCallCapPlanRow
        aRow = MyZALDEZOData.tblPackageCallCapPlan.NewtblPackageCallCapPlanRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .FreeAmount = FreeAmount
            .ChargeAmount = ChargeAmount
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageCallCapPlan.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Returns the first plan for the package in table order, or Nothing when the package has none
    ''' at this location.
    ''' </summary>
    Public Function GetPackageCallCapPlan(ByVal Package As Package) As PackageCallCapPlan
        For Each aRow As CBSDataSet.tblPackageCallCapPlanRow In MyZALDEZOData.tblPackageCallCapPlan.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = Package.PackageID Then
                Return New PackageCallCapPlan(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "DigitTranslation"
    ''' <summary>
    ''' Upsert keyed by DigitFrom for this location. Unlike most Add methods here, a new row gets
    ''' only LocationCode, the two digit strings and IsActive, with no audit columns set.
    ''' </summary>
    Public Sub AddDigitTranslation(ByVal DigitFrom As String, ByVal DigitTo As String)
        Dim aDigitTranslation As DigitTranslation = GetDigitTranslation(DigitFrom)
        If Not aDigitTranslation Is Nothing Then
            aDigitTranslation.DigitTo = DigitTo
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblDigitTranslationRow
        aRow = MyZALDEZOData.tblDigitTranslation.NewtblDigitTranslationRow
        With aRow
            .LocationCode = Me.LocationCode
            .DigitFrom = DigitFrom
            .DigitTo = DigitTo
            .IsActive = True
        End With
        MyZALDEZOData.tblDigitTranslation.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Exact match on DigitFrom. This lookup does not test IsActive, whereas
    ''' GetDigitTranslatedNumber, which rewrites dialed numbers during charging, applies only active
    ''' rows.
    ''' </summary>
    Public Function GetDigitTranslation(ByVal DigitFrom As String) As DigitTranslation
        For Each aRow As CBSDataSet.tblDigitTranslationRow In MyZALDEZOData.tblDigitTranslation.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.DigitFrom = DigitFrom Then
                Return New DigitTranslation(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Package Multi Call Plan"
    ''' <summary>
    ''' Allows one multi call plan per location and package. A repeat call updates Duration and
    ''' ChargeAmount on the existing plan.
    ''' </summary>
    Public Sub AddPackageMultiCallPlan(ByVal Package As Package, ByVal Duration As Integer, ByVal ChargeAmount As Decimal)
        Dim aPackageMultiCallPlan As PackageMultiCallPlan = GetPackageMultiCallPlan(Package)
        If Not aPackageMultiCallPlan Is Nothing Then
            aPackageMultiCallPlan.Duration = Duration
            aPackageMultiCallPlan.ChargeAmount = ChargeAmount
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageMultiCallPlanRow
        aRow = MyZALDEZOData.tblPackageMultiCallPlan.NewtblPackageMultiCallPlanRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .Duration = Duration
            .ChargeAmount = ChargeAmount
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageMultiCallPlan.Rows.Add(aRow)
    End Sub
    Public Function GetPackageMultiCallPlan(ByVal Package As Package) As PackageMultiCallPlan
        For Each aRow As CBSDataSet.tblPackageMultiCallPlanRow In MyZALDEZOData.tblPackageMultiCallPlan.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = Package.PackageID Then
                Return New PackageMultiCallPlan(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Global Dial Discount"
    ''' <summary>
    ''' Upsert keyed by dial prefix. A new row stores the percentage through
    ''' DiscountPercentageToDecimal. FindGlobalDialDiscount copies the stored Rate into the call's
    ''' discount stamp, and SummarizeCallCharge multiplies ChargeAmount by it.
    ''' </summary>
    Public Sub AddGlobalDialDiscount(ByVal Prefix As String, ByVal Rate As Decimal)
        Dim aLocationGlobalDialDiscount As LocationGlobalDialDiscount = GetGlobalDialDiscount(Prefix)
        If Not aLocationGlobalDialDiscount Is Nothing Then
            aLocationGlobalDialDiscount.Rate = Rate
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblGlobalDialDiscountRow
        aRow = MyZALDEZOData.tblGlobalDialDiscount.NewtblGlobalDialDiscountRow
        With aRow
            .LocationCode = Me.LocationCode
            .Prefix = Prefix

            .Rate = DiscountPercentageToDecimal(Rate)

            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblGlobalDialDiscount.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Exact prefix equality, used for the upsert. Matching a dialed number by its leading digits
    ''' is done by the private FindGlobalDialDiscount instead.
    ''' </summary>
    Public Function GetGlobalDialDiscount(ByVal Prefix As String) As LocationGlobalDialDiscount
        For Each aRow As CBSDataSet.tblGlobalDialDiscountRow In MyZALDEZOData.tblGlobalDialDiscount.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.Prefix = Prefix Then
                Return New LocationGlobalDialDiscount(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Collects every discount row of this location in table order. FindGlobalDialDiscount tests
    ''' them in exactly this order.
    ''' </summary>
    Public Function GetGlobalDialDiscount() As ArrayList
        Dim aList As New ArrayList
        For Each aRow As CBSDataSet.tblGlobalDialDiscountRow In MyZALDEZOData.tblGlobalDialDiscount.Select
            If aRow.LocationCode = Me.LocationCode Then
                aList.Add(New LocationGlobalDialDiscount(aRow))
            End If
        Next
        Return aList
    End Function

    ''' <summary>
    ''' Returns the first discount in table order whose prefix starts NumberDialed; it does not look
    ''' for the longest match. With prefixes "1" then "12" stored in that order, "1234" picks "1".
    ''' Nothing means no discount applies.
    ''' </summary>
    Private Function FindGlobalDialDiscount(ByVal NumberDialed As String) As LocationGlobalDialDiscount
        For Each aLocationGlobalDialDiscount As LocationGlobalDialDiscount In GetGlobalDialDiscount()
            If NumberDialed.StartsWith(aLocationGlobalDialDiscount.Prefix) Then
                Return aLocationGlobalDialDiscount
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "MinimumCallCharge"
    ''' <summary>
    ''' Upsert keyed by prefix and billing type. FindMinimumCallCharge looks this up with the call
    ''' charge's ObretroPrefix and BillingTypeID, and SummarizeCallCharge raises any smaller charge
    ''' to Amount.
    ''' </summary>
    Public Sub AddLocationMinimumCallCharge(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType, ByVal Amount As Decimal)
        Dim aLocationMinimumCallCharge As LocationMinimumCallCharge = GetLocationMinimumCallCharge(ObretroPrefix, BillingType)
        If Not aLocationMinimumCallCharge Is Nothing Then
            aLocationMinimumCallCharge.Amount = Amount
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblMinimumCallChargeRow
        aRow = MyZALDEZOData.tblMinimumCallCharge.NewtblMinimumCallChargeRow
        With aRow
            .LocationCode = Me.LocationCode
            .BillingTypeID = BillingType.BillingTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            .Amount = Amount
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblMinimumCallCharge.Rows.Add(aRow)
    End Sub
    Public Function GetLocationMinimumCallCharge(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType) As LocationMinimumCallCharge
        Return GetLocationMinimumCallCharge(ObretroPrefix.Prefix, BillingType.BillingTypeID)
    End Function
    ''' <summary>
    ''' String and integer overload used while charging, where only the values on the call charge
    ''' are at hand. It returns the first match in table order, or Nothing.
    ''' </summary>
    Public Function GetLocationMinimumCallCharge(ByVal ObretroPrefix As String, ByVal BillingTypeID As Integer) As LocationMinimumCallCharge
        For Each aRow As CBSDataSet.tblMinimumCallChargeRow In MyZALDEZOData.tblMinimumCallCharge.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.BillingTypeID = BillingTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New LocationMinimumCallCharge(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Minimum Call Duration"
    ''' <summary>
    ''' Upsert keyed by prefix and billing type. Duration is the threshold that
    ''' FindMinimumCallDuration compares each call's Duration against.
    ''' </summary>
    Public Sub AddLocationMinimumCallDuration(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType, ByVal Duration As Integer)
        Dim aLocationMimimumCallDuration As LocationMinimumCallDuration = GetLocationMinimumCallDuration(ObretroPrefix, BillingType)
        If Not aLocationMimimumCallDuration Is Nothing Then
            aLocationMimimumCallDuration.Duration = Duration
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblMinimumCallDurationRow
        aRow = MyZALDEZOData.tblMinimumCallDuration.NewtblMinimumCallDurationRow
        With aRow
            .LocationCode = Me.LocationCode
            .BillingTypeID = BillingType.BillingTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            .Duration = Duration
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblMinimumCallDuration.Rows.Add(aRow)
    End Sub
    Public Function GetLocationMinimumCallDuration(ByVal ObretroPrefix As ObretroPrefix, ByVal BillingType As BillingType) As LocationMinimumCallDuration
        Return GetLocationMinimumCallDuration(ObretroPrefix.Prefix, BillingType.BillingTypeID)
    End Function
    ''' <summary>
    ''' First row in table order matching location, billing type and prefix, or Nothing.
    ''' FindMinimumCallDuration skips both the threshold and the stamp when this returns Nothing.
    ''' </summary>
    Public Function GetLocationMinimumCallDuration(ByVal ObretroPrefix As String, ByVal BillingTypeID As Integer) As LocationMinimumCallDuration
        For Each aRow As CBSDataSet.tblMinimumCallDurationRow In MyZALDEZOData.tblMinimumCallDuration.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.BillingTypeID = BillingTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New LocationMinimumCallDuration(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "NationalPrefix"
    ''' <summary>
    ''' Upsert keyed by Prefix alone within this location. An existing prefix keeps its row and
    ''' takes the new Name, Description and NationalCallType. The national call type is what
    ''' FindDestination uses to give a national call its billing type.
    ''' </summary>
    Public Sub AddNationalPrefix(ByVal Name As String, ByVal Prefix As String, ByVal Description As String, ByVal NationalCallType As NationalCallType)
        Dim aNationalPrefix As NationalPrefix = GetNationalPrefix(Prefix)
        If Not aNationalPrefix Is Nothing Then
            aNationalPrefix.Name = Name
            aNationalPrefix.Description = Description
            aNationalPrefix.NationalCallType = NationalCallType
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblNationalPrefixRow
        aRow = MyZALDEZOData.tblNationalPrefix.NewtblNationalPrefixRow
        With aRow
            .LocationCode = Me.LocationCode
            .Prefix = Prefix
            .Name = Name
            .NationalCallTypeID = NationalCallType.NationalCallTypeID
            .Description = Description
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblNationalPrefix.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Both conditions use And, so LocationCode is read on every row even when the prefix already
    ''' differs. The result is the first row matching both, or Nothing.
    ''' </summary>
    Public Function GetNationalPrefix(ByVal Prefix As String) As NationalPrefix
        For Each aRow As CBSDataSet.tblNationalPrefixRow In MyZALDEZOData.tblNationalPrefix.Select
            If aRow.Prefix = Prefix And aRow.LocationCode = Me.LocationCode Then
                Return New NationalPrefix(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a view over the whole national prefix table with a row filter on this location's
    ''' code. The Allow flags only block changes made through the view itself; the underlying rows
    ''' stay the dataset's own.
    ''' </summary>
    Public Function GetAllNationalPrefix() As DataView
        Dim aDataView As New DataView(MyZALDEZOData.tblNationalPrefix)

        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode = '" & Me.LocationCode & "'"

        Return aDataView
    End Function
#End Region

#Region "LocationService"
    ''' <summary>
    ''' Upsert keyed by DialNumber. An existing service keeps its dial number and takes the new
    ''' billing type, name and description.
    ''' </summary>
    Public Sub AddLocationService(ByVal BillingType As BillingType, ByVal Name As String, ByVal DialNumber As String, ByVal Description As String)
        Dim aLocationService As LocationService = GetLocationService(DialNumber)
        If Not aLocationService Is Nothing Then
            aLocationService.BillingTypeID = BillingType.BillingTypeID
            aLocationService.Name = Name
            aLocationService.Description = Description
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblLocationServiceRow
        aRow = MyZALDEZOData.tblLocationService.NewtblLocationServiceRow
        With aRow
            .LocationCode = Me.LocationCode
            .DialNumber = DialNumber
            .BillingTypeID = BillingType.BillingTypeID
            .Name = Name
            .Description = Description
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblLocationService.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Exact equality on DialNumber. FindDestination calls this with the number left after prefix
    ''' stripping, so a service is recognised only when that remainder equals the dial number
    ''' exactly, not when it merely starts with it.
    ''' </summary>
    Public Function GetLocationService(ByVal DialNumber As String) As LocationService
        For Each aRow As CBSDataSet.tblLocationServiceRow In MyZALDEZOData.tblLocationService.Select
            If aRow.DialNumber = DialNumber And aRow.LocationCode = Me.LocationCode Then
                Return New LocationService(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Read-only view over the service table filtered to this location, built the same way as
    ''' GetAllNationalPrefix.
    ''' </summary>
    Public Function GetAllLocationService() As DataView
        Dim aDataSet As New DataSet()
        Dim aDataView As New DataView(MyZALDEZOData.tblLocationService)

        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode = '" & Me.LocationCode & "'"

        Return aDataView
    End Function

    ''' <summary>
    ''' Follows the relation from this location's row to its service rows, rather than scanning the
    ''' whole table as GetLocationService does. A new list of new wrappers is built on each read.
    ''' </summary>
    Public ReadOnly Property LocationServices() As ArrayList
        Get
            Dim aList As New ArrayList

            For Each aRow As CBSDataSet.tblLocationServiceRow In _Row.GettblLocationServiceRows
                aList.Add(New LocationService(aRow))
            Next

            Return aList
        End Get
    End Property
#End Region

#Region "NationalRate"
    ''' <summary>
    ''' Upsert keyed by national call type, time band type and prefix. CapAmount arrives as text so
    ''' that a blank or whitespace-only field can mean no cap. Such input sets the column null, and
    ''' SummarizeCallCharge then skips the cap check for calls rated by this row.
    ''' </summary>
    Public Sub AddNationalRate(ByVal NationalCallType As NationalCallType, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aNationalRate As NationalRate = GetNationalRate(NationalCallType.NationalCallTypeID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
        If Not aNationalRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aNationalRate.SetCapAmountNull() Else aNationalRate.CapAmount = CapAmount
            aNationalRate.Rate = Rate
            aNationalRate.Unit = Unit
            aNationalRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblNationalRateRow
        aRow = MyZALDEZOData.tblNationalRate.NewtblNationalRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .NationalCallTypeID = NationalCallType.NationalCallTypeID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            ' Example: "  25 " is stored as "25", while " " sets CapAmount null.
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .ConnectionFee = ConnectionFee
            .Rate = Rate
            .Unit = Unit
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblNationalRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' First match on all four keys in table order, or Nothing. FindDefaultNationalRate treats
    ''' Nothing as a rate error for the call.
    ''' </summary>
    Public Function GetNationalRate(ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As NationalRate
        For Each aRow As CBSDataSet.tblNationalRateRow In MyZALDEZOData.tblNationalRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.NationalCallTypeID = NationalCallTypeID AndAlso _
               aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New NationalRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "PackageNationalRate"
    ''' <summary>
    ''' Same upsert and blank-cap rule as AddNationalRate, with the package added to the key.
    ''' </summary>
    Public Sub AddPackageNationalRate(ByVal Package As Package, ByVal NationalCallType As NationalCallType, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aPackageNationalRate As PackageNationalRate = GetPackageNationalRate(Package.PackageID, NationalCallType.NationalCallTypeID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
        If Not aPackageNationalRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aPackageNationalRate.SetCapAmountNull() Else aPackageNationalRate.CapAmount = CapAmount
            aPackageNationalRate.Rate = Rate
            aPackageNationalRate.Unit = Unit
            aPackageNationalRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageNationalRateRow
        aRow = MyZALDEZOData.tblPackageNationalRate.NewtblPackageNationalRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .NationalCallTypeID = NationalCallType.NationalCallTypeID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .ConnectionFee = ConnectionFee
            .Rate = Rate
            .Unit = Unit
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageNationalRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Five-key match, first in table order, or Nothing when the package has no rate for this
    ''' combination.
    ''' </summary>
    Public Function GetPackageNationalRate(ByVal PackageID As Integer, ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As PackageNationalRate
        For Each aRow As CBSDataSet.tblPackageNationalRateRow In MyZALDEZOData.tblPackageNationalRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = PackageID AndAlso _
               aRow.NationalCallTypeID = NationalCallTypeID AndAlso _
               aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New PackageNationalRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "NationalServiceRate"
    ''' <summary>
    ''' Upsert for a national service rate keyed by service, time band type and prefix. A blank
    ''' CapAmount means no cap, as for national rates.
    ''' </summary>
    Public Sub AddNationalServiceRate(ByVal NationalService As NationalService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aNationalServiceRate As NationalServiceRate = GetNationalServiceRate(NationalService, TimeBandType, ObretroPrefix)
        If Not aNationalServiceRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aNationalServiceRate.SetCapAmountNull() Else aNationalServiceRate.CapAmount = CapAmount
            aNationalServiceRate.Rate = Rate
            aNationalServiceRate.Unit = Unit
            aNationalServiceRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblNationalServiceRateRow
        aRow = MyZALDEZOData.tblNationalServiceRate.NewtblNationalServiceRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .NationalServiceID = NationalService.NationalServiceID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .ConnectionFee = ConnectionFee
            .Rate = Rate

            .Unit = Unit
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblNationalServiceRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Unwraps the objects into the overload that FindDefaultNationalServiceRate calls with the
    ''' call charge's raw values.
    ''' </summary>
    Public Function GetNationalServiceRate(ByVal NationalService As NationalService, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As NationalServiceRate
        Return GetNationalServiceRate(NationalService.NationalServiceID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
    End Function
    Public Function GetNationalServiceRate(ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As NationalServiceRate
        For Each aRow As CBSDataSet.tblNationalServiceRateRow In MyZALDEZOData.tblNationalServiceRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.NationalServiceID = NationalServiceID AndAlso _
               aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New NationalServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "PackageNationalServiceRate"
    ''' <summary>
    ''' Package variant of AddNationalServiceRate. The package goes into both the lookup key and the
    ''' new row.
    ''' </summary>
    Public Sub AddPackageNationalServiceRate(ByVal Package As Package, ByVal NationalService As NationalService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aPackageNationalServiceRate As PackageNationalServiceRate = GetPackageNationalServiceRate(Package.PackageID, NationalService, TimeBandType, ObretroPrefix)
        If Not aPackageNationalServiceRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aPackageNationalServiceRate.SetCapAmountNull() Else aPackageNationalServiceRate.CapAmount = CapAmount
            aPackageNationalServiceRate.Rate = Rate
            aPackageNationalServiceRate.Unit = Unit
            aPackageNationalServiceRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageNationalServiceRateRow
        aRow = MyZALDEZOData.tblPackageNationalServiceRate.NewtblPackageNationalServiceRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .NationalServiceID = NationalService.NationalServiceID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .ConnectionFee = ConnectionFee
            .Rate = Rate

            .Unit = Unit
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageNationalServiceRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Matches on five keys. The package is passed as an ID while the service, band type and prefix
    ''' come as objects.
    ''' </summary>
    Public Function GetPackageNationalServiceRate(ByVal PackageID As Integer, ByVal NationalService As NationalService, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As PackageNationalServiceRate
        For Each aRow As CBSDataSet.tblPackageNationalServiceRateRow In MyZALDEZOData.tblPackageNationalServiceRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = PackageID AndAlso _
               aRow.NationalServiceID = NationalService.NationalServiceID AndAlso _
               aRow.TimeBandTypeID = TimeBandType.TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New PackageNationalServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "LocationServiceRate"
    ''' <summary>
    ''' Location service rate keyed by the service's DialNumber rather than an ID, plus time band
    ''' type and prefix. The blank-cap rule is the same as for the other rate tables.
    ''' </summary>
    Public Sub AddLocationServiceRate(ByVal LocationService As LocationService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aLocationServiceRate As LocationServiceRate = GetLocationServiceRate(LocationService, TimeBandType, ObretroPrefix)
        If Not aLocationServiceRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aLocationServiceRate.SetCapAmountNull() Else aLocationServiceRate.CapAmount = CapAmount
            aLocationServiceRate.Rate = Rate
            aLocationServiceRate.Unit = Unit
            aLocationServiceRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblLocationServiceRateRow
        aRow = MyZALDEZOData.tblLocationServiceRate.NewtblLocationServiceRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .DialNumber = LocationService.DialNumber
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .Rate = Rate

            .Unit = Unit
            .ConnectionFee = ConnectionFee
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblLocationServiceRate.Rows.Add(aRow)
    End Sub
    Public Function GetLocationServiceRate(ByVal LocationService As LocationService, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As LocationServiceRate
        Return GetLocationServiceRate(LocationService.DialNumber, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
    End Function
    ''' <summary>
    ''' Overload used while charging with the call's LocationServiceDialNumber. It returns the first
    ''' row in table order, or Nothing.
    ''' </summary>
    Public Function GetLocationServiceRate(ByVal DialNumber As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As LocationServiceRate
        For Each aRow As CBSDataSet.tblLocationServiceRateRow In MyZALDEZOData.tblLocationServiceRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.DialNumber = DialNumber AndAlso _
               aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New LocationServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "PackageLocationServiceRate"
    ''' <summary>
    ''' Package variant of AddLocationServiceRate, keyed additionally by PackageID.
    ''' </summary>
    Public Sub AddPackageLocationServiceRate(ByVal Package As Package, ByVal LocationService As LocationService, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aPackageLocationServiceRate As PackageLocationServiceRate = GetPackageLocationServiceRate(Package.PackageID, LocationService, TimeBandType, ObretroPrefix)
        If Not aPackageLocationServiceRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aPackageLocationServiceRate.SetCapAmountNull() Else aPackageLocationServiceRate.CapAmount = CapAmount
            aPackageLocationServiceRate.Rate = Rate
            aPackageLocationServiceRate.Unit = Unit
            aPackageLocationServiceRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageLocationServiceRateRow
        aRow = MyZALDEZOData.tblPackageLocationServiceRate.NewtblPackageLocationServiceRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .DialNumber = LocationService.DialNumber
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim
            .Rate = Rate
            .Unit = Unit
            .ConnectionFee = ConnectionFee
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageLocationServiceRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Five-key match on package, dial number, band type and prefix, first in table order.
    ''' </summary>
    Public Function GetPackageLocationServiceRate(ByVal PackageID As Integer, ByVal LocationService As LocationService, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As PackageLocationServiceRate
        For Each aRow As CBSDataSet.tblPackageLocationServiceRateRow In MyZALDEZOData.tblPackageLocationServiceRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.PackageID = PackageID AndAlso _
               aRow.DialNumber = LocationService.DialNumber AndAlso _
               aRow.TimeBandTypeID = TimeBandType.TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New PackageLocationServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "CountryRate"
    ''' <summary>
    ''' Country rate keyed by ISO country code, time band type and prefix. FindDefaultCountryRate
    ''' looks this up by the call's ISOCountryCode and, failing that, by the code "00", so a row
    ''' stored under "00" serves any country without its own row.
    ''' </summary>
    Public Sub AddCountryRate(ByVal ISOCountry As ISOCountry, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aCountryRate As CountryRate = GetCountryRate(ISOCountry, TimeBandType, ObretroPrefix)
        If Not aCountryRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aCountryRate.SetCapAmountNull() Else aCountryRate.CapAmount = CapAmount
            aCountryRate.Rate = Rate
            aCountryRate.Unit = Unit
            aCountryRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblCountryRateRow
        aRow = MyZALDEZOData.tblCountryRate.NewtblCountryRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .ISOCountryCode = ISOCountry.ISOCountryCode
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix

            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim

            .Rate = Rate
            .Unit = Unit
            .ConnectionFee = ConnectionFee

            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblCountryRate.Rows.Add(aRow)
    End Sub
    Public Function GetCountryRate(ByVal ISOCountry As ISOCountry, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As CountryRate
        Return GetCountryRate(ISOCountry.ISOCountryCode, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
    End Function
    ''' <summary>
    ''' First row matching all four keys, or Nothing. Both the exact country lookup and the "00"
    ''' fallback go through this overload.
    ''' </summary>
    Public Function GetCountryRate(ByVal ISOCountryCode As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As CountryRate
        For Each aRow As CBSDataSet.tblCountryRateRow In MyZALDEZOData.tblCountryRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
                aRow.ISOCountryCode = ISOCountryCode AndAlso _
               aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
               aRow.ObretroPrefix = ObretroPrefix Then
                Return New CountryRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "PackageCountryRate"
    ''' <summary>
    ''' Package variant of AddCountryRate, keyed additionally by PackageID.
    ''' </summary>
    Public Sub AddPackageCountryRate(ByVal Package As Package, ByVal ISOCountry As ISOCountry, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aPackageCountryRate As PackageCountryRate = GetPackageCountryRate(Package.PackageID, ISOCountry, TimeBandType, ObretroPrefix)
        If Not aPackageCountryRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aPackageCountryRate.SetCapAmountNull() Else aPackageCountryRate.CapAmount = CapAmount
            aPackageCountryRate.Rate = Rate
            aPackageCountryRate.Unit = Unit
            aPackageCountryRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageCountryRateRow
        aRow = MyZALDEZOData.tblPackageCountryRate.NewtblPackageCountryRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .ISOCountryCode = ISOCountry.ISOCountryCode
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix

            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim

            .Rate = Rate
            .Unit = Unit
            .ConnectionFee = ConnectionFee

            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageCountryRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Five-key match returning the first package country rate in table order.
    ''' </summary>
    Public Function GetPackageCountryRate(ByVal PackageID As Integer, ByVal ISOCountry As ISOCountry, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As PackageCountryRate
        For Each aRow As CBSDataSet.tblPackageCountryRateRow In MyZALDEZOData.tblPackageCountryRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
                aRow.PackageID = PackageID AndAlso _
                aRow.ISOCountryCode = ISOCountry.ISOCountryCode AndAlso _
                aRow.TimeBandTypeID = TimeBandType.TimeBandTypeID AndAlso _
                aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New PackageCountryRate(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "AreaRate"
    ''' <summary>
    ''' Area rate keyed by AreaID. FindDefaultCountryRate tries it before any country rate when
    ''' FindDestination matched an area prefix.
    ''' </summary>
    Public Sub AddAreaRate(ByVal Area As Area, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aAreaRate As AreaRate = GetAreaRate(Area, TimeBandType, ObretroPrefix)
        If Not aAreaRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aAreaRate.SetCapAmountNull() Else aAreaRate.CapAmount = CapAmount
            aAreaRate.Rate = Rate
            aAreaRate.Unit = Unit
            aAreaRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblAreaRateRow
        aRow = MyZALDEZOData.tblAreaRate.NewtblAreaRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .AreaID = Area.AreaID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix

            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim

            .Rate = Rate
            .Unit = Unit
            .ConnectionFee = ConnectionFee

            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblAreaRate.Rows.Add(aRow)
    End Sub
    Public Function GetAreaRate(ByVal Area As Area, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As AreaRate
        Return GetAreaRate(Area.AreaID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
    End Function
    ''' <summary>
    ''' First matching area rate or Nothing. On Nothing, the charging code falls through to the
    ''' country rate.
    ''' </summary>
    Public Function GetAreaRate(ByVal AreaID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As AreaRate
        For Each aRow As CBSDataSet.tblAreaRateRow In MyZALDEZOData.tblAreaRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
                aRow.AreaID = AreaID AndAlso _
                aRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                aRow.ObretroPrefix = ObretroPrefix Then
                Return New AreaRate(aRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "PackageAreaRate"
    ''' <summary>
    ''' Package variant of AddAreaRate, keyed additionally by PackageID.
    ''' </summary>
    Public Sub AddPackageAreaRate(ByVal Package As Package, ByVal Area As Area, ByVal ObretroPrefix As ObretroPrefix, ByVal TimeBandType As TimeBandType, ByVal CapAmount As String, ByVal ConnectionFee As Decimal, ByVal Rate As Decimal, ByVal Unit As Integer)
        Dim aPackageAreaRate As PackageAreaRate = GetPackageAreaRate(Package.PackageID, Area, TimeBandType, ObretroPrefix)
        If Not aPackageAreaRate Is Nothing Then
            If CapAmount.Trim.Length <= 0 Then aPackageAreaRate.SetCapAmountNull() Else aPackageAreaRate.CapAmount = CapAmount
            aPackageAreaRate.Rate = Rate
            aPackageAreaRate.Unit = Unit
            aPackageAreaRate.ConnectionFee = ConnectionFee
            Exit Sub
        End If
        Dim aRow As CBSDataSet.tblPackageAreaRateRow
        aRow = MyZALDEZOData.tblPackageAreaRate.NewtblPackageAreaRateRow
        With aRow
            .LocationCode = Me.LocationCode
            .PackageID = Package.PackageID
            .AreaID = Area.AreaID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix

            If CapAmount.Trim.Length <= 0 Then .SetCapAmountNull() Else .CapAmount = CapAmount.Trim

            .Rate = Rate
            .Unit = Unit
            .ConnectionFee = ConnectionFee

            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblPackageAreaRate.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Five-key match returning the first package area rate in table order.
    ''' </summary>
    Public Function GetPackageAreaRate(ByVal PackageID As Integer, ByVal Area As Area, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix) As PackageAreaRate
        For Each aRow As CBSDataSet.tblPackageAreaRateRow In MyZALDEZOData.tblPackageAreaRate.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
                aRow.PackageID = PackageID AndAlso _
                aRow.AreaID = Area.AreaID AndAlso _
                aRow.TimeBandTypeID = TimeBandType.TimeBandTypeID AndAlso _
                aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New PackageAreaRate(aRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "TimeBand"
    ''' <summary>
    ''' Adds a band row on every call. There is no lookup first, so repeated or overlapping bands
    ''' are held back only when CheckDuplicateTimeBand is consulted beforehand. Day indexes and
    ''' times are stored as given and compared later as week positions.
    ''' </summary>
    Public Sub AddTimeBand(ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix, ByVal StartTime As Date, ByVal StartDay As Integer, ByVal EndTime As Date, ByVal EndDay As Integer)
        Dim aRow As CBSDataSet.tblTimeBandRow
        aRow = MyZALDEZOData.tblTimeBand.NewtblTimeBandRow
        With aRow
            .LocationCode = Me.LocationCode
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            .StartTime = Now
            .StartTime = StartTime
            .StartDayOfWeekIndex = StartDay
            .EndTime = EndTime
            .EndDayOfWeekIndex = EndDay
            .IsActive = True
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblTimeBand.Rows.Add(aRow)
    End Sub
    ''' <summary>
    ''' Returns only the first band for the prefix in table order. GetTimeBand without arguments
    ''' returns every band of the location.
    ''' </summary>
    Public Function GetTimeBand(ByVal ObretroPrefix As ObretroPrefix) As TimeBand
        For Each aRow As CBSDataSet.tblTimeBandRow In MyZALDEZOData.tblTimeBand.Select
            If aRow.LocationCode = Me.LocationCode AndAlso _
               aRow.ObretroPrefix = ObretroPrefix.Prefix Then
                Return New TimeBand(aRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' All bands of this location in table order. CreateTimeBandStamp copies these into the stamp
    ''' table for the billing pass.
    ''' </summary>
    Public Function GetTimeBand() As ArrayList
        Dim aList As New ArrayList
        For Each aRow As CBSDataSet.tblTimeBandRow In MyZALDEZOData.tblTimeBand.Select
            If aRow.LocationCode = Me.LocationCode Then
                aList.Add(New TimeBand(aRow))
            End If
        Next
        Return aList
    End Function
    ''' <summary>
    ''' Returns False when the given band overlaps any band for this location and prefix, and True
    ''' otherwise. Touching ends count as overlap: an existing band on day 1 from 08:00 to 18:00 and
    ''' a new band on day 1 from 18:00 to 20:00 give False. A band being edited is passed as
    ''' TimeBand and is not checked against itself.
    ''' </summary>
    Public Function CheckDuplicateTimeBand(ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix, ByVal StartDay As Integer, ByVal StartTime As Date, ByVal EndDay As Integer, ByVal EndTime As Date, Optional ByVal TimeBand As TimeBand = Nothing) As Boolean
        ' Only bands of the same location and prefix are compared, and the band passed as TimeBand
        ' is skipped by matching TimeBandID.
        For Each aRow As CBSDataSet.tblTimeBandRow In MyZALDEZOData.tblTimeBand.Select
            If aRow.LocationCode = Me.LocationCode _
                AndAlso aRow.ObretroPrefix = ObretroPrefix.Prefix _
                AndAlso (TimeBand Is Nothing OrElse aRow.TimeBandID <> TimeBand.TimeBandID) Then
                ' Two bands are disjoint when the existing one ends strictly before the new one
                ' starts, or the new one ends strictly before the existing one starts. Example:
                ' existing day 1 08:00 to 12:00 and new day 2 09:00 to 10:00 pass the first test,
                ' so the loop moves on. When neither test holds, the first overlapping band ends
                ' the scan.
                If (IsSecondDayGreaterThanFirstDay(aRow.EndDayOfWeekIndex, aRow.EndTime, StartDay, StartTime) Or _
                    IsSecondDayGreaterThanFirstDay(EndDay, EndTime, aRow.StartDayOfWeekIndex, aRow.StartTime)) = False Then
                    Return False
                End If
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Compares day first, then time of day, as a week position. Day 2 at 23:00 is before day 3 at
    ''' 01:00. The date the times carry is not compared.
    ''' </summary>
    Private Function IsSecondDayGreaterThanFirstDay(ByVal FirstDay As Integer, ByVal FirstTime As Date, ByVal SecondDay As Integer, ByVal SecondTime As Date) As Boolean
        If FirstDay <> SecondDay Then
            Return FirstDay < SecondDay
        End If
        ' On the same day only the clock part counts. Equal times give False, so a band ending at
        ' the exact instant another starts is not treated as before it.
        Return FirstTime.TimeOfDay < SecondTime.TimeOfDay
    End Function
#End Region

    ''' <summary>
    ''' Loads the parse setting on first use and caches it. The Select has no filter, so each row of
    ''' tblLocationParseSetting is wrapped in turn and the last one read is kept. An empty table
    ''' returns Nothing and leaves the cache empty, so the next call scans again. Once set, the
    ''' cached object is returned without rereading, even if rows are added later.
    ''' </summary>
    Public Function GetLocationParseSetting() As LocationParseSetting
        If _LocationParseSetting Is Nothing Then
            Dim arow As CBSDataSet.tblLocationParseSettingRow
            For Each arow In MyZALDEZOData.tblLocationParseSetting.Select
                _LocationParseSetting = New LocationParseSetting(arow)
            Next
        End If
        Return _LocationParseSetting
    End Function

#Region "Locationparse setting"
    ''' <summary>
    ''' Upsert of the parse settings. When a setting exists it is updated through the cached object;
    ''' otherwise a new row is added. That new row is not placed in the cache here, so the next
    ''' GetLocationParseSetting scan is what picks it up.
    ''' </summary>
    Public Sub AddLocationParseSetting(ByVal CCMLocationCode As String, _
                                       ByVal ExtensionLength As Byte, _
                                       ByVal AccountCodePrefix As String, _
                                       ByVal FilterZeroDurations As Boolean, _
                                       ByVal FilterBlankND As Boolean, _
                                       ByVal FilterBlankExtension As Boolean, _
                                       ByVal FilterPartition As String, _
                                       ByVal ExtensionRangeMin As String, _
                                       ByVal ExtensionRangeMax As String, _
                                       ByVal NDLeftStrip As String, _
                                       ByVal PilotPoint As String, _
                                       ByVal Hash2CodeReplacement As String, _
                                       ByVal VoiceMailDN As String)

        ' Going through GetLocationParseSetting fills the cache if needed, so the update branch
        ' edits the same object that every parse helper reads.
        Dim aLocationParseSetting As LocationParseSetting = GetLocationParseSetting()
        If Not aLocationParseSetting Is Nothing Then
            With aLocationParseSetting
                .CCMLocationCode = CCMLocationCode
                .ExtentionLength = ExtensionLength
                .AccountCodePrefix = AccountCodePrefix
                .FilterZeroDurations = FilterZeroDurations
                .FilterBlankND = FilterBlankND
                .FilterBlankExtension = FilterBlankExtension
                .FilterPartition = FilterPartition
                .ExtensionRangeMin = ExtensionRangeMin
                .ExtensionRangeMax = ExtensionRangeMax
                .NDLeftStrip = NDLeftStrip
                .PilotPoint = PilotPoint
                .Hash2CodeReplacement = Hash2CodeReplacement
                .VoiceMailDN = VoiceMailDN
            End With
        Else
            Dim aRow As CBSDataSet.tblLocationParseSettingRow
            aRow = MyZALDEZOData.tblLocationParseSetting.NewtblLocationParseSettingRow
            With aRow
                ' LocationCode here is this object's property, not a parameter.
                .LocationCode = LocationCode
                .CCMLocationCode = CCMLocationCode
                .ExtentionLength = ExtensionLength
                .AccountCodePrefix = AccountCodePrefix
                .FilterZeroDurations = FilterZeroDurations
                .FilterBlankND = FilterBlankND
                .FilterBlankExtension = FilterBlankExtension
                .FilterPartition = FilterPartition
                .ExtensionRangeMin = ExtensionRangeMin
                .ExtensionRangeMax = ExtensionRangeMax
                .NDLeftStrip = NDLeftStrip
                .PilotPoint = PilotPoint
                .Hash2CodeReplacement = Hash2CodeReplacement
                .VoiceMailDN = VoiceMailDN
            End With
            MyZALDEZOData.tblLocationParseSetting.Rows.Add(aRow)
        End If
    End Sub

    ''' <summary>
    ''' Filters the extension view to this location with a row filter expression, then compares
    ''' ExtensionNo exactly with the given text. It returns the first match or Nothing.
    ''' AllocateExtension passes the call charge's Extension, which holds the account code when one
    ''' was captured.
    ''' </summary>
    Public Function GetExtension(ByVal Extension As String) As Extension
        For Each aRow As CBSDataSet.view_MELDATIXExtensionRow In MyZALDEZOData.view_MELDATIXExtension.Select("LocationCode = '" & Me.LocationCode & "'")
            If aRow.ExtensionNo = Extension Then
                Return New Extension(aRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "CalculateAllCallCharge"
    ''' <summary>
    ''' Runs the whole billing pass for this location, and the order of steps matters. The stamp
    ''' tables are filled first because FindObretroPrefix and FindTimeBand read them while each
    ''' call charge is created. Default rates are found before extensions are allocated. Allocation
    ''' then moves non-client calls off ResultCode 0, so only calls allocated to one client reach
    ''' the special extension and client level lookups. The three summaries must run last and in
    ''' this order: each adds its totals into the next level up.
    ''' </summary>
    Public Sub CalcualateAllCallCharge()
        'For Every entry in CCMCallData within this locationCode
        '      Create CCBSCallData
        '      Create CallCharge
        '      For CCBSCallData.IsBillable
        '          FindGlobalDialDiscount,
        '          FindDestination, 
        '          Find MinimumCallDuration,
        '          Find MinimumCallCharge,
        '          Find DefaultBillingTypeMarkup,
        '          FindSpecialRate, 
        '          FindSpecialBillingTypeMarkup

        'Stamp All Mirroring Tables
        StampAllMirror()

        'Create CallCharge For All billable Call Data
        For Each aRow As CBSCallDataSet.tblCallDataRow In MyZALDEZOCallData.tblCallData
            ' Only rows with isBillable set produce a charge. SetAsListCostRouting stores its rows
            ' with isBillable False, so those calls stay in tblCallData but never reach
            ' tblCallCharge. The loop reads every row of the table without a location test.
            If aRow.isBillable Then CreateNewCallCharge(New CallData(aRow))
        Next

        'Find Default Rate For All Call Charge
        FindAllDefaultLevelRate()

        'Allocate Extension and Client
        AllocateExtension()

        ' Find Special Extension and Client items
        FindSpecialLevelItems()

        ' Works on every charge row regardless of location and computes amounts for calls whose
        ' ResultCode shows they got through allocation or were held at known allocation states.
        SummarizeCallCharge()

        SummarizeExtensionCallCharge()

        SummarizeClientCallCharge()

    End Sub

    ''' <summary>
    ''' Only rows still at ResultCode 0 are rated, so calls whose destination was not found keep
    ''' their error and get no rate stamp. A new CallCharge wrapper is built around each row for the
    ''' lookup.
    ''' </summary>
    Private Sub FindAllDefaultLevelRate()
        For Each aCallChargeRow As CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge
            If aCallChargeRow.ResultCode = 0 Then
                Dim aCallCharge As CallCharge = New CallCharge(aCallChargeRow)
                FindDefaultRate(aCallCharge)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs after AllocateExtension, so the rows still at ResultCode 0 here carry a client. The
    ''' special rate runs before the special markup, and each may replace the default stamp created
    ''' earlier for the same call.
    ''' </summary>
    Private Sub FindSpecialLevelItems()
        For Each aCallChargeRow As CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge
            If aCallChargeRow.ResultCode = 0 AndAlso aCallChargeRow.ClientID IsNot String.Empty Then
                Dim aCallCharge As CallCharge = New CallCharge(aCallChargeRow)
                FindSpecialRate(aCallCharge)
                FindSpecialBillingTypeMarkUp(aCallCharge)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds one tblCallCharge row from a CallData row and runs the lookups that need only
    ''' location data. Within this method ResultCode starts at 0 and only FindDestination can change
    ''' it. ChargeableDuration starts equal to Duration, and FindMinimumCallDuration may set it to
    ''' zero.
    ''' </summary>
    Private Sub CreateNewCallCharge(ByVal aCalLData As CallData)
        Dim aRow As CBSCallDataSet.tblCallChargeRow
        aRow = MyZALDEZOCallData.tblCallCharge.NewtblCallChargeRow
        ' pkid and PeriodCode tie the charge back to its call data row and billing period.
        aRow.pkid = aCalLData.pkid
        aRow.PeriodCode = aCalLData.PeriodCode
        aRow.LocationCode = Me.LocationCode
        aRow.ResultCode = 0

        '   Create CallCharge
        aRow.OriginalExtension = aCalLData.Extension

        aRow.DateTimeOrigination = aCalLData.DateTimeOrigination
        ' Digit translation runs before any prefix matching, so the prefix, discount and
        ' destination lookups all see the translated number. Example: an active translation from
        ' "90" to "0" turns "9012345" into "012345".
        aRow.NumberDialed = GetDigitTranslatedNumber(aCalLData.NumberDialed)
        aRow.Duration = aCalLData.Duration
        aRow.ChargeableDuration = aCalLData.Duration
        aRow.ChargeAmount = 0D
        aRow.CallAmount = 0D

        ' An account code, when present, replaces the extension as the charged Extension, while
        ' OriginalExtension keeps the dialing extension either way. Example: extension "1234" with
        ' account code "5678" is charged as "5678".
        If aCalLData.AccountCode = String.Empty Then
            aRow.Extension = aCalLData.Extension
        Else
            aRow.Extension = aCalLData.AccountCode
        End If

        ' Site, client and prefix start empty. AllocateExtension fills site and client, and
        ' FindObretroPrefix sets the prefix.
        aRow.SiteID = String.Empty
        aRow.ClientID = String.Empty
        aRow.ObretroPrefix = String.Empty

        ' The row is attached before the lookups run, and the CallCharge wrapper built from it is
        ' what those lookups update.
        MyZALDEZOCallData.tblCallCharge.Rows.Add(aRow)
        Dim aCallCharge As CallCharge = New CallCharge(aRow)

        ' The order of these four steps matters. The ObretroPrefix is stripped from the number
        ' first, and the time band lookup is filtered by that prefix. The global dial discount
        ' prefix is then stripped from what remains. Only then is the destination matched against
        ' the rest of the number. Reordering them changes which prefixes match.
        FindObretroPrefix(aCallCharge)
        FindTimeBand(aCallCharge)
        FindGlobalDialDiscount(aCallCharge)
        FindDestination(aCallCharge)

        '          Find MinimumCallDuration, 
        '          Find MinimumCallCharge,
        '          Find DefaultBillingTypeMarkup,
        If aCallCharge.ResultCode = enumCalculateResultCode.NotBeenProcessed Then
            ' Minimums and the default markup are keyed by the BillingTypeID that FindDestination
            ' set, so they run only while ResultCode is still NotBeenProcessed. A destination
            ' error skips all three, leaving the call with no minimum or markup stamps.
            FindMinimumCallDuration(aCallCharge)
            FindMinimumCallCharge(aCallCharge)
            FindDefaultBillingTypeMarkUp(aCallCharge)
        End If
    End Sub

    ''' <summary>
    ''' Assigns site and client to each call still at ResultCode 0. The checks run in a fixed order
    ''' and the first that applies decides. An unknown extension sets 2, a free trial allocation
    ''' sets 7 and a team allocation sets 8. Otherwise the number of extension allocations decides:
    ''' more than one sets 4, none sets 3, and exactly one keeps 0 and fills site, client and client
    ''' code.
    ''' </summary>
    Private Sub AllocateExtension()
        For Each aRow As CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge
            Dim aCallCharge As New CallCharge(aRow)
            If aCallCharge.ResultCode = 0 Then

                ' A call whose Extension is not in the extension view for this location stops here
                ' with empty site and client.
                Dim aExtension As Extension = GetExtension(aCallCharge.Extension)
                If aExtension Is Nothing Then
                    aCallCharge.SiteID = String.Empty
                    aCallCharge.ClientID = String.Empty
                    aCallCharge.ClientCode = String.Empty
                    aCallCharge.ResultCode = 2
                    Continue For
                End If
                ' A free trial allocation takes precedence over team and normal allocations, and
                ' only the site is recorded.
                Dim aFreeTrialExtensionAllocation As FreeTrialExtensionAllocation = aCallCharge.GetFreeTrialExtensionAllocation
                If aFreeTrialExtensionAllocation IsNot Nothing Then
                    aCallCharge.SiteID = aFreeTrialExtensionAllocation.Site.SiteID
                    aCallCharge.ClientID = String.Empty
                    aCallCharge.ClientCode = String.Empty
                    aCallCharge.ResultCode = 7
                    Continue For
                End If

                ' A team allocation records the site and CBSCode but leaves the client empty.
                Dim aTeamExtensionAllocation As TeamExtensionAllocation = aCallCharge.GetTeamExtensionAllocation
                If aTeamExtensionAllocation IsNot Nothing Then
                    aCallCharge.SiteID = aTeamExtensionAllocation.Site.SiteID
                    aCallCharge.CBSCode = aTeamExtensionAllocation.CBSCode
                    aCallCharge.ClientID = String.Empty
                    aCallCharge.ClientCode = String.Empty
                    aCallCharge.ResultCode = 8
                    Continue For
                End If

                ' Counting first keeps an extension allocated to several clients from being billed
                ' to any one of them.
                Dim aExtensionAllocationListCount As Integer = aCallCharge.GetExtensionAllocationListCount
                If aExtensionAllocationListCount > 1 Then
                    aCallCharge.SiteID = String.Empty
                    aCallCharge.ClientID = String.Empty
                    aCallCharge.ClientCode = String.Empty
                    aCallCharge.ResultCode = 4
                ElseIf aExtensionAllocationListCount = 1 Then
                    ' Only this branch leaves ResultCode at 0, so only these calls reach
                    ' FindSpecialLevelItems.
                    Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation()
                    aCallCharge.SiteID = aExtensionAllocation.Client.Site.SiteID
                    aCallCharge.ClientID = aExtensionAllocation.Client.ClientID
                    aCallCharge.ClientCode = aExtensionAllocation.Client.ClientCode
                    aCallCharge.ResultCode = 0
                ElseIf aExtensionAllocationListCount = 0 Then
                    aCallCharge.SiteID = String.Empty
                    aCallCharge.ClientID = String.Empty
                    aCallCharge.ClientCode = String.Empty
                    aCallCharge.ResultCode = 3
                End If

            End If

        Next
    End Sub

#Region "Stamp Mirroring Tables"
    ''' <summary>
    ''' Each stamp row carries CurrentBillingPeriod.PeriodCode and this LocationCode. Prefix, time
    ''' band type and billing type stamps copy every row of their tables, whereas time band stamps
    ''' copy only this location's bands.
    ''' </summary>
    Private Sub StampAllMirror()
        CreateObretroPrefixStamp()
        CreateTimeBandTypeStamp()
        CreateTimeBandStamp()
        CreateBillingTypeStamp()
    End Sub
    ''' <summary>
    ''' Copies every prefix in the table in table order, with no location filter. That order is the
    ''' order FindObretroPrefix tries them.
    ''' </summary>
    Private Sub CreateObretroPrefixStamp()
        For Each aRow As CBSDataSet.tblObretroPrefixRow In MyZALDEZOData.tblObretroPrefix
            Dim aStampRow As CBSCallDataSet.tblObretroPrefixStampRow
            aStampRow = MyZALDEZOCallData.tblObretroPrefixStamp.NewtblObretroPrefixStampRow
            aStampRow.PeriodCode = CurrentBillingPeriod.PeriodCode
            aStampRow.LocationCode = Me.LocationCode

            aStampRow.Prefix = aRow.Prefix
            aStampRow.Name = aRow.Name

            MyZALDEZOCallData.tblObretroPrefixStamp.Rows.Add(aStampRow)
        Next
    End Sub
    ''' <summary>
    ''' Copies every time band type row with its name for this period and location.
    ''' </summary>
    Private Sub CreateTimeBandTypeStamp()
        For Each aRow As CBSDataSet.tblTimeBandTypeRow In MyZALDEZOData.tblTimeBandType
            Dim aStampRow As CBSCallDataSet.tblTimeBandTypeStampRow
            aStampRow = MyZALDEZOCallData.tblTimeBandTypeStamp.NewtblTimeBandTypeStampRow
            aStampRow.TimeBandTypeID = aRow.TimeBandTypeID
            aStampRow.Name = aRow.Name

            aStampRow.PeriodCode = CurrentBillingPeriod.PeriodCode
            aStampRow.LocationCode = Me.LocationCode

            MyZALDEZOCallData.tblTimeBandTypeStamp.Rows.Add(aStampRow)
        Next
    End Sub
    ''' <summary>
    ''' Uses GetTimeBand, so only this location's bands are stamped. The prefix is stored as its
    ''' Prefix text, which GetTimeBandStamp later compares with the call's ObretroPrefix.
    ''' </summary>
    Private Sub CreateTimeBandStamp()
        For Each aRow As TimeBand In GetTimeBand()
            Dim aStampRow As CBSCallDataSet.tblTimeBandStampRow
            aStampRow = MyZALDEZOCallData.tblTimeBandStamp.NewtblTimeBandStampRow

            aStampRow.TimeBandID = aRow.TimeBandID

            aStampRow.PeriodCode = CurrentBillingPeriod.PeriodCode
            aStampRow.LocationCode = Me.LocationCode

            aStampRow.TimeBandTypeID = aRow.TimeBandTypeID
            aStampRow.ObretroPrefix = aRow.ObretroPrefix.Prefix
            aStampRow.StartTime = aRow.StartTime
            aStampRow.StartDayOfWeekIndex = aRow.StartDayOfWeekIndex
            aStampRow.EndTime = aRow.EndTime
            aStampRow.EndDayOfWeekIndex = aRow.EndDayOfWeekIndex

            MyZALDEZOCallData.tblTimeBandStamp.Rows.Add(aStampRow)
        Next
    End Sub
    ''' <summary>
    ''' Copies every billing type row with its name for this period and location.
    ''' </summary>
    Private Sub CreateBillingTypeStamp()
        For Each aRow As CBSDataSet.tblBillingTypeRow In MyZALDEZOData.tblBillingType
            Dim aStampRow As CBSCallDataSet.tblBillingTypeStampRow
            aStampRow = MyZALDEZOCallData.tblBillingTypeStamp.NewtblBillingTypeStampRow
            aStampRow.BillingTypeID = aRow.BillingTypeID
            aStampRow.Name = aRow.Name

            aStampRow.PeriodCode = CurrentBillingPeriod.PeriodCode
            aStampRow.LocationCode = Me.LocationCode

            MyZALDEZOCallData.tblBillingTypeStamp.Rows.Add(aStampRow)
        Next
    End Sub
#End Region

#Region "FindObretroPrefix"
    ''' <summary>
    ''' Tests each prefix stamp in table order and takes the first non-empty prefix that starts the
    ''' number, then cuts it off. Example: with a stamp "9", "9012345" becomes prefix "9" and number
    ''' "012345". The first match wins even when a longer prefix would also match. With no match the
    ''' prefix is set empty and the number is left whole.
    ''' </summary>
    Private Sub FindObretroPrefix(ByRef aCallCharge As CallCharge)
        For Each aObretroPrefixStamp As ObretroPrefixStamp In GetObretroPrefixStamp()
            If aObretroPrefixStamp.Prefix IsNot String.Empty AndAlso _
                aCallCharge.NumberDialed.StartsWith(aObretroPrefixStamp.Prefix) Then
                aCallCharge.ObretroPrefix = aObretroPrefixStamp.Prefix
                aCallCharge.NumberDialed = aCallCharge.NumberDialed.Substring(aCallCharge.ObretroPrefix.Length)
                Exit Sub
            End If
        Next
        aCallCharge.ObretroPrefix = String.Empty
    End Sub
#End Region

#Region "FindTimeBand"
    ''' <summary>
    ''' Takes the first band stamp for the call's prefix whose IsInTimeRange accepts the origination
    ''' time. If none does, TimeBandID is not assigned.
    ''' </summary>
    Private Sub FindTimeBand(ByRef aCallCharge As CallCharge)
        For Each aTimeBandStamp As TimeBandStamp In GetTimeBandStamp(aCallCharge.ObretroPrefix)
            If aTimeBandStamp.IsInTimeRange(aCallCharge.DateTimeOrigination) Then
                aCallCharge.TimeBandID = aTimeBandStamp.TimeBandID
                Exit Sub
            End If
        Next
    End Sub
#End Region

#Region "FindGlobalDialDiscount"
    Private Sub FindGlobalDialDiscount(ByRef aCallCharge As CallCharge)
        ' The discount prefix is matched against the number after the ObretroPrefix has been
        ' removed.
        Dim aLocationGlobalDialDiscount As LocationGlobalDialDiscount = FindGlobalDialDiscount(aCallCharge.NumberDialed)
        If Not aLocationGlobalDialDiscount Is Nothing Then
            ' The matched prefix is cut off the number so the destination search sees only the
            ' rest. Example: discount prefix "1" on "1234" leaves "234". The stamp records the
            ' rate and prefix, and SummarizeCallCharge multiplies the charge by that rate.
            aCallCharge.NumberDialed = aCallCharge.NumberDialed.Substring(aLocationGlobalDialDiscount.Prefix.Length)
            'Create GlobalDialDiscount Stamp
            aCallCharge.CreateGlobalDialDiscountStamp(aLocationGlobalDialDiscount.Rate, 4, aLocationGlobalDialDiscount.Prefix)
        End If
    End Sub
#End Region

#Region "FindDestination "
    ''' <summary>
    ''' The first layer that matches sets BillingTypeID, Destination and one key field.
    ''' FindDefaultRate later tests that key field to choose the rate table.
    ''' DestinationNotFoundError is set when a layer commits without a match or when nothing matches
    ''' at all.
    ''' </summary>
    Private Sub FindDestination(ByRef aCallCharge As CallCharge)
        'Search for NationalServicePrefix first
        Dim aNationalServicePrefix As NationalServicePrefix = Me.City.Country.FindNationalServicePrefix(aCallCharge.NumberDialed)
        If Not aNationalServicePrefix Is Nothing Then
            ' A national service match sets NationalServiceID, which makes FindDefaultRate use the
            ' national service rate table.
            aCallCharge.BillingTypeID = aNationalServicePrefix.NationalService.BillingTypeID
            aCallCharge.Destination = aNationalServicePrefix.Name
            aCallCharge.NationalServiceID = aNationalServicePrefix.NationalServiceID
        Else
            'Then, Find destination from LocationService
            Dim aLocationService As LocationService = GetLocationService(aCallCharge.NumberDialed)
            If Not aLocationService Is Nothing Then
                ' A location service match sets LocationServiceDialNumber, the key FindDefaultRate
                ' tests second.
                aCallCharge.BillingTypeID = aLocationService.BillingTypeID
                aCallCharge.Destination = aLocationService.Name
                aCallCharge.LocationServiceDialNumber = aLocationService.DialNumber
            Else
                'Find destination from global dialing plan
                For Each aInternationalDialPrefixRow As CBSDataSet.tblInternationalDialPrefixRow In MyZALDEZOData.tblInternationalDialPrefix.Select("", "Prefix DESC")
                    If aCallCharge.NumberDialed.StartsWith(aInternationalDialPrefixRow.Prefix) Then
                        'this is a international call
                        Dim NumberDialed As String = aCallCharge.NumberDialed.Substring(aInternationalDialPrefixRow.Prefix.Length)
                        ' Region prefixes are global and are also tried longest first. The first
                        ' region that starts the remaining number is used.
                        For Each aRegionPrefixRow As CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select("", "RegionPrefix DESC")
                            If NumberDialed.StartsWith(aRegionPrefixRow.RegionPrefix) Then
                                aCallCharge.BillingTypeID = aRegionPrefixRow.BillingTypeID
                                ' The country code is cleared before the country lookup, so the
                                ' empty test after the area loop tells whether any country was
                                ' found.
                                aCallCharge.ISOCountryCode = String.Empty
                                Dim aISOCountry As ISOCountry = ZALDEZOSystem.GetISOCountry(aRegionPrefixRow.ISOCountryCode)
                                If Not aISOCountry Is Nothing Then
                                    aCallCharge.Destination = aISOCountry.CountryName
                                    aCallCharge.ISOCountryCode = aISOCountry.ISOCountryCode
                                End If
                                ' The region prefix is cut off before area prefixes are tried.
                                ' Example: "4412345" with region "44" leaves "12345" for the area
                                ' search.
                                NumberDialed = NumberDialed.Substring(aRegionPrefixRow.RegionPrefix.Length)
                                ' Only areas of the matched region are tried, longest first. An
                                ' area match overrides the billing type, destination and country
                                ' taken from the region, sets AreaID and ends the search.
                                For Each aAreaPrefixRow As CBSDataSet.tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select("RegionPrefix = '" & aRegionPrefixRow.RegionPrefix & "'", "AreaPrefix DESC")
                                    If NumberDialed.StartsWith(aAreaPrefixRow.AreaPrefix) Then
                                        aCallCharge.BillingTypeID = aAreaPrefixRow.tblAreaRow.BillingTypeID
                                        aCallCharge.Destination = aAreaPrefixRow.tblAreaRow.Name
                                        aCallCharge.ISOCountryCode = aAreaPrefixRow.tblAreaRow.ISOCountryCode
                                        aCallCharge.AreaID = aAreaPrefixRow.tblAreaRow.AreaID
                                        Exit Sub
                                    End If
                                Next
                                ' When no area matched, a known country keeps the call as a
                                ' country call without AreaID; without a country the destination
                                ' is an error.
                                If aCallCharge.ISOCountryCode = String.Empty Then
                                    aCallCharge.ResultCode = enumCalculateResultCode.DestinationNotFoundError
                                End If
                                Exit Sub
                            End If
                        Next
                        ' An international prefix with no matching region is an error.
                        aCallCharge.ResultCode = enumCalculateResultCode.DestinationNotFoundError
                        Exit Sub

                    End If
                Next
                'find national destinations
                For Each aNationalPrefixRow As CBSDataSet.tblNationalPrefixRow In MyZALDEZOData.tblNationalPrefix.Select("LocationCode = '" & Me.LocationCode & "'", "Prefix DESC")
                    If aCallCharge.NumberDialed.StartsWith(aNationalPrefixRow.Prefix) Then
                        aCallCharge.BillingTypeID = aNationalPrefixRow.tblNationalCallTypeRow.BillingTypeID
                        aCallCharge.NationalCallTypeID = aNationalPrefixRow.NationalCallTypeID
                        aCallCharge.Destination = aNationalPrefixRow.Name
                        Exit Sub
                    End If
                Next
                ' Nothing matched in any layer.
                aCallCharge.ResultCode = enumCalculateResultCode.DestinationNotFoundError
            End If
        End If
    End Sub
#End Region

#Region "FindMinimumCallDuration"

    ''' <summary>
    ''' Compares the real Duration with the minimum. Shorter calls get ChargeableDuration 0, which
    ''' SummarizeCallCharge turns into a charge of 0. Example: with minimum 5, duration 3 gives 0,
    ''' and duration 5 or more keeps the full duration. The stamp is created whenever a minimum
    ''' exists, whether or not the call met it.
    ''' </summary>
    Private Sub FindMinimumCallDuration(ByRef aCallCharge As CallCharge)
        Dim aLocationMimimumCallDuration As LocationMinimumCallDuration = GetLocationMinimumCallDuration(aCallCharge.ObretroPrefix, aCallCharge.BillingTypeID)
        If Not aLocationMimimumCallDuration Is Nothing Then
            If aCallCharge.Duration >= aLocationMimimumCallDuration.Duration Then
                aCallCharge.ChargeableDuration = aCallCharge.Duration
            Else
                aCallCharge.ChargeableDuration = 0
            End If
            aCallCharge.CreateMinimumCallDurationStamp(aLocationMimimumCallDuration.Duration)
        End If
    End Sub
#End Region

#Region "FindMinimumCallCharge"
    ''' <summary>
    ''' Only records the minimum as a stamp. SummarizeCallCharge raises a smaller charge to it after
    ''' the discount and markup have been applied.
    ''' </summary>
    Private Sub FindMinimumCallCharge(ByRef aCallCharge As CallCharge)
        Dim aLocationMinimumCallCharge As LocationMinimumCallCharge = GetLocationMinimumCallCharge(aCallCharge.ObretroPrefix, aCallCharge.BillingTypeID)
        If Not aLocationMinimumCallCharge Is Nothing Then
            aCallCharge.CreateMinimumCallChargeStamp(aLocationMinimumCallCharge.Amount)
        End If
    End Sub
#End Region

#Region "FinddefaultBillingTypeMarkUp"
    ''' <summary>
    ''' Default markup for the location, stamped with level argument 4. FindSpecialBillingTypeMarkUp
    ''' may later upsert the same call's stamp with 1 or 2.
    ''' </summary>
    Private Sub FindDefaultBillingTypeMarkUp(ByRef aCallCharge As CallCharge)
        Dim aLocationBillingTypeMarkUp As LocationBillingTypeMarkUp = GetLocationBillingTypeMarkUp(aCallCharge.ObretroPrefix, aCallCharge.BillingTypeID)
        If Not aLocationBillingTypeMarkUp Is Nothing Then
            aCallCharge.UpsertBillingTypeMarkupStamp(4, aLocationBillingTypeMarkUp.Rate)
        End If
    End Sub
    ''' <summary>
    ''' For allocated calls, an extension markup is used first, and a client markup otherwise. When
    ''' neither exists, the default stamp set during call charge creation stays.
    ''' </summary>
    Private Sub FindSpecialBillingTypeMarkUp(ByRef aCallCharge As CallCharge)
        Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation
        If Not aExtensionAllocation Is Nothing Then
            'Extension 
            Dim aExtensionBillingTypeMarkUp As ExtensionBillingTypeMarkUp = aExtensionAllocation.GetExtensionBillingTypeMarkUp(aCallCharge.ObretroPrefix, aCallCharge.BillingTypeID)
            If Not aExtensionBillingTypeMarkUp Is Nothing Then
                aCallCharge.UpsertBillingTypeMarkupStamp(1, aExtensionBillingTypeMarkUp.Rate)
            Else
                'Client
                Dim aClientBillingTypeMarkUp As ClientBillingTypeMarkUp = aExtensionAllocation.Client.GetClientBillingTypeMarkUp(aCallCharge.ObretroPrefix, aCallCharge.BillingTypeID)
                If Not aClientBillingTypeMarkUp Is Nothing Then
                    aCallCharge.UpsertBillingTypeMarkupStamp(2, aClientBillingTypeMarkUp.Rate)
                Else
                    'Location Default markup should have been stamped previously
                End If
            End If
        Else
            'Not allocated
        End If
    End Sub
#End Region

#Region "FindRate"
    ''' <summary>
    ''' Picks the rate table from whichever key FindDestination filled, tested in this order:
    ''' national service, location service, country, national call type. A call with none of these
    ''' keys gets no rate stamp and no error here.
    ''' </summary>
    Private Sub FindDefaultRate(ByRef aCallCharge As CallCharge)
        If Not aCallCharge.IsNationalServiceIDNull Then
            FindDefaultNationalServiceRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsLocationServiceDialNumberNull Then
            FindDefaultLocationServiceRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsISOCountryCodeNull Then
            FindDefaultCountryRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsNationalCallTypeIDNull Then
            FindDefaultNationalRate(aCallCharge)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same key order as FindDefaultRate, but each branch looks for extension and client level
    ''' rates that replace the default stamp.
    ''' </summary>
    Private Sub FindSpecialRate(ByRef aCallCharge As CallCharge)
        If Not aCallCharge.IsNationalServiceIDNull Then
            FindNationalServiceRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsLocationServiceDialNumberNull Then
            FindLocationServiceRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsISOCountryCodeNull Then
            FindCountryRate(aCallCharge)
            Exit Sub
        ElseIf Not aCallCharge.IsNationalCallTypeIDNull Then
            FindNationalRate(aCallCharge)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Location default for a national service. The stamp gets level argument 4 and category
    ''' argument 4, followed by one custom rate stamp per custom rate in the order returned. When no
    ''' rate exists, RateNotFoundError is set.
    ''' </summary>
    Private Sub FindDefaultNationalServiceRate(ByRef aCallCharge As CallCharge)
        Dim aNationalServiceRate As NationalServiceRate = GetNationalServiceRate(aCallCharge.NationalServiceID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
        If Not aNationalServiceRate Is Nothing Then
            aCallCharge.CreateRateStamp(4, 4, aNationalServiceRate.NationalService.Name, aNationalServiceRate.CapAmount, aNationalServiceRate.IsCapAmountNull, aNationalServiceRate.Unit, aNationalServiceRate.Rate, aNationalServiceRate.ConnectionFee)
            For Each aNationalServiceCustomRate As NationalServiceCustomRate In aNationalServiceRate.GetNationalServiceCustomRate()
                aCallCharge.CreateCuatomRateStamp(aNationalServiceCustomRate.Sequence, aNationalServiceCustomRate.Unit, aNationalServiceCustomRate.Rate, aNationalServiceCustomRate.Interval)
            Next
        Else

            aCallCharge.ResultCode = enumCalculateResultCode.RateNotFoundError
        End If
    End Sub

    ''' <summary>
    ''' Extension rate first, then client rate. The default stamp is removed only when one of these
    ''' is found, so a call with neither keeps its default. Unallocated calls are left unchanged.
    ''' </summary>
    Private Sub FindNationalServiceRate(ByRef aCallCharge As CallCharge)
        '  if this is extension level, find Extension rate
        Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation
        If Not aExtensionAllocation Is Nothing Then
            'Extension
            Dim aExtensionNationalServiceRate As ExtensionNationalServiceRate = aExtensionAllocation.GetExtensionNationalServiceRate(aCallCharge.NationalServiceID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aExtensionNationalServiceRate Is Nothing Then
                ' Removing first keeps a single rate stamp on the call when a more specific rate
                ' replaces the default.
                aCallCharge.RemoveRateStamp()
                aCallCharge.CreateRateStamp(1, 4, aExtensionNationalServiceRate.NationalService.Name, aExtensionNationalServiceRate.CapAmount, aExtensionNationalServiceRate.IsCapAmountNull, aExtensionNationalServiceRate.Unit, aExtensionNationalServiceRate.Rate, aExtensionNationalServiceRate.ConnectionFee)
                For Each aExtensionCountryCustomRate As ExtensionNationalServiceCustomRate In aExtensionNationalServiceRate.GetExtensionNationalServiceCustomRate()
                    aCallCharge.CreateCuatomRateStamp(aExtensionCountryCustomRate.Sequence, aExtensionCountryCustomRate.Unit, aExtensionCountryCustomRate.Rate, aExtensionCountryCustomRate.Interval)
                Next
            Else
                'client
                Dim aClientNationalServiceRate As ClientNationalServiceRate = aExtensionAllocation.Client.GetClientNationalServiceRate(aCallCharge.NationalServiceID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
                If Not aClientNationalServiceRate Is Nothing Then
                    aCallCharge.RemoveRateStamp()
                    aCallCharge.CreateRateStamp(2, 4, aClientNationalServiceRate.NationalService.Name, aClientNationalServiceRate.CapAmount, aClientNationalServiceRate.IsCapAmountNull, aClientNationalServiceRate.Unit, aClientNationalServiceRate.Rate, aClientNationalServiceRate.ConnectionFee)

                    For Each aClientCountryCustomRate As ClientNationalServiceCustomRate In aClientNationalServiceRate.GetClientNationalServiceCustomRate()
                        aCallCharge.CreateCuatomRateStamp(aClientCountryCustomRate.Sequence, aClientCountryCustomRate.Unit, aClientCountryCustomRate.Rate, aClientCountryCustomRate.Interval)
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Default rate for a location service, stamped with level 4 and category argument 5, plus its
    ''' custom rate stamps. When no rate is found, RateNotFoundError is set.
    ''' </summary>
    Private Sub FindDefaultLocationServiceRate(ByRef aCallCharge As CallCharge)

        Dim aLocationServiceRate As LocationServiceRate = GetLocationServiceRate(aCallCharge.LocationServiceDialNumber, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
        If Not aLocationServiceRate Is Nothing Then
            '  Find default rate 
            aCallCharge.CreateRateStamp(4, 5, aLocationServiceRate.LocationService.Name, aLocationServiceRate.CapAmount, aLocationServiceRate.IsCapAmountNull, aLocationServiceRate.Unit, aLocationServiceRate.Rate, aLocationServiceRate.ConnectionFee)
            For Each aCountryCustomRate As LocationServiceCustomRate In aLocationServiceRate.GetLocationServiceCustomRate
                aCallCharge.CreateCuatomRateStamp(aCountryCustomRate.Sequence, aCountryCustomRate.Unit, aCountryCustomRate.Rate, aCountryCustomRate.Interval)
            Next
        Else
            aCallCharge.ResultCode = enumCalculateResultCode.RateNotFoundError
        End If

    End Sub

    ''' <summary>
    ''' Same extension-then-client fallback as FindNationalServiceRate, keyed by the service dial
    ''' number.
    ''' </summary>
    Private Sub FindLocationServiceRate(ByRef aCallCharge As CallCharge)
        '  if this is extension level, find Extension rate
        Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation
        If Not aExtensionAllocation Is Nothing Then
            'Extension
            Dim aExtensionLocationServiceRate As ExtensionLocationServiceRate = aExtensionAllocation.GetExtensionLocationServiceRate(aCallCharge.LocationServiceDialNumber, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aExtensionLocationServiceRate Is Nothing Then
                aCallCharge.RemoveRateStamp()
                aCallCharge.CreateRateStamp(1, 5, aExtensionLocationServiceRate.LocationService.Name, aExtensionLocationServiceRate.CapAmount, aExtensionLocationServiceRate.IsCapAmountNull, aExtensionLocationServiceRate.Unit, aExtensionLocationServiceRate.Rate, aExtensionLocationServiceRate.ConnectionFee)
                For Each aExtensionCountryCustomRate As ExtensionLocationServiceCustomRate In aExtensionLocationServiceRate.GetExtensionLocationServiceCustomRate()
                    aCallCharge.CreateCuatomRateStamp(aExtensionCountryCustomRate.Sequence, aExtensionCountryCustomRate.Unit, aExtensionCountryCustomRate.Rate, aExtensionCountryCustomRate.Interval)
                Next
            Else
                'client
                Dim aClientLocationServiceRate As ClientLocationServiceRate = aExtensionAllocation.Client.GetClientLocationServiceRate(aCallCharge.LocationServiceDialNumber, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
                If Not aClientLocationServiceRate Is Nothing Then
                    aCallCharge.RemoveRateStamp()
                    aCallCharge.CreateRateStamp(2, 5, aClientLocationServiceRate.LocationService.Name, aClientLocationServiceRate.CapAmount, aClientLocationServiceRate.IsCapAmountNull, aClientLocationServiceRate.Unit, aClientLocationServiceRate.Rate, aClientLocationServiceRate.ConnectionFee)

                    For Each aClientCountryCustomRate As ClientLocationServiceCustomRate In aClientLocationServiceRate.GetClientLocationServiceCustomRate()
                        aCallCharge.CreateCuatomRateStamp(aClientCountryCustomRate.Sequence, aClientCountryCustomRate.Unit, aClientCountryCustomRate.Rate, aClientCountryCustomRate.Interval)
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tries, in order, the area rate when FindDestination set AreaID, then the rate for the call's
    ''' country code, then the rate stored under "00". Each hit creates the stamp with level 4 and
    ''' returns. Example: an area call whose area has no rate falls through to its country rate.
    ''' When all three miss, RateNotFoundError is set.
    ''' </summary>
    Private Sub FindDefaultCountryRate(ByRef aCallCharge As CallCharge)
        '          Find default rate 
        'Find area rate first, then country rate
        If Not aCallCharge.IsAreaIDNull Then
            Dim aAreaRate As AreaRate = GetAreaRate(aCallCharge.AreaID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aAreaRate Is Nothing Then
                aCallCharge.CreateRateStamp(4, 2, aAreaRate.Area.Name, aAreaRate.CapAmount, aAreaRate.IsCapAmountNull, aAreaRate.Unit, aAreaRate.Rate, aAreaRate.ConnectionFee)
                For Each aAreaCustomRate As AreaCustomRate In aAreaRate.GetAreaCustomRate
                    aCallCharge.CreateCuatomRateStamp(aAreaCustomRate.Sequence, aAreaCustomRate.Unit, aAreaCustomRate.Rate, aAreaCustomRate.Interval)
                Next
                Exit Sub
            End If
        End If

        Dim aCountryRate As CountryRate = GetCountryRate(aCallCharge.ISOCountryCode, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
        If Not aCountryRate Is Nothing Then
            '  Find default rate 
            aCallCharge.CreateRateStamp(4, 1, aCountryRate.ISOCountry.CountryName, aCountryRate.CapAmount, aCountryRate.IsCapAmountNull, aCountryRate.Unit, aCountryRate.Rate, aCountryRate.ConnectionFee)
            For Each aCountryCustomRate As CountryCustomRate In aCountryRate.GetCountryCustomRate
                aCallCharge.CreateCuatomRateStamp(aCountryCustomRate.Sequence, aCountryCustomRate.Unit, aCountryCustomRate.Rate, aCountryCustomRate.Interval)
            Next
        Else
            'look for default rate
            Dim aDefaultCountryRate As CountryRate = GetCountryRate("00", aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aDefaultCountryRate Is Nothing Then
                aCallCharge.CreateRateStamp(4, 1, aDefaultCountryRate.ISOCountry.CountryName, aDefaultCountryRate.CapAmount, aDefaultCountryRate.IsCapAmountNull, aDefaultCountryRate.Unit, aDefaultCountryRate.Rate, aDefaultCountryRate.ConnectionFee)
                For Each aCountryCustomRate As CountryCustomRate In aDefaultCountryRate.GetCountryCustomRate
                    aCallCharge.CreateCuatomRateStamp(aCountryCustomRate.Sequence, aCountryCustomRate.Unit, aCountryCustomRate.Rate, aCountryCustomRate.Interval)
                Next
            Else
                'System error, we need to rectify MELDATIX country
                aCallCharge.ResultCode = enumCalculateResultCode.RateNotFoundError
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs only for allocated calls. Level argument 1 marks extension rates and 2 client rates,
    ''' with category argument 2 for area rates and 1 for country rates. When no lookup hits, the
    ''' default stamp from FindDefaultCountryRate stays.
    ''' </summary>
    Private Sub FindCountryRate(ByRef aCallCharge As CallCharge)
        'Extension level first: area rate, country rate, then default country rate
        'Then client level: area rate, country rate, then default country rate
        Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation
        If Not aExtensionAllocation Is Nothing Then
            'Extension
            If Not aCallCharge.IsAreaIDNull Then
                Dim aExtensionAreaRate As ExtensionAreaRate = aExtensionAllocation.GetExtensionAreaRate(aCallCharge.AreaID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
                If Not aExtensionAreaRate Is Nothing Then
                    aCallCharge.RemoveRateStamp()
                    aCallCharge.CreateRateStamp(1, 2, aExtensionAreaRate.Area.Name, aExtensionAreaRate.CapAmount, aExtensionAreaRate.IsCapAmountNull, aExtensionAreaRate.Unit, aExtensionAreaRate.Rate, aExtensionAreaRate.ConnectionFee)
                    For Each aAreaCustomRate As ExtensionAreaCustomRate In aExtensionAreaRate.GetExtensionAreaCustomRate()
                        aCallCharge.CreateCuatomRateStamp(aAreaCustomRate.Sequence, aAreaCustomRate.Unit, aAreaCustomRate.Rate, aAreaCustomRate.Interval)
                    Next
                    Exit Sub
                End If
            End If
            Dim aExtensionCountryRate As ExtensionCountryRate = aExtensionAllocation.GetExtensionCountryRate(aCallCharge.ISOCountryCode, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aExtensionCountryRate Is Nothing Then
                aCallCharge.RemoveRateStamp()
                aCallCharge.CreateRateStamp(1, 1, aExtensionCountryRate.ISOCountry.CountryName, aExtensionCountryRate.CapAmount, aExtensionCountryRate.IsCapAmountNull, aExtensionCountryRate.Unit, aExtensionCountryRate.Rate, aExtensionCountryRate.ConnectionFee)
                For Each aExtensionCountryCustomRate As ExtensionCountryCustomRate In aExtensionCountryRate.GetExtensionCountryCustomRate()
                    aCallCharge.CreateCuatomRateStamp(aExtensionCountryCustomRate.Sequence, aExtensionCountryCustomRate.Unit, aExtensionCountryCustomRate.Rate, aExtensionCountryCustomRate.Interval)
                Next
                Exit Sub
            End If
            'Didnt find country with ISOCountry
            'Find country rate with zero iosCountry
            Dim aExtensionCountryRate00 As ExtensionCountryRate = aExtensionAllocation.GetExtensionCountryRate("00", aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aExtensionCountryRate00 Is Nothing Then
                aCallCharge.CreateRateStamp(1, 1, aExtensionCountryRate00.ISOCountry.CountryName, aExtensionCountryRate00.CapAmount, aExtensionCountryRate00.IsCapAmountNull, aExtensionCountryRate00.Unit, aExtensionCountryRate00.Rate, aExtensionCountryRate00.ConnectionFee)
                For Each aExtensionCountryCustomRate As ExtensionCountryCustomRate In aExtensionCountryRate00.GetExtensionCountryCustomRate()
                    aCallCharge.CreateCuatomRateStamp(aExtensionCountryCustomRate.Sequence, aExtensionCountryCustomRate.Unit, aExtensionCountryCustomRate.Rate, aExtensionCountryCustomRate.Interval)
                Next
                Exit Sub
            End If

            If Not aCallCharge.IsAreaIDNull Then
                Dim aClientAreaRate As ClientAreaRate = aExtensionAllocation.Client.GetClientAreaRate(aCallCharge.AreaID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
                If Not aClientAreaRate Is Nothing Then

                    aCallCharge.RemoveRateStamp()
                    aCallCharge.CreateRateStamp(2, 2, aClientAreaRate.Area.Name, aClientAreaRate.CapAmount, aClientAreaRate.IsCapAmountNull, aClientAreaRate.Unit, aClientAreaRate.Rate, aClientAreaRate.ConnectionFee)
                    For Each aAreaCustomRate As ClientAreaCustomRate In aClientAreaRate.GetClientAreaCustomRate
                        aCallCharge.CreateCuatomRateStamp(aAreaCustomRate.Sequence, aAreaCustomRate.Unit, aAreaCustomRate.Rate, aAreaCustomRate.Interval)
                    Next

                    Exit Sub
                End If

            End If

            'Find Client countryrate
            Dim aClientCountryRate As ClientCountryRate = aExtensionAllocation.Client.GetClientCountryRate(aCallCharge.ISOCountryCode, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aClientCountryRate Is Nothing Then

                aCallCharge.RemoveRateStamp()
                aCallCharge.CreateRateStamp(2, 1, aClientCountryRate.ISOCountry.CountryName, aClientCountryRate.CapAmount, aClientCountryRate.IsCapAmountNull, aClientCountryRate.Unit, aClientCountryRate.Rate, aClientCountryRate.ConnectionFee)
                For Each aCountryCustomRate As ClientCountryCustomRate In aClientCountryRate.GetClientCountryCustomRate
                    aCallCharge.CreateCuatomRateStamp(aCountryCustomRate.Sequence, aCountryCustomRate.Unit, aCountryCustomRate.Rate, aCountryCustomRate.Interval)
                Next
                Exit Sub
            End If
            'Didnt find country with ISOCountry
            'Find country rate with zero iosCountry
            Dim aClientCountryRate00 As ClientCountryRate = aExtensionAllocation.Client.GetClientCountryRate("00", aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aClientCountryRate00 Is Nothing Then
                aCallCharge.CreateRateStamp(2, 1, aClientCountryRate00.ISOCountry.CountryName, aClientCountryRate00.CapAmount, aClientCountryRate00.IsCapAmountNull, aClientCountryRate00.Unit, aClientCountryRate00.Rate, aClientCountryRate00.ConnectionFee)
                For Each aCountryCustomRate As ClientCountryCustomRate In aClientCountryRate00.GetClientCountryCustomRate
                    aCallCharge.CreateCuatomRateStamp(aCountryCustomRate.Sequence, aCountryCustomRate.Unit, aCountryCustomRate.Rate, aCountryCustomRate.Interval)
                Next
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Default national rate, stamped with level 4 and category 3 plus its custom rates. When none
    ''' is found, RateNotFoundError is set.
    ''' </summary>
    Private Sub FindDefaultNationalRate(ByRef aCallCharge As CallCharge)
        '          Find default rate 
        Dim aNationalRate As NationalRate = GetNationalRate(aCallCharge.NationalCallTypeID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
        If Not aNationalRate Is Nothing Then
            aCallCharge.CreateRateStamp(4, 3, aNationalRate.NationalCallType.Name, aNationalRate.CapAmount, aNationalRate.IsCapAmountNull, aNationalRate.Unit, aNationalRate.Rate, aNationalRate.ConnectionFee)
            For Each aNationalCustomRate As NationalCustomRate In aNationalRate.GetNationalCustomRate
                aCallCharge.CreateCuatomRateStamp(aNationalCustomRate.Sequence, aNationalCustomRate.Unit, aNationalCustomRate.Rate, aNationalCustomRate.Interval)
            Next
        Else
            aCallCharge.ResultCode = enumCalculateResultCode.RateNotFoundError
        End If
    End Sub

    ''' <summary>
    ''' Extension national rate first, else client national rate, each replacing the default stamp.
    ''' With neither, the default stays.
    ''' </summary>
    Private Sub FindNationalRate(ByRef aCallCharge As CallCharge)
        '  if this is extension level, find Extension rate
        Dim aExtensionAllocation As ExtensionAllocation = aCallCharge.ExtensionAllocation()
        If Not aExtensionAllocation Is Nothing Then
            'Extension
            Dim aExtensionNationalRate As ExtensionNationalRate = aExtensionAllocation.GetExtensionNationalRate(aCallCharge.NationalCallTypeID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
            If Not aExtensionNationalRate Is Nothing Then
                aCallCharge.RemoveRateStamp()
                aCallCharge.CreateRateStamp(1, 3, aExtensionNationalRate.NationalCallType.Name, aExtensionNationalRate.CapAmount, aExtensionNationalRate.IsCapAmountNull, aExtensionNationalRate.Unit, aExtensionNationalRate.Rate, aExtensionNationalRate.ConnectionFee)
                For Each aExtensionNationalCustomRate As ExtensionNationalCustomRate In aExtensionNationalRate.GetExtensionNationalCustomRate()
                    aCallCharge.CreateCuatomRateStamp(aExtensionNationalCustomRate.Sequence, aExtensionNationalCustomRate.Unit, aExtensionNationalCustomRate.Rate, aExtensionNationalCustomRate.Interval)
                Next
            Else
                'client
                Dim aClientNationalRate As ClientNationalRate = aExtensionAllocation.Client.GetClientNationalRate(aCallCharge.NationalCallTypeID, aCallCharge.TimeBandTypeID, aCallCharge.ObretroPrefixStamp.Prefix)
                If Not aClientNationalRate Is Nothing Then
                    aCallCharge.RemoveRateStamp()
                    aCallCharge.CreateRateStamp(2, 3, aClientNationalRate.NationalCallType.Name, aClientNationalRate.CapAmount, aClientNationalRate.IsCapAmountNull, aClientNationalRate.Unit, aClientNationalRate.Rate, aClientNationalRate.ConnectionFee)
                    For Each aClientNationalCustomRate As ClientNationalCustomRate In aClientNationalRate.GetClientNationalCustomRate
                        aCallCharge.CreateCuatomRateStamp(aClientNationalCustomRate.Sequence, aClientNationalCustomRate.Unit, aClientNationalCustomRate.Rate, aClientNationalCustomRate.Interval)
                    Next
                End If
            End If
        End If

    End Sub
#End Region

#Region "Summarize"
    ''' <summary>
    ''' Computes amounts for calls whose ResultCode is 0, 3, 4, 7 or 8, in a fixed order: rate
    ''' amount for ChargeableDuration, times the discount rate, times the markup rate, raised to the
    ''' minimum charge, then lowered to the cap. Example: CallAmount 10.00 with discount 0.9 gives
    ''' 9.00, markup 1.2 gives 10.80, minimum 12 gives 12.00 and cap 11 gives 11.00, so a cap below
    ''' the minimum wins.
    ''' </summary>
    Private Sub SummarizeCallCharge()
        For Each aCallChargeRow As CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge
            Dim aCallCharge As New CallCharge(aCallChargeRow)
            If aCallCharge.ResultCode = 0 OrElse aCallCharge.ResultCode = 3 OrElse aCallCharge.ResultCode = 4 OrElse aCallCharge.ResultCode = 7 OrElse aCallCharge.ResultCode = 8 Then
                ' Calls cut to zero by the minimum duration are charged 0. They skip the minimum
                ' charge and the cap, keep their ResultCode and are not added to extension totals.
                If aCallCharge.ChargeableDuration = 0 Then
                    aCallCharge.ChargeAmount = 0D
                    Continue For
                End If
                aCallCharge.CallAmount = aCallCharge.GetRateStamp.GetAmount(aCallCharge.ChargeableDuration)
                ' CallAmount keeps the raw rated amount, while ChargeAmount carries the
                ' adjustments that follow.
                aCallCharge.ChargeAmount = aCallCharge.CallAmount


                'Global Dial Discount Stamp
                If Not aCallCharge.GetGlobalDialDiscountStamp Is Nothing Then
                    aCallCharge.ChargeAmount *= aCallCharge.GetGlobalDialDiscountStamp.Rate
                End If
                'BillingTypeMarkup Stamp
                If Not aCallCharge.GetBillingTypeMarkUpStamp Is Nothing Then
                    aCallCharge.ChargeAmount *= aCallCharge.GetBillingTypeMarkUpStamp.Rate
                End If
                'Minimum Call Charge Stamp
                If Not aCallCharge.GetMinimumCallChargeStamp Is Nothing Then
                    If aCallCharge.ChargeAmount < aCallCharge.GetMinimumCallChargeStamp.Amount Then
                        aCallCharge.ChargeAmount = aCallCharge.GetMinimumCallChargeStamp.Amount
                    End If
                End If
                'Cap Amount for National/Country/location/National Services
                If aCallCharge.GetRateStamp.IsCapAmountNull = False AndAlso aCallCharge.ChargeAmount > aCallCharge.GetRateStamp.CapAmount Then
                    aCallCharge.ChargeAmount = aCallCharge.GetRateStamp.CapAmount
                End If
                ' Only NotBeenProcessed becomes processed. Codes 3, 4, 7 and 8 keep their value
                ' even though their amounts are computed.
                If aCallCharge.ResultCode = enumCalculateResultCode.NotBeenProcessed Then
                    aCallCharge.ResultCode = enumCalculateResultCode.processed
                End If

            End If

            ' Only processed calls with an extension allocation add into an extension charge.
            If aCallCharge.ResultCode = enumCalculateResultCode.processed AndAlso Not aCallCharge.ExtensionAllocation Is Nothing Then
                Dim aExtensionCallCharge As ExtensionCallCharge = aCallCharge.GetExtensionCallCharge()
                aExtensionCallCharge.ChargeAmount += aCallCharge.ChargeAmount
            End If
        Next
    End Sub

    ''' <summary>
    ''' CaluculateTotalAmount runs before the extension's ChargeAmount is read, so the client
    ''' receives the extension's finished total.
    ''' </summary>
    Private Sub SummarizeExtensionCallCharge()
        For Each aExtensionCallChargeRow As CBSCallDataSet.tblExtensionCallChargeRow In MyZALDEZOCallData.tblExtensionCallCharge
            Dim aExtensionCallCharge As New ExtensionCallCharge(aExtensionCallChargeRow)
            aExtensionCallCharge.CaluculateTotalAmount()

            Dim aClientCallCharge As ClientCallCharge = aExtensionCallCharge.GetClientCallCharge()
            aClientCallCharge.ChargeAmount += aExtensionCallCharge.ChargeAmount
        Next

    End Sub

    ''' <summary>
    ''' Each client charge finalises its total from the extension sums added into it above.
    ''' </summary>
    Private Sub SummarizeClientCallCharge()
        For Each aClientCallChargeRow As CBSCallDataSet.tblClientCallChargeRow In MyZALDEZOCallData.tblClientCallCharge
            Dim aClientCallCharge As New ClientCallCharge(aClientCallChargeRow)
            aClientCallCharge.CaluculateTotalAmount()
        Next
    End Sub

#End Region

#End Region

#Region "CallDetailRecord"
    ''' <summary>
    ''' Tries this location's active translations with DigitFrom sorted descending as text, so a
    ''' longer DigitFrom sharing a start is tried first; "901" comes before "90". The first match
    ''' replaces its leading digits once. A number with no match is returned unchanged.
    ''' </summary>
    Private Function GetDigitTranslatedNumber(ByVal NumberDialed As String) As String
        For Each aDigitTranslation As CBSDataSet.tblDigitTranslationRow In MyZALDEZOData.tblDigitTranslation.Select("", "DigitFrom DESC")
            If aDigitTranslation.LocationCode = Me.LocationCode And aDigitTranslation.IsActive Then
                If NumberDialed.StartsWith(aDigitTranslation.DigitFrom) Then
                    Return aDigitTranslation.DigitTo & NumberDialed.Substring(aDigitTranslation.DigitFrom.Length)
                End If
            End If
        Next
        Return NumberDialed
    End Function
    ''' <summary>
    ''' Reads every prefix stamp row, in table order, which is the order FindObretroPrefix tests
    ''' them.
    ''' </summary>
    Private Function GetObretroPrefixStamp() As ArrayList
        Dim aArrayList As New ArrayList
        For Each aRow As CBSCallDataSet.tblObretroPrefixStampRow In MyZALDEZOCallData.tblObretroPrefixStamp.Select()
            aArrayList.Add(New ObretroPrefixStamp(aRow))
        Next
        Return aArrayList
    End Function
    ''' <summary>
    ''' Band stamps whose prefix text equals the call's prefix, in table order. FindTimeBand takes
    ''' the first one whose time range fits.
    ''' </summary>
    Public Function GetTimeBandStamp(ByVal ObretroPrefix As String) As ArrayList
        Dim aArrayList As New ArrayList
        For Each aRow As CBSCallDataSet.tblTimeBandStampRow In MyZALDEZOCallData.tblTimeBandStamp.Select()
            If aRow.ObretroPrefix = ObretroPrefix Then aArrayList.Add(New TimeBandStamp(aRow))
        Next
        Return aArrayList
    End Function

    ''' <summary>
    ''' Records are read oldest first, so a parent leg is buffered before its child legs arrive. The
    ''' branches are tested in order and the first that applies decides the call type. Any exception
    ''' raised while handling a record is caught and ignored, so that record adds no call data and
    ''' parsing goes on.
    ''' </summary>
    Public Sub parseCallDetailRecord()
        _myPilotPointBuffer = New ArrayList
        _myTransferCallBuffer = New ArrayList
        _myHostConfCallBuffer = New ArrayList

        For Each aRow As CCMCallDataSet.tblCallDetailRecordRow In MyCCMCallData.tblCallDetailRecord.Select("", "dateTimeOrigination ASC")
            Try
                Dim aCallDetailRecord As New CallDetailRecord(aRow)
                ' Global calls are checked first, so a record that would also fit a later test is
                ' still treated as list cost routing.
                If IsGlobalCall(aCallDetailRecord) Then
                    SetAsListCostRouting(aCallDetailRecord)
                ElseIf IsVoiceMailCall(aCallDetailRecord) Then
                    SetAsVoiceMailCall(aCallDetailRecord)
                ElseIf IsHandledByPilotPoint(aCallDetailRecord) Then
                    ' Pilot point parents are only buffered here. Their child leg later becomes
                    ' the billable call through SetAsBillablePilotPointCall.
                    PushAsPilotPointBuffer(aCallDetailRecord)
                ElseIf IsTransferCall(aCallDetailRecord) Then
                    PushAsTransferBuffer(aCallDetailRecord)
                    ' A transfer parent is also billed itself when its original called number
                    ' starts with the account code prefix.
                    If aCallDetailRecord.originalCalledPartyNumber.StartsWith(GetLocationParseSetting.AccountCodePrefix) Then
                        SetAsBillableCall(aCallDetailRecord)
                    End If
                ElseIf IsHostConfCall(aCallDetailRecord) Then
                    ' A conference host is both buffered, so its bridge legs can find it, and
                    ' billed as a normal call.
                    PushAsHostConfBuffer(aCallDetailRecord)
                    SetAsBillableCall(aCallDetailRecord)
                ElseIf HasParentPilotPoint(aCallDetailRecord) Then
                    ' A leg whose pilot point parent is in the buffer is billed to the parent's
                    ' redirect number.
                    SetAsBillablePilotPointCall(aCallDetailRecord)
                ElseIf HasParentTransferCall(aCallDetailRecord) Then
                    'this is a transfer or pick-up call
                    SetAsBillableTransferCall(aCallDetailRecord)
                ElseIf IsConfBridgeCall(aCallDetailRecord) Then
                    'conf call
                    SetAsBillableConfCall(aCallDetailRecord)
                Else
                    'Normal call
                    SetAsBillableCall(aCallDetailRecord)
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub
#Region "Parse Call Detail Record"

    ''' <summary>
    ''' A calling number starting with "*" marks a candidate, which is excluded when the original
    ''' called number has extension length or contains the account code prefix. Example with
    ''' ExtentionLength 4: original "5678" gives False, and a longer number without the prefix gives
    ''' True.
    ''' </summary>
    Private Function IsGlobalCall(ByVal aRow As CallDetailRecord) As Boolean
        If aRow.callingPartyNumber.StartsWith("*") Then
            'Character length of originalCalledPartyNumber equals length of extensions OR OriginalCalledPartyNumber contains a hash 2 code
            If aRow.originalCalledPartyNumber.Length = GetLocationParseSetting.ExtentionLength Then Return False
            If aRow.originalCalledPartyNumber.Contains(GetLocationParseSetting.AccountCodePrefix) Then Return False
            'Then this is a list cost routing call OR this is a global call
            Return True
        End If
        Return False
    End Function

    Private Function IsVoiceMailCall(ByVal aRow As CallDetailRecord) As Boolean
        ' Only an exact match with the configured VoiceMailDN counts as a voice mail call.
        If aRow.originalCalledPartyNumber = GetLocationParseSetting.VoiceMailDN Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Decided solely by whether the last redirect number is a pilot point in the parse setting.
    ''' </summary>
    Private Function IsHandledByPilotPoint(ByVal aRow As CallDetailRecord) As Boolean
        'If LastRedirectedDn is a pilot point defined in mapping table
        If GetLocationParseSetting.IsPilotPoint(aRow.lastRedirectDn) Then
            'push as parentCall
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' A record counts as a transfer parent only when both termination fields equal Transfer, the
    ''' last redirect field is Unknown, and no buffered transfer already claims it as a child.
    ''' </summary>
    Private Function IsTransferCall(ByVal aRow As CallDetailRecord) As Boolean
        'IF originalCallTerminationOnBehalfOf = 10
        '   AND destCallTerminationOnBehalfOf = 10
        '   AND LastRedirectReason = 0
        If aRow.origCallTerminationOnBehalfOf = enumOnBehalfOfLengend.Transfer Then
            If aRow.destCallTerminationOnBehalfOf = enumOnBehalfOfLengend.Transfer Then
                If aRow.lastRedirectRedirectOnBehalfOf = enumOnBehalfOfLengend.Unknown Then
                    'AND has no parent call
                    If HasParentTransferCall(aRow) Then Return False
                    'Then this is a transfer OR pick-up call
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Conference bridge legs are excluded first so they reach SetAsBillableConfCall. A host has
    ''' both termination fields at Conference and the last redirect field at Unknown.
    ''' </summary>
    Private Function IsHostConfCall(ByVal aRow As CallDetailRecord) As Boolean
        ' IF OriginalCalledPartyNumber has no 'B, AND originalCallTerminationOnBehalfOf = 4
        '   AND destCallTerminationOnBehalfOf = 4
        '    AND LastRedirectReason = 0
        If IsConfBridgeCall(aRow) Then Return False
        If aRow.origCallTerminationOnBehalfOf = enumOnBehalfOfLengend.Conference Then
            If aRow.destCallTerminationOnBehalfOf = enumOnBehalfOfLengend.Conference Then
                If aRow.lastRedirectRedirectOnBehalfOf = enumOnBehalfOfLengend.Unknown Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Either letter case counts, on the original called, final called or last redirect number.
    ''' </summary>
    Private Function IsConfBridgeCall(ByVal aRow As CallDetailRecord) As Boolean
        If aRow.originalCalledPartyNumber.StartsWith("B") Or aRow.originalCalledPartyNumber.StartsWith("b") Then
            Return True
        End If
        If aRow.finalCalledPartyNumber.StartsWith("B") Or aRow.finalCalledPartyNumber.StartsWith("b") Then
            Return True
        End If
        If aRow.lastRedirectDn.StartsWith("B") Or aRow.lastRedirectDn.StartsWith("b") Then
            Return True
        End If
        Return False
    End Function

    Private Function HasParentPilotPoint(ByVal aRow As CallDetailRecord) As Boolean
        Return GetParentPilotPoint(aRow) IsNot Nothing
    End Function

    ''' <summary>
    ''' A child matches a pilot point parent when both globalCallID_callId and origLegCallIdentifier
    ''' are equal.
    ''' </summary>
    Private Function GetParentPilotPoint(ByVal aRow As CallDetailRecord) As CallDetailRecord
        For Each aCallDetailRecord As CallDetailRecord In _myPilotPointBuffer
            If aCallDetailRecord.globalCallID_callId = aRow.globalCallID_callId AndAlso _
                aCallDetailRecord.origLegCallIdentifier = aRow.origLegCallIdentifier Then
                Return aCallDetailRecord
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Removing the parent means a later leg with the same identifiers no longer finds it.
    ''' </summary>
    Private Function PopParentPilotPoint(ByVal aRow As CallDetailRecord) As CallDetailRecord
        Dim aParentCallDetailRecord As CallDetailRecord = GetParentPilotPoint(aRow)
        If Not aParentCallDetailRecord Is Nothing Then
            _myPilotPointBuffer.Remove(aParentCallDetailRecord)
        End If
        Return aParentCallDetailRecord
    End Function
    ''' <summary>
    ''' Matched on the original called number and destLegIdentifier, a different key from
    ''' GetParentTranferCall. It is used to add a bridging transfer's duration to a pilot point
    ''' call.
    ''' </summary>
    Private Function GetParentTransferBridgeCall(ByVal aRow As CallDetailRecord) As CallDetailRecord
        For Each aCallDetailRecord As CallDetailRecord In _myTransferCallBuffer
            If aCallDetailRecord.originalCalledPartyNumber = aRow.originalCalledPartyNumber AndAlso _
               aCallDetailRecord.destLegIdentifier = aRow.destLegIdentifier Then
                Return aCallDetailRecord
            End If
        Next
        Return Nothing
    End Function

    Private Function PopParentTransferBridgeCall(ByVal aRow As CallDetailRecord) As CallDetailRecord
        Dim aParentCallDetailRecord As CallDetailRecord = GetParentTransferBridgeCall(aRow)
        If Not aParentCallDetailRecord Is Nothing Then
            _myTransferCallBuffer.Remove(aParentCallDetailRecord)
        End If
        Return aParentCallDetailRecord
    End Function
    Private Function HasParentTransferCall(ByVal aRow As CallDetailRecord) As Boolean
        Return GetParentTranferCall(aRow) IsNot Nothing
    End Function

    ''' <summary>
    ''' Same call id, and the child's origLegCallIdentifier equals either leg identifier of the
    ''' parent.
    ''' </summary>
    Private Function GetParentTranferCall(ByVal aRow As CallDetailRecord) As CallDetailRecord
        For Each aCallDetailRecord As CallDetailRecord In _myTransferCallBuffer
            If aCallDetailRecord.globalCallID_callId = aRow.globalCallID_callId Then
                'origLegcallidentifier or destlegcallidentifier equals aRow origlegcallidentifier
                If aCallDetailRecord.origLegCallIdentifier = aRow.origLegCallIdentifier _
                       Or aCallDetailRecord.destLegIdentifier = aRow.origLegCallIdentifier Then
                    Return aCallDetailRecord
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Once popped, the transfer parent can no longer match another child leg.
    ''' </summary>
    Private Function PopParentTransferCall(ByVal aRow As CallDetailRecord) As CallDetailRecord
        Dim aParentCallDetailRecord As CallDetailRecord = GetParentTranferCall(aRow)
        If Not aParentCallDetailRecord Is Nothing Then
            _myTransferCallBuffer.Remove(aParentCallDetailRecord)
        End If
        Return aParentCallDetailRecord
    End Function

    ''' <summary>
    ''' Matches on call id only, and the host is not removed, so every bridge leg of the same call
    ''' finds the same host.
    ''' </summary>
    Private Function GetHostConfCall(ByVal aRow As CallDetailRecord) As CallDetailRecord
        For Each aCallDetailRecord As CallDetailRecord In _myHostConfCallBuffer
            If aCallDetailRecord.globalCallID_callId = aRow.globalCallID_callId Then
                Return aCallDetailRecord
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Push As"

    ''' <summary>
    ''' Buffered parents stay until a matching child pops them or the next parse resets the list.
    ''' </summary>
    Private Sub PushAsPilotPointBuffer(ByVal aRow As CallDetailRecord)
        _myPilotPointBuffer.Add(aRow)
    End Sub


    Private Sub PushAsTransferBuffer(ByVal aRow As CallDetailRecord)
        _myTransferCallBuffer.Add(aRow)
    End Sub

    Private Sub PushAsHostConfBuffer(ByVal aRow As CallDetailRecord)
        _myHostConfCallBuffer.Add(aRow)
    End Sub

#End Region

#Region "Set As"
    ''' <summary>
    ''' Stored for the record but marked not billable, so CalcualateAllCallCharge skips it. The row
    ''' is tagged with CurrentLocation and CurrentBillingPeriod rather than this object's own code.
    ''' </summary>
    Private Sub SetAsListCostRouting(ByVal aRow As CallDetailRecord)
        If IsFilterPartition(aRow.finalCalledPartyNumberPartition) Then Exit Sub
        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aRow.callingPartyNumber
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        aCallData.NumberDialed = aRow.finalCalledPartyNumber
        aCallData.pkid = aRow.pkid
        aCallData.AccountCode = String.Empty
        aCallData.CallDataTypeID = enumCallDetaType.ListCostRouting
        aCallData.isBillable = False

        MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)
    End Sub
    ''' <summary>
    ''' No partition check and no number rewriting take place here; the row is added only if
    ''' isBillableCallData accepts it.
    ''' </summary>
    Private Sub SetAsVoiceMailCall(ByVal aRow As CallDetailRecord)
        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aRow.callingPartyNumber
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        aCallData.NumberDialed = aRow.finalCalledPartyNumber
        aCallData.pkid = aRow.pkid

        aCallData.AccountCode = String.Empty
        aCallData.CallDataTypeID = enumCallDetaType.VoiceMailCall
        aCallData.isBillable = True

        If isBillableCallData(aCallData) Then MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)
    End Sub

    ''' <summary>
    ''' Reached only when HasParentPilotPoint found a parent, which this pops. Extension comes from
    ''' the parent's lastRedirectDn and the account code from the parent's original called number.
    ''' If a bridging transfer record exists, its duration is added: 60 seconds here plus 30 there
    ''' gives 90.
    ''' </summary>
    Private Sub SetAsBillablePilotPointCall(ByVal aRow As CallDetailRecord)
        If IsFilterPartition(aRow.finalCalledPartyNumberPartition) Then Exit Sub
        Dim aParentCallDetailRecord As CallDetailRecord = PopParentPilotPoint(aRow)
        Dim aParentBridgeTransferCallDetailRecord As CallDetailRecord = PopParentTransferBridgeCall(aRow)

        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aParentCallDetailRecord.lastRedirectDn
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        If aParentBridgeTransferCallDetailRecord IsNot Nothing Then
            aCallData.Duration += aParentBridgeTransferCallDetailRecord.duration
        End If
        aCallData.NumberDialed = aRow.finalCalledPartyNumber
        aCallData.pkid = aRow.pkid

        aCallData.AccountCode = ExtractAccountCode(aParentCallDetailRecord.originalCalledPartyNumber)
        aCallData.CallDataTypeID = enumCallDetaType.PilitPointCall
        aCallData.isBillable = True


        UpdateExtAndAccountCodeAndDialedNumber(aCallData, aRow.originalCalledPartyNumber)

        If isBillableCallData(aCallData) Then MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)

    End Sub

    ''' <summary>
    ''' Pops the parent transfer, then filters by partition using both records. The redirecting
    ''' number is billed as Extension, and the other party's calling number becomes NumberDialed.
    ''' </summary>
    Private Sub SetAsBillableTransferCall(ByVal aRow As CallDetailRecord)
        Dim aTransferRow As CallDetailRecord = PopParentTransferCall(aRow)
        If IsTransferCallFilterPartition(aRow, aTransferRow) Then Exit Sub

        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aRow.lastRedirectDn
        aCallData.NumberDialed = aRow.callingPartyNumber
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        aCallData.pkid = aRow.pkid

        aCallData.AccountCode = ExtractTransferCallAccountCode(aRow, aTransferRow)
        aCallData.CallDataTypeID = enumCallDetaType.TransferCall
        aCallData.isBillable = True

        UpdateExtAndAccountCodeAndDialedNumber(aCallData, aRow.originalCalledPartyNumber)

        If isBillableCallData(aCallData) Then MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)
    End Sub

    ''' <summary>
    ''' Extension is taken from the host record's final called number, and the account code comes
    ''' from the host record.
    ''' </summary>
    Private Sub SetAsBillableConfCall(ByVal aRow As CallDetailRecord)
        Dim aHostConfRow As CallDetailRecord = GetHostConfCall(aRow)
        If IsConfCallFilterPartition(aRow) Then Exit Sub

        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aHostConfRow.finalCalledPartyNumber
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        aCallData.NumberDialed = aRow.callingPartyNumber
        aCallData.pkid = aRow.pkid

        aCallData.AccountCode = ExtractConfCallAccountCode(aRow, aHostConfRow)
        aCallData.CallDataTypeID = enumCallDetaType.ConferenceCall
        aCallData.isBillable = True

        UpdateExtAndAccountCodeAndDialedNumber(aCallData, aRow.originalCalledPartyNumber)

        If isBillableCallData(aCallData) Then MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)


    End Sub

    ''' <summary>
    ''' Normal call: the calling number is the Extension and the final called number is what was
    ''' dialed. UpdateExtAndAccountCodeAndDialedNumber may then swap in the original called number
    ''' or pull out an account code.
    ''' </summary>
    Private Sub SetAsBillableCall(ByVal aRow As CallDetailRecord)

        If IsFilterPartition(aRow.finalCalledPartyNumberPartition) Then Exit Sub
        Dim aCallData As CallData = New CallData(MyZALDEZOCallData.tblCallData.NewtblCallDataRow, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
        aCallData.Extension = aRow.callingPartyNumber
        aCallData.DateTimeOrigination = aRow.localDateTimeOrigination
        aCallData.Duration = aRow.duration
        aCallData.NumberDialed = aRow.finalCalledPartyNumber
        aCallData.pkid = aRow.pkid
        aCallData.AccountCode = String.Empty
        aCallData.CallDataTypeID = enumCallDetaType.NormalCall
        aCallData.isBillable = True
        'Update Extension/AccountCode/Dialled Number 
        UpdateExtAndAccountCodeAndDialedNumber(aCallData, aRow.originalCalledPartyNumber)

        If isBillableCallData(aCallData) Then MyZALDEZOCallData.tblCallData.AddtblCallDataRow(aCallData.Row)
    End Sub

#End Region

#Region "Extract AccountCode"

    ''' <summary>
    ''' Uses the parent's final called number when it contains the account code prefix. Otherwise,
    ''' when this record's original called number is non-empty and differs from its final one, the
    ''' result is empty. In the remaining case lastRedirectDn is used.
    ''' </summary>
    Private Function ExtractTransferCallAccountCode(ByVal aRow As CallDetailRecord, ByVal aTransferRow As CallDetailRecord) As String
        If aTransferRow.finalCalledPartyNumber.Contains(GetLocationParseSetting.AccountCodePrefix) Then
            Return ExtractAccountCode(aTransferRow.finalCalledPartyNumber)
        End If

        If aRow.originalCalledPartyNumber.Length > 0 AndAlso aRow.originalCalledPartyNumber <> aRow.finalCalledPartyNumber Then
            Return String.Empty
        End If
        Return aRow.lastRedirectDn
    End Function

    ''' <summary>
    ''' The host's original called number gives the account code when it carries the prefix;
    ''' otherwise the host's calling number is used.
    ''' </summary>
    Private Function ExtractConfCallAccountCode(ByVal aRow As CallDetailRecord, ByVal aHostConfRow As CallDetailRecord) As String
        If aHostConfRow.originalCalledPartyNumber.Contains(GetLocationParseSetting.AccountCodePrefix) Then
            Return ExtractAccountCode(aHostConfRow.originalCalledPartyNumber)
        Else
            Return aHostConfRow.callingPartyNumber
        End If
    End Function

    ''' <summary>
    ''' Numbers without the prefix are returned unchanged. TrimStart removes every leading character
    ''' that appears in the given string, not one copy of the string, and # signs anywhere are then
    ''' removed. Example with prefix "#2" and a one-character NDLeftStrip "0": "0#21234#" loses "0",
    ''' then "#2", giving "1234#" and finally "1234".
    ''' </summary>
    Private Function ExtractAccountCode(ByVal aNumber As String) As String
        'Remove prefix and all # signs
        If aNumber.Contains(GetLocationParseSetting.AccountCodePrefix) Then

            If GetLocationParseSetting.NDLeftStrip.Length = 1 Then
                If aNumber.StartsWith(GetLocationParseSetting.NDLeftStrip) Then aNumber = aNumber.TrimStart(GetLocationParseSetting.NDLeftStrip.ToCharArray)
            End If
            Return aNumber.TrimStart(GetLocationParseSetting.AccountCodePrefix.ToCharArray).Replace("#", "")
        End If
        Return aNumber
    End Function
#End Region

#Region "ExtractExtension"
    ''' <summary>
    ''' Returns the final called number when it has extension length, lies in the extension range
    ''' and the calling number does not have extension length; otherwise it returns the calling
    ''' number.
    ''' </summary>
    Private Function ExtractTransferCallExtension(ByVal aRow As CallDetailRecord) As String
        If aRow.finalCalledPartyNumber.Length = GetLocationParseSetting.ExtentionLength Then
            If aRow.callingPartyNumber.Length <> GetLocationParseSetting.ExtentionLength Then
                If GetLocationParseSetting.IsInExtentionRange(aRow.finalCalledPartyNumber) Then
                    Return aRow.finalCalledPartyNumber
                End If
            End If
        End If

        Return aRow.callingPartyNumber
    End Function

    ''' <summary>
    ''' Same test as ExtractTransferCallExtension, returning the other of the two numbers.
    ''' </summary>
    Private Function ExtractTransferCallNumberDialed(ByVal aRow As CallDetailRecord) As String
        If aRow.finalCalledPartyNumber.Length = GetLocationParseSetting.ExtentionLength Then
            If aRow.callingPartyNumber.Length <> GetLocationParseSetting.ExtentionLength Then
                If GetLocationParseSetting.IsInExtentionRange(aRow.finalCalledPartyNumber) Then
                    Return aRow.callingPartyNumber
                End If
            End If
        End If
        Return aRow.finalCalledPartyNumber
    End Function
#End Region

    Private Function IsFilterPartition(ByVal aPartition As String) As Boolean
        ' Delegates to the parse setting's own list of partitions to filter.
        Return GetLocationParseSetting.IsFilterPartition(aPartition)
    End Function

    ''' <summary>
    ''' An empty final partition always filters the call. Otherwise the call is filtered only when
    ''' both its own final partition and its parent's are filter partitions.
    ''' </summary>
    Private Function IsTransferCallFilterPartition(ByVal aRow As CallDetailRecord, ByVal aTransferRow As CallDetailRecord) As Boolean
        If aRow.finalCalledPartyNumberPartition = String.Empty Then
            Return True
        End If
        If IsFilterPartition(aRow.finalCalledPartyNumberPartition) Then
            If IsFilterPartition(aTransferRow.finalCalledPartyNumberPartition) Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Function IsConfCallFilterPartition(ByVal aRow As CallDetailRecord) As Boolean

        ' When the final partition is blank, the caller's partition decides instead.
        If aRow.finalCalledPartyNumberPartition.Trim().Length = 0 Then
            'finalCalledPartyNumber is a system extension or conf bridge
            'we are trying to find the caller for a conf bridge, which is what the CallingPartyNumberPartition is about
            Return IsFilterPartition(aRow.callingPartyNumberPartition)

        End If
        Return IsFilterPartition(aRow.finalCalledPartyNumberPartition)
    End Function

#Region "Update data table"
    ''' <summary>
    ''' Rewrites a call data row in three steps. First, when the original called number differs from
    ''' NumberDialed, it becomes the Extension if the Extension is blank or the original has
    ''' extension length. Second, an account code is cut from NumberDialed, or NDLeftStrip is
    ''' removed. Third, an Extension that is out of range and is neither a pilot point nor a
    ''' reception line is replaced by an in-range account code.
    ''' </summary>
    Private Sub UpdateExtAndAccountCodeAndDialedNumber(ByRef aRow As CallData, ByVal originalCalledPartyNumber As String)
        If originalCalledPartyNumber <> aRow.NumberDialed Then
            'Update Extension
            If aRow.Extension.Length = 0 Or originalCalledPartyNumber.Length = GetLocationParseSetting.ExtentionLength Then
                aRow.Extension = originalCalledPartyNumber
            End If
        End If

        ' Example with AccountCodePrefix "#2" and ExtentionLength 4: "#212345678#" gives
        ' AccountCode "1234" and NumberDialed Hash2CodeReplacement followed by "5678". A number
        ' shorter than the prefix plus extension length makes Substring throw, and
        ' parseCallDetailRecord then drops that record.
        If (aRow.NumberDialed.StartsWith(GetLocationParseSetting.AccountCodePrefix)) Then
            aRow.AccountCode = aRow.NumberDialed.Substring(GetLocationParseSetting.AccountCodePrefix.Length, GetLocationParseSetting.ExtentionLength)
            aRow.NumberDialed = GetLocationParseSetting.Hash2CodeReplacement & aRow.NumberDialed.Substring(GetLocationParseSetting.AccountCodePrefix.Length + GetLocationParseSetting.ExtentionLength).Replace("#", "")
        Else

            ' Calls whose Extension is a pilot point or reception line get Hash2CodeReplacement
            ' put in front of the stripped number.
            If aRow.NumberDialed.StartsWith(GetLocationParseSetting.NDLeftStrip) Then
                aRow.NumberDialed = aRow.NumberDialed.Substring(GetLocationParseSetting.NDLeftStrip.Length)
            End If
            If GetLocationParseSetting.IsPilotPoint(aRow.Extension) Or GetLocationParseSetting.IsReceptionLine(aRow.Extension) Then
                aRow.NumberDialed = GetLocationParseSetting.Hash2CodeReplacement & aRow.NumberDialed
            End If
        End If

        ' The account code becomes the Extension only when the current Extension fails all three
        ' checks and the account code itself is in range.
        If Not (GetLocationParseSetting.IsInExtentionRange(aRow.Extension) Or GetLocationParseSetting.IsPilotPoint(aRow.Extension) Or GetLocationParseSetting.IsReceptionLine(aRow.Extension)) Then
            If GetLocationParseSetting.IsInExtentionRange(aRow.AccountCode) Then aRow.Extension = aRow.AccountCode
        End If
    End Sub

    ''' <summary>
    ''' Applies the parse setting filters in order and rejects at the first failure: a blank
    ''' Extension when FilterBlankExtension is on, an Extension that is neither in range nor a pilot
    ''' point nor a reception line, a non-blank account code out of range, a blank NumberDialed when
    ''' FilterBlankND is on, and a zero Duration when FilterZeroDurations is on.
    ''' </summary>
    Private Function isBillableCallData(ByRef aRow As CallData) As Boolean
        If GetLocationParseSetting.FilterBlankExtension Then
            If String.IsNullOrEmpty(aRow.Extension) Then Return False
        End If

        If Not GetLocationParseSetting.IsInExtentionRange(aRow.Extension) Then
            If Not GetLocationParseSetting.IsPilotPoint(aRow.Extension) Then
                If Not GetLocationParseSetting.IsReceptionLine(aRow.Extension) Then
                    Return False
                End If
            End If
        End If

        If Not String.IsNullOrEmpty(aRow.AccountCode) Then
            If Not GetLocationParseSetting.IsInExtentionRange(aRow.AccountCode) Then Return False
        End If

        If GetLocationParseSetting.FilterBlankND Then
            If String.IsNullOrEmpty(aRow.NumberDialed) Then Return False
        End If

        If GetLocationParseSetting.FilterZeroDurations Then
            If aRow.Duration = 0 Then Return False
        End If

        Return True
    End Function
#End Region
#End Region

#Region "Code to move"
    ''' <summary>
    ''' Linear search by SiteID over a freshly built Sites list; returns Nothing when no site
    ''' matches.
    ''' </summary>
    Public Function GetSite(ByVal SiteID As String) As Site
        For Each aSite As Site In Sites
            If aSite.SiteID = SiteID Then
                Return aSite
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Scans all client allocation rows for this location and client ID and wraps the first match,
    ''' or returns Nothing.
    ''' </summary>
    Public Function GetClient(ByVal ClientID As String) As Client
        For Each aRow As CBSDataSet.tblClientAllocationRow In MyZALDEZOData.tblClientAllocation.Select()
            If aRow.LocationCode = Me.LocationCode AndAlso aRow.ClientID = ClientID Then
                Return New Client(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

End Class
