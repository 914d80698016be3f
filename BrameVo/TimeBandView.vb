' Presents the shared MyZALDEZOData.tblTimeBand table as a filterable DataView. Its rows add the
' time band type and ObretroPrefix names, start and end times as HH:mm text, and day-of-week names
' beside their indexes. The constructor copies every source row into a private view table and
' binds it, and the RowChanged handler then adds or patches the copies. Setting TimeBandType,
' ObretroPrefix, RowFilter or SearchCol only stores the value, so callers must call the public
' RefreshFilter to apply it. GetTimeBand maps a bound grid item back to a time band object.
Imports System.Data
Public Class TimeBandView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblTimeBandViewDataTable
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblTimeBandDataTable
    ''' <summary>
    ''' These are filter inputs. None of their setters rebuilds the filter, so a caller sets them
    ''' and then calls RefreshFilter.
    ''' </summary>
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    ''' <summary>
    ''' The search text and the column it is matched against. RefreshFilter uses them only when the
    ''' text is not empty.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    ''' <summary>
    ''' Only the member names are used, through ToString in GetWeekOfIndex. The numeric values 0 to
    ''' 6 play no part in that mapping, which works on indexes 1 to 7.
    ''' </summary>
    Public Enum WeekOfIndexEnum
        Monday = 0
        Tuesday = 1
        Wednesday = 2
        Thursday = 3
        Friday = 4
        Saturday = 5
        Sunday = 6
    End Enum

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimeBandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimeBandType = Value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading RowFilter returns the stored search text, not the built filter string held by
    ''' MyBase.RowFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
        End Set
    End Property

    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblTimeBand
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored into the view table. Other actions leave it
    ''' unchanged.
    ''' </summary>
    Private Sub _OriginalTable_tblTimeBandRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblTimeBandRowChangeEvent) Handles _OriginalTable.tblTimeBandRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Times are turned into text with the 24-hour HH:mm pattern, dropping the date and seconds, so
    ''' a time of five past two in the afternoon becomes 14:05. Each day index is kept beside its
    ''' name, for example index 3 with "Wednesday".
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblTimeBandRow)
        Dim mRow As CBSDataSetView.tblTimeBandViewRow
        With aRow
            mRow = _SourceTable.NewtblTimeBandViewRow
            mRow.TimeBandID = .TimeBandID
            mRow.LocationCode = .LocationCode
            mRow.TimeBandTypeID = .TimeBandTypeID
            mRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            mRow.ObretroPrefix = .ObretroPrefix
            mRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            mRow.StartTime = .StartTime.ToString("HH:mm")
            mRow.StartDayOfWeekIndex = .StartDayOfWeekIndex
            mRow.StartDayOFWeek = GetWeekOfIndex(.StartDayOfWeekIndex)
            mRow.EndTime = .EndTime.ToString("HH:mm")
            mRow.EndDayOfWeekIndex = .EndDayOfWeekIndex
            mRow.EndDayOfWeek = GetWeekOfIndex(.EndDayOfWeekIndex)
            _SourceTable.Rows.Add(mRow)
        End With
    End Sub

    ''' <summary>
    ''' Matches on TimeBandID alone and rewrites every display column except LocationCode and
    ''' TimeBandID. Those two keep the values copied when the row was added.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblTimeBandRow)
        Dim aRow As CBSDataSetView.tblTimeBandViewRow
        For Each aRow In _SourceTable.Select
            If aRow.TimeBandID = Row.TimeBandID Then
                With aRow
                    .TimeBandTypeID = Row.TimeBandTypeID
                    .TimeBandTypeName = Row.tblTimeBandTypeRow.Name
                    .ObretroPrefix = Row.ObretroPrefix
                    .ObretroPrefixName = Row.tblObretroPrefixRow.Name
                    .StartTime = Row.StartTime.ToString("HH:mm")
                    .StartDayOfWeekIndex = Row.StartDayOfWeekIndex
                    .StartDayOFWeek = GetWeekOfIndex(Row.StartDayOfWeekIndex)
                    .EndTime = Row.EndTime.ToString("HH:mm")
                    .EndDayOfWeekIndex = Row.EndDayOfWeekIndex
                    .EndDayOfWeek = GetWeekOfIndex(Row.EndDayOfWeekIndex)
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the same column mapping as AddNewRow, applied to all current source rows. AcceptChanges
    ''' then marks those rows Unchanged before the table is bound to the view.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblTimeBandViewDataTable()
        Dim mRow As CBSDataSetView.tblTimeBandViewRow
        Dim aRow As LordaNor.CBSDataSet.tblTimeBandRow
        For Each aRow In MyZALDEZOData.tblTimeBand.Select
            With aRow
                mRow = _SourceTable.NewtblTimeBandViewRow
                mRow.TimeBandID = .TimeBandID
                mRow.LocationCode = .LocationCode
                mRow.TimeBandTypeID = .TimeBandTypeID
                mRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
                mRow.ObretroPrefix = .ObretroPrefix
                mRow.ObretroPrefixName = .tblObretroPrefixRow.Name
                mRow.StartTime = .StartTime.ToString("HH:mm")
                mRow.StartDayOfWeekIndex = .StartDayOfWeekIndex
                mRow.StartDayOFWeek = GetWeekOfIndex(.StartDayOfWeekIndex)
                mRow.EndTime = .EndTime.ToString("HH:mm")
                mRow.EndDayOfWeekIndex = .EndDayOfWeekIndex
                mRow.EndDayOfWeek = GetWeekOfIndex(.EndDayOfWeekIndex)
                _SourceTable.Rows.Add(mRow)
            End With
        Next
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a row of this view's table. Otherwise
    ''' it looks up the TimeBandID in the source table.
    ''' </summary>
    Public Function GetTimeBand(ByVal DataBoundItem As Object) As TimeBand
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim rowview As DataRowView = DataBoundItem
            If TypeOf (rowview.Row) Is CBSDataSetView.tblTimeBandViewRow Then
                Dim TimeBandID As Integer = CType(rowview.Row, CBSDataSetView.tblTimeBandViewRow).TimeBandID
                Return GetTimeBand(TimeBandID)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' A linear scan that returns a wrapper for the first source row with that TimeBandID, or
    ''' Nothing if there is none.
    ''' </summary>
    Private Function GetTimeBand(ByVal TimeBandID As Integer) As TimeBand
        Dim aRow As LordaNor.CBSDataSet.tblTimeBandRow
        For Each aRow In MyZALDEZOData.tblTimeBand.Select
            If aRow.TimeBandID = TimeBandID Then
                Return New TimeBand(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps 1 to Monday through 7 to Sunday, so 6 gives "Saturday". Any other value, including 0,
    ''' falls to Case Else and gives "Monday".
    ''' </summary>
    Private Function GetWeekOfIndex(ByVal WeekOfIndex As Integer) As String
        Select Case WeekOfIndex
            Case 1
                Return WeekOfIndexEnum.Monday.ToString
            Case 2
                Return WeekOfIndexEnum.Tuesday.ToString
            Case 3
                Return WeekOfIndexEnum.Wednesday.ToString
            Case 4
                Return WeekOfIndexEnum.Thursday.ToString
            Case 5
                Return WeekOfIndexEnum.Friday.ToString
            Case 6
                Return WeekOfIndexEnum.Saturday.ToString
            Case 7
                Return WeekOfIndexEnum.Sunday.ToString
            Case Else
                Return WeekOfIndexEnum.Monday.ToString
        End Select
    End Function

    ''' <summary>
    ''' This method is public because no setter calls it. It adds equality conditions for whichever
    ''' of TimeBandType and ObretroPrefix are set, plus an addLike condition on _SearchCol when
    ''' there is search text. It then writes the result to the base RowFilter, which re-filters the
    ''' rows shown.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim mSearchQuery As New ObretroLib.SearchQuery
        With mSearchQuery
            If Not Me.TimeBandType Is Nothing Then
                .addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
            End If

            If Not Me.ObretroPrefix Is Nothing Then
                .addEqual("ObretroPrefix", ObretroPrefix.Prefix)
            End If

            If Me._RowFilter.Length > 0 Then
                .addLike(Me._SearchCol, Me._RowFilter)
            End If
        End With
        MyBase.RowFilter = mSearchQuery.GetString
    End Sub
End Class
