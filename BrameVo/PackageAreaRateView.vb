' Keeps a filterable, display-ready copy of the shared package area rate table. LoadTable copies
' every rate row into a view table and adds the location, package, area, time band and prefix
' names. It also adds the city and country codes, reached through the location and its city.
' Because _OriginalTable is declared WithEvents, its row-changed event keeps the copy in step:
' added rows are appended and changed rows have their figures rewritten. Each filter property
' stores a selection and calls RefreshFilter, which rebuilds the base row filter from all non-null
' selections. GetPackageAreaRate maps a bound row back to a rate object through its five key
' columns.
Imports LordaNor.CBSDataSet
Public Class PackageAreaRateView
    Inherits DataView
    ''' <summary>
    ''' The copy the view binds to. A row is identified by location code, package, area, time band
    ''' type and prefix, the same five values used to find it again.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageAreaRateViewDataTable
    ''' <summary>
    ''' Holding the shared table WithEvents is what attaches the row-changed handler below; setting
    ''' it to Nothing detaches that handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblPackageAreaRateDataTable
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    Private _Area As Area
    Public Property Country() As Country
        Get
            Return _Country
        End Get
        Set(ByVal value As Country)
            _Country = value
            RefreshFilter()
        End Set
    End Property
    Public Property City() As City
        Get
            Return _City
        End Get
        Set(ByVal value As City)
            _City = value
            RefreshFilter()
        End Set
    End Property
    Public Property Location() As Location
        Get
            Return _Location
        End Get
        Set(ByVal value As Location)
            _Location = value
            RefreshFilter()
        End Set
    End Property
    Public Property Package() As Package
        Get
            Return _Package
        End Get
        Set(ByVal value As Package)
            _Package = value
            RefreshFilter()
        End Set
    End Property
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal value As TimeBandType)
            _TimebandType = value
            RefreshFilter()
        End Set
    End Property
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal value As ObretroPrefix)
            _ObretroPrefix = value
            RefreshFilter()
        End Set
    End Property
    Public Property Area() As Area
        Get
            Return _Area
        End Get
        Set(ByVal value As Area)
            _Area = value
            RefreshFilter()
        End Set
    End Property
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblPackageAreaRate
        Me.LoadTable()
    End Sub
    ''' <summary>
    ''' Stops listening to the shared rate table, so a disposed view is no longer kept alive by it.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Only Add and Change actions are carried across to the copy; any other row action is ignored
    ''' here.
    ''' </summary>
    Private Sub _OriginalTable_tblPackageAreaRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblPackageAreaRateRowChangeEvent) Handles _OriginalTable.tblPackageAreaRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Builds the same columns as LoadTable for one row. Each name is read through a parent row of
    ''' the argument, so the location (and its city), package, area, time band type and prefix
    ''' parents must exist.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblPackageAreaRateRow)
        With aRow
            Dim newrow As CBSDataSetView.tblPackageAreaRateViewRow = _SourceTable.NewtblPackageAreaRateViewRow()
            newrow.LocationDesc = .view_CYRETRAStblLocationRow.Description
            newrow.LocationCode = .LocationCode
            newrow.PackageID = .PackageID
            newrow.PackageName = .tblPackageRow.PackageName
            newrow.AreaID = .AreaID
            newrow.AreaName = .tblAreaRow.Name
            newrow.TimeBandTypeID = .TimeBandTypeID
            newrow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            newrow.ObretroPrefix = .ObretroPrefix
            newrow.ObretroPrefixName = .tblObretroPrefixRow.Name
            newrow.Unit = .Unit
            newrow.Rate = .Rate
            newrow.ConnectionFee = .ConnectionFee
            newrow.CityCode = .view_CYRETRAStblLocationRow.CityCode
            newrow.CountryCode = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' The typed CapAmount property throws on a null value, so a null cap is checked first
            ' and leaves the new row's CapAmount unset.
            If Not .IsCapAmountNull Then newrow.CapAmount = .CapAmount()
            _SourceTable.Rows.Add(newrow)
        End With
    End Sub
    ''' <summary>
    ''' Updates every view row whose five key values equal those of the changed row. For example,
    ''' raising Rate on the shared row (LOC1, package 3, area 2, band 1, prefix P) rewrites Rate on
    ''' the copy holding those same five values. Only cap, area name, unit, rate and connection fee
    ''' are copied; the location, package, band and prefix names keep their loaded values.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblPackageAreaRateRow)
        For Each iRow As CBSDataSetView.tblPackageAreaRateViewRow In _SourceTable.Select
            If (iRow.LocationCode = Row.LocationCode AndAlso _
            iRow.PackageID = Row.PackageID AndAlso _
            iRow.AreaID = Row.AreaID AndAlso _
            iRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
            iRow.ObretroPrefix = Row.ObretroPrefix) Then
                With iRow
                    ' A cap cleared in the shared row is cleared in the copy too, instead of
                    ' keeping its earlier amount.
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
        _SourceTable = New CBSDataSetView.tblPackageAreaRateViewDataTable
        ' Select with no arguments returns the current rows of the shared table (deleted rows
        ' excluded), so the copy reflects its contents when the view is constructed.
        For Each row As tblPackageAreaRateRow In MyZALDEZOData.tblPackageAreaRate.Select
            Dim newrow As CBSDataSetView.tblPackageAreaRateViewRow = _SourceTable.NewtblPackageAreaRateViewRow()
            newrow.LocationDesc = row.view_CYRETRAStblLocationRow.Description
            newrow.LocationCode = row.LocationCode
            newrow.PackageID = row.PackageID
            newrow.PackageName = row.tblPackageRow.PackageName
            newrow.TimeBandTypeID = row.TimeBandTypeID
            newrow.TimeBandTypeName = row.tblTimeBandTypeRow.Name
            newrow.ObretroPrefix = row.ObretroPrefix
            newrow.ObretroPrefixName = row.tblObretroPrefixRow.Name
            newrow.AreaID = row.AreaID
            newrow.AreaName = row.tblAreaRow.Name
            newrow.Unit = row.Unit
            newrow.Rate = row.Rate
            newrow.ConnectionFee = row.ConnectionFee
            newrow.CityCode = row.view_CYRETRAStblLocationRow.CityCode
            ' Reached through two relations, location to city and city to country, so the Country
            ' filter can match a plain column of the copy.
            newrow.CountryCode = row.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            If Not row.IsCapAmountNull Then newrow.CapAmount = row.CapAmount
            _SourceTable.Rows.Add(newrow)
        Next
        ' Marks the loaded rows unchanged so the copy starts with no pending additions.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a row of this view's table type.
    ''' </summary>
    Public Function GetPackageAreaRate(ByVal DataBoundItem As Object) As PackageAreaRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DataView As DataRowView = DataBoundItem
            If TypeOf DataView.Row Is CBSDataSetView.tblPackageAreaRateViewRow Then
                Dim LocationCode As String = CType(DataView.Row, CBSDataSetView.tblPackageAreaRateViewRow).LocationCode
                Dim PackageID As Integer = CType(DataView.Row, CBSDataSetView.tblPackageAreaRateViewRow).PackageID
                Dim TimeBandTypeID As Integer = CType(DataView.Row, CBSDataSetView.tblPackageAreaRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(DataView.Row, CBSDataSetView.tblPackageAreaRateViewRow).ObretroPrefix
                Dim AreaID As Integer = CType(DataView.Row, CBSDataSetView.tblPackageAreaRateViewRow).AreaID
                Return GetPackageAreaRate(LocationCode, PackageID, TimeBandTypeID, ObretroPrefix, AreaID)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the shared table in order; the first row equal on all five key values is wrapped in a
    ''' new PackageAreaRate, and Nothing is returned otherwise.
    ''' </summary>
    Private Function GetPackageAreaRate(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal AreaID As Integer) As PackageAreaRate
        For Each itm As tblPackageAreaRateRow In MyZALDEZOData.tblPackageAreaRate.Select
            If itm.LocationCode = LocationCode AndAlso itm.PackageID = PackageID AndAlso itm.TimeBandTypeID = TimeBandTypeID AndAlso itm.ObretroPrefix = ObretroPrefix AndAlso itm.AreaID = AreaID Then Return New PackageAreaRate(itm)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Each non-null selection adds one condition. Country, package, city, time band and area use
    ''' equality, while location code and prefix use a like match. With every selection null, the
    ''' query holds no conditions.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim query As New ObretroLib.SearchQuery
        If Not Me.Country Is Nothing Then query.addEqual("CountryCode", Me.Country.CountryCode)
        If Not Me.Package Is Nothing Then query.addEqual("PackageID", Me.Package.PackageID)
        If Not Me.City Is Nothing Then query.addEqual("CityCode", Me.City.CityCode)
        If Not Me.Location Is Nothing Then query.addLike("LocationCode", Me.Location.LocationCode)
        If Not Me.TimeBandType Is Nothing Then query.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        If Not Me.ObretroPrefix Is Nothing Then query.addLike("ObretroPrefix", Me.ObretroPrefix.Prefix)
        If Not Me.Area Is Nothing Then query.addEqual("AreaID", Me.Area.AreaID)
        ' Assigns the base property, since this class does not override RowFilter.
        MyBase.RowFilter = query.GetString
    End Sub
End Class
