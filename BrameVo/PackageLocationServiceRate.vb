''' <summary>
''' Wraps one package location service rate row from the shared dataset. Its location, package,
''' location service, time band type and prefix are built as wrapper objects in the constructor.
''' Editable values pass straight through to the row, and each setter that changes a value stamps
''' LastUpdated and UpdatedBy with the current user. Custom rates under this rate can be listed as a
''' read-only filtered view, fetched by sequence or as a list, and added or updated by sequence in
''' the shared custom rate table.
''' </summary>
Public Class PackageLocationServiceRate

    ''' <summary>
    ''' The typed row that every property reads and writes, so a change made here is seen by
    ''' anything else holding the same row, including a DataRowView over it.
    ''' </summary>
    Private _Row As LordaNor.CBSDataSet.tblPackageLocationServiceRateRow
    ''' <summary>
    ''' The related wrappers are built once at construction and reused. Their key values feed the
    ''' custom rate filter and every new custom rate row.
    ''' </summary>
    Private _Location As Location
    Private _Package As Package
    Private _LocationService As LocationService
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

    Public ReadOnly Property LocationService() As LocationService
        Get
            Return _LocationService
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
    ''' A null cap reads as 0, so callers that must tell "no cap" from a zero cap use
    ''' IsCapAmountNull. Setting 0 on a null cap still writes, because the equality test only runs
    ''' when the column has a value; the row then holds 0 and is stamped.
    ''' </summary>
    Public Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return 0D
            End If
        End Get
        Set(ByVal Value As Decimal)
            If Not _Row.IsCapAmountNull AndAlso _Row.CapAmount = Value Then Exit Property
            _Row.CapAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function

    ''' <summary>
    ''' Clears the cap on the row. CapAmount then reads 0 and IsCapAmountNull returns True.
    ''' </summary>
    Public Sub SetCapAmountNull()
        _Row.SetCapAmountNull()
    End Sub

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' Exits on an unchanged value, so assigning the same number again leaves the row and
            ' its audit stamp untouched.
            If _Row.Unit = Value Then Exit Property
            _Row.Unit = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate = Value Then Exit Property
            _Row.Rate = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property ConnectionFee() As Decimal
        Get
            Return _Row.ConnectionFee
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ConnectionFee = Value Then Exit Property
            _Row.ConnectionFee = Value
            UpdateAuditData()
        End Set
    End Property

    ''' <summary>
    ''' Visible only within the assembly, so callers outside it cannot toggle activity through this
    ''' wrapper.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive = Value Then Exit Property
            _Row.IsActive = Value
            UpdateAuditData()
        End Set
    End Property

    ''' <summary>
    ''' Shared by every setter. It records the local time and the current user's name on the row.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Builds every wrapper from the row's related rows. The location is taken from the parent
    ''' location service row's location row, not directly from this row.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageLocationServiceRateRow)
        _Row = aRow
        _Location = New Location(aRow.tblLocationServiceRowParent.view_CYRETRAStblLocationRow)
        _LocationService = New LocationService(aRow.tblLocationServiceRowParent)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub

    ''' <summary>
    ''' Accepts a data-bound item such as a DataRowView. Anything that is not a DataRowView over
    ''' this table's row type throws InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageLocationServiceRateRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageLocationServiceRateRow)
            _Location = New Location(_Row.tblLocationServiceRowParent.view_CYRETRAStblLocationRow)
            _LocationService = New LocationService(_Row.tblLocationServiceRowParent)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            _Package = New Package(_Row.tblPackageRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Returns a view over the shared custom rate table, filtered on this rate's five key values,
    ''' with edit, delete and add through the view turned off. Text keys are quoted and
    ''' TimeBandTypeID goes in unquoted as a number; for example, location L1 and package 7 start
    ''' the filter as LocationCode = 'L1' AND PackageID ='7'.
    ''' </summary>
    Public Function GetAllPackageLocationServiceCustomRate() As DataView
        Dim lView As New DataView(Globals.MyZALDEZOData.tblPackageLocationServiceCustomRate)
        lView.AllowDelete = False
        lView.AllowEdit = False
        lView.AllowNew = False
        With lView
            .RowFilter = "LocationCode = '" & _Location.LocationCode & "'" & _
                " AND PackageID ='" & _Package.PackageID & "'" & _
                " AND DialNumber ='" & _LocationService.DialNumber & "'" & _
                " AND TimeBandTypeID =" & _TimeBandType.TimeBandTypeID & _
                "AND ObretroPrefix ='" & _ObretroPrefix.Prefix & "'"
        End With
        Return lView
    End Function

    ''' <summary>
    ''' Adds a package location service custom rate.  Edits if Sequence exists
    ''' </summary>
    Public Sub AddPackageLocationServiceCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        ' Adds or updates by sequence. An existing custom rate with this sequence gets the new
        ' rate, unit and interval through its own setters, so only changed values are stamped, and
        ' no row is added.
        Dim myPackageLocationServiceCustomRate As PackageLocationServiceCustomRate = GetPackageLocationServiceCustomRate(Squence)
        If Not myPackageLocationServiceCustomRate Is Nothing Then
            myPackageLocationServiceCustomRate.Rate = Rate
            myPackageLocationServiceCustomRate.Unit = Unit
            myPackageLocationServiceCustomRate.Interval = Interval
            Exit Sub
        End If
        Dim myRow As LordaNor.CBSDataSet.tblPackageLocationServiceCustomRateRow
        ' A new row copies this rate's five key values, which are the same columns the custom rate
        ' view filters on. It gets both creation and update stamps before it is added to the
        ' shared table.
        myRow = Globals.MyZALDEZOData.tblPackageLocationServiceCustomRate.NewtblPackageLocationServiceCustomRateRow
        myRow.LocationCode = Me.Location.LocationCode
        myRow.PackageID = Me.Package.PackageID
        myRow.DialNumber = Me.LocationService.DialNumber
        myRow.TimeBandTypeID = Me.TimeBandType.TimeBandTypeID
        myRow.ObretroPrefix = Me.ObretroPrefix.Prefix
        myRow.Sequence = Squence
        myRow.Rate = Rate
        myRow.Unit = Unit
        myRow.Interval = Interval
        myRow.CreatedBy = Globals.CurrentUser.Username
        myRow.DateCreated = Now
        myRow.UpdatedBy = Globals.CurrentUser.Username
        myRow.LastUpdated = Now
        Globals.MyZALDEZOData.tblPackageLocationServiceCustomRate.Rows.Add(myRow)
    End Sub

    Public Function GetPackageLocationServiceCustomRate(ByVal Sequence As Integer) As PackageLocationServiceCustomRate
        ' Searches only the child custom rate rows of this rate's row. It returns a new wrapper
        ' for the first row whose sequence matches, or Nothing when none does.
        For Each myRow As LordaNor.CBSDataSet.tblPackageLocationServiceCustomRateRow In _Row.GettblPackageLocationServiceCustomRateRows
            If myRow.Sequence = Sequence Then
                Return New PackageLocationServiceCustomRate(myRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Wraps each child custom rate row in a new wrapper. With no child rows the list is empty
    ''' rather than Nothing.
    ''' </summary>
    Public Function GetPackageLocationServiceCustomRate() As ArrayList
        Dim myArrayList As New ArrayList
        For Each myRow As LordaNor.CBSDataSet.tblPackageLocationServiceCustomRateRow In _Row.GettblPackageLocationServiceCustomRateRows
            myArrayList.Add(New PackageLocationServiceCustomRate(myRow))
        Next
        Return myArrayList
    End Function

End Class
