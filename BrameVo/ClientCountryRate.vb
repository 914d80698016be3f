' Wraps typed DataSet rows for a client's per-country rate, keyed by ISO country, time band type
' and prefix, and for the sequenced custom rates beneath it. Setters write only when the value
' changes, then stamp LastUpdated and UpdatedBy, and nothing here saves to the database. Both
' classes can be built from their typed row or from a DataRowView supplied by data binding, and
' each builds fresh wrappers for its related rows. ClientCountryRate lists its custom rates as a
' filtered view or as wrappers, and adds or updates one by its Sequence.
Imports LordaNor

''' <summary>
''' Each instance wraps its parent ClientCountryRate anew, so custom rates that share a parent hold
''' separate parent objects over one row.
''' </summary>
Public Class ClientCountryCustomRate

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientCountryCustomRateRow
    Private _ClientCountryRate As ClientCountryRate
    Private _Sequence As Integer

#End Region

#Region "Public Properties"

    Public ReadOnly Property ClientCountryRate() As ClientCountryRate
        Get
            Return _ClientCountryRate
        End Get
    End Property

    ''' <summary>
    ''' Read-only. Sequence is assigned when AddClientCountryCustomRate creates the row, and it is
    ''' the value that method matches to decide between update and insert.
    ''' </summary>
    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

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
            ' Skipping equal values keeps the audit columns intact when a caller writes back an
            ' unchanged rate.
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval <> Value Then
                _Row.Interval = Value
                UpdateAuditData()
            End If
        End Set
    End Property

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Called by each setter only after a real change. It stamps the local time and the current
    ''' user's name.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Used when ClientCountryRate walks its child rows. The parent comes from the typed DataSet
    ''' relation.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientCountryCustomRateRow)
        _Row = aRow
        _ClientCountryRate = New ClientCountryRate(aRow.tblClientCountryRateRowParent)
    End Sub

    ''' <summary>
    ''' Rejects with InvalidCastException anything that is not a DataRowView over a
    ''' tblClientCountryCustomRateRow, Nothing included.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientCountryCustomRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientCountryCustomRateRow)
                _ClientCountryRate = New ClientCountryRate(_Row.tblClientCountryRateRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

#End Region

End Class
''' <summary>
''' Holds one client country rate row and owns the custom rates found among its child rows.
''' </summary>
Public Class ClientCountryRate

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientCountryRateRow
    Private _Client As Client
    Private _ISOCountry As ISOCountry
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

#End Region

