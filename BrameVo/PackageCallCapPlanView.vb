' Keeps a filterable copy of the shared call-cap plan table, with location description, city code,
' country code and package name pulled in from parent rows. The constructor hooks the shared
' table's row events, and LoadTable then copies every row into a view-typed table and binds that
' copy as this view's Table. Afterwards the RowChanged handler keeps the copy in step: it appends
' added rows and patches changed ones found by LocationCode and PackageID. Each filter property
' stores its value and calls RefreshFilter, which rebuilds the whole base RowFilter from every
' filter still set. GetPackageCallCapPlan maps a bound item back to a business object built from
' the matching shared-table row.
Imports LordaNor
Imports LordaNor.CBSDataSet
Public Class PackageCallCapPlanView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageCallCapPlanViewDataTable
    ''' <summary>
    ''' The shared table from the global dataset; because it is declared WithEvents, the RowChanged
    ''' handler below is attached when this field is assigned and detached when it is cleared.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblPackageCallCapPlanDataTable
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    ''' <summary>
    ''' Holds search text only, not a filter expression; RefreshFilter matches it against the column
    ''' named in _SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

#Region "Filters"
    ''' <summary>
    ''' Setting any filter back to Nothing drops its condition, because RefreshFilter starts from an
    ''' empty query on each call.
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
    ''' The getter returns the stored search text, not the expression composed into
    ''' MyBase.RowFilter.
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

    Public Sub New()
        _OriginalTable = Globals.MyZALDEZOData.tblPackageCallCapPlan
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Clearing the WithEvents field detaches the RowChanged handler, so the global table no
        ' longer calls into a disposed view.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only the Add and Change actions reach the copy; any other action leaves the copied rows as
    ''' they are.
    ''' </summary>
    Private Sub _OriginalTable_tblPackageCallCapPlanRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblPackageCallCapPlanRowChangeEvent) Handles _OriginalTable.tblPackageCallCapPlanRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
#Region "Modify Source and Original Table"
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblPackageCallCapPlanRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblPackageCallCapPlanViewRow
            NewRow = _SourceTable.NewtblPackageCallCapPlanViewRow
            NewRow.LocationDesc = .view_CYRETRAStblLocationRow.Description
            NewRow("CityCode") = .view_CYRETRAStblLocationRow.CityCode
            NewRow("CountryCode") = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            NewRow.LocationCode = .LocationCode
            NewRow.PackageName = .tblPackageRow.PackageName
            NewRow.PackageID = .PackageID
            NewRow.FreeAmount = .FreeAmount
            NewRow.ChargeAmount = .ChargeAmount
            ' AcceptChanges is not called after this, so unlike the rows from LoadTable, a row
            ' added here stays in the Added state.
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' Scans every copied row and updates each one whose LocationCode and PackageID both match;
    ''' only the two amounts are copied across. For example, if FreeAmount changes to 30 on a shared
    ''' row with PackageID 4, FreeAmount becomes 30 on the copy that has PackageID 4 and the same
    ''' location.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblPackageCallCapPlanRow)
        Dim SourceRows As DataRow()
        SourceRows = _SourceTable.Select
        Dim i As Integer
        Dim k As CBSDataSetView.tblPackageCallCapPlanViewRow
        For i = 0 To SourceRows.Length - 1
            k = SourceRows(i)
            If k.LocationCode = Row.LocationCode AndAlso k.PackageID = Row.PackageID Then
                With k
                    .FreeAmount = Row.FreeAmount
                    .ChargeAmount = Row.ChargeAmount
                End With
            End If
        Next

    End Sub

    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblPackageCallCapPlanViewDataTable
        ' The Country and City filters match on these two columns, which the typed table lacks.
        _SourceTable.Columns.Add("CityCode", GetType(String))
        _SourceTable.Columns.Add("CountryCode", GetType(String))
        For Each aOriginalRow As CBSDataSet.tblPackageCallCapPlanRow In Globals.MyZALDEZOData.tblPackageCallCapPlan.Select
            Dim NewRow As CBSDataSetView.tblPackageCallCapPlanViewRow
            NewRow = _SourceTable.NewtblPackageCallCapPlanViewRow
            NewRow.LocationCode = aOriginalRow.LocationCode
            NewRow.LocationDesc = aOriginalRow.view_CYRETRAStblLocationRow.Description
            NewRow("CityCode") = aOriginalRow.view_CYRETRAStblLocationRow.CityCode
            NewRow("CountryCode") = aOriginalRow.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            NewRow.PackageID = aOriginalRow.PackageID
            NewRow.PackageName = aOriginalRow.tblPackageRow.PackageName
            NewRow.FreeAmount = aOriginalRow.FreeAmount
            NewRow.ChargeAmount = aOriginalRow.ChargeAmount
            _SourceTable.Rows.Add(NewRow)
        Next
        ' Marks the loaded rows Unchanged, so the new copy starts with no pending changes.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

#End Region

#Region "Getters"

    ''' <summary>
    ''' Returns Nothing for any item that is not a DataRowView over a call-cap view row. It also
    ''' returns Nothing when the shared table has no row with those keys.
    ''' </summary>
    Public Function GetPackageCallCapPlan(ByVal DataBoundItem As Object) As PackageCallCapPlan
        If TypeOf DataBoundItem Is DataRowView Then
            Dim rowView As DataRowView
            rowView = CType(DataBoundItem, DataRowView)
            If TypeOf (rowView.Row) Is CBSDataSetView.tblPackageCallCapPlanViewRow Then
                With CType(rowView.Row, CBSDataSetView.tblPackageCallCapPlanViewRow)
                    Return GetPackageCallCapPlan(.LocationCode, .PackageID)
                End With
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear scan that wraps the first shared row matching both keys in a new PackageCallCapPlan.
    ''' </summary>
    Private Function GetPackageCallCapPlan(ByVal LocationCode As String, ByVal PackageId As Integer) As PackageCallCapPlan
        For Each aRow As CBSDataSet.tblPackageCallCapPlanRow In Globals.MyZALDEZOData.tblPackageCallCapPlan.Select
            If aRow.LocationCode = LocationCode AndAlso aRow.PackageID = PackageId Then
                Return New PackageCallCapPlan(aRow)
            End If
        Next
        Return Nothing
    End Function


#End Region

#Region "RowFilter"

    ''' <summary>
    ''' Each non-null filter adds one condition. Location and the search text go through addLike,
    ''' and the others go through addEqual.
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
        ' In VB, <> treats a Nothing string as equal to String.Empty, so Nothing in either field
        ' also skips the search condition.
        If _SearchCol <> String.Empty AndAlso _RowFilter <> String.Empty Then
            baseFilter.addLike(_SearchCol, _RowFilter)
        End If

        MyBase.RowFilter = baseFilter.GetString
    End Sub

#End Region
End Class
