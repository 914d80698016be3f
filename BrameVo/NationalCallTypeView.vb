' Presents national call types from MyZALDEZOData as a filterable DataView over a copy table that
' adds each type's billing type name. The constructor copies all original rows into _SourceTable
' and binds the view to it. The RowChanged handler on _OriginalTable then keeps the copy in step
' with added and changed rows. Each setter of BillingType, RowFilter and SeaarchCol calls
' RefreshFilter at once, so the base filter follows the latest values. GetNationalCallType turns a
' bound grid item into a NationalCallType over the original row, whose setters write into that row
' and so raise the Change event mirrored here.
Imports LordaNor
Imports ObretroLib
Public Class NationalCallTypeView
    Inherits DataView
    ''' <summary>
    ''' Copy table the view is bound to; after loading, only AddNewRow and UpdateRow change it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalCallTypeViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblNationalCallTypeDataTable
    Public Enum NationalCallTypeSearchFiledEnum
        Name
        Description
    End Enum
    Private _BillingType As BillingType
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
            ' Reapplies the filter at once; setting Nothing drops the billing type condition.
            Me.RefreshFilter()
        End Set
    End Property
    Private _RowFilter As String = String.Empty
    Public Overrides Property RowFilter() As String
        Set(ByVal value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            Me._RowFilter = If(value, String.Empty)
            ' Recomposes the base filter right away, combining the new text with the current
            ' billing type and search column.
            Me.RefreshFilter()
        End Set
        Get
            Return Me._RowFilter
        End Get
    End Property
    Private _SearchCol As String = String.Empty
    Public Property SeaarchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
            ' Reapplies the current search text against the new column; while the text is empty,
            ' the column does not affect the result.
            Me.RefreshFilter()
        End Set
    End Property
    Public Sub New()
        ' Assigning the WithEvents field attaches the RowChanged handler before the copy is
        ' loaded.
        _OriginalTable = MyZALDEZOData.tblNationalCallType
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
    Private Sub _OriginalTable_tblNationalCallTypeRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblNationalCallTypeRowChangeEvent) Handles _OriginalTable.tblNationalCallTypeRowChanged
        ' Only Add and Change actions reach the copy; other actions leave it untouched.
        If e.Action = DataRowAction.Add Then
            ' we can add a new row 
            Me.AddNewRow(e.Row)
        ElseIf (e.Action = DataRowAction.Change) Then
            Me.UpdateRow(e.Row)
        End If

    End Sub
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblNationalCallTypeRow)
        With aRow
            Dim tmpRow As CBSDataSetView.tblNationalCallTypeViewRow = _SourceTable.NewtblNationalCallTypeViewRow()
            ' Looks up the billing type name by ID instead of through a related row, so an unknown
            ' ID gives an empty description.
            tmpRow.BillingTypeDesc = GetBillingTypeDesc(.BillingTypeID)
            tmpRow.BillingTypeID = .BillingTypeID
            tmpRow.CountryCode = .CountryCode
            tmpRow.Description = .Description
            tmpRow.Name = .Name
            tmpRow.NationalCallTypeID = .NationalCallTypeID
            Me._SourceTable.Rows.Add(tmpRow)
        End With
    End Sub
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblNationalCallTypeRow)
        ' Matches copy rows on NationalCallTypeID alone and refreshes every other copied column,
        ' including the billing type name.
        Dim DestRows() As DataRow = Me._SourceTable.Select()
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSetView.tblNationalCallTypeViewRow)
                If .NationalCallTypeID = Row.NationalCallTypeID Then
                    .Name = Row.Name
                    .Description = Row.Description
                    .CountryCode = Row.CountryCode
                    .BillingTypeID = Row.BillingTypeID
                    .BillingTypeDesc = GetBillingTypeDesc(Row.BillingTypeID)
                End If
            End With
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Builds a fresh copy table from all current original rows and binds the view to it.
    ''' </summary>
    Private Sub LoadTable()
        Me._SourceTable = New CBSDataSetView.tblNationalCallTypeViewDataTable
        Dim LineRow As CBSDataSet.tblNationalCallTypeRow
        Dim tmpRow As CBSDataSetView.tblNationalCallTypeViewRow
        For Each LineRow In MyZALDEZOData.tblNationalCallType.Select
            tmpRow = Me._SourceTable.NewtblNationalCallTypeViewRow()
            tmpRow.NationalCallTypeID = LineRow.NationalCallTypeID
            tmpRow.BillingTypeDesc = GetBillingTypeDesc(LineRow.BillingTypeID)
            tmpRow.BillingTypeID = LineRow.BillingTypeID
            tmpRow.CountryCode = LineRow.CountryCode
            tmpRow.Description = LineRow.Description
            tmpRow.Name = LineRow.Name
            Me._SourceTable.Rows.Add(tmpRow)
        Next
        ' Marks the loaded rows Unchanged, so the copy starts with no pending additions.
        Me._SourceTable.AcceptChanges()
        Me.Table = Me._SourceTable
    End Sub
    Public Function GetNationalCallType(ByVal DataBoundItem As Object) As NationalCallType
        ' Returns Nothing for any item that is not a DataRowView; otherwise it casts the item's
        ' row straight to the copy row type and looks up its ID in the original table.
        If TypeOf DataBoundItem Is DataRowView Then
            Dim tmpRowView As DataRowView = CType(DataBoundItem, DataRowView)
            Return GetNationalCallType(CType(tmpRowView.Row, CBSDataSetView.tblNationalCallTypeViewRow).NationalCallTypeID)
        Else
            Return Nothing
        End If
    End Function
    Private Function GetNationalCallType(ByVal NationalCallTypeID As Integer) As NationalCallType
        ' For ID 7, Select runs the expression NationalCallTypeID=7. The loop then wraps the first
        ' row whose ID matches, or returns Nothing.
        Dim DestRows() As DataRow = MyZALDEZOData.tblNationalCallType.Select("NationalCallTypeID=" & NationalCallTypeID)
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSet.tblNationalCallTypeRow)
                If .NationalCallTypeID = NationalCallTypeID Then
                    Return New NationalCallType(CType(DestRows(I), CBSDataSet.tblNationalCallTypeRow))
                End If
            End With
        Next
        Return Nothing
    End Function
    Private Function GetBillingTypeDesc(ByVal BillingTypeID As Integer) As String
        ' For ID 3, the expression is BillingTypeID=3. The first match's Name is returned, or an
        ' empty string when no row matches.
        Dim DestRows() As DataRow = MyZALDEZOData.tblBillingType.Select("BillingTypeID=" & BillingTypeID)
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSet.tblBillingTypeRow)
                If .BillingTypeID = BillingTypeID Then
                    Return .Name
                End If
            End With
        Next
        Return String.Empty
    End Function
    ''' <summary>
    ''' Builds the filter anew on each call: an equality on BillingTypeID when a billing type is
    ''' set, and a like condition on the search column when the text is non-empty.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim Filter As New SearchQuery
        If Me.BillingType IsNot Nothing Then
            Filter.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        End If
        If _RowFilter.Length > 0 Then
            Filter.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = Filter.GetString
    End Sub
End Class
