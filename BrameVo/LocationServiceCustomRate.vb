' Wraps one custom rate row under a location service rate, exposing its read-only Sequence and the
' editable Unit, Rate and Interval, each of which stamps LastUpdated and UpdatedBy only when
' changed. The parent LocationServiceRate wrapper is built from the parent row at construction,
' and it in turn builds its own location, service, time band and prefix wrappers.
Imports LordaNor

Public Class LocationServiceCustomRate
	Private _Row As CBSDataSet.tblLocationServiceCustomRateRow
	Private _LocationServiceRate As LocationServiceRate
	Private _Sequence As Integer
	Public ReadOnly Property LocationServiceRate() As LocationServiceRate
		Get
			Return _LocationServiceRate
		End Get
	End Property
	''' <summary>
	''' Read from the row on each call; there is no setter here.
	''' </summary>
	Public ReadOnly Property Sequence() As Integer
		Get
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
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub
	''' <summary>
	''' The parent rate comes from the row's parent relation rather than from key columns.
	''' </summary>
	Friend Sub New(ByVal aRow As CBSDataSet.tblLocationServiceCustomRateRow)
		_Row = aRow
		_LocationServiceRate = New LocationServiceRate(aRow.tblLocationServiceRateRowParent)
	End Sub
	''' <summary>
	''' Accepts only a DataRowView over a custom rate row; anything else, Nothing included, throws
	''' InvalidCastException.
	''' </summary>
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblLocationServiceCustomRateRow Then
				_Row = CType(DataBoundItem, DataRowView).Row
				_LocationServiceRate = New LocationServiceRate(_Row.tblLocationServiceRateRowParent)
			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub
End Class
