' Gives bound controls a filterable copy of the shared client table. The constructor copies each
' client row into a separate view table, adds the description of its client type, and makes that
' copy the view's table. Setting ClientType, RowFilter or SearchCol rebuilds the base filter
' expression through RefreshFilter. GetMELDATIXClient turns a bound row back into a client object
' by looking up its ClientID in the shared table.
Imports LordaNor.CBSDataSet
Imports LordaNor.CBSDataSetTableAdapters
Imports ObretroLib.Statics
Public Class MELDATIXClientView
    Inherits DataView
    Private WithEvents _SourceTable As CBSDataSetView.view_CYRETRAStblClientViewDataTable
    Friend WithEvents _OriginalTable As view_CYRETRAStblClientDataTable
    Private _ClientType As ClientType
    Private _MELDATIXClientSearchType As MELDATIXClientSearchFiledEnum
    ''' <summary>
    ''' Holds the raw search text. The expression actually applied lives in MyBase.RowFilter, so
    ''' reading RowFilter returns this text and not the composed filter.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    Public Property ClientType() As ClientType
        Get
            Return _ClientType
        End Get
        Set(ByVal value As ClientType)
            _ClientType = value
            RefreshFilter()
        End Set
    End Property
    Public WriteOnly Property MELDATIXClientSearchType() As MELDATIXClientSearchFiledEnum
        Set(ByVal value As MELDATIXClientSearchFiledEnum)
            _MELDATIXClientSearchType = value
            RefreshFilter()
        End Set
    End Property


    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(value, String.Empty)
            RefreshFilter()
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
            RefreshFilter()
        End Set
    End Property
    Public Sub New()
        _OriginalTable = MyZALDEZOData.view_CYRETRAStblClient
        Me.LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub


    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.view_CYRETRAStblClientViewDataTable
        For Each row As view_CYRETRAStblClientRow In MyZALDEZOData.view_CYRETRAStblClient.Select()
            Dim newrow As CBSDataSetView.view_CYRETRAStblClientViewRow = _SourceTable.Newview_CYRETRAStblClientViewRow
            newrow.ClientID = row.ClientID
            newrow.ClientCode = row.ClientCode
            newrow.CompanyName = row.CompanyName
            newrow.ClientType = row.ClientType
            ' Stores the parent type's description so the type can be shown by name, while
            ' filtering still matches on the ClientType column.
            newrow.ClientTypeName = row.view_CYRETRAStblClientTypeRow.Description
            _SourceTable.Rows.Add(newrow)
        Next
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    Public Function GetMELDATIXClient(ByVal DataBoundItem As Object) As MELDATIXClient
        If TypeOf DataBoundItem Is DataRowView Then
            Dim DataView As DataRowView = DataBoundItem
            If TypeOf DataView.Row Is CBSDataSetView.view_CYRETRAStblClientViewRow Then
                ' Only ClientID is read from the view row; the object returned is built from the
                ' matching shared row, not from the copy.
                Dim ClientID As String = CType(DataView.Row, CBSDataSetView.view_CYRETRAStblClientViewRow).ClientID
                Return GetMELDATIXClient(ClientID)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans every shared client row in turn; the first row whose ClientID equals the argument
    ''' wins, and Nothing is returned when none does.
    ''' </summary>
    Private Function GetMELDATIXClient(ByVal ClientID As String) As MELDATIXClient
        For Each itm As view_CYRETRAStblClientRow In MyZALDEZOData.view_CYRETRAStblClient.Select
            If itm.ClientID = ClientID Then Return New MELDATIXClient(itm)
        Next
        Return Nothing
    End Function
    Private Sub RefreshFilter()
        Dim query As New ObretroLib.SearchQuery
        ' A null ClientType adds no condition, so clearing it shows every client type.
        If Not Me.ClientType Is Nothing Then query.addEqual("ClientType", Me.ClientType.ClientTypeID)
        ' The text is matched against whatever column _SearchCol names when the refresh runs.
        ' Empty text adds no condition.
        If _RowFilter.Length > 0 Then
            query.addLike(_SearchCol, _RowFilter)
        End If
        ' Assigning the base property is what applies the expression. Assigning Me.RowFilter would
        ' instead store the expression as search text and call this method again.
        MyBase.RowFilter = query.GetString
    End Sub
    Public Enum MELDATIXClientSearchFiledEnum
        ClientCode
        CompanyName
    End Enum
End Class
