' Presents client billing-type markup records as a flat, filterable DataView. On construction it
' copies every row of the shared markup table into a separate view table, pulling site, client,
' billing type and prefix names from related parent rows and converting each rate with
' DecimalToMarkupPercentage. A row-change handler on the shared table then keeps the copy in step.
' GetClientBillingTypeMarkUp maps a bound view row back to its source row through a five-part key.
' The filter properties only store their selections, and RefreshFilter turns them into the applied
' row filter.
Imports ObretroLib
Imports LordaNor
Imports System.Data

Public Class ClientBillingTypeMarkUpView
    Inherits DataView

    Public Enum ClientBillingTypeMarkUpSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
    End Enum
#Region "Member Variable"
    ''' <summary>
    ''' Declared WithEvents so the shared table's row-change events reach the handler below; setting
    ''' it to Nothing in Dispose detaches that handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientBillingTypeMarkupDataTable
    ''' <summary>
    ''' Denormalized copy that this view is bound to; its rows are identified by LocationCode,
    ''' SiteID, ClientID, BillingTypeID and ObretroPrefix, the same columns that identify source
    ''' rows.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientBillingtypeMarkUpViewDataTable

    Private _Site As Site
    Private _Client As Client
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix

    ''' <summary>
    ''' Free text for the LIKE term built in RefreshFilter, matched against the column named in
    ''' _SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
