' Wraps one location service rate row and manages its custom rate rows, using its location code,
' dial number, time band id and ObretroPrefix as the values that select them. Scalar properties
' write into the row and stamp audit columns only on a change. GetAllLocationServiceCustomRate
' filters the whole global custom rate table by those values, while the
' GetLocationServiceCustomRate overloads follow the row's child relation, and
' AddLocationServiceCustomRate uses the relation lookup to choose between update and insert.
Imports LordaNor

Public Class LocationServiceRate
	Private _Row As CBSDataSet.tblLocationServiceRateRow
	Private _Location As Location
	Private _LocationService As LocationService
	Private _TimeBandType As TimeBandType
	Private _ObretroPrefix As ObretroPrefix
	Public ReadOnly Property Location() As Location
		Get
			Return _Location
		End Get
	End Property
	Public ReadOnly Property LocationService() As LocationService
		Get
			Return _LocationService
		End Get
	End Property
	Public ReadOnly Property TimeBandType() As TimeBandType
		Get
			Return _TimeBandType
		End Get
	End Property
	Public ReadOnly Property ObretroPrefix() As ObretroPrefix
		Get
			Return _ObretroPrefix
		End Get
	End Property
	''' <summary>
	''' A null CapAmount reads as 0; use IsCapAmountNull to tell no cap from a cap of 0.
	''' </summary>
	Public Property CapAmount() As Decimal
		Get
			If _Row.IsCapAmountNull = False Then
				Return _Row.CapAmount
			Else
				Return 0D
			End If
		End Get
		Set(ByVal Value As Decimal)
			' Skips the write only when a non-null stored value already equals Value; on a null
			' row any value, 0 included, is written and audited.
			If Not _Row.IsCapAmountNull AndAlso _Row.CapAmount = Value Then Exit Property
			_Row.CapAmount = Value
			UpdateAuditData()
		End Set
	End Property
	Public Function IsCapAmountNull() As Boolean
		Return _Row.IsCapAmountNull
	End Function
	''' <summary>
	''' Clears the cap without calling UpdateAuditData, so LastUpdated and UpdatedBy keep their old
	''' values.
	''' </summary>
	Public Sub SetCapAmountNull()
		_Row.SetCapAmountNull()
	End Sub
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
	Public Property ConnectionFee() As Decimal
		Get
			Return _Row.ConnectionFee
		End Get
		Set(ByVal Value As Decimal)
			If _Row.ConnectionFee <> Value Then
				_Row.ConnectionFee = Value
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

	Private Sub UpdateAuditData()
		_Row.LastUpdated = Now
		_Row.UpdatedBy = CurrentUser.Username
	End Sub

	''' <summary>
	''' The location is taken from the parent service row's location, so this rate reports its
	''' service's location.
	''' </summary>
	Friend Sub New(ByVal aRow As CBSDataSet.tblLocationServiceRateRow)
		_Row = aRow
		_Location = New Location(aRow.tblLocationServiceRowParent.view_CYRETRAStblLocationRow)
		_LocationService = New LocationService(aRow.tblLocationServiceRowParent)
		_TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
		_ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
	End Sub
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblLocationServiceRateRow Then

				_Row = CType(DataBoundItem, DataRowView).Row
				_Location = New Location(_Row.tblLocationServiceRowParent.view_CYRETRAStblLocationRow)
				_LocationService = New LocationService(_Row.tblLocationServiceRowParent)
				_TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
				_ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)

			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub

	''' <summary>
	''' Returns a view that allows no add, edit or delete; single quotes in the text keys are
	''' doubled so they stay inside the filter's string literals, e.g. O'1 becomes 'O''1'.
	''' </summary>
	Public Function GetAllLocationServiceCustomRate() As DataView

		Dim myDV As New DataView(Globals.MyZALDEZOData.tblLocationServiceCustomRate)
		myDV.AllowDelete = False
		myDV.AllowEdit = False
		myDV.AllowNew = False

		myDV.RowFilter = "LocationCode = '" & Replace(Location.LocationCode, "'", "''") & "' AND " & _
				"DialNumber ='" & Replace(LocationService.DialNumber, "'", "''") & "' AND " & _
				"TimeBandTypeID =" & TimeBandType.TimeBandTypeID & "AND " & _
				"ObretroPrefix ='" & Replace(ObretroPrefix.Prefix, "'", "''") & "'"
		Return myDV

	End Function

	''' <summary>
	''' Upserts by sequence: an existing custom rate is updated through its setters, which audit
	''' only changed values; otherwise a new row carrying this rate's four key values gets creation
	''' and update stamps from the current user and time and is added to the global table.
	''' </summary>
	Public Sub AddLocationServiceCustomRate(ByVal Squence As Integer, _
			ByVal Rate As Decimal, ByVal Unit As Integer, _
			ByVal Interval As Integer)

		Dim myLocationServiceCustomRate As LocationServiceCustomRate = GetLocationServiceCustomRate(Squence)
		If myLocationServiceCustomRate IsNot Nothing Then
			myLocationServiceCustomRate.Rate = Rate
			myLocationServiceCustomRate.Unit = Unit
			myLocationServiceCustomRate.Interval = Interval
		Else
			Dim myRowLocationServiceCustomRate As CBSDataSet.tblLocationServiceCustomRateRow
			myRowLocationServiceCustomRate = Globals.MyZALDEZOData.tblLocationServiceCustomRate.NewtblLocationServiceCustomRateRow

			With myRowLocationServiceCustomRate
				.LocationCode = Location.LocationCode
				.DialNumber = LocationService.DialNumber
				.TimeBandTypeID = TimeBandType.TimeBandTypeID
				.ObretroPrefix = ObretroPrefix.Prefix
				.Sequence = Squence
				.Rate = Rate
				.Unit = Unit
				.Interval = Interval
				.CreatedBy = Globals.CurrentUser.Username
				.DateCreated = Now
				.UpdatedBy = Globals.CurrentUser.Username
				.LastUpdated = Now
			End With
			Globals.MyZALDEZOData.tblLocationServiceCustomRate.Rows.Add(myRowLocationServiceCustomRate)
		End If

	End Sub
	''' <summary>
	''' Scans this row's related custom rate rows and wraps the first with a matching sequence;
	''' Nothing when none matches, which AddLocationServiceCustomRate treats as the signal to
	''' insert.
	''' </summary>
	Public Function GetLocationServiceCustomRate(ByVal Sequence As Integer) As LocationServiceCustomRate
		Dim myRowLocationServiceCustomRate As CBSDataSet.tblLocationServiceCustomRateRow
		For Each myRowLocationServiceCustomRate In _Row.GettblLocationServiceCustomRateRows
			If myRowLocationServiceCustomRate.Sequence = Sequence Then
				Return New LocationServiceCustomRate(myRowLocationServiceCustomRate)
			End If
		Next
		Return Nothing
	End Function

	''' <summary>
	''' Builds a new wrapper for every related custom rate row on each call; an empty list means
	''' none exist.
	''' </summary>
	Public Function GetLocationServiceCustomRate() As ArrayList
		Dim myArrayList As New ArrayList
		Dim myRowLocationServiceCustomRate As CBSDataSet.tblLocationServiceCustomRateRow
		For Each myRowLocationServiceCustomRate In _Row.GettblLocationServiceCustomRateRows
			myArrayList.Add(New LocationServiceCustomRate(myRowLocationServiceCustomRate))
		Next
		Return myArrayList
	End Function
End Class
