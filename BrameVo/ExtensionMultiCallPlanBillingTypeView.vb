' Keeps a display copy of the extension multi call plan billing type table, with each row's
' billing type name resolved, and filters it for binding. The constructor hooks the shared source
' table, and LoadTable copies every source row into a view-row table that becomes the view's
' Table. The source's RowChanged event passes added rows to AddNewRow and changed rows to
' UpdateRow. GetExtensionMultiCallPlanBillingType maps a bound grid item back to a billing type
' object by searching the source table on its key columns.
Imports LordaNor.CBSDataSet
Imports BrameVo.CBSDataSetView


Public Class ExtensionMultiCallPlanBillingTypeView
    Inherits DataView

    ''' <summary>
    ''' Flattened copy bound to the view; its rows come from LoadTable and AddNewRow.
    ''' </summary>
    Private WithEvents _SourceTable As tblExtensionMultiCallPlanBillingTypeViewDataTable
    ''' <summary>
    ''' Source table hooked through WithEvents; its RowChanged event keeps _SourceTable in step, and
    ''' setting it to Nothing in Dispose unhooks the handler.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionMultiCallPlanBillingTypeDataTable

#Region " Properties "
    ''' <summary>
    ''' Selection properties only store an object; RefreshFilter reads them, and one left as Nothing
    ''' adds no condition.
    ''' </summary>
    Public Property Site() As Site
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

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores free search text instead of a filter expression; the getter returns that text, while
    ''' RefreshFilter writes the real filter to MyBase.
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
    ''' Column the search text is matched against, used only when RowFilter is not empty.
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
    Private _BillingType As BillingType
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Hooks the source before loading so that later adds and changes reach the handler.
    ''' </summary>
    Public Sub New()
        Me._OriginalTable = Globals.MyZALDEZOData.tblExtensionMultiCallPlanBillingType
        Call Me.LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Events "
    ''' <summary>
    ''' Only Add and Change actions are forwarded; deletes leave the view copy untouched.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionMultiCallPlanBillingTypeRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionMultiCallPlanBillingTypeRowChangeEvent) Handles _OriginalTable.tblExtensionMultiCallPlanBillingTypeRowChanged
        If e.Action = DataRowAction.Add Then
            Me.AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            Me.UpdateRow(e.Row)
        End If
    End Sub
#End Region

#Region " Public Method "
    ''' <summary>
    ''' Copies the key columns and resolves the billing type name through the parent relation,
    ''' matching LoadTable's loop. The new row is not accepted, so it stays in Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionMultiCallPlanBillingTypeRow)
        Dim orow As tblExtensionMultiCallPlanBillingTypeRow = aRow
        Dim NewRow As tblExtensionMultiCallPlanBillingTypeViewRow
        NewRow = _SourceTable.NewtblExtensionMultiCallPlanBillingTypeViewRow
        NewRow.LocationCode = orow.LocationCode

        NewRow.SiteID = orow.SiteID
        NewRow.ClientID = orow.ClientID
        NewRow.Extension = orow.Extension
        NewRow.BillingTypeID = orow.BillingTypeID
        NewRow.BillingTypeName = orow.tblBillingTypeRow.Name
        _SourceTable.Rows.Add(NewRow)
        orow = Nothing
    End Sub

    Private Sub UpdateRow(ByVal Row As tblExtensionMultiCallPlanBillingTypeRow)
    End Sub

    ''' <summary>
    ''' Copies every source row, accepts changes so the loaded rows count as unchanged, then sets
    ''' the copy as this view's Table.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New tblExtensionMultiCallPlanBillingTypeViewDataTable
        Dim NewRow As tblExtensionMultiCallPlanBillingTypeViewRow
        Dim orow As tblExtensionMultiCallPlanBillingTypeRow
        Dim MyRows As DataRow() = DirectCast(Globals.MyZALDEZOData.tblExtensionMultiCallPlanBillingType, Data.DataTable).Select
        Dim I As Integer
        For I = 0 To MyRows.Length - 1
            orow = MyRows(I)
            NewRow = _SourceTable.NewtblExtensionMultiCallPlanBillingTypeViewRow
            NewRow.LocationCode = orow.LocationCode
            NewRow.SiteID = orow.SiteID
            NewRow.ClientID = orow.ClientID
            NewRow.Extension = orow.Extension
            NewRow.BillingTypeID = orow.BillingTypeID
            NewRow.BillingTypeName = orow.tblBillingTypeRow.Name
            _SourceTable.Rows.Add(NewRow)
        Next
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
#End Region

#Region " New Public/Private/Friend Function "
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row; otherwise it reads the
    ''' five key columns and looks up the source row.
    ''' </summary>
    Public Function GetExtensionMultiCallPlanBillingType(ByVal DataBoundItem As Object) As ExtensionMultiCallPlanBillingType
        If Not TypeOf (DataBoundItem) Is DataRowView Then
            Return Nothing
        End If

        Dim oView As DataRowView = DataBoundItem

        If TypeOf (oView.Row) Is tblExtensionMultiCallPlanBillingTypeViewRow Then
            Dim LocationCode As String = CType(oView.Row, tblExtensionMultiCallPlanBillingTypeViewRow).LocationCode
            Dim SiteID As String = CType(oView.Row, tblExtensionMultiCallPlanBillingTypeViewRow).SiteID
            Dim ClientID As String = CType(oView.Row, tblExtensionMultiCallPlanBillingTypeViewRow).ClientID
            Dim Extension As String = CType(oView.Row, tblExtensionMultiCallPlanBillingTypeViewRow).Extension
            Dim BillingTypeID As Integer = CType(oView.Row, tblExtensionMultiCallPlanBillingTypeViewRow).BillingTypeID
            Return GetExtensionMultiCallPlanBillingType(LocationCode, SiteID, ClientID, Extension, BillingTypeID)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear search of the source table on all five keys. Returns a new
    ''' ExtensionMultiCallPlanBillingType for the first match, or Nothing when no row matches.
    ''' </summary>
    Private Function GetExtensionMultiCallPlanBillingType(ByVal LocationCode As String, _
                                                          ByVal SiteID As String, _
                                                          ByVal ClientID As String, _
                                                          ByVal Extension As String, _
                                                          ByVal BillingTypeID As Integer) As ExtensionMultiCallPlanBillingType

        Dim MyRows As DataRow() = DirectCast(Globals.MyZALDEZOData.tblExtensionMultiCallPlanBillingType, Data.DataTable).Select

        Dim I As Integer
        For I = 0 To MyRows.Length - 1
            Dim OrgRow As tblExtensionMultiCallPlanBillingTypeRow = MyRows(I)
            If OrgRow.LocationCode = LocationCode AndAlso _
                OrgRow.SiteID = SiteID AndAlso _
            OrgRow.ClientID = ClientID AndAlso _
            OrgRow.Extension = Extension AndAlso _
            OrgRow.BillingTypeID = BillingTypeID Then
                Return New ExtensionMultiCallPlanBillingType(OrgRow)
            End If
        Next
        Return Nothing

    End Function
#End Region

#Region "Refresh Filter"
    ''' <summary>
    ''' Builds the DataView filter from the current selections. The site is added as a like
    ''' condition on SiteID; client, extension and billing type are added as equal conditions. The
    ''' stored text is added as a like condition on SearchCol when it is not empty.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim oSearchQuery As New ObretroLib.SearchQuery
        If Not Me.Site Is Nothing Then
            oSearchQuery.addLike("SiteID", Me.Site.SiteID)
        End If
        If Not Me.Client Is Nothing Then
            oSearchQuery.addEqual("ClientID", Me.Client.ClientID)
        End If
        If Not Me.ExtensionAllocation Is Nothing Then
            oSearchQuery.addEqual("Extension", Me.ExtensionAllocation.Extension)
        End If
        If Not Me.BillingType Is Nothing Then
            oSearchQuery.addEqual("BillingTypeID", Me.BillingType.BillingTypeID)
        End If
        If _RowFilter.Length > 0 Then
            oSearchQuery.addLike(_SearchCol, _RowFilter)

        End If
        ' The built string replaces the base filter, while the stored RowFilter text is left as
        ' entered.
        MyBase.RowFilter = oSearchQuery.GetString

    End Sub
#End Region
End Class
