' Keeps a grid-ready copy of the extension call-cap plan rows, with each row's site name and
' company name added from CurrentLocation.GetClient. The constructor points _OriginalTable at
' MyZALDEZOData.tblExtensionCallCapPlan, which hooks the RowChanged handler, and LoadTable copies
' every row into _SourceTable and makes it this view's Table. Later adds and changes on the
' data-set table flow through the handler into AddNewRow or UpdateRow. Filtering is applied only
' when RefreshFilter is called, using whichever of Site, Client and ExtensionAllocation are set.
' GetExtensionCallCapPlan turns a bound grid item back into a plan object read from the data-set
' table.
Option Strict On
Option Explicit On

Imports LordaNor
Public Class ExtensionCallCapPlanView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionCallCapPlanViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblExtensionCallCapPlanDataTable

    Property Site As Site
    Property Client As Client
    Property ExtensionAllocation As ExtensionAllocation

    ''' <summary>
    ''' Setting this only stores the text in _RowFilter; the base view's filter is not changed,
    ''' since RefreshFilter writes MyBase.RowFilter directly.
    ''' </summary>
    Public Overrides Property RowFilter As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal value As String)
            _RowFilter = value

        End Set
    End Property
    Private _RowFilter As String = String.Empty
    Property SearchCol As String = String.Empty


    Public Sub New()
        MyBase.New()
        ' Assigning the WithEvents field before LoadTable attaches the RowChanged handler, so rows
        ' added to the data-set table from here on also reach the view.
        _OriginalTable = MyZALDEZOData.tblExtensionCallCapPlan
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches the handler, so the shared data-set table
            ' stops pushing rows into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblExtensionCallCapPlanRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionCallCapPlanRowChangeEvent) Handles _OriginalTable.tblExtensionCallCapPlanRowChanged
        ' Only Add and Change actions are copied; any other action leaves the view table as it is.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)

        End If

    End Sub
    Sub AddNewRow(ByVal aRow As CBSDataSet.tblExtensionCallCapPlanRow)
        Dim mNewRow As CBSDataSetView.tblExtensionCallCapPlanViewRow
        With aRow

            mNewRow = _SourceTable.NewtblExtensionCallCapPlanViewRow
            mNewRow.LocationCode = .LocationCode
            mNewRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            mNewRow.SiteID = .SiteID
            mNewRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            mNewRow.ClientID = .ClientID
            mNewRow.Extension = .Extension
            mNewRow.FreeAmount = .FreeAmount
            mNewRow.ChargeAmount = .ChargeAmount
            ' The row is added without AcceptChanges, so it stays in the Added state, unlike the
            ' rows filled by LoadTable.
            _SourceTable.Rows.Add(mNewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblExtensionCallCapPlanRow)
        Dim mDataRow As CBSDataSetView.tblExtensionCallCapPlanViewRow
        Dim mRows() As DataRow
        ' Every view row is scanned and each one matching all four keys is updated, but only
        ' FreeAmount and ChargeAmount are copied, so SiteName and CompanyName keep the values set
        ' when the row was added. For example, ChargeAmount changed to 5 on the source row for
        ' extension 200 sets 5 on the view row with the same LocationCode, SiteID, ClientID and
        ' 200.
        mRows = _SourceTable.Select()
        Dim i As Integer
        For i = 0 To mRows.Length - 1
            mDataRow = CType(mRows(i), CBSDataSetView.tblExtensionCallCapPlanViewRow)
            'Find the correct one
            If mDataRow.LocationCode = Row.LocationCode AndAlso _
                mDataRow.SiteID = Row.SiteID AndAlso _
                mDataRow.ClientID = Row.ClientID AndAlso _
                mDataRow.Extension = Row.Extension Then

                With mDataRow
                    .FreeAmount = Row.FreeAmount
                    .ChargeAmount = Row.ChargeAmount
                    'Update it
                End With

            End If
        Next
    End Sub
    Private Sub LoadTable()

        _SourceTable = New CBSDataSetView.tblExtensionCallCapPlanViewDataTable
        Dim mNewRow As CBSDataSetView.tblExtensionCallCapPlanViewRow
        For Each mRow As CBSDataSet.tblExtensionCallCapPlanRow In MyZALDEZOData.tblExtensionCallCapPlan.Select()


            mNewRow = _SourceTable.NewtblExtensionCallCapPlanViewRow
            mNewRow.LocationCode = mRow.LocationCode
            mNewRow.SiteName = CurrentLocation.GetClient(mRow.ClientID).Site.SiteName
            mNewRow.SiteID = mRow.SiteID
            mNewRow.CompanyName = CurrentLocation.GetClient(mRow.ClientID).CompanyName
            mNewRow.ClientID = mRow.ClientID
            mNewRow.Extension = mRow.Extension
            mNewRow.FreeAmount = mRow.FreeAmount
            mNewRow.ChargeAmount = mRow.ChargeAmount
            _SourceTable.Rows.Add(mNewRow)
        Next
        ' AcceptChanges marks the copied rows Unchanged before the table is bound to the view.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    Public Function GetExtensionCallCapPlan(ByVal DataBoundItem As Object) As ExtensionCallCapPlan
        Dim mDataRowView As DataRowView
        Dim mRow As CBSDataSetView.tblExtensionCallCapPlanViewRow
        Dim LocationCode As String
        Dim SiteID As String
        Dim ClientID As String
        Dim Extension As String
        ' Anything that is not a DataRowView over a view row, including Nothing, gives Nothing.
        If TypeOf DataBoundItem Is DataRowView Then
            mDataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf mDataRowView.Row Is CBSDataSetView.tblExtensionCallCapPlanViewRow Then
                mRow = CType(mDataRowView.Row, CBSDataSetView.tblExtensionCallCapPlanViewRow)
                LocationCode = mRow.LocationCode
                SiteID = mRow.SiteID
                ClientID = mRow.ClientID
                Extension = mRow.Extension
                Return GetExtensionCallCapPlan(LocationCode, SiteID, ClientID, Extension)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetExtensionCallCapPlan(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String) As ExtensionCallCapPlan
        Dim mRows() As DataRow
        ' Searches the data-set table, not the view table, so the returned plan wraps the source
        ' row; the first row matching all four keys wins and Nothing is returned when none match.
        mRows = MyZALDEZOData.tblExtensionCallCapPlan.Select()
        Dim i As Integer
        For i = 0 To mRows.Length - 1
            With CType(mRows(i), CBSDataSet.tblExtensionCallCapPlanRow)
                If .LocationCode = LocationCode AndAlso _
                    .SiteID = SiteID AndAlso _
                    .ClientID = ClientID AndAlso _
                    .Extension = Extension Then
                    Return New ExtensionCallCapPlan(CType(mRows(i), CBSDataSet.tblExtensionCallCapPlanRow))
                End If
            End With
        Next
        Return Nothing

    End Function
    Sub RefreshFilter()
        Dim mQuery As New ObretroLib.SearchQuery
        With mQuery

            ' Each of Site, Client and ExtensionAllocation that is set adds an equality term; one
            ' left as Nothing puts no limit on that column.
            If Not Site Is Nothing Then .addEqual("SiteID", Site.SiteID)
            If Not Client Is Nothing Then .addEqual("ClientID", Client.ClientID)
            If Not ExtensionAllocation Is Nothing Then .addEqual("Extension", ExtensionAllocation.Extension)
        End With
        MyBase.RowFilter = mQuery.GetString
    End Sub


End Class
