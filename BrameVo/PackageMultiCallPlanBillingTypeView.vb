' Presents the multi-call plan billing-type rows as a filterable DataView over a private copy of
' the shared table, with readable columns added to each row. The constructor subscribes to the
' live table, and LoadTable fills the copy with the location description, city and country codes,
' package name and billing type name, read through parent rows. Each filter property setter stores
' its value and calls RefreshFilter, which rebuilds the whole base RowFilter from every selection
' at once. Rows added to the live table later reach the copy through the RowChanged handler, and
' bound items are turned back into domain objects by looking up their key in the live table.
Imports LordaNor
Imports ObretroLib.clsCommon
Imports ObretroLib.DateFunctions
Public Class PackageMultiCallPlanBillingTypeView
    Inherits DataView

#Region " Fields "

    '--Table
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewDataTable
    ''' <summary>
    ''' WithEvents wires the RowChanged handler below to whichever table is assigned here; assigning
    ''' Nothing in Dispose detaches it.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblPackageMultiCallPlanBillingTypeDataTable

    '--Search
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    Private _BillingType As BillingType

    ''' <summary>
    ''' Free-text search value behind the overridden RowFilter property; it starts empty, which
    ''' RefreshFilter relies on when it reads Length.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Column name that the free-text value is matched against; it is used only when that value is
    ''' non-empty.
    ''' </summary>
    Private _SearchCol As String = String.Empty

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' Each filter setter re-applies the complete filter straight away, so setting several
    ''' properties in a row filters once per assignment, and assigning Nothing drops that one
    ''' condition.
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

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Holds only the search text: the getter returns that text, while the expression actually
    ''' applied lives in MyBase.RowFilter, where RefreshFilter combines it with the other
    ''' selections.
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

        ' Assigning the WithEvents field subscribes to the live table before LoadTable copies it,
        ' so rows added afterwards are mirrored through AddNewRow.
        _OriginalTable = MyZALDEZOData.tblPackageMultiCallPlanBillingType
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field removes the handler, so the live table stops calling
            ' into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Private Event "

    Private Sub _OriginalTable_tblPackageMultiCallPlanBillingTypeRowChanged( _
                        ByVal sender As Object, _
                        ByVal e As CBSDataSet.tblPackageMultiCallPlanBillingTypeRowChangeEvent _
                    ) Handles _OriginalTable.tblPackageMultiCallPlanBillingTypeRowChanged

        ' Add and Change are the only actions acted on; any other action, such as a delete, leaves
        ' the copy untouched.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)

        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)

        End If

    End Sub

#End Region

