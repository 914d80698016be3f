' Builds a flat, filterable DataView of client area rates and keeps it in step with the shared
' rate table. The constructor takes the tblClientAreaRate table from MyZALDEZOData and copies each
' of its rows into a new tblClientAreaRateViewDataTable. While copying, it looks up the site,
' client, area, country, time band type and prefix names through parent rows, then binds the view
' to that copy. Later row changes on the shared table reach the copy through the WithEvents
' handler, which either adds new rows or refreshes rate fields in place. Callers set the selector
' properties and search text, then call RefreshFilter to apply them, and can map a bound row back
' to a ClientAreaRate through GetClientAreaRate.
Option Strict On
Option Explicit On 
Imports LordaNor
Imports ObretroLib
Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet

    Partial Public Class tblNationalServicePrefixViewRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Stores the row and the action once, so handlers of the row-change event can read both
        ''' later through the read-only Row and Action properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblNationalServicePrefixViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblNationalServicePrefixViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblClientCountryRateView row changes: it pairs the typed row with the
    ''' DataRowAction that happened to it, and neither can be changed after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblClientCountryRateViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblClientCountryRateViewRow

        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' Both values are kept as given; a Nothing row is stored as Nothing and returned as such
        ''' by Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblClientCountryRateViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblClientCountryRateViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblExtensionCountryRateView row changes; same shape as the other argument
    ''' classes, with the row typed to this table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblExtensionCountryRateViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblExtensionCountryRateViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblExtensionCountryRateViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblExtensionCountryRateViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for view_CYRETRAStblClientView row changes, carrying the typed client view
    ''' row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class view_CYRETRAStblClientViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As view_CYRETRAStblClientViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As view_CYRETRAStblClientViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As view_CYRETRAStblClientViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblExtensionAllocationView row changes; Row and Action only expose what
    ''' the constructor received.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblExtensionAllocationViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblExtensionAllocationViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblExtensionAllocationViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblExtensionAllocationViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblCallDataView row changes, holding the typed call data row and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblCallDataViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblCallDataViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblCallDataViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblCallDataViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblNumberPlanView row changes, holding the typed number plan row and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblNumberPlanViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblNumberPlanViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblNumberPlanViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblNumberPlanViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Event argument for tblInternationalCountryPrefixView row changes, holding the typed prefix
    ''' row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblInternationalCountryPrefixViewRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As tblInternationalCountryPrefixViewRow

        Private eventAction As System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblInternationalCountryPrefixViewRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblInternationalCountryPrefixViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Each delegate is the handler signature for one view table's row-change event, with e
    ''' carrying the affected typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub tblAreaPrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAreaPrefixViewRowChangeEvent)
    Public Delegate Sub tblAreaRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAreaRateViewRowChangeEvent)
    Public Delegate Sub tblAreaViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAreaViewRowChangeEvent)
    Public Delegate Sub tblCallChargeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallChargeViewRowChangeEvent)
    Public Delegate Sub tblCallDataViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallDataViewRowChangeEvent)
    Public Delegate Sub tblClientAreaRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientAreaRateViewRowChangeEvent)
    Public Delegate Sub tblClientBillingtypeMarkUpViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientBillingtypeMarkUpViewRowChangeEvent)
    Public Delegate Sub tblClientCallCapPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCallCapPlanViewRowChangeEvent)
    Public Delegate Sub tblClientCallChargeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCallChargeViewRowChangeEvent)
    Public Delegate Sub tblClientCountryRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCountryRateViewRowChangeEvent)
    Public Delegate Sub tblClientGroupDiscountViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientGroupDiscountViewRowChangeEvent)
    Public Delegate Sub tblClientLocationServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientLocationServiceRateViewRowChangeEvent)
    Public Delegate Sub tblClientMultiCallPlanBillingTypeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientMultiCallPlanBillingTypeViewRowChangeEvent)
    Public Delegate Sub tblClientMultiCallPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientMultiCallPlanViewRowChangeEvent)
    Public Delegate Sub tblClientNationalRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalRateViewRowChangeEvent)
    Public Delegate Sub tblClientNationalServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalServiceRateViewRowChangeEvent)
    Public Delegate Sub tblCountryRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryRateViewRowChangeEvent)
    Public Delegate Sub tblExceptionCallChargeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExceptionCallChargeViewRowChangeEvent)
    Public Delegate Sub tblExtensionAllocationViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAllocationViewRowChangeEvent)
    Public Delegate Sub tblExtensionAreaRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAreaRateViewRowChangeEvent)
    Public Delegate Sub tblExtensionBillingtypeMarkUpViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionBillingtypeMarkUpViewRowChangeEvent)
    Public Delegate Sub tblExtensionCallCapPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCallCapPlanViewRowChangeEvent)
    Public Delegate Sub tblExtensionCallChargeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCallChargeViewRowChangeEvent)
    Public Delegate Sub tblExtensionCountryRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCountryRateViewRowChangeEvent)
    Public Delegate Sub tblExtensionLocationServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionLocationServiceRateViewRowChangeEvent)
    Public Delegate Sub tblExtensionMultiCallPlanBillingTypeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionMultiCallPlanBillingTypeViewRowChangeEvent)
    Public Delegate Sub tblExtensionMultiCallPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionMultiCallPlanViewRowChangeEvent)
    Public Delegate Sub tblExtensionNationalRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalRateViewRowChangeEvent)
    Public Delegate Sub tblExtensionNationalServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalServiceRateViewRowChangeEvent)
    Public Delegate Sub tblInternationalCountryPrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInternationalCountryPrefixViewRowChangeEvent)
    Public Delegate Sub tblInternationalDialPrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInternationalDialPrefixViewRowChangeEvent)
    Public Delegate Sub tblLocationBillingTypeMarkUpViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationBillingTypeMarkUpViewRowChangeEvent)
    Public Delegate Sub tblLocationGlobalDialDiscountViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationGlobalDialDiscountViewRowChangeEvent)
    Public Delegate Sub tblLocationMinimumCallChargeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationMinimumCallChargeViewRowChangeEvent)
    Public Delegate Sub tblLocationMinimumCallDurationViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationMinimumCallDurationViewRowChangeEvent)
    Public Delegate Sub tblLocationMinimumCallSettingViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationMinimumCallSettingViewRowChangeEvent)
    Public Delegate Sub tblLocationServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationServiceRateViewRowChangeEvent)
    Public Delegate Sub tblLocationServiceViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationServiceViewRowChangeEvent)
    Public Delegate Sub tblNationalCallTypeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalCallTypeViewRowChangeEvent)
    Public Delegate Sub tblNationalPrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalPrefixViewRowChangeEvent)
    Public Delegate Sub tblNationalRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalRateViewRowChangeEvent)
    Public Delegate Sub tblNationalServicePrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServicePrefixViewRowChangeEvent)
    Public Delegate Sub tblNationalServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServiceRateViewRowChangeEvent)
    Public Delegate Sub tblNationalServiceViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServiceViewRowChangeEvent)
    Public Delegate Sub tblNumberPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNumberPlanViewRowChangeEvent)
    Public Delegate Sub tblPackageAreaRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageAreaRateViewRowChangeEvent)
    Public Delegate Sub tblPackageBillingTypeMarkUpViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageBillingTypeMarkUpViewRowChangeEvent)
    Public Delegate Sub tblPackageCallCapPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageCallCapPlanViewRowChangeEvent)
    Public Delegate Sub tblPackageGroupDiscountViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageGroupDiscountViewRowChangeEvent)
    Public Delegate Sub tblPackageLocationServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageLocationServiceRateViewRowChangeEvent)
    Public Delegate Sub tblPackageMultiCallPlanBillingTypeViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageMultiCallPlanBillingTypeViewRowChangeEvent)
    Public Delegate Sub tblPackageMultiCallPlanViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageMultiCallPlanViewRowChangeEvent)
    Public Delegate Sub tblPackageNationalRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalRateViewRowChangeEvent)
    Public Delegate Sub tblPackageNationalServiceRateViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalServiceRateViewRowChangeEvent)
    Public Delegate Sub tblRegionPrefixViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRegionPrefixViewRowChangeEvent)
    Public Delegate Sub tblTimeBandViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTimeBandViewRowChangeEvent)
    Public Delegate Sub view_CYRETRAStblClientViewRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblClientViewRowChangeEvent)
