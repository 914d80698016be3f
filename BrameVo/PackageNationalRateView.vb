' Exposes the national rate rows as a filterable DataView over a private copy that adds readable
' names and the location's city and country codes to each rate. The constructor hooks the live
' table's RowChanged event and LoadTable copies every row. After that, Add events append rows and
' Change events copy the rate values onto matching copies. Seven filter properties each store a
' selection and call RefreshFilter, which replaces the base RowFilter with a query built from all
' of them. GetPackageNationalRate maps a bound row back to a domain object through its five-part
' key.
Imports LordaNor
''' <summary>
''' RowFilter is not overridden here, so any expression assigned directly to RowFilter is replaced
''' the next time one of the filter properties is set.
''' </summary>
Public Class PackageNationalRateView
    Inherits DataView

#Region " Fields "

    '--Table
    Private WithEvents _SourceTable As CBSDataSetView.tblPackageNationalRateViewDataTable
    ''' <summary>
    ''' WithEvents field whose RowChanged event drives AddNewRow and UpdateRow; Dispose sets it to
    ''' Nothing to stop them.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblPackageNationalRateDataTable

    '--Search
    Private _Country As Country
    Private _City As City
    Private _Location As Location
    Private _Package As Package
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    Private _NationalCallType As NationalCallType

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' Every setter stores its value and re-filters at once; assigning Nothing removes that
    ''' condition from the next filter.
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

    Public Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
        Set(ByVal Value As NationalCallType)
            _NationalCallType = Value
            RefreshFilter()
        End Set
    End Property

#End Region

#Region " Public Sub "

    Public Sub New()

        ' The subscription is made before LoadTable, so rows added to the live table after the
        ' copy is taken are still mirrored.
        _OriginalTable = MyZALDEZOData.tblPackageNationalRate
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Releasing the WithEvents field removes the RowChanged handler from the live table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Private Event "

    Private Sub _OriginalTable_tblPackageNationalRateRowChanged( _
                    ByVal sender As Object, _
                    ByVal e As CBSDataSet.tblPackageNationalRateRowChangeEvent _
                ) Handles _OriginalTable.tblPackageNationalRateRowChanged

        ' Only Add and Change actions are mirrored into the copy; other actions leave it
        ' unchanged.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)

        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)

        End If

    End Sub

#End Region

