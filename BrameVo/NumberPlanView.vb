' Presents the region, area, national, national service and location service prefix tables of
' MyZALDEZOData as one flat, filterable number plan table behind a DataView. The constructor hooks
' the five source tables through WithEvents fields, and LoadTable copies every source row into one
' combined row tagged with a PrefixType name, a Destination text and a BillingTypeName. After
' that, Add and Change events on the source tables add or rewrite combined rows, so the view
' follows edits made elsewhere. Setting BillingType, PrefixType, SearchCol or RowFilter rebuilds
' the base filter through RefreshFilter, and the Get functions map a bound item back to a business
' object built from the matching source row.
Imports LordaNor
Imports ObretroLib
Public Class NumberPlanView
    Inherits DataView

    ''' <summary>
    ''' The combined table this view shows; LoadTable creates it and assigns it to Me.Table, and the
    ''' Add and Update methods below write into it directly.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNumberPlanViewDataTable
    ''' <summary>
    ''' Each source table is held in a WithEvents field so the Handles clauses below receive its row
    ''' change events; assigning a table attaches the handler and assigning Nothing detaches it.
    ''' </summary>
    Friend WithEvents _OriginalTableRegionPrefix As CBSDataSet.tblRegionPrefixDataTable
    Friend WithEvents _OriginalTableAreaPrefix As CBSDataSet.tblAreaPrefixDataTable
    Friend WithEvents _OriginalTableNationalPrefix As CBSDataSet.tblNationalPrefixDataTable
    Friend WithEvents _OriginalTableNationalServicePrefix As CBSDataSet.tblNationalServicePrefixDataTable
    Friend WithEvents _OriginalTableLocationService As CBSDataSet.tblLocationServiceDataTable


    ''' <summary>
    ''' Billing type to show; Nothing means no billing condition in the filter. Each setter in this
    ''' group calls RefreshFilter, so changing any one criterion re-filters at once.
    ''' </summary>
    Private _BillingType As BillingType
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Compared with zero in RefreshFilter and turned into its member name, which matches the
    ''' PrefixType text every combined row stores through enumPrefixType member ToString.
    ''' </summary>
    Private _PrefixType As enumPrefixType
    Public Property PrefixType() As enumPrefixType
        Get
            Return _PrefixType
        End Get
        Set(ByVal value As enumPrefixType)
            _PrefixType = value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Holds the search text, not the filter expression: the getter returns this text, while the
    ''' expression actually applied lives in MyBase.RowFilter and is written only by RefreshFilter.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(value, String.Empty)
            ' RefreshFilter reads _RowFilter.Length, so the coalescing just above keeps a Nothing
            ' from throwing there.
            RefreshFilter()
        End Set
    End Property


    ''' <summary>
    ''' Name of the column the search text is matched against with a LIKE condition; it only takes
    ''' effect while the search text is non-empty.
    ''' </summary>
    Private _SearchCol As String = String.Empty
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
            RefreshFilter()
        End Set
    End Property

    Public Enum NumberPlanSearchFiledEnum
        Destination = 0
        Prefix = 1
    End Enum

    ''' <summary>
    ''' The source fields are assigned before LoadTable, so their change handlers are already
    ''' hooked while the combined table is built from the same MyZALDEZOData tables.
    ''' </summary>
    Public Sub New()
        _OriginalTableRegionPrefix = MyZALDEZOData.tblRegionPrefix
        _OriginalTableAreaPrefix = MyZALDEZOData.tblAreaPrefix
        _OriginalTableNationalPrefix = MyZALDEZOData.tblNationalPrefix
        _OriginalTableNationalServicePrefix = MyZALDEZOData.tblNationalServicePrefix
        _OriginalTableLocationService = MyZALDEZOData.tblLocationService
        ' LoadTable reads straight from MyZALDEZOData rather than these fields; source rows
        ' present now are copied by its loops, rows added later arrive through the handlers.
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Setting the WithEvents fields to Nothing removes this view's handlers from the shared
        ' MyZALDEZOData tables, which would otherwise keep referencing the view and keep feeding
        ' it row events.
        If disposing Then
            _OriginalTableRegionPrefix = Nothing
            _OriginalTableAreaPrefix = Nothing
            _OriginalTableNationalPrefix = Nothing
            _OriginalTableNationalServicePrefix = Nothing
            _OriginalTableLocationService = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored into the combined table; any other DataRowAction,
    ''' such as Delete or Commit, leaves it as it is. The four handlers below follow the same
    ''' pattern for their own tables.
    ''' </summary>
    Private Sub _OriginalTable_tblRegionPrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblRegionPrefixRowChangeEvent) Handles _OriginalTableRegionPrefix.tblRegionPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRegionPrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRegionPrefixRow(e.Row)
        End If
    End Sub

    Private Sub _OriginalTable_tblAreaPrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblAreaPrefixRowChangeEvent) Handles _OriginalTableAreaPrefix.tblAreaPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewAreaPrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateAreaPrefixRow(e.Row)
        End If
    End Sub

    Private Sub _OriginalTable_tblNationalPrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblNationalPrefixRowChangeEvent) Handles _OriginalTableNationalPrefix.tblNationalPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewNationalPrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateNationalPrefixRow(e.Row)
        End If
    End Sub

    Private Sub _OriginalTable_tblNationalServicePrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblNationalServicePrefixRowChangeEvent) Handles _OriginalTableNationalServicePrefix.tblNationalServicePrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewNationalServicePrefixRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateNationalServicePrefixRow(e.Row)
        End If
    End Sub

    Private Sub _OriginalTable_tblLocationServicePrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblLocationServiceRowChangeEvent) Handles _OriginalTableLocationService.tblLocationServiceRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewLocationServiceRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateLocationServiceRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Appends one combined row for a region prefix added after loading; RegionAreaPrefix holds the
    ''' region prefix alone, and the country name from GetISOCountryName also serves as Destination.
    ''' </summary>
    Public Sub AddNewRegionPrefixRow(ByVal aRow As CBSDataSet.tblRegionPrefixRow)
        With aRow
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.RegionPrefix = .RegionPrefix
            tRow.RegionAreaPrefix = .RegionPrefix
            tRow.ISOCountryName = GetISOCountryName(.ISOCountryCode)
            tRow.BillingTypeName = .tblBillingTypeRow.Name
            tRow.Destination = GetISOCountryName(.ISOCountryCode)
            tRow.PrefixType = enumPrefixType.InternationalCountryPrefix.ToString
            ' Adding the row leaves it in the Added state, whereas the rows built by LoadTable are
            ' marked Unchanged by AcceptChanges.
            _SourceTable.Rows.Add(tRow)
        End With
    End Sub

    ''' <summary>
    ''' Appends one combined row for an area prefix; RegionAreaPrefix joins the two prefixes, so
    ''' region "44" and area "20" give "4420", and the row is tagged InternationalCountryPrefix just
    ''' like the region rows.
    ''' </summary>
    Public Sub AddNewAreaPrefixRow(ByVal aRow As CBSDataSet.tblAreaPrefixRow)
        With aRow
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.RegionPrefix = .RegionPrefix
            tRow.RegionAreaPrefix = .RegionPrefix & .AreaPrefix
            tRow.AreaPrefix = .AreaPrefix
            tRow.AreaName = .tblAreaRow.Name
            tRow.Destination = .tblAreaRow.Name
            ' The country name comes from the parent region prefix row; when that row has no ISO
            ' code the name is set to an empty string.
            If Not .tblRegionPrefixRow.ISOCountryCode Is Nothing Then
                tRow.ISOCountryName = GetISOCountryName(.tblRegionPrefixRow.ISOCountryCode)
            Else
                tRow.ISOCountryName = ""
            End If
            tRow.BillingTypeName = .tblAreaRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.InternationalCountryPrefix.ToString
            _SourceTable.Rows.Add(tRow)
        End With
    End Sub

    ''' <summary>
    ''' National prefix rows are keyed by LocationCode and Prefix, the pair UpdateNationalPrefixRow
    ''' and GetNationalPrefix match on; the billing type is reached through the national call type
    ''' row.
    ''' </summary>
    Public Sub AddNewNationalPrefixRow(ByVal aRow As CBSDataSet.tblNationalPrefixRow)
        With aRow
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.LocationCode = .LocationCode
            tRow.NationalPrefix = .Prefix
            tRow.NationalPrefixName = .Name
            tRow.Destination = .Name
            tRow.BillingTypeName = .tblNationalCallTypeRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.NationalPrefix.ToString
            _SourceTable.Rows.Add(tRow)
        End With
    End Sub

    ''' <summary>
    ''' Keyed by CountryCode and Prefix, the pair UpdateNationalServicePrefixRow and
    ''' GetNationalServicePrefix match on; name, Destination and billing type come from the parent
    ''' national service row.
    ''' </summary>
    Public Sub AddNewNationalServicePrefixRow(ByVal aRow As CBSDataSet.tblNationalServicePrefixRow)
        With aRow
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.CountryCode = .CountryCode
            tRow.NationalServicePrefix = .Prefix
            tRow.NationalServiceName = .tblNationalServiceRow.Name
            tRow.Destination = .tblNationalServiceRow.Name
            tRow.BillingTypeName = .tblNationalServiceRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.NationalServicePrefix.ToString
            _SourceTable.Rows.Add(tRow)
        End With
    End Sub

    ''' <summary>
    ''' DialNumber is stored as LocationServicePrefix; together with LocationCode it forms the key
    ''' that UpdateLocationServiceRow and GetLocationService match on.
    ''' </summary>
    Public Sub AddNewLocationServiceRow(ByVal aRow As CBSDataSet.tblLocationServiceRow)
        With aRow
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.LocationCode = .LocationCode
            tRow.LocationServicePrefix = .DialNumber
            tRow.LocationServiceName = .Name
            tRow.Destination = .Name
            tRow.BillingTypeName = .tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.LocationServicePrefix.ToString
            _SourceTable.Rows.Add(tRow)
        End With
    End Sub

    Private Sub UpdateRegionPrefixRow(ByVal Row As LordaNor.CBSDataSet.tblRegionPrefixRow)
        ' Select with no arguments returns an array of every combined row at this moment; the loop
        ' scans them all, so each source edit costs one pass over the whole combined table. The
        ' other Update methods scan the same way.
        Dim arr As DataRow() = _SourceTable.Select
        For r As Integer = 0 To arr.Length - 1
            Dim NPRow As CBSDataSetView.tblNumberPlanViewRow = arr(r)
            ' Each combined row whose RegionPrefix equals the edited row's gets its country name,
            ' Destination and billing type rewritten; key columns are left untouched.
            If NPRow.RegionPrefix = Row.RegionPrefix Then
                With NPRow
                    .ISOCountryName = GetISOCountryName(Row.ISOCountryCode)
                    .Destination = GetISOCountryName(Row.ISOCountryCode)
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub UpdateAreaPrefixRow(ByVal Row As LordaNor.CBSDataSet.tblAreaPrefixRow)
        Dim arr As DataRow() = _SourceTable.Select
        For r As Integer = 0 To arr.Length - 1
            Dim NPRow As CBSDataSetView.tblNumberPlanViewRow = arr(r)
            ' Both RegionPrefix and AreaPrefix must match, the same pair that AddNewAreaPrefixRow
            ' and LoadTable copied into the row.
            If NPRow.RegionPrefix = Row.RegionPrefix AndAlso _
                NPRow.AreaPrefix = Row.AreaPrefix Then
                With NPRow
                    .AreaName = Row.tblAreaRow.Name
                    .Destination = Row.tblAreaRow.Name
                    .BillingTypeName = Row.tblAreaRow.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub UpdateNationalPrefixRow(ByVal Row As LordaNor.CBSDataSet.tblNationalPrefixRow)
        Dim arr As DataRow() = _SourceTable.Select

        For r As Integer = 0 To arr.Length - 1
            Dim NPRow As CBSDataSetView.tblNumberPlanViewRow = arr(r)
            ' Matches on LocationCode and Prefix, as copied into LocationCode and NationalPrefix
            ' when the row was built.
            If NPRow.LocationCode = Row.LocationCode AndAlso _
                NPRow.NationalPrefix = Row.Prefix Then
                With NPRow
                    .NationalPrefixName = Row.Name
                    .Destination = Row.Name
                    .BillingTypeName = Row.tblNationalCallTypeRow.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub UpdateNationalServicePrefixRow(ByVal Row As LordaNor.CBSDataSet.tblNationalServicePrefixRow)
        Dim arr As DataRow() = _SourceTable.Select

        For r As Integer = 0 To arr.Length - 1
            Dim NPRow As CBSDataSetView.tblNumberPlanViewRow = arr(r)
            ' Matches on Prefix and CountryCode, as copied into NationalServicePrefix and
            ' CountryCode when the row was built.
            If NPRow.NationalServicePrefix = Row.Prefix AndAlso _
                NPRow.CountryCode = Row.CountryCode Then
                With NPRow
                    .NationalServiceName = Row.tblNationalServiceRow.Name
                    .Destination = Row.tblNationalServiceRow.Name
                    .BillingTypeName = Row.tblNationalServiceRow.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub UpdateLocationServiceRow(ByVal Row As LordaNor.CBSDataSet.tblLocationServiceRow)
        Dim arr As DataRow() = _SourceTable.Select

        For r As Integer = 0 To arr.Length - 1
            Dim NPRow As CBSDataSetView.tblNumberPlanViewRow = arr(r)
            ' Matches on LocationCode and DialNumber, the latter stored as LocationServicePrefix
            ' when the row was built.
            If NPRow.LocationCode = Row.LocationCode AndAlso _
                NPRow.LocationServicePrefix = Row.DialNumber Then
                With NPRow
                    .LocationServiceName = Row.Name
                    .Destination = Row.Name
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub LoadTable()
        ' A new empty table is created here; the rows are filled in from the five source tables in
        ' order, and the result replaces Me.Table at the end.
        _SourceTable = New CBSDataSetView.tblNumberPlanViewDataTable

        ' Region prefix rows come first; this loop also copies ISOCountryCode into the combined
        ' row alongside the looked-up country name.
        For Each Row As CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.RegionPrefix = Row.RegionPrefix
            tRow.RegionAreaPrefix = Row.RegionPrefix
            tRow.ISOCountryCode = Row.ISOCountryCode
            tRow.ISOCountryName = GetISOCountryName(Row.ISOCountryCode)
            tRow.Destination = GetISOCountryName(Row.ISOCountryCode)
            tRow.BillingTypeName = Row.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.InternationalCountryPrefix.ToString
            _SourceTable.Rows.Add(tRow)
        Next

        For Each Row As CBSDataSet.tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.RegionPrefix = Row.RegionPrefix
            tRow.AreaPrefix = Row.AreaPrefix
            tRow.RegionAreaPrefix = Row.RegionPrefix & Row.AreaPrefix
            tRow.AreaName = Row.tblAreaRow.Name
            tRow.Destination = Row.tblAreaRow.Name
            ' Area rows take their ISO code and country name from the parent region prefix row;
            ' with no code both columns become empty strings rather than being left unset.
            If Not Row.tblRegionPrefixRow.ISOCountryCode Is Nothing Then
                tRow.ISOCountryCode = Row.tblRegionPrefixRow.ISOCountryCode
                tRow.ISOCountryName = GetISOCountryName(Row.tblRegionPrefixRow.ISOCountryCode)
            Else
                tRow.ISOCountryCode = ""
                tRow.ISOCountryName = ""
            End If
            tRow.BillingTypeName = Row.tblAreaRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.InternationalCountryPrefix.ToString
            _SourceTable.Rows.Add(tRow)
        Next

        For Each Row As CBSDataSet.tblNationalPrefixRow In MyZALDEZOData.tblNationalPrefix.Select
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.LocationCode = Row.LocationCode
            tRow.NationalPrefix = Row.Prefix
            tRow.NationalPrefixName = Row.Name
            tRow.Destination = Row.Name
            tRow.BillingTypeName = Row.tblNationalCallTypeRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.NationalPrefix.ToString
            _SourceTable.Rows.Add(tRow)
        Next

        For Each Row As CBSDataSet.tblNationalServicePrefixRow In MyZALDEZOData.tblNationalServicePrefix.Select
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.CountryCode = Row.CountryCode
            tRow.NationalServicePrefix = Row.Prefix
            tRow.NationalServiceName = Row.Name
            tRow.Destination = Row.Name
            tRow.BillingTypeName = Row.tblNationalServiceRow.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.NationalServicePrefix.ToString
            _SourceTable.Rows.Add(tRow)
        Next

        For Each Row As CBSDataSet.tblLocationServiceRow In MyZALDEZOData.tblLocationService.Select
            Dim tRow As CBSDataSetView.tblNumberPlanViewRow = _SourceTable.NewtblNumberPlanViewRow
            tRow.LocationCode = Row.LocationCode
            tRow.LocationServicePrefix = Row.DialNumber
            tRow.LocationServiceName = Row.Name
            tRow.Destination = Row.Name
            tRow.BillingTypeName = Row.tblBillingTypeRow.Name
            tRow.PrefixType = enumPrefixType.LocationServicePrefix.ToString
            _SourceTable.Rows.Add(tRow)
        Next
        ' AcceptChanges marks every loaded row Unchanged so the freshly built table starts with no
        ' pending additions before the view is pointed at it.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Linear search of tblISOCountry returning the first matching CountryName, or Nothing when no
    ''' row has that code. It runs once or twice per region and area row during loading, so loading
    ''' cost grows with both table sizes.
    ''' </summary>
    Private Function GetISOCountryName(ByVal ISOCountryCode As String) As String
        For Each isoRow As CBSDataSet.tblISOCountryRow In MyZALDEZOData.tblISOCountry.Select
            If isoRow.ISOCountryCode = ISOCountryCode Then
                Return isoRow.CountryName
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes a bound item such as a grid row's DataBoundItem; only a DataRowView over a combined
    ''' row yields a value, anything else, including Nothing, gives Nothing. IsAreaPrefix and the
    ''' other public Get functions check the item the same way.
    ''' </summary>
    Public Function GetPrefixType(ByVal DataBoundItem As Object) As String
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                Return nRow.PrefixType
            End If
        End If
        Return Nothing
    End Function

    Public Function IsAreaPrefix(ByVal DataBoundItem As Object) As Boolean
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                ' In the rows built here only area prefix rows ever get AreaPrefix set, so this
                ' tells them apart from region rows that share the InternationalCountryPrefix
                ' type.
                Return Not nRow.AreaPrefix Is Nothing
            End If
        End If
        Return False
    End Function

    Public Function GetRegionPrefix(ByVal DataBoundItem As Object) As RegionPrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                ' nRow.RegionPrefix is a String, so overload resolution picks the private String
                ' overload below rather than calling this Object overload again.
                Return GetRegionPrefix(nRow.RegionPrefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetRegionPrefix(ByVal RegionPrefix As String) As RegionPrefix
        ' Scans the whole source table and wraps the first match in a new business object each
        ' call; no match gives Nothing. The private GetAreaPrefix, GetNationalPrefix,
        ' GetNationalServicePrefix and GetLocationService work the same way on their own key
        ' pairs.
        For Each cRow As CBSDataSet.tblRegionPrefixRow In MyZALDEZOData.tblRegionPrefix.Select
            If cRow.RegionPrefix = RegionPrefix Then
                Return New RegionPrefix(cRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetAreaPrefix(ByVal DataBoundItem As Object) As AreaPrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                Dim RegionPrefix As String = nRow.RegionPrefix
                Dim AreaPrefix As String = nRow.AreaPrefix
                Return GetAreaPrefix(RegionPrefix, AreaPrefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetAreaPrefix(ByVal RegionPrefix As String, ByVal AreaPrefix As String) As AreaPrefix
        For Each cRow As CBSDataSet.tblAreaPrefixRow In MyZALDEZOData.tblAreaPrefix.Select
            If cRow.RegionPrefix = RegionPrefix AndAlso cRow.AreaPrefix = AreaPrefix Then
                Return New AreaPrefix(cRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetNationalPrefix(ByVal DataBoundItem As Object) As NationalPrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                Dim LocationCode As String = nRow.LocationCode
                Dim Prefix As String = nRow.NationalPrefix
                Return GetNationalPrefix(LocationCode, Prefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetNationalPrefix(ByVal LocationCode As String, ByVal Prefix As String) As NationalPrefix
        For Each cRow As CBSDataSet.tblNationalPrefixRow In MyZALDEZOData.tblNationalPrefix.Select
            ' And evaluates both comparisons every time; for these two plain string tests the
            ' result is the same as with AndAlso.
            If cRow.LocationCode = LocationCode And cRow.Prefix = Prefix Then
                Return New NationalPrefix(cRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetNationalServicePrefix(ByVal DataBoundItem As Object) As NationalServicePrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                Dim CountryCode As String = nRow.CountryCode
                Dim Prefix As String = nRow.NationalServicePrefix
                Return GetNationalServicePrefix(CountryCode, Prefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetNationalServicePrefix(ByVal CountryCode As String, ByVal Prefix As String) As NationalServicePrefix
        For Each cRow As CBSDataSet.tblNationalServicePrefixRow In MyZALDEZOData.tblNationalServicePrefix.Select
            If cRow.CountryCode = CountryCode AndAlso cRow.Prefix = Prefix Then
                Return New NationalServicePrefix(cRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetLocationService(ByVal DataBoundItem As Object) As LocationService
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rv As DataRowView = DataBoundItem
            If TypeOf rv.Row Is CBSDataSetView.tblNumberPlanViewRow Then
                Dim nRow As CBSDataSetView.tblNumberPlanViewRow = rv.Row
                Dim LocationCode As String = nRow.LocationCode
                Dim DialNumber As String = nRow.LocationServicePrefix
                Return GetLocationService(LocationCode, DialNumber)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetLocationService(ByVal LocationCode As String, ByVal DialNumber As String) As LocationService
        For Each cRow As CBSDataSet.tblLocationServiceRow In MyZALDEZOData.tblLocationService.Select
            If cRow.LocationCode = LocationCode And cRow.DialNumber = DialNumber Then
                Return New LocationService(cRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Rebuilds the whole filter from all four criteria at once, so each setter can call it after
    ''' changing just one; criteria left at their empty value add no condition.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim sq As New SearchQuery()
        If Not Me.BillingType Is Nothing Then
            ' The rows carry the billing type by name only.
            sq.addEqual("BillingTypeName", Me.BillingType.Name)
        End If
        ' A PrefixType of zero or below adds no condition; otherwise its member name is compared
        ' with the stored PrefixType text, so InternationalCountryPrefix selects both region and
        ' area rows.
        If PrefixType > 0 Then
            sq.addEqual("PrefixType", PrefixType.ToString)
        End If
        If _RowFilter.Length > 0 Then
            ' The search text is matched against the column named by SearchCol, e.g. SearchCol
            ' "Destination" with text "Lon" adds a LIKE condition on Destination.
            sq.addLike(_SearchCol, _RowFilter)
        End If
        ' The composed expression goes to the base DataView, bypassing this class's RowFilter
        ' override, so _RowFilter keeps holding only the search text.
        MyBase.RowFilter = sq.GetString
    End Sub


End Class
