' Shows location service rates through a DataView over a private copy table, which adds location
' service, time band type and prefix names to each row of tblLocationServiceRate in MyZALDEZOData.
' The constructor hooks the WithEvents field to that source before LoadTable copies it and binds
' the view. Subsequent source additions and edits arrive through the row-changed handler, matched
' on a four-part key. The optional CapAmount is carried across as null when absent. RefreshFilter
' narrows by location service, time band type and prefix, and a bound grid item maps back to a
' LocationServiceRate built from the source row.
Imports LordaNor.CBSDataSet
Imports System.Data
Imports ObretroLib

Public Class LocationServiceRateView
    Inherits DataView

    Private WithEvents _SourceTable As CBSDataSetView.tblLocationServiceRateViewDataTable
    ''' <summary>
    ''' Holding the source table here keeps its row-changed event wired to the handler, which is how
    ''' the copy follows later edits.
    ''' </summary>
    Friend WithEvents _OriginalTable As tblLocationServiceRateDataTable

    Private _LocationService As LocationService
    Public Property LocationService() As LocationService
        Get
            Return _LocationService
        End Get
        Set(ByVal Value As LocationService)
            _LocationService = Value
        End Set
    End Property

    Private _TimebandType As TimeBandType
    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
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
        _OriginalTable = MyZALDEZOData.tblLocationServiceRate
        Call LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Clearing the WithEvents field unhooks the row-change handler from the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblLocationServiceRateRowChanged(ByVal sender As Object, ByVal e As LordaNor.CBSDataSet.tblLocationServiceRateRowChangeEvent) Handles _OriginalTable.tblLocationServiceRateRowChanged
        ' Only additions and changes are mirrored; other actions leave the copy untouched.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Copies one source row into the view table, reading names from three parent rows: the
    ''' location service, the time band type and the prefix. A missing parent makes .Name throw
    ''' before the row is added.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As tblLocationServiceRateRow)
        With aRow
            Dim r As CBSDataSetView.tblLocationServiceRateViewRow = _SourceTable.NewtblLocationServiceRateViewRow
            r.LocationCode = .LocationCode
            r.DialNumber = .DialNumber
            r.LocationServiceName = .tblLocationServiceRowParent.Name
            r.TimeBandTypeID = .TimeBandTypeID
            r.TimeBandTypeName = .tblTimeBandTypeRow.Name
            r.ObretroPrefix = .ObretroPrefix
            r.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' When the source has no cap, the copy's CapAmount is simply not assigned, so the new
            ' row keeps its initial value for that column.
            If Not .IsCapAmountNull Then r.CapAmount = .CapAmount
            r.ConnectionFee = .ConnectionFee
            r.Rate = .Rate
            r.Unit = .Unit
            _SourceTable.Rows.Add(r)
        End With
    End Sub


    ''' <summary>
    ''' Matches on the four-part key LocationCode, DialNumber, TimeBandTypeID and ObretroPrefix.
    ''' Only the cap, fee, unit and rate are copied; names and key fields stay as loaded.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As tblLocationServiceRateRow)
        For Each r As CBSDataSetView.tblLocationServiceRateViewRow In _SourceTable.Select()

            If r.LocationCode = Row.LocationCode AndAlso _
               r.DialNumber = Row.DialNumber AndAlso _
               r.TimeBandTypeID = Row.TimeBandTypeID AndAlso _
               r.ObretroPrefix = Row.ObretroPrefix Then

                With r

                    ' The explicit null is needed because a source cap can be removed. For
                    ' example, a cap going from 50 to none clears the copy's 50, which skipping
                    ' the assignment would leave in place.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .ConnectionFee = Row.ConnectionFee
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                End With

            End If
        Next
    End Sub


    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblLocationServiceRateViewDataTable
        ' Builds the copy from every source row, with the same parent-name lookups and nullable
        ' cap handling as AddNewRow.
        For Each vRow As tblLocationServiceRateRow In MyZALDEZOData.tblLocationServiceRate.Select

            Dim r As CBSDataSetView.tblLocationServiceRateViewRow
            r = _SourceTable.NewtblLocationServiceRateViewRow
            r.LocationCode = vRow.LocationCode
            r.DialNumber = vRow.DialNumber
            r.LocationServiceName = vRow.tblLocationServiceRowParent.Name
            r.TimeBandTypeID = vRow.TimeBandTypeID
            r.TimeBandTypeName = vRow.tblTimeBandTypeRow.Name
            r.ObretroPrefix = vRow.ObretroPrefix
            r.ObretroPrefixName = vRow.tblObretroPrefixRow.Name
            If Not vRow.IsCapAmountNull Then r.CapAmount = vRow.CapAmount
            r.Unit = vRow.Unit
            r.Rate = vRow.Rate
            r.ConnectionFee = vRow.ConnectionFee
            _SourceTable.Rows.Add(r)
        Next

        ' Accepting the loaded rows makes them Unchanged, so later mirrored additions and edits
        ' are the only pending changes.
        _SourceTable.AcceptChanges()
        ' The view is bound to the copy, so grids see the service, time band and prefix names.
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a copy row; otherwise its four key
    ''' values are passed to the lookup below.
    ''' </summary>
    Public Function GetLocationServiceRate(ByVal DataBoundItem As Object) As LocationServiceRate

        If TypeOf DataBoundItem Is DataRowView Then
            Dim vDataRowView As DataRowView
            vDataRowView = DataBoundItem
            If TypeOf vDataRowView.Row Is CBSDataSetView.tblLocationServiceRateViewRow Then
                Dim vRow As CBSDataSetView.tblLocationServiceRateViewRow = vDataRowView.Row
                Dim aLocationCode As String = vRow.LocationCode
                Dim aDialNumber As String = vRow.DialNumber
                Dim aTimeBandTypeID As Integer = vRow.TimeBandTypeID
                Dim aObretroPrefix As String = vRow.ObretroPrefix
                Return GetLocationServiceRate(aLocationCode, aDialNumber, aTimeBandTypeID, aObretroPrefix)
            End If
        End If
        Return Nothing
    End Function

    Private Function GetLocationServiceRate(ByVal LocationCode As String, ByVal DialNumber As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As LocationServiceRate
        ' Scans the source table, not the copy, and wraps the first row matching all four keys, so
        ' the object reflects current source values; Nothing if absent. The comparison order
        ' differs from UpdateRow but tests the same fields.
        For Each vRow As tblLocationServiceRateRow In MyZALDEZOData.tblLocationServiceRate.Select

            If vRow.LocationCode = LocationCode AndAlso _
                vRow.TimeBandTypeID = TimeBandTypeID AndAlso _
                vRow.ObretroPrefix = ObretroPrefix AndAlso _
                vRow.DialNumber = DialNumber Then
                Return New LocationServiceRate(vRow)
            End If

        Next
        Return Nothing
    End Function

    Public Sub RefreshFilter()
        Dim vSearchQuery As New SearchQuery
        ' A location service narrows the view by two columns together: LocationCode is added
        ' through addLike and DialNumber through addEqual.
        If Not LocationService Is Nothing Then
            vSearchQuery.addLike("LocationCode", LocationService.LocationCode)
            vSearchQuery.addEqual("DialNumber", LocationService.DialNumber)
        End If
        If Not TimeBandType Is Nothing Then vSearchQuery.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then vSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)
        ' Each property left as Nothing contributes no condition. Setting the properties alone
        ' changes nothing until this assignment replaces RowFilter.
        RowFilter = vSearchQuery.GetString
    End Sub

End Class
