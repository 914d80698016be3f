' Presents the location services held in MyZALDEZOData as a filterable DataView over a copy table
' that also carries each service's billing type name. The constructor copies every original row
' into _SourceTable and binds the view to it. After that, the RowChanged handler on _OriginalTable
' mirrors added and changed rows into the copy. BillingType, SearchCol and RowFilter only store
' values, and the view does not change until RefreshFilter composes them into the base filter.
' GetLocationService maps a bound grid item back to a LocationService built from the original row.
Imports System.Windows.Forms
Imports LordaNor
Imports ObretroLib

Public Class LocationServiceView
    Inherits DataView
    ''' <summary>
    ''' Copy table the view is bound to; after LoadTable builds it, only AddNewRow and UpdateRow
    ''' change it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblLocationServiceViewDataTable
    ''' <summary>
    ''' Source table watched for row changes; because the field is WithEvents, the handler below is
    ''' attached while this field holds the table.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblLocationServiceDataTable
    Public Enum LocationSearchFiledEnum
        Name
        DialNumber
        Description
    End Enum
    ''' <summary>
    ''' When set, RefreshFilter keeps only rows with this billing type's ID; Nothing means no
    ''' billing type condition.
    ''' </summary>
    Private _BillingType As BillingType
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
        End Set
    End Property
    Private _RowFilter As String = String.Empty
    Public Overrides Property RowFilter() As String
        Set(ByVal value As String)
            ' Stores search text only; RefreshFilter writes the composed expression to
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
        _OriginalTable = MyZALDEZOData.tblLocationService
        Me.LoadTable()
    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting the WithEvents field to Nothing detaches the RowChanged handler, so the
            ' shared table stops calling into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
#Region "Table Event Handlers"
    Private Sub _OriginalTable_tblLocationServiceRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblLocationServiceRowChangeEvent) Handles _OriginalTable.tblLocationServiceRowChanged
        ' Only Add and Change actions are mirrored; Delete, Commit and other actions leave the
        ' copy as it is.
        If e.Action = DataRowAction.Add Then
            ' we can add a new row 
            Me.AddNewRow(e.Row)
        ElseIf (e.Action = DataRowAction.Change) Then
            Me.UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' Copies one original row into a new copy row; the row needs a related billing type row, whose
    ''' Name fills BillingTypeName. The added copy row stays in the Added state because no
    ''' AcceptChanges follows.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblLocationServiceRow)
        With aRow
            Dim tmpRow As CBSDataSetView.tblLocationServiceViewRow = _SourceTable.NewtblLocationServiceViewRow()
            tmpRow.LocationCode = .LocationCode
            tmpRow.DialNumber = .DialNumber
            tmpRow.Name = .Name
            tmpRow.Description = .Description
            tmpRow.BillingTypeID = .BillingTypeID
            tmpRow.BillingTypeName = .tblBillingTypeRow.Name
            Me._SourceTable.Rows.Add(tmpRow)
        End With
    End Sub
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblLocationServiceRow)
        ' Scans every copy row and matches on the LocationCode and DialNumber pair, so a row with
        ' code A and dial number 100 updates only the copy row holding both values, and nothing
        ' when no row matches.
        Dim DestRows() As DataRow = Me._SourceTable.Select()
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSetView.tblLocationServiceViewRow)
                If .LocationCode = Row.LocationCode AndAlso .DialNumber = Row.DialNumber Then
                    .Name = Row.Name
                    .Description = Row.Description
                    .BillingTypeID = Row.tblBillingTypeRow.BillingTypeID
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End If
            End With
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Builds a fresh copy table from every current original row, then binds the view to it.
    ''' </summary>
    Private Sub LoadTable()
        Me._SourceTable = New CBSDataSetView.tblLocationServiceViewDataTable
        Dim LineRow As CBSDataSet.tblLocationServiceRow
        Dim tmpRow As CBSDataSetView.tblLocationServiceViewRow
        For Each LineRow In MyZALDEZOData.tblLocationService.Select
            tmpRow = Me._SourceTable.NewtblLocationServiceViewRow()
            tmpRow.LocationCode = LineRow.LocationCode
            tmpRow.DialNumber = LineRow.DialNumber
            tmpRow.Name = LineRow.Name
            tmpRow.Description = LineRow.Description
            tmpRow.BillingTypeID = LineRow.tblBillingTypeRow.BillingTypeID
            tmpRow.BillingTypeName = LineRow.tblBillingTypeRow.Name
            Me._SourceTable.Rows.Add(tmpRow)
        Next
        ' Marks the loaded rows Unchanged, so the copy starts with no pending additions.
        Me._SourceTable.AcceptChanges()
        Me.Table = Me._SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a location service copy row; otherwise
    ''' it looks up the original row by that row's LocationCode and DialNumber.
    ''' </summary>
    Public Function GetLocationService(ByVal DataBoundItem As Object) As LocationService
        If TypeOf DataBoundItem Is DataRowView Then
            Dim tmpRowView As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf tmpRowView.Row Is CBSDataSetView.tblLocationServiceViewRow Then
                Dim LocationCode As String = CType(tmpRowView.Row, CBSDataSetView.tblLocationServiceViewRow).LocationCode
                Dim DialNumber As String = CType(tmpRowView.Row, CBSDataSetView.tblLocationServiceViewRow).DialNumber
                Return GetLocationService(LocationCode, DialNumber)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetLocationService(ByVal LocationCode As String, ByVal DialNumber As String) As LocationService
        ' Scans all original rows and wraps the first one with matching LocationCode and
        ' DialNumber, or returns Nothing.
        Dim DestRows() As DataRow = MyZALDEZOData.tblLocationService.Select()
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSet.tblLocationServiceRow)
                If .LocationCode = LocationCode And .DialNumber = DialNumber Then
                    Return New LocationService(CType(DestRows(I), CBSDataSet.tblLocationServiceRow))
                End If
            End With
        Next
        Return Nothing
    End Function
    Private Function GetLocationDesc(ByVal LocationCode As String) As String
        Dim DestRows() As DataRow = MyZALDEZOData.view_CYRETRAStblLocation.Select
        For I As Integer = 0 To DestRows.Length - 1
            With CType(DestRows(I), CBSDataSet.view_CYRETRAStblLocationRow)
                If .LocationCode = LocationCode Then
                    Return .Description
                End If
            End With
        Next
        Return String.Empty
    End Function
    ''' <summary>
    ''' Rebuilds the base filter from scratch on each call. It adds a billing type equality when
    ''' BillingType is set, and a like condition on SearchCol when the stored text is non-empty;
    ''' with neither, it adds no condition. Callers must call it after changing any of these three
    ''' properties.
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
