' Holds the shared data for the call billing client and acts on it. The current user, location and
' billing period live in Globals, so every instance reads and writes the same selection. The list
' properties wrap each row of the shared datasets in a domain object. The GetAll methods return
' views that refuse edits, and the Add methods append rows stamped with the current user and time.
' Those rows stay local until saveCBSdata sends them through MyWebService. The constructor must
' run first, because parsing, charge calculation, import and saving all depend on the current
' location and period it selects.
Imports LordaNor

''' <summary>
''' Any state set through one instance is seen by all others, because the properties write to
''' Globals rather than to fields.
''' </summary>
Public Class ZALDEZOSystem
    ''' <summary>
    ''' Set by the constructor and by GetCBSUser, and read by every Add method except AddCBSUser for
    ''' the CreatedBy and UpdatedBy columns. Those methods fail if it is still Nothing.
    ''' </summary>
    Public Property CurrentUser() As CBSUser
        Get
            Return Globals.CurrentUser
        End Get
        Set(ByVal Value As CBSUser)
            Globals.CurrentUser = Value
        End Set
    End Property

    ''' <summary>
    ''' ParseCallData and CalcualateAllCallCharge work on Globals.CurrentLocation, so the location
    ''' set here decides which location's records are parsed and charged.
    ''' </summary>
    Public Property CurrentLocation() As Location
        Get
            Return Globals.CurrentLocation
        End Get
        Set(ByVal Value As Location)
            Globals.CurrentLocation = Value
        End Set
    End Property

    ''' <summary>
    ''' ImportUNB and the call-data phase of saveCBSdata read PeriodCode from this value, so it must
    ''' be set before either runs.
    ''' </summary>
    Public Property CurrentBillingPeriod() As BillingPeriod
        Get
            Return Globals.CurrentBillingPeriod
        End Get
        Set(ByVal Value As BillingPeriod)
            Globals.CurrentBillingPeriod = Value
        End Set
    End Property

    ''' <summary>
    ''' Each read builds a new list with a new wrapper for every row, so a list taken earlier does
    ''' not show rows added later. DataTable.Select() with no arguments returns the current rows and
    ''' leaves out rows marked Deleted.
    ''' </summary>
    Public ReadOnly Property Locations() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.view_CYRETRAStblLocationRow In MyZALDEZOData.view_CYRETRAStblLocation.Select
                rtn.Add(New Location(row))
            Next
            Return rtn
        End Get

    End Property

    ''' <summary>
    ''' Follows the same pattern as Locations: one new wrapper per current row of tblISOCountry,
    ''' built on every read.
    ''' </summary>
    Public ReadOnly Property ISOCountries() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblISOCountryRow In MyZALDEZOData.tblISOCountry.Select
                rtn.Add(New ISOCountry(row))
            Next
            Return rtn
        End Get

    End Property
    Public ReadOnly Property Areas() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblAreaRow In MyZALDEZOData.tblArea.Select
                rtn.Add(New Area(row))
            Next
            Return rtn
        End Get
    End Property
    Public ReadOnly Property ClientTypes() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.view_CYRETRAStblClientTypeRow In MyZALDEZOData.view_CYRETRAStblClientType.Select
                rtn.Add(New ClientType(row))
            Next
            Return rtn
        End Get

    End Property
    Public ReadOnly Property NationalCallTypes() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblNationalCallTypeRow In MyZALDEZOData.tblNationalCallType.Select
                rtn.Add(New NationalCallType(row))
            Next
            Return rtn
        End Get

    End Property
    Public ReadOnly Property NationalServices() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblNationalServiceRow In MyZALDEZOData.tblNationalService.Select
                rtn.Add(New NationalService(row))
            Next
            Return rtn
        End Get

    End Property
    Public ReadOnly Property RegionPrefix() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
                rtn.Add(New RegionPrefix(row))
            Next
            Return rtn
        End Get
    End Property

    Public ReadOnly Property ObretroPrefix() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblObretroPrefixRow In MyZALDEZOData.tblObretroPrefix.Select
                rtn.Add(New ObretroPrefix(row))
            Next
            Return rtn
        End Get
    End Property

    ''' <summary>
    ''' Reads the same table as TimeBandTypes below and returns the same kind of list.
    ''' </summary>
    Public ReadOnly Property TimeBandType() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblTimeBandTypeRow In MyZALDEZOData.tblTimeBandType.Select
                rtn.Add(New TimeBandType(row))
            Next
            Return rtn
        End Get
    End Property
    Public ReadOnly Property TimeBandTypes() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblTimeBandTypeRow In MyZALDEZOData.tblTimeBandType.Select
                rtn.Add(New TimeBandType(row))
            Next
            Return rtn
        End Get

    End Property
    Public ReadOnly Property Countries() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.view_CYRETRAStblCountryRow In MyZALDEZOData.view_CYRETRAStblCountry.Select
                rtn.Add(New Country(row))
            Next
            Return rtn
        End Get
    End Property
    Public ReadOnly Property Cities() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.view_CYRETRAStblCityRow In MyZALDEZOData.view_CYRETRAStblCity.Select
                rtn.Add(New City(row))
            Next
            Return rtn
        End Get
    End Property
    Public ReadOnly Property BillingTypes() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.tblBillingTypeRow In MyZALDEZOData.tblBillingType.Select
                rtn.Add(New BillingType(row))
            Next
            Return rtn
        End Get
    End Property

    ''' <summary>
    ''' Only rows whose LocationCode equals the given location's code are returned, sorted by
    ''' PeriodCode in descending order, so the first item has the highest code. The constructor
    ''' relies on that order. Location must not be Nothing.
    ''' </summary>
    Public ReadOnly Property BillingPeriods(ByVal Location As Location) As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSDataSet.view_CYRETRAStblBillingPeriodRow In MyZALDEZOData.view_CYRETRAStblBillingPeriod.Select("LocationCode = '" & Location.LocationCode & "'", "PeriodCode DESC ")
                rtn.Add(New BillingPeriod(row))
            Next
            Return rtn
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other lists, this one reads from the call dataset MyZALDEZOCallData, not from
    ''' MyZALDEZOData.
    ''' </summary>
    Public ReadOnly Property CalculationResultCodes() As ArrayList
        Get
            Dim rtn As New ArrayList
            For Each row As CBSCallDataSet.tblCalculateResultCodeRow In MyZALDEZOCallData.tblCalculateResultCode.Select
                rtn.Add(New CalculateResultCode(row))
            Next
            Return rtn
        End Get
    End Property


#Region "General"
    ''' <summary>
    ''' The user, the location and then the period are selected in that order, because the period
    ''' search needs the location chosen by the step before it. For each step, the first match wins.
    ''' If nothing matches, the value already held in Globals stays in place.
    ''' </summary>
    Public Sub New(ByVal LogInUsername As String)
        'Get LogIn User
        For Each row As CBSDataSet.tblCBSUserRow In MyZALDEZOData.tblCBSUser.Select
            ' Both sides are trimmed and upper-cased, so " alice " matches "ALICE". GetCBSUser, by
            ' contrast, compares the raw strings.
            If row.Username.Trim.ToUpper = LogInUsername.Trim.ToUpper Then
                Me.CurrentUser = New CBSUser(row)
                Exit For
            End If
        Next
        'Get Location
        For Each row As CBSDataSet.view_CYRETRAStblLocationRow In MyZALDEZOData.view_CYRETRAStblLocation.Select
            ' The location is matched against LastLoginLocationCode. If no location matches, the
            ' BillingPeriods call below receives whatever location Globals already held.
            If row.LocationCode = LastLoginLocationCode Then
                Me.CurrentLocation = New Location(row)
                Exit For

            End If
        Next

        ' Globals.CurrentLocation is the same value Me.CurrentLocation returns. If it is Nothing
        ' at this point, BillingPeriods throws.
        For Each period As BillingPeriod In Me.BillingPeriods(Globals.CurrentLocation)
            ' With no remembered period code, the first iteration exits at once. Since the periods
            ' are sorted in descending order, codes 12, 11 and 10 give period 12. With a code such
            ' as 11, the loop stops at the period that has it. If no period has that code, the
            ' current period is left unchanged.
            If String.Empty = LastLoginPeriodCode Then
                Me.CurrentBillingPeriod = period
                Exit For
            End If
            If period.PeriodCode = LastLoginPeriodCode Then
                Me.CurrentBillingPeriod = period
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The row is added to the local table only and is stored on the server by saveCBSdata. No
    ''' check is made for an existing area with the same country and billing type, and GetArea
    ''' returns the first such row it finds.
    ''' </summary>
    Public Sub AddArea(ByVal ISOCountry As ISOCountry, ByVal BillingType As BillingType, ByVal Description As String)
        Dim newRow As CBSDataSet.tblAreaRow = MyZALDEZOData.tblArea.NewtblAreaRow
        newRow.ISOCountryCode = ISOCountry.ISOCountryCode
        newRow.BillingTypeID = BillingType.BillingTypeID
        newRow.Name = Description
        newRow.IsActive = True
        newRow.CreatedBy = CurrentUser.Username
        newRow.DateCreated = Now
        newRow.UpdatedBy = CurrentUser.Username
        newRow.LastUpdated = Now
        MyZALDEZOData.tblArea.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' All three Allow flags are turned off, so a grid bound to the view cannot add, change or
    ''' delete rows, and changes must go through the Add methods. Every GetAll method in this class
    ''' returns a view set up this way.
    ''' </summary>
    Public Function GetAllArea() As AreaView
        Dim rtn As AreaView
        rtn = New AreaView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' Shared, so it can be called without an instance. It scans every current row and returns the
    ''' first one matching both the country code and the billing type ID, or Nothing when no row
    ''' does.
    ''' </summary>
    Public Shared Function GetArea(ByVal ISOCountry As ISOCountry, ByVal BillingType As BillingType) As Area
        For Each row As CBSDataSet.tblAreaRow In MyZALDEZOData.tblArea.Select
            If row.ISOCountryCode = ISOCountry.ISOCountryCode AndAlso row.BillingTypeID = BillingType.BillingTypeID Then
                Return New Area(row)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllAreaPrefix() As AreaPrefixView
        Dim rtn As AreaPrefixView
        rtn = New AreaPrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' No duplicate check is made on Name. The row exists only locally until saveCBSdata runs.
    ''' </summary>
    Public Sub AddBillingType(ByVal Name As String, ByVal Description As String)
        Dim newRow As CBSDataSet.tblBillingTypeRow = MyZALDEZOData.tblBillingType.NewtblBillingTypeRow
        newRow.Name = Name
        newRow.Description = Description
        newRow.IsActive = True
        newRow.CreatedBy = CurrentUser.Username
        newRow.DateCreated = Now
        newRow.UpdatedBy = CurrentUser.Username
        newRow.LastUpdated = Now
        MyZALDEZOData.tblBillingType.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' idx is the row's position in the Rows collection, not its BillingTypeID. A position outside
    ''' the collection throws IndexOutOfRangeException.
    ''' </summary>
    Public Function GetBillingType(ByVal idx As Integer) As BillingType

        Return New BillingType(MyZALDEZOData.tblBillingType.Rows(idx))
    End Function
    ''' <summary>
    ''' The view sits directly on tblBillingType, so rows added with AddBillingType show in it at
    ''' once, while edits through the view itself are refused.
    ''' </summary>
    Public Function GetAllBillingType() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblBillingType)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    ''' <summary>
    ''' Unlike the other Add methods, this one sets no audit columns. It therefore works even when
    ''' CurrentUser is Nothing.
    ''' </summary>
    Public Sub AddCBSUser(ByVal Username As String, ByVal SecurityGroup As Integer)
        Dim newRow As CBSDataSet.tblCBSUserRow = MyZALDEZOData.tblCBSUser.NewtblCBSUserRow
        newRow.Username = Username
        newRow.SecurityGroup = SecurityGroup
        newRow.IsActive = True
        MyZALDEZOData.tblCBSUser.Rows.Add(newRow)
    End Sub

    ''' <summary>
    ''' The comparison uses = without trimming or upper-casing. A match also replaces
    ''' Globals.CurrentUser, which changes CurrentUser on every instance. No match returns Nothing
    ''' and leaves the current user as it was.
    ''' </summary>
    Public Function GetCBSUser(ByVal Username As String) As CBSUser
        For Each row As CBSDataSet.tblCBSUserRow In MyZALDEZOData.tblCBSUser.Select
            If row.Username = Username Then
                Dim user As New CBSUser(row)
                Globals.CurrentUser = user
                Return user
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the same Globals.FlushMyZALDEZOData step that saveCBSdata runs after a successful save.
    ''' </summary>
    Public Sub FlushCBSData()
        Globals.FlushMyZALDEZOData()
    End Sub
    ''' <summary>
    ''' This view is over MyCCMCallData, a dataset separate from both MyZALDEZOData and
    ''' MyZALDEZOCallData.
    ''' </summary>
    Public Function GetAllCallDetail() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyCCMCallData.tblCallDetailRecord)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Sub FlushCCMCallData()
        Globals.FlushMyCCMCallData()
    End Sub

    Public Function GetAllCallData() As CallDataView
        Dim rtn As CallDataView
        rtn = New CallDataView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Sub FlushCallData()
        Globals.FlushMyZALDEZOCallData()
    End Sub
    Public Function GetAllCallCharge() As CallChargeView
        Dim rtn As CallChargeView
        rtn = New CallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllClientCallCharge() As ClientCallChargeView
        Dim rtn As ClientCallChargeView
        rtn = New ClientCallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllExtensionCallCharge() As ExtensionCallChargeView
        Dim rtn As ExtensionCallChargeView
        rtn = New ExtensionCallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' Builds the same read-only ExtensionCallChargeView that GetAllExtensionCallCharge returns.
    ''' The charge tables themselves are emptied by ClearMyZALDEZOCallCharge.
    ''' </summary>
    Public Function ClearAllCallCalculation() As ExtensionCallChargeView
        Dim rtn As ExtensionCallChargeView
        rtn = New ExtensionCallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExcpetionCallCharge() As ExceptionCallChargeView
        Dim rtn As ExceptionCallChargeView
        rtn = New ExceptionCallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function


    ''' <summary>
    ''' Searches tblClientAllocation, whose rows ImportExtensionAllocation rebuilds. Rows it has
    ''' marked Deleted are not returned by Select, so they are never found here.
    ''' </summary>
    Public Shared Function GetClient(ByVal ClientID As String) As Client
        For Each row As CBSDataSet.tblClientAllocationRow In MyZALDEZOData.tblClientAllocation.Select
            If row.ClientID = ClientID Then
                Return New Client(row)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetAllClientBillingTypeMarkUp() As ClientBillingTypeMarkUpView
        Dim rtn As ClientBillingTypeMarkUpView
        rtn = New ClientBillingTypeMarkUpView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientAreaRate() As ClientAreaRateView
        Dim rtn As ClientAreaRateView
        rtn = New ClientAreaRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientCountryRate() As ClientCountryRateView
        Dim rtn As ClientCountryRateView
        rtn = New ClientCountryRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientGroupDiscount() As ClientGroupDiscountView
        Dim rtn As ClientGroupDiscountView
        rtn = New ClientGroupDiscountView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientNationalRate() As ClientNationalRateView
        Dim rtn As ClientNationalRateView
        rtn = New ClientNationalRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientNationalServiceRate() As ClientNationalServiceRateView
        Dim rtn As ClientNationalServiceRateView
        rtn = New ClientNationalServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllClientLocationServiceRate() As ClientLocationServiceRateView
        Dim rtn As ClientLocationServiceRateView
        rtn = New ClientLocationServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function


    Public Function GetAllCountryRate() As CountryRateView
        Dim rtn As CountryRateView
        rtn = New CountryRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllDigitTranslation() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblDigitTranslation)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' The filter is always limited to the current location, so CurrentLocation must be set. A
    ''' non-Nothing SearchCriteria adds a LIKE with wildcards on both sides. For example, "12"
    ''' matches 1234 and 5120, and an empty string matches every extension of the location.
    ''' </summary>
    Public Function GetAllExtension(ByVal SearchCriteria As String) As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.view_MELDATIXExtension)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        rtn.RowFilter = "LocationCode = '" & Me.CurrentLocation.LocationCode & "'"
        If SearchCriteria IsNot Nothing Then
            ' Doubling each apostrophe keeps it literal inside the quoted filter text, so a
            ' criterion of O'1 becomes 'O''1' rather than ending the string early.
            rtn.RowFilter = "LocationCode = '" & Me.CurrentLocation.LocationCode & "' AND ExtensionNo like '%" & SearchCriteria.Replace("'", "''") & "%'"
        End If


        Return rtn
    End Function


    Public Function GetAllExtensionAllocation() As ExtensionAllocationView
        Dim rtn As ExtensionAllocationView
        rtn = New ExtensionAllocationView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllExtensionBillingTypeMarkUp() As ExtensionBillingTypeMarkUpView
        Dim rtn As ExtensionBillingTypeMarkUpView
        rtn = New ExtensionBillingTypeMarkUpView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExtensionAreaRate() As ExtensionAreaRateView
        Dim rtn As ExtensionAreaRateView
        rtn = New ExtensionAreaRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExtensionCountryRate() As ExtensionCountryRateView
        Dim rtn As ExtensionCountryRateView
        rtn = New ExtensionCountryRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExtensionNationalRate() As ExtensionNationalRateView
        Dim rtn As ExtensionNationalRateView
        rtn = New ExtensionNationalRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExtensionNationalServiceRate() As ExtensionNationalServiceRateView
        Dim rtn As ExtensionNationalServiceRateView
        rtn = New ExtensionNationalServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function
    Public Function GetAllExtensionLocationServiceRate() As ExtensionLocationServiceRateView
        Dim rtn As ExtensionLocationServiceRateView
        rtn = New ExtensionLocationServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn

    End Function


    Public Function GetAllInternationalDialPrefix() As InternationalDialPrefixView
        Dim rtn As InternationalDialPrefixView
        rtn = New InternationalDialPrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' Collects every row whose CountryCode equals the argument, not just the first one, and
    ''' returns an empty list when none match.
    ''' </summary>
    Private Function GetInternationalDialPrefix(ByVal CountryCode As String) As ArrayList
        Dim rtn As New ArrayList
        For Each row As CBSDataSet.tblInternationalDialPrefixRow In MyZALDEZOData.tblInternationalDialPrefix.Select
            If row.CountryCode = CountryCode Then
                rtn.Add(New InternationalDialPrefix(row))
            End If
        Next
        Return rtn
    End Function
    Public Function GetAllInternationalCountryPrefix() As InternationalCountryPrefixView
        Dim rtn As InternationalCountryPrefixView
        rtn = New InternationalCountryPrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' When GetISOCountry already finds the code, the method returns without adding anything and
    ''' without raising an error. Two calls with the same code therefore add one row.
    ''' </summary>
    Public Sub AddISOCountry(ByVal ISOCountryCode As String, ByVal CountryName As String)
        Dim tmp As ISOCountry = GetISOCountry(ISOCountryCode)
        If tmp Is Nothing Then
            Dim newRow As CBSDataSet.tblISOCountryRow = MyZALDEZOData.tblISOCountry.NewtblISOCountryRow
            newRow.ISOCountryCode = ISOCountryCode
            newRow.CountryName = CountryName
            newRow.CreatedBy = CurrentUser.Username
            newRow.DateCreated = Now
            newRow.UpdatedBy = CurrentUser.Username
            newRow.LastUpdated = Now
            MyZALDEZOData.tblISOCountry.Rows.Add(newRow)
        End If

    End Sub
    ''' <summary>
    ''' SearchQuery is used as the row filter exactly as given, so it must already be a valid
    ''' DataView filter expression. Nothing or an empty string leaves every row visible.
    ''' </summary>
    Public Function GetAllISOCountry(ByVal SearchQuery As String) As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblISOCountry)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        rtn.RowFilter = SearchQuery
        Return rtn
    End Function
    ''' <summary>
    ''' Returns the first row whose ISOCountryCode equals the argument exactly, or Nothing.
    ''' AddISOCountry uses this result for its duplicate check.
    ''' </summary>
    Public Shared Function GetISOCountry(ByVal ISOCountryCode As String) As ISOCountry
        For Each row As CBSDataSet.tblISOCountryRow In MyZALDEZOData.tblISOCountry.Select
            If row.ISOCountryCode = ISOCountryCode Then
                Return New ISOCountry(row)
            End If
        Next
        Return Nothing
    End Function
    Public Shared ReadOnly Property LastLoginUserName() As String
        Get
            Return Globals.LastLoginUserName
        End Get
    End Property


    Public Function GetAllNationalPrefix() As NationalPrefixView
        Dim rtn As NationalPrefixView
        rtn = New NationalPrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllLocationBillingTypeMarkUp() As LocationBillingTypeMarkUpView
        Dim rtn As LocationBillingTypeMarkUpView
        rtn = New LocationBillingTypeMarkUpView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationGlobalDialDiscount() As LocationGlobalDialDiscountView
        Dim rtn As LocationGlobalDialDiscountView
        rtn = New LocationGlobalDialDiscountView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationMinimumCallCharge() As LocationMinimumCallChargeView
        Dim rtn As LocationMinimumCallChargeView
        rtn = New LocationMinimumCallChargeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationMinimumCallDuration() As LocationMinimumCallDurationView
        Dim rtn As LocationMinimumCallDurationView
        rtn = New LocationMinimumCallDurationView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationService() As LocationServiceView
        Dim rtn As LocationServiceView
        rtn = New LocationServiceView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllNationalService() As NationalServiceView
        Dim rtn As NationalServiceView
        rtn = New NationalServiceView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    ''' <summary>
    ''' Adds the row with no duplicate check on name or billing type. It needs CurrentUser for the
    ''' audit columns.
    ''' </summary>
    Public Sub AddNationalService(ByVal BillingType As BillingType, ByVal Name As String)
        Dim newRow As CBSDataSet.tblNationalServiceRow = MyZALDEZOData.tblNationalService.NewtblNationalServiceRow
        newRow.BillingTypeID = BillingType.BillingTypeID
        newRow.Name = Name
        newRow.IsActive = True
        newRow.CreatedBy = CurrentUser.Username
        newRow.DateCreated = Now
        newRow.UpdatedBy = CurrentUser.Username
        newRow.LastUpdated = Now
        MyZALDEZOData.tblNationalService.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' Scans all current rows for the ID and returns Nothing when none has it.
    ''' </summary>
    Public Function GetNationalService(ByVal NationalServiceID As Integer) As NationalService
        For Each row As CBSDataSet.tblNationalServiceRow In MyZALDEZOData.tblNationalService.Select
            If row.NationalServiceID = NationalServiceID Then
                Return New NationalService(row)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllNationalServicePrefix() As NationalServicePrefixView
        Dim rtn As NationalServicePrefixView
        rtn = New NationalServicePrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllNationalCallType() As NationalCallTypeView
        Dim rtn As NationalCallTypeView
        rtn = New NationalCallTypeView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllNationalRate() As NationalRateView
        Dim rtn As NationalRateView
        rtn = New NationalRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationServiceRate() As LocationServiceRateView
        Dim rtn As LocationServiceRateView
        rtn = New LocationServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllNationalServiceRate() As NationalServiceRateView
        Dim rtn As NationalServiceRateView
        rtn = New NationalServiceRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllAreaRate() As AreaRateView
        Dim rtn As AreaRateView
        rtn = New AreaRateView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllTimeBand() As TimeBandView
        Dim rtn As TimeBandView
        rtn = New TimeBandView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function
    Public Function GetAllLocationParseSetting() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblLocationParseSetting)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllNumberPlan() As NumberPlanView
        Dim rtn As NumberPlanView
        rtn = New NumberPlanView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllMELDATIXClient() As MELDATIXClientView
        Dim rtn As MELDATIXClientView
        rtn = New MELDATIXClientView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    ''' <summary>
    ''' The duplicate check looks at the prefix alone. A prefix that already exists under another
    ''' country or billing type is skipped silently, and the stored row keeps its original country
    ''' and billing type.
    ''' </summary>
    Public Sub AddRegionPrefix(ByVal ISOCountry As ISOCountry, ByVal BillingType As BillingType, ByVal Prefix As String)
        Dim tmp As RegionPrefix = GetRegionPrefix(Prefix)
        If tmp Is Nothing Then
            Dim newRow As CBSDataSet.tblRegionPrefixRow = MyZALDEZOData.tblRegionPrefix.NewtblRegionPrefixRow
            newRow.RegionPrefix = Prefix
            newRow.ISOCountryCode = ISOCountry.ISOCountryCode
            newRow.BillingTypeID = BillingType.BillingTypeID
            newRow.IsActive = True
            newRow.CreatedBy = CurrentUser.Username
            newRow.DateCreated = Now
            newRow.UpdatedBy = CurrentUser.Username
            newRow.LastUpdated = Now
            MyZALDEZOData.tblRegionPrefix.Rows.Add(newRow)
        End If
    End Sub

    ''' <summary>
    ''' Exact match on RegionPrefix, first row wins, and Nothing when no row matches.
    ''' </summary>
    Public Function GetRegionPrefix(ByVal Prefix As String) As RegionPrefix
        For Each row As CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
            If row.RegionPrefix = Prefix Then
                Return New RegionPrefix(row)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetAllRegionPrefix() As RegionPrefixView
        Dim rtn As RegionPrefixView
        rtn = New RegionPrefixView
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function


    ''' <summary>
    ''' The filter text comes from ObretroLib.SearchQuery, so the matching rules for SearchField and
    ''' Criteria are those of its addLike. The parameterless overload above returns a typed view
    ''' instead of a plain DataView.
    ''' </summary>
    Public Function GetAllRegionPrefix(ByVal SearchField As String, ByVal Criteria As String) As DataView
        Dim SearchQuery As New ObretroLib.SearchQuery
        SearchQuery.addLike(SearchField, Criteria)
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblRegionPrefix)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        rtn.RowFilter = SearchQuery.GetString
        Return rtn
    End Function

    ''' <summary>
    ''' Unlike AddRegionPrefix, which skips a duplicate silently, an existing prefix here raises an
    ''' exception and nothing is added.
    ''' </summary>
    Public Sub AddObretroPrefix(ByVal Name As String, ByVal Prefix As String)
        Dim tmp As ObretroPrefix = GetObretroPrefix(Prefix)
        If tmp IsNot Nothing Then Throw New Exception("This Obretro Prefix have already existed")
        Dim newRow As CBSDataSet.tblObretroPrefixRow = MyZALDEZOData.tblObretroPrefix.NewtblObretroPrefixRow
        newRow.Name = Name
        newRow.Prefix = Prefix
        newRow.IsActive = True
        newRow.CreatedBy = CurrentUser.Username
        newRow.DateCreated = Now
        newRow.UpdatedBy = CurrentUser.Username
        newRow.LastUpdated = Now
        MyZALDEZOData.tblObretroPrefix.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' AddObretroPrefix uses this lookup for its duplicate check. It matches Prefix exactly and
    ''' ignores Name.
    ''' </summary>
    Public Function GetObretroPrefix(ByVal Prefix As String) As ObretroPrefix
        For Each row As CBSDataSet.tblObretroPrefixRow In MyZALDEZOData.tblObretroPrefix.Select
            If row.Prefix = Prefix Then
                Return New ObretroPrefix(row)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllObretroPrefix() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblObretroPrefix)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllObretroPrefix(ByVal SearchField As String, ByVal Criteria As String) As DataView
        Dim SearchQuery As New ObretroLib.SearchQuery
        SearchQuery.addLike(SearchField, Criteria)
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblObretroPrefix)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        rtn.RowFilter = SearchQuery.GetString
        Return rtn
    End Function
    ''' <summary>
    ''' Adds the row with no duplicate check on Name. The row stays local until saveCBSdata runs.
    ''' </summary>
    Public Sub AddTimeBandType(ByVal Name As String)
        Dim newRow As CBSDataSet.tblTimeBandTypeRow = MyZALDEZOData.tblTimeBandType.NewtblTimeBandTypeRow
        newRow.Name = Name
        newRow.IsActive = True
        newRow.CreatedBy = CurrentUser.Username
        newRow.DateCreated = Now
        newRow.UpdatedBy = CurrentUser.Username
        newRow.LastUpdated = Now
        MyZALDEZOData.tblTimeBandType.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' As in GetBillingType, idx is a row position in tblTimeBandType.Rows, not an ID.
    ''' </summary>
    Public Function GetTimeBandType(ByVal idx As Integer) As TimeBandType

        Return New TimeBandType(MyZALDEZOData.tblTimeBandType.Rows(idx))
    End Function
    Public Function GetAllTimeBandType() As DataView
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblTimeBandType)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        Return rtn
    End Function

    Public Function GetAllTimeBandType(ByVal SearchField As String, ByVal Criteria As String) As DataView
        Dim SearchQuery As New ObretroLib.SearchQuery
        SearchQuery.addLike(SearchField, Criteria)
        Dim rtn As DataView
        rtn = New DataView(MyZALDEZOData.tblTimeBandType)
        rtn.AllowDelete = False
        rtn.AllowEdit = False
        rtn.AllowNew = False
        rtn.RowFilter = SearchQuery.GetString
        Return rtn
    End Function
    ''' <summary>
    ''' Saves the two datasets in separate phases: CBS data first, then call data. If neither has
    ''' changes, success is never assigned and the result is False. So False means either that
    ''' nothing was pending or that a save was refused. If the first phase succeeds and the second
    ''' fails, the result is still False, but the CBS changes are already stored.
    ''' </summary>
    Public Function saveCBSdata() As Boolean
        Dim success As Boolean
        If MyZALDEZOData IsNot Nothing AndAlso MyZALDEZOData.HasChanges Then
            ' GetChanges passes only the rows that were added, changed or marked Deleted since the
            ' last AcceptChanges, not the whole dataset.
            success = MyWebService.SaveCBSData(MyZALDEZOData.GetChanges)
            ' success is examined before the flush and AcceptChanges, so a save that returns False
            ' leaves the edits pending in the local data.
            If success = False Then Return success
            ' AcceptChanges runs after the flush, so whatever rows MyZALDEZOData then holds are
            ' marked unchanged, and the next HasChanges check starts clean.
            Globals.FlushMyZALDEZOData()
            MyZALDEZOData.AcceptChanges()
            ' The current location is taken again from the refetched data, so that its own rows
            ' (sites, services, parse setting) are those of the data now in use.
            For Each row As CBSDataSet.view_CYRETRAStblLocationRow In MyZALDEZOData.view_CYRETRAStblLocation.Select("LocationCode = '" & CurrentLocation.LocationCode & "'")
                CurrentLocation = New Location(row)
            Next
        End If
        ' This phase sends the whole call dataset, not just its changes, together with the current
        ' location and period codes, so both must be set.
        If MyZALDEZOCallData IsNot Nothing AndAlso MyZALDEZOCallData.HasChanges Then
            success = MyWebService.SaveCallData(MyZALDEZOCallData, CurrentLocation.LocationCode, CurrentBillingPeriod.PeriodCode)
            If success = False Then Return success
            Globals.FlushMyZALDEZOCallData()
            MyZALDEZOCallData.AcceptChanges()
        End If
        Return success
    End Function
    Public Shared ReadOnly Property WebServiceDisco() As String
        Get
            Return MyWebServiceDisco
        End Get
    End Property
    ''' <summary>
    ''' Reads the file version of IxreRa.exe in StartUpPath and compares it with the server version,
    ''' ignoring case. Matching values return a status text. A mismatch throws with both versions in
    ''' the message, and a missing file raises the FileVersionInfo error, which is passed on to the
    ''' caller.
    ''' </summary>
    Public Shared Function CheckVersion(ByVal StartUpPath As String) As String
        Dim ver As String = Globals.GetCurrentZALDEZOVersionOnServer
        Try
            Dim fvi As FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(StartUpPath & "\IxreRa.exe")
            If fvi.FileVersion.ToUpper <> ver.ToUpper Then Throw New Exception("Newer version of O.T.I.I.S Call billing Client is now available. Current Version:" & fvi.FileVersion & " Requrired Version : " & ver & "-")
            Return "Detected Version is up to date: " & fvi.FileVersion & " -OK -"
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The returned text is built from MyWebServiceDisco. Any exception while building it is
    ''' wrapped in a WebException with ConnectFailure status, and the original exception becomes the
    ''' inner exception.
    ''' </summary>
    Public Shared Function CheckCallBillingWebService() As String
        Try
            Return "Connecting to (" & MyWebServiceDisco & ") - Successfully completed - "
        Catch ex As Exception
            Throw New Net.WebException("Could not Connect to O.T.I.I.S Call Billing Web Service." & vbNewLine & _
              "Network issues are preventing your connection to communicate with the Server. Please try again later. " & vbNewLine & _
              "If the problem continues to occur, contact your local support team", ex, Net.WebExceptionStatus.ConnectFailure, Nothing)
        End Try

    End Function

    ''' <summary>
    ''' The password is passed through MELDATIXEncryption.Encrypt before the web service call, so
    ''' the service receives the encrypted form. The Boolean result comes straight from the service.
    ''' </summary>
    Public Shared Function Login(ByVal username As String, ByVal password As String) As Boolean
        Return MyWebService.Login(username, ObretroLib.Encryption.MELDATIXEncryption.Encrypt(password))
    End Function
