' Wraps one tblCountryCustomRate row and writes edits straight into it. The row is a numbered tier
' of rate, unit and interval belonging to a CountryRate. Both constructors build the parent
' CountryRate from tblCountryRateRowParent, which in turn builds its location, ISO country, time
' band and prefix wrappers. Setters restamp LastUpdated and UpdatedBy only when a value actually
' changes.
Imports LordaNor
Public Class CountryCustomRate
    Private _Row As CBSDataSet.tblCountryCustomRateRow

    Private _CountryRate As CountryRate
    Public ReadOnly Property CountryRate() As CountryRate
        Get
            Return _CountryRate
        End Get
    End Property

    Private _Sequence As Integer
    Public ReadOnly Property Sequence() As Integer
        Get
            ' Read-only: the number is fixed when CountryRate.AddCountryCustomRate creates the
            ' row, and that method matches on it to update instead of insert.
            Return _Row.Sequence
        End Get
    End Property
    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' The comparison skips both the write and the audit stamp when the value is unchanged.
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblCountryCustomRateRow)
        _Row = aRow
        _CountryRate = New CountryRate(aRow.tblCountryRateRowParent)
    End Sub
    ''' <summary>
    ''' For grid binding, such as the view from GetAllCountryCustomRate. The item must be a
    ''' DataRowView over a country custom-rate row; anything else, Nothing included, raises
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblCountryCustomRateRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblCountryCustomRateRow)
            _CountryRate = New CountryRate(_Row.tblCountryRateRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
