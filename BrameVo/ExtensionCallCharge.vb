' Wraps one extension call charge row and links it to a client call charge row, creating that
' parent row when it is first needed. The constructor picks up a parent row that already exists.
' Otherwise GetClientCallCharge builds one from this row's location, site and client, plus lookups
' in the shared site and client allocation tables, and caches the wrapper in _ClientCallCharge.
' Site and Location are not cached: each read rescans the shared table and returns a new wrapper.
Imports LordaNor

Public Class ExtensionCallCharge
#Region " Members "
    ''' <summary>
    ''' The typed row behind every property; the setters write straight into it.
    ''' </summary>
    Private _Row As CBSCallDataSet.tblExtensionCallChargeRow
    ''' <summary>
    ''' Stays Nothing until the row has a parent or GetClientCallCharge creates one; after that it
    ''' is returned unchanged.
    ''' </summary>
    Private _ClientCallCharge As ClientCallCharge
#End Region

#Region " Public Constructors/Readonly Properties "
    Public ReadOnly Property Location() As Location
        Get
            Return Me.GetLocation
        End Get
    End Property

    Private ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property

    Public ReadOnly Property Site() As Site
        Get
            Return Me.GetSite()
        End Get
    End Property

    Private ReadOnly Property SiteID() As String
        Get
            Return _Row.SiteID
        End Get
    End Property

    Public ReadOnly Property Extension() As String
        Get
            Return _Row.Extension
        End Get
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

    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal Value As Decimal)
            _Row.ChargeAmount = Value
        End Set
    End Property

    Public Property TotalAmount() As Decimal
        Get
            Return _Row.TotalAmount
        End Get
        Set(ByVal Value As Decimal)
            _Row.TotalAmount = Value
        End Set
    End Property

    Public ReadOnly Property ClientCallCharge() As ClientCallCharge
        Get
            Return _ClientCallCharge
        End Get
    End Property
#End Region

#Region " Constructor "
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblExtensionCallChargeRow)
        _Row = aRow
        ' Only a row that already has a related client call charge gets a wrapper here; otherwise
        ' the field waits for GetClientCallCharge.
        If aRow.tblClientCallChargeRowParent IsNot Nothing Then
            _ClientCallCharge = New ClientCallCharge(aRow.tblClientCallChargeRowParent)
        End If
    End Sub
#End Region

#Region " Private Functions "
    ''' <summary>
    ''' Linear scan over every site row comparing SiteID; the first match wins, and Nothing means no
    ''' site has this ID.
    ''' </summary>
    Private Function GetSite() As Site
        Dim rows() As DataRow = MyZALDEZOData.view_CYRETRAStblSite.Select()
        For i As Integer = 0 To rows.Length - 1
            Dim aRow As CBSDataSet.view_CYRETRAStblSiteRow = rows(i)
            If aRow.SiteID = _Row.SiteID Then Return New Site(aRow)
        Next
        Return Nothing
    End Function

    Private Function GetLocation() As Location
        Dim rows() As DataRow = MyZALDEZOData.view_CYRETRAStblLocation.Select()
        For i As Integer = 0 To rows.Length - 1
            Dim aRow As CBSDataSet.view_CYRETRAStblLocationRow = rows(i)
            If aRow.LocationCode = _Row.LocationCode Then Return New Location(aRow)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches on both ClientID and LocationCode, so a client allocated at several locations
    ''' resolves to the allocation for this row's location.
    ''' </summary>
    Private Function GetClient() As Client
        Dim rows() As DataRow = MyZALDEZOData.tblClientAllocation.Select()
        For i As Integer = 0 To rows.Length - 1
            Dim aRow As CBSDataSet.tblClientAllocationRow = rows(i)
            If aRow.ClientID = Me.ClientID AndAlso aRow.LocationCode = _Row.LocationCode Then
                Return New Client(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Friend Methods "
    Friend Function GetClientCallCharge() As ClientCallCharge
        ' Repeated calls return the same wrapper, so only the first call adds a row.
        If _ClientCallCharge IsNot Nothing Then Return _ClientCallCharge
        Dim newRow As CBSCallDataSet.tblClientCallChargeRow = MyZALDEZOCallData.tblClientCallCharge.NewtblClientCallChargeRow
        ' The period comes from the current billing period, not from this row's PeriodCode.
        newRow.PeriodCode = CurrentBillingPeriod.PeriodCode
        newRow.LocationCode = Me.LocationCode
        newRow.SiteID = Me.SiteID
        ' SiteName and CompanyName are read from the lookup results, so a site and a client
        ' allocation must match this row for the call to finish.
        newRow.SiteName = Me.GetSite.SiteName
        newRow.ClientID = Me.ClientID
        newRow.ClientCode = ClientCode
        newRow.CompanyName = GetClient.CompanyName
        newRow.TotalAmount = 0
        newRow.ChargeAmount = 0
        MyZALDEZOCallData.tblClientCallCharge.Rows.Add(newRow)
        _ClientCallCharge = New ClientCallCharge(newRow)
        Return _ClientCallCharge
    End Function

    ''' <summary>
    ''' The total is the charge alone: with ChargeAmount 12.50, TotalAmount becomes 12.50 whatever
    ''' it held before.
    ''' </summary>
    Friend Sub CaluculateTotalAmount()
        Me.TotalAmount = ChargeAmount
    End Sub
#End Region

End Class
