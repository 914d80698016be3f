' Presents client multi-call plans from MyZALDEZOData, with their duration and charge amount, as a
' bindable view filtered by site and client. LoadTable copies every source row into a private view
' table, with site and company names from the client allocation parent, and binds it as the view's
' Table. The RowChanged handler then appends added rows and updates changed ones by their
' three-part key. RefreshFilter applies the Site and Client criteria, and GetClientMultiCallPlan
' turns a bound item back into a business object.
Imports System.Security
Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports LordaNor
Imports ObretroLib

Public Class ClientMultiCallPlanView
    Inherits DataView

    ''' <summary>
    ''' Flattened copy that the view shows; LoadTable fills it, and AddNewRow and UpdateRow keep it
    ''' in step.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientMultiCallPlanViewDataTable
    ''' <summary>
    ''' WithEvents connects the source table's RowChanged event to the handler below; Dispose clears
    ''' the field to disconnect it.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientMultiCallPlanDataTable
    Private _Site As Site
    Private _Client As Client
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

    ''' <summary>
    ''' Overrides DataView.RowFilter so that it only stores a value. RefreshFilter here builds the
    ''' filter from Site and Client alone, so neither this value nor SearchCol affects the rows
    ''' shown.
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
    ''' The source table is assigned before LoadTable, so the event hookup exists before the copy is
    ''' built and bound.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblClientMultiCallPlan
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Assigning Nothing to the WithEvents field removes the RowChanged handler.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Added rows are appended and changed rows are updated; other actions, such as Delete, leave
    ''' the view table untouched.
    ''' </summary>
    Private Sub _OriginalTable_tblClientMultiCallPlanRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblClientMultiCallPlanRowChangeEvent) Handles _OriginalTable.tblClientMultiCallPlanRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Copies the three key columns plus Duration and ChargeAmount, and reads SiteName and
    ''' CompanyName through the client allocation parent, which must exist. The new row is not
    ''' accepted, so it stays in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientMultiCallPlanRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblClientMultiCallPlanViewRow
            NewRow = _SourceTable.NewtblClientMultiCallPlanViewRow

            NewRow.LocationCode = .LocationCode
            NewRow.SiteID = .SiteID
            NewRow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            NewRow.ClientID = .ClientID
            NewRow.CompanyName = .tblClientAllocationRowParent.CompanyName
            NewRow.Duration = .Duration
            NewRow.ChargeAmount = .ChargeAmount

            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' Scans all view rows for a match on LocationCode, SiteID and ClientID and copies Duration and
    ''' ChargeAmount to every match. Keys and names are left as they were, and with no match nothing
    ''' changes.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientMultiCallPlanRow)
        Dim ar As DataRow() = _SourceTable.Select
        Dim x As Integer
        Dim TargetRow As CBSDataSetView.tblClientMultiCallPlanViewRow
        For x = 0 To ar.Length - 1
            TargetRow = CType(ar(x), CBSDataSetView.tblClientMultiCallPlanViewRow)
            If TargetRow.LocationCode = Row.LocationCode AndAlso TargetRow.SiteID = Row.SiteID AndAlso TargetRow.ClientID = Row.ClientID Then
                With TargetRow
                    .Duration = Row.Duration
                    .ChargeAmount = Row.ChargeAmount
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the view table from every source row with the AddNewRow mapping, accepts changes so
    ''' the rows start Unchanged, then binds it as this view's Table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientMultiCallPlanViewDataTable
        With MyZALDEZOData
            Dim Pserial As Integer
            Dim ar As DataRow() = CType(.tblClientMultiCallPlan, DataTable).Select
            Dim NewRow As CBSDataSetView.tblClientMultiCallPlanViewRow
            Dim TargetRow As CBSDataSet.tblClientMultiCallPlanRow
            For Pserial = 0 To ar.Length - 1
                TargetRow = CType(ar(Pserial), CBSDataSet.tblClientMultiCallPlanRow)
                With TargetRow
                    NewRow = _SourceTable.NewtblClientMultiCallPlanViewRow
                    NewRow.LocationCode = .LocationCode
                    NewRow.SiteID = .SiteID
                    NewRow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
                    NewRow.ClientID = .ClientID
                    NewRow.CompanyName = .tblClientAllocationRowParent.CompanyName
                    NewRow.Duration = .Duration
                    NewRow.ChargeAmount = .ChargeAmount
                    _SourceTable.Rows.Add(NewRow)
                End With
            Next
        End With
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Yields Nothing unless the item is a DataRowView over a view row; otherwise its three key
    ''' values go to the private overload.
    ''' </summary>
    Public Function GetClientMultiCallPlan(ByVal DataBoundItem As Object) As ClientMultiCallPlan
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblClientMultiCallPlanViewRow Then
                Dim LocationCode As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanViewRow).LocationCode
                Dim SiteID As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanViewRow).SiteID
                Dim ClientId As String = CType(drv.Row, CBSDataSetView.tblClientMultiCallPlanViewRow).ClientID
                Return GetClientMultiCallPlan(LocationCode, SiteID, ClientId)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a new ClientMultiCallPlan for the first source row whose LocationCode, SiteID and
    ''' ClientID all match, or Nothing after a full scan with no match.
    ''' </summary>
    Private Function GetClientMultiCallPlan(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientId As String) As ClientMultiCallPlan
        With MyZALDEZOData
            Dim ar As DataRow() = CType(.tblClientMultiCallPlan, DataTable).Select
            Dim x As Integer
            Dim TargetRow As CBSDataSet.tblClientMultiCallPlanRow
            For x = 0 To ar.Length - 1
                TargetRow = CType(ar(x), CBSDataSet.tblClientMultiCallPlanRow)
                If TargetRow.LocationCode = LocationCode AndAlso TargetRow.SiteID = SiteID AndAlso TargetRow.ClientID = ClientId Then
                    Return New ClientMultiCallPlan(TargetRow)
                End If
            Next
        End With
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a fresh query on each call: Site adds a SiteID equality and Client adds a ClientID
    ''' equality when set. With neither set, the query has no terms.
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

        MyBase.RowFilter = mySearchQuery.GetString
    End Sub
End Class
