' Presents client call-cap plans as a filterable DataView over a private copy of the shared plan
' table. The constructor copies each plan row and adds the site name and company name from the
' related client allocation and site rows. A row-change handler on the shared table appends new
' rows and refreshes the amounts on changed ones. GetClientCallCapPlan maps a bound view row back
' to its source row by LocationCode, SiteID and ClientID. Site and Client take effect only when
' RefreshFilter is called.
Imports ObretroLib
Imports LordaNor
Imports System.Data


Public Class ClientCallCapPlanView
    Inherits DataView

#Region "Member Variable"
    ''' <summary>
    ''' WithEvents field: the Handles clause below listens on whichever table it holds, and clearing
    ''' it in Dispose stops those events.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientCallCapPlanDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblClientCallCapPlanViewDataTable

    Private _Site As Site
    Private _Client As Client

    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
#End Region

#Region "Property"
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
    ''' Overrides the base property, so assigned text is only stored here and reading returns it;
    ''' the filter actually applied is whatever RefreshFilter writes to MyBase.RowFilter.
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

#End Region

    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblClientCallCapPlan
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblClientCallCapPlanRowChanged( _
        ByVal sender As Object, ByVal e As CBSDataSet.tblClientCallCapPlanRowChangeEvent) _
        Handles _OriginalTable.tblClientCallCapPlanRowChanged
        ' Add appends a copy and Change refreshes the amounts; any other action leaves the view
        ' table untouched.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' The related client allocation and site rows are dereferenced directly, so the source row
    ''' needs both parents for SiteName and CompanyName to be filled.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientCallCapPlanRow)
        With aRow
            Dim Row As CBSDataSetView.tblClientCallCapPlanViewRow
            Row = _SourceTable.NewtblClientCallCapPlanViewRow
            Row.LocationCode = .LocationCode
            Row.SiteID = .SiteID
            Row.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            Row.ClientID = .ClientID
            Row.CompanyName = .tblClientAllocationRowParent.CompanyName
            Row.FreeAmount = .FreeAmount
            Row.ChargeAmount = .ChargeAmount
            _SourceTable.Rows.Add(Row)
        End With
    End Sub
    ''' <summary>
    ''' Every view row with the same LocationCode, SiteID and ClientID receives the new FreeAmount
    ''' and ChargeAmount; the names copied when the row was added stay as they were.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientCallCapPlanRow)
        For Each aRow As CBSDataSetView.tblClientCallCapPlanViewRow In _SourceTable.Select
            If aRow.LocationCode = Row.LocationCode AndAlso _
            aRow.SiteID = Row.SiteID AndAlso _
            aRow.ClientID = Row.ClientID Then
                With aRow
                    .FreeAmount = Row.FreeAmount
                    .ChargeAmount = Row.ChargeAmount
                End With
            End If
        Next
    End Sub
#Region "Method"
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientCallCapPlanViewDataTable

        'ADD DATA IN VIEW TABLE
        Dim tmpRow As CBSDataSetView.tblClientCallCapPlanViewRow
        For Each Row As CBSDataSet.tblClientCallCapPlanRow In MyZALDEZOData.tblClientCallCapPlan.Select
            tmpRow = _SourceTable.NewtblClientCallCapPlanViewRow
            tmpRow.LocationCode = Row.LocationCode
            tmpRow.SiteID = Row.SiteID
            tmpRow.SiteName = Row.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            tmpRow.ClientID = Row.ClientID
            tmpRow.CompanyName = Row.tblClientAllocationRowParent.CompanyName
            tmpRow.FreeAmount = Row.FreeAmount
            tmpRow.ChargeAmount = Row.ChargeAmount
            _SourceTable.Rows.Add(tmpRow)
        Next
        ' Clears the added state of the copied rows, so the view table begins with no pending
        ' changes before it is bound.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a plan view row; otherwise its three
    ''' key columns are used to find the source record.
    ''' </summary>
    Public Function GetClientCallCapPlan(ByVal DataBoundItem As Object) As ClientCallCapPlan
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DRV As DataRowView = DataBoundItem
            If TypeOf DRV.Row Is CBSDataSetView.tblClientCallCapPlanViewRow Then
                Dim LocationCode, SiteID, ClientID As String
                LocationCode = DirectCast(DRV.Row, CBSDataSetView.tblClientCallCapPlanViewRow).LocationCode
                SiteID = DirectCast(DRV.Row, CBSDataSetView.tblClientCallCapPlanViewRow).SiteID
                ClientID = DirectCast(DRV.Row, CBSDataSetView.tblClientCallCapPlanViewRow).ClientID
                Return GetClientCallCapPlan(LocationCode, SiteID, ClientID)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan: the first source row matching all three keys is wrapped in a new
    ''' ClientCallCapPlan, and no match gives Nothing.
    ''' </summary>
    Private Function GetClientCallCapPlan(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientId As String) As ClientCallCapPlan
        For Each LRow As CBSDataSet.tblClientCallCapPlanRow In MyZALDEZOData.tblClientCallCapPlan.Select
            If LRow.LocationCode = LocationCode AndAlso _
            LRow.SiteID = SiteID AndAlso _
            LRow.ClientID = ClientId Then
                Return New ClientCallCapPlan(LRow)
            End If
        Next
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Adds an equality term for each of Site and Client that is set; with both Nothing no term is
    ''' added. The resulting string replaces whatever filter was applied before.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim sq As New SearchQuery
        If Not Me.Site Is Nothing Then sq.addEqual("SiteID", Me.Site.SiteID)
        If Not Me.Client Is Nothing Then sq.addEqual("ClientID", Me.Client.ClientID)
        MyBase.RowFilter = sq.GetString

    End Sub

End Class
