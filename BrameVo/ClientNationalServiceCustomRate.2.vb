' Wraps one tblClientNationalServiceCustomRate row and writes edits straight into that row. The
' row is a numbered tier (Sequence) holding a rate, unit and interval under a
' ClientNationalServiceRate. Each constructor also builds a new ClientNationalServiceRate from the
' row's parent row, so the tier can reach the client, national service, time band and prefix it
' belongs to. Setters restamp LastUpdated and UpdatedBy only when the value actually changes.
Imports LordaNor
Public Class ClientNationalServiceCustomRate
    Private _Row As CBSDataSet.tblClientNationalServiceCustomRateRow

    Private _ClientNationalServiceRate As ClientNationalServiceRate
    Public ReadOnly Property ClientNationalServiceRate() As ClientNationalServiceRate
        Get
            Return _ClientNationalServiceRate
        End Get
    End Property

    Private _Sequence As Integer
    Public ReadOnly Property Sequence() As Integer
        Get
            ' Read-only: the sequence is set when AddClientNationalServiceCustomRate creates the
            ' row, and that method matches on it to decide between update and insert.
            Return _Row.Sequence
        End Get
    End Property
    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' Comparing first means that reassigning the same value leaves the row and its audit
            ' stamp untouched.
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                Me.UpdateAuditData()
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
                Me.UpdateAuditData()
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
                Me.UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shared by every setter; it records the local time and the name from CurrentUser.Username.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientNationalServiceCustomRateRow)
        _Row = aRow
        _ClientNationalServiceRate = New ClientNationalServiceRate(aRow.tblClientNationalServiceRateRow)
    End Sub
    ''' <summary>
    ''' Accepts the item bound to a grid row, such as a row from the view
    ''' GetAllClientNationalServiceCustomRate returns. It must be a DataRowView over a custom-rate
    ''' row; anything else, Nothing included, raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientNationalServiceCustomRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientNationalServiceCustomRateRow)
            _ClientNationalServiceRate = New ClientNationalServiceRate(_Row.tblClientNationalServiceRateRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
