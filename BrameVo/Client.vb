' Keeps one client's billing setup at one site: the client allocation row it wraps, that client's
' site, and the pricing records tied to both. The pricing records are billing-type markups, group
' discounts, a call cap plan, a multi-call plan, and national, national service, location service,
' country and area rates. All of them are kept at client level, and six of those kinds also per
' extension. Each Get method scans one table of MyZALDEZOData for the first row whose
' LocationCode, SiteID and ClientID equal this client's site and client and whose own keys match,
' then wraps it; the object overloads only reduce their arguments to those keys. Every Add method
' except AddExtensionAllocation calls its Get first, then either changes the wrapper it finds or
' builds a new row stamped with the same site keys, IsActive True, CurrentUser.Username and Now.
' Rows end up only in the in-memory tables.
Imports System.Data.SqlClient
Imports LordaNor

''' <summary>
''' Holds no pricing values itself. Its only state is the allocation row and the Site fixed in the
''' constructor, and every match and insert below reads its site and client keys from those two on
''' each call.
''' </summary>
Public Class Client
#Region "Internal Variables"
    ''' <summary>
    ''' Source of ClientID, ClientCode and CompanyName and of the child extension allocation rows
    ''' read by DistinctExtensions; set once by the constructor and not replaced afterwards.
    ''' </summary>
    Private _Row As CBSDataSet.tblClientAllocationRow
    ''' <summary>
    ''' Built once from the allocation row's parent site row. Its LocationCode (through Location)
    ''' and SiteID are the first two columns every lookup compares and every insert copies.
    ''' </summary>
    Private _Site As Site

#End Region

#Region "Properties"

#Region "Complex Properties"


    '******************************************************************************************************************
    '    Procedure:         Site           
    '
    '    Notes:             Used to return the Site object associated with the client
    '
    '    Modification history:
    '
    '    Date      Reason
    '11/27/2007  Initial creation
    '******************************************************************************************************************
    Public ReadOnly Property Site() As Site
        Get
            ' Returns the instance made in the constructor, so repeated reads give the same object
            ' rather than building a new Site from the row each time.
            Return _Site
        End Get
    End Property

    '******************************************************************************************************************
    '    Procedure:         DistinctExtensions           
    '
    '    Notes:             Returns the extensions allocated to the client, each extension once
    '******************************************************************************************************************
    Public ReadOnly Property DistinctExtensions() As ArrayList
        Get
            ' A fresh list is built on each read, so callers may add to or sort it without
            ' touching the client. Each read repeats the full scan of the child rows.
            Dim wList As New ArrayList
            ' Child rows come through the relation accessor on _Row in the order it returns them,
            ' and each row's extension text is checked against the wrappers already collected.
            For Each wRow As CBSDataSet.tblExtensionAllocationRow In _Row.GettblExtensionAllocationRows
                ' Worked example: child rows with extensions "201", "202", "201" give a list of
                ' two, the wrapper for the first "201" row and the one for "202". The later "201"
                ' row is dropped whatever its dates. The check is linear, so n rows take up to
                ' n*(n-1)/2 comparisons.
                If Not ContainsExtension(wList, wRow.Extension) Then
                    wList.Add(New ExtensionAllocation(wRow))
                End If
            Next
            ' With no child rows the loop never runs and an empty list comes back, not Nothing.
            Return wList
        End Get
    End Property

#End Region

#Region "Data Handling"
    ''' <summary>
    ''' Read live from the row on every call. It is the ClientID value compared by every Get method
    ''' here and copied into every new row by every Add method.
    ''' </summary>
    Public ReadOnly Property ClientID() As String
        Get
            Return _Row.ClientID
        End Get
    End Property
    ''' <summary>
    ''' ClientCode and CompanyName are read straight from the row and play no part in any match or
    ''' insert in this class.
    ''' </summary>
    Public ReadOnly Property ClientCode() As String
        Get
            Return _Row.ClientCode
        End Get
    End Property
    Public ReadOnly Property CompanyName() As String
        Get
            Return _Row.CompanyName
        End Get
    End Property
#End Region

#End Region

#Region "Private Methods"

    '******************************************************************************************************************
    '    Procedure:         ContainsExtension  
    '
    '    Notes:             Returns True if the list already holds the extension passed in
    '******************************************************************************************************************
    Private Function ContainsExtension(ByVal theList As ArrayList, ByVal Extension As String) As Boolean
        ' Each item is cast to ExtensionAllocation as the loop reads it, so the list must hold
        ' only that type; DistinctExtensions adds nothing else.
        For Each wExtension As ExtensionAllocation In theList
            ' Matches on the Extension text alone and stops at the first hit, so start and end
            ' dates of allocations play no part in deciding a duplicate.
            If wExtension.Extension = Extension Then
                Return True
            End If
        Next
        ' Reached when the list is empty or no item has the same extension text, which lets
        ' DistinctExtensions add the current row.
        Return False
    End Function

#End Region

#Region "Constructors"
    ''' <summary>
    ''' The row must belong to a data set where the view_CYRETRAStblSiteRowParent relation is
    ''' filled. That parent supplies the site and location keys used by every add and lookup.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientAllocationRow)
        ' Kept as given; ClientID and the child extension rows are read from this row later, not
        ' copied now.
        _Row = aRow
        ' The parent site row is wrapped here, once. Every later lookup and insert reaches
        ' LocationCode and SiteID through this one object via the Site property.
        _Site = New Site(aRow.view_CYRETRAStblSiteRowParent)
    End Sub
#End Region

