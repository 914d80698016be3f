' Shows billing-type markups per location through a bindable copy of the shared markup table. In
' the copy, billing type and prefix names are joined in from parent rows and the rate is converted
' for display. The constructor hooks the shared table and builds the copy, and the row-changed
' handler then appends added rows and refreshes the rates of changed ones. RefreshFilter combines
' three settable criteria (BillingType, ObretroPrefix and the search text) into the base filter.
' GetLocationBillingTypeMarkUp maps a bound row back to an object built from the shared row, so
' that object carries the source rate rather than the converted one.
Imports LordaNor.CBSDataSet
Imports BrameVo.CBSDataSetView

Public Class LocationBillingTypeMarkUpView
    Inherits DataView

    ''' <summary>
    ''' The copy this view shows, and the shared source whose row events keep it in step.
    ''' </summary>
    Private WithEvents _SourceTable As tblLocationBillingTypeMarkUpViewDataTable
    Friend WithEvents _OriginalTable As tblLocationBillingTypeMarkupDataTable
#Region " Public Properties "

    Private _BillingType As BillingType
    ''' <summary>
    ''' Filter criterion read by RefreshFilter, matched on its BillingTypeID.
    ''' </summary>
    Public Property BillingType() As BillingType
        Set(ByVal value As BillingType)
            _BillingType = value
        End Set
        Get
            Return _BillingType

        End Get
    End Property
    Private _ObretroPrefix As ObretroPrefix
    ''' <summary>
    ''' Filter criterion read by RefreshFilter, matched on its Prefix against the copy's
    ''' ObretroPrefix column.
    ''' </summary>
    Public Property ObretroPrefix() As ObretroPrefix
        Set(ByVal value As ObretroPrefix)
            _ObretroPrefix = value
        End Set
        Get
            Return _ObretroPrefix
        End Get
    End Property

    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Overridden so the text is only stored; the coalescing in the setter keeps it non-Nothing,
    ''' which RefreshFilter relies on when it reads Length.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Set(ByVal value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(value, String.Empty)
        End Set
        Get
            Return _RowFilter
        End Get
    End Property

    Private _SearchCol As String = String.Empty
    ''' <summary>
    ''' Copy column that the search text is matched against with a like clause.
    ''' </summary>
    Public Property SearchCol() As String
        Set(ByVal value As String)
            _SearchCol = value

        End Set
        Get
            Return _SearchCol
        End Get
    End Property

