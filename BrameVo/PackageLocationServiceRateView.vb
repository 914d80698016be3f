' Keeps a filterable copy of the shared package location-service rate table. Each copied row
' carries the package, time band type, prefix and location-service names, plus the location's
' description, city code and country code, all taken from parent rows. The constructor hooks the
' shared table's row events, and LoadTable copies every row, leaving CapAmount unset where the
' source has none, then accepts the copy and binds it as this view's Table. Added shared rows are
' appended. Changed rows patch every copy where LocationCode, PackageID, DialNumber,
' TimeBandTypeID and ObretroPrefix all agree, the same five values used to find the shared row
' behind a bound item. Seven filter properties each store their value and rebuild the base
' RowFilter; there is no free-text search column here.
Imports LordaNor
Imports LordaNor.CBSDataSet
Public Class PackageLocationServiceRateView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageLocationServiceRateViewDataTable
    ''' <summary>
    ''' Declared WithEvents so the RowChanged handler follows this field; Dispose clears it, which
    ''' detaches the handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblPackageLocationServiceRateDataTable
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    ''' <summary>
    ''' Unlike the other filters, this one sets two conditions at once, LocationCode and DialNumber,
    ''' taken from the selected location service.
    ''' </summary>
    Private _LocationService As LocationService
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
#Region "Filters"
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

    Public Property LocationService() As LocationService
        Get
            Return _LocationService
        End Get
        Set(ByVal Value As LocationService)
            _LocationService = Value
            RefreshFilter()
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Matched with addLike against the ObretroPrefix column, using the selected object's Prefix
    ''' value.
    ''' </summary>
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
            RefreshFilter()
        End Set
    End Property


#End Region

    Public Sub New()
        ' Assigning the WithEvents field here attaches the RowChanged handler for as long as this
        ' view holds the table.
        _OriginalTable = Globals.MyZALDEZOData.tblPackageLocationServiceRate
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only the Add and Change actions reach the copy; any other row action leaves it untouched.
    ''' </summary>
    Private Sub _OriginalTable_tblPackageLocationServiceRateRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblPackageLocationServiceRateRowChangeEvent) Handles _OriginalTable.tblPackageLocationServiceRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
#Region "Modify Source and Original Table"
    ''' <summary>
    ''' The location description, city code and country code are read through the location-service
    ''' parent's location row, not through a direct location relation.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblPackageLocationServiceRateRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblPackageLocationServiceRateViewRow
            NewRow = _SourceTable.NewtblPackageLocationServiceRateViewRow
            NewRow.LocationDesc = .tblLocationServiceRowParent.view_CYRETRAStblLocationRow.Description
            NewRow.LocationCode = .LocationCode
            NewRow.PackageID = .PackageID
            NewRow.PackageName = .tblPackageRow.PackageName
            NewRow.TimeBandTypeID = .TimeBandTypeID
            NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            NewRow.DialNumber = .DialNumber
            NewRow.LocationServiceName = .tblLocationServiceRowParent.Name
            NewRow.Unit = .Unit
            NewRow.Rate = .Rate
            NewRow.ConnectionFee = .ConnectionFee
            ' CityCode and CountryCode are typed columns of this view table, so they are set
            ' through properties rather than by column name.
            NewRow.CityCode = .tblLocationServiceRowParent.view_CYRETRAStblLocationRow.CityCode
            NewRow.CountryCode = .tblLocationServiceRowParent.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' CapAmount is nullable and is assigned only when the shared row has a value;
            ' otherwise the new row keeps the column's default.
            If Not .IsCapAmountNull Then NewRow.CapAmount = .CapAmount
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' Scans all copied rows and updates each one matching all five key columns. Only CapAmount,
    ''' Unit, Rate and ConnectionFee are copied across. For example, if Rate changes from 0.5 to 0.4
    ''' on the shared row, every copy with the same five keys gets 0.4.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblPackageLocationServiceRateRow)
        Dim SourceRows As DataRow()
        SourceRows = _SourceTable.Select
        Dim i As Integer
        Dim k As CBSDataSetView.tblPackageLocationServiceRateViewRow
        For i = 0 To SourceRows.Length - 1
            k = SourceRows(i)
            If k.LocationCode = Row.LocationCode AndAlso k.PackageID = Row.PackageID AndAlso _
            k.DialNumber = Row.DialNumber AndAlso k.TimeBandTypeID = Row.TimeBandTypeID AndAlso k.ObretroPrefix = Row.ObretroPrefix Then
                With k
                    ' A null CapAmount is carried over with SetCapAmountNull, because reading the
                    ' typed CapAmount property of a null field throws.
                    If Row.IsCapAmountNull Then .SetCapAmountNull() Else .CapAmount = Row.CapAmount
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee

                End With
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads every row of the shared table through Select and accepts the result once at the end,
    ''' unlike AddNewRow, which leaves its row pending.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblPackageLocationServiceRateViewDataTable
        For Each aOriginalRow As CBSDataSet.tblPackageLocationServiceRateRow In Globals.MyZALDEZOData.tblPackageLocationServiceRate.Select
            Dim NewRow As CBSDataSetView.tblPackageLocationServiceRateViewRow
            NewRow = _SourceTable.NewtblPackageLocationServiceRateViewRow
            NewRow.LocationDesc = aOriginalRow.tblLocationServiceRowParent.view_CYRETRAStblLocationRow.Description
            NewRow.LocationCode = aOriginalRow.LocationCode
            NewRow.PackageID = aOriginalRow.PackageID
            NewRow.PackageName = aOriginalRow.tblPackageRow.PackageName
            NewRow.TimeBandTypeID = aOriginalRow.TimeBandTypeID
            NewRow.TimeBandTypeName = aOriginalRow.tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = aOriginalRow.ObretroPrefix
            NewRow.ObretroPrefixName = aOriginalRow.tblObretroPrefixRow.Name
            NewRow.DialNumber = aOriginalRow.DialNumber
            NewRow.LocationServiceName = aOriginalRow.tblLocationServiceRowParent.Name
            NewRow.Unit = aOriginalRow.Unit
            NewRow.Rate = aOriginalRow.Rate
            NewRow.ConnectionFee = aOriginalRow.ConnectionFee
            NewRow.CityCode = aOriginalRow.tblLocationServiceRowParent.view_CYRETRAStblLocationRow.CityCode
            NewRow.CountryCode = aOriginalRow.tblLocationServiceRowParent.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' Same null rule as AddNewRow: a missing CapAmount is never read from the source row.
            If Not aOriginalRow.IsCapAmountNull Then NewRow.CapAmount = aOriginalRow.CapAmount
            _SourceTable.Rows.Add(NewRow)
        Next
        _SourceTable.AcceptChanges()
        ' Binding the copy as Table lets RefreshFilter test its CityCode, CountryCode and name
        ' columns, which the shared table does not hold.
        Me.Table = _SourceTable
    End Sub

