' Mirrors MyZALDEZOData.tblNationalServicePrefix into a view table that adds each prefix's
' national service name. The copy is kept current from the original table's row-changed events,
' and bound grid items map back to NationalServicePrefix objects. Filtering takes two steps. The
' overridden RowFilter only stores search text. RefreshFilter then combines that text, matched
' against the column named in SearchCol, with the NationalService selection and writes the real
' base filter.
Imports ObretroLib
Public Class NationalServicePrefixView
    Inherits DataView

    ''' <summary>
    ''' This is the table the view shows. LoadTable creates it fresh.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalServicePrefixViewDataTable
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblNationalServicePrefixDataTable

    Private _NationalService As NationalService
    ''' <summary>
    ''' Holds search text, not a filter expression. Its empty default means no pattern condition is
    ''' applied.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    Public Enum NationalServicePrefixSearchFiledEnum
        Prefix
        Name
    End Enum

    Public Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
        Set(ByVal Value As NationalService)
            _NationalService = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this stores search text instead of filtering. Reading it returns that text, not the
    ''' active filter. The text is applied only by RefreshFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            _RowFilter = Value
        End Set
    End Property

    ''' <summary>
    ''' The column that RefreshFilter matches the stored RowFilter text against.
    ''' </summary>
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
        End Set
    End Property


    Public Sub New()
        ' Assigned before LoadTable, so the change handler is wired from the start.
        _OriginalTable = MyZALDEZOData.tblNationalServicePrefix
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches its handler from the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblNationalServicePrefixRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblNationalServicePrefixRowChangeEvent) Handles _OriginalTable.tblNationalServicePrefixRowChanged
        ' Only Add and Change actions reach the view table.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Resolves NationalServiceID to the parent service's Name. Because this runs after LoadTable's
    ''' AcceptChanges, the new row stays in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblNationalServicePrefixRow)
        With aRow
            Dim aPrefixRow As CBSDataSetView.tblNationalServicePrefixViewRow
            aPrefixRow = _SourceTable.NewtblNationalServicePrefixViewRow
            aPrefixRow.CountryCode = .CountryCode
            aPrefixRow.Prefix = .Prefix
            aPrefixRow.NationalServiceID = .NationalServiceID
            aPrefixRow.NationalServiceName = .tblNationalServiceRow.Name
            aPrefixRow.Name = .Name
            _SourceTable.Rows.Add(aPrefixRow)
        End With
    End Sub

    ''' <summary>
    ''' Rows are matched on Prefix plus CountryCode, the same pair GetNationalServicePrefix uses.
    ''' Only the service and name are refreshed, so a row whose key changed finds no match.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblNationalServicePrefixRow)
        Dim tblrows() As DataRow = _SourceTable.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As CBSDataSetView.tblNationalServicePrefixViewRow = CType(tblrows(I), CBSDataSetView.tblNationalServicePrefixViewRow)
            If tblRow.Prefix = Row.Prefix AndAlso tblRow.CountryCode = Row.CountryCode Then
                With tblRow
                    .NationalServiceID = Row.NationalServiceID
                    .NationalServiceName = Row.tblNationalServiceRow.Name
                    .Name = Row.Name
                End With
            End If
        Next I
    End Sub

    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblNationalServicePrefixViewDataTable

        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalServicePrefix.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim Row As LordaNor.CBSDataSet.tblNationalServicePrefixRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalServicePrefixRow)
            Dim newRow As CBSDataSetView.tblNationalServicePrefixViewRow = _SourceTable.NewtblNationalServicePrefixViewRow

            newRow.CountryCode = Row.CountryCode
            newRow.Prefix = Row.Prefix
            newRow.NationalServiceID = Row.NationalServiceID
            newRow.NationalServiceName = Row.tblNationalServiceRow.Name
            newRow.Name = Row.Name
            _SourceTable.Rows.Add(newRow)
        Next I

        ' Rows start Unchanged, and then the view is bound to this table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row. Otherwise its country code
    ''' and prefix locate the original row.
    ''' </summary>
    Public Function GetNationalServicePrefix(ByVal DataBoundItem As Object) As NationalServicePrefix
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblNationalServicePrefixViewRow Then
                Dim countryCode As String = CType(drv.Row, CBSDataSetView.tblNationalServicePrefixViewRow).CountryCode
                Dim Prefix As String = CType(drv.Row, CBSDataSetView.tblNationalServicePrefixViewRow).Prefix

                Return GetNationalServicePrefix(countryCode, Prefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Linear scan of the original table. Returns the first row matching both values, or Nothing if
    ''' none does.
    ''' </summary>
    Private Function GetNationalServicePrefix(ByVal CountryCode As String, ByVal Prefix As String) As NationalServicePrefix
        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalServicePrefix.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As LordaNor.CBSDataSet.tblNationalServicePrefixRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalServicePrefixRow)
            If tblRow.CountryCode = CountryCode AndAlso tblRow.Prefix = Prefix Then
                Return New NationalServicePrefix(tblRow)
            End If
        Next I
        Return Nothing

    End Function

    Public Sub RefreshFilter()
        Dim aSearchQuery As New SearchQuery

        If Not NationalService Is Nothing Then
            aSearchQuery.addEqual("NationalServiceID", NationalService.NationalServiceID)
        End If

        ' With empty search text the filter depends on NationalService alone.
        If _RowFilter.Length > 0 Then
            aSearchQuery.addLike(_SearchCol, _RowFilter)
        End If

        ' Written through MyBase because this class's own RowFilter only stores text.
        MyBase.RowFilter = aSearchQuery.GetString

    End Sub
End Class
