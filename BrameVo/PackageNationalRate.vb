''' <summary>
''' Wraps one package national rate row, keyed by location, package, national call type, time band
''' type and prefix, and builds a wrapper for each of them at construction. Cap, unit, rate,
''' connection fee and activity write through to the row, and a setter stamps LastUpdated and
''' UpdatedBy only when it changes a value. Sequenced custom rates under this rate live in a shared
''' table. They can be listed through a read-only view filtered on the five keys, fetched by
''' sequence or as a list, and added or updated by sequence.
''' </summary>
Public Class PackageNationalRate

    Private _Row As LordaNor.CBSDataSet.tblPackageNationalRateRow
    ''' <summary>
    ''' Built once in the constructor and reused. Their key values supply the view filter and the
    ''' keys of every new custom rate row.
    ''' </summary>
    Private _Location As Location
    Private _Package As Package
    Private _NationalCallType As NationalCallType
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

    Public ReadOnly Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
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
    ''' A null cap reads as 0; use IsCapAmountNull to tell a missing cap from a zero one. Because
    ''' the equality test is skipped while the column is null, setting 0 on a null cap stores 0 and
    ''' stamps the row.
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
    ''' Clears the cap on the row. Afterwards CapAmount reads 0 and IsCapAmountNull returns True.
    ''' </summary>
    Public Sub SetCapAmountNull()
        _Row.SetCapAmountNull()
    End Sub

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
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
    ''' Visible only inside the assembly. Assigning the current value exits without restamping.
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Location comes directly from this row's location view row. The call type, time band, prefix
    ''' and package wrappers come from the matching related rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageNationalRateRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _NationalCallType = New NationalCallType(aRow.tblNationalCallTypeRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub

    ''' <summary>
    ''' Only a DataRowView whose row is of this table's type is accepted; anything else throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageNationalRateRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageNationalRateRow)
            _Location = New Location(_Row.view_CYRETRAStblLocationRow)
            _NationalCallType = New NationalCallType(_Row.tblNationalCallTypeRow)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            _Package = New Package(_Row.tblPackageRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Unlike the location service version, NationalCallTypeID is quoted in the filter, while
    ''' TimeBandTypeID stays unquoted. For example, call type 3 and time band 2 add
    ''' NationalCallTypeID ='3' AND TimeBandTypeID =2.
    ''' </summary>
    Public Function GetAllPackageNationalCustomRate() As DataView
        Dim lView As New DataView(Globals.MyZALDEZOData.tblPackageNationalCustomRate)
        lView.AllowDelete = False
        lView.AllowEdit = False
        lView.AllowNew = False
        With lView
            .RowFilter = "LocationCode = '" & _Location.LocationCode & "'" & _
                " AND PackageID ='" & _Package.PackageID & "'" & _
                " AND NationalCallTypeID ='" & _NationalCallType.NationalCallTypeID & "'" & _
                " AND TimeBandTypeID =" & _TimeBandType.TimeBandTypeID & _
                "AND ObretroPrefix ='" & _ObretroPrefix.Prefix & "'"
        End With
        Return lView
    End Function

    Public Sub AddPackageNationalCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        ' Updates in place when this sequence already exists: rate, unit and interval go through
        ' the custom rate's setters, so unchanged values are not stamped, and no new row is added.
        Dim myPackageNationalCustomRate As PackageNationalCustomRate = GetPackageNationalCustomRate(Squence)
        If Not myPackageNationalCustomRate Is Nothing Then
            myPackageNationalCustomRate.Rate = Rate
            myPackageNationalCustomRate.Unit = Unit
            myPackageNationalCustomRate.Interval = Interval
            Exit Sub
        End If
        Dim myRow As LordaNor.CBSDataSet.tblPackageNationalCustomRateRow
        ' Otherwise a new row copies this rate's five keys and the given sequence and values, is
        ' stamped for creation and update, and is added to the shared custom rate table.
        myRow = Globals.MyZALDEZOData.tblPackageNationalCustomRate.NewtblPackageNationalCustomRateRow
        myRow.LocationCode = Me.Location.LocationCode
        myRow.PackageID = Me.Package.PackageID
        myRow.NationalCallTypeID = Me.NationalCallType.NationalCallTypeID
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
        Globals.MyZALDEZOData.tblPackageNationalCustomRate.Rows.Add(myRow)
    End Sub

    Public Function GetPackageNationalCustomRate(ByVal Sequence As Integer) As PackageNationalCustomRate
        ' Looks only at this rate row's child custom rate rows. It returns a wrapper for the first
        ' matching sequence, or Nothing if there is none.
        For Each myRow As LordaNor.CBSDataSet.tblPackageNationalCustomRateRow In _Row.GettblPackageNationalCustomRateRows
            If myRow.Sequence = Sequence Then
                Return New PackageNationalCustomRate(myRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns one new wrapper per child custom rate row, or an empty list when there are none.
    ''' </summary>
    Public Function GetPackageNationalCustomRate() As ArrayList
        Dim myArrayList As New ArrayList
        For Each myRow As LordaNor.CBSDataSet.tblPackageNationalCustomRateRow In _Row.GettblPackageNationalCustomRateRows
            myArrayList.Add(New PackageNationalCustomRate(myRow))
        Next
        Return myArrayList
    End Function

End Class
