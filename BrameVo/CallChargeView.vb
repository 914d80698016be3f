''' <summary>
''' Presents successful call charges (ResultCode 1) as a filterable DataView. The constructor copies
''' each matching row of the shared call-data table into a flattened view table, adding site name,
''' company name and rate type taken from parent rows and the rate stamp table, then binds the view
''' to that copy. Setting Site, Client, ExtensionAllocation or BillingType rebuilds RowFilter from
''' all four criteria, and GetCallCharge maps a data-bound item back to a CallCharge built on the
''' original row.
''' </summary>
Public Class CallChargeView
    Inherits DataView
    ''' <summary>
    ''' Set to the shared call charge table in the constructor, though LoadTable reads that table
    ''' directly.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSCallDataSet.tblCallChargeDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblCallChargeViewDataTable
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _BillingType As BillingType

    Public Sub New()
        _OriginalTable = MyZALDEZOCallData.tblCallCharge
        LoadTable()
    End Sub

    Private Sub LoadTable()
        Dim newRow As CBSDataSetView.tblCallChargeViewRow
        _SourceTable = New CBSDataSetView.tblCallChargeViewDataTable
        ' Only rows whose ResultCode is 1 are copied, so any other result code never appears in
        ' this view or its filters.
        For Each row As LordaNor.CBSCallDataSet.tblCallChargeRow In MyZALDEZOCallData.tblCallCharge.Select("ResultCode = 1")
            newRow = _SourceTable.NewtblCallChargeViewRow
            With newRow
                .pkid = row.pkid
                .PeriodCode = row.PeriodCode
                .LocationCode = row.LocationCode
                .SiteID = row.SiteID
                ' Site and company names come from the client row, reached through the extension
                ' row's parent relation.
                .SiteName = row.tblExtensionCallChargeRowParent.tblClientCallChargeRowParent.SiteName
                .CompanyName = row.tblExtensionCallChargeRowParent.tblClientCallChargeRowParent.CompanyName
                .ClientID = row.ClientID
                .Extension = row.Extension
                ' The rate stamp is found by the call charge's own pkid, so the stamp table must
                ' hold a row with the same key.
                .RateTypeName = GetRateStamp(row.pkid).RateType.Name
                .RateTypeID = GetRateStamp(row.pkid).RateType.RateTypeID
                .OriginalExtension = row.OriginalExtension
                .ObretroPrefix = row.ObretroPrefix
                .BillingTypeID = row.BillingTypeID
                .DateTimeOrigination = row.DateTimeOrigination
                ' The timestamp is split into a short-date and a long-time string column, each
                ' formatted with the current culture.
                .DateOrigination = FormatDateTime(row.DateTimeOrigination, DateFormat.ShortDate)
                .TimeOrigination = FormatDateTime(row.DateTimeOrigination, DateFormat.LongTime)
                .NumberDialed = row.NumberDialed
                .Destination = row.Destination
                .Duration = row.Duration
                .ChargeableDuration = row.ChargeableDuration
                .ChargeAmount = row.ChargeAmount
                .CallAmount = row.CallAmount
            End With
            _SourceTable.Rows.Add(newRow)
        Next
        ' Marks the copied rows Unchanged, so the view starts with no pending additions.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a row of this view's table, or when no
    ''' original row carries that pkid.
    ''' </summary>
    Public Function GetCallCharge(ByVal DataBoundItem As Object) As CallCharge
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblCallChargeViewRow Then
                Dim pkid As System.Guid = CType(rv.Row, CBSDataSetView.tblCallChargeViewRow).pkid
                Return GetCallCharge(pkid)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the original table linearly and wraps the first row whose pkid matches, so the
    ''' CallCharge works on the source row, not the view copy.
    ''' </summary>
    Private Function GetCallCharge(ByVal pkid As System.Guid) As CallCharge
        Dim _Row As LordaNor.CBSCallDataSet.tblCallChargeRow
        For Each Row As Data.DataRow In MyZALDEZOCallData.tblCallCharge.Select
            _Row = Row
            If _Row.pkid = pkid Then
                Return New CallCharge(_Row)
            End If
        Next
        Return Nothing
    End Function
    Private Function GetRateStamp(ByVal pkid As System.Guid) As RateStamp
        Dim _Row As LordaNor.CBSCallDataSet.tblRateStampRow
        For Each Row As Data.DataRow In MyZALDEZOCallData.tblRateStamp.Select
            _Row = Row
            If _Row.pkid = pkid Then
                Return New RateStamp(_Row)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Rebuilt from all four properties on every change, so clearing one property to Nothing drops
    ''' only its clause. Site, client and extension use like-matching while billing type must match
    ''' exactly.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim sq As New ObretroLib.SearchQuery
        If Not Site Is Nothing Then sq.addLike("SiteID", Site.SiteID)
        If Not Client Is Nothing Then sq.addLike("ClientID", Client.ClientID)
        If Not ExtensionAllocation Is Nothing Then sq.addLike("Extension", ExtensionAllocation.Extension)
        If Not BillingType Is Nothing Then sq.addEqual("BillingTypeID", BillingType.BillingTypeID)
        Me.RowFilter = sq.GetString
    End Sub
    Public Property Site() As Site
        Get
            Return _Site
        End Get
        Set(ByVal Value As Site)
            _Site = Value
            RefreshFilter()
        End Set
    End Property
    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal Value As Client)
            _Client = Value
            RefreshFilter()
        End Set
    End Property

    Public Property ExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal Value As ExtensionAllocation)
            _ExtensionAllocation = Value
            RefreshFilter()
        End Set
    End Property

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
            RefreshFilter()
        End Set
    End Property
End Class
