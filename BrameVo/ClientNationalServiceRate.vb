' Wraps a tblClientNationalServiceRateRow: the rate, unit, connection fee and optional cap a
' client is charged for one national service, time band and ObretroPrefix, along with its numbered
' custom-rate tiers. On construction it builds wrappers for four parent rows (client, national
' service, time band type and prefix), and these supply the key values used both to filter tier
' rows and to create them. Tiers are reached in two ways: GetClientNationalServiceCustomRate goes
' through the typed relation, and GetAllClientNationalServiceCustomRate filters the whole
' tblClientNationalServiceCustomRate table in MyZALDEZOData on the same keys. Setters write into
' the row and restamp audit fields only on a real change.
Imports LordaNor
Public Class ClientNationalServiceRate
    Private _Row As CBSDataSet.tblClientNationalServiceRateRow

    Private _Client As Client
    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Private _NationalService As NationalService
    Public ReadOnly Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
    End Property

    Private _TimeBandType As TimeBandType
    Public ReadOnly Property TimeBandType() As TimeBandType
        Get
            Return _TimeBandType
        End Get
    End Property

    Private _ObretroPrefix As ObretroPrefix
    Public ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property


    ''' <summary>
    ''' A null cap reads as 0, so a zero cap and no cap look the same here; IsCapAmountNull tells
    ''' them apart.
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
            ' The null test must come first, because reading CapAmount on a typed row while it is
            ' null throws, and OrElse keeps that read from happening. Setting any value on a null
            ' cap always counts as a change.
            If _Row.IsCapAmountNull OrElse _Row.CapAmount <> Value Then
                _Row.CapAmount = Value
                Me.UpdateAuditData()
            End If

        End Set
    End Property
    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function
    ''' <summary>
    ''' Clears the cap without touching LastUpdated or UpdatedBy, unlike the setters.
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
                Me.UpdateAuditData()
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
                Me.UpdateAuditData()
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
                Me.UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Friend, so only code in this assembly can switch the rate on or off.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                Me.UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Each parent accessor is read once, and the wrappers are held for the object's life, so later
    ''' changes to the row's key columns are not reflected in them.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientNationalServiceRateRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _NationalService = New NationalService(aRow.tblNationalServiceRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub
    ''' <summary>
    ''' Binding entry point: the cast chain is checked before use, so a wrong item or Nothing raises
    ''' InvalidCastException rather than a null reference.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientNationalServiceRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientNationalServiceRateRow)
            _Client = New Client(_Row.tblClientAllocationRowParent)
            _NationalService = New NationalService(_Row.tblNationalServiceRow)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Returns a read-only view of every tier whose key columns match this rate's location, site,
    ''' client, national service, time band and prefix, for binding. The view is live, so matching
    ''' rows added to the table later appear in it.
    ''' </summary>
    Public Function GetAllClientNationalServiceCustomRate() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblClientNationalServiceCustomRate)
        With aView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
            ' The text keys are quoted in the filter expression, while the numeric TimeBandTypeID
            ' is left unquoted.
            .RowFilter = "LocationCode = '" & Me.Client.Site.Location.LocationCode & "' AND " & _
                        "SiteID = '" & Me.Client.Site.SiteID & "' AND " & _
                        "ClientID = '" & Me.Client.ClientID & "' AND " & _
                        "NationalServiceID ='" & Me.NationalService.NationalServiceID & "' AND " & _
                        "TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & "AND " & _
                        "ObretroPrefix ='" & Me.ObretroPrefix.Prefix & "'"

        End With
        Return aView
    End Function
    ''' <summary>
    ''' Upsert keyed on Squence. If this rate already has a tier with that number, its rate, unit
    ''' and interval are overwritten, each setter stamping audit data on a change; otherwise a new
    ''' row is created. For example, with tiers 1 and 2 present, a call with 2 edits tier 2 and a
    ''' call with 3 adds a third row.
    ''' </summary>
    Public Sub AddClientNationalServiceCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim myClientNationalServiceCustomRate As ClientNationalServiceCustomRate = GetClientNationalServiceCustomRate(Squence)
        If Not myClientNationalServiceCustomRate Is Nothing Then
            myClientNationalServiceCustomRate.Rate = Rate
            myClientNationalServiceCustomRate.Unit = Unit
            myClientNationalServiceCustomRate.Interval = Interval
        Else
            ' The new row copies every key from this rate's parent wrappers, so the relation links
            ' it back here and the filter in GetAllClientNationalServiceCustomRate matches it.
            Dim newtblClientNationalServiceCustomRateRow As CBSDataSet.tblClientNationalServiceCustomRateRow = MyZALDEZOData.tblClientNationalServiceCustomRate.NewtblClientNationalServiceCustomRateRow
            newtblClientNationalServiceCustomRateRow.LocationCode = Me.Client.Site.Location.LocationCode
            newtblClientNationalServiceCustomRateRow.SiteID = Me.Client.Site.SiteID
            newtblClientNationalServiceCustomRateRow.ClientID = Me.Client.ClientID
            newtblClientNationalServiceCustomRateRow.NationalServiceID = Me.NationalService.NationalServiceID
            newtblClientNationalServiceCustomRateRow.TimeBandTypeID = Me.TimeBandType.TimeBandTypeID
            newtblClientNationalServiceCustomRateRow.ObretroPrefix = Me.ObretroPrefix.Prefix
            newtblClientNationalServiceCustomRateRow.Sequence = Squence
            newtblClientNationalServiceCustomRateRow.Rate = Rate
            newtblClientNationalServiceCustomRateRow.Unit = Unit
            newtblClientNationalServiceCustomRateRow.Interval = Interval
            newtblClientNationalServiceCustomRateRow.CreatedBy = CurrentUser.Username
            newtblClientNationalServiceCustomRateRow.DateCreated = Now
            newtblClientNationalServiceCustomRateRow.UpdatedBy = CurrentUser.Username
            newtblClientNationalServiceCustomRateRow.LastUpdated = Now
            ' Until this Add the row is detached, and neither lookup can see it.
            MyZALDEZOData.tblClientNationalServiceCustomRate.Rows.Add(newtblClientNationalServiceCustomRateRow)
        End If
    End Sub
    Public Function GetClientNationalServiceCustomRate(ByVal Sequence As Integer) As ClientNationalServiceCustomRate
        ' Walks only this rate's child rows through the typed relation and returns a new wrapper
        ' for the first row whose Sequence matches; Nothing means there is no such tier.
        For Each aRow As CBSDataSet.tblClientNationalServiceCustomRateRow In _Row.GettblClientNationalServiceCustomRateRows
            If aRow.Sequence = Sequence Then
                Return New ClientNationalServiceCustomRate(aRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a new list of wrappers on each call, empty when the rate has no tiers, in the order
    ''' the relation returns the child rows.
    ''' </summary>
    Public Function GetClientNationalServiceCustomRate() As ArrayList
        GetClientNationalServiceCustomRate = New ArrayList
        For Each aRow As CBSDataSet.tblClientNationalServiceCustomRateRow In _Row.GettblClientNationalServiceCustomRateRows
            GetClientNationalServiceCustomRate.Add(New ClientNationalServiceCustomRate(aRow))
        Next
    End Function

End Class
