' Keeps a flattened, display-ready copy of the extension location service rate table and filters
' it for binding. The constructor hooks the shared source table. LoadTable then copies every
' source row into a view-row table, resolving site, client, service, time band and prefix names,
' and makes that copy the view's Table. After that, the source table's RowChanged event sends
' added rows to AddNewRow and changed rows to UpdateRow, so the copy follows the source without a
' reload. Callers set the selection properties and search text, call RefreshFilter to apply them,
' and use GetExtensionLocationServiceRate to turn a bound grid item back into a rate object.
Imports LordaNor.CBSDataSet
Imports BrameVo.CBSDataSetView


Public Class ExtensionLocationServiceRateView
    Inherits DataView

    ''' <summary>
    ''' Flattened copy the view is bound to; its rows are created only by LoadTable and AddNewRow,
    ''' and only UpdateRow changes them afterwards.
    ''' </summary>
    Private WithEvents _SourceTable As tblExtensionLocationServiceRateViewDataTable
    ''' <summary>
    ''' Source table whose RowChanged event keeps _SourceTable in step; because the field is
    ''' WithEvents, assigning it wires the handler and setting it to Nothing unhooks it.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionLocationServiceRateDataTable
#Region " Properties "
    ''' <summary>
    ''' The selection properties below only store an object; the visible rows do not change until
    ''' RefreshFilter reads them, and a property left as Nothing adds no condition.
    ''' </summary>
    Public Property MELDATIXSite() As Site
        Get
            Return _Site
        End Get
        Set(ByVal Value As Site)
            _Site = Value
        End Set
    End Property


    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal Value As Client)
            _Client = Value
        End Set
    End Property

    Public Property ExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal Value As ExtensionAllocation)
            _ExtensionAllocation = Value
        End Set
    End Property

    Public Property LocationService() As LocationService
        Get
            Return _LocationService
        End Get
        Set(ByVal Value As LocationService)
            _LocationService = Value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the DataView filter: setting it stores free search text for RefreshFilter rather
    ''' than a filter expression, and the getter returns that text, not the filter actually applied
    ''' to MyBase.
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
    ''' Column the RowFilter text is matched against with a like condition; it is used only when
    ''' RowFilter is not empty.
    ''' </summary>
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
        End Set
    End Property
#End Region

#Region "Variable"
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _LocationService As LocationService
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
#End Region

