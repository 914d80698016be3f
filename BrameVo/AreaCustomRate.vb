' Wraps one tblAreaCustomRate row, a numbered rate step under an area rate, and exposes its unit,
' rate and interval for editing. Each setter writes to the row only when the value differs, then
' stamps LastUpdated and UpdatedBy. The parent AreaRate wrapper is built from the row's parent
' relation at construction.
Imports LordaNor

Public Class AreaCustomRate
    Private _Row As CBSDataSet.tblAreaCustomRateRow
    Private _AreaRate As AreaRate
    Private _Sequence As Integer

    Public ReadOnly Property AreaRate() As AreaRate
        Get
            Return _AreaRate
        End Get
    End Property

    Public ReadOnly Property Sequence() As Integer
        Get
            ' Sequence is read-only here. AreaRate.AddAreaCustomRate sets it when it creates a
            ' row, and matches on it to choose between updating and inserting.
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

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now()
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' AreaRate.GetAreaCustomRate passes in child rows of its own row, and those rows reach this
    ''' wrapper through this constructor.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblAreaCustomRateRow)
        _Row = aRow
        _AreaRate = New AreaRate(aRow.tblAreaRateRowParent)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Only a DataRowView over a tblAreaCustomRate row is accepted; any other bound item raises
        ' InvalidCastException.
        If TypeOf (DataBoundItem) Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf (.Row) Is CBSDataSet.tblAreaCustomRateRow Then
                    _Row = CType(.Row, CBSDataSet.tblAreaCustomRateRow)
                    _AreaRate = New AreaRate(_Row.tblAreaRateRowParent)
                Else
                    Throw New InvalidCastException
                End If

            End With
        Else
            Throw New InvalidCastException
        End If


    End Sub
End Class
