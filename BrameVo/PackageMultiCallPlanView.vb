' Builds a filterable DataView over a copy of the multi-call plan table and updates it from the
' shared live table. LoadTable fills the copy once in the constructor; after that, the RowChanged
' handler appends added rows and copies Duration and ChargeAmount onto changed ones. The filter
' setters and the overridden RowFilter each store a value and call RefreshFilter, which rebuilds
' the base row filter from all of them. GetPackageMultiCallPlan turns a bound row back into a
' domain object by its location and package key.
Imports LordaNor
Imports ObretroLib.clsCommon
Imports ObretroLib.DateFunctions
''' <summary>
''' DataView over a private copy of the multi-call plan table. Each row adds location description,
''' package name and the location's city and country codes to the key, Duration and ChargeAmount,
''' and is kept in step with the live table.
''' </summary>
Public Class PackageMultiCallPlanView
    Inherits DataView

#Region " Fields "

    '--Table
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageMultiCallPlanViewDataTable
    ''' <summary>
    ''' WithEvents field: the handler below follows whatever table is assigned here, and Dispose
    ''' assigns Nothing to detach it.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblPackageMultiCallPlanDataTable

    '--Search
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package

    ''' <summary>
    ''' Free-text search value returned by the RowFilter getter; it is matched only when SearchCol
    ''' is also non-empty.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' Setting any filter property, including setting it to Nothing to drop that condition,
    ''' recomputes the whole filter at once.
    ''' </summary>
    Public Property Country() As Country
        Get
            Return _Country
        End Get
        Set(ByVal Value As Country)
            _Country = Value
            RefreshFilter()
        End Set
    End Property

    Public Property City() As City
        Get
            Return _City
        End Get
        Set(ByVal Value As City)
            _City = Value
            RefreshFilter()
        End Set
    End Property

    Public Property Location() As Location
        Get
            Return _Location
        End Get
        Set(ByVal Value As Location)
            _Location = Value
            RefreshFilter()
        End Set
    End Property

    Public Property Package() As Package
        Get
            Return _Package
        End Get
        Set(ByVal Value As Package)
            _Package = Value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the search text, not the applied expression, which RefreshFilter writes
    ''' to MyBase.RowFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            _RowFilter = Value
            RefreshFilter()
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            RefreshFilter()
        End Set
    End Property


#End Region

#Region " Public Sub "

    Public Sub New()

        ' Subscribing before LoadTable means rows added to the live table after the copy is taken
        ' still arrive through AddNewRow.
        _OriginalTable = MyZALDEZOData.tblPackageMultiCallPlan
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then _OriginalTable = Nothing
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Private Event "

    Private Sub _OriginalTable_tblPackageMultiCallPlanRowChanged( _
                        ByVal sender As Object, _
                        ByVal e As CBSDataSet.tblPackageMultiCallPlanRowChangeEvent _
                    ) Handles _OriginalTable.tblPackageMultiCallPlanRowChanged

        ' Only Add and Change are mirrored; other row actions leave the copy as it is.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)

        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)

        End If

    End Sub

#End Region

