' Keeps a flattened, filterable copy of the master area-prefix table for binding. The constructor
' fills a private view table from MyZALDEZOData.tblAreaPrefix, adds the area name and the country
' code and name reached through the region prefix row, and sets that table as this view's Table.
' After that, the RowChanged handler mirrors master adds and edits into the copy. The search text
' and column are kept apart from the DataView filter, and RefreshFilter turns them into a real
' filter expression whenever either changes.
Imports LordaNor.CBSDataSet

Imports ObretroLib

Imports LordaNor

Imports BrameVo.CBSDataSetView

Public Class AreaPrefixView
    Inherits DataView

    ''' <summary>
    ''' Private table this DataView is bound to; LoadTable and AddNewRow fill it, and UpdateRow
    ''' changes it in place.
    ''' </summary>
    Private WithEvents _SourceTable As tblAreaPrefixViewDataTable

    ''' <summary>
    ''' Because this field is declared WithEvents, the handler below is attached when the
    ''' constructor assigns it and detached when Dispose sets it to Nothing.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblAreaPrefixDataTable

    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Holds the user's search text, not a filter expression: the getter returns that text, while
    ''' the base filter actually applied is built by RefreshFilter from it and SearchCol.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            RefreshFilter()
        End Set
    End Property

    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' Name of the view column the search text is matched against; changing it re-applies the
    ''' filter with the current text.
    ''' </summary>
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            RefreshFilter()
        End Set
    End Property

    Public Enum AreaPrefixSearchFiledEnum
        ISOCountryName
        AreaName
    End Enum

    Public Sub New()
        MyBase.New()
        ' The master table is assigned before LoadTable runs, so rows added later reach the copy
        ' through the change handler.
        _OriginalTable = MyZALDEZOData.tblAreaPrefix
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Add appends a view row and Change refreshes matching ones; other actions, such as Delete,
    ''' leave the copy as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblAreaPrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblAreaPrefixRowChangeEvent) Handles _OriginalTable.tblAreaPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same mapping as the loop in LoadTable, so a column changed in one must be changed
    ''' in the other. A region prefix row with no ISO country code gives an empty code and name.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblAreaPrefixRow)
        With aRow
            Dim NewRow As tblAreaPrefixViewRow
            NewRow = _SourceTable.NewtblAreaPrefixViewRow
            NewRow.RegionPrefix = .RegionPrefix
            NewRow.AreaPrefix = .AreaPrefix
            NewRow.AreaID = .AreaID
            NewRow.AreaName = .tblAreaRow.Name

            'Nullable
            If Not .tblRegionPrefixRow.IsISOCountryCodeNull Then
                NewRow.ISOCountryCode = .tblRegionPrefixRow.ISOCountryCode
                NewRow.ISOCountryName = GetISOCountryName(.tblRegionPrefixRow.ISOCountryCode)
            Else
                NewRow.ISOCountryCode = ""
                NewRow.ISOCountryName = ""
            End If


            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' View rows are matched on the master row's current RegionPrefix and AreaPrefix. Only AreaID
    ''' and AreaName are refreshed, and if nothing matches, nothing changes.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblAreaPrefixRow)
        'Find and Update the Row
        For Each cRow As tblAreaPrefixViewRow In _SourceTable.Select()
            If cRow.RegionPrefix = Row.RegionPrefix AndAlso cRow.AreaPrefix = Row.AreaPrefix Then
                With cRow
                    .AreaID = Row.AreaID
                    .AreaName = Row.tblAreaRow.Name
                End With
            End If
        Next

    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblAreaPrefixViewDataTable
        For Each aRow As tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            With aRow
                Dim NewRow As tblAreaPrefixViewRow
                NewRow = _SourceTable.NewtblAreaPrefixViewRow
                NewRow.RegionPrefix = .RegionPrefix
                NewRow.AreaPrefix = .AreaPrefix
                NewRow.AreaID = .AreaID
                NewRow.AreaName = .tblAreaRow.Name

                'Nullable
                If Not .tblRegionPrefixRow.IsISOCountryCodeNull Then
                    NewRow.ISOCountryCode = .tblRegionPrefixRow.ISOCountryCode
                    NewRow.ISOCountryName = GetISOCountryName(.tblRegionPrefixRow.ISOCountryCode)
                Else
                    NewRow.ISOCountryCode = ""
                    NewRow.ISOCountryName = ""
                End If


                _SourceTable.Rows.Add(NewRow)
            End With
        Next
        _SourceTable.AcceptChanges()

        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Scans tblISOCountry row by row and returns the CountryName of the first row with a matching
    ''' code, or Nothing if none matches; LoadTable calls it once per prefix row.
    ''' </summary>
    Private Function GetISOCountryName(ByVal ISOCountryCode As String) As String
        For Each aRow As tblISOCountryRow In MyZALDEZOData.tblISOCountry.Select
            If aRow.ISOCountryCode = ISOCountryCode Then
                Return aRow.CountryName
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a tblAreaPrefixViewRow; otherwise the
    ''' master row is looked up by its RegionPrefix and AreaPrefix.
    ''' </summary>
    Public Function GetAreaPrefix(ByVal DataBoundItem As Object) As AreaPrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf aRow.Row Is tblAreaPrefixViewRow Then
                Dim RegionPrefix As String = CType(aRow.Row, tblAreaPrefixViewRow).RegionPrefix
                Dim AreaPrefix As String = CType(aRow.Row, tblAreaPrefixViewRow).AreaPrefix

                Return GetAreaPrefix(RegionPrefix, AreaPrefix)
            End If
        End If

        Return Nothing
    End Function

    Private Function GetAreaPrefix(ByVal RegionPrefix As String, ByVal AreaPrefix As String) As AreaPrefix
        For Each Row As tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            If Row.RegionPrefix = RegionPrefix AndAlso Row.AreaPrefix = AreaPrefix Then
                ' Each call wraps the first matching master row in a new AreaPrefix object.
                Return New AreaPrefix(Row)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Example: SearchCol "AreaName" with search text "Ber" adds a like condition on AreaName with
    ''' "Ber"; with empty text no condition is added.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim oSearchQuery As New SearchQuery
        If _RowFilter.Length > 0 Then
            oSearchQuery.addLike(_SearchCol, _RowFilter)
        End If

        MyBase.RowFilter = oSearchQuery.GetString
    End Sub
End Class
