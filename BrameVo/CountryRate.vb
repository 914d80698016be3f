' Each instance holds its row plus wrappers for the location, ISO country, time band type and
' prefix parents, built once in the constructor; these supply the keys that tie tier rows to it.
' Edits go straight into the row and restamp LastUpdated and UpdatedBy only on a real change.
' Tiers are listed through the typed relation or through a filtered view over the whole
' tblCountryCustomRate table. AddCountryCustomRate updates the tier with a given sequence if one
' exists and creates it otherwise.
Imports LordaNor
''' <summary>
''' Standard rate for one location, ISO country, time band and ObretroPrefix. Its tiered custom
''' rates are held as child rows.
''' </summary>
Public Class CountryRate
    Private _Row As CBSDataSet.tblCountryRateRow

    Private _Location As Location
    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property

    Private _ISOCountry As ISOCountry
    Public ReadOnly Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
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
    ''' No cap reads as 0; IsCapAmountNull distinguishes that case from a real zero cap.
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
            ' OrElse matters here, because reading CapAmount on a null typed column throws, so the
            ' null test must short-circuit it. A null cap always counts as changed.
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
    ''' Clears the cap without updating the audit columns.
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
    ''' Friend, so activation can only be changed from within this assembly.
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
    ''' The parent accessors are read once, so later key changes on the row do not refresh these
    ''' wrappers.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblCountryRateRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _ISOCountry = New ISOCountry(aRow.tblISOCountryRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub
    ''' <summary>
    ''' Same rule as the other binding constructors: a wrong item type, or Nothing, raises
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblCountryRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblCountryRateRow)
            _Location = New Location(_Row.view_CYRETRAStblLocationRow)
            _ISOCountry = New ISOCountry(_Row.tblISOCountryRow)
            _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
            _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Read-only, live view of the tiers whose location, ISO country, time band and prefix columns
    ''' equal this rate's, for grid binding. The numeric TimeBandTypeID is left unquoted in the
    ''' filter.
    ''' </summary>
    Public Function GetAllCountryCustomRate() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblCountryCustomRate)
        With aView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
            .RowFilter = "LocationCode = '" & Me.Location.LocationCode & "' AND " & _
                        "ISOCountryCode ='" & Me.ISOCountry.ISOCountryCode & "' AND " & _
                        "TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & "AND " & _
                        "ObretroPrefix ='" & Me.ObretroPrefix.Prefix & "'"

        End With
        Return aView
    End Function
    ''' <summary>
    ''' Upsert on Squence. For example, with tiers 1 and 2 present, Squence 2 overwrites tier 2's
    ''' rate, unit and interval, each setter stamping audit data if its value changes, while Squence
    ''' 3 adds a new row.
    ''' </summary>
    Public Sub AddCountryCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, ByVal Interval As Integer)
        Dim myClientNationalServiceCustomRate As CountryCustomRate = GetCountryCustomRate(Squence)
        If Not myClientNationalServiceCustomRate Is Nothing Then
            myClientNationalServiceCustomRate.Rate = Rate
            myClientNationalServiceCustomRate.Unit = Unit
            myClientNationalServiceCustomRate.Interval = Interval
        Else
            ' Keys are copied from this rate's parent wrappers, so the new row joins the relation
            ' that GetCountryCustomRate walks and matches the GetAllCountryCustomRate filter.
            Dim newtblCountryCustomRateRow As CBSDataSet.tblCountryCustomRateRow = MyZALDEZOData.tblCountryCustomRate.NewtblCountryCustomRateRow
            newtblCountryCustomRateRow.LocationCode = Me.Location.LocationCode
            newtblCountryCustomRateRow.ISOCountryCode = Me.ISOCountry.ISOCountryCode
            newtblCountryCustomRateRow.TimeBandTypeID = Me.TimeBandType.TimeBandTypeID
            newtblCountryCustomRateRow.ObretroPrefix = Me.ObretroPrefix.Prefix
            newtblCountryCustomRateRow.Sequence = Squence
            newtblCountryCustomRateRow.Rate = Rate
            newtblCountryCustomRateRow.Unit = Unit
            newtblCountryCustomRateRow.Interval = Interval
            newtblCountryCustomRateRow.CreatedBy = CurrentUser.Username
            newtblCountryCustomRateRow.DateCreated = Now
            newtblCountryCustomRateRow.UpdatedBy = CurrentUser.Username
            newtblCountryCustomRateRow.LastUpdated = Now
            MyZALDEZOData.tblCountryCustomRate.Rows.Add(newtblCountryCustomRateRow)
        End If
    End Sub
    ''' <summary>
    ''' Searches only this rate's child rows; the first matching sequence wins, and the result is
    ''' Nothing when none matches.
    ''' </summary>
    Public Function GetCountryCustomRate(ByVal Sequence As Integer) As CountryCustomRate
        For Each aRow As CBSDataSet.tblCountryCustomRateRow In _Row.GettblCountryCustomRateRows
            If aRow.Sequence = Sequence Then
                Return New CountryCustomRate(aRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a new list on each call, empty when there are no tiers.
    ''' </summary>
    Public Function GetCountryCustomRate() As ArrayList
        GetCountryCustomRate = New ArrayList
        For Each aRow As CBSDataSet.tblCountryCustomRateRow In _Row.GettblCountryCustomRateRows
            GetCountryCustomRate.Add(New CountryCustomRate(aRow))
        Next
    End Function
End Class
