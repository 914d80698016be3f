' Keeps a bindable copy of the shared international dial prefix table and maps a bound row back to
' a domain object. The constructor hooks the shared table and copies its rows into a separate
' table that becomes the view's Table, and the row-changed handler then mirrors added and changed
' rows into that copy. Lookups match the copied key against the shared table, and stored search
' text takes effect only through RefreshFilter.
Imports LordaNor.CBSDataSet
Imports BrameVo.CBSDataSetView

Public Class InternationalDialPrefixView
    Inherits DataView

    ''' <summary>
    ''' _SourceTable is the copy this view shows; _OriginalTable is the shared source whose row
    ''' events keep that copy current.
    ''' </summary>
    Private WithEvents _SourceTable As tblInternationalDialPrefixViewDataTable
    Friend WithEvents _OriginalTable As tblInternationalDialPrefixDataTable
#Region " Public Properties "
    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Overridden so setting the text only stores it; RefreshFilter later turns it into the base
    ''' DataView filter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Set(ByVal value As String)
            _RowFilter = value
        End Set
        Get

            Return _RowFilter
        End Get
    End Property

    Private _SearchCol As String = String.Empty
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
        ' Assigned before LoadTable, so the WithEvents field hooks the row-changed handler before
        ' the copy is built.
        _OriginalTable = MyZALDEZOData.tblInternationalDialPrefix
        LoadTable()

    End Sub


    Private Sub _OriginalTable_tblInternationalDialPrefixRowChanged(ByVal sender As Object, ByVal e As tblInternationalDialPrefixRowChangeEvent) Handles _OriginalTable.tblInternationalDialPrefixRowChanged

        ' Only Add and Change actions reach the copy; any other action is ignored by this handler.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub

    Public Sub AddNewRow(ByVal aRow As tblInternationalDialPrefixRow)
        With aRow
            Dim NewRow As tblInternationalDialPrefixViewRow

            NewRow = _SourceTable.NewtblInternationalDialPrefixViewRow
            NewRow.CountryCode = aRow.CountryCode
            NewRow.Prefix = aRow.Prefix
            ' Description goes through the column indexer, so a DBNull value copies as is, where
            ' reading the typed property would throw.
            NewRow("Description") = aRow("Description")
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As tblInternationalDialPrefixRow)
        ' Linear scan of every copied row; each one matching both CountryCode and Prefix gets the
        ' new Description.
        For Each aRow As tblInternationalDialPrefixViewRow In _SourceTable.Select

            If aRow.CountryCode = Row.CountryCode AndAlso _
                 aRow.Prefix = Row.Prefix Then
                With aRow
                    .Item("Description") = Row("Description")
                End With
            End If

        Next
    End Sub

    Private Sub LoadTable()
        _SourceTable = New tblInternationalDialPrefixViewDataTable
        For Each Row As tblInternationalDialPrefixRow In MyZALDEZOData.tblInternationalDialPrefix.Select
            With Row
                Dim NewRow As tblInternationalDialPrefixViewRow

                NewRow = _SourceTable.NewtblInternationalDialPrefixViewRow
                NewRow.CountryCode = Row.CountryCode
                NewRow.Prefix = Row.Prefix
                NewRow("Description") = Row("Description")
                _SourceTable.Rows.Add(NewRow)

            End With
        Next
        ' Marks the loaded copies Unchanged; rows later added by AddNewRow stay in the Added
        ' state.
        _SourceTable.AcceptChanges()
        Table = _SourceTable

    End Sub

    Public Function GetInternationalDialPrefix(ByVal DataBoundItem As Object) As InternationalDialPrefix

        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is tblInternationalDialPrefixViewRow Then
                    Return GetInternationalDialPrefix( _
                        CType(.Row, tblInternationalDialPrefixViewRow).CountryCode, _
                        CType(.Row, tblInternationalDialPrefixViewRow).Prefix)

                End If
            End With
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' Searches the shared table, not the copy, and wraps the first row matching both keys in a new
    ''' object, or returns Nothing.
    ''' </summary>
    Private Function GetInternationalDialPrefix(ByVal CountryCode As String, ByVal Prefix As String) As InternationalDialPrefix

        For Each Row As tblInternationalDialPrefixRow In MyZALDEZOData.tblInternationalDialPrefix.Select
            If Row.CountryCode = CountryCode And _
               Row.Prefix = Prefix Then
                Return New InternationalDialPrefix(Row)
            End If
        Next
        Return Nothing

    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing a WithEvents field unhooks its handler, so a disposed view stops following
            ' the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public Sub RefreshFilter()
        Dim sb As ObretroLib.SearchQuery = New ObretroLib.SearchQuery()
        If _RowFilter.Length > 0 Then
            sb.addLike(_SearchCol, _RowFilter)
        End If
        MyBase.RowFilter = sb.GetString
    End Sub
End Class
