' Read-only wrapper over a custom-rate stamp row in CBSCallDataSet. It exposes the row's Guid key
' and the sequence, unit, rate and interval it carries, and nothing here writes back to the row.
Imports LordaNor
Public Class CustomRateStamp
    Private _Row As CBSCallDataSet.tblCustomRateStampRow

    Public ReadOnly Property PKID() As Guid
        Get
            Return _Row.pkid
        End Get
    End Property

    Public ReadOnly Property Sequence() As Integer
        Get
            Return _Row.Sequence
        End Get
    End Property

    Public ReadOnly Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
    End Property

    Public ReadOnly Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
    End Property

    Public ReadOnly Property Interval() As Integer
        Get
            Return _Row.Interval
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCustomRateStampRow)
        _Row = aRow
    End Sub

End Class
