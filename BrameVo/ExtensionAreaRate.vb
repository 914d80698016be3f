''' <summary>
''' Wraps one per-extension area rate row and manages the numbered custom rate steps stored as its
''' child rows. Client is resolved by id from Globals.CurrentLocation, while Area, TimeBandType and
''' ObretroPrefix wrap the row's parent rows. Setters write directly into the row and stamp audit
''' columns only when a value changes. Custom steps are read through a filtered, read-only DataView
''' or through the row's child relation, and AddExtensionAreaCustomRate upserts a step by its
''' sequence number.
''' </summary>
Public Class ExtensionAreaRate

#Region "Fields"

    Private _Row As LordaNor.CBSDataSet.tblExtensionAreaRateRow
    ''' <summary>
    ''' Looked up through Globals.CurrentLocation.GetClient using the row's ClientID, not taken from
    ''' a parent row; its location, site and client ids feed the view filter and new custom rows.
    ''' </summary>
    Private _Client As Client
    Private _Area As Area
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

#End Region  'Fields

#Region "Properties"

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


    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            If _Row.Extension <> Value Then
                _Row.Extension = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A null CapAmount is returned as Nothing, which for Decimal is 0, so use IsCapAmountNull to
    ''' tell "no cap" from a cap of zero.
    ''' </summary>
    Public Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' The short-cut applies only to a stored value: with a null cap, assigning 0 still
            ' writes 0, clears the null and stamps the audit columns.
            If Not _Row.IsCapAmountNull AndAlso _Row.CapAmount = Value Then Exit Property
            _Row.CapAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function

    ''' <summary>
    ''' Clears the cap to DBNull without calling UpdateAuditData.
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
    ''' Friend, so only code in this assembly can switch the rate on or off; changes are stamped
    ''' like the other setters.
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

#End Region  'Properties

#Region "Methods"
    ''' <summary>
    ''' Records the time and current user whenever a setter actually changes a value.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

#Region "Constructors"

    'Constructor to add New 
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblExtensionAreaRateRow)
        ' Requires the typed row's area, time band and prefix parent rows; each is wrapped in a
        ' new object here.
        _Row = aRow
        _Client = Globals.CurrentLocation.GetClient(aRow.ClientID)
        _Area = New Area(aRow.tblAreaRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    'Constructor to edit and delete data
    Public Sub New(ByVal DataBoundItem As Object)
        ' Same guard as the other DataBoundItem constructors: anything other than a DataRowView
        ' over an area rate row raises InvalidCastException.
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblExtensionAreaRateRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblExtensionAreaRateRow)
                _Client = Globals.CurrentLocation.GetClient(_Row.ClientID)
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

    ''' <summary>
    ''' Returns a view over the whole custom rate table narrowed by RowFilter; AllowDelete,
    ''' AllowEdit and AllowNew are all False, so a bound grid cannot change rows through this view.
    ''' </summary>
    Public Function GetAllExtensionAreaCustomRate() As DataView
        Dim MyDataView As New DataView(Globals.MyZALDEZOData.tblExtensionAreaCustomRate)
        MyDataView.AllowDelete = False
        MyDataView.AllowEdit = False
        MyDataView.AllowNew = False
        ' The filter uses the same seven key values that AddExtensionAreaCustomRate writes into
        ' new rows, so newly added steps appear in the view; TimeBandTypeID is the only value left
        ' unquoted.
        MyDataView.RowFilter = "LocationCode = '" & Client.Site.Location.LocationCode & _
                               "' AND SiteID = '" & Client.Site.SiteID & _
                               "' AND ClientID = '" & Client.ClientID & _
                               "' AND Extension = '" & Extension & _
                               "' AND AreaID ='" & Area.AreaID & _
                               "' AND TimeBandTypeID =" & TimeBandType.TimeBandTypeID & _
                               " AND ObretroPrefix ='" & ObretroPrefix.Prefix & "'"
        Return MyDataView
    End Function

    ''' <summary>
    ''' Upsert by sequence: for example, if step 2 exists its Rate, Unit and Interval are
    ''' overwritten through the wrapper setters, each stamping audit data only if it changed; if
    ''' step 3 does not exist a new row is built.
    ''' </summary>
    Public Sub AddExtensionAreaCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim ExtensionAreaCustomRate As ExtensionAreaCustomRate = GetExtensionAreaCustomRate(Squence)
        If Not (ExtensionAreaCustomRate Is Nothing) Then
            ExtensionAreaCustomRate.Rate = Rate
            ExtensionAreaCustomRate.Unit = Unit
            ExtensionAreaCustomRate.Interval = Interval
        Else
            ' The new row's key columns are copied from this rate and its Client, so it matches
            ' the view filter above.
            Dim Row As LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow = Globals.MyZALDEZOData.tblExtensionAreaCustomRate.NewtblExtensionAreaCustomRateRow
            Row.LocationCode = Client.Site.Location.LocationCode
            Row.SiteID = Client.Site.SiteID
            Row.ClientID = Client.ClientID
            Row.Extension = Extension
            Row.AreaID = Area.AreaID
            Row.TimeBandTypeID = TimeBandType.TimeBandTypeID
            Row.ObretroPrefix = ObretroPrefix.Prefix
            Row.Sequence = Squence
            Row.Rate = Rate
            Row.Unit = Unit
            Row.Interval = Interval
            Row.CreatedBy = CurrentUser.Username
            Row.DateCreated = Now
            Row.UpdatedBy = CurrentUser.Username
            Row.LastUpdated = Now
            ' Once added to the table, the row is found by GetExtensionAreaCustomRate through the
            ' child relation if its key columns match that relation's parent key.
            Globals.MyZALDEZOData.tblExtensionAreaCustomRate.Rows.Add(Row)
        End If
    End Sub

    Public Function GetExtensionAreaCustomRate(ByVal Sequence As Integer) As ExtensionAreaCustomRate
        Dim ExtensionAreaCustomRowRow As LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow
        ' Scans only this row's children through the typed relation, not the whole table, and
        ' returns the first with the given sequence or Nothing.
        For Each ExtensionAreaCustomRowRow In _Row.GettblExtensionAreaCustomRateRows()
            If ExtensionAreaCustomRowRow.Sequence = Sequence Then
                Return New ExtensionAreaCustomRate(ExtensionAreaCustomRowRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetExtensionAreaCustomRate() As ArrayList
        Dim ExtensionAreaCustomRates As New ArrayList
        Dim ExtensionAreaCustomRate As LordaNor.CBSDataSet.tblExtensionAreaCustomRateRow
        ' Wraps every child custom rate row in relation order; the list is empty, not Nothing,
        ' when the rate has no custom steps.
        For Each ExtensionAreaCustomRate In _Row.GettblExtensionAreaCustomRateRows
            ExtensionAreaCustomRates.Add(New ExtensionAreaCustomRate(ExtensionAreaCustomRate))
        Next
        Return ExtensionAreaCustomRates
    End Function

#End Region  'Methods

End Class
