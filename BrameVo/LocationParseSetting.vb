' Holds one location's parse settings: extension length and range, filter switches, partition
' list, pilot points and related strings, all read from and written to one row. Its setters store
' values without stamping audit columns. The lookup functions split the comma-separated
' FilterPartition and PilotPoint strings into cached lists on first use; IsPilotPoint and
' IsReceptionLine share one build step, which also expands each pilot point into the run of
' numbers that follow it.
Imports LordaNor

Public Class LocationParseSetting
	Private _Row As CBSDataSet.tblLocationParseSettingRow
	''' <summary>
	''' These lists are filled on the first lookup and never rebuilt once filled. Later changes to
	''' PilotPoint or FilterPartition do not reach them.
	''' </summary>
	Private _PilotPointList As New ArrayList
	Private _ReceptionLineList As New ArrayList
	Private _FilterPartitionList As New ArrayList
	Private _Location As Location
	''' <summary>
	''' None of these setters touches LastUpdated or UpdatedBy; they only skip the write when the
	''' value is unchanged.
	''' </summary>
	Public Property CCMLocationCode() As String
		Get
			Return _Row.CCMLocationCode
		End Get
		Set(ByVal Value As String)
			If _Row.CCMLocationCode <> Value Then
				_Row.CCMLocationCode = Value
			End If
		End Set
	End Property
	Private ReadOnly Property Location() As Location
		Get
			Return _Location
		End Get
	End Property
	Friend ReadOnly Property LocationCode() As String
		Get
			Return _Row.LocationCode
		End Get
	End Property
	Public Property ExtentionLength() As Byte
		Get
			Return _Row.ExtentionLength
		End Get
		Set(ByVal Value As Byte)
			If _Row.ExtentionLength <> Value Then
				_Row.ExtentionLength = Value
			End If
		End Set
	End Property
	Public Property AccountCodePrefix() As String
		Get
			Return _Row.AccountCodePrefix
		End Get
		Set(ByVal Value As String)
			If _Row.AccountCodePrefix <> Value Then
				_Row.AccountCodePrefix = Value
			End If
		End Set
	End Property
	Public Property FilterZeroDurations() As Boolean
		Get
			Return _Row.FilterZeroDurations
		End Get
		Set(ByVal Value As Boolean)
			If _Row.FilterZeroDurations <> Value Then
				_Row.FilterZeroDurations = Value
			End If
		End Set
	End Property
	Public Property FilterBlankND() As Boolean
		Get
			Return _Row.FilterBlankND
		End Get
		Set(ByVal Value As Boolean)
			If _Row.FilterBlankND <> Value Then
				_Row.FilterBlankND = Value
			End If
		End Set
	End Property
	Public Property FilterBlankExtension() As Boolean
		Get
			Return _Row.FilterBlankExtension
		End Get
		Set(ByVal Value As Boolean)
			If _Row.FilterBlankExtension <> Value Then
				_Row.FilterBlankExtension = Value
			End If
		End Set
	End Property
	''' <summary>
	''' The getter trims commas from both ends, so a stored ",A,B," reads back as "A,B"; the setter
	''' compares against the untrimmed stored text, so writing the trimmed form back counts as a
	''' change.
	''' </summary>
	Public Property FilterPartition() As String
		Get
			Return _Row.FilterPartition.Trim(","c)
		End Get
		Set(ByVal Value As String)
			If _Row.FilterPartition <> Value Then
				_Row.FilterPartition = Value
			End If
		End Set
	End Property
	Public Property ExtensionRangeMin() As String
		Get
			Return _Row.ExtensionRangeMin
		End Get
		Set(ByVal Value As String)
			If _Row.ExtensionRangeMin <> Value Then
				_Row.ExtensionRangeMin = Value
			End If
		End Set
	End Property
	Public Property ExtensionRangeMax() As String
		Get
			Return _Row.ExtensionRangeMax
		End Get
		Set(ByVal Value As String)
			If _Row.ExtensionRangeMax <> Value Then
				_Row.ExtensionRangeMax = Value
			End If
		End Set
	End Property
	Public Property NDLeftStrip() As String
		Get
			Return _Row.NDLeftStrip
		End Get
		Set(ByVal Value As String)
			If _Row.NDLeftStrip <> Value Then
				_Row.NDLeftStrip = Value
			End If
		End Set
	End Property
	Public Property PilotPoint() As String
		Get
			Return _Row.PilotPoint
		End Get
		Set(ByVal Value As String)
			If _Row.PilotPoint <> Value Then
				_Row.PilotPoint = Value
			End If
		End Set
	End Property
	Public Property Hash2CodeReplacement() As String
		Get
			Return _Row.Hash2CodeReplacement
		End Get
		Set(ByVal Value As String)
			If _Row.Hash2CodeReplacement <> Value Then
				_Row.Hash2CodeReplacement = Value
			End If
		End Set
	End Property
	Public Property VoiceMailDN() As String
		Get
			Return _Row.VoiceMailDN
		End Get
		Set(ByVal Value As String)
			If _Row.VoiceMailDN <> Value Then
				_Row.VoiceMailDN = Value
			End If
		End Set
	End Property
	Public ReadOnly Property OriginalIPMask() As String
		Get
			Return _Row.OriginalIPMask
		End Get
	End Property
	Public ReadOnly Property OriginalIPReplacementValue() As String
		Get
			Return _Row.OriginalIPReplacementValue
		End Get
	End Property

	Friend Sub New(ByVal aRow As CBSDataSet.tblLocationParseSettingRow)
		_Row = aRow
		_Location = New Location(aRow.view_CYRETRAStblLocationRow)
	End Sub
	Public Sub New(ByVal DataBoundItem As Object)

		If TypeOf DataBoundItem Is DataRowView Then
			If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblLocationParseSettingRow Then

				_Row = CType(DataBoundItem, DataRowView).Row
				_Location = New Location(_Row.view_CYRETRAStblLocationRow)

			Else
				Throw New InvalidCastException
			End If
		Else
			Throw New InvalidCastException
		End If
	End Sub
	Friend Function IsFilterPartition(ByVal aPartition As String) As Boolean
		' Empty entries are skipped, so an empty FilterPartition matches no partition.
		If _FilterPartitionList.Count = 0 Then SetFilterPartitionList()
		Return _FilterPartitionList.Contains(aPartition)
	End Function
	''' <summary>
	''' Matches the whole string exactly, as ArrayList.Contains uses String equality; "05000" does
	''' not match a pilot point stored as "5000".
	''' </summary>
	Friend Function IsPilotPoint(ByVal aNumber As String) As Boolean
		If _PilotPointList.Count = 0 Then SetPilotPointListAndReceptionLileList()
		Return _PilotPointList.Contains(aNumber)
	End Function
	''' <summary>
	''' Tests the pilot list's Count, not the reception list's, because both lists are built
	''' together in one step.
	''' </summary>
	Friend Function IsReceptionLine(ByVal aNumber As String) As Boolean
		If _PilotPointList.Count = 0 Then SetPilotPointListAndReceptionLileList()
		Return _ReceptionLineList.Contains(aNumber)
	End Function
	''' <summary>
	''' Checks aNumber against inclusive bounds: for min "100" and max "199", "150" and "0150" give
	''' True while "200" or "12a" give False. A parse failure returns False, and an unparsable bound
	''' counts as 0, so with both bounds unparsable only numbers equal to 0 pass.
	''' </summary>
	Friend Function IsInExtentionRange(ByVal aNumber As String) As Boolean
		Try
			If Integer.Parse(aNumber) >= getExtentionRangeMin() AndAlso Integer.Parse(aNumber) <= getExtentionRangeMax() Then
				Return True
			Else
				Return False
			End If
		Catch ex As Exception
			Return False
		End Try
	End Function
	''' <summary>
	''' Falls back to 0 when ExtensionRangeMin is blank or not a valid Integer.
	''' </summary>
	Private Function getExtentionRangeMin() As Integer
		Try
			Return Integer.Parse(ExtensionRangeMin)
		Catch ex As Exception
			Return 0
		End Try
	End Function
	Private Function getExtentionRangeMax() As Integer
		Try
			Return Integer.Parse(ExtensionRangeMax)
		Catch ex As Exception
			Return 0
		End Try
	End Function
	''' <summary>
	''' Splits on commas and drops empty pieces, so "A,,B" yields A and B; pieces stay untrimmed, so
	''' " B" differs from "B".
	''' </summary>
	Private Sub SetFilterPartitionList()
		Dim myFilterPartitionList As String() = FilterPartition.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
		Dim myFilterPartition As String
		For Each myFilterPartition In myFilterPartitionList
			_FilterPartitionList.Add(myFilterPartition)
		Next
	End Sub
	''' <summary>
	''' Each comma-separated entry is "pilot" or "pilot:count"; the pilot goes to the pilot list and
	''' the count, default 6, sets how many following numbers become reception lines. For
	''' "5000:3,6000" the reception lines are 5001 to 5003 and 6001 to 6006. A non-numeric count, or
	''' a non-numeric pilot with a count above 0, throws out of this method and the calling lookup.
	''' </summary>
	Private Sub SetPilotPointListAndReceptionLileList()
		Dim myPilotPointDefinitionList As String() = PilotPoint.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
		Dim myPilotPointDefinition As String
		Dim myPilotPointAndCount As String()
		Dim myStart As Integer
		Dim myCount As Integer
		Dim myNumberLength As Integer
		For Each myPilotPointDefinition In myPilotPointDefinitionList
			myPilotPointAndCount = myPilotPointDefinition.Split(":"c)
			_PilotPointList.Add(myPilotPointAndCount(0))
			' An entry with extra colons splits into more than two parts and gets the default of
			' 6.
			If myPilotPointAndCount.Length = 2 Then
				myNumberLength = Integer.Parse(myPilotPointAndCount(1))
			Else
				myNumberLength = 6
			End If
			' Starts at 1, so the pilot number itself is never a reception line, and a count of 0
			' adds none.
			For myCount = 1 To myNumberLength
				' Padding to the entry's length keeps leading zeros. For example, "0100" plus
				' 1 gives 101, padded to "0101". Entries above the Integer range overflow
				' Integer.Parse.
				_ReceptionLineList.Add((Integer.Parse(myPilotPointAndCount(0)) + myCount).ToString.PadLeft(myPilotPointAndCount(0).Length, "0"c))
			Next
		Next
	End Sub
End Class
