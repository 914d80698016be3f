''' <summary>
''' Presents every call-data record as a DataView over a flattened copy that adds split date and
''' time columns and the call data type description. The copy is built once in the constructor;
''' later edits to the shared source table reach it through the RowChanged handler, which patches
''' the matching copied row. Filtering is two-step: callers set CallDataType, IsBillable, SearchCol
''' and the search text in RowFilter, then call RefreshFilter, which combines them and applies the
''' result to the base view. GetCallData maps a data-bound item back to a CallData over the original
''' row.
''' </summary>
Public Class CallDataView
    Inherits DataView
    ''' <summary>
    ''' WithEvents lets the Handles clause below receive row changes from the shared call-data
    ''' table.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSCallDataSet.tblCallDataDataTable
    Private WithEvents _SourceTable As CBSDataSetView.tblCallDataViewDataTable
    Private _CallDataType As CallDataType
    ''' <summary>
    ''' 1 keeps only billable calls, 2 only non-billable ones, and any other value, including the
    ''' default 0, adds no billable clause.
    ''' </summary>
    Private _IsBillable As Integer
    ''' <summary>
    ''' Holds the search text, not a filter expression; RefreshFilter turns it into a like-clause on
    ''' SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    Public Enum CallDataSearchFiledEnum
        Extension = 0
        AccountCode = 1
        NumberDialed = 2
    End Enum

    Public Sub New()
        _OriginalTable = MyZALDEZOCallData.tblCallData
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Assigning Nothing to a WithEvents field detaches the Handles handler, so the shared
            ' table stops calling into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are forwarded; other actions leave the copied table untouched.
    ''' </summary>
    Private Sub _OriginalTable_tblCallDataRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSCallDataSet.tblCallDataRowChangeEvent) Handles _OriginalTable.tblCallDataRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSCallDataSet.tblCallDataRow)
    End Sub
    ''' <summary>
    ''' Only the dialed number, account code and billable flag are refreshed; every other column
    ''' keeps the value copied at load time.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSCallDataSet.tblCallDataRow)
        Dim NewRow As CBSDataSetView.tblCallDataViewRow
        For Each NewRow In _SourceTable.Select
            If NewRow.pkid = Row.pkid Then
                With NewRow
                    .NumberDialed = Row.NumberDialed
                    ' Copying through Item passes a DBNull account code through as is, where the
                    ' typed property getter would throw.
                    .Item("AccountCode") = Row.Item("AccountCode")
                    .isBillable = Row.isBillable
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        Dim newRow As CBSDataSetView.tblCallDataViewRow
        _SourceTable = New CBSDataSetView.tblCallDataViewDataTable
        For Each row As LordaNor.CBSCallDataSet.tblCallDataRow In MyZALDEZOCallData.tblCallData.Select
            newRow = _SourceTable.NewtblCallDataViewRow
            With newRow
                .pkid = row.pkid
                .PeriodCode = row.PeriodCode
                .LocationCode = row.LocationCode
                .Extension = row.Extension
                .DateTimeOrigination = row.DateTimeOrigination
                .Duration = row.Duration
                .NumberDialed = row.NumberDialed
                .Item("AccountCode") = row.Item("AccountCode")
                .DateOrigination = FormatDateTime(row.DateTimeOrigination, DateFormat.ShortDate)
                .TimeOrigination = FormatDateTime(row.DateTimeOrigination, DateFormat.LongTime)
                .isBillable = row.isBillable
                .CallDataTypeID = row.CallDataTypeID
                ' The description comes from the parent call data type row, so each call-data row
                ' needs that parent.
                .CallDataTypeName = row.tblCallDataTypeRow.Description
            End With
            _SourceTable.Rows.Add(newRow)
        Next
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a row of this view's table, or when no
    ''' original row carries that pkid.
    ''' </summary>
    Public Function GetCallData(ByVal DataBoundItem As Object) As CallData
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = DataBoundItem
            If TypeOf drv.Row Is CBSDataSetView.tblCallDataViewRow Then
                Dim pkid As System.Guid = CType(drv.Row, CBSDataSetView.tblCallDataViewRow).pkid
                Return GetCallData(pkid)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetCallData(ByVal pkid As System.Guid) As CallData
        Dim _Row As LordaNor.CBSCallDataSet.tblCallDataRow
        For Each Row As Data.DataRow In MyZALDEZOCallData.tblCallData.Select
            _Row = Row
            If _Row.pkid = pkid Then
                Return New CallData(_Row)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Must be called after changing any filter property, since their setters only store values. A
    ''' search clause is added only when the search text is non-empty, using SearchCol as the column
    ''' name.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim sq As New ObretroLib.SearchQuery
        If Not CallDataType Is Nothing Then
            sq.addEqual("CallDataTypeID", CallDataType.CallDataTypeID)
        End If

        If IsBillable = 1 Then
            sq.addEqual("isBillable", True)
        ElseIf IsBillable = 2 Then
            sq.addEqual("isBillable", False)
        End If

        If _RowFilter.Length > 0 Then
            sq.addLike(_SearchCol, _RowFilter)
        End If
        ' MyBase is required because RowFilter is overridden below to hold search text;
        ' Me.RowFilter would never reach the DataView.
        MyBase.RowFilter = sq.GetString
    End Sub

    ''' <summary>
    ''' Setting this stores the search text only; the view is not filtered until RefreshFilter runs.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            _RowFilter = Value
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
    Public Property CallDataType() As CallDataType
        Get
            Return _CallDataType
        End Get
        Set(ByVal Value As CallDataType)
            _CallDataType = Value
        End Set
    End Property
    Public Property IsBillable() As Integer
        Get
            Return _IsBillable
        End Get
        Set(ByVal Value As Integer)
            _IsBillable = Value
        End Set
    End Property
End Class
