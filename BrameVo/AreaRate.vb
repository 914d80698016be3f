' Wraps a tblAreaRate row holding the rate, unit, connection fee and cap for one combination of
' location, area, time band type and prefix. The wrappers for those four parents are built at
' construction, and their key values tie the custom rate rows to this rate. Custom steps are read
' in two ways: as child rows of this row, or through filtered read-only views of the shared tables
' in MyZALDEZOData. AddAreaCustomRate edits an existing step with the same sequence instead of
' inserting a second one.
Imports LordaNor
Imports ObretroLib

Public Class AreaRate
    Private _Row As CBSDataSet.tblAreaRateRow
    Private _Location As Location
    Private _Area As Area
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

    Public ReadOnly Property Location() As Location
        Get
            Return _Location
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


    Public Property CapAmount() As Decimal
        Get
            ' A null cap reads as 0 here, so this getter cannot tell a null from a real zero;
            ' IsCapAmountNull can.
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return 0
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' The setter returns early only when a non-null cap already equals Value. A null cap
            ' is always overwritten, so setting 0 on a null row still writes 0 and stamps the
            ' audit columns.
            If Not _Row.IsCapAmountNull AndAlso _Row.CapAmount = Value Then Return
            _Row.CapAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function

    ''' <summary>
    ''' Clears the cap on the row without calling UpdateAuditData, so LastUpdated and UpdatedBy keep
    ''' their earlier values.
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
    ''' Because this is Friend, code outside this assembly can neither read nor change the active
    ''' flag.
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now()
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblAreaRateRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Area = New Area(aRow.tblAreaRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf (.Row) Is CBSDataSet.tblAreaRateRow Then
                    _Row = CType(.Row, CBSDataSet.tblAreaRateRow)
                    _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                    _Area = New Area(_Row.tblAreaRow)
                    _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                    _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
                Else
                    Throw New InvalidCastException
                End If

            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
    Public Function GetAllAreaCustomRate() As DataView
        ' The view covers the whole shared tblAreaCustomRate table and is narrowed by a row filter
        ' built from this rate's four keys. Edit, delete and insert are switched off, so the view
        ' is read-only.
        Dim dv As DataView = New DataView(MyZALDEZOData.tblAreaCustomRate)
        dv.AllowDelete = False
        dv.AllowEdit = False
        dv.AllowNew = False

        dv.RowFilter = "LocationCode = '" & Me.Location.LocationCode & _
         "' AND AreaID ='" & Me.Area.AreaID & _
         "'  AND TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & _
         "AND ObretroPrefix ='" + Me.ObretroPrefix.Prefix + "'"
        Return dv
    End Function
    Public Sub AddAreaCustomRate(ByVal Squence As Integer, ByVal Rate As Decimal, ByVal Unit As Integer, _
        ByVal Interval As Integer)
        Dim aAreaCustomRate As AreaCustomRate
        ' A step with the same sequence is edited in place through its setters, each of which
        ' audits only if its value changed, and no new row is added.
        aAreaCustomRate = GetAreaCustomRate(Squence)
        If Not aAreaCustomRate Is Nothing Then
            aAreaCustomRate.Rate = Rate
            aAreaCustomRate.Unit = Unit
            aAreaCustomRate.Interval = Interval

            Exit Sub
        End If

        Dim aRow As CBSDataSet.tblAreaCustomRateRow

        ' The new row takes this rate's location, area, time band type and prefix keys plus the
        ' sequence and values. Its creation and update audit columns both get the current user and
        ' time.
        aRow = MyZALDEZOData.tblAreaCustomRate.NewtblAreaCustomRateRow

        aRow.LocationCode = Me.Location.LocationCode
        aRow.AreaID = Me.Area.AreaID
        aRow.TimeBandTypeID = Me.TimeBandType.TimeBandTypeID
        aRow.ObretroPrefix = Me.ObretroPrefix.Prefix
        aRow.Sequence = Squence
        aRow.Rate = Rate
        aRow.Unit = Unit
        aRow.Interval = Interval
        aRow.CreatedBy = CurrentUser.Username
        aRow.DateCreated = Now()

        aRow.UpdatedBy = CurrentUser.Username
        aRow.LastUpdated = Now()

        ' The row only joins the in-memory table here; nothing in this method saves it anywhere
        ' else.
        MyZALDEZOData.tblAreaCustomRate.Rows.Add(aRow)

    End Sub
    Public Function GetAreaCustomRate(ByVal Sequence As Integer) As AreaCustomRate
        Dim aRow As CBSDataSet.tblAreaCustomRateRow

        ' Returns the first child row of this rate whose Sequence matches, or Nothing if none
        ' does. For example, with children at sequences 1 and 2, asking for 3 returns Nothing.
        For Each aRow In _Row.GettblAreaCustomRateRows
            If aRow.Sequence = Sequence Then
                Return New AreaCustomRate(aRow)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAreaCustomRate() As ArrayList
        Dim aAreaCustomRateArrayList As New ArrayList
        Dim aRow As CBSDataSet.tblAreaCustomRateRow
        ' Each child row gets its own AreaCustomRate, and a rate with no steps yields an empty
        ' ArrayList.
        For Each aRow In _Row.GettblAreaCustomRateRows
            aAreaCustomRateArrayList.Add(New AreaCustomRate(aRow))
        Next

        Return aAreaCustomRateArrayList
    End Function
    Public Function GetAllExtensionAreaCustomRate() As DataView
        ' Applies the same filter and read-only settings as GetAllAreaCustomRate, but to
        ' tblExtensionAreaCustomRate.
        Dim dv As DataView = New DataView(MyZALDEZOData.tblExtensionAreaCustomRate)
        dv.AllowDelete = False
        dv.AllowEdit = False
        dv.AllowNew = False

        dv.RowFilter = "LocationCode = '" & Me.Location.LocationCode & _
         "' AND AreaID ='" & Me.Area.AreaID & _
         "'  AND TimeBandTypeID =" & Me.TimeBandType.TimeBandTypeID & _
         "AND ObretroPrefix ='" + Me.ObretroPrefix.Prefix + "'"
        Return dv
    End Function

End Class
