' Wraps one per-extension country rate row, with its client, ISO country, time band type and
' prefix resolved once at construction. Edits go through setters that skip unchanged values and
' otherwise stamp the audit fields. The rate owns custom-rate steps keyed by Sequence.
' GetAllExtensionCountryCustomRate shows them read-only through a filtered view of the shared
' table, and AddExtensionCountryCustomRate updates an existing step or inserts a new one. The
' GetExtensionCountryCustomRate overloads find one step or wrap all of them through the row's
' child relation.
Imports LordaNor

Public Class ExtensionCountryRate
#Region " Members & Properties "
    Private _Row As CBSDataSet.tblExtensionCountryRateRow
    ''' <summary>
    ''' Resolved once from CurrentLocation by the row's ClientID.
    ''' </summary>
    Private _Client As Client
    Private _ISOCountry As ISOCountry
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
#End Region

#Region " Public Constructors & Readonly Properties "
    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Public ReadOnly Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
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
#End Region

#Region " Public Properties "
    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            If _Row.Extension = Value Then Exit Property
            _Row.Extension = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property CapAmount() As Decimal
        Get
            ' A null cap reads as 0, so callers that must tell "no cap" from a zero cap use
            ' IsCapAmountNull.
            If Not _Row.IsCapAmountNull Then Return _Row.CapAmount
            Return 0
        End Get
        Set(ByVal Value As Decimal)
            ' The early exit applies only to a non-null cap; assigning 0 to a null cap still
            ' writes 0 and stamps the audit fields.
            If Not (_Row.IsCapAmountNull) AndAlso _Row.CapAmount = Value Then Exit Property
            _Row.CapAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull()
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
    ''' Friend, so only code in this assembly can toggle it; changes are still audited like the
    ''' public setters.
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
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#End Region

#Region " Constructors "
    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionCountryRateRow)
        _Row = aRow
        ' The related rows are reached through the row's relations and wrapped once; the wrappers
        ' keep the values from construction time.
        _Client = CurrentLocation.GetClient(aRow.ClientID)
        _ISOCountry = New ISOCountry(aRow.tblISOCountryRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Same wiring as the Friend constructor, for items that come from data binding; a
    ''' non-DataRowView item or a row of another table raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionCountryRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _Client = CurrentLocation.GetClient(_Row.ClientID)
                _ISOCountry = New ISOCountry(_Row.tblISOCountryRow)
                _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region

#Region " Add Methods "
    Public Function GetAllExtensionCountryCustomRate() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblExtensionCountryCustomRate)
        ' The view is read-only; steps change through AddExtensionCountryCustomRate instead.
        aView.AllowDelete = False
        aView.AllowEdit = False
        aView.AllowNew = False
        ' The filter matches the full key of this rate: location, site and client from the
        ' resolved Client, plus extension, country, time band type and prefix. Text values sit in
        ' single quotes, while TimeBandTypeID is numeric and left unquoted.
        aView.RowFilter = "LocationCode = '" & Me.Client.Site.Location.LocationCode & _
        "' AND SiteID = '" & Me.Client.Site.SiteID & _
        "' AND ClientID = '" & Me.Client.ClientID & _
        "' AND Extension = '" & Me.Extension & _
        "' AND ISOCountryCode ='" & Me.ISOCountry.ISOCountryCode & _
        "' AND TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & _
        "AND ObretroPrefix ='" & Me.ObretroPrefix.Prefix & "'"
        Return aView
    End Function

    ''' <summary>
    ''' Works by sequence. An existing step keeps its row and is updated through its setters, so its
    ''' audit stamp moves only for values that changed. Otherwise a new row gets this rate's key
    ''' columns, the step values, and creation and update stamps with the current user and time.
    ''' </summary>
    Public Sub AddExtensionCountryCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, _
    ByVal Interval As Integer)
        'check for existing row
        Dim aRow As ExtensionCountryCustomRate = GetExtensionCountryCustomRate(Squence)
        If aRow IsNot Nothing Then
            aRow.Rate = Rate
            aRow.Unit = Unit
            aRow.Interval = Interval
        Else 'Add
            Dim newRow As CBSDataSet.tblExtensionCountryCustomRateRow = _
            MyZALDEZOData.tblExtensionCountryCustomRate.NewtblExtensionCountryCustomRateRow
            ' Key columns come from the resolved wrappers, so Client.Site.Location must be
            ' reachable.
            newRow.LocationCode = Me.Client.Site.Location.LocationCode
            newRow.SiteID = Me.Client.Site.SiteID
            newRow.ClientID = Me.Client.ClientID
            newRow.Extension = Me.Extension
            newRow.ISOCountryCode = Me.ISOCountry.ISOCountryCode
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
            MyZALDEZOData.tblExtensionCountryCustomRate.Rows.Add(newRow)
        End If
    End Sub

    Public Function GetExtensionCountryCustomRate(ByVal Sequence As Integer) As ExtensionCountryCustomRate
        ' Looks only among this rate's child rows and returns a new wrapper for the first row with
        ' a matching Sequence, or Nothing.
        Dim Rows() As CBSDataSet.tblExtensionCountryCustomRateRow = Me._Row.GettblExtensionCountryCustomRateRows
        For Each aRow As CBSDataSet.tblExtensionCountryCustomRateRow In Rows
            If aRow.Sequence = Sequence Then Return New ExtensionCountryCustomRate(aRow)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Each call builds fresh wrappers, one for each child row; an empty list means this rate has
    ''' no custom steps.
    ''' </summary>
    Public Function GetExtensionCountryCustomRate() As ArrayList
        Dim aList As New ArrayList
        Dim aItem As ExtensionCountryCustomRate
        Dim rows() As CBSDataSet.tblExtensionCountryCustomRateRow = _
        _Row.GettblExtensionCountryCustomRateRows
        For Each aRow As CBSDataSet.tblExtensionCountryCustomRateRow In rows
            aItem = New ExtensionCountryCustomRate(aRow)
            aList.Add(aItem)
        Next
        Return aList
    End Function
#End Region

End Class
