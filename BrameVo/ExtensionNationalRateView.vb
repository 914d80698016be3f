' Presents the shared extension national rate table to binding through a copy table whose rows add
' site, client code, company, call type, time band and prefix names. Rows are keyed by seven
' columns: location code, site ID, client ID, extension, national call type ID, time band type ID
' and prefix. New hooks the shared table's row-changed event through the WithEvents field, and
' LoadTable fills the copy once; after that, added rows are appended and changed rows have their
' amount columns copied over. GetExtensionNationalRate maps a bound row back to a rate object
' built from the shared row, and RefreshFilter combines the filter properties and the search text
' into the base view's filter.
Imports LordaNor
Imports LordaNor.CBSDataSet
Public Class ExtensionNationalRateView
    Inherits DataView
    ''' <summary>
    ''' WithEvents field: assigning it in New attaches the RowChanged handler, the only source event
    ''' this view handles, and assigning Nothing in Dispose detaches it.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionNationalRateDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionNationalRateViewDataTable
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _NationalCallType As NationalCallType
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' The filter properties, MELDATIXSite through TimeBandType, take effect only when
    ''' RefreshFilter runs; each one left Nothing puts no term on its column.
    ''' </summary>
    Public Property MELDATIXSite() As Site
        Get
            Return _Site
        End Get
        Set(ByVal Value As Site)
            _Site = Value
        End Set
    End Property
    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal Value As Client)
            _Client = Value
        End Set
    End Property
    Public Property ExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal Value As ExtensionAllocation)
            _ExtensionAllocation = Value
        End Set
    End Property
    Public Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
        Set(ByVal Value As NationalCallType)
            _NationalCallType = Value
        End Set
    End Property
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property
    ''' <summary>
    ''' Stores the search text without filtering; RefreshFilter turns it into a like term on
    ''' SearchCol, so set both before calling RefreshFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            _RowFilter = Value
        End Set
    End Property
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
        End Set
    End Property
    ''' <summary>
    ''' The member names match four columns that are filled in every copy row.
    ''' </summary>
    Public Enum ExtensionNationalRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
        Extension
    End Enum
    ''' <summary>
    ''' The source table is assigned before LoadTable, so the RowChanged handler is attached by the
    ''' time the copy exists.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblExtensionNationalRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field unhooks RowChanged, so a disposed view no longer
            ' follows the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions reach the copy; every other action is ignored.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionNationalRateRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblExtensionNationalRateRowChangeEvent) Handles _OriginalTable.tblExtensionNationalRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Names are resolved when the copy row is built: site, client code and company name come from
    ''' the client found by ClientID, and the call type, time band and prefix names come from the
    ''' row's parent rows. CapAmount is copied only when it is set, so a rate with no cap leaves the
    ''' copy column unassigned.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionNationalRateRow)
        With aRow
            Dim SourceTableRow As CBSDataSetView.tblExtensionNationalRateViewRow = _SourceTable.NewtblExtensionNationalRateViewRow
            SourceTableRow.LocationCode = .LocationCode
            SourceTableRow.SiteID = .SiteID
            SourceTableRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            SourceTableRow.ClientID = .ClientID
            SourceTableRow.ClientCode = CurrentLocation.GetClient(.ClientID).ClientCode
            SourceTableRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            SourceTableRow.Extension = .Extension
            SourceTableRow.NationalCallTypeID = .NationalCallTypeID
            SourceTableRow.NationalCallTypeName = .tblNationalCallTypeRow.Name
            SourceTableRow.TimeBandTypeID = .TimeBandTypeID
            SourceTableRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            SourceTableRow.ObretroPrefix = .ObretroPrefix
            SourceTableRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            If Not .IsCapAmountNull Then SourceTableRow.CapAmount = .CapAmount
            SourceTableRow.Unit = .Unit
            SourceTableRow.Rate = .Rate
            SourceTableRow.ConnectionFee = .ConnectionFee
            _SourceTable.Rows.Add(SourceTableRow)
        End With
    End Sub
    ''' <summary>
    ''' Matches on all seven keys, so two rates that differ only in TimeBandTypeID are separate copy
    ''' rows and an edit to one touches only its own copy. Only the amount columns are copied, so
    ''' the names set by AddNewRow keep their original values.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblExtensionNationalRateRow)
        Dim SourceTableRow As CBSDataSetView.tblExtensionNationalRateViewRow
        For Each SourceTableRow In _SourceTable.Select
            If SourceTableRow.LocationCode = Row.LocationCode AndAlso _
            SourceTableRow.SiteID = Row.SiteID AndAlso _
            SourceTableRow.ClientID = Row.ClientID AndAlso _
            SourceTableRow.Extension = Row.Extension AndAlso _
            SourceTableRow.NationalCallTypeID = Row.NationalCallTypeID AndAlso _
            SourceTableRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
            SourceTableRow.ObretroPrefix = Row.ObretroPrefix Then
                With SourceTableRow
                    ' Unlike AddNewRow, this writes a null cap explicitly, so clearing the cap on
                    ' the shared row also clears it on the copy.
                    If Row.IsCapAmountNull Then .SetCapAmountNull() Else .CapAmount = Row.CapAmount
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses the same column mapping as AddNewRow, so keep the two in step when columns change; each
    ''' row costs three CurrentLocation.GetClient calls and three parent-row lookups.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblExtensionNationalRateViewDataTable
        Dim TableRow As tblExtensionNationalRateRow
        Dim SourceTableRow As CBSDataSetView.tblExtensionNationalRateViewRow
        For Each TableRow In MyZALDEZOData.tblExtensionNationalRate.Select
            SourceTableRow = _SourceTable.NewtblExtensionNationalRateViewRow
            SourceTableRow.LocationCode = TableRow.LocationCode
            SourceTableRow.SiteID = TableRow.SiteID
            SourceTableRow.SiteName = CurrentLocation.GetClient(TableRow.ClientID).Site.SiteName
            SourceTableRow.ClientID = TableRow.ClientID
            SourceTableRow.ClientCode = CurrentLocation.GetClient(TableRow.ClientID).ClientCode
            SourceTableRow.CompanyName = CurrentLocation.GetClient(TableRow.ClientID).CompanyName
            SourceTableRow.Extension = TableRow.Extension
            SourceTableRow.NationalCallTypeID = TableRow.NationalCallTypeID
            SourceTableRow.NationalCallTypeName = TableRow.tblNationalCallTypeRow.Name
            SourceTableRow.TimeBandTypeID = TableRow.TimeBandTypeID
            SourceTableRow.TimeBandTypeName = TableRow.tblTimeBandTypeRow.Name
            SourceTableRow.ObretroPrefix = TableRow.ObretroPrefix
            SourceTableRow.ObretroPrefixName = TableRow.tblObretroPrefixRow.Name
            If Not TableRow.IsCapAmountNull Then SourceTableRow.CapAmount = TableRow.CapAmount
            SourceTableRow.Unit = TableRow.Unit
            SourceTableRow.Rate = TableRow.Rate
            SourceTableRow.ConnectionFee = TableRow.ConnectionFee
            _SourceTable.Rows.Add(SourceTableRow)
        Next
        ' Marks the loaded rows Unchanged, so rows added later by AddNewRow stay Added and edits
        ' to loaded rows show as Modified.
        _SourceTable.AcceptChanges()
        ' Setting the inherited Table binds this view to the copy rather than to the shared table.
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Reads the seven keys from a bound DataRowView over a copy row and looks up the rate in the
    ''' shared table; any other item, and any key set with no shared row, gives Nothing.
    ''' </summary>
    Public Function GetExtensionNationalRate(ByVal DataBoundItem As Object) As ExtensionNationalRate
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim DataRowView As DataRowView = DataBoundItem
            If TypeOf (DataRowView.Row) Is CBSDataSetView.tblExtensionNationalRateViewRow Then
                Dim LocationCode As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).LocationCode
                Dim SiteID As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).SiteID
                Dim ClientID As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).ClientID
                Dim Extension As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).Extension
                Dim TimeBandTypeID As Integer = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).ObretroPrefix
                Dim NationalCallTypeID As Integer = CType(DataRowView.Row, CBSDataSetView.tblExtensionNationalRateViewRow).NationalCallTypeID
                ' Arguments follow the private overload's order of call type, time band and then
                ' prefix, which differs from the order in which the keys are read above.
                Return GetExtensionNationalRate(LocationCode, SiteID, ClientID, Extension, NationalCallTypeID, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan: the first shared row that matches all seven keys gives the rate object, built
    ''' from the shared row rather than the copy.
    ''' </summary>
    Private Function GetExtensionNationalRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionNationalRate
        Dim tRow As tblExtensionNationalRateRow
        For Each tRow In MyZALDEZOData.tblExtensionNationalRate.Select
            If tRow.LocationCode = LocationCode AndAlso _
            tRow.SiteID = SiteID AndAlso _
            tRow.ClientID = ClientID AndAlso _
            tRow.Extension = Extension AndAlso _
            tRow.TimeBandTypeID = TimeBandTypeID AndAlso _
            tRow.ObretroPrefix = ObretroPrefix AndAlso _
            tRow.NationalCallTypeID = NationalCallTypeID Then
                Return New ExtensionNationalRate(tRow)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Adds an equality term for each filter property that is set and, when the search text is not
    ''' empty, one like term on SearchCol. For example, with NationalCallType and TimeBandType set
    ''' and RowFilter empty, the base filter gets just those two equality terms. ObretroPrefix is
    ''' matched through its Prefix value against the copy's ObretroPrefix column.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim Query As New ObretroLib.SearchQuery
        If Not MELDATIXSite Is Nothing Then Query.addEqual("SiteID", MELDATIXSite.SiteID)
        If Not Client Is Nothing Then Query.addEqual("ClientID", Client.ClientID)
        If Not ExtensionAllocation Is Nothing Then Query.addEqual("Extension", ExtensionAllocation.Extension)
        If Not NationalCallType Is Nothing Then Query.addEqual("NationalCallTypeID", NationalCallType.NationalCallTypeID)
        If Not TimeBandType Is Nothing Then Query.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then Query.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        ' An empty search text adds no like term, so clearing RowFilter and calling RefreshFilter
        ' again leaves only the equality terms.
        If _RowFilter.Length > 0 Then
            Query.addLike(_SearchCol, _RowFilter)
        End If
        ' Assigns through MyBase because this class's RowFilter only stores text; setting
        ' Me.RowFilter here would not filter the view.
        MyBase.RowFilter = Query.GetString
    End Sub

End Class
