' Shows global dial discounts per location through a bindable copy of the shared discount table,
' with each rate converted for display. The constructor hooks the shared table and builds the
' copy. After that, the row-changed handler appends added rows and refreshes the rate of changed
' ones by their LocationCode and Prefix key. GetLocationGlobalDialDiscount maps a bound row back
' to an object built from the shared row, and RefreshFilter narrows the view by Prefix.
Imports LordaNor.CBSDataSet
Imports BrameVo.CBSDataSetView

Public Class LocationGlobalDialDiscountView
    Inherits DataView

    Private WithEvents _SourceTable As tblLocationGlobalDialDiscountViewDataTable
    ''' <summary>
    ''' Row events from _OriginalTable keep _SourceTable, the copy this view shows, in step.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblGlobalDialDiscountDataTable


#Region " Public Properites "
    ''' <summary>
    ''' Has no initial value, so until it is set it is Nothing and RefreshFilter adds no Prefix
    ''' condition; an empty string is not Nothing and still adds one.
    ''' </summary>
    Private _Prefix As String
    Public Property Prefix() As String
        Set(ByVal value As String)
            _Prefix = value
        End Set
        Get
            Return _Prefix
        End Get
    End Property
#End Region
    Public Sub New()

        MyBase.New()
        ' Assigned before LoadTable, so the WithEvents handler is hooked first.
        _OriginalTable = MyZALDEZOData.tblGlobalDialDiscount
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Unhooks the row-changed handler by clearing the WithEvents field.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblGlobalDialDiscountRowChanged(ByVal sender As Object, ByVal e As tblGlobalDialDiscountRowChangeEvent) Handles _OriginalTable.tblGlobalDialDiscountRowChanged

        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub

    Public Sub AddNewRow(ByVal aRow As tblGlobalDialDiscountRow)
        With aRow
            Dim NewRow As tblLocationGlobalDialDiscountViewRow

            NewRow = _SourceTable.NewtblLocationGlobalDialDiscountViewRow
            NewRow.LocationCode = .LocationCode
            ' Rate is stored as the converted value; UpdateRow and LoadTable use the same
            ' conversion, so all copies agree.
            NewRow.Rate = DeciamlToDiscountPercentage(.Rate)
            NewRow.Prefix = .Prefix
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As tblGlobalDialDiscountRow)
        ' Every copy matching both LocationCode and Prefix gets the new rate; only Rate is
        ' refreshed.
        For Each aRow As tblLocationGlobalDialDiscountViewRow In _SourceTable.Select

            If aRow.LocationCode = Row.LocationCode AndAlso _
               aRow.Prefix = Row.Prefix Then
                With aRow
                    .Rate = DeciamlToDiscountPercentage(Row.Rate)
                End With
            End If

        Next
    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblLocationGlobalDialDiscountViewDataTable
        For Each Row As tblGlobalDialDiscountRow In MyZALDEZOData.tblGlobalDialDiscount.Select
            With Row
                Dim NewRow As tblLocationGlobalDialDiscountViewRow

                NewRow = _SourceTable.NewtblLocationGlobalDialDiscountViewRow
                NewRow.LocationCode = Row.LocationCode
                NewRow.Prefix = Row.Prefix
                NewRow.Rate = DeciamlToDiscountPercentage(Row.Rate)
                _SourceTable.Rows.Add(NewRow)

            End With
        Next
        ' Leaves the loaded copies Unchanged before the copy becomes the view's Table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable

    End Sub

    Public Function GetLocationGlobalDialDiscount(ByVal DataBoundItem As Object) As LocationGlobalDialDiscount

        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                ' Anything other than a DataRowView over a copy row returns Nothing.
                If TypeOf .Row Is tblLocationGlobalDialDiscountViewRow Then
                    Return GetLocationGlobalDialDiscount( _
                        CType(.Row, tblLocationGlobalDialDiscountViewRow).LocationCode, _
                        CType(.Row, tblLocationGlobalDialDiscountViewRow).Prefix)

                End If
            End With
        End If
        Return Nothing

    End Function

    Private Function GetLocationGlobalDialDiscount(ByVal LocationCode As String, ByVal Prefix As String) As LocationGlobalDialDiscount

        ' Searches the shared table, so the returned object carries the source rate, not the
        ' converted one.
        For Each Row As tblGlobalDialDiscountRow In MyZALDEZOData.tblGlobalDialDiscount.Select
            If Row.LocationCode = LocationCode AndAlso _
               Row.Prefix = Prefix Then
                Return New LocationGlobalDialDiscount(Row)
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' RowFilter is not overridden here, so a filter set on this view applies at once. This call
    ''' replaces it with a filter on Prefix when one is set, and with no condition otherwise.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim sb As ObretroLib.SearchQuery = New ObretroLib.SearchQuery()
        If Not Prefix Is Nothing Then sb.addEqual("Prefix", Prefix)
        MyBase.RowFilter = sb.GetString
    End Sub
End Class
