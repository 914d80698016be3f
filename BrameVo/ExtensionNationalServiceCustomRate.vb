' Wraps one custom-rate tier row under an extension national service rate, letting Unit, Rate and
' Interval be edited while Sequence stays read-only. ExtensionNationalServiceRate creates these
' rows in AddExtensionNationalServiceCustomRate and wraps them in this class when it searches its
' child rows. Each setter touches the row only when the value differs, then records LastUpdated
' and UpdatedBy.
Imports LordaNor

Public Class ExtensionNationalServiceCustomRate
    Private _Row As CBSDataSet.tblExtensionNationalServiceCustomRateRow
    Private _ExtensionNationalServiceRate As ExtensionNationalServiceRate
    Private _Sequence As Integer

    Public ReadOnly Property ExtensionNationalServiceRate() As ExtensionNationalServiceRate
        Get
            Return _ExtensionNationalServiceRate
        End Get
    End Property

    ''' <summary>
    ''' There is no setter, so the sequence that keys this tier is set once, when the row is
    ''' created.
    ''' </summary>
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
            If _Row.Unit <> Value Then
                _Row.Unit = Value
                Call UpdateAuditData()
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
                Call UpdateAuditData()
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
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionNationalServiceCustomRateRow)
        _Row = aRow
        _ExtensionNationalServiceRate = New ExtensionNationalServiceRate(aRow.tblExtensionNationalServiceRateRowParent)
    End Sub

    ''' <summary>
    ''' For grid-bound items. The object must be a DataRowView over a
    ''' tblExtensionNationalServiceCustomRateRow or InvalidCastException is thrown; the parent
    ''' service rate is then wrapped in a new object.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionNationalServiceCustomRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _ExtensionNationalServiceRate = New ExtensionNationalServiceRate(_Row.tblExtensionNationalServiceRateRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
