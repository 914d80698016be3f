' Keeps a display copy of MyZALDEZOData.tblNationalRate in which each row also carries the names
' of its call type, time band and ObretroPrefix, read from the related parent rows. The
' constructor builds the copy once through LoadTable. After that, row-changed events from the
' original table add or refresh view rows so the two stay in step. Callers set the three filter
' properties and then call RefreshFilter, and GetNationalRate turns a bound grid item back into a
' NationalRate by finding the row again in the original table.
Imports ObretroLib
Public Class NationalRateView
    Inherits DataView

    ''' <summary>
    ''' This is the table the DataView shows. LoadTable replaces it with a new instance each time it
    ''' runs.
    ''' </summary>
    Private WithEvents _SourceTable As CBSDataSetView.tblNationalRateViewDataTable
    ''' <summary>
    ''' Declared WithEvents, so assigning it wires the row-changed handler below. It refers to the
    ''' same table that LoadTable copies.
    ''' </summary>
    Friend WithEvents _OriginalTable As LordaNor.CBSDataSet.tblNationalRateDataTable

    ''' <summary>
    ''' These are the filter criteria read by RefreshFilter. A value left as Nothing puts no
    ''' condition on its column.
    ''' </summary>
    Private _NationalCallType As NationalCallType
    Private _TimebandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix

    Public Property NationalCallType() As NationalCallType
        Get
            Return _NationalCallType
        End Get
        Set(ByVal Value As NationalCallType)
            _NationalCallType = Value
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
        ' Assigned before LoadTable, so changes are mirrored as soon as the copy exists.
        _OriginalTable = MyZALDEZOData.tblNationalRate
        LoadTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Clearing a WithEvents field detaches its handler, so the shared original table stops
        ' calling into a disposed view.
        If disposing Then
            _OriginalTable = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub _OriginalTable_tblNationalRateRowChanged(ByVal sender As System.Object, ByVal e As LordaNor.CBSDataSet.tblNationalRateRowChangeEvent) Handles _OriginalTable.tblNationalRateRowChanged
        ' Only added and changed rows are mirrored. Any other action leaves the view table as it
        ' is.
        If e.Action = DataRowAction.Add Then
            AddNewRow(e.Row)
        ElseIf e.Action = DataRowAction.Change Then
            UpdateRow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Runs after LoadTable has accepted changes, so a row added here stays in the Added state in
    ''' the view table.
    ''' </summary>
    Public Sub AddNewRow(ByVal aRow As LordaNor.CBSDataSet.tblNationalRateRow)
        With aRow
            Dim aRateRow As CBSDataSetView.tblNationalRateViewRow
            aRateRow = _SourceTable.NewtblNationalRateViewRow
            aRateRow.LocationCode = .LocationCode
            aRateRow.NationalCallTypeID = .NationalCallTypeID
            aRateRow.NationalCallTypeName = .tblNationalCallTypeRow.Name
            aRateRow.TimeBandTypeID = .TimeBandTypeID
            aRateRow.TimeBandTypeName = .tblTimeBandTypeRow.Name
            aRateRow.ObretroPrefix = .ObretroPrefix
            aRateRow.ObretroPrefixName = .tblObretroPrefixRow.Name
            ' CapAmount is the only column copied conditionally. When the source value is null the
            ' view column is left unset, so it stays null.
            If Not .IsCapAmountNull Then aRateRow.CapAmount = .CapAmount
            aRateRow.Unit = .Unit
            aRateRow.Rate = .Rate
            aRateRow.ConnectionFee = .ConnectionFee
            _SourceTable.Rows.Add(aRateRow)
        End With
    End Sub

    ''' <summary>
    ''' Every view row that matches the four-part key (location, call type, time band, prefix) gets
    ''' its display values overwritten. Matching uses the source row's current values, so if a key
    ''' column changes, no view row matches and nothing is updated.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As LordaNor.CBSDataSet.tblNationalRateRow)
        Dim tblrows() As DataRow = _SourceTable.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As CBSDataSetView.tblNationalRateViewRow = CType(tblrows(I), CBSDataSetView.tblNationalRateViewRow)
            If tblRow.LocationCode = Row.LocationCode AndAlso tblRow.NationalCallTypeID = Row.NationalCallTypeID AndAlso tblRow.TimeBandTypeID = Row.TimeBandTypeID AndAlso tblRow.ObretroPrefix = Row.ObretroPrefix Then
                With tblRow
                    .NationalCallTypeID = Row.NationalCallTypeID
                    .NationalCallTypeName = Row.tblNationalCallTypeRow.Name
                    .TimeBandTypeID = Row.TimeBandTypeID
                    .TimeBandTypeName = Row.tblTimeBandTypeRow.Name
                    .ObretroPrefix = Row.ObretroPrefix
                    .ObretroPrefixName = Row.tblObretroPrefixRow.Name
                    ' The cap has to be cleared explicitly here. Otherwise a view row capped at 5
                    ' whose source cap becomes null would keep 5.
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
        _SourceTable = New CBSDataSetView.tblNationalRateViewDataTable

        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalRate.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim Row As LordaNor.CBSDataSet.tblNationalRateRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalRateRow)
            Dim newRow As CBSDataSetView.tblNationalRateViewRow = _SourceTable.NewtblNationalRateViewRow

            newRow.LocationCode = Row.LocationCode
            newRow.NationalCallTypeID = Row.NationalCallTypeID
            newRow.NationalCallTypeName = Row.tblNationalCallTypeRow.Name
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

        ' Marks the copied rows Unchanged, so the view table starts with no pending changes.
        _SourceTable.AcceptChanges()
        Table = _SourceTable
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a view row. If it is, the row's four
    ''' key values are looked up in the original table.
    ''' </summary>
    Public Function GetNationalRate(ByVal DataBoundItem As Object) As NationalRate
        If TypeOf DataBoundItem Is DataRowView Then
            Dim drv As DataRowView = CType(DataBoundItem, DataRowView)
            If TypeOf drv.Row Is CBSDataSetView.tblNationalRateViewRow Then
                Dim locationCode As String = CType(drv.Row, CBSDataSetView.tblNationalRateViewRow).LocationCode
                Dim NationalCallTypeID As Integer = CType(drv.Row, CBSDataSetView.tblNationalRateViewRow).NationalCallTypeID
                Dim TimeBandTypeID As Integer = CType(drv.Row, CBSDataSetView.tblNationalRateViewRow).TimeBandTypeID
                Dim ObretroPrefix As String = CType(drv.Row, CBSDataSetView.tblNationalRateViewRow).ObretroPrefix
                Return GetNationalRate(locationCode, NationalCallTypeID, TimeBandTypeID, ObretroPrefix)
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Scans the whole original table and wraps the first row that matches all four values. Returns
    ''' Nothing if there is no match.
    ''' </summary>
    Private Function GetNationalRate(ByVal LocationCode As String, ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As NationalRate
        Dim tblrows() As DataRow = MyZALDEZOData.tblNationalRate.Select()
        For I As Integer = 0 To tblrows.Length - 1
            Dim tblRow As LordaNor.CBSDataSet.tblNationalRateRow = CType(tblrows(I), LordaNor.CBSDataSet.tblNationalRateRow)
            If tblRow.LocationCode = LocationCode AndAlso tblRow.TimeBandTypeID = TimeBandTypeID AndAlso tblRow.ObretroPrefix = ObretroPrefix AndAlso tblRow.NationalCallTypeID = NationalCallTypeID Then
                Return New NationalRate(tblRow)
            End If
        Next I
        Return Nothing

    End Function

    ''' <summary>
    ''' Adds an equality test for each filter property that is set. For example, with only
    ''' TimeBandType set, the filter checks TimeBandTypeID alone. Property changes take effect only
    ''' when this method runs.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim aSearchQuery As New SearchQuery
        If Not NationalCallType Is Nothing Then aSearchQuery.addEqual("NationalCallTypeID", NationalCallType.NationalCallTypeID)
        If Not TimeBandType Is Nothing Then aSearchQuery.addEqual("TimeBandTypeID", TimeBandType.TimeBandTypeID)
        If Not ObretroPrefix Is Nothing Then aSearchQuery.addEqual("ObretroPrefix", ObretroPrefix.Prefix)

        RowFilter = aSearchQuery.GetString
    End Sub

End Class
