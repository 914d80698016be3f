' Wraps one global dial discount row for a location, exposing its Prefix, Rate and IsActive values
' plus a location wrapper built in the constructor. Each setter writes the row and stamps
' LastUpdated and UpdatedBy only when the value differs.
Imports LordaNor

Public Class LocationGlobalDialDiscount
	Private _Row As CBSDataSet.tblGlobalDialDiscountRow
	Private _Location As Location
	Public ReadOnly Property Location() As Location
		Get
			Return _Location
		End Get
	End Property

	Public Property Prefix() As String
		Get
			Return _Row.Prefix
		End Get
		Set(ByVal Value As String)
			If _Row.Prefix <> Value Then
				_Row.Prefix = Value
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
	''' Records local time and the current user's name on the row.
	''' </summary>
	Private Sub UpdateAuditData()
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub
	Friend Sub New(ByVal aRow As CBSDataSet.tblGlobalDialDiscountRow)
		_Row = aRow
		_Location = New Location(aRow.view_CYRETRAStblLocationRow)
	End Sub
	''' <summary>
	''' Needs a DataRowView over a global dial discount row; any other item, Nothing included,
	''' throws InvalidCastException.
	''' </summary>
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblGlobalDialDiscountRow Then

				_Row = CType(DataBoundItem, DataRowView).Row
				_Location = New Location(_Row.view_CYRETRAStblLocationRow)

			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub

End Class
