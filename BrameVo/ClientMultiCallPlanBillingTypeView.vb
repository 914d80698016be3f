' Presents the billing type assignments of client multi-call plans from MyZALDEZOData as a view
' that can be bound and filtered. LoadTable copies each source row into a private view table and
' binds that copy as the view's Table. Each copied row gets the site and company names, reached
' through the multi-call plan and client allocation parents, and the billing type name. The
' RowChanged handler appends view rows for rows added to the source and routes changed rows to
' UpdateRow. Callers set Site, Client, BillingType and the search text, then call RefreshFilter;
' GetClientMultiCallPlanBillingType maps a bound item back to a business object.
Imports System.Security
Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports LordaNor
Imports ObretroLib

Public Class ClientMultiCallPlanBillingTypeView
    Inherits DataView

    ''' <summary>
    ''' Flattened copy that the view shows; LoadTable fills it and AddNewRow extends it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientMultiCallPlanBillingTypeViewDataTable
    ''' <summary>
    ''' WithEvents ties the source table's RowChanged event to the handler below until Dispose
    ''' clears the field.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientMultiCallPlanBillingTypeDataTable
    Private _Site As Site
    Private _Client As Client
    Private _BillingType As BillingType
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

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

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
        End Set
    End Property

    ''' <summary>
    ''' Overrides DataView.RowFilter to hold search text only; nothing is filtered until
    ''' RefreshFilter writes the composed expression to MyBase.RowFilter.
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
    ''' _OriginalTable is assigned before LoadTable, so rows added to the source are caught from
    ''' construction onward.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblClientMultiCallPlanBillingType
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Clearing the WithEvents field detaches the RowChanged handler from the source table.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Add and Change are the only actions handled; other actions, such as Delete, are ignored.
    ''' </summary>
    Private Sub _OriginalTable_tblClientMultiCallPlanBillingTypeRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblClientMultiCallPlanBillingTypeRowChangeEvent) Handles _OriginalTable.tblClientMultiCallPlanBillingTypeRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Copies the key columns and BillingTypeID, and resolves SiteName and CompanyName two parent
    ''' levels up through the multi-call plan row. Those parent rows must exist, because they are
    ''' read without a Nothing check. The row is added without AcceptChanges, so it stays in the
    ''' Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientMultiCallPlanBillingTypeRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow
            NewRow = _SourceTable.NewtblClientMultiCallPlanBillingTypeViewRow

            NewRow.LocationCode = .LocationCode
            NewRow.SiteName = .tblClientMultiCallPlanRowParent.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            NewRow.SiteID = .SiteID
            NewRow.CompanyName = .tblClientMultiCallPlanRowParent.tblClientAllocationRowParent.CompanyName
            NewRow.ClientID = .ClientID
            NewRow.BillingTypeID = .BillingTypeID
            NewRow.BillingTypeName = .tblBillingTypeRow.Name

            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientMultiCallPlanBillingTypeRow)

    End Sub

    ''' <summary>
    ''' Rebuilds the view table using the same mapping as AddNewRow for every source row. It accepts
    ''' changes so the loaded rows are Unchanged, then binds the table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientMultiCallPlanBillingTypeViewDataTable
        With MyZALDEZOData
            Dim Pserial As Integer
            Dim ar As DataRow() = CType(.tblClientMultiCallPlanBillingType, DataTable).Select
            Dim NewRow As CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow
            Dim TargetRow As CBSDataSet.tblClientMultiCallPlanBillingTypeRow
            For Pserial = 0 To ar.Length - 1
                TargetRow = CType(ar(Pserial), CBSDataSet.tblClientMultiCallPlanBillingTypeRow)

                NewRow = _SourceTable.NewtblClientMultiCallPlanBillingTypeViewRow
                NewRow.LocationCode = TargetRow.LocationCode
                NewRow.SiteName = TargetRow.tblClientMultiCallPlanRowParent.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
                NewRow.SiteID = TargetRow.SiteID
                NewRow.CompanyName = TargetRow.tblClientMultiCallPlanRowParent.tblClientAllocationRowParent.CompanyName
                NewRow.ClientID = TargetRow.ClientID
                NewRow.BillingTypeID = TargetRow.BillingTypeID
                NewRow.BillingTypeName = TargetRow.tblBillingTypeRow.Name
                _SourceTable.Rows.Add(NewRow)
            Next
        End With
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row. Otherwise it passes that
    ''' row's four key values (LocationCode, SiteID, ClientID, BillingTypeID) to the private
    ''' overload.
    ''' </summary>
    Public Function GetClientMultiCallPlanBillingType(ByVal DataBoundItem As Object) As ClientMultiCallPlanBillingType
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow Then
                Dim LocationCode As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow).LocationCode
                Dim SiteID As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow).SiteID
                Dim ClientID As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow).ClientID
                Dim BillingTypeID As Integer = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanBillingTypeViewRow).BillingTypeID
                Return GetClientMultiCallPlanBillingType(LocationCode, SiteID, ClientID, BillingTypeID)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Scans the source table in order and wraps the first row that matches all four keys in a new
    ''' ClientMultiCallPlanBillingType; returns Nothing when no row matches.
    ''' </summary>
    Private Function GetClientMultiCallPlanBillingType(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal BillingTypeID As Integer) As ClientMultiCallPlanBillingType
        With MyZALDEZOData
            Dim ar As DataRow() = CType(.tblClientMultiCallPlanBillingType, DataTable).Select
            Dim x As Integer
            Dim TargetRow As CBSDataSet.tblClientMultiCallPlanBillingTypeRow
            For x = 0 To ar.Length - 1
                TargetRow = CType(ar(x), CBSDataSet.tblClientMultiCallPlanBillingTypeRow)
                If TargetRow.LocationCode = LocationCode AndAlso TargetRow.SiteID = SiteID AndAlso TargetRow.ClientID = ClientID AndAlso TargetRow.BillingTypeID = BillingTypeID Then
                    Return New ClientMultiCallPlanBillingType(TargetRow)
                End If
            Next
        End With
        Return Nothing
    End Function

    ''' <summary>
    ''' Each call starts a new query. Site, Client and BillingType each add an equality term when
    ''' set, and non-empty search text adds a like term on SearchCol. For example, with Site and
    ''' BillingType set and empty search text, the query gets two equality terms, SiteID and
    ''' BillingTypeID.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim mySearchQuery As New ObretroLib.SearchQuery

        If Not Me.Site Is Nothing Then
            With mySearchQuery
                .addEqual("SiteID", Me.Site.SiteID)
            End With
        End If


        If Not Me.Client Is Nothing Then
            With mySearchQuery
                .addEqual("ClientID", Me.Client.ClientID)
            End With
        End If

        If Not Me.BillingType Is Nothing Then
            With mySearchQuery
                .addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
            End With
        End If

        If _RowFilter.Length > 0 Then
            With mySearchQuery
                .addLike(_SearchCol, _RowFilter)
            End With
        End If

        MyBase.RowFilter = mySearchQuery.GetString

    End Sub
End Class
