' Presents extension allocations from MyZALDEZOData.tblExtensionAllocation as a DataView over a
' flattened view table. That table also carries the client code and company name from each
' allocation's parent client row, and the site name from that client row's site. LoadTable fills
' the copy at construction. Afterwards, handlers on _OriginalTable add, update and remove view
' rows as source rows are added, changed or deleted, matching them by RefNo. A bound row is mapped
' back to its source allocation by RefNo, and the row filter is reduced to a Like search on one
' chosen column.
Imports ObretroLib
Imports LordaNor
Imports LordaNor.CBSDataSet

Public Class ExtensionAllocationView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionAllocationViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblExtensionAllocationDataTable
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    Enum ExtensionAllocationSearchFiledEnum
        Extension
        ClientCode
        CompanyName
    End Enum

    ''' <summary>
    ''' Setting the filter stores the search text and rebuilds the base filter; the getter returns
    ''' the text, not the built expression.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            Call RefreshFilter()
        End Set
    End Property
    ''' <summary>
    ''' The column the search text applies to; changing it refilters at once with the current text.
    ''' </summary>
    Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            Call RefreshFilter()
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblExtensionAllocation
        Call LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting the WithEvents field to Nothing detaches all three source handlers from the
            ' shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblExtensionAllocationRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionAllocationRowChangeEvent) Handles _OriginalTable.tblExtensionAllocationRowChanged
        ' Add and Change are mirrored here; deletions reach the RowDeleting handler instead.
        If e.Action = DataRowAction.Add Then
            Call AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            Call UpdateRow(e.Row)
        End If
    End Sub
    ''' <summary>
    ''' A deleted allocation (Reload extension allocation deletes them all) leaves the view table.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionAllocationRowDeleting(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionAllocationRowChangeEvent) Handles _OriginalTable.tblExtensionAllocationRowDeleting
        ' Select returns an array, so removing rows from the table inside the loop does not
        ' disturb the iteration. Rows.Remove drops the view row outright rather than marking it
        ' deleted.
        For Each nRow As CBSDataSetView.tblExtensionAllocationViewRow In _SourceTable.Select
            If nRow.REfNo = e.Row.RefNo Then _SourceTable.Rows.Remove(nRow)
        Next
    End Sub
    ''' <summary>
    ''' The site name takes two parent hops, from the allocation to its client allocation row and on
    ''' to that row's site, so both parent rows must exist when the source row is added.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblExtensionAllocationRow)
        With aRow
            Dim vNewrow As CBSDataSetView.tblExtensionAllocationViewRow = _SourceTable.NewtblExtensionAllocationViewRow
            vNewrow.REfNo = .RefNo
            vNewrow.Extension = .Extension
            vNewrow.LocationCode = .LocationCode
            vNewrow.SiteID = .SiteID
            vNewrow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            vNewrow.ClientID = .ClientID
            vNewrow.ClientCode = .tblClientAllocationRowParent.ClientCode
            vNewrow.CompanyName = .tblClientAllocationRowParent.CompanyName
            vNewrow.StartDate = .StartDate
            If Not .IsEndDateNull Then
                vNewrow.EndDate = .EndDate
            End If
            _SourceTable.Rows.Add(vNewrow)
        End With
    End Sub
    ''' <summary>
    ''' Only Extension, StartDate and EndDate are refreshed; site, client and company values keep
    ''' what was copied when the row was added.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblExtensionAllocationRow)
        For Each nRow As CBSDataSetView.tblExtensionAllocationViewRow In _SourceTable.Select
            If nRow.REfNo = Row.RefNo Then
                With nRow
                    .Extension = Row.Extension
                    .StartDate = Row.StartDate
                    ' A null source EndDate must clear any end date the view row already holds.
                    If Row.IsEndDateNull Then
                        .SetEndDateNull()
                    Else
                        .EndDate = Row.EndDate
                    End If
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblExtensionAllocationViewDataTable
        For Each nRow As CBSDataSet.tblExtensionAllocationRow In MyZALDEZOData.tblExtensionAllocation.Select
            Dim vNewrow As CBSDataSetView.tblExtensionAllocationViewRow = _SourceTable.NewtblExtensionAllocationViewRow
            vNewrow.REfNo = nRow.RefNo
            vNewrow.LocationCode = nRow.LocationCode
            vNewrow.SiteID = nRow.SiteID
            vNewrow.SiteName = nRow.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            vNewrow.ClientID = nRow.ClientID
            vNewrow.ClientCode = nRow.tblClientAllocationRowParent.ClientCode
            vNewrow.CompanyName = nRow.tblClientAllocationRowParent.CompanyName
            vNewrow.Extension = nRow.Extension
            vNewrow.StartDate = nRow.StartDate
            If Not nRow.IsEndDateNull Then
                vNewrow.EndDate = nRow.EndDate
            End If
            _SourceTable.Rows.Add(vNewrow)
        Next
        ' Marks the loaded rows Unchanged, so only rows later added or edited through the handlers
        ' carry a pending row state.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Any item other than a DataRowView over a view row, or a RefNo no longer in the source table,
    ''' gives Nothing.
    ''' </summary>
    Public Function GetExtensionAllocation(ByVal DataBoundItem As Object) As ExtensionAllocation
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSetView.tblExtensionAllocationViewRow Then
                    Return GetExtensionAllocation(CType(.Row, CBSDataSetView.tblExtensionAllocationViewRow).REfNo)
                End If
            End With
        End If
        Return Nothing
    End Function

    Private Function GetExtensionAllocation(ByVal RefNo As Integer) As ExtensionAllocation
        ' Linear scan by RefNo; the first match is wrapped in a new ExtensionAllocation.
        For Each nRow As CBSDataSet.tblExtensionAllocationRow In MyZALDEZOData.tblExtensionAllocation.Select
            If nRow.RefNo = RefNo Then
                Return New ExtensionAllocation(nRow)
            End If
        Next
        Return Nothing
    End Function

    Public Sub RefreshFilter()
        Dim SearchString As SearchQuery = New SearchQuery
        ' With empty search text the filter comes from an empty SearchQuery and no condition
        ' narrows the rows. For example, SearchCol "CompanyName" with text "Ac" gives one Like
        ' condition on CompanyName.
        If _RowFilter.Length > 0 Then
            SearchString.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = SearchString.GetString
    End Sub
End Class
