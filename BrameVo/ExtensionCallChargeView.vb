' Shows the extension call-charge rows of MyZALDEZOCallData, one per period, location, site,
' client and extension, with the site and company names taken from each row's parent client
' call-charge row. LoadTable copies the rows once in the constructor, and this class handles no
' events from _OriginalTable, so later changes to the charge table do not reach the view. Setting
' Site, Client or ExtensionAllocation reapplies the filter at once. GetExtensionCallCharge maps a
' bound grid item back to a charge object built from the source row.
Option Strict Off
Option Explicit On

Imports LordaNor
Public Class ExtensionCallChargeView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionCallChargeViewDataTable
    Friend WithEvents _OriginalTable As CBSCallDataSet.tblExtensionCallChargeDataTable

    Public Property Site As Site
        Get
            Return _Site
        End Get
        Set(ByVal value As Site)
            _Site = value
            ' Each setter refilters immediately, so setting all three properties builds the filter
            ' three times, the last one holding every set value.
            RefreshFilter()
        End Set
    End Property
    Dim _Site As Site

    Public Property Client As Client
        Get
            Return _Client
        End Get
        Set(ByVal value As Client)
            _Client = value
            RefreshFilter()
        End Set
    End Property
    Dim _Client As Client


    Public Property ExtensionAllocation As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal value As ExtensionAllocation)
            _ExtensionAllocation = value
            RefreshFilter()
        End Set
    End Property
    Dim _ExtensionAllocation As ExtensionAllocation

    Public Sub New()
        MyBase.New()
        _OriginalTable = MyZALDEZOCallData.tblExtensionCallCharge
        LoadTable()
    End Sub



    Private Sub LoadTable()

        _SourceTable = New CBSDataSetView.tblExtensionCallChargeViewDataTable
        Dim mNewRow As CBSDataSetView.tblExtensionCallChargeViewRow
        For Each mRow As CBSCallDataSet.tblExtensionCallChargeRow In MyZALDEZOCallData.tblExtensionCallCharge.Select()


            mNewRow = _SourceTable.NewtblExtensionCallChargeViewRow
            mNewRow.PeriodCode = mRow.PeriodCode
            mNewRow.LocationCode = mRow.LocationCode
            mNewRow.SiteID = mRow.SiteID
            ' The parent row is read through the relation for each copied row; SiteName and
            ' CompanyName come from it rather than from CurrentLocation.
            mNewRow.SiteName = mRow.tblClientCallChargeRowParent.SiteName
            mNewRow.CompanyName = mRow.tblClientCallChargeRowParent.CompanyName
            mNewRow.ClientID = mRow.ClientID
            mNewRow.Extension = mRow.Extension
            mNewRow.TotalAmount = mRow.TotalAmount
            mNewRow.ChargeAmount = mRow.ChargeAmount
            _SourceTable.Rows.Add(mNewRow)
        Next
        ' Rows are accepted so the loaded table starts with every row Unchanged.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    Public Function GetExtensionCallCharge(ByVal DataBoundItem As Object) As ExtensionCallCharge
        Dim mDataRowView As DataRowView
        Dim mRow As CBSDataSetView.tblExtensionCallChargeViewRow
        Dim PeriodCode As String
        Dim LocationCode As String
        Dim SiteID As String
        Dim ClientID As String
        Dim Extension As String
        ' Returns Nothing unless the item is a DataRowView whose row is a charge view row.
        If TypeOf DataBoundItem Is DataRowView Then
            mDataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf mDataRowView.Row Is CBSDataSetView.tblExtensionCallChargeViewRow Then
                mRow = CType(mDataRowView.Row, CBSDataSetView.tblExtensionCallChargeViewRow)
                PeriodCode = mRow.PeriodCode
                LocationCode = mRow.LocationCode
                SiteID = mRow.SiteID
                ClientID = mRow.ClientID
                Extension = mRow.Extension
                Return GetExtensionCallCharge(PeriodCode, LocationCode, SiteID, ClientID, Extension)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetExtensionCallCharge(ByVal PriodCode As String, ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal extension As String) As ExtensionCallCharge
        Dim mRows() As DataRow
        ' PeriodCode is part of the key here, so the same extension can appear once per period;
        ' the first row matching all five values is wrapped, else Nothing is returned.
        mRows = MyZALDEZOCallData.tblExtensionCallCharge.Select()
        Dim i As Integer
        For i = 0 To mRows.Length - 1
            With CType(mRows(i), CBSCallDataSet.tblExtensionCallChargeRow)
                If .PeriodCode = PriodCode AndAlso _
                    .LocationCode = LocationCode AndAlso _
                    .SiteID = SiteID AndAlso _
                    .ClientID = ClientID AndAlso _
                    .Extension = extension Then
                    Return New ExtensionCallCharge(CType(mRows(i), CBSCallDataSet.tblExtensionCallChargeRow))
                End If
            End With
        Next
        Return Nothing

    End Function
    Private Sub RefreshFilter()
        Dim mQuery As New ObretroLib.SearchQuery
        With mQuery

            ' Only set properties add equality terms, and the resulting string replaces the base
            ' RowFilter.
            If Not Site Is Nothing Then .addEqual("SiteID", Site.SiteID)
            If Not Client Is Nothing Then .addEqual("ClientID", Client.ClientID)
            If Not ExtensionAllocation Is Nothing Then .addEqual("Extension", ExtensionAllocation.Extension)
        End With
        MyBase.RowFilter = mQuery.GetString
    End Sub

End Class
