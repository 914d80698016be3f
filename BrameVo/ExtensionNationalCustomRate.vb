' Wraps one custom-rate tier row under an extension national rate, letting Unit, Rate and Interval
' be edited while Sequence stays read-only. ExtensionNationalRate creates these rows in
' AddExtensionNationalCustomRate and wraps them in this class when it searches its child rows.
' Each setter changes the row only when the value differs, then stamps LastUpdated and UpdatedBy.
Imports LordaNor
Public Class ExtensionNationalCustomRate
    Private _Row As CBSDataSet.tblExtensionNationalCustomRateRow
    Private _ExtensionNationalRate As ExtensionNationalRate
    Private _Sequence As Integer
    Public ReadOnly Property ExtensionNationalRate() As ExtensionNationalRate
        Get
            Return _ExtensionNationalRate
        End Get
    End Property

    ''' <summary>
    ''' There is no setter, so the sequence that keys this tier is fixed when
    ''' AddExtensionNationalCustomRate creates the row.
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

    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionNationalCustomRateRow)
        _Row = aRow
        _ExtensionNationalRate = New ExtensionNationalRate(aRow.tblExtensionNationalRateRowParent)
    End Sub

    ''' <summary>
    ''' Used for bound grid items. Anything other than a DataRowView over a
    ''' tblExtensionNationalCustomRateRow raises InvalidCastException; on success the parent rate
    ''' row is wrapped in a new object.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionNationalCustomRateRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _ExtensionNationalRate = New ExtensionNationalRate(_Row.tblExtensionNationalRateRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
