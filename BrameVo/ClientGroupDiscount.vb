' Wraps one tblClientGroupDiscountRow and exposes its amount, rate and active flag, with a Client
' wrapper built from the row's tblClientAllocationRowParent when the object is constructed.
' Setters write straight into the row and refresh its LastUpdated and UpdatedBy columns, but only
' when the value actually changes.
Imports LordaNor

Public Class ClientGroupDiscount
    Dim _Row As CBSDataSet.tblClientGroupDiscountRow
    Dim _Client As Client

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Public ReadOnly Property Amount() As Decimal
        Get
            Return (_Row.Amount)
        End Get
    End Property

    Public Property Rate() As Decimal
        Get
            Return (_Row.Rate)
        End Get
        Set(ByVal Value As Decimal)
            ' Comparing first means an unchanged assignment leaves the row unmodified and keeps
            ' its LastUpdated stamp where it was.
            If _Row.Rate <> Value Then
                _Row.Rate = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property IsActive() As Boolean
        Get
            Return (_Row.IsActive)
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientGroupDiscountRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
    End Sub

    ''' <summary>
    ''' Accepts only a DataRowView whose Row is a tblClientGroupDiscountRow, as a grid's
    ''' DataBoundItem gives; any other object, including Nothing, fails the TypeOf test and raises
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientGroupDiscountRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientGroupDiscountRow)
            _Client = New Client(_Row.tblClientAllocationRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
