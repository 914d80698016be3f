' Presents client country rates as a filterable, bindable view. It copies every row of the shared
' tblClientCountryRate table into a separate view table, and each copied row also carries display
' names taken from the related site, client, country, prefix and time band rows. The constructor
' builds that copy once, and RowChanged events from the shared table then add or refresh copied
' rows, so the view stays in step without reloading. Filtering takes two steps: callers set the
' selection properties and search text, then call RefreshFilter to apply them.
' GetClientCountryRate maps a bound view row back to its source row by matching six key columns.
Imports LordaNor
Imports LordaNor.CBSDataSet
Imports ObretroLib
Public Class ClientCountryRateView
    Inherits DataView

#Region "Declared Variables"
    Private WithEvents _SourceTable As CBSDataSetView.tblClientCountryRateViewDataTable
    ''' <summary>
    ''' Shared source table; because it is declared WithEvents, its RowChanged events drive
    ''' AddNewRow and UpdateRow.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblClientCountryRateDataTable
    Private _Site As Site
    Private _Client As Client
    Private _ISOCountry As ISOCountry
    Private _ObretroPrefix As ObretroPrefix
    Private _TimebandType As TimeBandType
    ''' <summary>
    ''' Holds search text only; it reaches the base filter through RefreshFilter as a like condition
    ''' on _SearchCol.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    Private _SearchCol As String = String.Empty
    Enum ClientCountryRateSearchFiledEnum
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
    Public Property ISOCountry() As ISOCountry
        Get
            Return _ISOCountry

        End Get
        Set(ByVal value As ISOCountry)
            _ISOCountry = value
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

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal value As TimeBandType)
            _TimebandType = value
        End Set
    End Property
    ''' <summary>
    ''' Hides the base RowFilter: setting it stores the search text and does not change which rows
    ''' are shown until RefreshFilter runs, and the getter returns that text rather than the filter
    ''' in force.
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

    ''' <summary>
    ''' The shared table's events are hooked before the copy is built; LoadTable reads the same
    ''' table through MyZALDEZOData rather than through _OriginalTable.
    ''' </summary>
    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblClientCountryRate
        LoadTable()


    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting a WithEvents field to Nothing detaches its handlers, so the shared table
            ' stops calling into a disposed view.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "OriginalTable Event Handles"
    ''' <summary>
    ''' Only added and changed rows are mirrored; other actions, such as deletes, leave the view
    ''' table as it is.
    ''' </summary>
    Private Sub _OriginalTable_tblClientCountryRateRowChanged(ByVal sender As Object, ByVal e As tblClientCountryRateRowChangeEvent) Handles _OriginalTable.tblClientCountryRateRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub
#End Region

