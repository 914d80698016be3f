' Wraps one minimum call charge row, exposing the charge Amount and IsActive flag together with
' location, billing type and ObretroPrefix wrappers built from the related rows at construction.
' Setters write into the row and call UpdateAuditData only on a real change, so assigning an equal
' amount leaves the audit columns alone.
Imports LordaNor

Public Class LocationMinimumCallCharge
	Private _Row As CBSDataSet.tblMinimumCallChargeRow
	Private _Location As Location
	Private _BillingType As BillingType
	Private _ObretroPrefix As ObretroPrefix

	Public ReadOnly Property Location() As Location
		Get
			Return _Location
		End Get
	End Property
	Public ReadOnly Property BillingType() As BillingType
		Get
			Return _BillingType
		End Get
	End Property
	Public ReadOnly Property ObretroPrefix() As ObretroPrefix
		Get
			Return _ObretroPrefix
		End Get
	End Property
	Public Property Amount() As Decimal
		Get
			Return _Row.Amount
		End Get
		Set(ByVal Value As Decimal)
			If _Row.Amount <> Value Then
				_Row.Amount = Value
				UpdateAuditData()
			End If
		End Set
	End Property
	Friend Property IsActive() As Boolean
		Get
			Return _Row.IsActive
		End Get
		Set(ByVal Value As Boolean)
			If _Row.IsActive <> Value Then
				_Row.IsActive = Value
				UpdateAuditData()
			End If
		End Set
	End Property
	''' <summary>
	''' Sets LastUpdated from the local clock and UpdatedBy from the current user.
	''' </summary>
	Private Sub UpdateAuditData()
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub
	Friend Sub New(ByVal aRow As CBSDataSet.tblMinimumCallChargeRow)
		_Row = aRow
		_Location = New Location(aRow.view_CYRETRAStblLocationRow)
		_BillingType = New BillingType(aRow.tblBillingTypeRow)
		_ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
	End Sub
	''' <summary>
	''' Only a DataRowView whose Row is a minimum call charge row is accepted; otherwise, Nothing
	''' included, InvalidCastException is thrown and no wrapper is built.
	''' </summary>
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblMinimumCallChargeRow Then

				_Row = CType(DataBoundItem, DataRowView).Row
				_Location = New Location(_Row.view_CYRETRAStblLocationRow)
				_BillingType = New BillingType(_Row.tblBillingTypeRow)
				_ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)

			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub

End Class
