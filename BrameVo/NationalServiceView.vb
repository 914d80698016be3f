' Keeps a flat copy of the national service table, with each row also carrying its billing type's
' ID and name, and shows it as a DataView. The constructor builds the copy once. Row-changed
' events from the source table then keep it in step for added and changed rows. Setting the
' billing type, the search column or the row filter rebuilds the base filter through
' RefreshFilter. GetNationalService maps a bound row back to a NationalService built from the
' matching source row.
Imports ObretroLib
Imports LordaNor
Public Class NationalServiceView
    Inherits DataView
    Public Enum NationalServiceSearchFiledEnum
        Name
    End Enum
    ''' <summary>
    ''' The copy this view shows; LoadTable replaces it whole and hands it to the base Table.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalServiceViewDataTable
    ''' <summary>
    ''' WithEvents so that RowChanged on the dataset table reaches the handler below.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblNationalServiceDataTable
    Private _BillingType As BillingType
    Public WriteOnly Property NationalServiceSearchType() As NationalServiceSearchFiledEnum
        Set(ByVal Value As NationalServiceSearchFiledEnum)
            _NationalServiceSearchType = Value
            RefreshFilter()
        End Set
    End Property
    Private _NationalServiceSearchType As NationalServiceSearchFiledEnum
    Private _RowFilter As String = String.Empty
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
            RefreshFilter()
        End Set
    End Property
    ''' <summary>
    ''' Holds only the search text; the built filter expression goes to MyBase.RowFilter, not here.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            RefreshFilter()
        End Set
    End Property
    Private _SearchCol As String = String.Empty
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            RefreshFilter()
        End Set
    End Property
    Public Sub New()
        ' Assigned before LoadTable so the event handler is wired from the start.
        _OriginalTable = MyZALDEZOData.tblNationalService
        LoadTable()
    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dropping the reference unhooks the WithEvents handler, so the shared table stops calling
        ' into a disposed view.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private Sub _OriginalTable_tblNationalServiceRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblNationalServiceRowChangeEvent) Handles _OriginalTable.tblNationalServiceRowChanged
        ' Only Add and Change are handled; other actions leave the view rows as they are.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblNationalServiceRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblNationalServiceViewRow
            NewRow = _SourceTable.NewtblNationalServiceViewRow
            NewRow.NationalServiceID = .NationalServiceID
            NewRow.Name = .Name
            ' Read through the parent billing row, so a row with no parent billing row cannot be
            ' copied.
            NewRow.BillingTypeID = .tblBillingTypeRow.BillingTypeID
            NewRow.BillingTypeName = .tblBillingTypeRow.Name
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblNationalServiceRow)
        ' Scans every view row and updates each one whose ID matches.
        For Each NewRow As CBSDataSetView.tblNationalServiceViewRow In _SourceTable.Select
            If NewRow.NationalServiceID = Row.NationalServiceID Then
                With NewRow
                    .Name = Row.Name
                    .BillingTypeID = Row.tblBillingTypeRow.BillingTypeID
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblNationalServiceViewDataTable
        With MyZALDEZOData.tblNationalService
            Dim NewRow As CBSDataSetView.tblNationalServiceViewRow
            For Each aitem As CBSDataSet.tblNationalServiceRow In .Select
                NewRow = _SourceTable.NewtblNationalServiceViewRow
                NewRow.NationalServiceID = aitem.NationalServiceID
                NewRow.Name = aitem.Name
                NewRow.BillingTypeID = aitem.BillingTypeID
                NewRow.BillingTypeName = aitem.tblBillingTypeRow.Name
                _SourceTable.Rows.Add(NewRow)
            Next
        End With
        ' Marks the loaded rows as unchanged so the fresh copy holds no pending additions.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row whose ID is still found in
    ''' the source table.
    ''' </summary>
    Public Function GetNationalService(ByVal DataBoundItem As Object) As NationalService
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRowView As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf aRowView.Row Is CBSDataSetView.tblNationalServiceViewRow Then
                Dim NationalServiceID As Integer = CType(aRowView.Row, CBSDataSetView.tblNationalServiceViewRow).NationalServiceID
                Return GetNationalService(NationalServiceID)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetNationalService(ByVal NationalServiceID As Integer) As NationalService
        For Each aRow As CBSDataSet.tblNationalServiceRow In MyZALDEZOData.tblNationalService.Select
            If aRow.NationalServiceID = NationalServiceID Then
                Return New NationalService(aRow)
            End If
        Next
        Return Nothing
    End Function
    Private Sub RefreshFilter()
        Dim aSearchQuery As New SearchQuery
        ' Example: billing type ID 3, SearchCol "Name" and filter "tax" give an equality test on
        ' BillingTypeID plus a LIKE on Name; an empty filter adds only the billing test.
        If Not BillingType Is Nothing Then
            aSearchQuery.addEqual("BillingTypeID", BillingType.BillingTypeID)
        End If
        If _RowFilter.Length > 0 Then
            aSearchQuery.addLike(_SearchCol, _RowFilter)
        End If
        ' Writing the base property directly avoids re-entering the overriding setter, which would
        ' recurse.
        MyBase.RowFilter = aSearchQuery.GetString


    End Sub


End Class
