' Wraps a per-period client call charge row and works out its total from the charge and the
' client's group discount. CaluculateTotalAmount drives the flow. It copies ChargeAmount to
' TotalAmount, picks the discount tier the charge reaches, records that tier as a new stamp row in
' the call data set, then scales TotalAmount by the stamp's rate. The stamp lookup is cached in
' _ClientGroupDiscountStamp after the first hit. Client, Site and Location are looked up by ID on
' each read, and the setters write straight to the row with no change check or audit stamp.
Imports LordaNor

Public Class ClientCallCharge

#Region "Private Variables"

    Private _Row As CBSCallDataSet.tblClientCallChargeRow
    ''' <summary>
    ''' Stays Nothing until GetClientGroupDiscountStamp finds a matching stamp. From then on, that
    ''' stamp is returned without rescanning.
    ''' </summary>
    Private _ClientGroupDiscountStamp As ClientGroupDiscountStamp = Nothing

#End Region

#Region "Public Readonly Properties"

    ''' <summary>
    ''' Builds a new Client on every read by scanning tblClientAllocation, and gives Nothing when no
    ''' ClientID matches.
    ''' </summary>
    Public ReadOnly Property Client() As Client
        Get
            Return GetClient()
        End Get
    End Property

    Public ReadOnly Property Site() As Site
        Get
            Return GetSite()
        End Get
    End Property

    Public ReadOnly Property Location() As Location
        Get
            Return GetLocation()
        End Get
    End Property

#End Region

#Region "Functions allowing User to Access Private Variables"
    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return _Row.SiteID
        End Get
    End Property

    Public Property SiteName() As String
        Get
            Return _Row.SiteName
        End Get
        Set(ByVal Value As String)
            _Row.SiteName = Value
        End Set
    End Property

    Public ReadOnly Property ClientID() As String
        Get
            Return _Row.ClientID
        End Get
    End Property

    Public Property ClientCode() As String
        Get
            Return _Row.ClientCode
        End Get
        Set(ByVal Value As String)
            _Row.ClientCode = Value
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return _Row.CompanyName
        End Get
        Set(ByVal Value As String)
            _Row.CompanyName = Value
        End Set
    End Property

    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal value As Decimal)
            _Row.ChargeAmount = value
        End Set
    End Property

    Public Property TotalAmount() As Decimal
        Get
            Return _Row.TotalAmount
        End Get
        Set(ByVal value As Decimal)
            _Row.TotalAmount = value
        End Set
    End Property

#End Region

#Region "Initializer"
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblClientCallChargeRow)
        _Row = aRow
    End Sub
#End Region

#Region "Private Functions"

    Private Function GetClient() As Client
        ' Select with no arguments returns all rows, so this is a linear scan where the first
        ' matching ClientID wins.
        For Each r As CBSDataSet.tblClientAllocationRow In MyZALDEZOData.tblClientAllocation.Select
            If r.ClientID = Me.ClientID Then
                Return New Client(r)
            End If
        Next
        Return Nothing
    End Function

    Private Function GetSite() As Site
        ' Matches on SiteID alone and takes the first such site row.
        For Each r As CBSDataSet.view_CYRETRAStblSiteRow In MyZALDEZOData.view_CYRETRAStblSite.Select
            If r.SiteID = Me.SiteID Then
                Return New Site(r)
            End If
        Next
        Return Nothing
    End Function


    Private Function GetLocation() As Location
        For Each r As CBSDataSet.view_CYRETRAStblLocationRow In MyZALDEZOData.view_CYRETRAStblLocation.Select
            If r.LocationCode = Me.LocationCode Then
                Return New Location(r)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Adds a stamp for the current billing period only when a discount tier applies. Each call
    ''' adds another row, so repeated calls stack stamps for the same client.
    ''' </summary>
    Private Sub CreateClientGroupDiscountStamp()

        Dim CGD As ClientGroupDiscount = GetClientGroupDiscount()

        If Not CGD Is Nothing Then
            Dim CGDS_Row As CBSCallDataSet.tblClientGroupDiscountStampRow
            CGDS_Row = MyZALDEZOCallData.tblClientGroupDiscountStamp.NewtblClientGroupDiscountStampRow
            CGDS_Row.PeriodCode = CurrentBillingPeriod.PeriodCode
            CGDS_Row.LocationCode = Me.LocationCode
            CGDS_Row.SiteID = Me.SiteID
            CGDS_Row.ClientID = Me.ClientID
            CGDS_Row.Amount = CGD.Amount
            CGDS_Row.Rate = CGD.Rate
            MyZALDEZOCallData.tblClientGroupDiscountStamp.Rows.Add(CGDS_Row)
        End If


    End Sub

    Private Function GetClientGroupDiscount() As ClientGroupDiscount
        ' Rows are sorted by Amount descending, so the first row with Amount not above
        ' ChargeAmount is the highest tier reached. Example: with tiers 500 and 100 and a charge
        ' of 200, the 500 tier is skipped and the 100 tier is returned. A charge of 50 returns
        ' Nothing.
        For Each r As CBSDataSet.tblClientGroupDiscountRow In MyZALDEZOData.tblClientGroupDiscount.Select( _
                    "LocationCode = '" & Me.LocationCode & "' and SiteID = '" & Me.SiteID & _
                    "' and ClientID = '" & Me.ClientID & "'", "Amount DESC")
            If r.Amount <= ChargeAmount Then Return New ClientGroupDiscount(r)
        Next
        Return Nothing
    End Function

#End Region

#Region "Public Functions"
    Public Function GetClientGroupDiscountStamp() As ClientGroupDiscountStamp
        Dim CGDS_Row As CBSCallDataSet.tblClientGroupDiscountStampRow
        If Not _ClientGroupDiscountStamp Is Nothing Then
            Return _ClientGroupDiscountStamp
        Else
            ' When several stamps match, the loop keeps the last one. With no match, the cache
            ' stays Nothing and the next call scans again.
            For Each CGDS_Row In MyZALDEZOCallData.tblClientGroupDiscountStamp.Select
                If CGDS_Row.ClientID = ClientID AndAlso CGDS_Row.SiteID = SiteID AndAlso LocationCode = LocationCode Then
                    _ClientGroupDiscountStamp = New ClientGroupDiscountStamp(CGDS_Row)
                End If
            Next
            Return _ClientGroupDiscountStamp
        End If

    End Function

    ''' <summary>
    ''' Example: ChargeAmount 200 reaching a tier with Rate 0.9 gives TotalAmount 180, and with no
    ''' tier TotalAmount equals ChargeAmount. If an earlier call already cached a stamp, that cached
    ''' stamp's rate is used rather than the one just added.
    ''' </summary>
    Public Sub CaluculateTotalAmount()
        TotalAmount = ChargeAmount

        Call CreateClientGroupDiscountStamp()

        If Not GetClientGroupDiscountStamp() Is Nothing Then

            TotalAmount *= GetClientGroupDiscountStamp.Rate

        End If

    End Sub
#End Region


End Class
