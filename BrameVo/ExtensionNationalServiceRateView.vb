' Builds a flattened copy of the extension national service rate table and exposes it as a
' DataView whose filter is assembled from typed criteria. LoadTable copies every source row once,
' adding the site, client, national service, time band and prefix names, and then binds the copy
' as the view's table. Handlers on the source table then mirror added, changed and deleted rows
' into the copy by matching the seven key columns. The filter setters only store their values, so
' RefreshFilter must be called to turn them into the base RowFilter.
' GetExtensionNationalServiceRate maps a bound grid item back to a rate object built from the
' source row.
Imports ObretroLib

''' <summary>
''' Filterable view over a flattened copy of tblExtensionNationalServiceRate. Site, client, service,
''' time band and prefix names are looked up once per row. The source table's RowChanged and
''' RowDeleting events keep the copy in step.
''' </summary>
Public Class ExtensionNationalServiceRateView
    Inherits DataView

    ''' <summary>
    ''' This is the copy the view actually shows. It is created by LoadTable and afterwards changed
    ''' only through AddNewRow, UpdateRow and the delete handler.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionNationalServiceRateViewDataTable
    ''' <summary>
    ''' Held WithEvents so that its RowChanged and RowDeleting handlers fire. Assigning Nothing to
    ''' it in Dispose unhooks them.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblExtensionNationalServiceRateDataTable

    ''' <summary>
    ''' These are the filter criteria read by RefreshFilter. Each one left as Nothing puts no
    ''' constraint on its column.
    ''' </summary>
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _NationalService As NationalService
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds the search text and the view column it is matched against with a like test. While the
    ''' text stays empty, no like test is added.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    ''' <summary>
    ''' The member names match columns of the view table, so a member's name can be used as a
    ''' SearchCol value.
    ''' </summary>
    Public Enum ExtensionNationalServiceRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
        Extension
    End Enum

    Public Property MELDATIXSite() As Site
        Get
            Return _Site
        End Get
        Set(ByVal value As Site)
            _Site = value
        End Set
    End Property

    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal value As Client)
            _Client = value
        End Set
    End Property

    Public Property ExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal value As ExtensionAllocation)
            _ExtensionAllocation = value
        End Set
    End Property

    Public Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
        Set(ByVal value As NationalService)
            _NationalService = value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal value As ObretroPrefix)
            _ObretroPrefix = value
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal value As TimeBandType)
            _TimebandType = value
        End Set
    End Property

    ''' <summary>
    ''' The value set here is only stored as search text. The filter in effect is what RefreshFilter
    ''' writes to MyBase.RowFilter, so this getter returns the stored text, not that filter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            _RowFilter = value
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
        End Set
    End Property


    ''' <summary>
    ''' The source table is hooked before the copy is built, and LoadTable reads the same shared
    ''' table that the handlers then watch.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblExtensionNationalServiceRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing a WithEvents field removes its handlers, so later edits to the shared
            ' source table no longer reach this view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblExtensionNationalServiceRateRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRowChangeEvent) Handles _OriginalTable.tblExtensionNationalServiceRateRowChanged

        ' Only added and changed source rows are copied across. Other actions leave the view table
        ' as it is here; a deleted source row leaves it through RowDeleting.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' A deleted source rate leaves the view table, matched on all seven key columns.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionNationalServiceRateRowDeleting(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRowChangeEvent) Handles _OriginalTable.tblExtensionNationalServiceRateRowDeleting
        ' RowDeleting fires before the row is deleted, so e.Row's key values can still be read.
        ' Select returns an array, so removing rows inside the loop doesn't disturb the iteration,
        ' and every matching copy is removed.
        For Each aRow As CBSDataSetView.tblExtensionNationalServiceRateViewRow In _SourceTable.Select
            If aRow.LocationCode = e.Row.LocationCode AndAlso aRow.SiteID = e.Row.SiteID AndAlso aRow.ClientID = e.Row.ClientID AndAlso aRow.Extension = e.Row.Extension AndAlso aRow.NationalServiceID = e.Row.NationalServiceID AndAlso aRow.TimeBandTypeID = e.Row.TimeBandTypeID AndAlso aRow.ObretroPrefix = e.Row.ObretroPrefix Then _SourceTable.Rows.Remove(aRow)
        Next
    End Sub

    ''' <summary>
    ''' Builds one view row from a source row. Keys and values are copied; the client is fetched
    ''' three times through CurrentLocation.GetClient, and the other names come from the source
    ''' row's parent rows.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRow)
        With aRow
            Dim newRow As CBSDataSetView.tblExtensionNationalServiceRateViewRow
            newRow = _SourceTable.NewtblExtensionNationalServiceRateViewRow()
            newRow.LocationCode = .LocationCode
            newRow.SiteID = .SiteID
            ' SiteName comes from the client's site, not from a lookup by the row's SiteID.
            newRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            newRow.ClientID = .ClientID
            newRow.ClientCode = CurrentLocation.GetClient(.ClientID).ClientCode
            newRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            newRow.Extension = .Extension
            newRow.NationalServiceID = .NationalServiceID
            newRow.NationalServiceName = .tblNationalServiceRow.Name
            newRow.TimeBandTypeID = .TimeBandTypeID
            newRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            newRow.ObretroPrefix = .ObretroPrefix
            newRow.ObretroPrefixName = .tblObretroPrefixRow.Name

            ' When the source cap amount is null, CapAmount is left unset on the new row instead
            ' of being read.
            If Not .IsCapAmountNull Then
                newRow.CapAmount = .CapAmount
            End If

            newRow.Unit = .Unit
            newRow.Rate = .Rate
            newRow.ConnectionFee = .ConnectionFee

            ' Unlike the rows loaded in LoadTable, this row is not accepted, so it keeps its Added
            ' state.
            _SourceTable.Rows.Add(newRow)
        End With
    End Sub

    ''' <summary>
    ''' Only the four value columns are refreshed, because a copy is found by its keys; key columns
    ''' and looked-up names stay as they were copied. A change with no matching copy does nothing.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRow)
        Dim aRow As CBSDataSetView.tblExtensionNationalServiceRateViewRow
        For Each aRow In _SourceTable.Select
            If aRow.LocationCode = Row.LocationCode AndAlso _
                aRow.SiteID = Row.SiteID AndAlso _
                aRow.ClientID = Row.ClientID AndAlso _
                aRow.Extension = Row.Extension AndAlso _
                aRow.NationalServiceID = Row.NationalServiceID AndAlso _
                aRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
                aRow.ObretroPrefix = Row.ObretroPrefix Then
                With aRow
                    ' An existing copy may already hold an amount, so a null source amount is
                    ' written as null explicitly rather than skipped as in AddNewRow.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates a fresh view table on each call and fills it with one flattened row per source row,
    ''' using the same mapping as AddNewRow.
    ''' </summary>
    Private Sub LoadTable()
        Dim aRow As CBSDataSetView.tblExtensionNationalServiceRateViewRow
        _SourceTable = New CBSDataSetView.tblExtensionNationalServiceRateViewDataTable
        For Each aOriginalRow As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRow In MyZALDEZOData.tblExtensionNationalServiceRate.Select
            aRow = _SourceTable.NewtblExtensionNationalServiceRateViewRow
            aRow.LocationCode = aOriginalRow.LocationCode
            aRow.SiteID = aOriginalRow.SiteID
            aRow.SiteName = CurrentLocation.GetClient(aOriginalRow.ClientID).Site.SiteName
            aRow.ClientCode = CurrentLocation.GetClient(aOriginalRow.ClientID).ClientCode
            aRow.CompanyName = CurrentLocation.GetClient(aOriginalRow.ClientID).CompanyName
            aRow.ClientID = aOriginalRow.ClientID
            aRow.Extension = aOriginalRow.Extension

            aRow.NationalServiceID = aOriginalRow.NationalServiceID
            aRow.NationalServiceName = aOriginalRow.tblNationalServiceRow.Name

            aRow.TimeBandTypeID = aOriginalRow.TimeBandTypeID
            aRow.TimeBandTypeName = aOriginalRow.tblTimeBandTypeRow.Name

            aRow.ObretroPrefix = aOriginalRow.ObretroPrefix
            aRow.ObretroPrefixName = aOriginalRow.tblObretroPrefixRow.Name


            If Not aOriginalRow.IsCapAmountNull Then
                aRow.CapAmount = aOriginalRow.CapAmount
            End If

            aRow.Unit = aOriginalRow.Unit
            aRow.Rate = aOriginalRow.Rate
            aRow.ConnectionFee = aOriginalRow.ConnectionFee

            _SourceTable.Rows.Add(aRow)

        Next

        ' Accepting changes leaves the loaded rows Unchanged, so the copy starts with no pending
        ' edits when it is bound.
        _SourceTable.AcceptChanges()
        MyBase.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row. Otherwise the row's seven
    ''' keys are used to find the source row, so the result wraps source data rather than the
    ''' flattened copy.
    ''' </summary>
    Public Function GetExtensionNationalServiceRate(ByVal DataBoundItem As Object) As ExtensionNationalServiceRate
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            Dim aRowView As DataRowView = DataBoundItem
            If TypeOf (aRowView.Row) Is CBSDataSetView.tblExtensionNationalServiceRateViewRow Then
                ' The local named RegionPrefix holds the row's LocationCode and is passed as the
                ' LocationCode argument.
                Dim RegionPrefix As String = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).LocationCode
                Dim SiteID As String = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).SiteID
                Dim ClientID As String = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).ClientID
                Dim Extension As String = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).Extension
                Dim TimeBandTypeID As Integer = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).ObretroPrefix
                Dim NationalServiceID As Integer = CType(aRowView.Row, CBSDataSetView.tblExtensionNationalServiceRateViewRow).NationalServiceID

                Return GetExtensionNationalServiceRate(RegionPrefix, SiteID, ClientID, Extension, NationalServiceID, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' Scans the source table linearly. The first row matching all seven keys is wrapped in a new
    ''' ExtensionNationalServiceRate, and no match gives Nothing. The arguments put
    ''' NationalServiceID before TimeBandTypeID.
    ''' </summary>
    Private Function GetExtensionNationalServiceRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionNationalServiceRate
        For Each aRow As LordaNor.CBSDataSet.tblExtensionNationalServiceRateRow In MyZALDEZOData.tblExtensionNationalServiceRate.Select
            If aRow.LocationCode = LocationCode AndAlso aRow.SiteID = SiteID AndAlso aRow.ClientID = ClientID AndAlso aRow.Extension = Extension AndAlso aRow.TimeBandTypeID = TimeBandTypeID AndAlso aRow.ObretroPrefix = ObretroPrefix AndAlso aRow.NationalServiceID = NationalServiceID Then
                Return New ExtensionNationalServiceRate(aRow)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Rebuilds the base filter from scratch. It adds one equality test for each criterion that is
    ''' not Nothing, plus a like test on SearchCol when there is search text. For example, with only
    ''' Client set and RowFilter empty, the filter tests ClientID alone.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim Search As New SearchQuery
        If MELDATIXSite IsNot Nothing Then
            Search.addEqual("SiteID", MELDATIXSite.SiteID)
        End If

        If Client IsNot Nothing Then
            Search.addEqual("ClientID", Client.ClientID)
        End If

        If ExtensionAllocation IsNot Nothing Then
            Search.addEqual("Extension", ExtensionAllocation.Extension)
        End If

        If NationalService IsNot Nothing Then
            Search.addEqual("NationalServiceID", NationalService.NationalServiceID)
        End If


        If TimeBandType IsNot Nothing Then
            Search.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        End If


        If ObretroPrefix IsNot Nothing Then
            ' The prefix criterion is matched through its Prefix value against the ObretroPrefix
            ' column, which holds the prefix itself; its name is in ObretroPrefixName.
            Search.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        End If

        If _RowFilter.Length > 0 Then
            Search.addLike(_SearchCol, _RowFilter)
        End If

        MyBase.RowFilter = Search.GetString
    End Sub
End Class
