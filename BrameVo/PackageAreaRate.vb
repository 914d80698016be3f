' Wraps an area rate row together with wrappers for its five parent rows, and manages that rate's
' custom tiers. Setters write to the row only on change and stamp the audit fields, and CapAmount
' also reads a database null as zero. Tiers are looked up through the row's child relation by
' Sequence. AddPackageAreaCustomRate uses that lookup to choose between updating an existing tier
' and inserting a new row into the shared tblPackageAreaCustomRate table.
' GetAllPackageAreaCustomRate instead filters that whole table by the rate's key values into a
' read-only view.
Imports LordaNor
''' <summary>
''' Rate for one location, package, area, time band and ObretroPrefix. Its custom rate tiers are
''' child rows.
''' </summary>
Public Class PackageAreaRate
    Private _Row As LordaNor.CBSDataSet.tblPackageAreaRateRow
    Private _Location As Location
    Private _Package As Package
    Private _Area As Area
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property
    Public ReadOnly Property Package() As Package
        Get
            Return _Package
        End Get
    End Property
    Public ReadOnly Property Area() As Area
        Get
            Return _Area
        End Get
    End Property
    Public ReadOnly Property TimeBandType() As TimeBandType
        Get
            Return _TimeBandType
        End Get
    End Property
    Public ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property
    ''' <summary>
    ''' A null cap reads as 0, so callers that must tell "no cap" from a zero cap have to check
    ''' IsCapAmountNull.
    ''' </summary>
    Public Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return 0
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' The null check comes first because comparing a null column would throw. Example:
            ' with a null cap, setting 0 stores an explicit 0 and stamps the audit fields; setting
            ' 0 again then changes nothing.
            If _Row.IsCapAmountNull OrElse _Row.CapAmount <> Value Then
                _Row.CapAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function
    ''' <summary>
    ''' Clears the cap without stamping LastUpdated or UpdatedBy, unlike the setters.
    ''' </summary>
    Public Sub SetCapAmountNull()
        _Row.SetCapAmountNull()
    End Sub

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property ConnectionFee() As Decimal
        Get
            Return _Row.ConnectionFee
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ConnectionFee <> Value Then
                _Row.ConnectionFee = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Friend, so only code in this assembly can activate or deactivate a rate.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    ''' <summary>
    ''' The parent wrappers are created once from the parent rows related at this moment and are not
    ''' refreshed if the row's key columns change later.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageAreaRateRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Area = New Area(aRow.tblAreaRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub
    ''' <summary>
    ''' Throws InvalidCastException for Nothing, for a non-DataRowView, or for a view whose row
    ''' belongs to another table. On success it builds the same parent wrappers as the Friend
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageAreaRateRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageAreaRateRow)
                    _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                    _Area = New Area(_Row.tblAreaRow)
                    _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                    _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
                    _Package = New Package(_Row.tblPackageRow)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
    ''' <summary>
    ''' Returns a view over the whole custom rate table, narrowed by a row filter built from this
    ''' rate's location, package, area, time band and prefix values. The Allow flags stop a bound
    ''' grid from adding, editing or deleting rows through the view.
    ''' </summary>
    Public Function GetAllPackageAreaCustomRate() As DataView
        Dim aDataView As New DataView(MyZALDEZOData.tblPackageAreaCustomRate)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        With aDataView
            .RowFilter = "LocationCode = '" & Location.LocationCode _
                & "' AND PackageID ='" & Package.PackageID _
                & "' AND AreaID ='" & Area.AreaID _
                & "' AND TimeBandTypeID =" & TimeBandType.TimeBandTypeID _
                & "AND ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        End With
        Return aDataView
    End Function

    ''' <summary>
    ''' Works as an upsert keyed on Squence. An existing tier is updated through its wrapper, so
    ''' only the fields that differ are written and the audit stamp moves only if one did; otherwise
    ''' a new row is added. Example: calling with 2 when tiers 1 and 3 exist inserts a new tier 2.
    ''' </summary>
    Public Sub AddPackageAreaCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim aPackageAreaCustomRate As PackageAreaCustomRate
        aPackageAreaCustomRate = GetPackageAreaCustomRate(Squence)
        If aPackageAreaCustomRate IsNot Nothing Then
            aPackageAreaCustomRate.Rate = Rate
            aPackageAreaCustomRate.Unit = Unit
            aPackageAreaCustomRate.Interval = Interval
        Else
            ' The new row copies its key columns from this rate's wrappers, so it belongs to the
            ' same location, package, area, time band and prefix.
            Dim aRow As CBSDataSet.tblPackageAreaCustomRateRow = MyZALDEZOData.tblPackageAreaCustomRate.NewtblPackageAreaCustomRateRow
            aRow.LocationCode = _Location.LocationCode
            aRow.PackageID = _Package.PackageID
            aRow.AreaID = _Area.AreaID
            aRow.TimeBandTypeID = _TimeBandType.TimeBandTypeID
            aRow.ObretroPrefix = _ObretroPrefix.Prefix
            aRow.Sequence = Squence
            aRow.Rate = Rate
            aRow.Unit = Unit
            aRow.Interval = Interval
            ' A new row gets both creation and update audit fields, each read from its own call to
            ' Now.
            aRow.CreatedBy = CurrentUser.Username
            aRow.DateCreated = Now
            aRow.UpdatedBy = CurrentUser.Username
            aRow.LastUpdated = Now
            ' Until this Add the row is detached from the table, so lookups through the child
            ' relation can't see it.
            MyZALDEZOData.tblPackageAreaCustomRate.Rows.Add(aRow)
        End If

    End Sub
    ''' <summary>
    ''' Scans the child rows linearly and returns the first one whose Sequence matches, or Nothing
    ''' if none does. Each call creates a new wrapper, so two calls never return the same object.
    ''' </summary>
    Public Function GetPackageAreaCustomRate(ByVal Sequence As Integer) As PackageAreaCustomRate
        For Each aRow As CBSDataSet.tblPackageAreaCustomRateRow In _Row.GettblPackageAreaCustomRateRows
            If aRow.Sequence = Sequence Then
                Return New PackageAreaCustomRate(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a fresh list on every call, with one new wrapper per child row, in the order the
    ''' relation returns them. It is empty when the rate has no tiers.
    ''' </summary>
    Public Function GetPackageAreaCustomRate() As ArrayList
        Dim aList As New ArrayList
        For Each aRow As CBSDataSet.tblPackageAreaCustomRateRow In _Row.GettblPackageAreaCustomRateRows
            aList.Add(New PackageAreaCustomRate(aRow))
        Next
        Return aList
    End Function
End Class
