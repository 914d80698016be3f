' Read-only wrapper over one time band stamp row from the call dataset, linked to wrappers for its
' parent time band type stamp and prefix stamp. IsInTimeRange decides whether a moment falls
' inside the band's weekly window by mapping the moment and both ends onto a single reference
' week.
Imports LordaNor
Public Class TimeBandStamp
    Private _Row As CBSCallDataSet.tblTimeBandStampRow
    Private _TimeBandTypeStamp As TimeBandTypeStamp
    Private _ObretroPrefixStamp As ObretroPrefixStamp

    ReadOnly Property TimeBandTypeStamp() As TimeBandTypeStamp
        Get
            Return _TimeBandTypeStamp
        End Get
    End Property
    ReadOnly Property ObretroPrefixStamp() As ObretroPrefixStamp
        Get
            Return _ObretroPrefixStamp
        End Get
    End Property
    ReadOnly Property TimeBandID() As Integer
        Get
            Return _Row.TimeBandID
        End Get
    End Property
    ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property

    ReadOnly Property StartTime() As DateTime
        Get
            Return _Row.StartTime
        End Get
    End Property
    ReadOnly Property StartDayOfWeekIndex() As Integer
        Get
            Return _Row.StartDayOfWeekIndex
        End Get
    End Property

    ReadOnly Property EndTime() As DateTime
        Get
            Return _Row.EndTime
        End Get
    End Property
    ReadOnly Property EndDayOfWeekIndex() As Integer
        Get
            Return _Row.EndDayOfWeekIndex
        End Get
    End Property
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblTimeBandStampRow)
        _Row = aRow
        _TimeBandTypeStamp = New TimeBandTypeStamp(aRow.tblTimeBandTypeStampRowParent)
        _ObretroPrefixStamp = New ObretroPrefixStamp(aRow.tblObretroPrefixStampRowParent)
    End Sub


    ''' <summary>
    ''' Each time keeps only its time of day, placed on 01/01/2000 and moved forward by its day
    ''' index; the checked date uses DayOfWeek, from Sunday 0 to Saturday 6. The end is pushed one
    ''' minute later and excluded, so a band ending at 17:59 covers times before 18:00. Example:
    ''' start day 1 at 09:00 and end day 5 at 17:59; a Wednesday at 12:00 maps to day 3 and is
    ''' inside, while a Saturday is outside. An end day index below the start day index never
    ''' matches.
    ''' </summary>
    Public Function IsInTimeRange(ByVal aDate As DateTime) As Boolean
        Dim WeekDay As Integer = aDate.DayOfWeek
        Dim CheckTime As DateTime = Date.Parse("01/01/2000 " & aDate.TimeOfDay.ToString)
        Dim TimeBandStartTime As DateTime = Date.Parse("01/01/2000 " & StartTime.TimeOfDay.ToString)
        Dim TimeBandEndTime As DateTime = Date.Parse("01/01/2000 " & EndTime.TimeOfDay.ToString)

        CheckTime = CheckTime.AddDays(WeekDay)
        TimeBandStartTime = TimeBandStartTime.AddDays(StartDayOfWeekIndex)
        TimeBandEndTime = TimeBandEndTime.AddDays(EndDayOfWeekIndex)
        TimeBandEndTime = TimeBandEndTime.AddMinutes(1)
        If CheckTime >= TimeBandStartTime AndAlso CheckTime < TimeBandEndTime Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
