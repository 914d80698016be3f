''' <summary>
''' Wraps one extension allocation row and finds or creates the per-extension pricing records that
''' belong to it. The constructor builds the owning Client from the row's parent client allocation.
''' Every lookup below then scans a table in the shared Globals.MyZALDEZOData dataset and returns a
''' wrapper for the first row whose location, site, client and extension match this allocation, plus
''' the extra keys each rate type needs; it returns Nothing when no row matches. The two Add methods
''' work as upserts: they call the matching Get first and only build a new row when nothing is
''' found, so a second Add call updates the existing plan rather than duplicating it.
''' </summary>
Public Class ExtensionAllocation

#Region "Fields"

    ''' <summary>
    ''' Backing row for this allocation; LocationCode, SiteID, Extension, StartDate and EndDate read
    ''' and write it directly, so property changes land in the dataset row at once.
    ''' </summary>
    Private _Row As LordaNor.CBSDataSet.tblExtensionAllocationRow
    ''' <summary>
    ''' Set once in the constructor; every lookup and new row below takes its location code, site
    ''' and client ids from this object rather than from _Row.
    ''' </summary>
    Private _Client As Client
    Private _Extension As Extension

#End Region  'Fields

#Region "Properties"

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return _Row.SiteID
        End Get
    End Property

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property


    ''' <summary>
    ''' The setter writes only when the value differs; no LastUpdated or UpdatedBy stamp is written
    ''' here.
    ''' </summary>
    Public Property StartDate() As Date
        Get
            Return _Row.StartDate
        End Get
        Set(ByVal Value As Date)
            If _Row.StartDate <> Value Then
                _Row.StartDate = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A null EndDate column comes back as Nothing, which for a Date is the default value
    ''' 01/01/0001 00:00:00, so callers cannot tell "no end date" from that date by the value alone.
    ''' </summary>
    Public Property EndDate() As Date
        Get
            If Not _Row.IsEndDateNull Then
                Return _Row.EndDate
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal Value As Date)
            ' The equality short-cut applies only when a value is already stored; if the column is
            ' null, any assigned date is written, which also clears the null.
            If Not _Row.IsEndDateNull AndAlso _Row.EndDate = Value Then Exit Property
            _Row.EndDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Puts DBNull into the EndDate column of the row; afterwards EndDate returns Nothing until a
    ''' date is assigned again.
    ''' </summary>
    Public Sub SetCapAmountNull()
        _Row.SetEndDateNull()
    End Sub


    Public ReadOnly Property Extension() As String
        Get
            Return _Row.Extension
        End Get
    End Property

#End Region  'Properties

#Region "Constructor"

    ''' <summary>
    ''' aRow must have a parent client-allocation row through the typed relation, because Client is
    ''' built from tblClientAllocationRowParent.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblExtensionAllocationRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
    End Sub

#End Region  'Constructor

#Region "Methods"


#Region "Rate"

