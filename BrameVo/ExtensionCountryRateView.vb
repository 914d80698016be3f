' Builds the grid view of per-extension country rates from MyZALDEZOData.tblExtensionCountryRate,
' adding display names from the client, ISO country, time band type and prefix rows. The
' constructor hooks the RowChanged handler and LoadTable copies every row; later adds and changes
' then flow through AddNewRow and UpdateRow. Filtering takes two steps: callers set any of the six
' selector properties, plus SearchCol and the search text held by RowFilter, and then call
' RefreshFilter, which writes the combined expression into the base view. GetExtensionCountryRate
' turns a bound grid item back into a rate object built from the source row.
Option Strict On
Option Explicit On

Imports LordaNor
''' <summary>
''' List of per-country rates for a grid. A rate is keyed by LocationCode, SiteID, ClientID,
''' Extension, ISOCountryCode, TimeBandTypeID and ObretroPrefix, so one extension can hold a
''' rate for each country, time band and prefix.
''' </summary>
Public Class ExtensionCountryRateView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblExtensionCountryRateViewDataTable
    Friend WithEvents _OriginalTable As CBSDataSet.tblExtensionCountryRateDataTable

    ''' <summary>
    ''' Unlike ExtensionCallChargeView, these setters do not refilter; RefreshFilter must be called
    ''' after changing any of the selectors.
    ''' </summary>
    Public Property MELDATIXSite As Site
        Get
            Return _Site
        End Get
        Set(ByVal value As Site)
            _Site = value

        End Set
    End Property
    Dim _Site As Site

    Public Property Client As Client
        Get
            Return _Client
        End Get
        Set(ByVal value As Client)
            _Client = value

        End Set
    End Property
    Dim _Client As Client


    Public Property ExtensionAllocation As ExtensionAllocation
        Get
            Return _ExtensionAllocation
        End Get
        Set(ByVal value As ExtensionAllocation)
            _ExtensionAllocation = value

        End Set
    End Property
    Dim _ExtensionAllocation As ExtensionAllocation


    Public Property ISOCountry As ISOCountry
        Get
            Return _ISOCountry
        End Get
        Set(ByVal value As ISOCountry)
            _ISOCountry = value

        End Set
    End Property
    Dim _ISOCountry As ISOCountry


    Public Property ObretroPrefix As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal value As ObretroPrefix)
            _ObretroPrefix = value

        End Set
    End Property
    Dim _ObretroPrefix As ObretroPrefix

    Public Property TimeBandType As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal value As TimeBandType)
            _TimebandType = value

        End Set
    End Property
    Dim _TimebandType As TimeBandType


    ''' <summary>
    ''' Lists columns a search can target; RefreshFilter itself uses the SearchCol string, not this
    ''' enum.
    ''' </summary>
    Public Enum ExtensionCountryRateSearchFiledEnum
        ClientID = 0
        ClientCode = 1
        CompanyName = 2
        Extension = 3
    End Enum

    ''' <summary>
    ''' Holds the search text, not a filter expression: RefreshFilter matches it with a like term
    ''' against the column named in SearchCol, and only RefreshFilter changes the base RowFilter.
    ''' Setting it to Nothing makes the Length check in RefreshFilter throw.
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
        ' Assigning the WithEvents field attaches the RowChanged handler before the table is
        ' loaded.
        _OriginalTable = MyZALDEZOData.tblExtensionCountryRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field detaches the handler so the shared data-set table no
            ' longer updates this view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblExtensionCountryRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblExtensionCountryRateRowChangeEvent) Handles _OriginalTable.tblExtensionCountryRateRowChanged
        ' Only Add and Change are handled; other row actions do not change the view table.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)

        End If

    End Sub
    Sub AddNewRow(ByVal aRow As CBSDataSet.tblExtensionCountryRateRow)
        Dim mNewRow As CBSDataSetView.tblExtensionCountryRateViewRow
        With aRow

            mNewRow = _SourceTable.NewtblExtensionCountryRateViewRow
            mNewRow.LocationCode = .LocationCode
            mNewRow.SiteID = .SiteID
            ' The client is looked up once each for SiteName, ClientCode and CompanyName.
            mNewRow.SiteName = CurrentLocation.GetClient(.ClientID).Site.SiteName
            mNewRow.ClientID = .ClientID
            mNewRow.ClientCode = CurrentLocation.GetClient(.ClientID).ClientCode
            mNewRow.CompanyName = CurrentLocation.GetClient(.ClientID).CompanyName
            mNewRow.Extension = .Extension
            mNewRow.ISOCountryCode = .ISOCountryCode
            ' Display names come from the typed parent rows of the country, time band type and
            ' prefix relations.
            mNewRow.ISOCountryName = .tblISOCountryRow.CountryName
            mNewRow.TimeBandTypeID = .TimeBandTypeID
            mNewRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            mNewRow.ObretroPrefix = .ObretroPrefix
            mNewRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' A null CapAmount is not copied, so the view row keeps the new row's initial value
            ' for that field.
            If Not .IsCapAmountNull Then
                mNewRow.CapAmount = .CapAmount
            End If
            mNewRow.Unit = .Unit
            mNewRow.Rate = .Rate
            mNewRow.ConnectionFee = .ConnectionFee
            _SourceTable.Rows.Add(mNewRow)
        End With
    End Sub

    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblExtensionCountryRateRow)
        Dim mDataRow As CBSDataSetView.tblExtensionCountryRateViewRow
        Dim mRows() As DataRow
        ' A view row matches only when all seven key columns equal the changed row's, and every
        ' match is updated. Key columns are never rewritten here, and of the names only
        ' ISOCountryName is refreshed, so TimeBandTypeName, ObretroPrefixName and the client
        ' fields keep the values from when the row was added.
        mRows = _SourceTable.Select()
        Dim i As Integer
        For i = 0 To mRows.Length - 1
            mDataRow = CType(mRows(i), CBSDataSetView.tblExtensionCountryRateViewRow)
            'Find the correct one
            If mDataRow.LocationCode = Row.LocationCode AndAlso _
                mDataRow.SiteID = Row.SiteID AndAlso _
                mDataRow.ClientID = Row.ClientID AndAlso _
                mDataRow.Extension = Row.Extension AndAlso _
                mDataRow.ISOCountryCode = Row.ISOCountryCode AndAlso _
                mDataRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
                mDataRow.ObretroPrefix = Row.ObretroPrefix Then

                With mDataRow
                    ' The null must be written explicitly; skipping it would leave the previous
                    ' cap on the view row after the source cap is cleared.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .ISOCountryName = Row.tblISOCountryRow.CountryName
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee

                    'Update it
                End With

            End If
        Next
    End Sub
    Private Sub LoadTable()

        _SourceTable = New CBSDataSetView.tblExtensionCountryRateViewDataTable
        Dim mNewRow As CBSDataSetView.tblExtensionCountryRateViewRow
        For Each mRow As CBSDataSet.tblExtensionCountryRateRow In MyZALDEZOData.tblExtensionCountryRate.Select()


            mNewRow = _SourceTable.NewtblExtensionCountryRateViewRow
            mNewRow.LocationCode = mRow.LocationCode
            mNewRow.SiteID = mRow.SiteID
            mNewRow.SiteName = CurrentLocation.GetClient(mRow.ClientID).Site.SiteName
            mNewRow.ClientID = mRow.ClientID
            mNewRow.ClientCode = CurrentLocation.GetClient(mRow.ClientID).ClientCode
            mNewRow.CompanyName = CurrentLocation.GetClient(mRow.ClientID).CompanyName
            mNewRow.Extension = mRow.Extension
            mNewRow.ISOCountryCode = mRow.ISOCountryCode
            mNewRow.ISOCountryName = mRow.tblISOCountryRow.CountryName
            mNewRow.TimeBandTypeID = mRow.TimeBandTypeID
            mNewRow.TimeBandTypeName = mRow.tblTimeBandTypeRow.Name
            mNewRow.ObretroPrefix = mRow.ObretroPrefix
            mNewRow.ObretroPrefixName = mRow.tblObretroPrefixRow.Name
            If Not mRow.IsCapAmountNull Then
                mNewRow.CapAmount = mRow.CapAmount
            End If
            mNewRow.Unit = mRow.Unit
            mNewRow.Rate = mRow.Rate
            mNewRow.ConnectionFee = mRow.ConnectionFee
            _SourceTable.Rows.Add(mNewRow)
        Next
        ' AcceptChanges leaves every loaded row Unchanged; rows added later by AddNewRow are not
        ' accepted.
        _SourceTable.AcceptChanges()
        Me.Table = _SourceTable
    End Sub
    Public Function GetExtensionCountryRate(ByVal DataBoundItem As Object) As ExtensionCountryRate
        Dim mDataRowView As DataRowView
        Dim mRow As CBSDataSetView.tblExtensionCountryRateViewRow
        Dim LocationCode As String
        Dim SiteID As String
        Dim ClientID As String
        Dim Extension As String
        Dim ISOCountryCode As String
        Dim TimeBandTypeID As Integer
        Dim ObretroPrefix As String
        ' TimeBandTypeID is the one Integer key and the other six are strings. An item that is not
        ' a DataRowView over a country-rate view row gives Nothing.
        If TypeOf DataBoundItem Is DataRowView Then
            mDataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf mDataRowView.Row Is CBSDataSetView.tblExtensionCountryRateViewRow Then
                mRow = CType(mDataRowView.Row, CBSDataSetView.tblExtensionCountryRateViewRow)
                LocationCode = mRow.LocationCode
                SiteID = mRow.SiteID
                ClientID = mRow.ClientID
                Extension = mRow.Extension
                ISOCountryCode = mRow.ISOCountryCode
                TimeBandTypeID = mRow.TimeBandTypeID
                ObretroPrefix = mRow.ObretroPrefix
                Return GetExtensionCountryRate(LocationCode, SiteID, ClientID, Extension, ISOCountryCode, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    Private Function GetExtensionCountryRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal ISOCountryCode As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ExtensionCountryRate
        Dim mRows() As DataRow
        ' Looks in the data-set table so the returned rate wraps the source row; the first row
        ' matching all seven values is used, and Nothing is returned when none does.
        mRows = MyZALDEZOData.tblExtensionCountryRate.Select()
        Dim i As Integer
        For i = 0 To mRows.Length - 1
            With CType(mRows(i), CBSDataSet.tblExtensionCountryRateRow)
                If .LocationCode = LocationCode AndAlso _
                .SiteID = SiteID AndAlso _
                .ClientID = ClientID AndAlso _
                .Extension = Extension AndAlso _
                .ISOCountryCode = ISOCountryCode AndAlso _
                .TimeBandTypeID = TimeBandTypeID AndAlso _
                .ObretroPrefix = ObretroPrefix Then
                    Return New ExtensionCountryRate(CType(mRows(i), CBSDataSet.tblExtensionCountryRateRow))
                End If
            End With
        Next
        Return Nothing

    End Function

    Private Function GetClient(ByVal ClientID As String) As Client
        ' Scans the client allocation table and wraps the first row with this ClientID in a new
        ' Client, or returns Nothing.
        For Each mRow As CBSDataSet.tblClientAllocationRow In MyZALDEZOData.tblClientAllocation.Select()
            If mRow.ClientID = ClientID Then
                Return New Client(mRow)
            End If
        Next
        Return Nothing
    End Function

    Sub RefreshFilter()
        Dim mQuery As New ObretroLib.SearchQuery
        With mQuery

            ' Each set selector adds an equality term on its key column; for example ObretroPrefix
            ' adds the ObretroPrefix column equal to its Prefix. A selector left as Nothing puts
            ' no limit on that column.
            If Not MELDATIXSite Is Nothing Then .addEqual("SiteID", MELDATIXSite.SiteID)
            If Not Client Is Nothing Then .addEqual("ClientID", Client.ClientID)
            If Not ExtensionAllocation Is Nothing Then .addEqual("Extension", ExtensionAllocation.Extension)
            If Not ISOCountry Is Nothing Then .addEqual("ISOCountryCode", ISOCountry.ISOCountryCode)
            If Not TimeBandType Is Nothing Then .addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
            If Not ObretroPrefix Is Nothing Then .addEqual("ObretroPrefix", ObretroPrefix.Prefix)
            ' The like term is added only when search text is present, so an empty RowFilter
            ' leaves just the equality terms. The column name comes from _SearchCol, the backing
            ' field of SearchCol.
            If _RowFilter.Length > 0 Then .addLike(_SearchCol, _RowFilter)
        End With
        MyBase.RowFilter = mQuery.GetString
    End Sub


End Class
