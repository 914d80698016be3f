' Wraps one tblClientNationalRateRow and, at construction, builds Client, NationalCallType,
' TimeBandType and ObretroPrefix wrappers from the related rows. Those supply the key values
' (location code, site, client, national call type, time band and prefix) that tie this rate to
' its sequenced custom rates. Custom rates are read in two ways: as a read-only DataView filtered
' on those keys over the whole tblClientNationalCustomRate table, or through this row's child
' relation by sequence. AddClientNationalCustomRate updates the entry with a given sequence or
' inserts a new keyed row into the MyZALDEZOData table.
Imports LordaNor

Public Class ClientNationalRate
    Dim _Row As CBSDataSet.tblClientNationalRateRow
    Dim _Client As Client
    Dim _NationalCallType As NationalCallType
    Dim _TimeBandType As TimeBandType
    Dim _ObretroPrefix As ObretroPrefix

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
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
    ''' A null cap reads as 0; use IsCapAmountNull when "no cap" must be told apart from a zero cap.
    ''' </summary>
    Public Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return (_Row.CapAmount)
            Else
                Return 0
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' OrElse keeps the comparison from reading a null typed column, which would throw. A
            ' null cap set to 0 is therefore still written and audited.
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
    ''' Clears the cap straight on the row; UpdateAuditData is not called, so the audit columns keep
    ''' their earlier values.
    ''' </summary>
    Public Sub SetCapAmountNull()
        _Row.SetCapAmountNull()
    End Sub

    Public Property Unit() As Integer
        Get
            Return (_Row.Unit)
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
            Return (_Row.Rate)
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
            Return (_Row.ConnectionFee)
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ConnectionFee <> Value Then
                _Row.ConnectionFee = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Friend, so only this assembly can activate or deactivate the rate.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return (_Row.IsActive)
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

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientNationalRateRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _NationalCallType = New NationalCallType(aRow.tblNationalCallTypeRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientNationalRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientNationalRateRow)
            _Client = New Client(_Row.tblClientAllocationRowParent)
            _NationalCallType = New NationalCallType(_Row.tblNationalCallTypeRow)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Public Function GetAllClientNationalCustomRate() As DataView
        ' Covers the whole table and narrows it with RowFilter. Editing, deleting and adding
        ' through the view are disabled, so changes go through AddClientNationalCustomRate or the
        ' custom rate wrappers.
        Dim DataviewTemp As New DataView(MyZALDEZOData.tblClientNationalCustomRate)

        DataviewTemp.AllowDelete = False
        DataviewTemp.AllowEdit = False
        DataviewTemp.AllowNew = False
        DataviewTemp.RowFilter = "LocationCode = '" & Me.Client.Site.Location.LocationCode & "' AND SiteID = '" & Me.Client.Site.SiteID & "' AND ClientID = '" & Me.Client.ClientID & "' AND NationalCallTypeID ='" & Me.NationalCallType.NationalCallTypeID & "' AND TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & "AND ObretroPrefix ='" & Me.ObretroPrefix.Prefix & "'"
        Return DataviewTemp
    End Function

    ''' <summary>
    ''' Works as an upsert keyed on sequence: an existing entry with that sequence has its rate,
    ''' unit and interval overwritten through the audited setters; otherwise a new row is added. For
    ''' example, with sequences 1 and 2 present, sequence 1 updates the first entry and sequence 5
    ''' adds a new one.
    ''' </summary>
    Public Sub AddClientNationalCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim ClientNationalCustomRateTemp As ClientNationalCustomRate = GetClientNationalCustomRate(Squence)

        If Not ClientNationalCustomRateTemp Is Nothing Then
            ClientNationalCustomRateTemp.Rate = Rate
            ClientNationalCustomRateTemp.Unit = Unit
            ClientNationalCustomRateTemp.Interval = Interval
        Else
            Dim newRow As CBSDataSet.tblClientNationalCustomRateRow
            ' The new row copies the same key columns the DataView filter matches on. It takes its
            ' creation and update audit fields from the current user and time.
            newRow = MyZALDEZOData.tblClientNationalCustomRate.NewtblClientNationalCustomRateRow
            newRow.LocationCode = Me.Client.Site.Location.LocationCode
            newRow.SiteID = Me.Client.Site.SiteID
            newRow.ClientID = Me.Client.ClientID
            newRow.NationalCallTypeID = Me.NationalCallType.NationalCallTypeID
            newRow.TimeBandTypeID = Me.TimeBandType.TimeBandTypeID
            newRow.ObretroPrefix = Me.ObretroPrefix.Prefix
            newRow.Sequence = Squence
            newRow.Rate = Rate
            newRow.Unit = Unit
            newRow.Interval = Interval
            newRow.CreatedBy = CurrentUser.Username
            newRow.DateCreated = Now
            newRow.UpdatedBy = CurrentUser.Username
            newRow.LastUpdated = Now
            MyZALDEZOData.tblClientNationalCustomRate.Rows.Add(newRow)
        End If
    End Sub

    ''' <summary>
    ''' Scans this row's child custom rate rows and wraps the first with a matching Sequence. It
    ''' returns Nothing when there is none, which AddClientNationalCustomRate treats as the signal
    ''' to insert.
    ''' </summary>
    Public Function GetClientNationalCustomRate(ByVal Sequence As Integer) As ClientNationalCustomRate
        For Each dr As CBSDataSet.tblClientNationalCustomRateRow In _Row.GettblClientNationalCustomRateRows
            If dr.Sequence = Sequence Then
                Return New ClientNationalCustomRate(dr)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' One new wrapper per child row; the list is empty, not Nothing, when there are none.
    ''' </summary>
    Public Function GetClientNationalCustomRate() As ArrayList
        Dim ArrayListTemp As New ArrayList()

        For Each dr As CBSDataSet.tblClientNationalCustomRateRow In _Row.GettblClientNationalCustomRateRows
            ArrayListTemp.Add(New ClientNationalCustomRate(dr))
        Next
        Return ArrayListTemp
    End Function
End Class
