' Presents national prefixes from MyZALDEZOData as a filterable DataView over a copy table that
' adds each prefix's call type name. The constructor copies all original rows into _SourceTable
' and binds the view to it. The RowChanged handler on _OriginalTable then mirrors added and
' changed rows, keyed by LocationCode and Prefix. NationalCallType, SearchCol and RowFilter only
' store values, so RefreshFilter must run before the view shows their effect. GetNationalPrefix
' maps a bound grid item back to a NationalPrefix over the original row, whose setters write into
' that row and so raise the Change event mirrored here.
Imports LordaNor
Imports ObretroLib
Public Class NationalPrefixView
    Inherits DataView
    Public Enum NationalPrefixSearchFiledEnum
        Name
        Prefix
        Description
    End Enum
    ''' <summary>
    ''' Copy table the view is bound to; after loading, only AddNewRow and UpdateRow change it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalPrefixViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblNationalPrefixDataTable
    ''' <summary>
    ''' When set, RefreshFilter keeps only prefixes with this call type's ID; Nothing means no call
    ''' type condition.
    ''' </summary>
    Private _NationalCallType As NationalCallType
    Public Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
        Set(ByVal value As NationalCallType)
            _NationalCallType = value
        End Set
    End Property
    Private _RowFilter As String = String.Empty
    Public Overrides Property RowFilter() As String
        Set(ByVal value As String)
            ' Stores the search text; RefreshFilter writes the composed expression to
            ' MyBase.RowFilter.
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            Me._RowFilter = If(value, String.Empty)
        End Set
        Get
            Return Me._RowFilter
        End Get
    End Property
    ''' <summary>
    ''' Column name given to the like condition in RefreshFilter; it only matters when RowFilter
    ''' holds non-empty text.
    ''' </summary>
    Private _SearchCol As String = String.Empty
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
        End Set
    End Property
    Public Sub New()
        ' Assigning the WithEvents field attaches the RowChanged handler before the copy is
        ' loaded.
        _OriginalTable = MyZALDEZOData.tblNationalPrefix
        Me.LoadTable()
    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting the WithEvents field to Nothing detaches the handler from the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
#Region "Table Event Handlers"
    Private Sub _OriginalTable_tblNationalPrefixRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblNationalPrefixRowChangeEvent) Handles _OriginalTable.tblNationalPrefixRowChanged
        ' Only Add and Change actions are mirrored; other actions leave the copy as it is.
        If e.Action = DataRowAction.Add Then
            ' we can add a new row 
            Me.AddNewRow(e.Row)
        ElseIf (e.Action = DataRowAction.Change) Then
            Me.UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Needs a related national call type row, whose Name fills NationalCallTypeName; the new copy
    ''' row stays in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblNationalPrefixRow)
        With aRow
            Dim tmpRow As CBSDataSetView.tblNationalPrefixViewRow = _SourceTable.NewtblNationalPrefixViewRow()
            tmpRow.LocationCode = .LocationCode
            tmpRow.NationalCallTypeID = .NationalCallTypeID
            tmpRow.NationalCallTypeName = .tblNationalCallTypeRow.Name
            tmpRow.Prefix = .Prefix
            tmpRow.Name = .Name
            tmpRow.Description = .Description
            Me._SourceTable.Rows.Add(tmpRow)
        End With
    End Sub
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblNationalPrefixRow)
        ' Matches on the LocationCode and Prefix pair, so prefix 020 in location L updates only
        ' the copy row holding both values, refreshing the call type and its name.
        Dim DestRows() As DataRow = Me._SourceTable.Select()
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSetView.tblNationalPrefixViewRow)
                If .LocationCode = Row.LocationCode AndAlso .Prefix = Row.Prefix Then
                    .NationalCallTypeID = Row.NationalCallTypeID
                    .NationalCallTypeName = Row.tblNationalCallTypeRow.Name
                    .Name = Row.Name
                    .Description = Row.Description
                End If
            End With
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Builds a fresh copy table from all current original rows and binds the view to it.
    ''' </summary>
    Private Sub LoadTable()
        Me._SourceTable = New CBSDataSetView.tblNationalPrefixViewDataTable
        Dim LineRow As CBSDataSet.tblNationalPrefixRow
        Dim tmpRow As CBSDataSetView.tblNationalPrefixViewRow
        For Each LineRow In MyZALDEZOData.tblNationalPrefix.Select
            tmpRow = Me._SourceTable.NewtblNationalPrefixViewRow()
            tmpRow.LocationCode = LineRow.LocationCode
            tmpRow.NationalCallTypeID = LineRow.NationalCallTypeID
            tmpRow.NationalCallTypeName = LineRow.tblNationalCallTypeRow.Name
            tmpRow.Prefix = LineRow.Prefix
            tmpRow.Name = LineRow.Name
            tmpRow.Description = LineRow.Description
            Me._SourceTable.Rows.Add(tmpRow)
        Next
        ' Marks the loaded rows Unchanged, so the copy starts with no pending additions.
        Me._SourceTable.AcceptChanges()
        Me.Table = Me._SourceTable
    End Sub
    Public Function GetNationalPrefix(ByVal DataBoundItem As Object) As NationalPrefix
        ' Returns Nothing unless the item is a DataRowView over a prefix copy row; otherwise it
        ' looks up the original row by LocationCode and Prefix.
        If TypeOf DataBoundItem Is DataRowView Then
            Dim tmpRowView As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf tmpRowView.Row Is CBSDataSetView.tblNationalPrefixViewRow Then
                Dim LocationCode As String = CType(tmpRowView.Row, CBSDataSetView.tblNationalPrefixViewRow).LocationCode
                Dim Prefix As String = CType(tmpRowView.Row, CBSDataSetView.tblNationalPrefixViewRow).Prefix
                Return GetNationalPrefix(LocationCode, Prefix)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetNationalPrefix(ByVal LocationCode As String, ByVal Prefix As String) As NationalPrefix
        ' Scans all original rows and wraps the first one matching both keys, or returns Nothing.
        Dim DestRows() As DataRow = MyZALDEZOData.tblNationalPrefix.Select()
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSet.tblNationalPrefixRow)
                If .LocationCode = LocationCode And .Prefix = Prefix Then
                    Return New NationalPrefix(CType(DestRows(I), CBSDataSet.tblNationalPrefixRow))
                End If
            End With
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Rebuilds the base filter on each call: an equality on NationalCallTypeID when a call type is
    ''' set, and a like condition on SearchCol when the stored text is non-empty.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim Filter As New SearchQuery
        If Me.NationalCallType IsNot Nothing Then
            Filter.addEqual("NationalCallTypeID", Me.NationalCallType.NationalCallTypeID)
        End If
        If _RowFilter.Length > 0 Then
            Filter.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = Filter.GetString
    End Sub
End Class
