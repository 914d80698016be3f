' Presents the rows of the shared MyZALDEZOData.tblPackageNationalServiceRate table as a flat,
' filterable DataView. Each row also carries the names of its location, package, time band type,
' ObretroPrefix and national service, plus the city and country codes reached through the location
' row. The constructor fills a private view table from the source table and makes it this view's
' Table. After that, the RowChanged handler keeps the copy in step by adding or patching rows.
' Setting any selector property rebuilds RowFilter from every selector that is not Nothing, and
' GetPackageNationalServiceRate turns a bound grid item back into a rate object read from the
' source table.
Imports System.Data
Public Class PackageNationalServiceRateView
    Inherits DataView

    ''' <summary>
    ''' This is the denormalised copy that the view actually shows. LoadTable builds it, and
    ''' AddNewRow and UpdateRow patch it afterwards.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageNationalServiceRateViewDataTable
    ''' <summary>
    ''' The field is declared WithEvents so the source table's RowChanged event reaches the handler
    ''' below.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblPackageNationalServiceRateDataTable

    ''' <summary>
    ''' These are the filter selectors, where Nothing means no condition on that column. Each setter
    ''' below calls RefreshFilter at once, so setting several selectors in a row rebuilds the filter
    ''' each time.
    ''' </summary>
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    Private _NationalService As NationalService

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
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
            RefreshFilter()
        End Set
    End Property
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
            RefreshFilter()
        End Set
    End Property
    Public Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
        Set(ByVal Value As NationalService)
            _NationalService = Value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Assigning the WithEvents field hooks the RowChanged handler. LoadTable then copies every row
    ''' present now, and later additions arrive through that handler instead.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblPackageNationalServiceRate
        LoadTable()
    End Sub

    ''' <summary>
    ''' Assigning Nothing to the WithEvents field detaches the RowChanged handler, so the source
    ''' table no longer calls into this view once it is disposed.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored. Other actions, such as Delete or Commit, leave the
    ''' view table as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblPackageNationalServiceRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblPackageNationalServiceRateRowChangeEvent) Handles _OriginalTable.tblPackageNationalServiceRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Builds one view row from a source row, reading the names through its parent-row relations.
    ''' Each of those parent rows must exist, otherwise reading a name from a missing parent fails.
    ''' The copy is added without AcceptChanges, so it stays in the Added state, unlike the rows
    ''' loaded by LoadTable.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblPackageNationalServiceRateRow)
        Dim mRow As CBSDataSetView.tblPackageNationalServiceRateViewRow
        With aRow
            mRow = _SourceTable.NewtblPackageNationalServiceRateViewRow
            mRow.LocationDesc = .view_CYRETRAStblLocationRow.Description
            mRow.LocationCode = .LocationCode
            mRow.PackageID = .PackageID
            mRow.PackageName = .tblPackageRow.PackageName
            mRow.TimeBandTypeID = .TimeBandTypeID
            mRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            mRow.ObretroPrefix = .ObretroPrefix
            mRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            mRow.NationalServiceID = .NationalServiceID
            mRow.NationalServiceName = .tblNationalServiceRow.Name
            mRow.Unit = .Unit
            mRow.Rate = .Rate
            mRow.ConnectionFee = .ConnectionFee
            mRow.CityCode = .view_CYRETRAStblLocationRow.CityCode
            mRow.CountryCode = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' A null CapAmount is not copied, so the view column is left unset.
            If Not .IsCapAmountNull Then
                mRow.CapAmount = .CapAmount
            End If
            _SourceTable.Rows.Add(mRow)
        End With
    End Sub

    ''' <summary>
    ''' Finds view rows by the five key columns by scanning the whole view table. It copies only
    ''' CapAmount, Unit, Rate and ConnectionFee; the names and codes taken from parent rows are not
    ''' refreshed. Every row that matches the key is patched.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblPackageNationalServiceRateRow)
        Dim aRow As CBSDataSetView.tblPackageNationalServiceRateViewRow
        For Each aRow In _SourceTable.Select
            If aRow.LocationCode = Row.LocationCode AndAlso aRow.PackageID = Row.PackageID AndAlso aRow.NationalServiceID = Row.NationalServiceID AndAlso aRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso aRow.ObretroPrefix = Row.ObretroPrefix Then
                With aRow
                    ' A CapAmount that has become null in the source is written as null here,
                    ' whereas AddNewRow simply skips a null value.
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
    ''' Uses the same column mapping as AddNewRow, applied to every current row of the source table.
    ''' A change to one mapping must be mirrored in the other.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblPackageNationalServiceRateViewDataTable()
        Dim mRow As CBSDataSetView.tblPackageNationalServiceRateViewRow
        Dim aRow As LordaNor.CBSDataSet.tblPackageNationalServiceRateRow
        For Each aRow In MyZALDEZOData.tblPackageNationalServiceRate.Select
            With aRow
                mRow = _SourceTable.NewtblPackageNationalServiceRateViewRow
                mRow.LocationDesc = .view_CYRETRAStblLocationRow.Description
                mRow.LocationCode = .LocationCode
                mRow.PackageID = .PackageID
                mRow.PackageName = .tblPackageRow.PackageName
                mRow.TimeBandTypeID = .TimeBandTypeID
                mRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
                mRow.ObretroPrefix = .ObretroPrefix
                mRow.ObretroPrefixName = .tblObretroPrefixRow.Name
                mRow.NationalServiceID = .NationalServiceID
                mRow.NationalServiceName = .tblNationalServiceRow.Name
                mRow.Unit = .Unit
                mRow.Rate = .Rate
                mRow.ConnectionFee = .ConnectionFee
                mRow.CityCode = .view_CYRETRAStblLocationRow.CityCode
                mRow.CountryCode = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
                If Not .IsCapAmountNull Then
                    mRow.CapAmount = .CapAmount
                End If
                _SourceTable.Rows.Add(mRow)
            End With
        Next
        ' AcceptChanges marks the loaded copies Unchanged, so only later additions and edits show
        ' as pending. Assigning Table afterwards binds the view to the filled table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Any item that is not a DataRowView over a row of this view's table gives Nothing. Otherwise
    ''' the five key values are read from the view row and looked up in the source table.
    ''' </summary>
    Public Function GetPackageNationalServiceRate(ByVal DataBoundItem As Object) As PackageNationalServiceRate
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim rowview As DataRowView = DataBoundItem
            If TypeOf (rowview.Row) Is CBSDataSetView.tblPackageNationalServiceRateViewRow Then
                Dim locationcode As String = CType(rowview.Row, CBSDataSetView.tblPackageNationalServiceRateViewRow).LocationCode
                Dim timebandtypeid As Integer = CType(rowview.Row, CBSDataSetView.tblPackageNationalServiceRateViewRow).TimeBandTypeID
                Dim obretroprefix As String = CType(rowview.Row, CBSDataSetView.tblPackageNationalServiceRateViewRow).ObretroPrefix
                Dim nationalserviceid As Integer = CType(rowview.Row, CBSDataSetView.tblPackageNationalServiceRateViewRow).NationalServiceID
                Dim packageid As Integer = CType(rowview.Row, CBSDataSetView.tblPackageNationalServiceRateViewRow).PackageID
                Return GetPackageNationalServiceRate(locationcode, packageid, timebandtypeid, obretroprefix, nationalserviceid)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' A linear scan of the source table that returns a wrapper for the first row whose five key
    ''' values all match. It returns Nothing when no row matches.
    ''' </summary>
    Private Function GetPackageNationalServiceRate(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal NationalServiceID As Integer) As PackageNationalServiceRate
        Dim aRow As LordaNor.CBSDataSet.tblPackageNationalServiceRateRow
        For Each aRow In MyZALDEZOData.tblPackageNationalServiceRate.Select
            If aRow.LocationCode = LocationCode AndAlso aRow.PackageID = PackageID AndAlso aRow.TimeBandTypeID = TimeBandTypeID AndAlso aRow.ObretroPrefix = ObretroPrefix AndAlso aRow.NationalServiceID = NationalServiceID Then
                Return New PackageNationalServiceRate(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Adds one equality condition for each selector that is not Nothing, then writes the query
    ''' string to the base RowFilter. For example, with only Package set to a package whose
    ''' PackageID is 5, the query holds a single PackageID condition for 5.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim mSearchQuery As New ObretroLib.SearchQuery
        With mSearchQuery
            If Not Me.Country Is Nothing Then
                ' The CountryCode and CityCode conditions act on columns copied from the
                ' location's city row, not on columns of the source table.
                .addEqual("CountryCode", Country.CountryCode)
            End If
            If Not Me.City Is Nothing Then
                .addEqual("CityCode", City.CityCode)
            End If
            If Not Me.Location Is Nothing Then
                .addEqual("LocationCode", Location.LocationCode)
            End If
            If Not Me.Package Is Nothing Then
                .addEqual("PackageID", Package.PackageID)
            End If
            If Not Me.TimeBandType Is Nothing Then
                .addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
            End If
            If Not Me.ObretroPrefix Is Nothing Then
                .addEqual("ObretroPrefix", ObretroPrefix.Prefix)
            End If
            If Not Me.NationalService Is Nothing Then
                .addEqual("NationalServiceID", NationalService.NationalServiceID)
            End If
        End With
        MyBase.RowFilter = mSearchQuery.GetString
    End Sub
End Class