#Region "Billing Type Mark Up"

    ''' <summary>
    ''' Select() with no filter returns every row of the markup table, and the loop returns the
    ''' first one matching all six keys, so cost grows with table size; for example, asking for
    ''' BillingTypeID 3 skips a row for the same extension and prefix whose BillingTypeID is 4.
    ''' </summary>
    Public Function GetExtensionBillingTypeMarkUp(ByVal ObretroPrefix As String, ByVal BillingTypeID As Integer) As ExtensionBillingTypeMarkUp
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionBillingTypeMarkupRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionBillingTypeMarkup.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.BillingTypeID = BillingTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionBillingTypeMarkUp(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Call Cap Plan"

    ''' <summary>
    ''' Upsert: if this extension already has a call cap plan, only FreeAmount and ChargeAmount are
    ''' overwritten through its property setters; otherwise a new row is built.
    ''' </summary>
    Public Sub AddExtensionCallCapPlan(ByVal Package As Package, ByVal FreeAmount As Decimal, ByVal ChargeAmount As Decimal)
        Dim CallCapPlan As ExtensionCallCapPlan = GetExtensionCallCapPlan()
        If Not (CallCapPlan Is Nothing) Then
            CallCapPlan.FreeAmount = FreeAmount
            CallCapPlan.ChargeAmount = ChargeAmount
        Else
            ' NewtblExtensionCallCapPlanRow gives a detached row with the table's schema; it joins
            ' the table only at Rows.Add below.
            Dim Row As LordaNor.CBSDataSet.tblExtensionCallCapPlanRow = Globals.MyZALDEZOData.tblExtensionCallCapPlan.NewtblExtensionCallCapPlanRow
            ' The key columns are copied from Client and this allocation, which are the same four
            ' values GetExtensionCallCapPlan matches on, so the new row is found by later lookups.
            Row.LocationCode = Client.Site.Location.LocationCode
            Row.SiteID = Client.Site.SiteID
            Row.ClientID = Client.ClientID
            Row.Extension = Extension
            Row.FreeAmount = FreeAmount
            Row.ChargeAmount = ChargeAmount
            ' New plans start active, with the created and updated stamps set to the same user and
            ' time.
            Row.IsActive = True
            Row.CreatedBy = CurrentUser.Username
            Row.DateCreated = Now
            Row.UpdatedBy = CurrentUser.Username
            Row.LastUpdated = Now
            ' Once added, the row is visible to GetExtensionCallCapPlan, so calling this method
            ' again updates this row instead of adding another.
            Globals.MyZALDEZOData.tblExtensionCallCapPlan.Rows.Add(Row)
        End If
    End Sub

    ''' <summary>
    ''' Matches on location, site, client and extension only, so the first matching row in table
    ''' order is returned; Nothing means no plan exists yet.
    ''' </summary>
    Public Function GetExtensionCallCapPlan() As ExtensionCallCapPlan
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionCallCapPlanRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionCallCapPlan.Select
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension Then
                Return New ExtensionCallCapPlan(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Multi Call Plan"

    ''' <summary>
    ''' Same upsert pattern as the call cap plan: an existing plan gets Duration and ChargeAmount
    ''' overwritten, otherwise an active row keyed to this extension is added.
    ''' </summary>
    Public Sub AddExtensionMultiCallPlan(ByVal Package As Package, ByVal Duration As Integer, ByVal ChargeAmount As Decimal)
        Dim MultiCallPlan As ExtensionMultiCallPlan = GetExtensionMultiCallPlan()
        If Not (MultiCallPlan Is Nothing) Then
            MultiCallPlan.Duration = Duration
            MultiCallPlan.ChargeAmount = ChargeAmount
        Else
            ' The key columns set here are the four that GetExtensionMultiCallPlan compares, which
            ' keeps add and lookup consistent.
            Dim Row As LordaNor.CBSDataSet.tblExtensionMultiCallPlanRow = Globals.MyZALDEZOData.tblExtensionMultiCallPlan.NewtblExtensionMultiCallPlanRow
            Row.LocationCode = Client.Site.Location.LocationCode
            Row.SiteID = Client.Site.SiteID
            Row.ClientID = Client.ClientID
            Row.Extension = Extension
            Row.Duration = Duration
            Row.ChargeAmount = ChargeAmount
            Row.IsActive = True
            Row.CreatedBy = CurrentUser.Username
            Row.DateCreated = Now
            Row.UpdatedBy = CurrentUser.Username
            Row.LastUpdated = Now
            Globals.MyZALDEZOData.tblExtensionMultiCallPlan.Rows.Add(Row)
        End If
    End Sub

    ''' <summary>
    ''' Returns the first multi-call plan row for this location, site, client and extension, or
    ''' Nothing when none is present.
    ''' </summary>
    Public Function GetExtensionMultiCallPlan() As ExtensionMultiCallPlan
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionMultiCallPlanRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionMultiCallPlan.Select
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension Then
                Return New ExtensionMultiCallPlan(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "National Rate"

    ''' <summary>
    ''' A national rate is identified by seven values: the four extension keys plus call type, time
    ''' band and prefix; all must be equal for a row to match.
    ''' </summary>
    Public Function GetExtensionNationalRate(ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionNationalRate
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionNationalRateRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionNationalRate.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.NationalCallTypeID = NationalCallTypeID AndAlso _
                         ExtensionRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionNationalRate(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "National Service Rate"

    ''' <summary>
    ''' Same seven-key scan as the national rate, with NationalServiceID in place of the call type.
    ''' </summary>
    Public Function GetExtensionNationalServiceRate(ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionNationalServiceRate
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionNationalServiceRate.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.NationalServiceID = NationalServiceID AndAlso _
                         ExtensionRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionNationalServiceRate(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Location Service Rate"

    ''' <summary>
    ''' DialNumber is compared as a string with =, so a row is returned only when its stored dial
    ''' number equals the argument exactly.
    ''' </summary>
    Public Function GetExtensionLocationServiceRate(ByVal DialNumber As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionLocationServiceRate
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionLocationServiceRateRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionLocationServiceRate.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.DialNumber = DialNumber AndAlso _
                         ExtensionRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionLocationServiceRate(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Country Rate"

    ''' <summary>
    ''' Country rates are keyed by ISOCountryCode as a string alongside the time band and prefix;
    ''' the first equal row wins.
    ''' </summary>
    Public Function GetExtensionCountryRate(ByVal ISOCountryCode As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionCountryRate
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionCountryRateRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionCountryRate.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.ISOCountryCode = ISOCountryCode AndAlso _
                         ExtensionRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionCountryRate(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Area Rate"

    ''' <summary>
    ''' Area rates are keyed by the integer AreaID; the returned ExtensionAreaRate gives access to
    ''' that area's custom rate steps.
    ''' </summary>
    Public Function GetExtensionAreaRate(ByVal AreaID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionAreaRate
        Dim ExtensionRow As LordaNor.CBSDataSet.tblExtensionAreaRateRow
        For Each ExtensionRow In Globals.MyZALDEZOData.tblExtensionAreaRate.Select()
            If ExtensionRow.LocationCode = Client.Site.Location.LocationCode AndAlso _
                        ExtensionRow.SiteID = Client.Site.SiteID AndAlso _
                        ExtensionRow.ClientID = Client.ClientID AndAlso _
                         ExtensionRow.Extension = Extension AndAlso _
                         ExtensionRow.AreaID = AreaID AndAlso _
                         ExtensionRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                         ExtensionRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionAreaRate(ExtensionRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

#End Region  'Rate

#End Region  'Methods

End Class
