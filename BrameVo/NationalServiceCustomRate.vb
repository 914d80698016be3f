' The wrapper edits its tier row in place, and the setters skip unchanged values, so
' NationalServiceRate.AddNationalServiceCustomRate can re-apply all three values to an existing
' tier without faking an edit. A grid row's DataBoundItem can be wrapped directly through the
' public constructor.
Imports LordaNor

''' <summary>
''' One custom rate tier under a national service rate, told apart from its siblings by Sequence. Unit,
''' Rate and Interval edits record who made them and when.
''' </summary>
Public Class NationalServiceCustomRate
    Private _Row As CBSDataSet.tblNationalServiceCustomRateRow

    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' A change is recorded only when the value differs; for example, setting Interval to
            ' 30 over 30 leaves LastUpdated and UpdatedBy as they were.
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval <> Value Then
                _Row.Interval = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shared by the three setters, each of which calls it after writing its column, so the stamp
    ''' always follows the value.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblNationalServiceCustomRateRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Nothing, or a view over any other table's row, fails these checks and throws
        ' InvalidCastException instead of being wrapped.
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblNationalServiceCustomRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblNationalServiceCustomRateRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