#End Region

#Region "Parse CDR"
    ''' <summary>
    ''' The previously parsed rows are removed before the current location parses again, so parsing
    ''' always starts from an empty tblCallData.
    ''' </summary>
    Public Sub ParseCallData()
        ClearMyZALDEZOPaesedCallData()
        Globals.CurrentLocation.parseCallDetailRecord()
    End Sub

    ''' <summary>
    ''' Clear removes the rows without marking them Deleted, and AcceptChanges then commits the
    ''' table. The removal is therefore not a pending change that saveCBSdata would send.
    ''' </summary>
    Private Sub ClearMyZALDEZOPaesedCallData()
        MyZALDEZOCallData.tblCallData.Clear()
        MyZALDEZOCallData.tblCallData.AcceptChanges()
    End Sub
#End Region


    ''' <summary>
    ''' All fourteen stamp and charge tables are emptied before the current location recalculates,
    ''' so the new results never mix with those of an earlier run.
    ''' </summary>
    Public Sub CalcualateAllCallCharge()
        ClearMyZALDEZOCallCharge()
        Globals.CurrentLocation.CalcualateAllCallCharge()
    End Sub

    ''' <summary>
    ''' Every table is cleared before any is accepted. After this method, none of these tables has
    ''' pending changes, so saveCBSdata does not count the cleared rows as changes.
    ''' </summary>
    Private Sub ClearMyZALDEZOCallCharge()
        MyZALDEZOCallData.tblCustomRateStamp.Clear()
        MyZALDEZOCallData.tblRateStamp.Clear()
        MyZALDEZOCallData.tblBillingTypeMarkupStamp.Clear()
        MyZALDEZOCallData.tblGlobalDialDiscountStamp.Clear()
        MyZALDEZOCallData.tblMinimumCallChargeStamp.Clear()
        MyZALDEZOCallData.tblMinimumCallDurationStamp.Clear()
        MyZALDEZOCallData.tblClientGroupDiscountStamp.Clear()
        MyZALDEZOCallData.tblObretroPrefixStamp.Clear()
        MyZALDEZOCallData.tblTimeBandTypeStamp.Clear()
        MyZALDEZOCallData.tblTimeBandStamp.Clear()
        MyZALDEZOCallData.tblBillingTypeStamp.Clear()
        MyZALDEZOCallData.tblClientCallCharge.Clear()
        MyZALDEZOCallData.tblExtensionCallCharge.Clear()
        MyZALDEZOCallData.tblCallCharge.Clear()
        MyZALDEZOCallData.tblCustomRateStamp.AcceptChanges()
        MyZALDEZOCallData.tblRateStamp.AcceptChanges()
        MyZALDEZOCallData.tblBillingTypeMarkupStamp.AcceptChanges()
        MyZALDEZOCallData.tblGlobalDialDiscountStamp.AcceptChanges()
        MyZALDEZOCallData.tblMinimumCallChargeStamp.AcceptChanges()
        MyZALDEZOCallData.tblMinimumCallDurationStamp.AcceptChanges()
        MyZALDEZOCallData.tblClientGroupDiscountStamp.AcceptChanges()
        MyZALDEZOCallData.tblObretroPrefixStamp.AcceptChanges()
        MyZALDEZOCallData.tblTimeBandTypeStamp.AcceptChanges()
        MyZALDEZOCallData.tblTimeBandStamp.AcceptChanges()
        MyZALDEZOCallData.tblBillingTypeStamp.AcceptChanges()
        MyZALDEZOCallData.tblClientCallCharge.AcceptChanges()
        MyZALDEZOCallData.tblExtensionCallCharge.AcceptChanges()
        MyZALDEZOCallData.tblCallCharge.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Reads the file line by line in the system's default encoding and adds one billable call row
    ''' per line, for the current location and period. Fields are found by position after splitting
    ''' on single spaces: 1 is the extension, 4 and 5 are the date and time, 6 is the duration and 7
    ''' is the dialed number. A line with fewer than eight fields throws IndexOutOfRangeException,
    ''' and two spaces in a row create an empty field that shifts every later position.
    ''' </summary>
    Public Sub ImportUNB(ByVal filepath As String)
        Dim sr As New System.IO.StreamReader(filepath, System.Text.Encoding.Default)
        ' Peek returns -1 at the end of the stream, so the loop stops after the last line,
        ' including a last line with no line break.
        While sr.Peek >= 0
            Dim record() As String = sr.ReadLine.Split(New Char() {" "c})
            Dim newBillableRow As CBSCallDataSet.tblCallDataRow = MyZALDEZOCallData.tblCallData.NewtblCallDataRow
            newBillableRow.LocationCode = CurrentLocation.LocationCode
            newBillableRow.PeriodCode = Me.CurrentBillingPeriod.PeriodCode
            newBillableRow.Extension = record(1)
            ' The date and the time are joined with one space so the two-part value can be parsed
            ' in one call.
            newBillableRow.DateTimeOrigination = ObretroLib.DateFormatter.ConvertDateTimeStringDD_MM_YY_H24_mm_SSToDate(record(4) & " " & record(5))
            newBillableRow.Duration = ObretroLib.DateFormatter.ConvertTimeStringH24_mm_SSToSec(record(6))
            newBillableRow.NumberDialed = record(7)
            newBillableRow.AccountCode = String.Empty
            newBillableRow.CallDataTypeID = 6
            newBillableRow.isBillable = True
            ' Each row gets a new Guid as its key, so importing the same file twice adds every
            ' call twice.
            newBillableRow.pkid = Guid.NewGuid
            MyZALDEZOCallData.tblCallData.Rows.Add(newBillableRow)
        End While
        sr.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds both allocation tables from their views. Delete marks existing rows as Deleted
    ''' rather than removing them, so saveCBSdata later sends those deletions along with the new
    ''' rows.
    ''' </summary>
    Public Sub ImportExtensionAllocation()
        Dim mydeleterow As CBSDataSet.tblExtensionAllocationRow
        ' Select returns an array copy of the rows, so deleting inside the loop does not change
        ' the collection being looped over.
        For Each mydeleterow In MyZALDEZOData.tblExtensionAllocation.Select()
            mydeleterow.Delete()
        Next

        Dim ca As CBSDataSet.tblClientAllocationRow

        For Each ca In MyZALDEZOData.tblClientAllocation.Select
            ca.Delete()
        Next

        ' The client rows are rebuilt first, and the extension allocations that refer to client
        ' IDs follow.
        For Each client As CBSDataSet.view_ClientAllocationRow In MyZALDEZOData.view_ClientAllocation.Select
            Dim newclient As CBSDataSet.tblClientAllocationRow = MyZALDEZOData.tblClientAllocation.NewtblClientAllocationRow
            newclient.LocationCode = client.LocationCode
            newclient.SiteID = client.SiteID
            newclient.ClientID = client.ClientID
            newclient.ClientCode = client.ClientCode
            newclient.CompanyName = client.CompanyName
            MyZALDEZOData.tblClientAllocation.Rows.Add(newclient)
        Next
        For Each ea As CBSDataSet.view_ExtensionAllocationRow In MyZALDEZOData.view_ExtensionAllocation.Select
            Dim newEa As CBSDataSet.tblExtensionAllocationRow = MyZALDEZOData.tblExtensionAllocation.NewtblExtensionAllocationRow
            newEa.LocationCode = ea.LocationCode
            newEa.Extension = ea.Extension
            newEa.SiteID = ea.SiteID
            newEa.ClientID = ea.ClientID
            newEa.StartDate = ea.StartDate
            ' EndDate is copied only when the source has one. Reading Enddate on a null value
            ' would throw in a typed dataset, so the new row keeps a null end date instead.
            If ea.IsEnddateNull = False Then
                newEa.EndDate = ea.Enddate
            End If
            MyZALDEZOData.tblExtensionAllocation.Rows.Add(newEa)
        Next
    End Sub
    Public Sub testCode()

    End Sub
End Class