#Region "Public Methods"

    '******************************************************************************************************************
    '    Procedure:         AddClientBillingTypeMarkUp  
    '
    '    Notes:             Used to add a new Billing Type MarkUp
    '
    '    Modification history:
    '
    '    Date            Reason
    '11/27/2007        Initial creation
    '******************************************************************************************************************
    Public Sub AddClientBillingTypeMarkUp(ByVal ObretroPrefix As ObretroPrefix, _
                                        ByVal BillingType As BillingType, _
                                        ByVal Rate As Decimal)
        ' Works as an upsert keyed on prefix and billing type within this client and site.
        ' Example: adding prefix P, billing type 3 at rate 1.10 and then P, 3 at 1.25 leaves one
        ' markup row at 1.25, while P, 4 adds a second row.
        Dim wdoBillingMarkup As ClientBillingTypeMarkup
        wdoBillingMarkup = GetClientBillingTypeMarkUp(ObretroPrefix, BillingType)
        ' When a markup already exists only its Rate is set on the returned wrapper. IsActive,
        ' UpdatedBy and LastUpdated are not assigned anywhere on this path.
        If Not wdoBillingMarkup Is Nothing Then
            wdoBillingMarkup.Rate = Rate
        Else
            Dim wRow As CBSDataSet.tblClientBillingTypeMarkupRow
            ' The new row takes the table's column defaults and stays detached, so it is invisible
            ' to GetClientBillingTypeMarkUp until Rows.Add runs below.
            wRow = MyZALDEZOData.tblClientBillingTypeMarkup.NewtblClientBillingTypeMarkupRow
            ' The site, client, billing type and prefix values copied here are exactly the ones
            ' the lookup compares. That lets a second call with the same prefix and billing type
            ' find this row and change its rate instead of adding another.
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            wRow.BillingTypeID = BillingType.BillingTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            wRow.Rate = Rate
            ' New rows start active. No lookup in this class tests IsActive, so an inactive row is
            ' still found and updated.
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            ' Now gives local time and is read once for DateCreated and again for LastUpdated, so
            ' the two values can differ by a few ticks.
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' Rows.Add only puts the row into the in-memory MyZALDEZOData table. Nothing in
            ' this class writes it to the database.
            MyZALDEZOData.tblClientBillingTypeMarkup.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientBillingTypeMarkUp  
    '
    '    Notes:             Returns the ClientBillingMarkup for the client
    '                       for the Prefix and BillingType passed in
    '
    '    Modification history:
    '
    '    Date            Reason
    '11/21/2007       Initial creation
    '******************************************************************************************************************
    Public Function GetClientBillingTypeMarkUp(ByVal ObretroPrefix As ObretroPrefix, _
                                             ByVal BillingType As BillingType) As ClientBillingTypeMarkup
        ' Reduces the objects to their Prefix and BillingTypeID and defers to the key overload.
        ' Neither argument may be Nothing, since their members are read directly here.
        Return GetClientBillingTypeMarkUp(ObretroPrefix.Prefix, BillingType.BillingTypeID)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientBillingTypeMarkUp  
    '
    '    Notes:             Returns the ClientBillingMarkup for the client
    '                       for the Prefix and BillingType passed in
    '
    '    Modification history:
    '
    '    Date           Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientBillingTypeMarkUp(ByVal ObretroPrefix As String, _
                                             ByVal BillingTypeID As Integer) As ClientBillingTypeMarkup

        ' Select with no filter returns an array of the table's current rows, leaving out rows
        ' marked deleted. The scan is linear and returns the first row matching all five columns;
        ' if duplicates exist, later ones are never seen.
        For Each wRow As CBSDataSet.tblClientBillingTypeMarkupRow In MyZALDEZOData.tblClientBillingTypeMarkup.Select
            ' AndAlso stops at the first column that differs, so rows from another location, site
            ' or client are rejected before the billing type and prefix are compared.
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.BillingTypeID = BillingTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                ' A new wrapper is made on every hit, so two calls for the same row give two
                ' distinct ClientBillingTypeMarkup objects over that row.
                Return New ClientBillingTypeMarkup(wRow)
            End If
        Next

        'can't find it
        Return Nothing

    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionBillingTypeMarkUp  
    '
    '    Notes:             Used to add a new Billing Type MarkUp
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionBillingTypeMarkUp(ByVal Extension As ExtensionAllocation, _
                                        ByVal ObretroPrefix As ObretroPrefix, _
                                        ByVal BillingType As BillingType, _
                                        ByVal Rate As Decimal)
        ' Same upsert as AddClientBillingTypeMarkUp, but with the extension text as an extra key,
        ' so one client can carry different markups per extension for the same prefix and billing
        ' type.
        Dim wdoBillingMarkup As ExtensionBillingTypeMarkup
        ' Goes through the object overload, which reduces the extension, prefix and billing type
        ' to their keys; a matching client-level markup lives in another table and is not found
        ' here.
        wdoBillingMarkup = GetExtensionBillingTypeMarkUp(Extension, ObretroPrefix, BillingType)
        If Not wdoBillingMarkup Is Nothing Then
            ' Only Rate changes on an existing markup; the extension, prefix and billing type that
            ' located it stay as they were.
            wdoBillingMarkup.Rate = Rate
        Else
            Dim wRow As CBSDataSet.tblExtensionBillingTypeMarkupRow
            wRow = MyZALDEZOData.tblExtensionBillingTypeMarkup.NewtblExtensionBillingTypeMarkupRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Stores the Extension text of the allocation, not a reference to it. Two allocations
            ' with the same extension text therefore share one markup row.
            wRow.Extension = Extension.Extension
            wRow.BillingTypeID = BillingType.BillingTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            wRow.Rate = Rate
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' Until this line the row is detached, so if any assignment above throws, the table is
            ' left unchanged.
            MyZALDEZOData.tblExtensionBillingTypeMarkup.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionBillingTypeMarkUp  
    '
    '    Notes:             Returns the ExtensionBillingMarkup for the extension
    '                       for the Prefix and BillingType passed in
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/21/2007     Initial creation
    '******************************************************************************************************************
    Public Function GetExtensionBillingTypeMarkUp(ByVal Extension As ExtensionAllocation, _
                                                ByVal ObretroPrefix As ObretroPrefix, _
                                                ByVal BillingType As BillingType) As ExtensionBillingTypeMarkup
        ' Reduces the three objects to Extension, Prefix and BillingTypeID; all three must be
        ' non-Nothing.
        Return GetExtensionBillingTypeMarkUp(Extension.Extension, ObretroPrefix.Prefix, BillingType.BillingTypeID)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionBillingTypeMarkUp  
    '
    '    Notes:             Returns the ExtensionBillingMarkup for the extension
    '                       for the Prefix and BillingType passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionBillingTypeMarkUp(ByVal Extension As String, _
                                                ByVal ObretroPrefix As String, _
                                                ByVal BillingTypeID As Integer) As ExtensionBillingTypeMarkup

        ' Current rows only, first match wins. The match needs the site and client keys plus
        ' extension, billing type and prefix, six columns in all.
        For Each wRow As CBSDataSet.tblExtensionBillingTypeMarkupRow In MyZALDEZOData.tblExtensionBillingTypeMarkup.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Extension = Extension _
            AndAlso wRow.BillingTypeID = BillingTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                ' A new ExtensionBillingTypeMarkup is built around the matching row on each call.
                Return New ExtensionBillingTypeMarkup(wRow)
            End If
        Next

        'can't find it
        Return Nothing

    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientGroupDiscount  
    '
    '    Notes:             Used to add a new Group Discount
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientGroupDiscount(ByVal Amount As Decimal, _
                                        ByVal Rate As Decimal)
        ' Upsert keyed on Amount alone within this client and site. Example: (100, 5) then (100,
        ' 7) leaves one row at rate 7, while (200, 7) adds a second discount row.
        Dim wdoGroupDiscount As ClientGroupDiscount
        ' The lookup takes only Amount, so the Rate argument plays no part in deciding between
        ' update and insert.
        wdoGroupDiscount = GetClientGroupDiscount(Amount)
        If Not wdoGroupDiscount Is Nothing Then
            wdoGroupDiscount.Rate = Rate
        Else
            Dim wRow As CBSDataSet.tblClientGroupDiscountRow
            wRow = MyZALDEZOData.tblClientGroupDiscount.NewtblClientGroupDiscountRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Amount doubles as the key. Decimal equality ignores scale, so 100 and 100.00 find
            ' the same row.
            wRow.Amount = Amount
            wRow.Rate = Rate
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            MyZALDEZOData.tblClientGroupDiscount.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientGroupDiscount  
    '
    '    Notes:             Returns the ClientGroupDiscount for the client
    '                       for the Amount passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientGroupDiscount(ByVal Amount As Decimal) As ClientGroupDiscount
        ' Scans current rows for this location, site and client and the exact Amount, returning
        ' the first match or Nothing.
        For Each wRow As CBSDataSet.tblClientGroupDiscountRow In MyZALDEZOData.tblClientGroupDiscount.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Amount = Amount Then
                Return New ClientGroupDiscount(wRow)
            End If
        Next

        'can't find it
        Return Nothing
    End Function


    '******************************************************************************************************************
    '    Procedure:         AddClientCallCapPlan  
    '
    '    Notes:             Used to add a new Call Cap Plan
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientCallCapPlan(ByVal FreeAmount As Decimal, _
                                    ByVal ChargeAmount As Decimal)
        ' The plan has no key beyond location, site and client, so a client holds at most one plan
        ' through this method. A second call replaces both amounts instead of adding a plan.
        Dim wdoCALLCAP As ClientCallCapPlan
        wdoCALLCAP = GetClientCallCapPlan()
        If Not wdoCALLCAP Is Nothing Then
            ' Both amounts are overwritten together. To change only one, a caller must pass the
            ' other's current value back in.
            wdoCALLCAP.FreeAmount = FreeAmount
            wdoCALLCAP.ChargeAmount = ChargeAmount
        Else
            Dim wRow As CBSDataSet.tblClientCallCapPlanRow
            wRow = MyZALDEZOData.tblClientCallCapPlan.NewtblClientCallCapPlanRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' FreeAmount and ChargeAmount are stored as given; no check here relates one to the
            ' other or rejects zero or negative values.
            wRow.FreeAmount = FreeAmount
            wRow.ChargeAmount = ChargeAmount
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            MyZALDEZOData.tblClientCallCapPlan.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientCallCapPlan  
    '
    '    Notes:             Returns the ClientCallCapPlan for the client
    '
    '    Modification history:
    '
    '    Date             Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientCallCapPlan() As ClientCallCapPlan
        ' Returns the first current row for this location, site and client. If several such rows
        ' exist in the table, only that first one is reachable through this class.
        For Each wRow As CBSDataSet.tblClientCallCapPlanRow In MyZALDEZOData.tblClientCallCapPlan.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode AndAlso wRow.SiteID = Me.Site.SiteID AndAlso wRow.ClientID = ClientID Then
                Return New ClientCallCapPlan(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientMultiCallPlan  
    '
    '    Notes:             Used to add a new Multi Call Plan
    '
    '    Modification history:
    '
    '    Date                Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientMultiCallPlan(ByVal Duration As Integer, _
                                    ByVal ChargeAmount As Decimal)
        ' Like AddClientCallCapPlan, one plan per client and site: an existing plan gets both
        ' Duration and ChargeAmount replaced, otherwise a new row is added.
        Dim wdoMULTICALL As ClientMultiCallPlan
        wdoMULTICALL = GetClientMultiCallPlan()
        If Not wdoMULTICALL Is Nothing Then
            wdoMULTICALL.Duration = Duration
            wdoMULTICALL.ChargeAmount = ChargeAmount
        Else
            Dim wRow As CBSDataSet.tblClientMultiCallPlanRow
            wRow = MyZALDEZOData.tblClientMultiCallPlan.NewtblClientMultiCallPlanRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Duration is an Integer and is stored without range checks, so zero or negative
            ' values pass straight into the row.
            wRow.Duration = Duration
            wRow.ChargeAmount = ChargeAmount
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            MyZALDEZOData.tblClientMultiCallPlan.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientMulticallPlan  
    '
    '    Notes:             Returns the ClientMultiCallPlan for the client
    '
    '    Modification history:
    '
    '    Date                Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientMultiCallPlan() As ClientMultiCallPlan
        ' Matches on location, site and client only and wraps the first current row found; Nothing
        ' when the client has no plan at this site.
        For Each wRow As CBSDataSet.tblClientMultiCallPlanRow In MyZALDEZOData.tblClientMultiCallPlan.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode AndAlso wRow.SiteID = Me.Site.SiteID AndAlso wRow.ClientID = ClientID Then
                Return New ClientMultiCallPlan(wRow)
            End If
        Next

        'can't find it
        Return Nothing

    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientNationalRate  
    '
    '    Notes:             Used to add a new National Rate
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientNationalRate(ByVal NationalCallType As NationalCallType, _
                                  ByVal ObretroPrefix As ObretroPrefix, _
                                  ByVal TimeBandType As TimeBandType, _
                                  ByVal CapAmount As String, _
                                ByVal ConnectionFee As Decimal, _
                                  ByVal Rate As Decimal, _
                                  ByVal Unit As Integer)
        ' Upsert keyed on national call type, time band and prefix. CapAmount arrives as text so
        ' that a blank value can clear the cap instead of setting one.
        Dim wRateDuration As ClientNationalRate
        ' Calls the key overload directly with the three IDs. NationalCallType, TimeBandType and
        ' ObretroPrefix must all be non-Nothing.
        wRateDuration = GetClientNationalRate(NationalCallType.NationalCallTypeID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
        If Not wRateDuration Is Nothing Then
            ' CapAmount must not be Nothing, since Trim is called on it. Example: "   " trims to
            ' length 0 and sets the cap to null. "25" becomes 25D through CDec, which parses with
            ' the current culture. "abc" makes CDec throw InvalidCastException before Rate, Unit
            ' or ConnectionFee are touched.
            If CapAmount.Trim.Length > 0 Then
                ' This update path passes the untrimmed string to CDec, while the new-row path
                ' below trims it first.
                wRateDuration.CapAmount = CDec(CapAmount)
            Else
                wRateDuration.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are replaced unconditionally, whatever their earlier
            ' values.
            wRateDuration.Rate = Rate
            wRateDuration.Unit = Unit
            wRateDuration.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblClientNationalRateRow
            wRow = MyZALDEZOData.tblClientNationalRate.NewtblClientNationalRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' These three keys, together with the site and client values above, are the ones
            ' GetClientNationalRate compares, so a repeat call updates this row.
            wRow.NationalCallTypeID = NationalCallType.NationalCallTypeID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' Same blank-or-number rule for the cap as on the update path. An invalid number
            ' throws here before Rows.Add, so the half-filled row is never added.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.ConnectionFee = ConnectionFee
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' The row joins the in-memory table and can be found by GetClientNationalRate from now
            ' on.
            MyZALDEZOData.tblClientNationalRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientNationalRate  
    '
    '    Notes:             Returns the ClientNationalRate for the client
    '                       for the NationalCallType, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date                Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientNationalRate(ByVal NationalCallType As NationalCallType, _
                                        ByVal TimeBandType As TimeBandType, _
                                        ByVal ObretroPrefix As ObretroPrefix) As ClientNationalRate
        ' Reduces the objects to NationalCallTypeID, TimeBandTypeID and Prefix for the key
        ' overload.
        Return GetClientNationalRate(NationalCallType.NationalCallTypeID, _
                                   TimeBandType.TimeBandTypeID, _
                                   ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientNationalRate  
    '
    '    Notes:             Returns the ClientNationalRate for the client
    '                       for the NationalCallType, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientNationalRate(ByVal NationalCallTypeID As Integer, _
                                        ByVal TimeBandTypeID As Integer, _
                                        ByVal ObretroPrefix As String) As ClientNationalRate

        ' First current row matching location, site, client, call type, time band and prefix;
        ' IsActive is not considered.
        For Each wRow As CBSDataSet.tblClientNationalRateRow In MyZALDEZOData.tblClientNationalRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.NationalCallTypeID = NationalCallTypeID _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ClientNationalRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionNationalRate  
    '
    '    Notes:             Used to add a new National Rate for an extension
    '
    '    Modification history:
    '
    '    Date           Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionNationalRate(ByVal Extension As ExtensionAllocation, _
                                      ByVal NationalCallType As NationalCallType, _
                                      ByVal ObretroPrefix As ObretroPrefix, _
                                      ByVal TimeBandType As TimeBandType, _
                                      ByVal CapAmount As String, _
                                      ByVal ConnectionFee As Decimal, _
                                      ByVal Rate As Decimal, _
                                      ByVal Unit As Integer)
        ' Per-extension version of AddClientNationalRate, with the same cap handling. The match
        ' also needs the extension text, so a client-level rate for the same call type never
        ' counts as existing here.
        Dim wRateDuration As ExtensionNationalRate
        ' Note the argument order: the lookup takes the time band before the prefix, the reverse
        ' of this method's own parameters.
        wRateDuration = GetExtensionNationalRate(Extension, NationalCallType, TimeBandType, ObretroPrefix)
        If Not wRateDuration Is Nothing Then
            ' Blank or whitespace-only CapAmount clears the cap; any other text goes through CDec,
            ' which throws on non-numeric input before any field changes.
            If CapAmount.Trim.Length > 0 Then
                wRateDuration.CapAmount = CDec(CapAmount)
            Else
                wRateDuration.SetCapAmountNull()
            End If
            ' An existing rate has Rate, Unit and ConnectionFee replaced; its keys stay as they
            ' were.
            wRateDuration.Rate = Rate
            wRateDuration.Unit = Unit
            wRateDuration.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblExtensionNationalRateRow
            wRow = MyZALDEZOData.tblExtensionNationalRate.NewtblExtensionNationalRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Copies the allocation's Extension text as the extra key that
            ' GetExtensionNationalRate compares.
            wRow.Extension = Extension.Extension
            wRow.NationalCallTypeID = NationalCallType.NationalCallTypeID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' Trimmed before conversion, so " 12.5 " is stored as 12.5; an empty trim stores a
            ' null cap.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.ConnectionFee = ConnectionFee
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' Added to the in-memory table only; a failure in any assignment above leaves the
            ' table unchanged.
            MyZALDEZOData.tblExtensionNationalRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionNationalRate  
    '
    '    Notes:             Returns the ExtensionNationalRate for the extension
    '                       for the NationalCallType, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date            Reason
    '11/21/2007      Initial creation
    ' 6/23/2008      CBS-433 Site selector should be included in all
    '                generated reports
    '******************************************************************************************************************
    Public Function GetExtensionNationalRate(ByVal Extension As ExtensionAllocation, _
                                           ByVal NationalCallType As NationalCallType, _
                                           ByVal TimeBandType As TimeBandType, _
                                           ByVal ObretroPrefix As ObretroPrefix) As ExtensionNationalRate
        ' Reduces the four objects to their keys; each must be non-Nothing.
        Return GetExtensionNationalRate(Extension.Extension, _
                                      NationalCallType.NationalCallTypeID, _
                                      TimeBandType.TimeBandTypeID, _
                                      ObretroPrefix.Prefix)

    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionNationalRate  
    '
    '    Notes:             Returns the ExtensionNationalRate for the extension
    '                       for the NationalCallType, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionNationalRate(ByVal Extension As String, _
                                           ByVal NationalCallTypeID As Integer, _
                                           ByVal TimeBandTypeID As Integer, _
                                           ByVal ObretroPrefix As String) As ExtensionNationalRate

        ' Seven columns must match: site keys, client, extension, call type, time band and prefix.
        ' The first current row that does is wrapped.
        For Each wRow As CBSDataSet.tblExtensionNationalRateRow In MyZALDEZOData.tblExtensionNationalRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Extension = Extension _
            AndAlso wRow.NationalCallTypeID = NationalCallTypeID _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionNationalRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientNationalServiceRate  
    '
    '    Notes:             Used to add a new Rate
    '
    '    Modification history:
    '
    '    Date           Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientNationalServiceRate(ByVal NationalService As NationalService, _
                                         ByVal ObretroPrefix As ObretroPrefix, _
                                         ByVal TimeBandType As TimeBandType, _
                                         ByVal CapAmount As String, _
                                         ByVal ConnectionFee As Decimal, _
                                         ByVal Rate As Decimal, _
                                         ByVal Unit As Integer)
        ' Upsert keyed on national service, time band and prefix, with the same blank-means-null
        ' rule for CapAmount as the national rate methods.
        Dim wRateNationalService As ClientNationalServiceRate
        ' Uses the object overload, which passes the service ID, time band ID and prefix text on
        ' to the key overload.
        wRateNationalService = GetClientNationalServiceRate(NationalService, TimeBandType, ObretroPrefix)
        If Not wRateNationalService Is Nothing Then
            ' A Nothing CapAmount fails at Trim. A blank one clears the cap, and other text must
            ' parse as a Decimal in the current culture.
            If CapAmount.Trim.Length > 0 Then
                wRateNationalService.CapAmount = CDec(CapAmount)
            Else
                wRateNationalService.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee overwrite the existing values in full.
            wRateNationalService.Rate = Rate
            wRateNationalService.Unit = Unit
            wRateNationalService.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblClientNationalServiceRateRow
            wRow = MyZALDEZOData.tblClientNationalServiceRate.NewtblClientNationalServiceRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' NationalServiceID is stored, not the NationalService object, and is the value the
            ' lookup compares.
            wRow.NationalServiceID = NationalService.NationalServiceID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' " 8 " is trimmed and stored as 8. An input of only spaces takes the SetCapAmountNull
            ' branch.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.ConnectionFee = ConnectionFee
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' From here GetClientNationalServiceRate can find the row, so a repeat call updates
            ' it.
            MyZALDEZOData.tblClientNationalServiceRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientNationalServiceRate  
    '
    '    Notes:             Returns the ClientNationalServiceRate for the client
    '                       for the NationalService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007      Initial creation
    ' 6/23/2008      CBS-433 Site selector should be included in all
    '                generated reports
    '******************************************************************************************************************
    Public Function GetClientNationalServiceRate(ByVal NationalService As NationalService, _
                                            ByVal TimeBandType As TimeBandType, _
                                            ByVal ObretroPrefix As ObretroPrefix) As ClientNationalServiceRate
        ' Reduces NationalService, TimeBandType and ObretroPrefix to their IDs and prefix text.
        Return GetClientNationalServiceRate(NationalService.NationalServiceID, _
                                   TimeBandType.TimeBandTypeID, _
                                   ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientNationalServiceRate  
    '
    '    Notes:             Returns the ClientNationalServiceRate for the client
    '                       for the NationalService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    '******************************************************************************************************************
    Public Function GetClientNationalServiceRate(ByVal NationalServiceID As Integer, _
                                            ByVal TimeBandTypeID As Integer, _
                                            ByVal ObretroPrefix As String) As ClientNationalServiceRate

        ' First current row for this location, site and client with the given service, time band
        ' and prefix, or Nothing if none matches.
        For Each wRow As CBSDataSet.tblClientNationalServiceRateRow In MyZALDEZOData.tblClientNationalServiceRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.NationalServiceID = NationalServiceID _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ClientNationalServiceRate(wRow)
            End If
        Next

        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionNationalServiceRate  
    '
    '    Notes:             Used to add a new National Service Rate for an extension
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionNationalServiceRate(ByVal Extension As ExtensionAllocation, _
                                            ByVal NationalService As NationalService, _
                                            ByVal ObretroPrefix As ObretroPrefix, _
                                            ByVal TimeBandType As TimeBandType, _
                                             ByVal CapAmount As String, _
                                             ByVal ConnectionFee As Decimal, _
                                            ByVal Rate As Decimal, _
                                            ByVal Unit As Integer)
        ' Per-extension version of AddClientNationalServiceRate. Its match also needs the
        ' extension text, so extension and client-level rates for one service are held apart.
        Dim wRateNationalService As ExtensionNationalServiceRate
        ' The lookup takes the time band before the prefix, unlike this method's parameter order.
        wRateNationalService = GetExtensionNationalServiceRate(Extension, NationalService, TimeBandType, ObretroPrefix)
        If Not wRateNationalService Is Nothing Then
            ' Blank or whitespace-only text nulls the cap; otherwise CDec converts it and throws
            ' on non-numeric input before the rate fields change.
            If CapAmount.Trim.Length > 0 Then
                wRateNationalService.CapAmount = CDec(CapAmount)
            Else
                wRateNationalService.SetCapAmountNull()
            End If
            ' An existing rate keeps its keys; only Rate, Unit and ConnectionFee change after the
            ' cap.
            wRateNationalService.Rate = Rate
            wRateNationalService.Unit = Unit
            wRateNationalService.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblExtensionNationalServiceRateRow
            wRow = MyZALDEZOData.tblExtensionNationalServiceRate.NewtblExtensionNationalServiceRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' The extension text copied here must equal the one passed to later lookups for the
            ' row to be found again.
            wRow.Extension = Extension.Extension
            wRow.NationalServiceID = NationalService.NationalServiceID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' The cap is trimmed before CDec on this path only; an empty trim stores null.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.ConnectionFee = ConnectionFee
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' A failure in any assignment above happens before this line, so the table never
            ' receives a partly filled row.
            MyZALDEZOData.tblExtensionNationalServiceRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionNationalServiceRate  
    '
    '    Notes:             Returns the ExtensionNationalServiceRate for the extension
    '                       for the NationalService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionNationalServiceRate(ByVal Extension As ExtensionAllocation, _
                                                  ByVal NationalService As NationalService, _
                                                  ByVal TimeBandType As TimeBandType, _
                                                  ByVal ObretroPrefix As ObretroPrefix) As ExtensionNationalServiceRate
        ' Reduces the four objects to Extension, NationalServiceID, TimeBandTypeID and Prefix.
        Return GetExtensionNationalServiceRate(Extension.Extension, _
                                              NationalService.NationalServiceID, _
                                              TimeBandType.TimeBandTypeID, _
                                              ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionNationalServiceRate  
    '
    '    Notes:             Returns the ExtensionNationalServiceRate for the extension
    '                       for the NationalService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionNationalServiceRate(ByVal Extension As String, _
                                                  ByVal NationalServiceID As Integer, _
                                                  ByVal TimeBandTypeID As Integer, _
                                                  ByVal ObretroPrefix As String) As ExtensionNationalServiceRate
        ' Returns a wrapper over the first current row matching all seven columns, or Nothing.
        For Each wRow As CBSDataSet.tblExtensionNationalServiceRateRow In MyZALDEZOData.tblExtensionNationalServiceRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Extension = Extension _
            AndAlso wRow.NationalServiceID = NationalServiceID _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionNationalServiceRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientLocationServiceRate  
    '
    '    Notes:             Used to add a new Rate
    '
    '    Modification history:
    '
    '    Date         Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientLocationServiceRate(ByVal LocationService As LocationService, _
                                         ByVal ObretroPrefix As ObretroPrefix, _
                                         ByVal TimeBandType As TimeBandType, _
                                         ByVal CapAmount As String, _
                                         ByVal ConnectionFee As Decimal, _
                                         ByVal Rate As Decimal, _
                                         ByVal Unit As Integer)
        ' Upsert keyed on the location service's DialNumber, the time band and the prefix, with
        ' the same CapAmount rules as the other rate methods.
        Dim wRateLocationService As ClientLocationServiceRate
        ' This object overload runs its own scan and then the key overload. Either way the result
        ' is a match on dial number, time band and prefix, or Nothing.
        wRateLocationService = GetClientLocationServiceRate(LocationService, TimeBandType, ObretroPrefix)
        If Not wRateLocationService Is Nothing Then
            ' A blank CapAmount clears the cap. Other text goes through CDec untrimmed, and
            ' invalid text throws before Rate changes.
            If CapAmount.Trim.Length > 0 Then
                wRateLocationService.CapAmount = CDec(CapAmount)
            Else
                wRateLocationService.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are all overwritten on an existing rate.
            wRateLocationService.Rate = Rate
            wRateLocationService.Unit = Unit
            wRateLocationService.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblClientLocationServiceRateRow
            wRow = MyZALDEZOData.tblClientLocationServiceRate.NewtblClientLocationServiceRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Only the DialNumber of the LocationService is stored, so two LocationService objects
            ' with the same dial number share one rate row.
            wRow.DialNumber = LocationService.DialNumber
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' Trimmed text is converted. An empty result stores a null cap, so "" and "   " behave
            ' alike.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are set in a different order from the national methods,
            ' but all three are always assigned before Rows.Add.
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' The row joins the in-memory table and is visible to both
            ' GetClientLocationServiceRate overloads from here on.
            MyZALDEZOData.tblClientLocationServiceRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientLocationServiceRate  
    '
    '    Notes:             Returns the ClientLocationServiceRate for the client
    '                       for the LocationService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientLocationServiceRate(ByVal LocationService As LocationService, _
                                           ByVal TimeBandType As TimeBandType, _
                                           ByVal ObretroPrefix As ObretroPrefix) As ClientLocationServiceRate
        ' Scans current rows for this location, site and client with the dial number, time band
        ' and prefix taken from the objects. If no row matches, the string overload is called with
        ' those same three values and its result, possibly Nothing, is returned.
        For Each wRow As CBSDataSet.tblClientLocationServiceRateRow In MyZALDEZOData.tblClientLocationServiceRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.DialNumber = LocationService.DialNumber _
            AndAlso wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix.Prefix Then
                ' Returns as soon as a row matches, so the string overload below is reached only
                ' when this loop finds nothing.
                Return New ClientLocationServiceRate(wRow)
            End If
        Next
        'if not found, search again by dial number
        Return GetClientLocationServiceRate(LocationService.DialNumber, _
                                        TimeBandType.TimeBandTypeID, _
                                        ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientLocationServiceRate  
    '
    '    Notes:             Returns the ClientLocationServiceRate for the client
    '                       for the DialNumber, TimeBand and Prefix passed in
    '
    '
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    '******************************************************************************************************************
    Public Function GetClientLocationServiceRate(ByVal DialNumber As String, _
                                       ByVal TimeBandTypeID As Integer, _
                                       ByVal ObretroPrefix As String) As ClientLocationServiceRate
        ' Current rows only, first match wins, with the dial number compared as text; returns
        ' Nothing when no row matches.
        For Each wRow As CBSDataSet.tblClientLocationServiceRateRow In MyZALDEZOData.tblClientLocationServiceRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.DialNumber = DialNumber _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                ' Each call wraps the row in a new ClientLocationServiceRate.
                Return New ClientLocationServiceRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionLocationServiceRate  
    '
    '    Notes:             Used to add a new Location Service Rate for an extension
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionLocationServiceRate(ByVal Extension As ExtensionAllocation, _
                                            ByVal LocationService As LocationService, _
                                            ByVal ObretroPrefix As ObretroPrefix, _
                                            ByVal TimeBandType As TimeBandType, _
                                             ByVal CapAmount As String, _
                                            ByVal ConnectionFee As Decimal, _
                                            ByVal Rate As Decimal, _
                                            ByVal Unit As Integer)
        ' Per-extension version of AddClientLocationServiceRate, keyed on extension, dial number,
        ' time band and prefix.
        Dim wRateLocationService As ExtensionLocationServiceRate
        ' Goes through the object overload, which hands all four keys to the string overload with
        ' no extra scan.
        wRateLocationService = GetExtensionLocationServiceRate(Extension, LocationService, TimeBandType, ObretroPrefix)
        If Not wRateLocationService Is Nothing Then
            ' A blank cap becomes null. Otherwise CDec parses the untrimmed text and throws on
            ' invalid input before any rate field changes.
            If CapAmount.Trim.Length > 0 Then
                wRateLocationService.CapAmount = CDec(CapAmount)
            Else
                wRateLocationService.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are replaced on the existing extension rate.
            wRateLocationService.Rate = Rate
            wRateLocationService.Unit = Unit
            wRateLocationService.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblExtensionLocationServiceRateRow
            wRow = MyZALDEZOData.tblExtensionLocationServiceRate.NewtblExtensionLocationServiceRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' Extension text and DialNumber are stored as plain strings; both must match exactly
            ' for the lookup to find the row again.
            wRow.Extension = Extension.Extension
            wRow.DialNumber = LocationService.DialNumber
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' The cap is trimmed before conversion here, unlike on the update path above.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' Any exception above leaves this row detached and out of the table.
            MyZALDEZOData.tblExtensionLocationServiceRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionLocationServiceRate  
    '
    '    Notes:             Returns the ExtensionLocationServiceRate for the extension
    '                       for the LocationService, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionLocationServiceRate(ByVal Extension As ExtensionAllocation, _
                                                  ByVal LocationService As LocationService, _
                                                  ByVal TimeBandType As TimeBandType, _
                                                  ByVal ObretroPrefix As ObretroPrefix) As ExtensionLocationServiceRate
        ' Reduces the objects to Extension, DialNumber, TimeBandTypeID and Prefix; all four
        ' objects must be non-Nothing.
        Return GetExtensionLocationServiceRate(Extension.Extension, _
                                             LocationService.DialNumber, _
                                             TimeBandType.TimeBandTypeID, _
                                             ObretroPrefix.Prefix)

    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionLocationServiceRate  
    '
    '    Notes:             Returns the ExtensionLocationServiceRate for the extension
    '                       for the DialNumber, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetExtensionLocationServiceRate(ByVal Extension As String, _
                                                  ByVal DialNumber As String, _
                                                  ByVal TimeBandTypeID As Integer, _
                                                  ByVal ObretroPrefix As String) As ExtensionLocationServiceRate
        ' Seven columns must match; the first current row that does is wrapped, otherwise Nothing.
        For Each wRow As CBSDataSet.tblExtensionLocationServiceRateRow In MyZALDEZOData.tblExtensionLocationServiceRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Extension = Extension _
            AndAlso wRow.DialNumber = DialNumber _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionLocationServiceRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientCountryRate  
    '
    '    Notes:             Used to add a new Rate
    '
    '    Modification history:
    '
    '    Date              Reason
    '11/27/2007        Initial creation
    ' 6/23/2008        CBS-433 Site selector should be included
    '                  in all generated reports
    '******************************************************************************************************************
    Public Sub AddClientCountryRate(ByVal ISOCountry As ISOCountry, _
                                     ByVal ObretroPrefix As ObretroPrefix, _
                                     ByVal TimeBandType As TimeBandType, _
                                     ByVal CapAmount As String, _
                                     ByVal ConnectionFee As Decimal, _
                                     ByVal Rate As Decimal, _
                                     ByVal Unit As Integer)
        ' Upsert keyed on the ISO country code, the time band and the prefix, following the same
        ' cap and rate rules as the other rate methods.
        Dim wRateCountry As ClientCountryRate
        ' Reaches the lookup through the object overload, which passes on the country code text,
        ' the time band ID and the prefix.
        wRateCountry = GetClientCountryRate(ISOCountry, TimeBandType, ObretroPrefix)
        If Not wRateCountry Is Nothing Then
            ' A blank CapAmount clears the cap; otherwise CDec parses it and throws on non-numeric
            ' text.
            If CapAmount.Trim.Length > 0 Then
                wRateCountry.CapAmount = CDec(CapAmount)
            Else
                wRateCountry.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee overwrite the existing values.
            wRateCountry.Rate = Rate
            wRateCountry.Unit = Unit
            wRateCountry.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblClientCountryRateRow
            wRow = MyZALDEZOData.tblClientCountryRate.NewtblClientCountryRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' The country is stored as its ISOCountryCode string and compared as that string by
            ' the lookup.
            wRow.ISOCountryCode = ISOCountry.ISOCountryCode
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' " 30 " is stored as 30; whitespace only stores null.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' Added to the in-memory table, where GetClientCountryRate will find it on the next
            ' call.
            MyZALDEZOData.tblClientCountryRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientCountryRate  
    '
    '    Notes:             Returns the ClientCountryRate for the client
    '                       for the Country, TimeBand and Prefix passed in
    '    Modification history:
    '
    '    Date           Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientCountryRate(ByVal ISOCountry As ISOCountry, _
                                        ByVal TimeBandType As TimeBandType, _
                                        ByVal ObretroPrefix As ObretroPrefix) As ClientCountryRate


        ' Reduces the objects to ISOCountryCode, TimeBandTypeID and Prefix for the key overload.
        Return GetClientCountryRate(ISOCountry.ISOCountryCode, _
                                   TimeBandType.TimeBandTypeID, _
                                   ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientCountryRate  
    '
    '    Notes:             Returns the ClientCountryRate for the client
    '                       for the Country, TimeBand and Prefix passed in
    '
    '
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '
    '   Modification history:
    '
    '    Date           Reason
    '11/21/2007     Initial creation
    '******************************************************************************************************************
    Public Function GetClientCountryRate(ByVal ISOCountryCode As String, _
                                       ByVal TimeBandTypeID As Integer, _
                                       ByVal ObretroPrefix As String) As ClientCountryRate
        ' First current row for this location, site and client with the given country code, time
        ' band and prefix.
        For Each wRow As CBSDataSet.tblClientCountryRateRow In MyZALDEZOData.tblClientCountryRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.ISOCountryCode = ISOCountryCode _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ClientCountryRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionCountryRate  
    '
    '    Notes:             Used to add a new Country Rate for an extension
    '
    '    Modification history:
    '
    '    Date          Reason
    ' 6/23/2008     CBS-433 Site selector should be included
    '               in all generated reports
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionCountryRate(ByVal Extension As ExtensionAllocation, _
                                            ByVal ISOCountry As ISOCountry, _
                                            ByVal ObretroPrefix As ObretroPrefix, _
                                            ByVal TimeBandType As TimeBandType, _
                                             ByVal CapAmount As String, _
                                             ByVal ConnectionFee As Decimal, _
                                            ByVal Rate As Decimal, _
                                            ByVal Unit As Integer)
        ' Per-extension version of AddClientCountryRate, keyed additionally on the extension text.
        Dim wRateCountry As ExtensionCountryRate
        ' The lookup's argument order puts the time band before the prefix.
        wRateCountry = GetExtensionCountryRate(Extension, ISOCountry, TimeBandType, ObretroPrefix)
        If Not wRateCountry Is Nothing Then
            ' A blank cap becomes null; otherwise the untrimmed text goes to CDec, which throws
            ' before the remaining fields are touched.
            If CapAmount.Trim.Length > 0 Then
                wRateCountry.CapAmount = CDec(CapAmount)
            Else
                wRateCountry.SetCapAmountNull()
            End If
            ' An existing extension country rate gets new Rate, Unit and ConnectionFee values.
            wRateCountry.Rate = Rate
            wRateCountry.Unit = Unit
            wRateCountry.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblExtensionCountryRateRow
            wRow = MyZALDEZOData.tblExtensionCountryRate.NewtblExtensionCountryRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            wRow.Extension = Extension.Extension
            ' The country code is copied as text alongside the extension; both are part of the
            ' match.
            wRow.ISOCountryCode = ISOCountry.ISOCountryCode
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' Trimmed before conversion. An all-space cap takes the null branch.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' A row whose assignments above threw is never added.
            MyZALDEZOData.tblExtensionCountryRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionCountryRate  
    '
    '    Notes:             Returns the ExtensionCountryRate for the extension
    '                       for the Country, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in
    '               all generated reports
    '******************************************************************************************************************
    Public Function GetExtensionCountryRate(ByVal Extension As ExtensionAllocation, _
                                          ByVal ISOCountry As ISOCountry, _
                                          ByVal TimeBandType As TimeBandType, _
                                          ByVal ObretroPrefix As ObretroPrefix) As ExtensionCountryRate
        ' Reduces the four objects to their keys; each must be non-Nothing.
        Return GetExtensionCountryRate(Extension.Extension, _
                                      ISOCountry.ISOCountryCode, _
                                      TimeBandType.TimeBandTypeID, _
                                      ObretroPrefix.Prefix)

    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionCountryRate  
    '
    '    Notes:             Returns the ExtensionCountryRate for the extension
    '                       for the Country, TimeBand and Prefix passed in
    '
    '
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    '******************************************************************************************************************
    Public Function GetExtensionCountryRate(ByVal Extension As String, _
                                          ByVal ISOCountryCode As String, _
                                          ByVal TimeBandTypeID As Integer, _
                                          ByVal ObretroPrefix As String) As ExtensionCountryRate
        ' Seven-column match over current rows; the first hit is wrapped, otherwise Nothing.
        For Each wRow As CBSDataSet.tblExtensionCountryRateRow In MyZALDEZOData.tblExtensionCountryRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.Extension = Extension _
            AndAlso wRow.ISOCountryCode = ISOCountryCode _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionCountryRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddClientAreaRate  
    '
    '    Notes:             Used to add a new Rate
    '
    '    Modification history:
    '
    '    Date          Reason
    ' 6/23/2008     CBS-433 Site selector should be included in
    '               all generated reports
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddClientAreaRate(ByVal Area As Area, _
                                 ByVal ObretroPrefix As ObretroPrefix, _
                                 ByVal TimeBandType As TimeBandType, _
                                 ByVal CapAmount As String, _
                                 ByVal ConnectionFee As Decimal, _
                                 ByVal Rate As Decimal, _
                                 ByVal Unit As Integer)
        ' Upsert keyed on AreaID, time band and prefix, using the same CapAmount rules as the
        ' other rate methods.
        Dim wRateArea As ClientAreaRate
        ' Uses the object overload, which reduces Area, TimeBandType and ObretroPrefix to their
        ' keys.
        wRateArea = GetClientAreaRate(Area, TimeBandType, ObretroPrefix)
        If Not wRateArea Is Nothing Then
            ' A blank CapAmount clears the cap; other text must convert through CDec or the call
            ' throws before Rate changes.
            If CapAmount.Trim.Length > 0 Then
                wRateArea.CapAmount = CDec(CapAmount)
            Else
                wRateArea.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are replaced on the existing area rate.
            wRateArea.Rate = Rate
            wRateArea.Unit = Unit
            wRateArea.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblClientAreaRateRow
            wRow = MyZALDEZOData.tblClientAreaRate.NewtblClientAreaRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            ' The area is stored by its integer AreaID, the value GetClientAreaRate compares.
            wRow.AreaID = Area.AreaID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' The cap text is trimmed and converted, or stored as null when nothing remains after
            ' trimming.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' From here the row is found by GetClientAreaRate, so a repeat call updates rather
            ' than duplicates it.
            MyZALDEZOData.tblClientAreaRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetClientAreaRate  
    '
    '    Notes:             Returns the ClientAreaRate for the client
    '                       for the Area, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientAreaRate(ByVal Area As Area, _
                                    ByVal TimeBandType As TimeBandType, _
                                    ByVal ObretroPrefix As ObretroPrefix) As ClientAreaRate
        ' Reduces Area, TimeBandType and ObretroPrefix to AreaID, TimeBandTypeID and Prefix.
        Return GetClientAreaRate(Area.AreaID, _
                               TimeBandType.TimeBandTypeID, _
                               ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetClientAreaRate  
    '
    '    Notes:             Returns the ClientAreaRate for the client
    '                       for the Area, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included in all
    '               generated reports
    '******************************************************************************************************************
    Public Function GetClientAreaRate(ByVal AreaID As Integer, _
                                    ByVal TimeBandTypeID As Integer, _
                                    ByVal ObretroPrefix As String) As ClientAreaRate
        ' Returns a wrapper over the first current row matching location, site, client, area, time
        ' band and prefix, or Nothing.
        For Each wRow As CBSDataSet.tblClientAreaRateRow In MyZALDEZOData.tblClientAreaRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
            AndAlso wRow.SiteID = Me.Site.SiteID _
            AndAlso wRow.ClientID = ClientID _
            AndAlso wRow.AreaID = AreaID _
            AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
            AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ClientAreaRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionAreaRate  
    '
    '    Notes:             Used to add a new Area Rate for an extension
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/27/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included
    '               in all generated reports
    '******************************************************************************************************************
    Public Sub AddExtensionAreaRate(ByVal Extension As ExtensionAllocation, _
                                    ByVal Area As Area, _
                                    ByVal ObretroPrefix As ObretroPrefix, _
                                            ByVal TimeBandType As TimeBandType, _
                                            ByVal CapAmount As String, _
                                            ByVal ConnectionFee As Decimal, _
                                            ByVal Rate As Decimal, _
                                            ByVal Unit As Integer)
        ' Per-extension version of AddClientAreaRate, matched on extension text, AreaID, time band
        ' and prefix.
        Dim wRateArea As ExtensionAreaRate
        ' Calls the key overload directly, so the four objects are reduced to their keys here
        ' rather than in the object overload; the match is the same either way.
        wRateArea = GetExtensionAreaRate(Extension.Extension, Area.AreaID, TimeBandType.TimeBandTypeID, ObretroPrefix.Prefix)
        If Not wRateArea Is Nothing Then
            ' A blank cap becomes null. Other text is converted untrimmed and throws on invalid
            ' input before the rate fields change.
            If CapAmount.Trim.Length > 0 Then
                wRateArea.CapAmount = CDec(CapAmount)
            Else
                wRateArea.SetCapAmountNull()
            End If
            ' Rate, Unit and ConnectionFee are overwritten on the existing extension area rate.
            wRateArea.Rate = Rate
            wRateArea.Unit = Unit
            wRateArea.ConnectionFee = ConnectionFee
        Else
            Dim wRow As CBSDataSet.tblExtensionAreaRateRow
            wRow = MyZALDEZOData.tblExtensionAreaRate.NewtblExtensionAreaRateRow
            wRow.LocationCode = Me.Site.Location.LocationCode
            wRow.SiteID = Me.Site.SiteID
            wRow.ClientID = ClientID
            wRow.Extension = Extension.Extension
            ' AreaID and the extension text are both stored and both compared by the lookup.
            wRow.AreaID = Area.AreaID
            wRow.TimeBandTypeID = TimeBandType.TimeBandTypeID
            wRow.ObretroPrefix = ObretroPrefix.Prefix
            ' Trimmed cap text is converted, or a null cap is stored when the text is empty after
            ' trimming.
            If CapAmount.Trim.Length > 0 Then
                wRow.CapAmount = CDec(CapAmount.Trim)
            Else
                wRow.SetCapAmountNull()
            End If
            wRow.Rate = Rate
            wRow.Unit = Unit
            wRow.ConnectionFee = ConnectionFee
            wRow.IsActive = True
            wRow.CreatedBy = CurrentUser.Username
            wRow.DateCreated = Now
            wRow.UpdatedBy = CurrentUser.Username
            wRow.LastUpdated = Now
            ' The row becomes visible to GetExtensionAreaRate once it is added here.
            MyZALDEZOData.tblExtensionAreaRate.Rows.Add(wRow)
        End If
    End Sub

    '******************************************************************************************************************
    '    Procedure:         GetExtensionAreaRate  
    '
    '    Notes:             Returns the ExtensionAreaRate for the extension
    '                       for the Area, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included
    '               in all generated reports
    '******************************************************************************************************************
    Public Function GetExtensionAreaRate(ByVal Extension As ExtensionAllocation, _
                                            ByVal Area As Area, _
                                            ByVal TimeBandType As TimeBandType, _
                                            ByVal ObretroPrefix As ObretroPrefix) As ExtensionAreaRate
        ' Reduces the objects to Extension, AreaID, TimeBandTypeID and Prefix.
        Return GetExtensionAreaRate(Extension.Extension, _
                                  Area.AreaID, _
                                  TimeBandType.TimeBandTypeID, _
                                  ObretroPrefix.Prefix)
    End Function

    '******************************************************************************************************************
    '    Procedure:         GetExtensionAreaRate  
    '
    '    Notes:             Returns the ExtensionAreaRate for the extension
    '                       for the Area, TimeBand and Prefix passed in
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/21/2007     Initial creation
    ' 6/23/2008     CBS-433 Site selector should be included
    '               in all generated reports
    '******************************************************************************************************************
    Public Function GetExtensionAreaRate(ByVal Extension As String, _
                                    ByVal AreaID As Integer, _
                                    ByVal TimeBandTypeID As Integer, _
                                    ByVal ObretroPrefix As String) As ExtensionAreaRate
        ' Seven-column match over current rows, first hit wrapped, Nothing when none match.
        For Each wRow As CBSDataSet.tblExtensionAreaRateRow In MyZALDEZOData.tblExtensionAreaRate.Select
            If wRow.LocationCode = Me.Site.Location.LocationCode _
    AndAlso wRow.SiteID = Me.Site.SiteID _
    AndAlso wRow.ClientID = ClientID _
    AndAlso wRow.Extension = Extension _
    AndAlso wRow.AreaID = AreaID _
    AndAlso wRow.TimeBandTypeID = TimeBandTypeID _
    AndAlso wRow.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionAreaRate(wRow)
            End If
        Next
        'can't find it
        Return Nothing
    End Function

    '******************************************************************************************************************
    '    Procedure:         AddExtensionAllocation  
    '
    '    Notes:             Used to add a new Extension Allocation
    '
    '    Modification history:
    '
    '    Date          Reason
    '11/27/2007     Initial creation
    '******************************************************************************************************************
    Public Sub AddExtensionAllocation(ByVal Extension As String, _
                             ByVal StartDate As Date, _
                             ByVal EndDate As Date, _
                             ByVal isContinuous As Boolean)
        ' Unlike every other Add method, this one does no lookup first, so each call adds a new
        ' row. Adding extension "201" twice leaves two allocation rows, which DistinctExtensions
        ' shows as one extension.
        Dim wRow As CBSDataSet.tblExtensionAllocationRow
        ' The new row is detached and keeps the table's defaults until Rows.Add at the end.
        wRow = MyZALDEZOData.tblExtensionAllocation.NewtblExtensionAllocationRow()
        ' Takes the same location, site and client keys as the pricing rows, so the allocation is
        ' scoped to this client at this site.
        wRow.LocationCode = Me.Site.Location.LocationCode
        wRow.SiteID = Me.Site.SiteID
        wRow.ClientID = ClientID
        wRow.Extension = Extension
        ' StartDate is stored as given; no check here compares it with EndDate.
        wRow.StartDate = StartDate
        ' With isContinuous True the EndDate argument is ignored and the column keeps its default.
        ' Example: (ext, d1, d2, True) stores only d1, while (ext, d1, d2, False) stores both.
        If Not isContinuous Then
            wRow.EndDate = EndDate
        End If
        ' Only the key, extension and date columns are set before the add. IsActive and the
        ' CreatedBy, UpdatedBy, DateCreated and LastUpdated columns keep the table's defaults.
        MyZALDEZOData.tblExtensionAllocation.Rows.Add(wRow)
    End Sub

#End Region

End Class
