' Read-only wrapper over one minimum call charge stamp row, exposing its id and amount and
' wrapping the parent call charge row at construction.
Imports LordaNor

Public Class MinimumCallChargeStamp
	Private _Row As CBSCallDataSet.tblMinimumCallChargeStampRow
	Private _CallCharge As CallCharge
	Public ReadOnly Property CallCharge() As CallCharge
		Get
			Return _CallCharge
		End Get
	End Property
	Public ReadOnly Property PKID() As Guid
		Get
			Return _Row.pkid
		End Get
	End Property
	Public ReadOnly Property Amount() As Decimal
		Get
			Return _Row.Amount
		End Get
	End Property
	Friend Sub New(ByVal aRow As CBSCallDataSet.tblMinimumCallChargeStampRow)
		_Row = aRow
		_CallCharge = New CallCharge(aRow.tblCallChargeRow)
	End Sub

End Class
