' Presents the country rates in MyZALDEZOData.tblCountryRate as a bindable DataView over a
' separate view table. Each rate row is copied there together with the names of its ISO country,
' ObretroPrefix and time band type, taken from the related parent rows. LoadTable fills that copy
' once at construction, and the RowChanged handler on _OriginalTable keeps it in step afterwards
' by adding or updating view rows. A bound row is mapped back to its source rate through the four
' key columns, and RefreshFilter narrows the view by whichever of the three selection properties
' are set.
Imports ObretroLib
Imports LordaNor
Imports LordaNor.CBSDataSet

Public Class CountryRateView
    Inherits DataView
    ''' <summary>
    ''' The flattened copy this view shows; LoadTable creates it, and AddNewRow and UpdateRow change
    ''' it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblCountryRateViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblCountryRateDataTable

    ''' <summary>
    ''' RefreshFilter reads only the key member of each selection: ISOCountryCode, TimeBandTypeID
    ''' and Prefix.
    ''' </summary>
    Private _ISOCountry As ISOCountry
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

    Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal Value As ISOCountry)
            _ISOCountry = Value
        End Set
    End Property
    Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property
    Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        ' Assigning the WithEvents field hooks the source table's row events, so later changes
        ' flow into the copy that LoadTable builds next.
        _OriginalTable = MyZALDEZOData.tblCountryRate
        Call LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting a WithEvents field to Nothing detaches its handler, so the shared source
            ' table stops calling into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblCountryRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblCountryRateRowChangeEvent) Handles _OriginalTable.tblCountryRateRowChanged
        ' Only Add and Change are mirrored; for any other action the view rows are left as they
        ' are.
        If e.Action = DataRowAction.Add Then
            Call AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            Call UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Display names are resolved through the parent relations, and CapAmount stays null when the
    ''' source has none. This is reached from the RowChanged handler, so calling it for a row
    ''' already copied adds a second view row with the same key.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblCountryRateRow)
        With aRow
            Dim vNewrow As CBSDataSetView.tblCountryRateViewRow = _SourceTable.NewtblCountryRateViewRow
            vNewrow.LocationCode = .LocationCode
            vNewrow.ISOCountryCode = .ISOCountryCode
            vNewrow.ISOCountryName = .tblISOCountryRow.CountryName
            vNewrow.ObretroPrefix = .ObretroPrefix
            vNewrow.ObretroPrefixName = .tblObretroPrefixRow.Name
            vNewrow.TimeBandTypeID = .TimeBandTypeID
            vNewrow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            If Not .IsCapAmountNull Then
                vNewrow.CapAmount = .CapAmount
            End If
            vNewrow.Unit = .Unit
            vNewrow.Rate = .Rate
            vNewrow.ConnectionFee = .ConnectionFee
            _SourceTable.Rows.Add(vNewrow)
        End With
    End Sub
    ''' <summary>
    ''' Copies the values that can change without altering the key; the time band and prefix names
    ''' are not refreshed, because they follow from key columns used for the match.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblCountryRateRow)
        For Each nRow As CBSDataSetView.tblCountryRateViewRow In _SourceTable.Select
            ' LocationCode, ISOCountryCode, TimeBandTypeID and ObretroPrefix together identify a
            ' rate.
            If nRow.LocationCode = Row.LocationCode AndAlso _
            nRow.ISOCountryCode = Row.ISOCountryCode AndAlso _
            nRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
            nRow.ObretroPrefix = Row.ObretroPrefix Then
                With nRow
                    .ISOCountryName = Row.tblISOCountryRow.CountryName
                    ' An existing view row may already hold an amount, so a null source value has
                    ' to be written as null here, not skipped as in AddNewRow.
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
        _SourceTable = New CBSDataSetView.tblCountryRateViewDataTable
        For Each nRow As CBSDataSet.tblCountryRateRow In MyZALDEZOData.tblCountryRate.Select
            Dim vNewrow As CBSDataSetView.tblCountryRateViewRow = _SourceTable.NewtblCountryRateViewRow
            vNewrow.LocationCode = nRow.LocationCode
            vNewrow.ISOCountryCode = nRow.ISOCountryCode
            vNewrow.ISOCountryName = nRow.tblISOCountryRow.CountryName
            vNewrow.TimeBandTypeID = nRow.TimeBandTypeID
            vNewrow.TimeBandTypeName = nRow.tblTimeBandTypeRow.Name
            vNewrow.ObretroPrefix = nRow.ObretroPrefix
            vNewrow.ObretroPrefixName = nRow.tblObretroPrefixRow.Name
            If Not nRow.IsCapAmountNull Then
                vNewrow.CapAmount = nRow.CapAmount
            End If
            vNewrow.Unit = nRow.Unit
            vNewrow.Rate = nRow.Rate
            vNewrow.ConnectionFee = nRow.ConnectionFee
            _SourceTable.Rows.Add(vNewrow)
        Next
        ' Marks the loaded rows Unchanged, so only rows added or edited later through the handlers
        ' carry a pending row state.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    ''' <summary>
    ''' The item must be a DataRowView over a view row, and its four key values go to the private
    ''' overload. Any other item, or a key no longer present in the source, gives Nothing.
    ''' </summary>
    Public Function GetCountryRate(ByVal DataBoundItem As Object) As CountryRate
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSetView.tblCountryRateViewRow Then
                    Return GetCountryRate(CType(.Row, CBSDataSetView.tblCountryRateViewRow).LocationCode, _
                    CType(.Row, CBSDataSetView.tblCountryRateViewRow).ISOCountryCode, _
                    CType(.Row, CBSDataSetView.tblCountryRateViewRow).TimeBandTypeID, _
                    CType(.Row, CBSDataSetView.tblCountryRateViewRow).ObretroPrefix)
                End If
            End With
        End If
        Return Nothing
    End Function
    Private Function GetCountryRate(ByVal LocationCode As String, ByVal ISOCountryCode As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As CountryRate
        ' Linear scan of the source table; the first row matching all four keys is wrapped in a
        ' new CountryRate.
        For Each vRow As CBSDataSet.tblCountryRateRow In MyZALDEZOData.tblCountryRate.Select
            If vRow.LocationCode = LocationCode AndAlso _
            vRow.ISOCountryCode = ISOCountryCode AndAlso _
            vRow.TimeBandTypeID = TimeBandTypeID AndAlso _
            vRow.ObretroPrefix = ObretroPrefix Then
                Return New CountryRate(vRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' The property setters in this class do not call this, so callers must call it after changing
    ''' ISOCountry, TimeBandType or ObretroPrefix. A property left as Nothing adds no condition.
    ''' </summary>
    Public Sub RefreshFilter()
        ' For example, with only ISOCountry set, the query holds a single equality on
        ' ISOCountryCode; with none set, the filter comes from an empty SearchQuery.
        Dim SearchString As SearchQuery = New SearchQuery
        If Me.ISOCountry IsNot Nothing Then
            SearchString.addEqual("ISOCountryCode", Me.ISOCountry.ISOCountryCode)
        End If
        If Me.TimeBandType IsNot Nothing Then
            SearchString.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        End If
        If Me.ObretroPrefix IsNot Nothing Then
            SearchString.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If
        MyBase.RowFilter = SearchString.GetString
    End Sub
End Class
