' Wraps typed DataSet rows for a client's per-area rate and for the sequenced custom rates under
' it, so callers edit row columns through properties instead of through the rows. Each setter
' writes only when the value changes, then stamps LastUpdated and UpdatedBy with Now and
' CurrentUser. Each object is built either from its typed row or from a DataRowView handed over by
' data binding, and each builds fresh wrappers for its related rows at construction.
' ClientAreaRate finds, lists, adds or updates its custom rates by Sequence among the child rows
' of its own row, and changes stay in the in-memory tables.
Imports LordaNor

''' <summary>
''' Holds one custom rate row. Its parent ClientAreaRate is wrapped anew at construction, so two
''' custom rates of the same parent hold separate ClientAreaRate objects over the same parent row.
''' </summary>
Public Class ClientAreaCustomRate

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientAreaCustomRateRow
    Private _ClientAreaRate As ClientAreaRate
    Private _Sequence As Integer

#End Region

#Region "Public Properties"

    Public ReadOnly Property ClientAreaRate() As ClientAreaRate
        Get
            Return _ClientAreaRate
        End Get
    End Property

    ''' <summary>
    ''' No setter is exposed. Sequence is set when AddClientAreaCustomRate creates the row, and it
    ''' is the value that method matches to choose between update and insert.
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
            ' Comparing first leaves the audit columns untouched when a caller writes back the
            ' same value, for example a grid re-saving Unit 60 over 60.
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
    ''' Called by each setter only after a real change. It records the local time and the current
    ''' user's name on the wrapped row.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Used by ClientAreaRate when it walks its child rows. tblClientAreaRateRowParent is this
    ''' row's parent through the DataSet relation.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientAreaCustomRateRow)
        _Row = aRow
        _ClientAreaRate = New ClientAreaRate(aRow.tblClientAreaRateRowParent)
    End Sub

    ''' <summary>
    ''' Accepts the item behind a bound grid row. Anything that is not a DataRowView over a
    ''' tblClientAreaCustomRateRow, Nothing included, raises InvalidCastException before any field
    ''' is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientAreaCustomRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientAreaCustomRateRow)
                _ClientAreaRate = New ClientAreaRate(_Row.tblClientAreaRateRowParent)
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
''' Holds one client area rate row, keyed by client, area, time band type and prefix, and acts as
''' the owner of its sequenced custom rates.
''' </summary>
Public Class ClientAreaRate

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientAreaRateRow
    Private _Client As Client
    Private _Area As Area
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

#End Region

#Region "Public Properties"

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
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
    ''' A null cap reads as zero, so this property cannot tell a missing cap from a zero cap.
    ''' IsCapAmountNull does that.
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
            ' The write is skipped only when a cap exists and equals Value. On a null cap, even
            ' Value 0 is written, which turns the column from null into 0 and stamps the audit
            ' columns.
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
    ''' Clears the cap without calling UpdateAuditData, so LastUpdated and UpdatedBy keep their
    ''' earlier values.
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
    ''' The related Client, Area, TimeBandType and ObretroPrefix are wrapped once here. The
    ''' read-only properties return these same instances.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblClientAreaRateRow)
        ' The four related wrappers below read their rows through the typed relation properties of
        ' aRow.
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
        _Area = New Area(aRow.tblAreaRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    ''' <summary>
    ''' Gives the same result as the row constructor, but from a binding item. It throws
    ''' InvalidCastException unless the item is a DataRowView over a tblClientAreaRateRow.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientAreaRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientAreaRateRow)
                _Client = New Client(_Row.tblClientAllocationRowParent)
                _Area = New Area(_Row.tblAreaRow)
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

#Region "ClientAreaCustomRate"

    ''' <summary>
    ''' Returns a view over the whole custom rate table that refuses edits, deletes and inserts. The
    ''' view is narrowed by a RowFilter built from this rate's key values at call time. String keys
    ''' are quoted, and TimeBandTypeID goes in as a number.
    ''' </summary>
    Public Function GetAllClientAreaCustomRate() As DataView
        Dim d As New DataView(MyZALDEZOData.tblClientAreaCustomRate)
        d.AllowDelete = False
        d.AllowEdit = False
        d.AllowNew = False
        d.RowFilter = "LocationCode = '" & Client.Site.Location.LocationCode & "' AND " & _
                        "SiteID = '" & Client.Site.SiteID & "' AND " & _
                        "ClientID = '" & Client.ClientID & "' AND " & _
                        "AreaID ='" & Area.AreaID & "' AND " & _
                        "TimeBandTypeID =" & TimeBandType.TimeBandTypeID & "AND " & _
                        "ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        Return d
    End Function

    ''' <summary>
    ''' Works as an upsert keyed by Squence. An existing child with that sequence gets the three
    ''' values through its setters, and each setter stamps audit data only if its value changed.
    ''' Otherwise a new row is filled and added. Example: with sequences 1 and 2 present, Squence 2
    ''' updates the second row and Squence 3 adds a row.
    ''' </summary>
    Public Sub AddClientAreaCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim CACR As ClientAreaCustomRate = GetClientAreaCustomRate(Squence)
        If Not CACR Is Nothing Then
            CACR.Rate = Rate
            CACR.Unit = Unit
            CACR.Interval = Interval
        Else
            ' The new row stays detached until Rows.Add. Its key columns come from this rate's
            ' related wrappers, and it receives both the creation and the update audit values.
            Dim r As CBSDataSet.tblClientAreaCustomRateRow = MyZALDEZOData.tblClientAreaCustomRate.NewtblClientAreaCustomRateRow
            r.LocationCode = Client.Site.Location.LocationCode
            r.SiteID = Client.Site.SiteID
            r.ClientID = Client.ClientID
            r.AreaID = Area.AreaID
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
            MyZALDEZOData.tblClientAreaCustomRate.Rows.Add(r)
        End If
    End Sub

    ''' <summary>
    ''' Scans the child rows of this rate row through the DataSet relation and wraps the first one
    ''' whose Sequence matches. It returns Nothing when none matches, and each call builds a new
    ''' wrapper.
    ''' </summary>
    Public Function GetClientAreaCustomRate(ByVal Sequence As Integer) As ClientAreaCustomRate
        For Each r As CBSDataSet.tblClientAreaCustomRateRow In _Row.GettblClientAreaCustomRateRows
            If r.Sequence = Sequence Then Return New ClientAreaCustomRate(r)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Wraps every child custom rate row. The result is an empty ArrayList when there are none, and
    ''' its items must be cast back to ClientAreaCustomRate when read.
    ''' </summary>
    Public Function GetClientAreaCustomRate() As ArrayList
        Dim Results As New ArrayList
        For Each r As CBSDataSet.tblClientAreaCustomRateRow In _Row.GettblClientAreaCustomRateRows
            Results.Add(New ClientAreaCustomRate(r))
        Next
        Return Results
    End Function

#End Region

End Class
