Imports LordaNor

''' <summary>
''' A location's rate for one national call type, time band type and prefix. The same keys select
''' its custom rate tiers.
''' </summary>
Public Class NationalRate
    Private _Row As CBSDataSet.tblNationalRateRow
    Private _NationalCallType As NationalCallType
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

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
    ''' A null cap reads as 0. Use IsCapAmountNull to tell "no cap" from a zero cap.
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
            ' A null cap counts as different from any value, so setting 0 on a null cap stores 0
            ' and stamps the audit fields.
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
    ''' Clearing the cap does not stamp LastUpdated or UpdatedBy.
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' The call type, time band type and prefix wrappers are built here from the parent rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalRateRow)
        _Row = aRow
        _NationalCallType = New NationalCallType(aRow.tblNationalCallTypeRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Returns a read-only view over the custom rate table, narrowed by this rate's four keys.
    ''' </summary>
    Public Function GetAllNationalCustomRate() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblNationalCustomRate)
        aView.AllowDelete = False
        aView.AllowEdit = False
        aView.AllowNew = False

        ' Single quotes are doubled so text values stay valid string literals in the filter.
        aView.RowFilter = "LocationCode = '" & Replace(_Row.LocationCode, "'", "''") & "' AND " & _
                "NationalCallTypeID = " & NationalCallType.NationalCallTypeID & " AND " & _
                "TimeBandTypeID = " & TimeBandType.TimeBandTypeID & " AND " & _
                "ObretroPrefix = '" & Replace(ObretroPrefix.Prefix, "'", "''") & "'"
        Return aView
    End Function

    ''' <summary>
    ''' Inserts or updates the tier with this sequence. An existing tier is changed through its
    ''' setters; a new row copies this rate's four keys and is only added to the in-memory table.
    ''' </summary>
    Public Sub AddNationalCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, _
        ByVal Interval As Integer)
        Dim aNationalCustomRate As NationalCustomRate = GetNationalCustomRate(Squence)
        If Not aNationalCustomRate Is Nothing Then
            aNationalCustomRate.Rate = Rate
            aNationalCustomRate.Unit = Unit
            aNationalCustomRate.Interval = Interval
            Exit Sub
        End If

        Dim aRow As CBSDataSet.tblNationalCustomRateRow
        aRow = MyZALDEZOData.tblNationalCustomRate.NewtblNationalCustomRateRow
        With aRow
            .LocationCode = _Row.LocationCode
            .NationalCallTypeID = NationalCallType.NationalCallTypeID
            .TimeBandTypeID = TimeBandType.TimeBandTypeID
            .ObretroPrefix = ObretroPrefix.Prefix
            .Sequence = Squence
            .Rate = Rate
            .Unit = Unit
            .Interval = Interval
            .CreatedBy = CurrentUser.Username
            .DateCreated = Now
            .UpdatedBy = CurrentUser.Username
            .LastUpdated = Now
        End With
        MyZALDEZOData.tblNationalCustomRate.Rows.Add(aRow)
    End Sub

    ''' <summary>
    ''' Returns the first child tier with a matching sequence, or Nothing.
    ''' </summary>
    Public Function GetNationalCustomRate(ByVal Sequence As Integer) As NationalCustomRate
        For Each aRow As CBSDataSet.tblNationalCustomRateRow In _Row.GettblNationalCustomRateRows
            If aRow.Sequence = Sequence Then
                Return New NationalCustomRate(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' One new wrapper for each child tier; an empty list when there are none.
    ''' </summary>
    Public Function GetNationalCustomRate() As ArrayList
        Dim aList As New ArrayList
        For Each aRow As CBSDataSet.tblNationalCustomRateRow In _Row.GettblNationalCustomRateRows
            aList.Add(New NationalCustomRate(aRow))
        Next
        Return aList
    End Function
End Class