#Region "DataTable Operation Function"
    ''' <summary>
    ''' Builds one view row from a source row and resolves parent and lookup rows for the display
    ''' names, so those related rows must exist or the name lookups fail.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As CBSDataSet.tblClientCountryRateRow)
        With aRow
            Dim row As CBSDataSetView.tblClientCountryRateViewRow
            row = _SourceTable.NewtblClientCountryRateViewRow

            row.LocationCode = .LocationCode
            row.SiteName = .tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            row.SiteID = .SiteID
            row.CompanyName = .tblClientAllocationRowParent.CompanyName
            row.ClientID = .ClientID
            row.ISOCountryCode = .ISOCountryCode
            row.ISOCountryName = .tblISOCountryRow.CountryName
            row.ObretroPrefix = .ObretroPrefix
            row.ObretroPrefixName = .tblObretroPrefixRow.Name
            row.TimeBandTypeID = .TimeBandTypeID
            row.TimeBandTypeName = .tblTimeBandTypeRow.Name
            ' A null cap is left unset in the new view row rather than copied.
            If Not .IsCapAmountNull Then
                row.CapAmount = .CapAmount
            End If
            row.ConnectionFee = .ConnectionFee
            row.Rate = .Rate
            row.Unit = .Unit


            ' No AcceptChanges follows, so rows added here keep the Added state, unlike the rows
            ' loaded by LoadTable.
            _SourceTable.Rows.Add(row)
        End With
    End Sub
    ''' <summary>
    ''' Scans every view row and refreshes each one whose six key columns match the changed source
    ''' row. Only cap, country name, unit, rate and connection fee are copied; the site, client,
    ''' prefix and time band names are not refreshed.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As CBSDataSet.tblClientCountryRateRow)
        Dim aRow As CBSDataSetView.tblClientCountryRateViewRow
        For Each aRow In _SourceTable.Select
            ' Matching uses the source row's current values, so if a key column itself changed,
            ' the view row still holds the old key, no row matches and nothing is updated.
            If aRow.LocationCode <> Row.LocationCode OrElse _
            aRow.SiteID <> Row.SiteID OrElse _
            aRow.ClientID <> Row.ClientID OrElse _
            aRow.ISOCountryCode <> Row.ISOCountryCode OrElse _
            aRow.TimeBandTypeID <> Row.TimeBandTypeID OrElse _
            aRow.ObretroPrefix <> Row.ObretroPrefix Then
                Continue For
            End If

            With aRow
                ' Unlike AddNewRow, a null cap here is carried over by clearing the view value.
                If Row.IsCapAmountNull Then
                    .SetCapAmountNull()
                Else
                    .CapAmount = Row.CapAmount
                End If

                .ISOCountryName = Row.tblISOCountryRow.CountryName
                .Unit = Row.Unit
                .Rate = Row.Rate
                .ConnectionFee = Row.ConnectionFee
            End With

        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the view table from scratch out of every current row of the shared table, using the
    ''' same column mapping as AddNewRow.
    ''' </summary>
    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblClientCountryRateViewDataTable
        For Each Row As CBSDataSet.tblClientCountryRateRow In MyZALDEZOData.tblClientCountryRate.Select
            Dim aRow As CBSDataSetView.tblClientCountryRateViewRow
            aRow = _SourceTable.NewtblClientCountryRateViewRow

            aRow.LocationCode = Row.LocationCode
            aRow.SiteName = Row.tblClientAllocationRowParent.view_CYRETRAStblSiteRowParent.SiteName
            aRow.SiteID = Row.SiteID
            aRow.CompanyName = Row.tblClientAllocationRowParent.CompanyName
            aRow.ClientID = Row.ClientID
            aRow.ISOCountryCode = Row.ISOCountryCode
            aRow.ISOCountryName = Row.tblISOCountryRow.CountryName
            aRow.TimeBandTypeID = Row.TimeBandTypeID
            aRow.TimeBandTypeName = Row.tblTimeBandTypeRow.Name
            aRow.ObretroPrefix = Row.ObretroPrefix
            aRow.ObretroPrefixName = Row.tblObretroPrefixRow.Name
            aRow.Unit = Row.Unit
            aRow.Rate = Row.Rate
            aRow.ConnectionFee = Row.ConnectionFee

            If Not Row.IsCapAmountNull Then
                aRow.CapAmount = Row.CapAmount
            End If
            _SourceTable.Rows.Add(aRow)
        Next
        ' Marks the loaded rows Unchanged so the copy starts with no pending changes.
        _SourceTable.AcceptChanges()
        ' Assigning the new table is what makes this DataView show the copied rows.
        Me.Table = _SourceTable
    End Sub
#End Region

#Region "Retrive DataHelper from View"
    ''' <summary>
    ''' Accepts a grid's DataBoundItem. Returns Nothing when it is not a DataRowView over a view row
    ''' of this type, or when no source row matches.
    ''' </summary>
    Public Function GetClientCountryRate(ByVal DataBoundItem As Object) As ClientCountryRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As System.Data.DataRowView
            Dim LocationCode, SiteID, ClientID, ISOCountryCode, ObretroPrefix As String
            Dim TimeBandTypeID As Integer
            aRow = CType(DataBoundItem, DataRowView)
            If TypeOf aRow.Row Is CBSDataSetView.tblClientCountryRateViewRow Then
                LocationCode = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).LocationCode
                SiteID = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).SiteID
                ClientID = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).ClientID
                ISOCountryCode = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).ISOCountryCode
                TimeBandTypeID = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).TimeBandTypeID
                ObretroPrefix = CType(aRow.Row, CBSDataSetView.tblClientCountryRateViewRow).ObretroPrefix
                Return GetClientCountryRate(LocationCode, SiteID, ClientID, ISOCountryCode, TimeBandTypeID, ObretroPrefix)
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the shared table in order and wraps the first row whose six key columns all equal the
    ''' arguments. Select() with no arguments skips deleted rows, so keys copied from a view row
    ''' whose source was since deleted give Nothing.
    ''' </summary>
    Private Function GetClientCountryRate(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal ISOCountryCode As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As ClientCountryRate
        For Each Row As CBSDataSet.tblClientCountryRateRow In MyZALDEZOData.tblClientCountryRate.Select()
            If Row.LocationCode = LocationCode AndAlso _
            Row.SiteID = SiteID AndAlso _
            Row.ClientID = ClientID AndAlso _
            Row.ISOCountryCode = ISOCountryCode AndAlso _
            Row.TimeBandTypeID = TimeBandTypeID AndAlso _
            Row.ObretroPrefix = ObretroPrefix Then
                Return New ClientCountryRate(Row)

            End If
        Next
        Return Nothing
    End Function


#End Region
    ''' <summary>
    ''' Rebuilds the base filter from the current selections: each property that is set adds an
    ''' equality on its column, and non-empty search text adds a like condition on SearchCol. For
    ''' example, with only Client set and search text "ab" on CompanyName, the filter holds the
    ''' ClientID equality and the CompanyName like condition.
    ''' </summary>
    Public Sub RefreshFilter()

        Dim query As New SearchQuery
        If MELDATIXSite IsNot Nothing Then
            query.addEqual("SiteID", MELDATIXSite.SiteID)
        End If

        If Client IsNot Nothing Then
            query.addEqual("ClientID", Client.ClientID)
        End If

        If ISOCountry IsNot Nothing Then
            query.addEqual("ISOCountryCode", ISOCountry.ISOCountryCode)
        End If

        If TimeBandType IsNot Nothing Then
            query.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        End If

        If ObretroPrefix IsNot Nothing Then
            query.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        End If


        ' _RowFilter is read directly, so it must not be Nothing, and when text is present
        ' SearchCol must name a column of the view table for the filter to apply.
        If _RowFilter.Length > 0 Then
            query.addLike(_SearchCol, _RowFilter)
        End If
            MyBase.RowFilter = query.GetString

    End Sub
End Class
