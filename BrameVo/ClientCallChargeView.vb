' Presents client call charges as a filterable DataView over a copy of the shared call-charge
' table, built once in the constructor. Site and company names are taken from the charge rows
' themselves rather than from parent rows. Setting Site or Client reapplies the filter at once
' through RefreshFilter. GetClientCallCharge maps a bound view row back to its source record by
' period, location, site and client.
Imports ObretroLib
Imports LordaNor
Imports System.Data


Public Class ClientCallChargeView
    Inherits DataView
#Region "Member Variable"
    Friend WithEvents _OriginalTable As CBSCallDataSet.tblClientCallChargeDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblClientCallChargeViewDataTable

    Private _Site As Site
    Private _Client As Client

#End Region

#Region "Property"
    Public Property Site() As Site
        Get
            Return _Site
        End Get
        Set(ByVal Value As Site)
            _Site = Value
            ' Reapplies the filter right away, so each assignment narrows or widens the rows shown
            ' without a separate call.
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

#End Region
    Public Sub New()
        _OriginalTable = MyZALDEZOCallData.tblClientCallCharge
        LoadTable()
    End Sub

#Region "Method"
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientCallChargeViewDataTable

        'ADD DATA IN VIEW TABLE
        Dim tmpRow As CBSDataSetView.tblClientCallChargeViewRow
        For Each Row As CBSCallDataSet.tblClientCallChargeRow In MyZALDEZOCallData.tblClientCallCharge.Select
            tmpRow = _SourceTable.NewtblClientCallChargeViewRow
            tmpRow.PeriodCode = Row.PeriodCode
            tmpRow.LocationCode = Row.LocationCode
            tmpRow.SiteID = Row.SiteID
            tmpRow.SiteName = Row.SiteName
            tmpRow.CompanyName = Row.CompanyName
            tmpRow.ClientID = Row.ClientID
            tmpRow.TotalAmount = Row.TotalAmount
            tmpRow.ChargeAmount = Row.ChargeAmount
            _SourceTable.Rows.Add(tmpRow)
        Next
        ' Marks the copied rows as unchanged before the copy is bound as this view's table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a call-charge view row; otherwise its
    ''' four key columns locate the source record.
    ''' </summary>
    Public Function GetClientCallCharge(ByVal DataBoundItem As Object) As ClientCallCharge
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DRV As DataRowView = DataBoundItem
            If TypeOf DRV.Row Is CBSDataSetView.tblClientCallChargeViewRow Then
                Dim LocationCode, ClientID, SiteID, PeriodCode As String
                PeriodCode = DirectCast(DRV.Row, CBSDataSetView.tblClientCallChargeViewRow).PeriodCode
                LocationCode = DirectCast(DRV.Row, CBSDataSetView.tblClientCallChargeViewRow).LocationCode
                SiteID = DirectCast(DRV.Row, CBSDataSetView.tblClientCallChargeViewRow).SiteID
                ClientID = DirectCast(DRV.Row, CBSDataSetView.tblClientCallChargeViewRow).ClientID
                Return GetClientCallCharge(PeriodCode, LocationCode, SiteID, ClientID)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan: the first row equal on PeriodCode, LocationCode, SiteID and ClientID is wrapped
    ''' in a new ClientCallCharge, and Nothing comes back when none matches.
    ''' </summary>
    Private Function GetClientCallCharge(ByVal PriodCode As String, ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String) As ClientCallCharge
        For Each LRow As CBSCallDataSet.tblClientCallChargeRow In MyZALDEZOCallData.tblClientCallCharge.Select
            If LRow.PeriodCode = PriodCode AndAlso _
            LRow.LocationCode = LocationCode AndAlso _
            LRow.SiteID = SiteID AndAlso LRow.ClientID = ClientID Then
                Return New ClientCallCharge(LRow)
            End If
        Next
        Return Nothing
    End Function

#End Region
    ''' <summary>
    ''' Each selection that is set adds one equality term; for example, with Client set and Site
    ''' Nothing, only ClientID is filtered.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim sq As New SearchQuery
        If Not Me.Site Is Nothing Then sq.addEqual("SiteID", Me.Site.SiteID)
        If Not Me.Client Is Nothing Then sq.addEqual("ClientID", Me.Client.ClientID)
        MyBase.RowFilter = sq.GetString
    End Sub
End Class
