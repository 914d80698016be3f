' Presents extension area rates as a filterable DataView over a flattened copy of the shared
' tblExtensionAreaRate table. Site and client details in the copy come from
' CurrentLocation.GetClient, and area, country, time band and prefix names come from each row's
' parent rows. The constructor attaches to the shared table and then LoadTable copies its rows
' into _SourceTable, which becomes the view's Table; after that the RowChanged handler keeps the
' copy in step. Callers set the criteria properties, RowFilter and SearchCol, then call
' RefreshFilter to apply them. GetExtensionAreaRate turns a bound grid item back into an
' ExtensionAreaRate built from the shared table.
Imports LordaNor.CBSDataSet
Public Class ExtensionAreaRateView
    Inherits DataView
    ''' <summary>
    ''' Flattened copy that the view actually displays; LoadTable replaces it, AddNewRow appends to
    ''' it and UpdateRow edits it in place.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionAreaRateViewDataTable
    ''' <summary>
    ''' Shared table whose RowChanged events drive AddNewRow and UpdateRow; because it is declared
    ''' WithEvents, assigning it attaches the handler and setting it to Nothing detaches it.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionAreaRateDataTable
    ''' <summary>
    ''' Optional filter criteria; any of these left as Nothing adds no condition when RefreshFilter
    ''' builds the filter.
    ''' </summary>
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _ISOCountry As ISOCountry
    Private _Area As Area
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds search text rather than a filter expression; RefreshFilter matches it with a like
    ''' condition on _SearchCol, and it must not be Nothing because RefreshFilter reads its Length.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' Setting this or any other criterion property changes nothing on screen until RefreshFilter
    ''' is called.
    ''' </summary>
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
    Public Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal value As ISOCountry)
            _ISOCountry = value
        End Set
    End Property
    Public Property Area() As Area
        Get
            Return _Area
        End Get
        Set(ByVal value As Area)
            _Area = value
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
    ''' Overrides the DataView filter so that assigning only stores the text; the real filter is
    ''' written by RefreshFilter through MyBase.RowFilter, and reading this property returns the
    ''' stored text, not that expression.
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
    Public Sub New()
        MyBase.New()
        ' Assigned before LoadTable runs, so the change handler is already attached while the copy
        ' is being built.
        _OriginalTable = MyZALDEZOData.tblExtensionAreaRate

        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches the handler, so later changes to the shared
            ' table no longer reach this disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored into _SourceTable; any other action falls through
    ''' both branches and leaves the copy untouched.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionAreaRateRowChanged(ByVal sender As Object, ByVal e As tblExtensionAreaRateRowChangeEvent) Handles _OriginalTable.tblExtensionAreaRateRowChanged

        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Builds one view row from a table row using the same mapping as LoadTable. The ClientID must
    ''' resolve through CurrentLocation.GetClient, and the area, country, time band and prefix
    ''' parent rows must exist, since their fields are read directly.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionAreaRateRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblExtensionAreaRateViewRow = _SourceTable.NewtblExtensionAreaRateViewRow
            NewRow.LocationCode = .LocationCode
            NewRow.SiteID = .SiteID
            NewRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            NewRow.ClientID = .ClientID
            NewRow.ClientCode = CurrentLocation.GetClient(.ClientID).ClientCode
            NewRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            NewRow.Extension = .Extension
            NewRow.AreaID = .AreaID
            NewRow.AreaName = .tblAreaRow.Name
            NewRow.ISOCountryCode = .tblAreaRow.tblISOCountryRow.ISOCountryCode
            NewRow.ISOCountryName = .tblAreaRow.tblISOCountryRow.CountryName
            NewRow.TimeBandTypeID = .TimeBandTypeID
            NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' A null cap is left unset on the new view row instead of being copied.
            If Not .IsCapAmountNull Then NewRow.CapAmount = .CapAmount
            NewRow.Unit = .Unit
            NewRow.Rate = .Rate
            NewRow.ConnectionFee = .ConnectionFee
            ' No AcceptChanges follows here, unlike LoadTable, so a row added this way stays in
            ' the Added state.
            _SourceTable.Rows.Add(NewRow)

        End With
    End Sub
    ''' <summary>
    ''' Scans every view row and matches on seven key columns: location, site, client, extension,
    ''' area, time band and prefix. Every match gets the current cap, area name, unit, rate and
    ''' connection fee; the other name columns are not refreshed.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblExtensionAreaRateRow)

        For Each SelRow As CBSDataSetView.tblExtensionAreaRateViewRow In _SourceTable.Select
            If SelRow.LocationCode = Row.LocationCode AndAlso SelRow.SiteID = Row.SiteID AndAlso SelRow.ClientID = Row.ClientID AndAlso _
                SelRow.Extension = Row.Extension AndAlso SelRow.AreaID = Row.AreaID AndAlso SelRow.TimeBandTypeID = Row.TimeBandTypeID _
                    AndAlso SelRow.ObretroPrefix = Row.ObretroPrefix Then
                With SelRow
                    ' A null cap is copied as null, clearing any value the view row had before.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .AreaName = Row.tblAreaRow.Name
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        ' A new table replaces any earlier copy, so calling this again rebuilds the view from the
        ' shared table's current rows.
        _SourceTable = New CBSDataSetView.tblExtensionAreaRateViewDataTable

        For Each row As tblExtensionAreaRateRow In MyZALDEZOData.tblExtensionAreaRate.Select
            Dim NewRow As CBSDataSetView.tblExtensionAreaRateViewRow = _SourceTable.NewtblExtensionAreaRateViewRow
            NewRow.LocationCode = row.LocationCode
            NewRow.SiteID = row.SiteID
            NewRow.SiteName = CurrentLocation.GetClient(row.ClientID).Site.SiteName
            NewRow.ClientID = row.ClientID
            NewRow.ClientCode = CurrentLocation.GetClient(row.ClientID).ClientCode
            NewRow.CompanyName = CurrentLocation.GetClient(row.ClientID).CompanyName
            NewRow.Extension = row.Extension
            NewRow.AreaID = row.AreaID
            NewRow.AreaName = row.tblAreaRow.Name
            NewRow.ISOCountryCode = row.tblAreaRow.tblISOCountryRow.ISOCountryCode
            NewRow.ISOCountryName = row.tblAreaRow.tblISOCountryRow.CountryName
            NewRow.TimeBandTypeID = row.TimeBandTypeID
            NewRow.TimeBandTypeName = row.tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = row.ObretroPrefix
            NewRow.ObretroPrefixName = row.tblObretroPrefixRow.Name
            If Not row.IsCapAmountNull Then
                NewRow.CapAmount = row.CapAmount
            End If
            NewRow.Unit = row.Unit
            NewRow.Rate = row.Rate
            NewRow.ConnectionFee = row.ConnectionFee
            _SourceTable.Rows.Add(NewRow)
        Next
        ' Marks the freshly copied rows as unchanged before the table is handed to the view.
        _SourceTable.AcceptChanges()
        ' Binds the DataView to the copy, so from here on the filter applies to these rows.
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' The member names match the view columns ClientID, ClientCode, CompanyName and Extension.
    ''' </summary>
    Public Enum ExtensionAreaRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
        Extension
    End Enum
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a tblExtensionAreaRateViewRow.
    ''' Otherwise it reads the seven key columns from that row and looks the record up in the shared
    ''' table, so the result reflects that table rather than the displayed copy.
    ''' </summary>
    Public Function GetExtensionAreaRate(ByVal DataBoundItem As Object) As ExtensionAreaRate
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim MyDataRowView As DataRowView = DirectCast(DataBoundItem, DataRowView)

            If TypeOf (MyDataRowView.Row) Is CBSDataSetView.tblExtensionAreaRateViewRow Then
                Dim LocationCode As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).LocationCode
                Dim SiteID As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).SiteID
                Dim ClientID As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).ClientID
                Dim Extension As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).Extension
                Dim TimebandTypeID As Integer = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).ObretroPrefix
                Dim AreaID As Integer = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionAreaRateViewRow).AreaID
                Return GetExtensionAreaRate(LocationCode, SiteID, ClientID, Extension, AreaID, TimebandTypeID, ObretroPrefix)
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' A linear scan of the shared table that returns an ExtensionAreaRate for the first row whose
    ''' seven key columns all equal the arguments, or Nothing when no row matches.
    ''' </summary>
    Private Function GetExtensionAreaRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal AreaID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionAreaRate

        For Each row As tblExtensionAreaRateRow In MyZALDEZOData.tblExtensionAreaRate.Select
            If row.LocationCode = LocationCode AndAlso row.SiteID = SiteID AndAlso row.ClientID = ClientID AndAlso row.Extension = Extension _
                AndAlso row.TimeBandTypeID = TimeBandTypeID AndAlso row.ObretroPrefix = ObretroPrefix AndAlso row.AreaID = AreaID Then
                Return New ExtensionAreaRate(row)
            End If
        Next

        Return Nothing


    End Function
    ''' <summary>
    ''' Rebuilds the filter from scratch: each criterion that is not Nothing adds an equality
    ''' condition, and non-empty search text adds a like condition on SearchCol. For example, with
    ''' only Client set, RowFilter "ab" and SearchCol "Extension", the query holds ClientID equal to
    ''' that client's ID plus Extension like "ab". With nothing set and empty text, no conditions
    ''' are added at all.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim aSearchQuery As New ObretroLib.SearchQuery
        If MELDATIXSite IsNot Nothing Then aSearchQuery.addEqual("SiteID", MELDATIXSite.SiteID)
        If Not Client Is Nothing Then aSearchQuery.addEqual("ClientID", Client.ClientID)
        If Not ExtensionAllocation Is Nothing Then aSearchQuery.addEqual("Extension", ExtensionAllocation.Extension)
        If Not ISOCountry Is Nothing Then aSearchQuery.addEqual("ISOCountryCode", ISOCountry.ISOCountryCode)
        If Not Area Is Nothing Then aSearchQuery.addEqual("AreaID", Area.AreaID)
        If Not TimeBandType Is Nothing Then aSearchQuery.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then aSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        If _RowFilter.Length > 0 Then
            aSearchQuery.addLike(_SearchCol, _RowFilter)
        End If
        ' Writes the built expression to the base DataView, bypassing this class's RowFilter
        ' override that only stores text.
        MyBase.RowFilter = aSearchQuery.GetString
    End Sub

End Class