#Region " Public Function/Sub "

    ''' <summary>
    ''' Builds one view row from a live row and appends it. The parent plan row, its location, that
    ''' location's city, the package and the billing type must all exist, because each is read
    ''' without a Nothing check. The new row is not accepted, so it stays in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblPackageMultiCallPlanBillingTypeRow)

        With aRow
            Dim Row As CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow

            Row = _SourceTable.NewtblPackageMultiCallPlanBillingTypeViewRow

            Row.LocationDesc = .tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.Description
            ' CityCode and CountryCode are added at run time by LoadTable, so they are set through
            ' the string indexer rather than typed properties.
            Row("CityCode") = .tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.CityCode
            Row("CountryCode") = .tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            Row.LocationCode = .LocationCode
            Row.PackageName = .tblPackageMultiCallPlanRowParent.tblPackageRow.PackageName
            Row.PackageID = .PackageID
            Row.BillingTypeID = .BillingTypeID
            Row.BillingTypeName = .tblBillingTypeRow.Name

            _SourceTable.Rows.Add(Row)
        End With

    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblPackageMultiCallPlanBillingTypeRow)

    End Sub

    Private Sub LoadTable()

        ' A fresh view table is built, so the copy holds the rows present when the view is created
        ' plus those added later by the event.
        _SourceTable = New CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewDataTable
        ' The Country and City filters match on these two columns, which the typed table lacks.
        _SourceTable.Columns.Add("CityCode", GetType(String))
        _SourceTable.Columns.Add("CountryCode", GetType(String))

        Dim CBSRows As DataRow()
        Dim Row As CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow

        CBSRows = MyZALDEZOData.tblPackageMultiCallPlanBillingType.Select()

        For Each datarowCBSRow As CBSDataSet.tblPackageMultiCallPlanBillingTypeRow In CBSRows

            Row = _SourceTable.NewtblPackageMultiCallPlanBillingTypeViewRow
            Row.LocationCode = datarowCBSRow.LocationCode
            Row.LocationDesc = datarowCBSRow.tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.Description
            Row("CityCode") = datarowCBSRow.tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.CityCode
            Row("CountryCode") = datarowCBSRow.tblPackageMultiCallPlanRowParent.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            Row.BillingTypeID = datarowCBSRow.BillingTypeID
            Row.BillingTypeName = datarowCBSRow.tblBillingTypeRow.Name
            Row.PackageID = datarowCBSRow.PackageID
            Row.PackageName = datarowCBSRow.tblPackageMultiCallPlanRowParent.tblPackageRow.PackageName
            _SourceTable.Rows.Add(Row)

        Next

        ' Marks every copied row Unchanged before the table is exposed, so only later additions
        ' carry a pending state.
        _SourceTable.AcceptChanges()
        ' Setting the DataView's Table makes the copy, not the live table, the data this view
        ' filters and exposes.
        Table = _SourceTable

    End Sub

    ''' <summary>
    ''' Maps a bound item, such as a grid row's DataBoundItem, back to a domain object; anything
    ''' that is not a DataRowView over this view's row type gives Nothing. For a row keyed
    ''' LocationCode L1, PackageID 3 and BillingTypeID 2, the private overload is called with those
    ''' three values.
    ''' </summary>
    Public Function GetPackageMultiCallPlanBillingType(ByVal DataBoundItem As Object) As PackageMultiCallPlanBillingType

        If TypeOf DataBoundItem Is DataRowView Then

            Dim dr As DataRowView = CType(DataBoundItem, DataRowView)

            If TypeOf dr.Row Is CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow Then

                Dim LocationCode As String = CType(dr.Row, CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow).LocationCode
                Dim PackageID As Integer = CType(dr.Row, CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow).PackageID
                Dim BillingTypeID As Integer = CType(dr.Row, CBSDataSetView.tblPackageMultiCallPlanBillingTypeViewRow).BillingTypeID

                Return GetPackageMultiCallPlanBillingType(LocationCode, PackageID, BillingTypeID)

            End If
        End If

        Return Nothing

    End Function

    Private Function GetPackageMultiCallPlanBillingType(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal BillingTypeID As Integer) As PackageMultiCallPlanBillingType

        ' Scans every live row in turn and wraps the first whose location, package and billing
        ' type all match; if no live row carries that key, the result is Nothing.
        Dim Rows() As DataRow = CType(MyZALDEZOData.tblPackageMultiCallPlanBillingType.Select(), DataRow())
        Dim row As CBSDataSet.tblPackageMultiCallPlanBillingTypeRow
        For Each row In Rows
            If row.LocationCode = LocationCode AndAlso row.PackageID = PackageID AndAlso row.BillingTypeID = BillingTypeID Then
                Return New PackageMultiCallPlanBillingType(row)
            End If
        Next
        Return Nothing

    End Function

    Private Sub RefreshFilter()

        ' Each selection that is not Nothing adds one condition, so with only Package set to
        ' PackageID 7, the query holds just the PackageID equality for 7. Location and the free
        ' text go through addLike, the others through addEqual.
        Dim Query As New ObretroLib.SearchQuery
        If Not Country Is Nothing Then Query.addEqual("CountryCode", Country.CountryCode)
        If Not City Is Nothing Then Query.addEqual("CityCode", City.CityCode)
        If Not Location Is Nothing Then Query.addLike("LocationCode", Location.LocationCode)
        If Not Package Is Nothing Then Query.addEqual("PackageID", Package.PackageID)
        If Not BillingType Is Nothing Then Query.addEqual("BillingTypeID", BillingType.BillingTypeID)
        ' _RowFilter is expected to be a string rather than Nothing, because its Length is read
        ' directly; SearchCol supplies the column name for this condition.
        If _RowFilter.Length > 0 Then Query.addLike(_SearchCol, _RowFilter)
        ' Writes to the base property and bypasses the override above, whose setter would store
        ' the composed expression as search text and call this method again.
        MyBase.RowFilter = Query.GetString

    End Sub

#End Region

End Class