#End Region

    Public Sub New()

        MyBase.New()
        ' Assigned before LoadTable, so the WithEvents field hooks the handler before the copy is
        ' built.
        _OriginalTable = MyZALDEZOData.tblLocationBillingTypeMarkup
        LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting the WithEvents field to Nothing unhooks the row-changed handler.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub


    Private Sub _OriginalTable_tblLocationBillingTypeMarkupRowChanged(ByVal sender As Object, ByVal e As tblLocationBillingTypeMarkupRowChangeEvent) Handles _OriginalTable.tblLocationBillingTypeMarkupRowChanged

        ' Added rows are appended to the copy and changed rows get a new rate; other actions are
        ' not handled here.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub

    Public Sub AddNewRow(ByVal aRow As tblLocationBillingTypeMarkupRow)
        With aRow
            Dim NewRow As tblLocationBillingTypeMarkUpViewRow

            NewRow = _SourceTable.NewtblLocationBillingTypeMarkUpViewRow
            NewRow.LocationCode = .LocationCode
            NewRow.BillingTypeID = .BillingTypeID
            ' The parent rows behind tblBillingTypeRow and tblObretroPrefixRow must exist.
            ' Without one, reading Name throws a NullReferenceException.
            NewRow.BillingTypeName = .tblBillingTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' The stored rate is the converted display value, not the source decimal.
            NewRow.Rate = DecimalToMarkupPercentage(.Rate)
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As tblLocationBillingTypeMarkupRow)
        For Each aRow As tblLocationBillingTypeMarkUpViewRow In _SourceTable.Select

            ' Three-part key of LocationCode, BillingTypeID and ObretroPrefix. Only Rate is
            ' refreshed, so a later rename of a billing type or prefix does not reach the copied
            ' names.
            If aRow.LocationCode = Row.LocationCode AndAlso _
               aRow.BillingTypeID = Row.BillingTypeID AndAlso _
               aRow.ObretroPrefix = Row.ObretroPrefix Then
                With aRow
                    .Rate = DecimalToMarkupPercentage(Row.Rate)
                End With
            End If

        Next
    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblLocationBillingTypeMarkUpViewDataTable
        For Each Row As tblLocationBillingTypeMarkupRow In MyZALDEZOData.tblLocationBillingTypeMarkup.Select
            With Row
                Dim NewRow As tblLocationBillingTypeMarkUpViewRow

                NewRow = _SourceTable.NewtblLocationBillingTypeMarkUpViewRow
                NewRow.LocationCode = Row.LocationCode
                ' BillingTypeID is read through the parent billing type row, so, as in AddNewRow,
                ' each source row needs both parent rows.
                NewRow.BillingTypeID = Row.tblBillingTypeRow.BillingTypeID
                NewRow.BillingTypeName = Row.tblBillingTypeRow.Name
                NewRow.ObretroPrefix = Row.ObretroPrefix
                NewRow.ObretroPrefixName = Row.tblObretroPrefixRow.Name
                NewRow.Rate = DecimalToMarkupPercentage(Row.Rate)
                _SourceTable.Rows.Add(NewRow)

            End With
        Next
        ' Accepting leaves the loaded rows Unchanged, so only rows mirrored later show as Added.
        _SourceTable.AcceptChanges()
        Table = _SourceTable

    End Sub

    Public Function GetLocationBillingTypeMarkUp(ByVal DataBoundItem As Object) As LocationBillingTypeMarkUp

        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                ' Any other bound item, or a row from another table, yields Nothing.
                If TypeOf .Row Is tblLocationBillingTypeMarkUpViewRow Then
                    Return GetLocationBillingTypeMarkUp( _
                        CType(.Row, tblLocationBillingTypeMarkUpViewRow).LocationCode, _
                        CType(.Row, tblLocationBillingTypeMarkUpViewRow).BillingTypeID, _
                        CType(.Row, tblLocationBillingTypeMarkUpViewRow).ObretroPrefix)

                End If
            End With
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' Matches all three key parts against the shared table and wraps the first hit; returns
    ''' Nothing when none matches.
    ''' </summary>
    Private Function GetLocationBillingTypeMarkUp(ByVal LocationCode As String, ByVal BillingTypeID As Integer, ByVal ObretroPrefix As String) As LocationBillingTypeMarkUp

        For Each Row As tblLocationBillingTypeMarkupRow In MyZALDEZOData.tblLocationBillingTypeMarkup.Select
            If Row.LocationCode = LocationCode AndAlso _
               Row.BillingTypeID = BillingTypeID AndAlso _
               Row.ObretroPrefix = ObretroPrefix Then
                Return New LocationBillingTypeMarkUp(Row)
            End If
        Next
        Return Nothing

    End Function

    Public Sub RefreshFilter()
        Dim sb As ObretroLib.SearchQuery = New ObretroLib.SearchQuery()
        ' Each criterion that is set adds a clause. A Nothing ObretroPrefix or BillingType, or
        ' empty search text, leaves that criterion out. The literal column names must match the
        ' copy's columns.
        If Not ObretroPrefix Is Nothing Then
            sb.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        End If
        If Not BillingType Is Nothing Then
            sb.addEqual("BillingTypeID", BillingType.BillingTypeID)
        End If
        ' With BillingType and ObretroPrefix set but empty search text, the query holds two
        ' equality clauses and no like clause.
        If _RowFilter.Length > 0 Then
            sb.addLike(_SearchCol, _RowFilter)
        End If
        ' Only this call applies the filter; setting BillingType, ObretroPrefix or RowFilter
        ' alone does not refilter.
        MyBase.RowFilter = sb.GetString
    End Sub
End Class
