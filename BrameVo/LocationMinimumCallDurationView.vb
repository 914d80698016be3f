' Shows minimum call durations in a DataView over a private copy table, which joins billing type
' and prefix names onto the rows of tblMinimumCallDuration in MyZALDEZOData. Construction first
' attaches the WithEvents field to that source, then LoadTable copies every row and binds the
' view. Later source additions and edits flow into the copy via the row-changed handler, located
' by location code, billing type ID and prefix. RefreshFilter applies whatever BillingType and
' ObretroPrefix hold, and a bound grid item can be mapped back to a LocationMinimumCallDuration
' built from the matching source row.
Imports LordaNor.CBSDataSet
Imports System.Data
Imports ObretroLib

Public Class LocationMinimumCallDurationView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblLocationMinimumCallDurationViewDataTable
    ''' <summary>
    ''' While this field holds the source table its row-changed event drives the handler below;
    ''' Nothing means edits are no longer mirrored.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblMinimumCallDurationDataTable

    Private _BillingType As BillingType
    Public Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
        Set(ByVal Value As BillingType)
            _BillingType = Value
        End Set
    End Property

    Private _ObretroPrefix As ObretroPrefix
    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    Public Sub New()
        _OriginalTable = MyZALDEZOData.tblMinimumCallDuration
        Call LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the reference unhooks the event, so a disposed view does not keep receiving
            ' source changes.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblMinimumCallDurationRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblMinimumCallDurationRowChangeEvent) Handles _OriginalTable.tblMinimumCallDurationRowChanged
        ' Additions become new copy rows and edits update existing ones; all other actions are
        ' ignored here.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' A copy row is identified by LocationCode, BillingTypeID and ObretroPrefix. The source row
    ''' needs its billing type and prefix parent rows to supply the names.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblMinimumCallDurationRow)
        With aRow
            Dim r As CBSDataSetView.tblLocationMinimumCallDurationViewRow = _SourceTable.NewtblLocationMinimumCallDurationViewRow
            r.LocationCode = .LocationCode
            r.BillingTypeID = .BillingTypeID
            r.BillingTypeName = .tblBillingTypeRow.Name
            r.ObretroPrefix = .ObretroPrefix
            r.ObretroPrefixName = .tblObretroPrefixRow.Name
            r.Duration = .Duration
            _SourceTable.Rows.Add(r)
        End With
    End Sub

    ''' <summary>
    ''' Walks the whole copy and writes the new duration into every row whose location, billing type
    ''' and prefix equal the source row's. If none match, nothing happens. Example: a source row
    ''' with location L1, billing type 3 and prefix P edited from 30 to 60 puts 60 on the copy row
    ''' keyed L1, 3, P.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblMinimumCallDurationRow)
        For Each r As CBSDataSetView.tblLocationMinimumCallDurationViewRow In _SourceTable.Select()

            If r.LocationCode = Row.LocationCode AndAlso _
               r.BillingTypeID = Row.BillingTypeID AndAlso _
               r.ObretroPrefix = Row.ObretroPrefix Then

                With r
                    ' Duration is the only value refreshed; names and keys stay as first copied.
                    .Duration = Row.Duration
                End With
            End If
        Next
    End Sub

    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblLocationMinimumCallDurationViewDataTable

        ' Every source row is copied with its parent names; a missing billing type or prefix
        ' parent makes .Name fail and aborts the constructor.
        For Each vRow As tblMinimumCallDurationRow In MyZALDEZOData.tblMinimumCallDuration.Select
            Dim r As CBSDataSetView.tblLocationMinimumCallDurationViewRow
            r = _SourceTable.NewtblLocationMinimumCallDurationViewRow
            r.LocationCode = vRow.LocationCode
            r.BillingTypeID = vRow.BillingTypeID
            r.BillingTypeName = vRow.tblBillingTypeRow.Name
            r.ObretroPrefix = vRow.ObretroPrefix
            r.ObretroPrefixName = vRow.tblObretroPrefixRow.Name
            r.Duration = vRow.Duration
            _SourceTable.Rows.Add(r)
        Next

        ' The loaded rows become Unchanged, so only later mirrored rows and edits carry an added
        ' or modified state.
        _SourceTable.AcceptChanges()
        ' Binding happens after the copy is filled, and the view exposes the copy with its name
        ' columns instead of the source.
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Gives Nothing for anything other than a DataRowView over a copy row; otherwise it reads that
    ''' row's three keys and looks up the source.
    ''' </summary>
    Public Function GetLocationMinimumCallDuration(ByVal DataBoundItem As Object) As LocationMinimumCallDuration

        If TypeOf DataBoundItem Is DataRowView Then
            Dim vDataRowView As DataRowView
            vDataRowView = DataBoundItem
            If TypeOf vDataRowView.Row Is CBSDataSetView.tblLocationMinimumCallDurationViewRow Then
                Dim vRow As CBSDataSetView.tblLocationMinimumCallDurationViewRow
                vRow = vDataRowView.Row
                Dim aLocationCode As String = vRow.LocationCode
                Dim aBillingTypeID As Integer = vRow.BillingTypeID
                Dim aObretroPrefix As String = vRow.ObretroPrefix
                Return GetLocationMinimumCallDuration(aLocationCode, aBillingTypeID, aObretroPrefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetLocationMinimumCallDuration(ByVal LocationCode As String, ByVal BillingTypeID As Integer, ByVal ObretroPrefix As String) As LocationMinimumCallDuration
        ' Linear search of the source table returning a new object for the first full key match,
        ' or Nothing; the copy is not consulted.
        For Each vRow As tblMinimumCallDurationRow In MyZALDEZOData.tblMinimumCallDuration.Select

            If vRow.LocationCode = LocationCode AndAlso _
                vRow.BillingTypeID = BillingTypeID AndAlso _
                vRow.ObretroPrefix = ObretroPrefix Then
                Return New LocationMinimumCallDuration(vRow)
            End If

        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Setting BillingType or ObretroPrefix does not filter by itself, so call this afterwards. A
    ''' property left as Nothing adds no condition.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim vSearchQuery As New SearchQuery
        If Not BillingType Is Nothing Then vSearchQuery.addEqual("BillingTypeID", BillingType.BillingTypeID)
        If Not ObretroPrefix Is Nothing Then vSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        ' The filter names BillingTypeID and ObretroPrefix, columns the copy table must carry for
        ' the view to evaluate it.
        RowFilter = vSearchQuery.GetString
    End Sub

End Class
