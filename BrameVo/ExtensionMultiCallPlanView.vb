' Presents the shared multi-call plan table to binding through a copy table that adds site and
' company names to each row, keyed by location code, site ID, client ID and extension. The
' constructor hooks the shared table's events through the WithEvents field and then calls
' LoadTable to fill the copy. From then on the handlers apply each add, edit, key edit and delete
' to copy rows found by those four keys. In the other direction, GetExtensionMultiCallPlan takes a
' bound item back to a plan object built from the shared row, and RefreshFilter turns the Site,
' Client and ExtensionAllocation properties into the base view's filter.
Imports LordaNor
Imports LordaNor.CBSDataSet
''' <summary>
''' DataView over a private copy of tblExtensionMultiCallPlan. The copy is filled once in LoadTable
''' and then kept current by the source table's RowChanging, RowChanged and RowDeleting events, so
''' callers bind to this view and never to the shared table.
''' </summary>
Public Class ExtensionMultiCallPlanView
    Inherits DataView
    ''' <summary>
    ''' Declared WithEvents so that assigning the shared table in New attaches the three Handles
    ''' methods below, and assigning Nothing in Dispose detaches them again.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionMultiCallPlanDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionMultiCallPlanViewDataTable
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' Site, Client and ExtensionAllocation are filter criteria: changing them does nothing until
    ''' RefreshFilter is called, and each one left Nothing puts no term on its column.
    ''' </summary>
    Public Property Site() As Site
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
    ''' <summary>
    ''' Only stores the text and never filters the view; RefreshFilter builds the base filter from
    ''' Site, Client and ExtensionAllocation and does not read this value.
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
    ''' The source table is assigned before LoadTable runs, so the handlers are attached by the time
    ''' the copy exists; LoadTable reads MyZALDEZOData and looks up each row's client through
    ''' CurrentLocation, so both must be ready first.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblExtensionMultiCallPlan
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field unhooks the handlers, so a disposed view stops
            ' following the shared table; the shared table itself is left untouched.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are copied here, and every other action is ignored; a delete
    ''' reaches the copy through RowDeleting, and a key edit through RowChanging first.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionMultiCallPlanRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblExtensionMultiCallPlanRowChangeEvent) Handles _OriginalTable.tblExtensionMultiCallPlanRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Runs before a change is made, while the Current version still holds the old keys and the
    ''' row reads as the proposed values: a key edit (the plan's Extension setter) is carried to
    ''' the copy row here, so UpdateRow then finds it by the new keys.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionMultiCallPlanRowChanging(ByVal sender As Object, ByVal e As CBSDataSet.tblExtensionMultiCallPlanRowChangeEvent) Handles _OriginalTable.tblExtensionMultiCallPlanRowChanging
        If e.Action <> DataRowAction.Change Then Exit Sub
        ' Each copy row whose four keys equal the row's Current values gets the proposed
        ' Extension, so a plan moved from extension 201 to 202 has its copy row renamed to 202
        ' before RowChanged looks for 202.
        For Each SourceTableRow As CBSDataSetView.tblExtensionMultiCallPlanViewRow In _SourceTable.Select
            If SourceTableRow.LocationCode = e.Row("LocationCode", DataRowVersion.Current) AndAlso _
            SourceTableRow.SiteID = e.Row("SiteID", DataRowVersion.Current) AndAlso _
            SourceTableRow.ClientID = e.Row("ClientID", DataRowVersion.Current) AndAlso _
            SourceTableRow.Extension = e.Row("Extension", DataRowVersion.Current) Then SourceTableRow.Extension = e.Row.Extension
        Next
    End Sub
    ''' <summary>
    ''' A deleted plan leaves the copy, matched on the four key columns.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionMultiCallPlanRowDeleting(ByVal sender As Object, ByVal e As CBSDataSet.tblExtensionMultiCallPlanRowChangeEvent) Handles _OriginalTable.tblExtensionMultiCallPlanRowDeleting
        ' Select returns an array, so removing a copy row inside the loop does not disturb the
        ' iteration; Rows.Remove drops the row outright instead of marking it Deleted.
        For Each SourceTableRow As CBSDataSetView.tblExtensionMultiCallPlanViewRow In _SourceTable.Select
            If SourceTableRow.LocationCode = e.Row.LocationCode AndAlso _
            SourceTableRow.SiteID = e.Row.SiteID AndAlso _
            SourceTableRow.ClientID = e.Row.ClientID AndAlso _
            SourceTableRow.Extension = e.Row.Extension Then _SourceTable.Rows.Remove(SourceTableRow)
        Next
    End Sub
    ''' <summary>
    ''' The new copy row is not accepted, so it stays in the Added state. Site and company names are
    ''' looked up from the current location's client when the row is added.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionMultiCallPlanRow)
        With aRow
            ' Both names come from the client found by ClientID, so SiteName is that client's site
            ' name rather than a lookup on the row's own SiteID.
            Dim SourceTableRow As CBSDataSetView.tblExtensionMultiCallPlanViewRow = _SourceTable.NewtblExtensionMultiCallPlanViewRow
            SourceTableRow.LocationCode = .LocationCode
            SourceTableRow.SiteID = .SiteID
            SourceTableRow.ClientID = .ClientID
            SourceTableRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            SourceTableRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            SourceTableRow.Extension = .Extension
            SourceTableRow.Duration = .Duration
            SourceTableRow.ChargeAmount = .ChargeAmount
            _SourceTable.Rows.Add(SourceTableRow)
        End With
    End Sub
    ''' <summary>
    ''' Finds copy rows by the four keys, which RowChanging has already brought in line, and copies
    ''' only Duration and ChargeAmount, so the site and company names keep their values from when
    ''' the row was copied. The loop does not stop at the first match, so every copy row with those
    ''' keys is updated.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblExtensionMultiCallPlanRow)
        Dim SourceTableRow As CBSDataSetView.tblExtensionMultiCallPlanViewRow
        For Each SourceTableRow In _SourceTable.Select
            If SourceTableRow.LocationCode = Row.LocationCode AndAlso _
            SourceTableRow.SiteID = Row.SiteID AndAlso _
            SourceTableRow.ClientID = Row.ClientID AndAlso _
            SourceTableRow.Extension = Row.Extension Then
                With SourceTableRow
                    .Duration = Row.Duration
                    .ChargeAmount = Row.ChargeAmount
                End With
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds a fresh copy table and points the view at it, using the same column mapping as
    ''' AddNewRow, so the two must be kept in step when columns change.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblExtensionMultiCallPlanViewDataTable
        Dim TableRow As tblExtensionMultiCallPlanRow
        Dim SourceTableRow As CBSDataSetView.tblExtensionMultiCallPlanViewRow
        For Each TableRow In MyZALDEZOData.tblExtensionMultiCallPlan.Select
            SourceTableRow = _SourceTable.NewtblExtensionMultiCallPlanViewRow
            SourceTableRow.LocationCode = TableRow.LocationCode
            SourceTableRow.SiteID = TableRow.SiteID
            SourceTableRow.ClientID = TableRow.ClientID
            SourceTableRow.SiteName = CurrentLocation.GetClient(TableRow.ClientID).Site.SiteName
            SourceTableRow.CompanyName = CurrentLocation.GetClient(TableRow.ClientID).CompanyName
            SourceTableRow.Extension = TableRow.Extension
            SourceTableRow.Duration = TableRow.Duration
            SourceTableRow.ChargeAmount = TableRow.ChargeAmount
            _SourceTable.Rows.Add(SourceTableRow)
        Next
        ' Accepting here marks the loaded rows Unchanged, so the copy's row states record only
        ' what the handlers did after loading.
        _SourceTable.AcceptChanges()
        ' Setting the inherited Table binds this view to the copy; the shared table is never the
        ' view's table.
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' A grid's DataBoundItem is a DataRowView over a copy row; its four keys are read and the plan
    ''' is looked up in the shared table. Any other item, and any key set with no shared row, gives
    ''' Nothing.
    ''' </summary>
    Public Function GetExtensionMultiCallPlan(ByVal DataBoundItem As Object) As ExtensionMultiCallPlan
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim DataRowView As DataRowView = DataBoundItem
            If TypeOf (DataRowView.Row) Is CBSDataSetView.tblExtensionMultiCallPlanViewRow Then
                Dim LocationCode As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionMultiCallPlanViewRow).LocationCode
                Dim SiteID As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionMultiCallPlanViewRow).SiteID
                Dim ClientID As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionMultiCallPlanViewRow).ClientID
                Dim Extension As String = CType(DataRowView.Row, CBSDataSetView.tblExtensionMultiCallPlanViewRow).Extension
                Return GetExtensionMultiCallPlan(LocationCode, SiteID, ClientID, Extension)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan of the shared table: the first row that matches all four keys wins, and the plan
    ''' is built from that shared row, not from the copy row.
    ''' </summary>
    Private Function GetExtensionMultiCallPlan(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String) As ExtensionMultiCallPlan
        Dim tRow As tblExtensionMultiCallPlanRow
        For Each tRow In MyZALDEZOData.tblExtensionMultiCallPlan.Select
            If tRow.LocationCode = LocationCode AndAlso _
            tRow.SiteID = SiteID AndAlso _
            tRow.ClientID = ClientID AndAlso _
            tRow.Extension = Extension Then
                Return New ExtensionMultiCallPlan(tRow)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Each property that is set adds one equality term. For example, with only Client set the base
    ''' filter holds a single term on ClientID, and with none set the query has no terms at all.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim Query As New ObretroLib.SearchQuery
        If Not Site Is Nothing Then Query.addEqual("SiteID", Site.SiteID)
        If Not Client Is Nothing Then Query.addEqual("ClientID", Client.ClientID)
        If Not ExtensionAllocation Is Nothing Then Query.addEqual("Extension", ExtensionAllocation.Extension)
        ' Assigns through MyBase because this class's RowFilter only stores text; setting
        ' Me.RowFilter here would not filter the view.
        MyBase.RowFilter = Query.GetString
    End Sub
End Class
