' Presents client group discounts as a filterable, bindable view. It copies each row of the shared
' tblClientGroupDiscount table into a view table that adds site name, client code and company name
' from the related allocation row, and stores the rate as converted by DecimalToMarkupPercentage.
' RowChanged events from the shared table add or refresh copied rows, while search text and
' selections take effect only when RefreshFilter runs. GetClientGroupDiscount maps a bound row
' back to its source row by location, site, client and amount.
Imports LordaNor
Imports LordaNor.CBSDataSet
Imports ObretroLib

Public Class ClientGroupDiscountView
    Inherits DataView

#Region "Declared Variables"
    Private WithEvents _SourceTable As CBSDataSetView.tblClientGroupDiscountViewDataTable
    ''' <summary>
    ''' Shared source table whose RowChanged events drive AddNewRow and UpdateRow.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblClientGroupDiscountDataTable

    Private _Site As Site
    Private _Client As Client
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    Enum ClientGroupDiscountSearchFiledEnum
        ClientID
        ClientCode
        CompanyName
    End Enum
#End Region

#Region "Public Property"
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
    ''' <summary>
    ''' Setting this stores search text only; the rows shown change only when RefreshFilter runs.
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
#End Region

    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblClientGroupDiscount
        LoadTable()


    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing a WithEvents field removes its handlers, so the shared table stops calling
            ' into this disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "OriginalTable Event Handles"
    ''' <summary>
    ''' Only Add and Change are mirrored; a deleted source row leaves its view row in place.
    ''' </summary>
    Private Sub _OriginalTable_tblClientGroupDiscountRowChanged(ByVal sender As Object, ByVal e As tblClientGroupDiscountRowChangeEvent) Handles _OriginalTable.tblClientGroupDiscountRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
#End Region

#Region "DataTable Operation Function"
    ''' <summary>
    ''' The allocation parent and its site parent must exist, since the site name, client code and
    ''' company name are read through them.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientGroupDiscountRow)
        With aRow
            Dim row As CBSDataSetView.tblClientGroupDiscountViewRow
            row = _SourceTable.NewtblClientGroupDiscountViewRow

            row.LocationCode = .LocationCode
            row.SiteID = .SiteID
            row.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            row.ClientID = .ClientID
            row.ClientCode = .tblClientAllocationRowParent.ClientCode
            row.CompanyName = .tblClientAllocationRowParent.CompanyName
            ' The view holds the converted rate, not the stored decimal; LoadTable and UpdateRow
            ' convert the same way, so all rows agree.
            row.Rate = DecimalToMarkupPercentage(.Rate)
            row.Amount = .Amount
            _SourceTable.Rows.Add(row)
        End With
    End Sub
    ''' <summary>
    ''' Amount is part of the match, so assigning Amount below never changes its value, and in
    ''' effect only Rate is refreshed. If Amount itself changed in the source, no view row matches
    ''' and nothing is updated.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientGroupDiscountRow)
        Dim aRow As CBSDataSetView.tblClientGroupDiscountViewRow
        For Each aRow In _SourceTable.Select
            If aRow.LocationCode <> Row.LocationCode OrElse _
            aRow.SiteID <> Row.SiteID OrElse _
            aRow.ClientID <> Row.ClientID OrElse _
            aRow.Amount <> Row.Amount Then
                Continue For
            End If

            With aRow
                .Rate = DecimalToMarkupPercentage(Row.Rate)
                .Amount = Row.Amount
            End With

        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the view table from every current shared row and accepts the changes so the copy
    ''' starts Unchanged.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientGroupDiscountViewDataTable
        For Each Row As CBSDataSet.tblClientGroupDiscountRow In MyZALDEZOData.tblClientGroupDiscount.Select
            Dim aRow As CBSDataSetView.tblClientGroupDiscountViewRow
            aRow = _SourceTable.NewtblClientGroupDiscountViewRow

            aRow.LocationCode = Row.LocationCode
            aRow.SiteID = Row.SiteID
            aRow.SiteName = Row.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            aRow.ClientID = Row.ClientID
            aRow.ClientCode = Row.tblClientAllocationRowParent.ClientCode
            aRow.CompanyName = Row.tblClientAllocationRowParent.CompanyName
            aRow.Rate = DecimalToMarkupPercentage(Row.Rate)
            aRow.Amount = Row.Amount
            _SourceTable.Rows.Add(aRow)
        Next
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
#End Region

#Region "Retrive DataHelper from View"
    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row of this type and a source
    ''' row has the same location, site, client and amount.
    ''' </summary>
    Public Function GetClientGroupDiscount(ByVal DataBoundItem As Object) As ClientGroupDiscount
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As System.Data.DataRowView
            Dim LocationCode, SiteID, ClientID As String
            Dim Amount As Decimal
            aRow = CType(DataBoundItem, DataRowView)
            If TypeOf aRow.Row Is CBSDataSetView.tblClientGroupDiscountViewRow Then
                LocationCode = CType(aRow.Row, CBSDataSetView.tblClientGroupDiscountViewRow).LocationCode
                SiteID = CType(aRow.Row, CBSDataSetView.tblClientGroupDiscountViewRow).SiteID
                ClientID = CType(aRow.Row, CBSDataSetView.tblClientGroupDiscountViewRow).ClientID
                Amount = CType(aRow.Row, CBSDataSetView.tblClientGroupDiscountViewRow).Amount
                Return GetClientGroupDiscount(LocationCode, SiteID, ClientID, Amount)
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' The first match wins: if two source rows share these four values, the one earlier in the
    ''' shared table is wrapped. Deleted rows are skipped by Select().
    ''' </summary>
    Private Function GetClientGroupDiscount(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientId As String, ByVal Amount As Decimal) As ClientGroupDiscount
        For Each Row As CBSDataSet.tblClientGroupDiscountRow In MyZALDEZOData.tblClientGroupDiscount.Select()
            If Row.LocationCode = LocationCode AndAlso _
            Row.SiteID = SiteID AndAlso _
            Row.ClientID = ClientId AndAlso _
            Row.Amount = Amount Then
                Return New ClientGroupDiscount(Row)

            End If
        Next
        Return Nothing
    End Function


#End Region
    ''' <summary>
    ''' Only site, client and search text feed the filter, and with none of them set no condition is
    ''' added. _RowFilter must not be Nothing, since its Length is read directly.
    ''' </summary>
    Public Sub RefreshFilter()

        Dim query As New SearchQuery
        If MELDATIXSite IsNot Nothing Then
            query.addEqual("SiteID", MELDATIXSite.SiteID)
        End If

        If Client IsNot Nothing Then
            query.addEqual("ClientID", Client.ClientID)
        End If

        If _RowFilter.Length > 0 Then
            query.addLike(_SearchCol, _RowFilter)
        End If
            MyBase.RowFilter = query.GetString

    End Sub
End Class