#End Region
#Region "Property"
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
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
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
    ''' <summary>
    ''' Overrides the base property, so assigning search text does not apply a filter expression;
    ''' reading it returns that text, not the filter in force, which RefreshFilter writes to
    ''' MyBase.RowFilter.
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

    ''' <summary>
    ''' Assigning the WithEvents field hooks the row-change handler, and LoadTable then builds the
    ''' view table that the handler writes into.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblClientBillingTypeMarkup
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblClientBillingTypeMarkupRowChanged( _
        ByVal sender As Object, ByVal e As CBSDataSet.tblClientBillingTypeMarkupRowChangeEvent) _
        Handles _OriginalTable.tblClientBillingTypeMarkupRowChanged
        ' Only Add and Change actions are acted on; any other action, such as a delete, leaves the
        ' view table as it is.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Builds one view row from a markup row. The related client allocation, site, billing type and
    ''' prefix rows are dereferenced directly, so each of those parents must exist.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientBillingTypeMarkupRow)
        With aRow
            Dim Row As CBSDataSetView.tblClientBillingtypeMarkUpViewRow
            Row = _SourceTable.NewtblClientBillingtypeMarkUpViewRow
            Row.LocationCode = .LocationCode
            Row.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            Row.SiteID = .SiteID
            Row.ClientID = .ClientID
            Row.ClientCode = .tblClientAllocationRowParent.ClientCode
            Row.CompanyName = .tblClientAllocationRowParent.CompanyName
            Row.BillingTypeID = .BillingTypeID
            Row.BillingTypeName = .tblBillingTypeRow.Name
            Row.ObretroPrefix = .ObretroPrefix
            Row.ObretroPrefixName = .tblObretroPrefixRow.Name
            Row.Rate = DecimalToMarkupPercentage(.Rate)
            _SourceTable.Rows.Add(Row)
        End With
    End Sub
    ''' <summary>
    ''' Scans every view row and overwrites Rate on each one whose five key columns equal the
    ''' changed row's; the other columns keep the values copied when the row was added.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientBillingTypeMarkupRow)
        For Each aRow As CBSDataSetView.tblClientBillingtypeMarkUpViewRow In _SourceTable.Select
            If aRow.LocationCode = Row.LocationCode AndAlso _
            aRow.SiteID = Row.SiteID AndAlso _
            aRow.ClientID = Row.ClientID AndAlso _
            aRow.BillingTypeID = Row.BillingTypeID AndAlso _
            aRow.ObretroPrefix = Row.ObretroPrefix Then
                With aRow
                    .Rate = DecimalToMarkupPercentage(Row.Rate)
                End With
            End If
        Next
    End Sub

#Region "Method"
    Private Sub LoadTable()

        _SourceTable = New CBSDataSetView.tblClientBillingtypeMarkUpViewDataTable

        'ADD DATA IN VIEW TABLE
        Dim tmpRow As CBSDataSetView.tblClientBillingtypeMarkUpViewRow
        For Each Row As CBSDataSet.tblClientBillingTypeMarkupRow In MyZALDEZOData.tblClientBillingTypeMarkup.Select
            tmpRow = _SourceTable.NewtblClientBillingtypeMarkUpViewRow
            tmpRow.LocationCode = Row.LocationCode
            tmpRow.SiteID = Row.SiteID
            tmpRow.SiteName = Row.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            tmpRow.ClientID = Row.ClientID
            tmpRow.ClientCode = Row.tblClientAllocationRowParent.ClientCode
            tmpRow.CompanyName = Row.tblClientAllocationRowParent.CompanyName
            tmpRow.BillingTypeID = Row.tblBillingTypeRow.BillingTypeID
            tmpRow.BillingTypeName = Row.tblBillingTypeRow.Name
            tmpRow.ObretroPrefix = Row.ObretroPrefix
            tmpRow.ObretroPrefixName = Row.tblObretroPrefixRow.Name
            ' Rate goes through the same conversion as in AddNewRow and UpdateRow, so every view
            ' rate is on one scale.
            tmpRow.Rate = DecimalToMarkupPercentage(Row.Rate)
            _SourceTable.Rows.Add(tmpRow)
        Next
        ' Marks the freshly copied rows as unchanged, so the view table starts with no pending
        ' additions.
        _SourceTable.AcceptChanges()
        ' Binds this DataView to the copy; without it the view has no table to show or filter.
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing when the item is not a DataRowView or wraps a row from another table.
    ''' Otherwise it reads the five key columns from the view row and looks up the source record
    ''' with them.
    ''' </summary>
    Public Function GetClientBillingTypeMarkUp(ByVal DataBoundItem As Object) As ClientBillingTypeMarkUp
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DRV As DataRowView = DataBoundItem
            If TypeOf DRV.Row Is CBSDataSetView.tblClientBillingtypeMarkUpViewRow Then
                Dim LocationCode, SiteID, ClientID, ObretroPrefix As String
                Dim BillingTypeID As Integer
                LocationCode = DirectCast(DRV.Row, CBSDataSetView.tblClientBillingtypeMarkUpViewRow).LocationCode
                SiteID = DirectCast(DRV.Row, CBSDataSetView.tblClientBillingtypeMarkUpViewRow).SiteID
                ClientID = DirectCast(DRV.Row, CBSDataSetView.tblClientBillingtypeMarkUpViewRow).ClientID
                BillingTypeID = DirectCast(DRV.Row, CBSDataSetView.tblClientBillingtypeMarkUpViewRow).BillingTypeID
                ObretroPrefix = DirectCast(DRV.Row, CBSDataSetView.tblClientBillingtypeMarkUpViewRow).ObretroPrefix
                Return GetClientBillingTypeMarkUp(LocationCode, SiteID, ClientID, BillingTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan of the shared markup table: the first row equal on all five keys is wrapped in a
    ''' new ClientBillingTypeMarkUp, and Nothing comes back when none matches.
    ''' </summary>
    Private Function GetClientBillingTypeMarkUp(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal BillingTypeID As Integer, ByVal ObretroPrefix As String) As ClientBillingTypeMarkUp
        For Each LRow As CBSDataSet.tblClientBillingTypeMarkupRow In MyZALDEZOData.tblClientBillingTypeMarkup.Select
            If LRow.LocationCode = LocationCode AndAlso _
            LRow.SiteID = SiteID AndAlso _
            LRow.ClientID = ClientID AndAlso _
            LRow.BillingTypeID = BillingTypeID AndAlso _
            LRow.ObretroPrefix = ObretroPrefix Then
                Return New ClientBillingTypeMarkUp(LRow)
            End If
        Next
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Changes to MELDATIXSite, Client, BillingType, ObretroPrefix, RowFilter or SearchCol take
    ''' effect only when this runs. A selection left as Nothing adds no term.
    ''' </summary>
    Public Sub RefreshFilter()
        ' For example, with Client set, the other selections Nothing, SearchCol "CompanyName" and
        ' RowFilter "ab", the query holds one equality on ClientID and one LIKE on CompanyName.
        Dim sq As New SearchQuery
        If Not MELDATIXSite Is Nothing Then sq.addEqual("SiteID", MELDATIXSite.SiteID)
        If Not Me.Client Is Nothing Then sq.addEqual("ClientID", Me.Client.ClientID)
        If Not Me.BillingType Is Nothing Then sq.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        If Not Me.ObretroPrefix Is Nothing Then sq.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)

        ' The LIKE term is added only for non-empty text, using whatever column SearchCol names.
        If _RowFilter.Length > 0 Then sq.addLike(_SearchCol, _RowFilter)
        MyBase.RowFilter = sq.GetString

    End Sub


End Class