#Region " Public Function/Sub "

    ''' <summary>
    ''' Builds and appends one copy row. The location, its city, the package, the national call
    ''' type, the time band type and the prefix rows must all be reachable from the live row,
    ''' because each is read without a Nothing check. The new row stays in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblPackageNationalRateRow)

        With aRow
            Dim Row As CBSDataSetView.tblPackageNationalRateViewRow
            Row = _SourceTable.NewtblPackageNationalRateViewRow

            Row.LocationDesc = .view_CYRETRAStblLocationRow.Description
            Row.LocationCode = .LocationCode
            Row.PackageID = .PackageID
            Row.PackageName = .tblPackageRow.PackageName
            Row.NationalCallTypeID = .NationalCallTypeID
            Row.NationalCallTypeName = .tblNationalCallTypeRow.Name
            Row.TimeBandTypeID = .TimeBandTypeID
            Row.TimeBandTypeName = .tblTimeBandTypeRow.Name
            Row.ObretroPrefix = .ObretroPrefix
            Row.ObretroPrefixName = .tblObretroPrefixRow.Name
            Row.Unit = .Unit
            Row.Rate = .Rate
            Row.ConnectionFee = .ConnectionFee
            ' This view table has typed CityCode and CountryCode columns, so no run-time columns
            ' or string indexer are needed.
            Row.CityCode = .view_CYRETRAStblLocationRow.CityCode
            Row.CountryCode = .view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' CapAmount is optional, and reading a null typed column would throw, so the value is
            ' copied only when present and left unset otherwise.
            If Not .IsCapAmountNull Then Row.CapAmount = .CapAmount

            _SourceTable.Rows.Add(Row)

        End With

    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblPackageNationalRateRow)


        ' A copy row matches only when all five key parts agree: location, package, national call
        ' type, time band type and prefix. When a live row's Rate changes, each such copy row
        ' takes the new CapAmount, Unit, Rate and ConnectionFee, while name and description
        ' columns keep their loaded values.
        Dim Rows() As DataRow = _SourceTable.Select
        For Each dr As CBSDataSetView.tblPackageNationalRateViewRow In Rows
            If dr.LocationCode = Row.LocationCode AndAlso _
                dr.PackageID = Row.PackageID AndAlso _
                dr.NationalCallTypeID = Row.NationalCallTypeID AndAlso _
                dr.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
                dr.ObretroPrefix = Row.ObretroPrefix Then

                With dr


                    ' A cap removed in the live row is cleared in the copy too, rather than
                    ' keeping the old amount; the null check also avoids reading a null CapAmount.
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

    Private Sub LoadTable()

        ' The copy is rebuilt from scratch, so it reflects the live table at construction time
        ' plus later events.
        _SourceTable = New CBSDataSetView.tblPackageNationalRateViewDataTable

        Dim CBSRows As DataRow()
        Dim Row As CBSDataSetView.tblPackageNationalRateViewRow

        CBSRows = MyZALDEZOData.tblPackageNationalRate.Select()

        For Each datarowCBSRow As CBSDataSet.tblPackageNationalRateRow In CBSRows

            Row = _SourceTable.NewtblPackageNationalRateViewRow

            Row.LocationDesc = datarowCBSRow.view_CYRETRAStblLocationRow.Description
            Row.LocationCode = datarowCBSRow.LocationCode
            Row.PackageID = datarowCBSRow.PackageID
            Row.PackageName = datarowCBSRow.tblPackageRow.PackageName
            Row.TimeBandTypeID = datarowCBSRow.TimeBandTypeID
            Row.TimeBandTypeName = datarowCBSRow.tblTimeBandTypeRow.Name
            Row.ObretroPrefix = datarowCBSRow.ObretroPrefix
            Row.ObretroPrefixName = datarowCBSRow.tblObretroPrefixRow.Name
            Row.NationalCallTypeID = datarowCBSRow.NationalCallTypeID
            Row.NationalCallTypeName = datarowCBSRow.tblNationalCallTypeRow.Name
            Row.Unit = datarowCBSRow.Unit
            Row.Rate = datarowCBSRow.Rate
            Row.ConnectionFee = datarowCBSRow.ConnectionFee
            Row.CityCode = datarowCBSRow.view_CYRETRAStblLocationRow.CityCode
            Row.CountryCode = datarowCBSRow.view_CYRETRAStblLocationRow.view_CYRETRAStblCityRow.CountryCode
            ' Same null guard as AddNewRow: rows without a cap keep CapAmount unset in the copy.
            If Not datarowCBSRow.IsCapAmountNull Then Row.CapAmount = datarowCBSRow.CapAmount

            _SourceTable.Rows.Add(Row)

        Next

        ' Accepting the loaded rows leaves every copy row Unchanged before the table is exposed.
        _SourceTable.AcceptChanges()
        ' From here the DataView filters and exposes the copy, not the live table.
        Table = _SourceTable

    End Sub

    ''' <summary>
    ''' Accepts any bound item and returns Nothing unless it is a DataRowView over this view's row
    ''' type; otherwise all five key values are read from the row and passed to the private
    ''' overload.
    ''' </summary>
    Public Function GetPackageNationalRate(ByVal DataBoundItem As Object) As PackageNationalRate

        If TypeOf DataBoundItem Is DataRowView Then

            Dim dr As DataRowView = CType(DataBoundItem, DataRowView)

            If TypeOf dr.Row Is CBSDataSetView.tblPackageNationalRateViewRow Then

                Dim LocationCode As String = CType(dr.Row, CBSDataSetView.tblPackageNationalRateViewRow).LocationCode
                Dim PackageID As Integer = CType(dr.Row, CBSDataSetView.tblPackageNationalRateViewRow).PackageID
                Dim TimeBandTypeID As Integer = CType(dr.Row, CBSDataSetView.tblPackageNationalRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(dr.Row, CBSDataSetView.tblPackageNationalRateViewRow).ObretroPrefix
                Dim NationalCallTypeID As Integer = CType(dr.Row, CBSDataSetView.tblPackageNationalRateViewRow).NationalCallTypeID

                Return GetPackageNationalRate(LocationCode, PackageID, TimeBandTypeID, ObretroPrefix, NationalCallTypeID)

            End If
        End If

        Return Nothing

    End Function

    Private Function GetPackageNationalRate(ByVal LocationCode As String, ByVal PackageID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal NationalCallTypeID As Integer) As PackageNationalRate

        ' Scans every live row and wraps the first one that matches on all five key parts; a key
        ' with no live row gives Nothing.
        Dim Rows() As DataRow = CType(MyZALDEZOData.tblPackageNationalRate.Select(), DataRow())
        Dim row As CBSDataSet.tblPackageNationalRateRow
        For Each row In Rows
            If row.LocationCode = LocationCode AndAlso _
                row.PackageID = PackageID AndAlso _
                row.TimeBandTypeID = TimeBandTypeID AndAlso _
                row.ObretroPrefix = ObretroPrefix AndAlso _
                row.NationalCallTypeID = NationalCallTypeID Then
                Return New PackageNationalRate(row)
            End If
        Next
        Return Nothing

    End Function

    Private Sub RefreshFilter()

        ' Each selection that is not Nothing adds one condition; Location and the prefix go
        ' through addLike, the rest through addEqual. With TimeBandType at ID 2 and
        ' NationalCallType at ID 1, the query holds only those two equality conditions.
        Dim Query As New ObretroLib.SearchQuery
        If Not Country Is Nothing Then Query.addEqual("CountryCode", Country.CountryCode)
        If Not City Is Nothing Then Query.addEqual("CityCode", City.CityCode)
        If Not Location Is Nothing Then Query.addLike("LocationCode", Location.LocationCode)
        If Not Package Is Nothing Then Query.addEqual("PackageID", Package.PackageID)
        If Not TimeBandType Is Nothing Then Query.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then Query.addLike("ObretroPrefix", ObretroPrefix.Prefix)
        If Not NationalCallType Is Nothing Then Query.addEqual("NationalCallTypeID", NationalCallType.NationalCallTypeID)
        ' The composed string replaces whatever RowFilter held before, including any expression
        ' set directly on the view.
        MyBase.RowFilter = Query.GetString

    End Sub

#End Region

End Class
