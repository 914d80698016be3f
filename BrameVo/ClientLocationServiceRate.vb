' Wraps one tblClientLocationServiceRateRow and, at construction, builds Client, LocationService,
' TimeBandType and ObretroPrefix wrappers from the related rows. Those four supply the key values
' (location code, site, client, dial number, time band and prefix) that tie this rate to its
' sequenced custom rates. Custom rates are read in two ways: as a read-only DataView filtered on
' those keys over the whole tblClientLocationServiceCustomRate table, or through this row's child
' relation by sequence. AddClientLocationServiceCustomRate either updates the entry with a given
' sequence through its setters or inserts a new keyed row into the MyZALDEZOData table.
Imports LordaNor

Public Class ClientLocationServiceRate
    Dim _Row As CBSDataSet.tblClientLocationServiceRateRow
    Dim _Client As Client
    Dim _LocationService As LocationService
    Dim _TimeBandType As TimeBandType
    Dim _ObretroPrefix As ObretroPrefix

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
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
    ''' A null cap reads as 0, so a caller that must tell "no cap" from a zero cap has to ask
    ''' IsCapAmountNull.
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
            ' The null check runs first, and OrElse skips the comparison because reading a null
            ' typed column throws. Setting 0 on a null cap therefore still writes 0 and stamps the
            ' audit columns.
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
    ''' Clears the cap on the row directly without calling UpdateAuditData, so LastUpdated and
    ''' UpdatedBy keep their previous values.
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
    ''' Friend, so only code in this assembly can switch the rate on or off.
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

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientLocationServiceRateRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _LocationService = New LocationService(aRow.tblLocationServiceRowParent)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientLocationServiceRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientLocationServiceRateRow)
            _Client = New Client(_Row.tblClientAllocationRowParent)
            _LocationService = New LocationService(_Row.tblLocationServiceRowParent)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Public Function GetAllClientLocationServiceCustomRate() As DataView
        ' The view spans the whole table and is narrowed by RowFilter. Edits, deletes and
        ' additions through the view are all switched off, so changes have to go through
        ' AddClientLocationServiceCustomRate or the custom rate wrappers.
        Dim DataviewTemp As New DataView(MyZALDEZOData.tblClientLocationServiceCustomRate)

        DataviewTemp.AllowDelete = False
        DataviewTemp.AllowEdit = False
        DataviewTemp.AllowNew = False
        DataviewTemp.RowFilter = "LocationCode = '" & Me.Client.Site.Location.LocationCode & "' AND SiteID = '" & Me.Client.Site.SiteID & "' AND ClientID = '" & Me.Client.ClientID & "' AND DialNumber ='" & Me.LocationService.DialNumber & "' AND TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & "AND ObretroPrefix ='" & Me.ObretroPrefix.Prefix & "'"

        Return DataviewTemp
    End Function

    ''' <summary>
    ''' Works as an upsert keyed on sequence: if this rate already has a custom entry with that
    ''' sequence, its rate, unit and interval are overwritten; otherwise a new row is added. For
    ''' example, with entries at sequences 1 and 2, a call with 2 changes the second entry and a
    ''' call with 3 adds a third.
    ''' </summary>
    Public Sub AddClientLocationServiceCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim ClientLocationServiceCustomRateTemp As ClientLocationServiceCustomRate = GetClientLocationServiceCustomRate(Squence)

        If Not ClientLocationServiceCustomRateTemp Is Nothing Then
            ClientLocationServiceCustomRateTemp.Rate = Rate
            ClientLocationServiceCustomRateTemp.Unit = Unit
            ClientLocationServiceCustomRateTemp.Interval = Interval
        Else
            Dim newRow As CBSDataSet.tblClientLocationServiceCustomRateRow
            ' The new row copies the same key columns the DataView filter above matches on. It
            ' takes both its creation and its update audit fields from the current user and the
            ' current time.
            newRow = MyZALDEZOData.tblClientLocationServiceCustomRate.NewtblClientLocationServiceCustomRateRow
            newRow.LocationCode = Me.Client.Site.Location.LocationCode
            newRow.SiteID = Me.Client.Site.SiteID
            newRow.ClientID = Me.Client.ClientID
            newRow.DialNumber = Me.LocationService.DialNumber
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
            MyZALDEZOData.tblClientLocationServiceCustomRate.Rows.Add(newRow)
        End If
    End Sub

    ''' <summary>
    ''' Walks this row's child custom rate rows and wraps the first whose Sequence matches. It
    ''' returns Nothing when none does, which AddClientLocationServiceCustomRate treats as the cue
    ''' to insert.
    ''' </summary>
    Public Function GetClientLocationServiceCustomRate(ByVal Sequence As Integer) As ClientLocationServiceCustomRate
        For Each dr As CBSDataSet.tblClientLocationServiceCustomRateRow In _Row.GettblClientLocationServiceCustomRateRows
            If dr.Sequence = Sequence Then
                Return New ClientLocationServiceCustomRate(dr)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns one new wrapper per child row, and an empty list rather than Nothing when there are
    ''' none.
    ''' </summary>
    Public Function GetClientLocationServiceCustomRate() As ArrayList
        Dim ArrayListTemp As New ArrayList()

        For Each dr As CBSDataSet.tblClientLocationServiceCustomRateRow In _Row.GettblClientLocationServiceCustomRateRows
            ArrayListTemp.Add(New ClientLocationServiceCustomRate(dr))
        Next
        Return ArrayListTemp
    End Function
End Class
