' Presents the client location service rate rows of MyZALDEZOData as a view that can be bound and
' filtered. The constructor points _OriginalTable at the source table. LoadTable then copies every
' source row into a private flattened table, adding site, company, service, time band and prefix
' names taken from parent rows, and binds that copy as the view's Table. After that, the
' RowChanged handler keeps the copy in step with rows added to or changed in the source. Callers
' set the criterion properties and the search text and then call RefreshFilter, which builds the
' real filter; GetClientLocationServiceRate maps a bound item back to a business object.
Imports System.Security
Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports LordaNor
Imports ObretroLib

Public Class ClientLocationServiceRateView
    Inherits DataView

    ''' <summary>
    ''' Flattened copy that the view actually shows; LoadTable builds it, and afterwards only
    ''' AddNewRow and UpdateRow edit it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientLocationServiceRateViewDataTable
    ''' <summary>
    ''' Declared WithEvents so its RowChanged event reaches the handler below; setting the field to
    ''' Nothing detaches that handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientLocationServiceRateDataTable
    Private _Site As Site
    Private _Client As Client
    Private _LocationService As LocationService
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds search text, not a filter expression: the RowFilter override stores it here and
    ''' RefreshFilter turns it into a like term on _SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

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
    ''' Overrides DataView.RowFilter so that assigning it filters nothing by itself; the value takes
    ''' effect only when RefreshFilter writes the composed expression to MyBase.RowFilter. Reading
    ''' it returns the search text, not the active filter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            _RowFilter = Value
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
        End Set
    End Property

    ''' <summary>
    ''' Its member names match columns that LoadTable and AddNewRow fill in the view table.
    ''' </summary>
    Public Enum ClientLocationServiceRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
    End Enum

    ''' <summary>
    ''' _OriginalTable is assigned before LoadTable, so the RowChanged hookup is in place from
    ''' construction; LoadTable then builds _SourceTable and binds it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOData.tblClientLocationServiceRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Setting the WithEvents field to Nothing removes the RowChanged handler, so the source
        ' table stops calling into a disposed view.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored into the copy; any other action, such as Delete,
    ''' leaves the copy as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblClientLocationServiceRateRowChanged(ByVal sender As Object, ByVal e As CBSDataSet.tblClientLocationServiceRateRowChangeEvent) Handles _OriginalTable.tblClientLocationServiceRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Builds one view row from a source row, copying key and value columns and reading display
    ''' names through parent relations. Each parent row must exist, because the names are read
    ''' without a Nothing check. No AcceptChanges follows, so the new view row stays in the Added
    ''' state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientLocationServiceRateRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblClientLocationServiceRateViewRow
            NewRow = _SourceTable.NewtblClientLocationServiceRateViewRow

            NewRow.LocationCode = .LocationCode
            NewRow.SiteID = .SiteID
            NewRow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            NewRow.ClientID = .ClientID
            NewRow.ClientCode = .tblClientAllocationRowParent.ClientCode
            NewRow.CompanyName = .tblClientAllocationRowParent.CompanyName
            NewRow.DialNumber = .DialNumber
            NewRow.LocationServiceName = .tblLocationServiceRowParent.Name
            NewRow.TimeBandTypeID = .TimeBandTypeID
            NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            NewRow.Unit = .Unit
            NewRow.Rate = .Rate
            NewRow.ConnectionFee = .ConnectionFee
            ' When the source CapAmount is null the view column is left unset, so it stays null.
            If Not .IsCapAmountNull Then
                NewRow.CapAmount = .CapAmount
            End If
            _SourceTable.Rows.Add(NewRow)
        End With
    End Sub

    ''' <summary>
    ''' Scans every view row for the six-part key (LocationCode, SiteID, ClientID, DialNumber,
    ''' TimeBandTypeID, ObretroPrefix) and overwrites only the four value columns on each match.
    ''' Keys and name columns are not refreshed, and when no view row matches nothing happens.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientLocationServiceRateRow)
        Dim ar As DataRow() = _SourceTable.Select
        Dim x As Integer
        Dim TargetRow As CBSDataSetView.tblClientLocationServiceRateViewRow
        For x = 0 To ar.Length - 1
            TargetRow = CType(ar(x), CBSDataSetView.tblClientLocationServiceRateViewRow)
            If TargetRow.LocationCode = Row.LocationCode AndAlso TargetRow.SiteID = Row.SiteID AndAlso TargetRow.ClientID = Row.ClientID AndAlso TargetRow.DialNumber = Row.DialNumber AndAlso TargetRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso TargetRow.ObretroPrefix = Row.ObretroPrefix Then
                With TargetRow
                    ' CapAmount is nullable, so a null in the source is carried over with
                    ' SetCapAmountNull instead of being assigned.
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
    ''' Rebuilds _SourceTable from scratch with the same column mapping as AddNewRow, one view row
    ''' per source row. It then accepts changes so all loaded rows start Unchanged, and only after
    ''' that binds the table as this view's Table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientLocationServiceRateViewDataTable
        With MyZALDEZOData
            Dim Pserial As Integer
            Dim ar As DataRow() = CType(.tblClientLocationServiceRate, DataTable).Select
            Dim NewRow As CBSDataSetView.tblClientLocationServiceRateViewRow
            Dim TargetRow As CBSDataSet.tblClientLocationServiceRateRow
            For Pserial = 0 To ar.Length - 1
                TargetRow = CType(ar(Pserial), CBSDataSet.tblClientLocationServiceRateRow)
                With TargetRow
                    NewRow = _SourceTable.NewtblClientLocationServiceRateViewRow
                    NewRow.LocationCode = .LocationCode
                    NewRow.SiteID = .SiteID
                    NewRow.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
                    NewRow.ClientID = .ClientID
                    NewRow.ClientCode = .tblClientAllocationRowParent.ClientCode
                    NewRow.CompanyName = .tblClientAllocationRowParent.CompanyName
                    NewRow.DialNumber = .DialNumber
                    NewRow.LocationServiceName = .tblLocationServiceRowParent.Name
                    NewRow.TimeBandTypeID = .TimeBandTypeID
                    NewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
                    NewRow.ObretroPrefix = .ObretroPrefix
                    NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
                    NewRow.Unit = .Unit
                    NewRow.Rate = .Rate
                    NewRow.ConnectionFee = .ConnectionFee
                    If Not .IsCapAmountNull Then
                        NewRow.CapAmount = .CapAmount
                    End If
                    _SourceTable.Rows.Add(NewRow)
                End With
            Next
        End With
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Takes the DataBoundItem of a bound control; anything that is not a DataRowView over a view
    ''' row yields Nothing. The six key columns are read from the view row and passed to the private
    ''' overload, which looks up the source row.
    ''' </summary>
    Public Function GetClientLocationServiceRate(ByVal DataBoundItem As Object) As ClientLocationServiceRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblClientLocationServiceRateViewRow Then
                Dim LocationCode As String = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).LocationCode
                Dim SiteID As String = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).SiteID
                Dim ClientId As String = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).ClientID
                Dim TimeBandTypeID As Integer = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).ObretroPrefix
                Dim DialNumber As String = CType(drv.Row, CBSDataSetView.tblClientLocationServiceRateViewRow).DialNumber
                Return GetClientLocationServiceRate(LocationCode, SiteID, ClientId, TimeBandTypeID, ObretroPrefix, DialNumber)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Scans the source table in order and returns a new ClientLocationServiceRate built from the
    ''' first row whose six key values all match, or Nothing when none does. For example, a view row
    ''' with TimeBandTypeID 2 can only match source rows that have TimeBandTypeID 2 and the same
    ''' five string keys.
    ''' </summary>
    Private Function GetClientLocationServiceRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal DialNumber As String) As ClientLocationServiceRate
        With MyZALDEZOData
            Dim ar As DataRow() = CType(.tblClientLocationServiceRate, DataTable).Select
            Dim x As Integer
            Dim TargetRow As CBSDataSet.tblClientLocationServiceRateRow
            For x = 0 To ar.Length - 1
                TargetRow = CType(ar(x), CBSDataSet.tblClientLocationServiceRateRow)
                If TargetRow.LocationCode = LocationCode AndAlso TargetRow.SiteID = SiteID AndAlso TargetRow.ClientID = ClientID AndAlso TargetRow.TimeBandTypeID = TimeBandTypeID AndAlso TargetRow.ObretroPrefix = ObretroPrefix AndAlso TargetRow.DialNumber = DialNumber Then
                    Return New ClientLocationServiceRate(TargetRow)
                End If
            Next
        End With
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the real filter from scratch on each call. Every criterion property that is not
    ''' Nothing adds one equality term, LocationService adds two (LocationCode and DialNumber), and
    ''' non-empty search text adds a like term on SearchCol. With only Client set and no search text
    ''' the filter is a single ClientID equality; with nothing set the query holds no terms.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim mySearchQuery As New ObretroLib.SearchQuery

        If Not Me.MELDATIXSite Is Nothing Then
            With mySearchQuery
                .addEqual("SiteID", MELDATIXSite.SiteID)
            End With
        End If

        If Not Me.Client Is Nothing Then
            With mySearchQuery
                .addEqual("ClientID", Me.Client.ClientID)
            End With
        End If

        If Not Me.LocationService Is Nothing Then
            With mySearchQuery
                .addEqual("LocationCode", Me.LocationService.LocationCode)
                .addEqual("DialNumber", Me.LocationService.DialNumber)
            End With
        End If

        If Not Me.TimeBandType Is Nothing Then
            With mySearchQuery
                .addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
            End With
        End If

        If Not Me.ObretroPrefix Is Nothing Then
            With mySearchQuery
                .addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
            End With
        End If

        ' SearchCol is used as given, so it must name a view column whenever search text is set.
        If _RowFilter.Length > 0 Then
            With mySearchQuery
                .addLike(_SearchCol, _RowFilter)
            End With
        End If

        MyBase.RowFilter = mySearchQuery.GetString
    End Sub
End Class
