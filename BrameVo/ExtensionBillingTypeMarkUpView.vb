' Presents extension billing type markups as a filterable DataView over a flattened copy of the
' shared tblExtensionBillingTypeMarkup table. Site and client text comes from
' CurrentLocation.GetClient, and billing type and prefix names come from parent rows. Rates pass
' through DecimalToMarkupPercentage, so the view's Rate column holds converted values while the
' shared table keeps its own. The constructor hooks the shared table's RowChanged event, LoadTable
' builds the copy and installs it as Table, and later additions and changes are mirrored by
' AddNewRow and UpdateRow. Criteria take effect only when RefreshFilter runs.
Imports LordaNor.CBSDataSet
Public Class ExtensionBillingTypeMarkUpView
    Inherits DataView
    ''' <summary>
    ''' Flattened copy shown by the view; rows here carry converted rates, not the shared table's
    ''' values.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionBillingtypeMarkUpViewDataTable
    ''' <summary>
    ''' Declared WithEvents so that assigning it attaches the RowChanged handler and clearing it in
    ''' Dispose detaches it.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblExtensionBillingTypeMarkupDataTable
    Private _Site As Site
    Private _Client As Client
    Private _ExtensionAllocation As ExtensionAllocation
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix
    ''' <summary>
    ''' Holds search text, not a filter expression; it must not be Nothing because RefreshFilter
    ''' reads its Length.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    Public Property MELDATIXSite() As Site
        Get
            Return _Site
        End Get
        Set(ByVal value As Site)
            _Site = value
        End Set
    End Property
    Public Property Client() As Client
        Get
            Return _Client
        End Get
        Set(ByVal value As Client)
            _Client = value
        End Set
    End Property
    Public Property ExtensionAllocation() As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal value As ExtensionAllocation)
            _ExtensionAllocation = value
        End Set
    End Property
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal value As BillingType)
            _BillingType = value
        End Set
    End Property
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal value As ObretroPrefix)
            _ObretroPrefix = value
        End Set
    End Property
    ''' <summary>
    ''' Assigning only stores the search text; the DataView's own filter changes only when
    ''' RefreshFilter writes MyBase.RowFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            _RowFilter = value
        End Set
    End Property
    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal value As String)
            _SearchCol = value
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        ' Assigned before LoadTable, so the change handler is attached before the copy is built.
        _OriginalTable = MyZALDEZOData.tblExtensionBillingTypeMarkup

        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Detaches the handler so that changes to the shared table stop reaching this view
            ' once it is disposed.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored; any other action leaves the copy as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblExtensionBillingTypeMarkupRowChanged(ByVal sender As Object, ByVal e As tblExtensionBillingTypeMarkupRowChangeEvent) Handles _OriginalTable.tblExtensionBillingTypeMarkupRowChanged

        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If

    End Sub
    ''' <summary>
    ''' Builds one view row with the same mapping as LoadTable; the client, billing type and prefix
    ''' lookups must all resolve, since their fields are read directly. It is Public, so it can also
    ''' be called directly, not only from the change handler.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblExtensionBillingTypeMarkupRow)
        With aRow
            Dim NewRow As CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow = _SourceTable.NewtblExtensionBillingtypeMarkUpViewRow
            NewRow.LocationCode = .LocationCode
            NewRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            NewRow.SiteID = .SiteID
            NewRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            NewRow.ClientID = .ClientID
            NewRow.ClientCode = CurrentLocation.GetClient(.ClientID).ClientCode
            NewRow.Extension = .Extension
            NewRow.BillingTypeID = .BillingTypeID
            NewRow.BillingTypeName = .tblBillingTypeRow.Name
            NewRow.ObretroPrefix = .ObretroPrefix
            NewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' The view stores the converted rate, so code that writes back to the shared table
            ' must not copy this column unchanged.
            NewRow.Rate = DecimalToMarkupPercentage(.Rate)
            ' No AcceptChanges follows, so the row stays in the Added state.
            _SourceTable.Rows.Add(NewRow)

        End With
    End Sub
    ''' <summary>
    ''' Scans every view row and matches on six key columns: location, site, client, extension,
    ''' billing type and prefix. Only Rate is refreshed on each match, converted the same way as
    ''' when the row was added.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblExtensionBillingTypeMarkupRow)

        For Each SelRow As CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow In _SourceTable.Select
            If SelRow.LocationCode = Row.LocationCode AndAlso SelRow.SiteID = Row.SiteID AndAlso SelRow.ClientID = Row.ClientID AndAlso _
                SelRow.Extension = Row.Extension AndAlso SelRow.BillingTypeID = Row.BillingTypeID AndAlso SelRow.ObretroPrefix = Row.ObretroPrefix Then
                With SelRow
                    .Rate = DecimalToMarkupPercentage(Row.Rate)
                End With
            End If
        Next
    End Sub
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblExtensionBillingtypeMarkUpViewDataTable
        Dim sourceRows As DataRow()
        ' Selecting with no arguments returns all rows of the shared table in its current state.
        sourceRows = MyZALDEZOData.tblExtensionBillingTypeMarkup.Select()
        For Each row As tblExtensionBillingTypeMarkupRow In sourceRows
            Dim NewRow As CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow = _SourceTable.NewtblExtensionBillingtypeMarkUpViewRow
            NewRow.LocationCode = row.LocationCode
            NewRow.SiteName = CurrentLocation.GetClient(row.ClientID).Site.SiteName
            NewRow.SiteID = row.SiteID
            NewRow.CompanyName = CurrentLocation.GetClient(row.ClientID).CompanyName
            NewRow.ClientID = row.ClientID
            NewRow.ClientCode = CurrentLocation.GetClient(row.ClientID).ClientCode
            NewRow.Extension = row.Extension
            NewRow.BillingTypeID = row.BillingTypeID
            NewRow.BillingTypeName = row.tblBillingTypeRow.Name
            NewRow.ObretroPrefix = row.ObretroPrefix
            NewRow.ObretroPrefixName = row.tblObretroPrefixRow.Name
            NewRow.Rate = DecimalToMarkupPercentage(row.Rate)
            _SourceTable.Rows.Add(NewRow)
        Next
        ' Marks the copied rows unchanged before the table becomes the view's Table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' The member names match the view columns ClientID, ClientCode, CompanyName and Extension.
    ''' </summary>
    Public Enum ExtensionBillingTypeMarkUpSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
        Extension
    End Enum
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a
    ''' tblExtensionBillingtypeMarkUpViewRow. Otherwise it reads the six key columns and rebuilds
    ''' the object from the shared table, so the object carries the stored rate, not the converted
    ''' one shown in the grid.
    ''' </summary>
    Public Function GetExtensionBillingTypeMarkUp(ByVal DataBoundItem As Object) As ExtensionBillingTypeMarkUp
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim MyDataRowView As DataRowView = DirectCast(DataBoundItem, DataRowView)

            If TypeOf (MyDataRowView.Row) Is CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow Then
                Dim LocationCode As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).LocationCode
                Dim SiteID As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).SiteID
                Dim ClientID As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).ClientID
                Dim Extension As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).Extension
                Dim BillingTypeID As Integer = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).BillingTypeID
                Dim ObretroPrefix As String = DirectCast(MyDataRowView.Row, CBSDataSetView.tblExtensionBillingtypeMarkUpViewRow).ObretroPrefix

                Return GetExtensionBillingTypeMarkUp(LocationCode, SiteID, ClientID, Extension, BillingTypeID, ObretroPrefix)

            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' A linear scan that returns an ExtensionBillingTypeMarkUp for the first shared row whose six
    ''' key columns equal the arguments, or Nothing if none match.
    ''' </summary>
    Private Function GetExtensionBillingTypeMarkUp(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal BillingTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionBillingTypeMarkUp
        Dim sourceRows As DataRow()
        sourceRows = MyZALDEZOData.tblExtensionBillingTypeMarkup.Select()
        For Each row As tblExtensionBillingTypeMarkupRow In sourceRows
            If row.LocationCode = LocationCode AndAlso row.SiteID = SiteID AndAlso row.ClientID = ClientID AndAlso row.Extension = Extension _
                AndAlso row.BillingTypeID = BillingTypeID AndAlso row.ObretroPrefix = ObretroPrefix Then
                Return New ExtensionBillingTypeMarkUp(row)
            End If
        Next

        Return Nothing

    End Function
    ''' <summary>
    ''' Each criterion that is not Nothing adds an equality condition and non-empty text adds a like
    ''' condition on SearchCol. For example, with BillingType and ObretroPrefix set and empty text,
    ''' the query holds ObretroPrefix equal to the prefix and BillingTypeID equal to the type's ID.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim aSearchQuery As New ObretroLib.SearchQuery
        If MELDATIXSite IsNot Nothing Then aSearchQuery.addEqual("SiteID", MELDATIXSite.SiteID)
        If Not Client Is Nothing Then aSearchQuery.addEqual("ClientID", Client.ClientID)
        If Not ExtensionAllocation Is Nothing Then aSearchQuery.addEqual("Extension", ExtensionAllocation.Extension)
        If Not ObretroPrefix Is Nothing Then aSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        If Not BillingType Is Nothing Then aSearchQuery.addEqual("BillingTypeID", BillingType.BillingTypeID)
        If _RowFilter.Length > 0 Then
            aSearchQuery.addLike(_SearchCol, _RowFilter)
        End If
        ' Writes the built expression to the base DataView, bypassing the override that only
        ' stores text.
        MyBase.RowFilter = aSearchQuery.GetString
    End Sub

End Class
