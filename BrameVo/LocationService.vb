' Wraps one location service row, whose LocationCode and DialNumber are read-only here, exposing
' the editable BillingTypeID, Name, Description and IsActive values and wrappers for the location
' and billing type rows. Setters write into the row and stamp the audit columns only when the
' value changes.
Imports LordaNor

Public Class LocationService
	Private _Row As CBSDataSet.tblLocationServiceRow
	Private _Location As Location
	Private _BillingType As BillingType
	Public ReadOnly Property LocationCode() As String
		Get
			Return _Row.LocationCode
		End Get
	End Property
	Public ReadOnly Property Location() As Location
		Get
			Return _Location
		End Get
	End Property
	Public ReadOnly Property DialNumber() As String
		Get
			Return _Row.DialNumber
		End Get
	End Property
	Public ReadOnly Property BillingType() As BillingType
		Get
			Return _BillingType
		End Get
	End Property
	''' <summary>
	''' Changing the id updates only the row column; the BillingType wrapper was built in the
	''' constructor and is not replaced here.
	''' </summary>
	Public Property BillingTypeID() As Integer
		Get
			Return _Row.BillingTypeID
		End Get
		Set(ByVal Value As Integer)
			If _Row.BillingTypeID <> Value Then
				_Row.BillingTypeID = Value
				UpdateAuditData()
			End If
		End Set
	End Property
	Public Property Name() As String
		Get
			Return _Row.Name
		End Get
		Set(ByVal Value As String)
			If _Row.Name <> Value Then
				_Row.Name = Value
				UpdateAuditData()
			End If
		End Set
	End Property
	Public Property Description() As String
		Get
			Return _Row.Description
		End Get
		Set(ByVal Value As String)
			If _Row.Description <> Value Then
				_Row.Description = Value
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
	''' Writes local time and the current user's name into the row's audit columns.
	''' </summary>
	Private Sub UpdateAuditData()
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub
	Friend Sub New(ByVal aRow As CBSDataSet.tblLocationServiceRow)
		_Row = aRow
		_Location = New Location(aRow.view_CYRETRAStblLocationRow)
		_BillingType = New BillingType(aRow.tblBillingTypeRow)
	End Sub
	''' <summary>
	''' Requires a DataRowView over a location service row; any other item, Nothing included, throws
	''' InvalidCastException.
	''' </summary>
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblLocationServiceRow Then

				_Row = CType(DataBoundItem, DataRowView).Row
				_Location = New Location(_Row.view_CYRETRAStblLocationRow)
				_BillingType = New BillingType(_Row.tblBillingTypeRow)

			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub

End Class
