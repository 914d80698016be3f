' Read-only view of a CBSCallDataSet tblClientGroupDiscountStampRow, giving its amount and rate;
' only code in this assembly can create one.
Imports LordaNor

Public Class ClientGroupDiscountStamp
    Dim _Row As CBSCallDataSet.tblClientGroupDiscountStampRow

    Public ReadOnly Property Amount() As Decimal
        Get
            Return (_Row.Amount)
        End Get
    End Property

    Public ReadOnly Property Rate() As Decimal
        Get
            Return (_Row.Rate)
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblClientGroupDiscountStampRow)
        _Row = aRow
    End Sub
End Class
