' Wraps one markup row, exposing its Rate and IsActive values and the related location, billing
' type and ObretroPrefix rows as wrapper objects built once in the constructor. Setters write
' straight into the row and call UpdateAuditData only when the value actually changes, so
' assigning an equal rate leaves LastUpdated and UpdatedBy untouched.
Imports LordaNor

Public Class LocationBillingTypeMarkUp
	Private _Row As CBSDataSet.tblLocationBillingTypeMarkupRow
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
	''' Stamps the row with local time from Now and the current user's name; callers run it only
	''' after a real change.
	''' </summary>
	Private Sub UpdateAuditData()
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub
	Friend Sub New(ByVal aRow As CBSDataSet.tblLocationBillingTypeMarkupRow)
		_Row = aRow
		_Location = New Location(aRow.view_CYRETRAStblLocationRow)
		_BillingType = New BillingType(aRow.tblBillingTypeRow)
		_ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
	End Sub
	''' <summary>
	''' Accepts a data-bound item that must be a DataRowView whose Row is a markup row; any other
	''' object, Nothing included, throws InvalidCastException before any field is set.
	''' </summary>
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblLocationBillingTypeMarkupRow Then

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