#End Region

#Region "Getters"
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a rate view row and the shared table
    ''' holds a row with the same five key values.
    ''' </summary>
    Public Function GetPackageLocationServiceRate(ByVal DataBoundItem As Object) As PackageLocationServiceRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rowView As DataRowView
            rowView = CType(DataBoundItem, DataRowView)
            If TypeOf (rowView.Row) Is CBSDataSetView.tblPackageLocationServiceRateViewRow Then
                With CType(rowView.Row, CBSDataSetView.tblPackageLocationServiceRateViewRow)
                    Return GetPackageLocationServiceRate(.LocationCode, .PackageID, .TimeBandTypeID, .ObretroPrefix, .DialNumber)
                End With
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear scan that wraps the first shared row matching all five values in a new
    ''' PackageLocationServiceRate, or returns Nothing if none matches.
    ''' </summary>
    Private Function GetPackageLocationServiceRate(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal DialNumber As String) As PackageLocationServiceRate
        For Each aRow As CBSDataSet.tblPackageLocationServiceRateRow In Globals.MyZALDEZOData.tblPackageLocationServiceRate.Select
            If aRow.LocationCode = LocationCode AndAlso aRow.PackageID = PackageID AndAlso aRow.TimeBandTypeID = TimeBandTypeID AndAlso aRow.ObretroPrefix = ObretroPrefix AndAlso aRow.DialNumber = DialNumber Then
                Return New PackageLocationServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function


#End Region

#Region "RowFilter"

    ''' <summary>
    ''' Rebuilt from an empty query on every filter change. Since RowFilter is not overridden here,
    ''' any expression assigned to it directly lasts only until the next filter property is set.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim baseFilter As New ObretroLib.SearchQuery
        If Not _Country Is Nothing Then 'Country
            baseFilter.addEqual("CountryCode", Country.CountryCode)
        End If
        If Not _City Is Nothing Then
            baseFilter.addEqual("CityCode", City.CityCode)
        End If
        If Not _Location Is Nothing Then
            baseFilter.addLike("LocationCode", Location.LocationCode)
        End If
        If Not _Package Is Nothing Then
            baseFilter.addEqual("PackageID", Package.PackageID)
        End If
        If Not _TimebandType Is Nothing Then
            baseFilter.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        End If
        If Not _ObretroPrefix Is Nothing Then
            baseFilter.addLike("ObretroPrefix", ObretroPrefix.Prefix)
        End If
        ' When both Location and LocationService are set, two LocationCode conditions are passed
        ' to the query, one from each.
        If Not _LocationService Is Nothing Then
            baseFilter.addLike("LocationCode", LocationService.LocationCode)
            baseFilter.addEqual("DialNumber", LocationService.DialNumber)
        End If
        ' The string from GetString replaces the DataView's whole filter, so it always reflects
        ' only the filters currently set.
        MyBase.RowFilter = baseFilter.GetString
    End Sub

#End Region
End Class