#Region "Public Properties"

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

    ''' <summary>
    ''' A missing cap reads as 0, so use IsCapAmountNull to tell it apart from a real zero cap.
    ''' </summary>
    Public Property CapAmount() As Decimal
        Get
            If _Row.IsCapAmountNull = False Then
                Return _Row.CapAmount
            Else
                Return Decimal.Zero
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' Exits only when a cap is present and equal. On a null cap, any Value, 0 included, is
            ' written and audited.
            If _Row.IsCapAmountNull = False AndAlso _Row.CapAmount = Value Then
                Exit Property
            End If
            _Row.CapAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function

    ''' <summary>
    ''' Clears the cap without calling UpdateAuditData, so the audit columns keep their earlier
    ''' values.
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
    ''' Friend, so only code in this assembly reads or toggles the active flag.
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

#End Region

#Region "Private Methods"

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub



#End Region

#Region "Constructors"

    ''' <summary>
    ''' Client, ISOCountry, TimeBandType and ObretroPrefix are wrapped once here. The read-only
    ''' properties return these same instances.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientCountryRateRow)
        ' Each related wrapper reads its row through the typed relation properties of aRow.
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _ISOCountry = New ISOCountry(aRow.tblISOCountryRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Gives the same result as the row constructor, but from a binding item. Anything but a
    ''' DataRowView over a tblClientCountryRateRow raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientCountryRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientCountryRateRow)
                _Client = New Client(_Row.tblClientAllocationRowParent)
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

#Region "ClientCountryCustomRate"

    ''' <summary>
    ''' Returns a view over the whole custom rate table that refuses edits, deletes and inserts,
    ''' narrowed by a RowFilter built from this rate's key values when called. TimeBandTypeID goes
    ''' in unquoted as a number, and the other keys go in as quoted strings.
    ''' </summary>
    Public Function GetAllClientCountryCustomRate() As DataView
        Dim d As New DataView(MyZALDEZOData.tblClientCountryCustomRate)
        d.AllowDelete = False
        d.AllowEdit = False
        d.AllowNew = False
        d.RowFilter = "LocationCode = '" & Client.Site.Location.LocationCode & "' AND " & _
                        "SiteID = '" & Client.Site.SiteID & "' AND " & _
                        "ClientID = '" & Client.ClientID & "' AND " & _
                        "ISOCountryCode ='" & ISOCountry.ISOCountryCode & "' AND " & _
                        "TimeBandTypeID =" & TimeBandType.TimeBandTypeID & "AND " & _
                        "ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        Return d
    End Function

    ''' <summary>
    ''' Works as an upsert keyed by Squence. A child already holding that sequence gets the new
    ''' values through its setters, each audited only on change. Otherwise a fresh row is built and
    ''' added. Example: with sequences 1 and 2 present, Squence 1 updates the first row and Squence
    ''' 5 inserts one.
    ''' </summary>
    Public Sub AddClientCountryCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim CCCR As ClientCountryCustomRate = GetClientCountryCustomRate(Squence)
        If Not CCCR Is Nothing Then
            CCCR.Rate = Rate
            CCCR.Unit = Unit
            CCCR.Interval = Interval
        Else
            ' Stays detached until Rows.Add. Its key columns are copied from this rate's Client,
            ' ISOCountry, TimeBandType and ObretroPrefix, and it gets both creation and update
            ' audit values.
            Dim r As CBSDataSet.tblClientCountryCustomRateRow = MyZALDEZOData.tblClientCountryCustomRate.NewtblClientCountryCustomRateRow
            r.LocationCode = Client.Site.Location.LocationCode
            r.SiteID = Client.Site.SiteID
            r.ClientID = Client.ClientID
            r.ISOCountryCode = ISOCountry.ISOCountryCode
            r.TimeBandTypeID = TimeBandType.TimeBandTypeID
            r.ObretroPrefix = ObretroPrefix.Prefix
            r.Sequence = Squence
            r.Rate = Rate
            r.Unit = Unit
            r.Interval = Interval
            r.CreatedBy = CurrentUser.Username
            r.DateCreated = Now
            r.UpdatedBy = CurrentUser.Username
            r.LastUpdated = Now
            MyZALDEZOData.tblClientCountryCustomRate.Rows.Add(r)
        End If
    End Sub

    ''' <summary>
    ''' Walks the child rows of this rate row through the DataSet relation and wraps the first with
    ''' a matching Sequence. It returns Nothing when none matches.
    ''' </summary>
    Public Function GetClientCountryCustomRate(ByVal Sequence As Integer) As ClientCountryCustomRate
        For Each r As CBSDataSet.tblClientCountryCustomRateRow In _Row.GettblClientCountryCustomRateRows
            If r.Sequence = Sequence Then Return New ClientCountryCustomRate(r)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Wraps every child custom rate row and returns an empty ArrayList when there are none. Items
    ''' are ClientCountryCustomRate objects and need a cast when read.
    ''' </summary>
    Public Function GetClientCountryCustomRate() As ArrayList
        Dim Results As New ArrayList
        For Each r As CBSDataSet.tblClientCountryCustomRateRow In _Row.GettblClientCountryCustomRateRows
            Results.Add(New ClientCountryCustomRate(r))
        Next
        Return Results
    End Function

#End Region

End Class
