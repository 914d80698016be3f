' Keeps a display copy of MyZALDEZOData.tblNationalServiceRate in which each rate row also carries
' its national service, time band and ObretroPrefix names, taken from the parent rows. LoadTable
' builds the copy in the constructor. Row-changed events from the original table then add new rows
' or refresh matching ones. RefreshFilter turns the three selection properties into the view's
' RowFilter, and GetNationalServiceRate finds the original row behind a bound grid item and wraps
' it in a NationalServiceRate.
Imports ObretroLib
Public Class NationalServiceRateView
    Inherits DataView

    ''' <summary>
    ''' This is the table this DataView displays. LoadTable replaces it with a new instance.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalServiceRateViewDataTable
    ''' <summary>
    ''' Assigning this WithEvents field is what hooks up the row-changed handler. It is the same
    ''' table LoadTable reads.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblNationalServiceRateDataTable

    ''' <summary>
    ''' These selections are read by RefreshFilter. Any left as Nothing impose no condition.
    ''' </summary>
    Private _NationalService As NationalService
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

    Public Property NationalService() As NationalService
        Get
            Return _NationalService
        End Get
        Set(ByVal Value As NationalService)
            _NationalService = Value
        End Set
    End Property

    Public Property TimeBandType() As TimeBandType
        Get
            Return _TimebandType
        End Get
        Set(ByVal Value As TimeBandType)
            _TimebandType = Value
        End Set
    End Property

    Public Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
        Set(ByVal Value As ObretroPrefix)
            _ObretroPrefix = Value
        End Set
    End Property

    Public Sub New()
        ' Set before LoadTable, so the copy receives change events from the start.
        _OriginalTable = MyZALDEZOData.tblNationalServiceRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Setting the WithEvents field to Nothing detaches the handler from the shared table.
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblNationalServiceRateRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblNationalServiceRateRowChangeEvent) Handles _OriginalTable.tblNationalServiceRateRowChanged
        ' Only Add and Change actions update the view table. Other actions are ignored.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Each ID is resolved to its parent row's Name. The row is added after LoadTable's
    ''' AcceptChanges, so it remains in the Added state.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblNationalServiceRateRow)
        With aRow
            Dim aRateRow As CBSDataSetView.tblNationalServiceRateViewRow
            aRateRow = _SourceTable.NewtblNationalServiceRateViewRow
            aRateRow.LocationCode = .LocationCode
            aRateRow.NationalServiceID = .NationalServiceID
            aRateRow.NationalServiceName = .tblNationalServiceRow.Name
            aRateRow.TimeBandTypeID = .TimeBandTypeID
            aRateRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            aRateRow.ObretroPrefix = .ObretroPrefix
            aRateRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' A null source cap leaves the new view row's CapAmount null.
            If Not .IsCapAmountNull Then aRateRow.CapAmount = .CapAmount
            aRateRow.ConnectionFee = .ConnectionFee
            aRateRow.Rate = .Rate
            aRateRow.Unit = .Unit
            _SourceTable.Rows.Add(aRateRow)
        End With
    End Sub

    ''' <summary>
    ''' The key is location, service, time band and prefix, and every matching view row is
    ''' refreshed. The match uses current values, so a row whose key columns changed finds no view
    ''' row to update.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblNationalServiceRateRow)
        Dim tblrows() As DataRow = _SourceTable.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As CBSDataSetView.tblNationalServiceRateViewRow = CType(tblrows(I), CBSDataSetView.tblNationalServiceRateViewRow)
            If tblRow.LocationCode = Row.LocationCode AndAlso tblRow.NationalServiceID = Row.NationalServiceID AndAlso tblRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso tblRow.ObretroPrefix = Row.ObretroPrefix Then
                With tblRow
                    .NationalServiceID = Row.NationalServiceID
                    .NationalServiceName = Row.tblNationalServiceRow.Name
                    .ObretroPrefix = Row.ObretroPrefix
                    .ObretroPrefixName = Row.tblObretroPrefixRow.Name
                    .TimeBandTypeID = Row.TimeBandTypeID
                    .TimeBandTypeName = Row.tblTimeBandTypeRow.Name
                    ' Clears a previously copied cap. For example, a view cap of 10 must become
                    ' null when the source cap is removed.
                    If Row.IsCapAmountNull Then
                        .SetCapAmountNull()
                    Else
                        .CapAmount = Row.CapAmount
                    End If
                    .Unit = Row.Unit
                    .Rate = Row.Rate
                    .ConnectionFee = Row.ConnectionFee
                End With
            End If
        Next I
    End Sub

    Private Sub LoadTable()
        _SourceTable = New CBSDataSetView.tblNationalServiceRateViewDataTable

        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalServiceRate.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim Row As LordaNor.CBSDataSet.tblNationalServiceRateRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalServiceRateRow)
            Dim newRow As CBSDataSetView.tblNationalServiceRateViewRow = _SourceTable.NewtblNationalServiceRateViewRow

            newRow.LocationCode = Row.LocationCode
            newRow.NationalServiceID = Row.NationalServiceID
            newRow.NationalServiceName = Row.tblNationalServiceRow.Name
            newRow.TimeBandTypeID = Row.TimeBandTypeID
            newRow.TimeBandTypeName = Row.tblTimeBandTypeRow.Name
            newRow.ObretroPrefix = Row.ObretroPrefix
            newRow.ObretroPrefixName = Row.tblObretroPrefixRow.Name
            If Not Row.IsCapAmountNull Then newRow.CapAmount = Row.CapAmount
            newRow.Unit = Row.Unit
            newRow.Rate = Row.Rate
            newRow.ConnectionFee = Row.ConnectionFee
            _SourceTable.Rows.Add(newRow)
        Next I

        ' Accepts the copied rows as Unchanged, then binds the view to this table.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Gives Nothing for anything other than a DataRowView over a view row. Otherwise the row's
    ''' four key values locate the original rate.
    ''' </summary>
    Public Function GetNationalServiceRate(ByVal DataBoundItem As Object) As NationalServiceRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblNationalServiceRateViewRow Then
                Dim LocationCode As String = CType(drv.Row, CBSDataSetView.tblNationalServiceRateViewRow).LocationCode
                Dim NationalServiceID As Integer = CType(drv.Row, CBSDataSetView.tblNationalServiceRateViewRow).NationalServiceID
                Dim TimeBandTypeID As Integer = CType(drv.Row, CBSDataSetView.tblNationalServiceRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(drv.Row, CBSDataSetView.tblNationalServiceRateViewRow).ObretroPrefix

                Return GetNationalServiceRate(LocationCode, NationalServiceID, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans every original row and returns the first full four-value match wrapped in a
    ''' NationalServiceRate, or Nothing if none matches.
    ''' </summary>
    Private Function GetNationalServiceRate(ByVal LocationCode As String, ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As NationalServiceRate
        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalServiceRate.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As LordaNor.CBSDataSet.tblNationalServiceRateRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalServiceRateRow)
            If tblRow.LocationCode = LocationCode AndAlso tblRow.TimeBandTypeID = TimeBandTypeID AndAlso tblRow.ObretroPrefix = ObretroPrefix AndAlso tblRow.NationalServiceID = NationalServiceID Then
                Return New NationalServiceRate(tblRow)
            End If
        Next I
        Return Nothing

    End Function

    ''' <summary>
    ''' Each property that is set adds an equality condition. For example, with NationalService and
    ''' ObretroPrefix set, both columns must match. Nothing changes until this is called.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim aSearchQuery As New SearchQuery
        If Not NationalService Is Nothing Then aSearchQuery.addEqual("NationalServiceID", NationalService.NationalServiceID)
        If Not TimeBandType Is Nothing Then aSearchQuery.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then aSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)

        RowFilter = aSearchQuery.GetString
    End Sub

End Class
