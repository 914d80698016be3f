' Dialog for adding a time band to a location or editing an existing one. ShowAdd or ShowEdit
' first records the mode and the defaults or the band being edited, and only then fills the
' prefix, type and day combos, because each loader reads that state. OK runs ValidateEntry. It
' then either asks the location to create the band or writes the entries back onto the edited
' band, and closes and disposes the form. The prefix and type combos carry a placeholder at index
' 0, while the day combos are 0-based against 1-based stored day indexes.
Imports BrameVo

Public Class frmTimeBand

    ''' <summary>
    ''' Decides how each loader picks its initial selection and which branch btnOK_Click takes.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set in both modes, because ValidateEntry calls CheckDuplicateTimeBand on it and add mode
    ''' creates the band through it.
    ''' </summary>
    Private _DefaultLocation As Location
    Private ReadOnly Property DefaultLocation() As Location
        Get
            Return _DefaultLocation
        End Get
    End Property
    Private _DefaultObretroPrefix As ObretroPrefix
    Private ReadOnly Property DefaultObretroPrefix() As ObretroPrefix
        Get
            Return _DefaultObretroPrefix
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is the "- Please Select -" placeholder, so combo index n maps to
    ''' theSystem.ObretroPrefix(n - 1). For example, index 3 gives item 2. This relies on the list
    ''' order matching the order LoadObretroPrefix added the names.
    ''' </summary>
    Private ReadOnly Property SelectedObretroPrefix() As ObretroPrefix
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return theSystem.ObretroPrefix(cboObretroPrefix.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private _DefaultTimeBandType As TimeBandType
    Private ReadOnly Property DefaultTimeBandType() As TimeBandType
        Get
            Return _DefaultTimeBandType
        End Get
    End Property

    ''' <summary>
    ''' Converts the 0-based day combo index to a 1-based value, so index 0 gives 1. When the prefix
    ''' combo is on its placeholder it returns Sunday instead.
    ''' </summary>
    Private ReadOnly Property SelectedStartDay() As DayOfWeek
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return cboStartDay.SelectedIndex + 1
            Else
                Return DayOfWeek.Sunday
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedEndDay() As DayOfWeek
        Get
            If cboObretroPrefix.SelectedIndex > 0 Then
                Return cboEndDay.SelectedIndex + 1
            Else
                Return DayOfWeek.Sunday
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same placeholder offset as SelectedObretroPrefix: combo index n maps to
    ''' theSystem.TimeBandType(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedTimeBandType() As TimeBandType
        Get
            If cboTimeBandType.SelectedIndex > 0 Then
                Return theSystem.TimeBandType(cboTimeBandType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Holds the band being edited. It stays Nothing in add mode and is passed as such to
    ''' CheckDuplicateTimeBand.
    ''' </summary>
    Private _TimeBand As TimeBand
    Private ReadOnly Property MyTimeBand() As TimeBand
        Get
            Return _TimeBand
        End Get
    End Property

    Private CurrentMode As Mode

    ''' <summary>
    ''' _TimeBand and CurrentMode are assigned before the loaders run, since each loader reads
    ''' MyTimeBand in edit mode to select the band's current values. Times are shown as 24-hour
    ''' "HH:mm", which matches the five-character format ValidateEntry expects.
    ''' </summary>
    Friend Sub ShowEdit(ByVal TimeBand As TimeBand)
        _TimeBand = TimeBand
        CurrentMode = Mode.Edit

        lblLocation.Text = Me.MyTimeBand.Location.Description
        LoadTimeBandType()
        LoadObretroPrefix()
        LoadDayOfWeek()

        ' Taken from the band itself, so the duplicate check in ValidateEntry runs against the
        ' band's own location.
        _DefaultLocation = Me.MyTimeBand.Location
        mtxtStartTime.Text = Me.MyTimeBand.StartTime.ToString("HH:mm")
        mtxtEndTime.Text = Me.MyTimeBand.EndTime.ToString("HH:mm")
        tssTimeBand.Text = String.Empty

        Me.cboTimeBandType.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Any of the default prefix or type may be Nothing, in which case its combo starts on the
    ''' placeholder. Location must not be Nothing, because its Description is read straight away.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Location As Location, ByVal TimeBandType As TimeBandType, ByVal ObretroPrefix As ObretroPrefix)
        CurrentMode = Mode.Add
        _DefaultLocation = Location
        _DefaultObretroPrefix = ObretroPrefix
        _DefaultTimeBandType = TimeBandType

        Me.lblLocation.Text = Me.DefaultLocation.Description
        Me.LoadObretroPrefix()
        Me.LoadTimeBandType()
        Me.LoadDayOfWeek()
        mtxtStartTime.Text = String.Empty
        mtxtEndTime.Text = String.Empty
        tssTimeBand.Text = String.Empty

        Me.cboTimeBandType.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' The list is rebuilt in theSystem.ObretroPrefix order, which SelectedObretroPrefix relies on
    ''' to map an index back to an item.
    ''' </summary>
    Private Sub LoadObretroPrefix()
        cboObretroPrefix.Items.Clear()
        cboObretroPrefix.Items.Add("- Please Select -")
        For Each Loc As ObretroPrefix In theSystem.ObretroPrefix
            cboObretroPrefix.Items.Add(Loc.Name)
        Next

        ' The selection is matched by display name, so it depends on the Name being present among
        ' the added entries.
        If CurrentMode = Mode.Add Then
            If Not Me.DefaultObretroPrefix Is Nothing Then
                Me.cboObretroPrefix.SelectedItem = Me.DefaultObretroPrefix.Name
            Else
                Me.cboObretroPrefix.SelectedIndex = 0
            End If
        Else
            Me.cboObretroPrefix.SelectedItem = Me.MyTimeBand.ObretroPrefix.Name
        End If
    End Sub

    ''' <summary>
    ''' Follows the same placeholder and ordering rules as LoadObretroPrefix. SelectedTimeBandType
    ''' depends on them.
    ''' </summary>
    Private Sub LoadTimeBandType()
        cboTimeBandType.Items.Clear()
        cboTimeBandType.Items.Add("- Please Select -")
        For Each TimeBandType As TimeBandType In theSystem.TimeBandType
            cboTimeBandType.Items.Add(TimeBandType.Name)
        Next

        If CurrentMode = Mode.Add Then
            If Not Me.DefaultTimeBandType Is Nothing Then
                Me.cboTimeBandType.SelectedItem = Me.DefaultTimeBandType.Name
            Else
                Me.cboTimeBandType.SelectedIndex = 0
            End If
        Else
            Me.cboTimeBandType.SelectedItem = Me.MyTimeBand.TimeBandType.Name
        End If
    End Sub

    Private Sub LoadDayOfWeek()
        cboStartDay.Items.Clear()
        cboEndDay.Items.Clear()
        ' The combo entries follow the order returned by Enum.GetValues for DayOfWeekIndex. Combo
        ' index n is later stored as day index n + 1.
        For Each DayOfWeek As DayOfWeekIndex In [Enum].GetValues(GetType(DayOfWeekIndex))
            cboStartDay.Items.Add(DayOfWeek.ToString)
            cboEndDay.Items.Add(DayOfWeek.ToString)
        Next

        If CurrentMode = Mode.Add Then
            cboStartDay.SelectedIndex = 0
            cboEndDay.SelectedIndex = 0
        Else
            ' Reverses the +1 applied on save. For example, a stored StartDayOfWeekIndex of 3
            ' selects combo index 2.
            cboStartDay.SelectedIndex = Me.MyTimeBand.StartDayOfWeekIndex - 1
            cboEndDay.SelectedIndex = Me.MyTimeBand.EndDayOfWeekIndex - 1
        End If
    End Sub

    ''' <summary>
    ''' Closes without touching the band or the location, so nothing entered is kept.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' Only the time of day matters, so it is attached to the fixed date 1/1/1900. For
            ' example, "08:30" becomes 1/1/1900 08:30. The days are stored 1-based, as in edit mode.
            Me.DefaultLocation.AddTimeBand(Me.SelectedTimeBandType, Me.SelectedObretroPrefix, CDate("1/1/1900 " & mtxtStartTime.Text), Me.cboStartDay.SelectedIndex + 1, CDate("1/1/1900 " & Me.mtxtEndTime.Text), Me.cboEndDay.SelectedIndex + 1)
        Else
            ' Edit mode writes the prefix value and the type ID rather than the objects. The same
            ' 1/1/1900 time anchoring and 1-based day conversion as in add mode are applied.
            With Me.MyTimeBand

                .Prefix = Me.SelectedObretroPrefix.Prefix
                .TimeBandTypeID = Me.SelectedTimeBandType.TimeBandTypeID
                .StartTime = CDate("1/1/1900 " & mtxtStartTime.Text)
                .StartDayOfWeekIndex = Me.cboStartDay.SelectedIndex + 1
                .EndTime = CDate("1/1/1900 " & mtxtEndTime.Text)
                .EndDayOfWeekIndex = Me.cboEndDay.SelectedIndex + 1

            End With
        End If

        ' The form is disposed after closing, so a fresh instance is needed for each ShowAdd or
        ' ShowEdit.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, putting its message in the status strip
    ''' and focusing the offending control. The blank and length checks must come before
    ''' CheckValidTime, because it takes substrings up to position 5.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If Me.SelectedObretroPrefix Is Nothing Then
            tssTimeBand.Text = "Please select Obretro Prefix"
            cboObretroPrefix.SelectAll()
            cboObretroPrefix.Focus()
            Return False
        ElseIf Me.SelectedTimeBandType Is Nothing Then
            tssTimeBand.Text = "Please select Time Band Type"
            cboTimeBandType.SelectAll()
            cboTimeBandType.Focus()
            Return False
        ElseIf mtxtStartTime.Text.Trim.Length <= 0 Then
            tssTimeBand.Text = "Start Time cannot be blank"
            mtxtStartTime.SelectAll()
            mtxtStartTime.Focus()
            Return False
        ElseIf mtxtStartTime.Text.Trim.Length <> 5 Then
            tssTimeBand.Text = "Invalid Time Format. The Format must be XX:XX"
            mtxtStartTime.SelectAll()
            mtxtStartTime.Focus()
            Return False
        ElseIf CheckValidTime(mtxtStartTime.Text) = False Then
            tssTimeBand.Text = "Invalid Start Time."
            mtxtStartTime.SelectAll()
            mtxtStartTime.Focus()
            Return False
        ElseIf mtxtEndTime.Text.Trim.Length <= 0 Then
            tssTimeBand.Text = "End Time cannot be blank"
            mtxtEndTime.SelectAll()
            mtxtEndTime.Focus()
            Return False
        ElseIf mtxtEndTime.Text.Trim.Length <> 5 Then
            tssTimeBand.Text = "Invalid Time Format. The Format must be XX:XX"
            mtxtEndTime.SelectAll()
            mtxtEndTime.Focus()
            Return False
        ElseIf CheckValidTime(mtxtEndTime.Text) = False Then
            tssTimeBand.Text = "Invalid End Time."
            mtxtEndTime.SelectAll()
            mtxtEndTime.Focus()
            Return False
        ElseIf cboEndDay.SelectedIndex < cboStartDay.SelectedIndex Then
            tssTimeBand.Text = "Invalid Time Range. End Day must be later than Start Day"
            cboEndDay.SelectAll()
            cboEndDay.Focus()
            Return False
        ElseIf cboEndDay.SelectedIndex = cboStartDay.SelectedIndex _
            AndAlso CDate(mtxtEndTime.Text) < CDate(mtxtStartTime.Text) Then
            tssTimeBand.Text = "Invalid Time Range. End Time must be later than Start Time"
            mtxtEndTime.SelectAll()
            mtxtEndTime.Focus()
            Return False
        ElseIf DefaultLocation.CheckDuplicateTimeBand(Me.SelectedTimeBandType, Me.SelectedObretroPrefix, Me.cboStartDay.SelectedIndex + 1, CDate(Me.mtxtStartTime.Text), Me.cboEndDay.SelectedIndex + 1, CDate(Me.mtxtEndTime.Text), Me.MyTimeBand) = False Then
            tssTimeBand.Text = "Time Range has been overlapped with other Time Band."
            cboStartDay.SelectAll()
            cboStartDay.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Assumes the "HH:mm" layout: characters 0–1 are the hour and 3–4 are the minute, so "08:30"
    ''' gives 8 and 30.
    ''' </summary>
    Private Function CheckValidTime(ByVal Time As String) As Boolean
        Dim iHour As Integer
        Dim iMinute As Integer

        ' If either piece is not numeric, CType throws instead of returning False.
        iHour = CType(Time.Substring(0, 2), Integer)
        iMinute = CType(Time.Substring(3, 2), Integer)

        ' Only the numeric ranges are checked. "23:59" passes while "24:00" and "12:60" fail.
        If iHour < 0 OrElse iHour > 23 OrElse _
            iMinute < 0 OrElse iMinute > 59 Then
            Return False
        End If

        Return True
    End Function

End Class
