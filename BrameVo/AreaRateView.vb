' Gives a flattened, filterable copy of the master area-rate table. The constructor fills a
' private view table from MyZALDEZOData.tblAreaRate, adds the country taken from the rate's area
' plus the area, time band type and ObretroPrefix names, and binds that table as this view's
' Table. The RowChanged handler then mirrors master adds and changes to money and unit values into
' the copy. Setting the filter properties does not filter anything until the caller runs
' RefreshFilter. GetAreaRate turns a bound row back into a new AreaRate over the master row.
Imports LordaNor.CBSDataSet
Imports ObretroLib
Imports BrameVo.CBSDataSetView


Public Class AreaRateView
    Inherits DataView

    ''' <summary>
    ''' Private table this DataView is bound to; LoadTable and AddNewRow fill it, and UpdateRow
    ''' edits it in place.
    ''' </summary>
    Private WithEvents _SourceTable As tblAreaRateViewDataTable

    ''' <summary>
    ''' Because this field is declared WithEvents, the change handler is attached when the
    ''' constructor assigns it and detached when Dispose sets it to Nothing.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblAreaRateDataTable

    ''' <summary>
    ''' ISOCountry, Area, ObretroPrefix and TimeBandType are filter criteria that only RefreshFilter
    ''' reads; Nothing leaves that column unfiltered, and the setters do not re-apply the filter
    ''' themselves.
    ''' </summary>
    Private _ISOCountry As ISOCountry
    Public Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal Value As ISOCountry)
            _ISOCountry = Value
        End Set
    End Property
    Private _Area As Area
    Public Property Area() As Area
        Get
            Return _Area
        End Get
        Set(ByVal Value As Area)
            _Area = Value
        End Set
    End Property
    Private _ObretroPrefix As ObretroPrefix
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    Private _TimebandType As TimeBandType
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblAreaRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Add appends a view row and Change refreshes matching rows; Delete and other actions leave
    ''' the copy unchanged.
    ''' </summary>
    Private Sub _OriginalTable_tblAreaRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblAreaRateRowChangeEvent) Handles _OriginalTable.tblAreaRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same mapping as LoadTable, so the two must be kept in step. The country code and
    ''' name come from the area's country row. A null CapAmount is not assigned, which leaves the
    ''' new row's column at its default.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblAreaRateRow)
        With aRow
            Dim NewRow As tblAreaRateViewRow
            NewRow = _SourceTable.NewtblAreaRateViewRow
            NewRow.LocationCode = .LocationCode
            NewRow.ISOCountryCode = .tblAreaRow.tblISOCountryRow.ISOCountryCode
            NewRow.ISOCountryName = .tblAreaRow.tblISOCountryRow.CountryName
            NewRow.AreaID = .AreaID
            NewRow.AreaName = .tblAreaRow.Name
            NewRow.TimeBandTypeID = .TimeBandTypeID
            NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            If Not .IsCapAmountNull Then
                NewRow.CapAmount = .CapAmount
            End If
            NewRow.Unit = .Unit
            NewRow.Rate = .Rate
            NewRow.ConnectionFee = .ConnectionFee
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' A rate is identified by LocationCode, AreaID, TimeBandTypeID and ObretroPrefix together.
    ''' Only the money and unit columns are refreshed; names keep the values from when the row was
    ''' added.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblAreaRateRow)
        'Find and Update the Row
        For Each cRow As tblAreaRateViewRow In _SourceTable.Select()
            ' All four key columns must match, and every view row with that key is updated.
            If cRow.LocationCode = Row.LocationCode AndAlso _
            cRow.AreaID = Row.AreaID AndAlso _
            cRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
            cRow.ObretroPrefix = Row.ObretroPrefix Then
                With cRow
                    ' A null cap is copied explicitly here, so a cap cleared in the master is also
                    ' cleared in the copy.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next

    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblAreaRateViewDataTable
        For Each aRow As tblAreaRateRow In MyZALDEZOData.tblAreaRate.Select
            With aRow
                Dim NewRow As tblAreaRateViewRow
                NewRow = _SourceTable.NewtblAreaRateViewRow
                NewRow.LocationCode = .LocationCode
                NewRow.ISOCountryCode = .tblAreaRow.tblISOCountryRow.ISOCountryCode
                NewRow.ISOCountryName = .tblAreaRow.tblISOCountryRow.CountryName
                NewRow.AreaID = .AreaID
                NewRow.AreaName = .tblAreaRow.Name
                NewRow.ObretroPrefix = .ObretroPrefix
                NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
                NewRow.TimeBandTypeID = .TimeBandTypeID
                NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
                If Not .IsCapAmountNull Then
                    NewRow.CapAmount = .CapAmount
                End If
                NewRow.ConnectionFee = .ConnectionFee
                NewRow.Rate = .Rate
                NewRow.Unit = .Unit


                _SourceTable.Rows.Add(NewRow)
            End With
        Next
        ' Marks every loaded row Unchanged, so only rows mirrored later carry an Added or Modified
        ' state.
        _SourceTable.AcceptChanges()

        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a tblAreaRateViewRow. The four key
    ''' values are read from that row and passed to the private overload, whose parameters are
    ''' ordered LocationCode, AreaID, ObretroPrefix, TimeBandTypeID.
    ''' </summary>
    Public Function GetAreaRate(ByVal DataBoundItem As Object) As AreaRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf aRow.Row Is tblAreaRateViewRow Then
                Dim LocationCode As String = CType(aRow.Row, tblAreaRateViewRow).LocationCode
                Dim AreaID As Integer = CType(aRow.Row, tblAreaRateViewRow).AreaID
                Dim ObretroPrefix As String = CType(aRow.Row, tblAreaRateViewRow).ObretroPrefix
                Dim TimeBandTypeID As Integer = CType(aRow.Row, tblAreaRateViewRow).TimeBandTypeID
                Return GetAreaRate(LocationCode, AreaID, ObretroPrefix, TimeBandTypeID)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Scans the master rows one by one and returns a new AreaRate for the first row matching all
    ''' four keys, or Nothing if none matches.
    ''' </summary>
    Private Function GetAreaRate(ByVal LocationCode As String, ByVal AreaID As Integer, ByVal ObretroPrefix As String, ByVal TimeBandTypeID As Integer) As AreaRate
        For Each Row As tblAreaRateRow In MyZALDEZOData.tblAreaRate.Select
            If Row.LocationCode = LocationCode AndAlso Row.TimeBandTypeID = TimeBandTypeID AndAlso Row.ObretroPrefix = ObretroPrefix AndAlso Row.AreaID = AreaID Then
                Return New AreaRate(Row)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Adds one condition for each criterion that is set: a like condition on ISOCountryCode, and
    ''' equal conditions on AreaID, TimeBandTypeID and ObretroPrefix. Example: with only Area set to
    ''' an area whose AreaID is 7, the query holds just the condition AreaID equal to 7.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim oSearchQuery As New SearchQuery
        If Not Me.ISOCountry Is Nothing Then
            oSearchQuery.addLike("ISOCountryCode", Me.ISOCountry.ISOCountryCode)
        End If
        If Not Me.Area Is Nothing Then
            oSearchQuery.addEqual("AreaID", Me.Area.AreaID)
        End If
        If Not Me.TimeBandType Is Nothing Then
            oSearchQuery.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        End If
        If Not Me.ObretroPrefix Is Nothing Then
            oSearchQuery.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If
        MyBase.RowFilter = oSearchQuery.GetString
    End Sub
End Class
