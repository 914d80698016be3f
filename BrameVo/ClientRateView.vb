' Keeps two DataView subclasses, one for national call-type rates and one for national service
' rates, each showing a flattened copy of a shared dataset table with site, client and lookup
' names joined in. The constructor hooks the shared source table's row-changed event and then
' copies every source row into a private view table, which becomes the DataView's Table. Later Add
' and Change events on the source are mirrored into that copy. Callers set the selection
' properties and search text, then call RefreshFilter to apply them. A bound grid item can be
' mapped back to a rate object through the Get method.
Imports LordaNor
Imports LordaNor.CBSDataSet
Imports ObretroLib

Public Class ClientNationalRateView
    Inherits DataView

    ''' <summary>
    ''' Holds the denormalised copy this view displays. LoadTable replaces it wholesale, and the
    ''' change handler appends to it or edits it.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientNationalRateViewDataTable

    ''' <summary>
    ''' Holding the shared source table in a WithEvents field is what wires the RowChanged handler
    ''' below. Assigning it in the constructor subscribes the handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientNationalRateDataTable
    Private _Site As Site
    Private _Client As Client
    Private _NationalCallType As NationalCallType
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds only the user's search text, not the full filter expression. It starts empty, so
    ''' RefreshFilter adds no LIKE term until text is set.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    Public Property MELDATIXSite() As Site
        Get
            Return Me._Site
        End Get
        Set(ByVal Value As Site)
            Me._Site = Value
        End Set
    End Property

    Public Property Client() As Client
        Get
            Return Me._Client
        End Get
        Set(ByVal Value As Client)
            Me._Client = Value
        End Set
    End Property

    Public Property NationalCallType() As NationalCallType
        Get
            Return Me._NationalCallType
        End Get
        Set(ByVal Value As NationalCallType)
            Me._NationalCallType = Value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return Me._ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            Me._ObretroPrefix = Value
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return Me._TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            Me._TimebandType = Value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base filter with plain storage. Assigning here changes nothing on screen until
    ''' RefreshFilter combines this text with the selections and writes the result to
    ''' MyBase.RowFilter. Reading returns the raw search text, not the applied expression.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return Me._RowFilter
        End Get
        Set(ByVal Value As String)
            Me._RowFilter = Value
        End Set
    End Property

    ''' <summary>
    ''' Names the column the search text is matched against with LIKE in RefreshFilter. It is used
    ''' as given, so it must name a view-table column.
    ''' </summary>
    Public Property SearchCol() As String
        Get
            Return Me._SearchCol
        End Get
        Set(ByVal Value As String)
            Me._SearchCol = Value
        End Set
    End Property

    Public Sub New()
        ' The source table is assigned before LoadTable, so the change handler is subscribed
        ' before the copy is built. LoadTable then creates _SourceTable, which the handler's
        ' AddNewRow and UpdateRow write to.
        Me._OriginalTable = MyZALDEZOData.tblClientNationalRate
        Me.LoadTable()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches the row-changed handler from the shared table.
            Me._OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblClientNationalRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblClientNationalRateRowChangeEvent) Handles _OriginalTable.tblClientNationalRateRowChanged
        ' Only added and changed source rows are mirrored. Any other row action leaves the view
        ' copy as it is.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Copies one source row into a new view row, looks up display names through the row's parent
    ''' rows, and appends it. Each call adds another row, with no check for an existing copy with
    ''' the same keys.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientNationalRateRow)
        Dim tZALDEZODB As CBSDataSet.tblClientNationalRateRow = aRow
        Dim nRow As CBSDataSetView.tblClientNationalRateViewRow = Me._SourceTable.NewtblClientNationalRateViewRow
        nRow.LocationCode = tZALDEZODB.LocationCode
        nRow.SiteID = tZALDEZODB.SiteID
        ' The site name is reached in two hops: the client allocation parent, then that row's site
        ' parent. Each source row therefore needs both parents present.
        nRow.SiteName = tZALDEZODB.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
        nRow.ClientID = tZALDEZODB.ClientID
        nRow.ClientCode = tZALDEZODB.tblClientAllocationRowParent.ClientCode
        nRow.CompanyName = tZALDEZODB.tblClientAllocationRowParent.CompanyName
        nRow.NationalCallTypeID = tZALDEZODB.NationalCallTypeID
        nRow.NationalCallTypeName = tZALDEZODB.tblNationalCallTypeRow.Name
        nRow.TimeBandTypeID = tZALDEZODB.TimeBandTypeID
        nRow.TimeBandTypeName = tZALDEZODB.tblTimeBandTypeRow.Name
        nRow.ObretroPrefix = tZALDEZODB.ObretroPrefix
        nRow.ObretroPrefixName = tZALDEZODB.tblObretroPrefixRow.Name
        ' A null cap is left unset on the new row rather than copied.
        If Not tZALDEZODB.IsCapAmountNull Then
            nRow.CapAmount = tZALDEZODB.CapAmount
        End If

        nRow.Unit = tZALDEZODB.Unit
        nRow.Rate = tZALDEZODB.Rate
        nRow.ConnectionFee = tZALDEZODB.ConnectionFee
        ' The added row stays in Added state, because no AcceptChanges follows here as it does in
        ' LoadTable.
        Me._SourceTable.Rows.Add(nRow)
        tZALDEZODB = Nothing
    End Sub

    ''' <summary>
    ''' Finds view rows by the six key columns and copies across only the four value columns, so key
    ''' columns and joined names are not refreshed. The loop does not stop at the first hit, so
    ''' every view row with those keys is updated.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientNationalRateRow)
        Dim tRows() As DataRow
        Dim tRow As CBSDataSetView.tblClientNationalRateViewRow
        Dim nIndex As Integer

        ' Select with no arguments returns all the table's rows as a DataRow array, and each one
        ' is cast to the typed row on the next line.
        tRows = Me._SourceTable.Select
        For nIndex = 0 To tRows.Length - 1
            tRow = tRows(nIndex)
            If (tRow.LocationCode = Row.LocationCode AndAlso _
                tRow.SiteID = Row.SiteID AndAlso _
                tRow.ClientID = Row.ClientID AndAlso _
                tRow.NationalCallTypeID = Row.NationalCallTypeID AndAlso _
                tRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
                tRow.ObretroPrefix = Row.ObretroPrefix) Then

                With tRow
                    ' A null cap in the source is written as null here, so an earlier cap on the
                    ' view row does not remain.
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
    ''' Rebuilds the view copy from scratch, with one view row per source row and the same joins as
    ''' AddNewRow.
    ''' </summary>
    Private Sub LoadTable()

        Me._SourceTable = New CBSDataSetView.tblClientNationalRateViewDataTable
        Dim nRow As CBSDataSetView.tblClientNationalRateViewRow
        Dim tZALDEZODB As CBSDataSet.tblClientNationalRateRow
        Dim tRows() As DataRow = MyZALDEZOData.tblClientNationalRate.Select
        Dim nIndex As Integer
        For nIndex = 0 To tRows.Length - 1
            tZALDEZODB = tRows(nIndex)


            nRow = Me._SourceTable.NewtblClientNationalRateViewRow
            nRow.LocationCode = tZALDEZODB.LocationCode
            nRow.SiteID = tZALDEZODB.SiteID
            nRow.SiteName = tZALDEZODB.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName

            nRow.ClientID = tZALDEZODB.ClientID
            nRow.ClientCode = tZALDEZODB.tblClientAllocationRowParent.ClientCode
            nRow.CompanyName = tZALDEZODB.tblClientAllocationRowParent.CompanyName

            nRow.TimeBandTypeID = tZALDEZODB.TimeBandTypeID
            nRow.TimeBandTypeName = tZALDEZODB.tblTimeBandTypeRow.Name

            nRow.ObretroPrefix = tZALDEZODB.ObretroPrefix
            nRow.ObretroPrefixName = tZALDEZODB.tblObretroPrefixRow.Name

            nRow.NationalCallTypeID = tZALDEZODB.NationalCallTypeID
            nRow.NationalCallTypeName = tZALDEZODB.tblNationalCallTypeRow.Name

            If Not tZALDEZODB.IsCapAmountNull Then
                nRow.CapAmount = tZALDEZODB.CapAmount
            End If
            nRow.Unit = tZALDEZODB.Unit
            nRow.Rate = tZALDEZODB.Rate
            nRow.ConnectionFee = tZALDEZODB.ConnectionFee

            Me._SourceTable.Rows.Add(nRow)
        Next
        ' AcceptChanges marks every copied row Unchanged, so the freshly loaded copy starts with
        ' no pending changes.
        Me._SourceTable.AcceptChanges()
        ' Setting Table here is what makes the DataView show the copy.
        Me.Table = Me._SourceTable

    End Sub
    Public Enum ClientNationalRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
    End Enum

    ''' <summary>
    ''' Maps a grid's bound item back to a rate object. Only a DataRowView over a view row of this
    ''' class's type is accepted; anything else, including Nothing, gives Nothing.
    ''' </summary>
    Public Function GetClientNationalRate(ByVal DataBoundItem As Object) As ClientNationalRate

        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = DataBoundItem

            If TypeOf drv.Row Is CBSDataSetView.tblClientNationalRateViewRow Then
                Dim rocr As CBSDataSetView.tblClientNationalRateViewRow = drv.Row
                ' The argument order follows the private overload: NationalCallTypeID, then
                ' ObretroPrefix, then TimeBandTypeID.
                Return GetClientNationalRate(rocr.LocationCode, rocr.SiteID, rocr.ClientID, rocr.NationalCallTypeID, rocr.ObretroPrefix, rocr.TimeBandTypeID)
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the shared source table, not the view copy, for the first row equal on all six keys,
    ''' and wraps it in a new ClientNationalRate. With no match it returns Nothing. For example,
    ''' keys L1, S1, C1, call type 2, prefix P and time band 1 match only a source row holding those
    ''' same six values.
    ''' </summary>
    Private Function GetClientNationalRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal NationalCallTypeID As Integer, ByVal ObretroPrefix As String, ByVal TimeBandTypeID As Integer) As ClientNationalRate
        For Each meldatixRow As CBSDataSet.tblClientNationalRateRow In Globals.MyZALDEZOData.tblClientNationalRate.Select
            If (meldatixRow.LocationCode = LocationCode AndAlso _
                meldatixRow.SiteID = SiteID AndAlso _
                meldatixRow.ClientID = ClientID AndAlso _
                meldatixRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                meldatixRow.ObretroPrefix = ObretroPrefix AndAlso _
                meldatixRow.NationalCallTypeID = NationalCallTypeID) Then
                Return New ClientNationalRate(meldatixRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the effective filter from the current state: one equality term for each selection
    ''' that is not Nothing, then a LIKE term on SearchCol when search text is present. It writes
    ''' SearchQuery's string to the base RowFilter. For example, with only Client set and search
    ''' text AB for CompanyName, the filter holds an equality on ClientID and a LIKE on CompanyName.
    ''' Call it after changing any property, because the setters do not refresh the filter.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim tSearchQry As New SearchQuery

        If Me.MELDATIXSite IsNot Nothing Then
            tSearchQry.addEqual("SiteID", Me.MELDATIXSite.SiteID)
        End If
        If Me.Client IsNot Nothing Then
            tSearchQry.addEqual("ClientID", Me.Client.ClientID)
        End If
        If Me.NationalCallType IsNot Nothing Then
            tSearchQry.addEqual("NationalCallTypeID", Me.NationalCallType.NationalCallTypeID)
        End If
        If Me.TimeBandType IsNot Nothing Then
            tSearchQry.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        End If
        If Me.ObretroPrefix IsNot Nothing Then
            ' The prefix selection filters on its Prefix value, since the view stores the prefix
            ' itself rather than an ID.
            tSearchQry.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If

        If Me._RowFilter.Length > 0 Then
            tSearchQry.addLike(Me._SearchCol, Me._RowFilter)
        End If
        MyBase.RowFilter = tSearchQry.GetString

    End Sub
End Class

''' <summary>
''' Follows the same design as ClientNationalRateView, but over national service rates.
''' NationalService replaces NationalCallType, and both the key set and the lookup name use
''' NationalServiceID.
''' </summary>
Public Class ClientNationalServiceRateView
    Inherits DataView

    ''' <summary>
    ''' Holds the denormalised copy shown by this view. LoadTable rebuilds it, and the change
    ''' handler keeps it current.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblClientNationalServiceRateViewDataTable

    ''' <summary>
    ''' A WithEvents field on the shared service-rate table. Assigning it wires the handler below.
    ''' </summary>
    Friend WithEvents _OriginalTable As CBSDataSet.tblClientNationalServiceRateDataTable
    Private _Site As Site
    Private _Client As Client
    Private _NationalService As NationalService
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds the raw search text only, which RefreshFilter turns into a LIKE term.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty

    Public Property MELDATIXSite() As Site
        Get
            Return Me._Site
        End Get
        Set(ByVal Value As Site)
            Me._Site = Value
        End Set
    End Property

    Public Property Client() As Client
        Get
            Return Me._Client
        End Get
        Set(ByVal Value As Client)
            Me._Client = Value
        End Set
    End Property

    Public Property NationalService() As NationalService
        Get
            Return Me._NationalService
        End Get
        Set(ByVal Value As NationalService)
            Me._NationalService = Value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return Me._ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            Me._ObretroPrefix = Value
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return Me._TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            Me._TimebandType = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores the text without applying it, so RefreshFilter must run for the filter to take
    ''' effect. The getter returns this text rather than the applied expression.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return Me._RowFilter
        End Get
        Set(ByVal Value As String)
            Me._RowFilter = Value
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return Me._SearchCol
        End Get
        Set(ByVal Value As String)
            Me._SearchCol = Value
        End Set
    End Property

    Public Sub New()
        ' Assigned before LoadTable, so the handler is live before the copy exists. LoadTable then
        ' supplies the _SourceTable that the handler writes to.
        Me._OriginalTable = MyZALDEZOData.tblClientNationalServiceRate
        Me.LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches the row-changed handler from the shared table.
            Me._OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblClientNationalServiceRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblClientNationalServiceRateRowChangeEvent) Handles _OriginalTable.tblClientNationalServiceRateRowChanged
        ' Add and Change actions are mirrored into the copy, and all other actions are ignored.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Appends a copy of one source row with its joined names. Repeated calls for the same keys add
    ''' repeated view rows.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientNationalServiceRateRow)
        Dim tZALDEZODB As CBSDataSet.tblClientNationalServiceRateRow = aRow
        Dim nRow As CBSDataSetView.tblClientNationalServiceRateViewRow = Me._SourceTable.NewtblClientNationalServiceRateViewRow

        nRow.LocationCode = tZALDEZODB.LocationCode
        nRow.SiteID = tZALDEZODB.SiteID
        ' Needs the client allocation parent and its site parent to be present.
        nRow.SiteName = tZALDEZODB.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName

        nRow.ClientID = tZALDEZODB.ClientID
        nRow.ClientCode = tZALDEZODB.tblClientAllocationRowParent.ClientCode
        nRow.CompanyName = tZALDEZODB.tblClientAllocationRowParent.CompanyName

        nRow.NationalServiceID = tZALDEZODB.NationalServiceID
        nRow.NationalServiceName = tZALDEZODB.tblNationalServiceRow.Name

        nRow.TimeBandTypeID = tZALDEZODB.TimeBandTypeID
        nRow.TimeBandTypeName = tZALDEZODB.tblTimeBandTypeRow.Name

        nRow.ObretroPrefix = tZALDEZODB.ObretroPrefix
        nRow.ObretroPrefixName = tZALDEZODB.tblObretroPrefixRow.Name

        ' A null cap stays unset on the view row.
        If Not tZALDEZODB.IsCapAmountNull Then
            nRow.CapAmount = tZALDEZODB.CapAmount
        End If
        nRow.ConnectionFee = tZALDEZODB.ConnectionFee
        nRow.Unit = tZALDEZODB.Unit
        nRow.Rate = tZALDEZODB.Rate
        ' The new row is left in Added state.
        Me._SourceTable.Rows.Add(nRow)
        tZALDEZODB = Nothing
    End Sub

    ''' <summary>
    ''' Matches on the six service-rate keys and refreshes only CapAmount, Unit, Rate and
    ''' ConnectionFee on every matching view row.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientNationalServiceRateRow)
        Dim tRows() As DataRow
        Dim tRow As CBSDataSetView.tblClientNationalServiceRateViewRow
        Dim nIndex As Integer

        tRows = Me._SourceTable.Select
        For nIndex = 0 To tRows.Length - 1
            tRow = tRows(nIndex)
            If (tRow.LocationCode = Row.LocationCode AndAlso _
                tRow.SiteID = Row.SiteID AndAlso _
                tRow.ClientID = Row.ClientID AndAlso _
                tRow.NationalServiceID = Row.NationalServiceID AndAlso _
                tRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
                tRow.ObretroPrefix = Row.ObretroPrefix) Then

                With tRow
                    ' A null in the source clears any earlier cap on the view row.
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
    ''' Builds a fresh view table holding one copied row per source row.
    ''' </summary>
    Private Sub LoadTable()

        Me._SourceTable = New CBSDataSetView.tblClientNationalServiceRateViewDataTable
        Dim nRow As CBSDataSetView.tblClientNationalServiceRateViewRow
        Dim tZALDEZODB As CBSDataSet.tblClientNationalServiceRateRow
        Dim tRows() As DataRow = MyZALDEZOData.tblClientNationalServiceRate.Select
        Dim nIndex As Integer
        For nIndex = 0 To tRows.Length - 1
            tZALDEZODB = tRows(nIndex)


            nRow = Me._SourceTable.NewtblClientNationalServiceRateViewRow
            nRow.LocationCode = tZALDEZODB.LocationCode
            nRow.SiteID = tZALDEZODB.SiteID
            nRow.SiteName = tZALDEZODB.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName

            nRow.ClientID = tZALDEZODB.ClientID
            nRow.ClientCode = tZALDEZODB.tblClientAllocationRowParent.ClientCode
            nRow.CompanyName = tZALDEZODB.tblClientAllocationRowParent.CompanyName

            nRow.NationalServiceID = tZALDEZODB.NationalServiceID
            nRow.NationalServiceName = tZALDEZODB.tblNationalServiceRow.Name

            nRow.TimeBandTypeID = tZALDEZODB.TimeBandTypeID
            nRow.TimeBandTypeName = tZALDEZODB.tblTimeBandTypeRow.Name

            nRow.ObretroPrefix = tZALDEZODB.ObretroPrefix
            nRow.ObretroPrefixName = tZALDEZODB.tblObretroPrefixRow.Name

            If Not tZALDEZODB.IsCapAmountNull Then
                nRow.CapAmount = tZALDEZODB.CapAmount
            End If
            nRow.ConnectionFee = tZALDEZODB.ConnectionFee
            nRow.Unit = tZALDEZODB.Unit
            nRow.Rate = tZALDEZODB.Rate

            Me._SourceTable.Rows.Add(nRow)
        Next
        ' AcceptChanges leaves the loaded rows Unchanged before the table is exposed through
        ' Table.
        Me._SourceTable.AcceptChanges()
        Me.Table = Me._SourceTable
    End Sub

    Public Enum ClientNationalServiceRateSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
    End Enum

    ''' <summary>
    ''' Accepts only a DataRowView whose row is a service-rate view row. Everything else returns
    ''' Nothing.
    ''' </summary>
    Public Function GetClientNationalServiceRate(ByVal DataBoundItem As Object) As ClientNationalServiceRate

        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = DataBoundItem

            If TypeOf drv.Row Is CBSDataSetView.tblClientNationalServiceRateViewRow Then
                Dim rocr As CBSDataSetView.tblClientNationalServiceRateViewRow = drv.Row
                ' The arguments go in this class's own order, with TimeBandTypeID before
                ' ObretroPrefix, which differs from the call-type view. Keep them matched to
                ' the private overload's parameter positions.
                Return GetClientNationalServiceRate(rocr.LocationCode, rocr.SiteID, rocr.ClientID, rocr.NationalServiceID, rocr.TimeBandTypeID, rocr.ObretroPrefix)
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the shared source table for the first row matching all six keys, and returns Nothing
    ''' when none matches.
    ''' </summary>
    Private Function GetClientNationalServiceRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ClientNationalServiceRate
        For Each meldatixRow As CBSDataSet.tblClientNationalServiceRateRow In Globals.MyZALDEZOData.tblClientNationalServiceRate.Select
            If (meldatixRow.LocationCode = LocationCode AndAlso _
                meldatixRow.SiteID = SiteID AndAlso _
                meldatixRow.ClientID = ClientID AndAlso _
                meldatixRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                meldatixRow.ObretroPrefix = ObretroPrefix AndAlso _
                meldatixRow.NationalServiceID = NationalServiceID) Then
                Return New ClientNationalServiceRate(meldatixRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the filter the same way as the call-type view, with NationalServiceID in place of
    ''' NationalCallTypeID. The term order here is site, client, time band, prefix, service, then
    ''' the LIKE term. Property changes take effect only after this runs.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim tSearchQry As New SearchQuery

        If Me.MELDATIXSite IsNot Nothing Then
            tSearchQry.addEqual("SiteID", Me.MELDATIXSite.SiteID)
        End If
        If Me.Client IsNot Nothing Then
            tSearchQry.addEqual("ClientID", Me.Client.ClientID)
        End If
        If Me.TimeBandType IsNot Nothing Then
            tSearchQry.addEqual("TimeBandTypeID", Me.TimeBandType.TimeBandTypeID)
        End If
        If Me.ObretroPrefix IsNot Nothing Then
            tSearchQry.addEqual("ObretroPrefix", Me.ObretroPrefix.Prefix)
        End If
        If Me.NationalService IsNot Nothing Then
            tSearchQry.addEqual("NationalServiceID", Me.NationalService.NationalServiceID)
        End If
        ' This term is skipped while the search text is empty, so SearchCol is not read in that
        ' case.
        If Me._RowFilter.Length > 0 Then
            tSearchQry.addLike(Me._SearchCol, Me._RowFilter)
        End If
        MyBase.RowFilter = tSearchQry.GetString

    End Sub
End Class
