' Presents the shared MyZALDEZOData.tblRegionPrefix table as a filterable DataView whose rows add
' the ISO country name and the billing type ID and name. The constructor copies every source row
' into a private view table and binds it, and the RowChanged handler then adds or patches the
' copies. The filter combines an optional BillingTypeID equality with an addLike condition that
' matches the RowFilter text against the column named by SearchCol. Every setter rebuilds that
' filter, and GetRegionPrefix maps a bound grid item back to a region prefix object built from the
' source table.
Imports System.Data
Public Class RegionPrefixView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblRegionPrefixViewDataTable
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblRegionPrefixDataTable

    Private _BillingType As BillingType
    Private _RegionPrefixSearchType As RegionPrefixSearchFiledEnum
    ''' <summary>
    ''' Holds the user's search text, not the DataView filter. The effective filter string lives in
    ''' the base RowFilter and is rebuilt from this text by RefreshFilter.
    ''' </summary>
    Private _RowFilter As String = String.Empty
    ''' <summary>
    ''' Names the view column searched with _RowFilter. It is used only when _RowFilter is not
    ''' empty.
    ''' </summary>
    Private _SearchCol As String = String.Empty

    Public Enum RegionPrefixSearchFiledEnum
        Prefix = 0
        ISOCountryName = 1
    End Enum

    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
            RefreshFilter()
        End Set
    End Property

    Public WriteOnly Property RegionPrefixSearchType() As RegionPrefixSearchFiledEnum
        Set(ByVal Value As RegionPrefixSearchFiledEnum)
            _RegionPrefixSearchType = Value
            RefreshFilter()
        End Set
    End Property

    ''' <summary>
    ''' Because of this override, reading RowFilter returns the search text rather than the built
    ''' filter string held by MyBase.RowFilter.
    ''' </summary>
    Public Overrides Property RowFilter() As String
        Get
            Return _RowFilter
        End Get
        Set(ByVal Value As String)
            ' A BindingSource given this view (under Mono) sets its own filter here, Nothing.
            _RowFilter = If(Value, String.Empty)
            RefreshFilter()
        End Set
    End Property

    Public Property SearchCol() As String
        Get
            Return _SearchCol
        End Get
        Set(ByVal Value As String)
            _SearchCol = Value
            RefreshFilter()
        End Set
    End Property

    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblRegionPrefix
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Only Add and Change actions are mirrored into the view table. Other actions leave it
    ''' unchanged.
    ''' </summary>
    Private Sub _OriginalTable_tblRegionPrefixRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblRegionPrefixRowChangeEvent) Handles _OriginalTable.tblRegionPrefixRowChanged
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' The billing type parent row must exist, because both billing columns are read from it. The
    ''' country name comes from a scan of tblISOCountry.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblRegionPrefixRow)
        Dim mRow As CBSDataSetView.tblRegionPrefixViewRow
        With aRow
            mRow = _SourceTable.NewtblRegionPrefixViewRow
            mRow.Prefix = .RegionPrefix
            mRow.ISOCountryCode = .ISOCountryCode
            mRow.ISOCountryName = GetISOCountryName(.ISOCountryCode)
            mRow.BillingTypeID = .tblBillingTypeRow.BillingTypeID
            mRow.BillingTypeName = .tblBillingTypeRow.Name
            _SourceTable.Rows.Add(mRow)
        End With
    End Sub

    ''' <summary>
    ''' Matching uses the source row's current RegionPrefix, so a view row is found only while the
    ''' prefix value itself is unchanged. The Prefix column is never rewritten here.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblRegionPrefixRow)
        Dim aRow As CBSDataSetView.tblRegionPrefixViewRow
        For Each aRow In _SourceTable.Select
            If aRow.Prefix = Row.RegionPrefix Then
                With aRow
                    .ISOCountryCode = Row.ISOCountryCode
                    .ISOCountryName = GetISOCountryName(Row.ISOCountryCode)
                    .BillingTypeID = Row.tblBillingTypeRow.BillingTypeID
                    .BillingTypeName = Row.tblBillingTypeRow.Name
                End With
            End If
        Next
    End Sub

    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblRegionPrefixViewDataTable()
        Dim mRow As CBSDataSetView.tblRegionPrefixViewRow
        Dim aRow As LordaNor.CBSDataSet.tblRegionPrefixRow
        For Each aRow In MyZALDEZOData.tblRegionPrefix.Select
            With aRow
                mRow = _SourceTable.NewtblRegionPrefixViewRow
                mRow.Prefix = .RegionPrefix
                mRow.ISOCountryCode = .ISOCountryCode
                mRow.ISOCountryName = GetISOCountryName(.ISOCountryCode)
                mRow.BillingTypeID = .tblBillingTypeRow.BillingTypeID
                mRow.BillingTypeName = .tblBillingTypeRow.Name
                _SourceTable.Rows.Add(mRow)
            End With
        Next
        _SourceTable.AcceptChanges()
        MyBase.Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Scans the whole of tblISOCountry on each call, so loading n prefixes costs n full scans. It
    ''' returns Nothing when the code is not found.
    ''' </summary>
    Private Function GetISOCountryName(ByVal ISOCountryCode As String) As String
        Dim aRow As LordaNor.CBSDataSet.tblISOCountryRow
        For Each aRow In MyZALDEZOData.tblISOCountry.Select
            If aRow.ISOCountryCode = ISOCountryCode Then
                Return aRow.CountryName
            End If
        Next
        Return Nothing
    End Function

    Private Function GetRegionPrefix(ByVal RegionPrefix As String) As RegionPrefix
        Dim aRow As LordaNor.CBSDataSet.tblRegionPrefixRow
        For Each aRow In MyZALDEZOData.tblRegionPrefix.Select
            If aRow.RegionPrefix = RegionPrefix Then
                Return New RegionPrefix(aRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a row of this view's table. Otherwise
    ''' it looks up the source row by its prefix.
    ''' </summary>
    Public Function GetRegionPrefix(ByVal DataBoundItem As Object) As RegionPrefix
        If TypeOf (DataBoundItem) Is DataRowView Then
            Dim rowview As DataRowView = DataBoundItem
            If TypeOf (rowview.Row) Is CBSDataSetView.tblRegionPrefixViewRow Then
                Dim regionprefix As String = CType(rowview.Row, CBSDataSetView.tblRegionPrefixViewRow).Prefix
                Return GetRegionPrefix(regionprefix)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' A set billing type adds an equality on BillingTypeID. The search text is added only when it
    ''' is non-empty, matched against the column named in _SearchCol. For example, with no billing
    ''' type and RowFilter set to "44", the query holds only the single addLike condition.
    ''' </summary>
    Private Sub RefreshFilter()
        Dim mSearchQuery As New ObretroLib.SearchQuery
        With mSearchQuery
            If Not Me.BillingType Is Nothing Then
                .addEqual("BillingTypeID", BillingType.BillingTypeID)
            End If

            If Me._RowFilter.Length > 0 Then
                .addLike(Me._SearchCol, Me._RowFilter)
            End If
        End With
        MyBase.RowFilter = mSearchQuery.GetString
    End Sub
End Class
