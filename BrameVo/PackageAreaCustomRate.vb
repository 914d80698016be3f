' Wraps one custom rate tier row, identified by its Sequence under a parent area rate, and lets
' callers edit the tier's Unit, Rate and Interval. Each setter writes to the row only when the
' value differs and then stamps LastUpdated and UpdatedBy. Both constructors also build a
' PackageAreaRate wrapper for the parent row.
Imports LordaNor
Public Class PackageAreaCustomRate
    Private _Row As LordaNor.CBSDataSet.tblPackageAreaCustomRateRow
    Private _PackageAreaRate As PackageAreaRate
    Private _Sequence As Integer
    Public ReadOnly Property PackageAreaRate() As PackageAreaRate
        Get
            Return _PackageAreaRate
        End Get
    End Property
    Public ReadOnly Property Sequence() As Integer
        Get
            ' Sequence is read straight from the row and has no setter, so a tier's position can't
            ' be changed through this class.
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
    ''' Every setter calls this only after a real change, so LastUpdated shows the last effective
    ''' edit rather than the last assignment.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageAreaCustomRateRow)
        _Row = aRow
        ' The parent wrapper is built eagerly, and it in turn builds location, area, time band,
        ' prefix and package wrappers, so each tier object carries that whole chain.
        _PackageAreaRate = New PackageAreaRate(aRow.tblPackageAreaRateRowParent)
    End Sub
    ''' <summary>
    ''' Used for grid items. A non-DataRowView, Nothing, or a view over a different table all raise
    ''' InvalidCastException before any field is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageAreaCustomRateRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageAreaCustomRateRow)
                    _PackageAreaRate = New PackageAreaRate(_Row.tblPackageAreaRateRowParent)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