#Region " Enum "
    ''' <summary>
    ''' Each value names a column of the view row that a free text search can target.
    ''' </summary>
    Public Enum ExtensionLocationServiceRateSearchFiledEnum As Integer
        ClientID = 0
        ClientCode = 1
        CompanyName = 2
        Extension = 3
    End Enum
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Hooking _OriginalTable before LoadTable means rows added or changed after construction reach
    ''' the handler; LoadTable itself reads the same global table to build the starting copy.
    ''' </summary>
    Public Sub New()
        Me._OriginalTable = Globals.MyZALDEZOData.tblExtensionLocationServiceRate
        Call Me.LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Releasing the source reference also detaches the WithEvents handler, so a disposed view
        ' stops receiving row changes.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Events "
    ''' <summary>
    ''' Only Add and Change are mirrored; deletes and other actions leave _SourceTable as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionLocationServiceRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionLocationServiceRateRowChangeEvent) Handles _OriginalTable.tblExtensionLocationServiceRateRowChanged
        If e.Action = DataRowAction.Add Then
            Me.AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            Me.UpdateRow(e.Row)
        End If
    End Sub
#End Region

#Region " Public Method "
    ''' <summary>
    ''' Builds one view row from a source row. Display names come from looking up the client through
    ''' Globals.CurrentLocation and from following the service, time band and prefix parent
    ''' relations. It repeats the body of LoadTable's loop, so a column added there must be added
    ''' here too. Rows added here are not accepted, so they stay in Added state in _SourceTable.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionLocationServiceRateRow)
        Dim orow As tblExtensionLocationServiceRateRow = aRow
        Dim NewRow As tblExtensionLocationServiceRateViewRow
        NewRow = _SourceTable.NewtblExtensionLocationServiceRateViewRow
        NewRow.LocationCode = orow.LocationCode
        NewRow.SiteID = orow.SiteID
        NewRow.SiteName = Globals.CurrentLocation.GetClient(orow.ClientID).Site.SiteName
        NewRow.ClientID = orow.ClientID
        NewRow.ClientCode = Globals.CurrentLocation.GetClient(orow.ClientID).ClientCode
        NewRow.CompanyName = Globals.CurrentLocation.GetClient(orow.ClientID).CompanyName
        NewRow.Extension = orow.Extension
        NewRow.DialNumber = orow.DialNumber
        NewRow.LocationServiceName = orow.tblLocationServiceRowParent.Name
        NewRow.TimeBandTypeID = orow.TimeBandTypeID
        NewRow.TimeBandTypeName = orow.tblTimeBandTypeRow.Name
        NewRow.ObretroPrefix = orow.ObretroPrefix
        NewRow.ObretroPrefixName = orow.tblObretroPrefixRow.Name
        ' CapAmount is optional: when the source is null, the view column is left unset rather
        ' than copied.
        If Not orow.IsCapAmountNull Then
            NewRow.CapAmount = orow.CapAmount
        End If
        NewRow.Unit = orow.Unit
        NewRow.Rate = orow.Rate
        NewRow.ConnectionFee = orow.ConnectionFee
        _SourceTable.Rows.Add(NewRow)
        orow = Nothing
    End Sub

    ''' <summary>
    ''' Finds view rows by the seven key columns (location code, site, client, extension, dial
    ''' number, time band, prefix) and copies only the value columns. The loop does not stop at the
    ''' first match, so every matching row is updated, and the display names in the view are not
    ''' refreshed.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblExtensionLocationServiceRateRow)
        Dim MyRows As DataRow() = _SourceTable.Select
        Dim I As Integer
        For I = 0 To MyRows.Length - 1
            Dim OrgRow As tblExtensionLocationServiceRateViewRow = MyRows(I)
            If OrgRow.LocationCode = Row.LocationCode AndAlso _
                OrgRow.SiteID = Row.SiteID AndAlso _
            OrgRow.ClientID = Row.ClientID AndAlso _
            OrgRow.Extension = Row.Extension AndAlso _
            OrgRow.DialNumber = Row.DialNumber AndAlso _
            OrgRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
            OrgRow.ObretroPrefix = Row.ObretroPrefix Then

                With OrgRow
                    ' A null cap in the source clears the view's cap, so a removed cap does not
                    ' linger as the old amount.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a new _SourceTable from every row of the shared source table, accepts changes so the
    ''' loaded rows count as unchanged, and finally binds it as this view's Table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New tblExtensionLocationServiceRateViewDataTable
        Dim NewRow As tblExtensionLocationServiceRateViewRow
        Dim orow As tblExtensionLocationServiceRateRow
        Dim MyRows As DataRow() = DirectCast(Globals.MyZALDEZOData.tblExtensionLocationServiceRate, Data.DataTable).Select
        Dim I As Integer
        For I = 0 To MyRows.Length - 1
            orow = MyRows(I)
            NewRow = _SourceTable.NewtblExtensionLocationServiceRateViewRow
            NewRow.LocationCode = orow.LocationCode
            NewRow.SiteID = orow.SiteID
            NewRow.SiteName = Globals.CurrentLocation.GetClient(orow.ClientID).Site.SiteName
            NewRow.ClientID = orow.ClientID
            NewRow.ClientCode = Globals.CurrentLocation.GetClient(orow.ClientID).ClientCode
            NewRow.CompanyName = Globals.CurrentLocation.GetClient(orow.ClientID).CompanyName
            NewRow.Extension = orow.Extension
            NewRow.DialNumber = orow.DialNumber
            NewRow.LocationServiceName = orow.tblLocationServiceRowParent.Name
            NewRow.TimeBandTypeID = orow.TimeBandTypeID
            NewRow.TimeBandTypeName = orow.tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = orow.ObretroPrefix
            NewRow.ObretroPrefixName = orow.tblObretroPrefixRow.Name
            If Not orow.IsCapAmountNull Then
                NewRow.CapAmount = orow.CapAmount
            End If
            NewRow.Unit = orow.Unit
            NewRow.Rate = orow.Rate
            NewRow.ConnectionFee = orow.ConnectionFee
            _SourceTable.Rows.Add(NewRow)
        Next
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
#End Region

#Region " New Public/Private/Friend Function "
    ''' <summary>
    ''' Turns a bound grid item into a rate object. Anything other than a DataRowView over a view
    ''' row returns Nothing; otherwise the key columns are read and the source table is searched for
    ''' the matching row.
    ''' </summary>
    Public Function GetExtensionLocationServiceRate(ByVal DataBoundItem As Object) As ExtensionLocationServiceRate
        If Not TypeOf (DataBoundItem) Is DataRowView Then
            Return Nothing
        End If

        Dim oView As DataRowView = DataBoundItem

        If TypeOf (oView.Row) Is tblExtensionLocationServiceRateViewRow Then
            Dim LocationCode As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).LocationCode
            Dim SiteID As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).SiteID
            Dim ClientID As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).ClientID
            Dim Extension As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).Extension
            Dim TimeBandTypeID As Integer = CType(oView.Row, tblExtensionLocationServiceRateViewRow).TimeBandTypeID
            Dim ObretroPrefix As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).ObretroPrefix
            Dim DialNumber As String = CType(oView.Row, tblExtensionLocationServiceRateViewRow).DialNumber
            Return GetExtensionLocationServiceRate(LocationCode, SiteID, ClientID, Extension, DialNumber, TimeBandTypeID, ObretroPrefix)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear search of the source table on all seven keys. Returns a new
    ''' ExtensionLocationServiceRate for the first match, or Nothing when no row matches.
    ''' </summary>
    Private Function GetExtensionLocationServiceRate(ByVal LocationCode As String, _
                                                     ByVal SiteID As String, _
                                                     ByVal ClientID As String, _
                                                     ByVal Extension As String, _
                                                     ByVal DialNumber As String, _
                                                     ByVal TimeBandTypeID As Integer, _
                                                     ByVal ObretroPrefix As String) As ExtensionLocationServiceRate

        Dim MyRows As DataRow() = DirectCast(Globals.MyZALDEZOData.tblExtensionLocationServiceRate, Data.DataTable).Select

        Dim I As Integer
        For I = 0 To MyRows.Length - 1
            Dim OrgRow As tblExtensionLocationServiceRateRow = MyRows(I)
            If OrgRow.LocationCode = LocationCode AndAlso _
                OrgRow.SiteID = SiteID AndAlso _
            OrgRow.ClientID = ClientID AndAlso _
            OrgRow.Extension = Extension AndAlso _
            OrgRow.TimeBandTypeID = TimeBandTypeID AndAlso _
            OrgRow.ObretroPrefix = ObretroPrefix AndAlso _
            OrgRow.DialNumber = DialNumber Then
                Return New ExtensionLocationServiceRate(OrgRow)
            End If
        Next
        Return Nothing

    End Function
#End Region

#Region "Refresh Filter"
    ''' <summary>
    ''' Rebuilds the DataView filter from the current selections. For example, with Client set to
    ''' ClientID C1, RowFilter set to ab, SearchCol set to CompanyName and the other properties
    ''' Nothing, the query gets an equal condition on ClientID and a like condition on CompanyName
    ''' with ab.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim oSearchQuery As New ObretroLib.SearchQuery
        If Not MELDATIXSite Is Nothing Then
            oSearchQuery.addEqual("SiteID", MELDATIXSite.SiteID)
        End If
        If Not Me.Client Is Nothing Then
            oSearchQuery.addEqual("ClientID", Me.Client.ClientID)
        End If
        If Not Me.ExtensionAllocation Is Nothing Then
            oSearchQuery.addEqual("Extension", Me.ExtensionAllocation.Extension)
        End If

        ' A location service narrows by two columns, LocationCode and DialNumber, since both are
        ' part of a rate's key.
        If Not Me.LocationService Is Nothing Then
            oSearchQuery.addEqual("LocationCode", Me.LocationService.LocationCode)
            oSearchQuery.addEqual("DialNumber", Me.LocationService.DialNumber)
        End If
        If Not Me.TimeBandType Is Nothing Then
            oSearchQuery.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        End If
        If Not Me.ObretroPrefix Is Nothing Then
            oSearchQuery.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If


        If _RowFilter.Length > 0 Then
            oSearchQuery.addLike(_SearchCol, _RowFilter)

        End If
        ' The built string replaces the base filter outright, while the stored RowFilter text
        ' stays as entered.
        MyBase.RowFilter = oSearchQuery.GetString
    End Sub
#End Region
End Class
