' Read-only wrapper over one minimum call duration stamp row, exposing its id and duration and
' wrapping the parent call charge row at construction.
Imports LordaNor

Public Class MinimumCallDurationStamp
	Private _Row As CBSCallDataSet.tblMinimumCallDurationStampRow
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
	Public ReadOnly Property Duration() As Integer
		Get
			Return _Row.Duration
		End Get
	End Property
	Friend Sub New(ByVal aRow As CBSCallDataSet.tblMinimumCallDurationStampRow)
		_Row = aRow
		_CallCharge = New CallCharge(aRow.tblCallChargeRow)
	End Sub
End Class
