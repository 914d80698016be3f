' Wraps one custom rate tier row under a parent location service rate, identified by its Sequence,
' and lets callers edit its Unit, Rate and Interval. Setters write only when the value differs and
' then stamp LastUpdated and UpdatedBy with the current time and user. Both constructors also wrap
' the parent rate row.
Imports LordaNor
Public Class PackageLocationServiceCustomRate
    Private _Row As LordaNor.CBSDataSet.tblPackageLocationServiceCustomRateRow
    Private _PackageLocationServiceRate As PackageLocationServiceRate
    Private _Sequence As Integer
    Public ReadOnly Property PackageLocationServiceRate() As PackageLocationServiceRate
        Get
            Return _PackageLocationServiceRate
        End Get
    End Property
    Public ReadOnly Property Sequence() As Integer
        Get
            ' Read from the row with no setter, so the tier's sequence can't change through this
            ' class.
            Return _Row.Sequence
        End Get
    End Property

    Public Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
        Set(ByVal Value As Integer)
            ' Equal values are skipped, so reassigning the current unit leaves the row and its
            ' audit stamp alone.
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
    ''' Only reached after a real change, so LastUpdated marks the last effective edit of this tier.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
    Friend Sub New(ByVal aRow As CBSDataSet.tblPackageLocationServiceCustomRateRow)
        _Row = aRow
        ' The parent wrapper is created once here and stays bound to the parent row related at
        ' construction.
        _PackageLocationServiceRate = New PackageLocationServiceRate(aRow.tblPackageLocationServiceRateRowParent)
    End Sub
    ''' <summary>
    ''' Nothing, a non-DataRowView, or a view over another table all raise InvalidCastException
    ''' before any field is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf .Row Is CBSDataSet.tblPackageLocationServiceCustomRateRow Then
                    _Row = CType(.Row, CBSDataSet.tblPackageLocationServiceCustomRateRow)
                    _PackageLocationServiceRate = New PackageLocationServiceRate(_Row.tblPackageLocationServiceRateRowParent)
                Else
                    Throw New InvalidCastException
                End If
            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
