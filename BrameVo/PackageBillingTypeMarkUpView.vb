' Offers a filterable, display-ready copy of the shared package billing type markup table.
' LoadTable adds two untyped columns for city and country codes, then copies every markup row
' along with its location, package, billing type and prefix names. The WithEvents reference to the
' shared table forwards its row-changed events: added rows are appended and changed rows have
' their Rate rewritten. Each filter property, including free text matched against SearchCol,
' stores a value and calls RefreshFilter, which rebuilds the base filter from all of them.
' GetPackageBillingTypeMarkUp maps a bound row back to a markup object by its four key columns.
Imports LordaNor.CBSDataSet
Public Class PackageBillingTypeMarkUpView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageBillingTypeMarkUpViewDataTable
    Friend WithEvents _OriginalTable As tblPackageBillingTypeMarkupDataTable
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix
    ''' <summary>
    ''' Raw search text. The composed expression is held in MyBase.RowFilter, so reading RowFilter
    ''' returns this text, not the filter applied.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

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
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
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

    ''' <summary>
    ''' Overridden so that text assigned to RowFilter is combined with the other filter selections
    ''' instead of replacing them.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            _RowFilter = value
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
        _OriginalTable = MyZALDEZOData.tblPackageBillingTypeMarkup
        Me.LoadTable()
    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Only Add and Change actions reach the copy; any other row action leaves it as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblPackageBillingTypeMarkupRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblPackageBillingTypeMarkupRowChangeEvent) Handles _OriginalTable.tblPackageBillingTypeMarkupRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' The writes by column name rely on LoadTable having added CityCode and CountryCode to
    ''' _SourceTable. Every name is read through a parent row of the argument, so those parents must
    ''' exist.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblPackageBillingTypeMarkupRow)
        With aRow
            Dim newrow As CBSDataSetView.tblPackageBillingTypeMarkUpViewRow = _SourceTable.NewtblPackageBillingTypeMarkUpViewRow()
            newrow.LocationDesc = .view_CYRETRAStblLocationRow.Description
            newrow("CityCode") = .view_CYRETRAStblLocationRow.CityCode
            newrow("CountryCode") = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            newrow.LocationCode = .LocationCode
            newrow.PackageName = .tblPackageRow.PackageName
            newrow.PackageID = .PackageID
            newrow.BillingTypeID = .BillingTypeID
            newrow.BillingTypeName = .tblBillingTypeRow.Name
            newrow.ObretroPrefix = .ObretroPrefix
            newrow.ObretroPrefixName = .tblObretroPrefixRow.Name
            newrow.Rate = .Rate
            _SourceTable.Rows.Add(newrow)
        End With
    End Sub
    ''' <summary>
    ''' Matches on location code, billing type, package and prefix, and copies only Rate, so the
    ''' names keep their loaded values. For example, a shared row (LOC1, billing type 2, package 5,
    ''' prefix P) whose Rate changes updates Rate on each view row holding those four values.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblPackageBillingTypeMarkupRow)
        For Each iRow As CBSDataSetView.tblPackageBillingTypeMarkUpViewRow In _SourceTable.Select
            If (iRow.LocationCode = Row.LocationCode AndAlso _
            iRow.BillingTypeID = Row.BillingTypeID AndAlso _
            iRow.PackageID = Row.PackageID AndAlso _
            iRow.ObretroPrefix = Row.ObretroPrefix) Then
                With iRow
                    .Rate = Row.Rate
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblPackageBillingTypeMarkUpViewDataTable
        ' The Country and City filters match on these two columns, which the typed table lacks.
        _SourceTable.Columns.Add("CityCode", GetType(String))
        _SourceTable.Columns.Add("CountryCode", GetType(String))
        ' Select with no arguments yields the current rows of the shared table, so the copy
        ' reflects it at construction time.
        For Each row As tblPackageBillingTypeMarkupRow In MyZALDEZOData.tblPackageBillingTypeMarkup.Select
            Dim newrow As CBSDataSetView.tblPackageBillingTypeMarkUpViewRow = _SourceTable.NewtblPackageBillingTypeMarkUpViewRow()
            newrow.LocationCode = row.LocationCode
            newrow.LocationDesc = row.view_CYRETRAStblLocationRow.Description
            newrow("CityCode") = row.view_CYRETRAStblLocationRow.CityCode
            newrow("CountryCode") = row.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            newrow.PackageID = row.PackageID
            newrow.PackageName = row.tblPackageRow.PackageName
            newrow.BillingTypeID = row.BillingTypeID
            newrow.BillingTypeName = row.tblBillingTypeRow.Name
            newrow.ObretroPrefix = row.ObretroPrefix
            newrow.ObretroPrefixName = row.tblObretroPrefixRow.Name
            newrow.Rate = row.Rate
            _SourceTable.Rows.Add(newrow)
        Next
        ' Marks the loaded rows unchanged so the copy starts with no pending additions.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless given a DataRowView over a row of this view's table type.
    ''' </summary>
    Public Function GetPackageBillingTypeMarkUp(ByVal DataBoundItem As Object) As PackageBillingTYpeMarkUp
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DataView As DataRowView = DataBoundItem
            If TypeOf DataView.Row Is CBSDataSetView.tblPackageBillingTypeMarkUpViewRow Then
                Dim LocationCode As String = CType(DataView.Row, CBSDataSetView.tblPackageBillingTypeMarkUpViewRow).LocationCode
                Dim PackageID As Integer = CType(DataView.Row, CBSDataSetView.tblPackageBillingTypeMarkUpViewRow).PackageID
                Dim BillingTypeID As Integer = CType(DataView.Row, CBSDataSetView.tblPackageBillingTypeMarkUpViewRow).BillingTypeID
                Dim ObretroPrefix As String = CType(DataView.Row, CBSDataSetView.tblPackageBillingTypeMarkUpViewRow).ObretroPrefix
                Return GetPackageBillingTypeMarkUp(LocationCode, PackageID, BillingTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the shared table in order; the first row equal on all four key values is wrapped in a
    ''' new object, and Nothing is returned otherwise.
    ''' </summary>
    Private Function GetPackageBillingTypeMarkUp(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal BillingTypeID As Integer, ByVal ObretroPrefix As String) As PackageBillingTYpeMarkUp
        For Each itm As tblPackageBillingTypeMarkupRow In MyZALDEZOData.tblPackageBillingTypeMarkup.Select
            If itm.LocationCode = LocationCode AndAlso itm.PackageID = PackageID AndAlso itm.BillingTypeID = BillingTypeID AndAlso itm.ObretroPrefix = ObretroPrefix Then Return New PackageBillingTYpeMarkUp(itm)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Country, city, package and billing type add equality conditions, and location code and
    ''' prefix add like matches. The search text is added last, and only when it is not empty.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim query As New ObretroLib.SearchQuery
        If Not Me.Country Is Nothing Then query.addEqual("CountryCode", Me.Country.CountryCode)
        If Not Me.City Is Nothing Then query.addEqual("CityCode", Me.City.CityCode)
        If Not Me.Location Is Nothing Then query.addLike("LocationCode", Me.Location.LocationCode)
        If Not Me.Package Is Nothing Then query.addEqual("PackageID", Me.Package.PackageID)
        If Not Me.ObretroPrefix Is Nothing Then query.addLike("ObretroPrefix", Me.ObretroPrefix.Prefix)
        If Not Me.BillingType Is Nothing Then query.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        ' The text is matched against whatever column _SearchCol names when the refresh runs. Both
        ' setters refresh, so the filter follows whichever was set last.
        If _RowFilter.Length > 0 Then
            query.addLike(_SearchCol, _RowFilter)
        End If
        ' Assigning the base property applies the expression. Assigning Me.RowFilter here would
        ' store it as search text and call this method again.
        MyBase.RowFilter = query.GetString
    End Sub
End Class