#Region " Public Function/Sub "

    ''' <summary>
    ''' Appends one view row built from a live row. The location, its city and the package must
    ''' exist as parent rows, because they are read without Nothing checks. The row is left in the
    ''' Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblPackageMultiCallPlanRow)

        With aRow
            Dim Row As CBSDataSetView.tblPackageMultiCallPlanViewRow

            Row = _SourceTable.NewtblPackageMultiCallPlanViewRow

            Row.LocationDesc = .view_CYRETRAStblLocationRow.Description
            ' The city and country code columns exist only because LoadTable adds them at run
            ' time, so they are set through the string indexer.
            Row("CityCode") = .view_CYRETRAStblLocationRow.CityCode
            Row("CountryCode") = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            Row.LocationCode = .LocationCode
            Row.PackageName = .tblPackageRow.PackageName
            Row.PackageID = .PackageID
            Row.Duration = .Duration
            Row.ChargeAmount = .ChargeAmount

            _SourceTable.Rows.Add(Row)
        End With

    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblPackageMultiCallPlanRow)

        ' Updates every copy row that shares the live row's location and package. If a live row
        ' with PackageID 5 gets a new ChargeAmount, each copy row with that location and PackageID
        ' 5 takes the new Duration and ChargeAmount. Description and name columns are not
        ' refreshed here.
        Dim Rows() As DataRow = _SourceTable.Select
        For Each dr As CBSDataSetView.tblPackageMultiCallPlanViewRow In Rows
            If dr.LocationCode = Row.LocationCode AndAlso dr.PackageID = Row.PackageID Then
                With dr
                    .Duration = Row.Duration
                    .ChargeAmount = Row.ChargeAmount
                End With
            End If
        Next

    End Sub

    Private Sub LoadTable()

        _SourceTable = New CBSDataSetView.tblPackageMultiCallPlanViewDataTable
        ' The Country and City filters match on these two columns, which the typed table lacks.
        _SourceTable.Columns.Add("CityCode", GetType(String))
        _SourceTable.Columns.Add("CountryCode", GetType(String))

        Dim CBSRows As DataRow()
        Dim Row As CBSDataSetView.tblPackageMultiCallPlanViewRow

        CBSRows = MyZALDEZOData.tblPackageMultiCallPlan.Select()

        For Each datarowCBSRow As CBSDataSet.tblPackageMultiCallPlanRow In CBSRows

            Row = _SourceTable.NewtblPackageMultiCallPlanViewRow
            Row.LocationCode = datarowCBSRow.LocationCode
            Row.LocationDesc = datarowCBSRow.view_CYRETRAStblLocationRow.Description
            Row("CityCode") = datarowCBSRow.view_CYRETRAStblLocationRow.CityCode
            Row("CountryCode") = datarowCBSRow.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            Row.PackageID = datarowCBSRow.PackageID
            Row.PackageName = datarowCBSRow.tblPackageRow.PackageName
            Row.Duration = datarowCBSRow.Duration
            Row.ChargeAmount = datarowCBSRow.ChargeAmount

            _SourceTable.Rows.Add(Row)

        Next

        ' Accepting the loaded rows leaves them Unchanged, so only rows added or updated later
        ' carry pending states.
        _SourceTable.AcceptChanges()
        ' From here the DataView exposes the copy rather than the live table.
        Table = _SourceTable

    End Sub

    ''' <summary>
    ''' Returns Nothing unless given a DataRowView over this view's row type; otherwise it looks up
    ''' the live row with the same location and package.
    ''' </summary>
    Public Function GetPackageMultiCallPlan(ByVal DataBoundItem As Object) As PackageMultiCallPlan

        If TypeOf DataBoundItem Is DataRowView Then

            Dim dr As DataRowView = CType(DataBoundItem, DataRowView)

            If TypeOf dr.Row Is CBSDataSetView.tblPackageMultiCallPlanViewRow Then

                Dim LocationCode As String = CType(dr.Row, CBSDataSetView.tblPackageMultiCallPlanViewRow).LocationCode
                Dim PackageID As Integer = CType(dr.Row, CBSDataSetView.tblPackageMultiCallPlanViewRow).PackageID
                Return GetPackageMultiCallPlan(LocationCode, PackageID)

            End If
        End If

        Return Nothing

    End Function

    Private Function GetPackageMultiCallPlan(ByVal LocationCode As String, ByVal PackageId As Integer) As PackageMultiCallPlan

        ' Linear scan of the live table in which the first matching row is wrapped; Nothing means
        ' no live row carries that key.
        Dim Rows() As DataRow = CType(MyZALDEZOData.tblPackageMultiCallPlan.Select(), DataRow())
        Dim row As CBSDataSet.tblPackageMultiCallPlanRow
        For Each row In Rows
            If row.LocationCode = LocationCode AndAlso row.PackageID = PackageId Then
                Return New PackageMultiCallPlan(row)
            End If
        Next
        Return Nothing

    End Function

    Private Sub RefreshFilter()

        Dim Query As New ObretroLib.SearchQuery
        If Not Country Is Nothing Then Query.addEqual("CountryCode", Country.CountryCode)
        If Not City Is Nothing Then Query.addEqual("CityCode", City.CityCode)
        If Not Location Is Nothing Then Query.addLike("LocationCode", Location.LocationCode)
        If Not Package Is Nothing Then Query.addEqual("PackageID", Package.PackageID)
        ' The free-text condition needs both a value and a column name; if either is empty or
        ' Nothing, it is skipped instead of producing a condition on a blank column.
        If Not String.IsNullOrEmpty(_RowFilter) AndAlso Not String.IsNullOrEmpty(_SearchCol) Then Query.addLike(_SearchCol, _RowFilter)
        ' Writing the base property avoids the override, whose setter would call this method
        ' again.
        MyBase.RowFilter = Query.GetString

    End Sub

#End Region

End Class
