' Wraps one tblClientLocationServiceCustomRateRow, a sequenced unit, rate and interval entry that
' sits under a ClientLocationServiceRate row. Each instance builds a fresh
' ClientLocationServiceRate wrapper from the row's parent. Two wrappers over the same row
' therefore see the same data through the row but are distinct objects. Setters change the row and
' refresh LastUpdated and UpdatedBy only when the new value differs from the stored one.
Imports LordaNor

Public Class ClientLocationServiceCustomRate
    Dim _Row As CBSDataSet.tblClientLocationServiceCustomRateRow
    Dim _ClientLocationServiceRate As ClientLocationServiceRate
    Dim _Sequence As Integer

    Public ReadOnly Property ClientLocationServiceRate() As ClientLocationServiceRate
        Get
            Return _ClientLocationServiceRate
        End Get
    End Property

    ''' <summary>
    ''' Sequence comes from the row and has no setter; it is the key ClientLocationServiceRate uses
    ''' to find and update this entry.
    ''' </summary>
    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    Public Property Unit() As Integer
        Get
            Return (_Row.Unit)
        End Get
        Set(ByVal Value As Integer)
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return (_Row.Rate)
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
            Return (_Row.Interval)
        End Get
        Set(ByVal Value As Integer)
            If _Row.Interval <> Value Then
                _Row.Interval = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientLocationServiceCustomRateRow)
        _Row = aRow
        _ClientLocationServiceRate = New ClientLocationServiceRate(aRow.tblClientLocationServiceRateRowParent)
    End Sub

    ''' <summary>
    ''' Used with a grid's DataBoundItem: anything that is not a DataRowView over this row type,
    ''' Nothing included, throws InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientLocationServiceCustomRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientLocationServiceCustomRateRow)
            _ClientLocationServiceRate = New ClientLocationServiceRate(_Row.tblClientLocationServiceRateRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
