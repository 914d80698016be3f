' Wraps one extension national-service rate row for a client, service, time band and prefix, and
' manages the custom-rate tier rows under it. At construction the client is looked up through
' CurrentLocation and the three related rows are wrapped; those objects later supply the key
' values written into tier filters and new tier rows. AddExtensionNationalServiceCustomRate
' inserts or updates a tier by sequence, relying on GetExtensionNationalServiceCustomRate to
' search this row's children. GetAllExtensionNationalServiceCustomRate gives a read-only view
' filtered on column values.
Imports LordaNor

Public Class ExtensionNationalServiceRate
    Private _Row As CBSDataSet.tblExtensionNationalServiceRateRow
    Private _Client As Client
    Private _NationalService As NationalService
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Public ReadOnly Property NationalService() As NationalService
        Get
            Return _NationalService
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

    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            If _Row.Extension <> Value Then
                _Row.Extension = Value
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Public Property CapAmount() As Decimal
        Get
            ' Null reads back as 0; use IsCapAmountNull to tell an unset cap from a cap of zero.
            If Not _Row.IsCapAmountNull Then Return _Row.CapAmount
            Return 0
        End Get
        Set(ByVal Value As Decimal)
            ' The null test has to run first because a typed row throws when a null CapAmount is
            ' read, and OrElse skips that comparison. For example, a null cap set to 0 is written
            ' and stamped, while a cap of 5 set to 5 is left untouched.
            If _Row.IsCapAmountNull OrElse _Row.CapAmount <> Value Then
                _Row.CapAmount = Value
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function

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
                Call UpdateAuditData()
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
                Call UpdateAuditData()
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
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionNationalServiceRateRow)
        _Row = aRow
        ' The client is fetched from CurrentLocation by ClientID; the service, time band and
        ' prefix are new wrappers over this row's related rows.
        _Client = CurrentLocation.GetClient(aRow.ClientID)
        _NationalService = New NationalService(aRow.tblNationalServiceRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Same setup as the Friend constructor but for a bound grid item. A non-DataRowView, or a row
    ''' from another table, raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionNationalServiceRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _Client = CurrentLocation.GetClient(_Row.ClientID)
                _NationalService = New NationalService(_Row.tblNationalServiceRow)
                _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
    ''' <summary>
    ''' Views the whole tblExtensionNationalServiceCustomRate table in MyZALDEZOData with delete,
    ''' edit and add disabled, so a bound grid can only display rows.
    ''' </summary>
    Public Function GetAllExtensionNationalServiceCustomRate() As DataView
        Dim MyView As DataView
        MyView = New DataView(MyZALDEZOData.tblExtensionNationalServiceCustomRate)
        MyView.AllowDelete = False
        MyView.AllowEdit = False
        MyView.AllowNew = False
        ' TimeBandTypeID is inserted unquoted as a number, while location, site, client,
        ' extension, service and prefix are quoted as text.
        With MyView
            ' The filter includes the Extension condition. It matches only this extension's tiers
            ' for the other keys.
            .RowFilter = "LocationCode = '" & Client.Site.Location.LocationCode & "' AND SiteID = '" & _
            Client.Site.SiteID & "' AND ClientID = '" & Client.ClientID & "' AND Extension = '" & Extension & "' AND NationalServiceID ='" & NationalService.NationalServiceID & _
          "' AND TimeBandTypeID =" & TimeBandType.TimeBandTypeID & "AND ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        End With
        Return MyView
    End Function

    ''' <summary>
    ''' Keyed by sequence. A matching tier gets its values through the setters, which stamp audit
    ''' data only on change; with no match a new row is built and added.
    ''' </summary>
    Public Sub AddExtensionNationalServiceCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim MyData As ExtensionNationalServiceCustomRate
        MyData = Me.GetExtensionNationalServiceCustomRate(Squence)
        If MyData IsNot Nothing Then
            MyData.Rate = Rate
            MyData.Unit = Unit
            MyData.Interval = Interval
        Else
            Dim aRow As CBSDataSet.tblExtensionNationalServiceCustomRateRow
            aRow = MyZALDEZOData.tblExtensionNationalServiceCustomRate.NewtblExtensionNationalServiceCustomRateRow
            With aRow
                ' The keys are copied from this rate and its wrappers, so the new tier satisfies
                ' the filter in GetAllExtensionNationalServiceCustomRate.
                .LocationCode = Client.Site.Location.LocationCode
                .SiteID = Client.Site.SiteID
                .ClientID = Client.ClientID
                .Extension = Extension
                .NationalServiceID = NationalService.NationalServiceID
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
            MyZALDEZOData.tblExtensionNationalServiceCustomRate.Rows.Add(aRow)
        End If
    End Sub

    ''' <summary>
    ''' Walks this row's child tier rows in order and wraps the first one whose sequence matches. It
    ''' returns Nothing when none does, which tells AddExtensionNationalServiceCustomRate to insert.
    ''' </summary>
    Public Function GetExtensionNationalServiceCustomRate(ByVal Sequence As Integer) As ExtensionNationalServiceCustomRate
        Dim aRow As CBSDataSet.tblExtensionNationalServiceCustomRateRow
        For Each aRow In _Row.GettblExtensionNationalServiceCustomRateRows
            If aRow.Sequence = Sequence Then Return New ExtensionNationalServiceCustomRate(aRow)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Wraps each child tier row in a new object; the list is empty when the rate has no tiers.
    ''' </summary>
    Public Function GetExtensionNationalServiceCustomRate() As ArrayList
        Dim aRow As CBSDataSet.tblExtensionNationalServiceCustomRateRow
        Dim MyArray As New ArrayList

        For Each aRow In _Row.GettblExtensionNationalServiceCustomRateRows
            MyArray.Add(New ExtensionNationalServiceCustomRate(aRow))
        Next

        Return MyArray

    End Function

End Class