End Class

''' <summary>
''' Inherits DataView so the object can be bound to controls directly; its Table is only set at the
''' end of LoadTable.
''' </summary>
Public Class ClientAreaRateView
    Inherits System.Data.DataView
    ''' <summary>
    ''' Flat copy table that the view is bound to and the filter runs against; LoadTable creates it
    ''' and AddNewRow and UpdateRow keep it current.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientAreaRateViewDataTable
    ''' <summary>
    ''' Shared tblClientAreaRate table; because the field is WithEvents, assigning it wires the
    ''' row-changed handler and setting it to Nothing unwires it.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientAreaRateDataTable
    ''' <summary>
    ''' Optional selectors read by RefreshFilter; any selector left as Nothing adds no condition to
    ''' the filter.
    ''' </summary>
    Private _Site As Site
    Private _Client As Client
    Private _ISOCountry As ISOCountry
    Private _Area As Area
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Search text is kept here rather than in the base DataView, and it only takes effect when
    ''' RefreshFilter combines it with _SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Name of the view column the search text is matched against; it is read only when _RowFilter
    ''' is non-empty.
    ''' </summary>
    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' Site selector; RefreshFilter compares its SiteID with the view's SiteID column.
    ''' </summary>
    Public Property MELDATIXSite() As Site
        Get
            Return _Site
        End Get

        Set(ByVal Value As Site)
            _Site = Value
        End Set
    End Property
    ''' <summary>
    ''' Names three of the view's client columns, ClientID, ClientCode and CompanyName, with the
    ''' fixed values 0, 1 and 2.
    ''' </summary>
    Public Enum ClientAreaRateSearchFiledEnum
        ClientID = 0
        ClientCode = 1
        CompanyName = 2
    End Enum
    ''' <summary>
    ''' Client selector; RefreshFilter compares its ClientID with the view's ClientID column.
    ''' </summary>
    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal Value As Client)
            _Client = Value
        End Set
    End Property
    ''' <summary>
    ''' RefreshFilter compares this country's code with ISOCountryCode, a column the view fills from
    ''' each area's ISO country row.
    ''' </summary>
    Public Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal Value As ISOCountry)
            _ISOCountry = value
        End Set
    End Property
    ''' <summary>
    ''' Area selector; RefreshFilter compares its AreaID with the view's AreaID column.
    ''' </summary>
    Public Property Area() As Area
        Get
            Return _Area
        End Get

        Set(ByVal Value As Area)
            _Area = Value
        End Set
    End Property

    ''' <summary>
    ''' Prefix selector, compared by its Prefix value as RefreshFilter describes.
    ''' </summary>
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get

        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    ''' <summary>
    ''' Time band type selector; RefreshFilter compares its TimeBandTypeID with the view's
    ''' TimeBandTypeID column.
    ''' </summary>
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get

        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property


    ''' <summary>
    ''' Replaces the DataView filter property: setting it only stores the text, so the visible rows
    ''' do not change until RefreshFilter writes the combined expression to MyBase.RowFilter.
    ''' Reading it returns the stored search text, not the active filter expression.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            _RowFilter = value
        End Set
    End Property
    ''' <summary>
    ''' Column used for the like condition; it can be set in any order with RowFilter, because both
    ''' are only read by RefreshFilter.
    ''' </summary>
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
        End Set
    End Property
    ''' <summary>
    ''' The shared table is assigned first, which wires the change handler, and then LoadTable
    ''' copies its current rows and binds the view, so the view starts with all existing rows and no
    ''' filter.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblClientAreaRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field removes the handler, so later changes to the shared
            ' table no longer call into this disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only the Add and Change actions are mirrored; for any other DataRowAction the view table is
    ''' left as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblClientAreaRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblClientAreaRateRowChangeEvent) Handles _OriginalTable.tblClientAreaRateRowChanged
        If e.Action = System.Data.DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = System.Data.DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Called for every Add on the shared table, and public so a row can also be pushed into the
    ''' view directly. Each name column is read through a parent row, so the client allocation,
    ''' site, area, ISO country, time band type and prefix parents must exist, otherwise there is
    ''' nothing to read the name from. The new row is not accepted, so it stays in the Added state,
    ''' unlike the rows LoadTable loads.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblClientAreaRateRow)
        ' Copy data to view
        With aRow
            Dim newRow As CBSDataSetView.tblClientAreaRateViewRow = _SourceTable.NewtblClientAreaRateViewRow()
            newRow.LocationCode = .LocationCode
            newRow.SiteID = .SiteID
            newRow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            newRow.ClientID = .ClientID
            newRow.ClientCode = .tblClientAllocationRowParent.ClientCode
            newRow.CompanyName = .tblClientAllocationRowParent.CompanyName
            newRow.ISOCountryCode = .tblAreaRow.tblISOCountryRow.ISOCountryCode
            newRow.ISOCountryName = .tblAreaRow.tblISOCountryRow.CountryName
            newRow.AreaID = .AreaID
            newRow.AreaName = .tblAreaRow.Name
            newRow.TimeBandTypeID = .TimeBandTypeID
            newRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            newRow.ObretroPrefix = .ObretroPrefix
            newRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            newRow.Unit = .Unit
            newRow.Rate = .Rate
            newRow.ConnectionFee = .ConnectionFee
            ' When the source cap is null, the view's CapAmount column is not assigned, so it
            ' keeps the new row's default.
            If Not .IsCapAmountNull Then newRow.CapAmount = .CapAmount
            _SourceTable.Rows.Add(newRow)
        End With ' aRow
    End Sub

    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblClientAreaRateRow)
        ' Select with no arguments returns every row of the view table, so each change scans the
        ' whole copy.
        Dim SourceRows As System.Data.DataRow() = Me._SourceTable.Select
        Dim i As Integer
        Dim viewrow As CBSDataSetView.tblClientAreaRateViewRow
        For i = 0 To SourceRows.Length - 1 Step 1
            viewrow = CType(SourceRows(i), CBSDataSetView.tblClientAreaRateViewRow)
            With viewrow
                ' A view row is identified by six key values: LocationCode, SiteID, ClientID,
                ' AreaID, TimeBandTypeID and ObretroPrefix. If the change altered any of these, no
                ' view row matches and nothing is updated. The loop does not stop at the first
                ' hit, so every matching row is updated.
                If .LocationCode = Row.LocationCode AndAlso .SiteID = Row.SiteID AndAlso .ClientID = Row.ClientID AndAlso .AreaID = Row.AreaID AndAlso .TimeBandTypeID = Row.TimeBandTypeID AndAlso .ObretroPrefix = Row.ObretroPrefix Then
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    ' Only CapAmount, AreaName, Unit, Rate and ConnectionFee are refreshed; the
                    ' site, client, country, time band type and prefix names keep the values
                    ' copied when the row was added. For example, a source row whose Rate goes
                    ' from 0.10 to 0.12 with an unchanged key sets Rate to 0.12 on the view row
                    ' that has the same six key values.
                    .AreaName = Row.tblAreaRow.Name
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End If
            End With ' Viewrow
        Next
    End Sub
    ''' <summary>
    ''' Replaces _SourceTable with a brand new table on each call, so rows added earlier through
    ''' AddNewRow go away with the old table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientAreaRateViewDataTable
        Dim viewrow As CBSDataSetView.tblClientAreaRateViewRow
        Dim sourcerow As LordaNor.CBSDataSet.tblClientAreaRateRow
        ' Every row of the shared table is copied, with names taken through the same parent rows
        ' that AddNewRow uses, so the same parent rows must exist here too.
        For Each sourcerow In MyZALDEZOData.tblClientAreaRate.Select
            viewrow = _SourceTable.NewtblClientAreaRateViewRow
            With viewrow
                .LocationCode = sourcerow.LocationCode
                .SiteID = sourcerow.SiteID
                .SiteName = sourcerow.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
                .ClientID = sourcerow.ClientID
                .ClientCode = sourcerow.tblClientAllocationRowParent.ClientCode
                .CompanyName = sourcerow.tblClientAllocationRowParent.CompanyName
                .AreaID = sourcerow.AreaID
                .AreaName = sourcerow.tblAreaRow.Name
                .ISOCountryCode = sourcerow.tblAreaRow.tblISOCountryRow.ISOCountryCode
                .ISOCountryName = sourcerow.tblAreaRow.tblISOCountryRow.CountryName
                .TimeBandTypeID = sourcerow.TimeBandTypeID
                .TimeBandTypeName = sourcerow.tblTimeBandTypeRow.Name
                .ObretroPrefix = sourcerow.ObretroPrefix
                .ObretroPrefixName = sourcerow.tblObretroPrefixRow.Name
                ' A null source cap leaves CapAmount unassigned, so the copy stays null wherever
                ' the source is null.
                If Not sourcerow.IsCapAmountNull Then .CapAmount = sourcerow.CapAmount
                .Unit = sourcerow.Unit
                .Rate = sourcerow.Rate
                .ConnectionFee = sourcerow.ConnectionFee
            End With ' ViewRow
            _SourceTable.Rows.Add(viewrow)
        Next
        ' Marks all loaded rows as Unchanged, so the copy starts with no pending changes.
        _SourceTable.AcceptChanges()
        ' Binding the base DataView last means it never sees a partly loaded table.
        MyBase.Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Maps an item from a control bound to this view, normally a DataRowView, back to a
    ''' ClientAreaRate built from the matching row of the shared table rather than from the view
    ''' row. Any other object, or a row of another type, gives Nothing.
    ''' </summary>
    Public Function GetClientAreaRate(ByVal DataBoundItem As Object) As ClientAreaRate
        If TypeOf DataBoundItem Is System.Data.DataRowView Then
            Dim CallDataView As System.Data.DataRowView = CType(DataBoundItem, System.Data.DataRowView)
            If TypeOf CallDataView.Row Is CBSDataSetView.tblClientAreaRateViewRow Then
                Dim LocationCode As String = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).LocationCode
                Dim SiteID As String = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).SiteID
                Dim ClientID As String = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).ClientID
                Dim AreaID As Integer = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).AreaID
                Dim TimeBandTypeID As Integer = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(CallDataView.Row, CBSDataSetView.tblClientAreaRateViewRow).ObretroPrefix
                ' The six key values are taken from the view row and looked up in the shared
                ' table; if that row has since been removed there, the result is Nothing.
                Return GetClientAreaRate(LocationCode, SiteID, ClientID, AreaID, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans every row of the shared table and returns a ClientAreaRate for the first row whose six
    ''' key values all match, or Nothing if no row matches.
    ''' </summary>
    Private Function GetClientAreaRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal AreaID As Integer, _
                    ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ClientAreaRate
        Dim sourcerow As LordaNor.CBSDataSet.tblClientAreaRateRow
        For Each sourcerow In MyZALDEZOData.tblClientAreaRate.Select
            With sourcerow
                If .LocationCode = LocationCode AndAlso .SiteID = SiteID AndAlso .ClientID = ClientID _
                    AndAlso .TimeBandTypeID = TimeBandTypeID AndAlso .ObretroPrefix = ObretroPrefix AndAlso .AreaID = AreaID Then
                    Return New ClientAreaRate(sourcerow)
                End If
            End With ' sourcerow
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Rebuilds the whole filter from scratch on each call. It adds one equality condition for each
    ''' selector that is not Nothing, plus a like condition on SearchCol when search text is set,
    ''' and then writes SearchQuery's string to the base RowFilter. For example, setting Client and
    ''' Area with the text ab and SearchCol CompanyName gives conditions for ClientID, for AreaID,
    ''' and CompanyName like ab.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim SrchQuery As New ObretroLib.SearchQuery
        ' Each selector is tested separately, so any mix of them may be set; with none set and no
        ' search text, the query gets no conditions.
        If Not MELDATIXSite Is Nothing Then
            SrchQuery.addEqual("SiteID", MELDATIXSite.SiteID)
        End If
        If Not Client Is Nothing Then
            SrchQuery.addEqual("ClientID", Client.ClientID)
        End If
        If Not ISOCountry Is Nothing Then
            SrchQuery.addEqual("ISOCountryCode", ISOCountry.ISOCountryCode)
        End If
        If Not Area Is Nothing Then
            SrchQuery.addEqual("AreaID", Area.AreaID)
        End If
        If Not TimeBandType Is Nothing Then
            SrchQuery.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        End If
        If Not ObretroPrefix Is Nothing Then
            ' The filter uses the Prefix value of the selected object, which is compared with
            ' the ObretroPrefix column of the view.
            SrchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        End If
        ' The check is on the length of the stored text, so an empty search adds no like condition
        ' even when SearchCol is set.
        If _RowFilter.Length > 0 Then
            SrchQuery.addLike(_SearchCol, _RowFilter)
        End If
        ' Writes through MyBase because this class's own RowFilter only stores the search text.
        MyBase.RowFilter = SrchQuery.GetString
    End Sub

End Class
