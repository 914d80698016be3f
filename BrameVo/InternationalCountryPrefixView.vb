' Merges region prefixes and area prefixes into one flat table and shows it as a DataView filtered
' by billing type and search text. Region prefix rows carry their country as the destination and
' an empty area prefix, while area prefix rows carry the joined prefix and the area name. Handlers
' on both source tables mirror added and changed rows into the copy, matching them by prefix.
' Unlike ExtensionNationalServiceRateView, every filter setter here calls RefreshFilter at once.
' The Get and IsAreaPrefix functions turn a bound grid item back into a region or area prefix
' built from the source tables.
Imports ObretroLib

Public Class InternationalCountryPrefixView
    Inherits DataView

    ''' <summary>
    ''' Region and area rows share this table's columns; region rows are the ones with an empty
    ''' AreaPrefix.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblInternationalCountryPrefixViewDataTable
    ''' <summary>
    ''' Both source tables are held WithEvents so their RowChanged handlers fire. Dispose clears
    ''' them, which unhooks those handlers.
    ''' </summary>
    Friend WithEvents _OriginalTableRegionPrefix As LordaNor.CBSDataSet.tblRegionPrefixDataTable
    Friend WithEvents _OriginalTableAreaPrefix As LordaNor.CBSDataSet.tblAreaPrefixDataTable

    ''' <summary>
    ''' When this is Nothing, the filter has no billing type test.
    ''' </summary>
    Private _BillingType As BillingType

    Public Enum InternationalCountryPrefixSearchFiledEnum
        RegionAreaPrefix
        Destination
    End Enum

    Private _InternationalCountryPrefixSearchType As InternationalCountryPrefixSearchFiledEnum

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
            RefreshFilter()
        End Set
    End Property


    Public WriteOnly Property InternationalCountryPrefixSearchType() As InternationalCountryPrefixSearchFiledEnum
        Set(ByVal value As InternationalCountryPrefixSearchFiledEnum)
            _InternationalCountryPrefixSearchType = value
            RefreshFilter()
        End Set
    End Property

    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    ''' <summary>
    ''' Stores the search text only. RefreshFilter combines it with the billing type and writes the
    ''' result to MyBase.RowFilter, so this getter returns the text, not the filter in effect.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(value, String.Empty)
            RefreshFilter()
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
            RefreshFilter()
        End Set
    End Property

    Public Sub New()
        _OriginalTableRegionPrefix = MyZALDEZOData.tblRegionPrefix
        _OriginalTableAreaPrefix = MyZALDEZOData.tblAreaPrefix
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTableRegionPrefix = Nothing
            _OriginalTableAreaPrefix = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are copied into the view table.
    ''' </summary>
    Private Sub _OriginalTable_tblRegionPrefixRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblRegionPrefixRowChangeEvent) Handles _OriginalTableRegionPrefix.tblRegionPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRegionPrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRegionPrefixRow(e.Row)
        End If
    End Sub

    Private Sub _OriginalTable_tblAreaPrefixRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblAreaPrefixRowChangeEvent) Handles _OriginalTableAreaPrefix.tblAreaPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewAreaPrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateAreaPrefixRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' The new view row's RegionAreaPrefix is the region prefix alone, and its Destination is the
    ''' country name looked up from the ISO code.
    ''' </summary>
    Public Sub AddNewRegionPrefixRow(ByVal aRow As LordaNor.CBSDataSet.tblRegionPrefixRow)
        With aRow
            Dim newRow As CBSDataSetView.tblInternationalCountryPrefixViewRow
            newRow = _SourceTable.NewtblInternationalCountryPrefixViewRow()

            newRow.RegionPrefix = .RegionPrefix
            newRow.RegionAreaPrefix = .RegionPrefix
            newRow.ISOCountryCode = .ISOCountryCode
            newRow.ISOCountryName = GetISOCountryName(.ISOCountryCode)
            newRow.Destination = newRow.ISOCountryName
            newRow.BillingTypeID = .tblBillingTypeRow.BillingTypeID
            newRow.BillingTypeName = .tblBillingTypeRow.Name
            ' AreaPrefix is set to empty rather than left null, so that IsAreaPrefix can trim it
            ' and classify the row as a region row.
            newRow.AreaPrefix = String.Empty

            _SourceTable.Rows.Add(newRow)
        End With
    End Sub

    ''' <summary>
    ''' An area prefix row joins its region and area prefixes: region 12 with area 34 gives
    ''' RegionAreaPrefix 1234. Its Destination and billing type come from its area, not from the
    ''' prefix row.
    ''' </summary>
    Public Sub AddNewAreaPrefixRow(ByVal aRow As LordaNor.CBSDataSet.tblAreaPrefixRow)
        With aRow
            Dim newRow As CBSDataSetView.tblInternationalCountryPrefixViewRow
            newRow = _SourceTable.NewtblInternationalCountryPrefixViewRow()
            newRow.RegionPrefix = .RegionPrefix
            newRow.AreaPrefix = .AreaPrefix
            newRow.RegionAreaPrefix = .RegionPrefix & .AreaPrefix
            newRow.AreaID = .AreaID
            newRow.AreaName = .tblAreaRow.Name
            newRow.Destination = newRow.AreaName
            newRow.BillingTypeID = .tblAreaRow.tblBillingTypeRow.BillingTypeID
            newRow.BillingTypeName = .tblAreaRow.tblBillingTypeRow.Name
            _SourceTable.Rows.Add(newRow)
        End With
    End Sub

    ''' <summary>
    ''' Every view row whose RegionPrefix equals the changed row's is rewritten with the current
    ''' country and billing type. The prefix itself is the match key and is not reassigned.
    ''' </summary>
    Private Sub UpdateRegionPrefixRow(ByVal Row As LordaNor.CBSDataSet.tblRegionPrefixRow)
        Dim aRow As CBSDataSetView.tblInternationalCountryPrefixViewRow

        For Each aRow In _SourceTable.Select
            If aRow.RegionPrefix = Row.RegionPrefix Then
                With aRow
                    .ISOCountryCode = Row.ISOCountryCode
                    .ISOCountryName = GetISOCountryName(Row.ISOCountryCode)
                    .Destination = .ISOCountryName
                    .BillingTypeID = Row.BillingTypeID
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies are matched on the changed row's current region and area prefixes, so reassigning
    ''' those two columns keeps the values they already hold. The joined prefix, the area and the
    ''' billing type are refreshed from the area row.
    ''' </summary>
    Private Sub UpdateAreaPrefixRow(ByVal Row As LordaNor.CBSDataSet.tblAreaPrefixRow)
        Dim aRow As CBSDataSetView.tblInternationalCountryPrefixViewRow

        For Each aRow In _SourceTable.Select
            If aRow.RegionPrefix = Row.RegionPrefix AndAlso aRow.AreaPrefix = Row.AreaPrefix Then
                With aRow
                    .RegionPrefix = Row.RegionPrefix
                    .AreaPrefix = Row.AreaPrefix
                    .RegionAreaPrefix = Row.RegionPrefix & Row.AreaPrefix
                    .AreaID = Row.AreaID
                    .AreaName = Row.tblAreaRow.Name
                    .Destination = .AreaName
                    .BillingTypeID = Row.tblAreaRow.BillingTypeID
                    .BillingTypeName = Row.tblAreaRow.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the table in two passes, region prefixes and then area prefixes. AcceptChanges runs
    ''' after each pass, so all loaded rows are Unchanged when the table is bound to the view.
    ''' </summary>
    Private Sub LoadTable()
        Dim aRow As CBSDataSetView.tblInternationalCountryPrefixViewRow

        _SourceTable = New CBSDataSetView.tblInternationalCountryPrefixViewDataTable

        For Each aRegionPrefixRow As LordaNor.CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
            aRow = _SourceTable.NewtblInternationalCountryPrefixViewRow
            aRow.RegionPrefix = aRegionPrefixRow.RegionPrefix
            aRow.RegionAreaPrefix = aRegionPrefixRow.RegionPrefix
            aRow.ISOCountryCode = aRegionPrefixRow.ISOCountryCode
            aRow.ISOCountryName = GetISOCountryName(aRegionPrefixRow.ISOCountryCode)
            aRow.Destination = aRow.ISOCountryName
            aRow.BillingTypeID = aRegionPrefixRow.tblBillingTypeRow.BillingTypeID
            aRow.BillingTypeName = aRegionPrefixRow.tblBillingTypeRow.Name
            aRow.AreaPrefix = String.Empty
            ' Region rows have no area, so they get AreaID 0 here.
            aRow.AreaID = 0
            _SourceTable.Rows.Add(aRow)
        Next
        _SourceTable.AcceptChanges()

        For Each aAreaPrefixRow As LordaNor.CBSDataSet.tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            aRow = _SourceTable.NewtblInternationalCountryPrefixViewRow
            aRow.RegionPrefix = aAreaPrefixRow.RegionPrefix
            aRow.AreaPrefix = aAreaPrefixRow.AreaPrefix
            aRow.RegionAreaPrefix = aAreaPrefixRow.RegionPrefix & aAreaPrefixRow.AreaPrefix
            aRow.AreaID = aAreaPrefixRow.AreaID
            aRow.AreaName = aAreaPrefixRow.tblAreaRow.Name
            aRow.Destination = aRow.AreaName
            aRow.BillingTypeID = aAreaPrefixRow.tblAreaRow.BillingTypeID
            aRow.BillingTypeName = aAreaPrefixRow.tblAreaRow.tblBillingTypeRow.Name

            _SourceTable.Rows.Add(aRow)
        Next
        _SourceTable.AcceptChanges()
        MyBase.Table = _SourceTable
    End Sub


    ''' <summary>
    ''' Scans the ISO country table linearly. The first matching code gives the name, and an unknown
    ''' code gives Nothing.
    ''' </summary>
    Private Function GetISOCountryName(ByVal ISOCountryCode As String) As String

        For Each aISOCountryRow As LordaNor.CBSDataSet.tblISOCountryRow In MyZALDEZOData.tblISOCountry.Select
            If aISOCountryRow.ISOCountryCode = ISOCountryCode Then
                Return aISOCountryRow.CountryName
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Region rows hold an empty AreaPrefix, so a prefix that is blank after trimming marks a
    ''' region row. Anything that isn't a DataRowView over a view row gives False.
    ''' </summary>
    Public Function IsAreaPrefix(ByVal DataBoundItem As Object) As Boolean
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            Dim aRowView As DataRowView = DataBoundItem
            If TypeOf (aRowView.Row) Is CBSDataSetView.tblInternationalCountryPrefixViewRow Then
                Dim AreaPrefix As String = CType(aRowView.Row, CBSDataSetView.tblInternationalCountryPrefixViewRow).AreaPrefix
                Return AreaPrefix.Trim.Length > 0
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Works for region and area rows alike, because both carry RegionPrefix. The returned object
    ''' is built from the source table, not from the copy.
    ''' </summary>
    Public Function GetRegionPrefix(ByVal DataBoundItem As Object) As RegionPrefix
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            Dim aRowView As DataRowView = DataBoundItem
            If TypeOf (aRowView.Row) Is CBSDataSetView.tblInternationalCountryPrefixViewRow Then
                Dim RegionPrefix As String = CType(aRowView.Row, CBSDataSetView.tblInternationalCountryPrefixViewRow).RegionPrefix
                Return GetRegionPrefix(RegionPrefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetRegionPrefix(ByVal RegionPrefix As String) As RegionPrefix

        For Each aRow As LordaNor.CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
            If aRow.RegionPrefix = RegionPrefix Then
                Return New RegionPrefix(aRow)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Looks the row up by both prefixes in the area prefix table. A region row's AreaPrefix is
    ''' empty, so IsAreaPrefix tells whether this lookup fits the row.
    ''' </summary>
    Public Function GetAreaPrefix(ByVal DataBoundItem As Object) As AreaPrefix
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            Dim aRowView As DataRowView = DataBoundItem
            If TypeOf (aRowView.Row) Is CBSDataSetView.tblInternationalCountryPrefixViewRow Then
                Dim RegionPrefix As String = CType(aRowView.Row, CBSDataSetView.tblInternationalCountryPrefixViewRow).RegionPrefix
                Dim AreaPrefix As String = CType(aRowView.Row, CBSDataSetView.tblInternationalCountryPrefixViewRow).AreaPrefix
                Return GetAreaPrefix(RegionPrefix, AreaPrefix)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The first area prefix row matching both keys wins, and no match gives Nothing.
    ''' </summary>
    Private Function GetAreaPrefix(ByVal RegionPrefix As String, ByVal AreaPrefix As String) As AreaPrefix

        For Each aRow As LordaNor.CBSDataSet.tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            If aRow.RegionPrefix = RegionPrefix AndAlso aRow.AreaPrefix = AreaPrefix Then
                Return New AreaPrefix(aRow)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Rebuilds the filter from scratch each time a setter runs. It adds a BillingTypeID equality
    ''' when a billing type is set and a like test on SearchCol when the search text is non-empty;
    ''' with neither, no test is added.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim Search As New SearchQuery
        If Me.BillingType IsNot Nothing Then
            Search.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        End If

        If _RowFilter.Length > 0 Then
            Search.addLike(_SearchCol, _RowFilter)
        End If

        MyBase.RowFilter = Search.GetString
    End Sub

End Class
