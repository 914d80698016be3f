' Wraps one call-charge row from the call data set and exposes its columns as properties, most of
' which read and write the row directly. The constructor resolves the related prefix,
' billing-type, time-band and extension-total rows once. The other stamp tables are reached by
' scanning for rows whose pkid equals this charge's PKID. The Create and Upsert methods add rows
' under that same key, so a stamp written during pricing can be read back through the matching Get
' method. Allocation lookups filter the shared allocation tables by location code, then match on
' extension and call time.
Imports LordaNor

Public Class CallCharge

#Region "Public Property"
    Public ReadOnly Property PKID() As Guid
        Get
            Return _Row.pkid
        End Get
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return _Row.PeriodCode
        End Get
    End Property

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Public Property SiteID() As String
        Get
            Return _Row.SiteID
        End Get
        Set(ByVal Value As String)
            _Row.SiteID = Value
        End Set
    End Property

    Public Property ClientID() As String
        Get
            Return _Row.ClientID
        End Get
        Set(ByVal Value As String)
            _Row.ClientID = Value
        End Set
    End Property

    Public Property ClientCode() As String
        Get
            Return _Row.ClientCode
        End Get
        Set(ByVal Value As String)
            _Row.ClientCode = Value
        End Set
    End Property

    Public Property CBSCode() As String
        Get
            Return _Row.CBSCode
        End Get
        Set(ByVal Value As String)
            _Row.CBSCode = Value
        End Set
    End Property

    Public ReadOnly Property Extension() As String
        Get
            Return _Row.Extension
        End Get
    End Property

    Public ReadOnly Property OrgiinalExtension() As String
        Get
            Return _Row.OriginalExtension
        End Get
    End Property

    Public ReadOnly Property ObretroPrefixStamp() As ObretroPrefixStamp
        Get
            Return _ObretroPrefixStamp
        End Get
    End Property

    Public Property ObretroPrefix() As String
        Get
            Return _Row.ObretroPrefix
        End Get
        Set(ByVal Value As String)
            _Row.ObretroPrefix = Value
        End Set
    End Property

    Public ReadOnly Property BillingTypeStamp() As BillingTypeStamp
        Get
            Return _BillingTypeStamp
        End Get
    End Property

    Public Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
        Set(ByVal Value As Integer)
            _Row.BillingTypeID = Value
        End Set
    End Property

    Public ReadOnly Property TimeBandStamp() As TimeBandStamp
        Get
            Return _TimeBandStamp
        End Get
    End Property

    ''' <summary>
    ''' When the charge has no time band, this falls back to the stamp whose type is Flat, so
    ''' callers usually still get a type. It is Nothing only if the stamp table holds no Flat row.
    ''' </summary>
    Public ReadOnly Property TimeBandTypeStamp() As TimeBandTypeStamp
        Get
            If Not (TimeBandStamp Is Nothing) Then
                Return _TimeBandStamp.TimeBandTypeStamp
            Else
                Return GetDefaultTimeBandTypeStamp()
            End If
        End Get
    End Property

    ''' <summary>
    ''' Without a time band this returns 1 directly; it does not read the Flat fallback that
    ''' TimeBandTypeStamp uses.
    ''' </summary>
    Public ReadOnly Property TimeBandTypeID() As Integer
        Get
            If Not (TimeBandStamp Is Nothing) Then
                Return _TimeBandStamp.TimeBandTypeStamp.TimeBandTypeID
            Else
                Return 1
            End If
        End Get
    End Property

    Public Property TimeBandID() As Integer
        Get
            Return _Row.TimeBandID
        End Get
        Set(ByVal Value As Integer)
            _Row.TimeBandID = Value
        End Set
    End Property

    Public ReadOnly Property DateTimeOrigination() As Date
        Get
            Return _Row.DateTimeOrigination
        End Get
    End Property

    Public Property NumberDialed() As String
        Get
            Return _Row.NumberDialed
        End Get
        Set(ByVal Value As String)
            _Row.NumberDialed = Value
        End Set
    End Property

    Public Property Destination() As String
        Get
            Return _Row.Destination
        End Get
        Set(ByVal Value As String)
            _Row.Destination = Value
        End Set
    End Property

    Public ReadOnly Property Duration() As Integer
        Get
            Return _Row.Duration
        End Get
    End Property

    Public Property ChargeableDuration() As Integer
        Get
            Return _Row.ChargeableDuration
        End Get
        Set(ByVal Value As Integer)
            _Row.ChargeableDuration = Value
        End Set
    End Property

    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal Value As Decimal)
            ' Writes only when the value differs, so assigning the current amount leaves the row's
            ' column untouched.
            If _Row.ChargeAmount <> Value Then
                _Row.ChargeAmount = Value
            End If
        End Set
    End Property

    Public Property CallAmount() As Decimal
        Get
            Return _Row.CallAmount
        End Get
        Set(ByVal Value As Decimal)
            ' Same equal-value guard as ChargeAmount.
            If _Row.CallAmount <> Value Then
                _Row.CallAmount = Value
            End If
        End Set
    End Property

    Public ReadOnly Property ExtensionCallCharge() As ExtensionCallCharge
        Get
            Return _ExtensionCallCharge
        End Get
    End Property

    Public Property NationalServiceID() As Integer
        Get
            Return _Row.NationalServiceID
        End Get
        Set(ByVal Value As Integer)
            _Row.NationalServiceID = Value
        End Set
    End Property

    ''' <summary>
    ''' Check this before reading NationalServiceID; a typed row throws when the column holds
    ''' DBNull. The other Is...Null methods below play the same role for their columns.
    ''' </summary>
    Public Function IsNationalServiceIDNull() As Boolean
        Return _Row.IsNationalServiceIDNull()
    End Function

    Public Property NationalCallTypeID() As Integer
        Get
            Return _Row.NationalCallTypeID
        End Get
        Set(ByVal Value As Integer)
            _Row.NationalCallTypeID = Value
        End Set
    End Property

    Public Function IsNationalCallTypeIDNull() As Boolean
        Return _Row.IsNationalCallTypeIDNull()
    End Function

    Public Property LocationServiceDialNumber() As String
        Get
            Return _Row.LocationServiceDialNumber
        End Get
        Set(ByVal Value As String)
            _Row.LocationServiceDialNumber = Value
        End Set
    End Property

    Public Function IsLocationServiceDialNumberNull() As Boolean
        Return _Row.IsLocationServiceDialNumberNull()
    End Function

    Public Property ISOCountryCode() As String
        Get
            Return _Row.ISOCountryCode
        End Get
        Set(ByVal Value As String)
            _Row.ISOCountryCode = Value
        End Set
    End Property

    Public Function IsISOCountryCodeNull() As Boolean
        Return _Row.IsISOCountryCodeNull()
    End Function

    Public Property AreaID() As Integer
        Get
            Return _Row.AreaID
        End Get
        Set(ByVal Value As Integer)
            _Row.AreaID = Value
        End Set
    End Property

    Public Function IsAreaIDNull() As Boolean
        Return _Row.IsAreaIDNull()
    End Function

    Public Property ResultCode() As Integer
        Get
            Return _Row.ResultCode
        End Get
        Set(ByVal Value As Integer)
            ' Same equal-value guard as the amount setters.
            If Not (_Row.ResultCode = Value) Then
                _Row.ResultCode = Value
            End If
        End Set
    End Property

#End Region

#Region "Private Class Level Variable"
    ''' <summary>
    ''' Backing row for every pass-through property, so a property assignment changes the call data
    ''' set at once.
    ''' </summary>
    Private _Row As CBSCallDataSet.tblCallChargeRow
    ''' <summary>
    ''' This and the next three fields are set only in the constructor, from the row's parent rows.
    ''' </summary>
    Private _ObretroPrefixStamp As ObretroPrefixStamp
    Private _BillingTypeStamp As BillingTypeStamp
    Private _TimeBandStamp As TimeBandStamp
    Private _ExtensionCallCharge As ExtensionCallCharge
    ''' <summary>
    ''' Lazy cache for ExtensionAllocation. It stays Nothing while no allocation matches, so the
    ''' search runs again on each call.
    ''' </summary>
    Private _ExtensionAllocation As ExtensionAllocation = Nothing
    ''' <summary>
    ''' This and the following stamp fields are checked first by their Get methods, before the table
    ''' scan.
    ''' </summary>
    Private _BillingTypeMarkUpStamp As BillingTypeMarkUpStamp = Nothing
    Private _GlobalDialDiscountStamp As GlobalDialDiscountStamp = Nothing
    Private _MinimumCallDurationStamp As MinimumCallDurationStamp = Nothing
    Private _MinimumCallChargeStamp As MinimumCallChargeStamp = Nothing
    Private _RateStamp As RateStamp = Nothing
#End Region

#Region "Friernd Constructor"
    ''' <summary>
    ''' The prefix and billing-type parents are wrapped unconditionally, so the row is expected to
    ''' have both.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblCallChargeRow)
        _Row = aRow
        _ObretroPrefixStamp = New ObretroPrefixStamp(aRow.tblObretroPrefixStampRowParent)
        _BillingTypeStamp = New BillingTypeStamp(aRow.tblBillingTypeStampRowParent)
        ' The time-band and extension-total parents are optional, so TimeBandStamp and
        ' ExtensionCallCharge can be Nothing after construction.
        If Not (aRow.tblTimeBandStampRowParent Is Nothing) Then
            _TimeBandStamp = New TimeBandStamp(aRow.tblTimeBandStampRowParent)
        End If
        If Not (aRow.tblExtensionCallChargeRowParent Is Nothing) Then
            _ExtensionCallCharge = New ExtensionCallCharge(aRow.tblExtensionCallChargeRowParent)
        End If
    End Sub
#End Region

#Region "Friend Function"

    Friend Function GetFreeTrialExtensionAllocation() As FreeTrialExtensionAllocation
        ' Single quotes are doubled so the location code stays one literal in the Select filter:
        ' O'Neil becomes 'O''Neil'.
        For Each TempView_FreeTrialExtensionAllocationRow As CBSDataSet.view_FreeTrialExtensionAllocationRow In MyZALDEZOData.view_FreeTrialExtensionAllocation.Select("LocationCode = '" & Replace(LocationCode, "'", "''") & "'")
            ' StartDate is inclusive and Enddate is exclusive, with no allowance for a null end.
            ' The first matching row wins.
            If Me.Extension = TempView_FreeTrialExtensionAllocationRow.ExtensionNo _
                            AndAlso DateTimeOrigination >= TempView_FreeTrialExtensionAllocationRow.StartDate _
                            AndAlso DateTimeOrigination < TempView_FreeTrialExtensionAllocationRow.Enddate Then
                Return New FreeTrialExtensionAllocation(TempView_FreeTrialExtensionAllocationRow)

            End If
        Next
        Return Nothing
    End Function

    Friend Function GetTeamExtensionAllocation() As TeamExtensionAllocation
        For Each TempView_ZALDEZOTeamAllocationRow As CBSDataSet.view_ZALDEZOTeamAllocationRow In MyZALDEZOData.view_ZALDEZOTeamAllocation.Select("LocationCode = '" & Replace(LocationCode, "'", "''") & "'")
            ' A null EndDate means open-ended. Otherwise adding a day makes the whole end day
            ' count: with EndDate 31 Mar 00:00, a call at 31 Mar 23:59 still matches because it is
            ' before 1 Apr 00:00.
            If Me.Extension = TempView_ZALDEZOTeamAllocationRow.ExtensionNo _
                            AndAlso DateTimeOrigination >= TempView_ZALDEZOTeamAllocationRow.StartDate _
                            AndAlso (TempView_ZALDEZOTeamAllocationRow.IsEndDateNull() OrElse DateTimeOrigination < TempView_ZALDEZOTeamAllocationRow.EndDate.AddDays(1)) Then
                Return New TeamExtensionAllocation(TempView_ZALDEZOTeamAllocationRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the table search only on first use, or again while no match has been found. Later calls
    ''' return the same wrapper.
    ''' </summary>
    Friend Function ExtensionAllocation() As ExtensionAllocation
        If _ExtensionAllocation Is Nothing Then
            _ExtensionAllocation = GetExtensionAllocation()
        End If
        Return _ExtensionAllocation
    End Function

    Private Function GetExtensionAllocation() As ExtensionAllocation
        ' Uses the same location filter and inclusive end-day rule as GetTeamExtensionAllocation,
        ' and returns the first match.
        For Each TempExtensionAllocationRow As CBSDataSet.tblExtensionAllocationRow In MyZALDEZOData.tblExtensionAllocation.Select("LocationCode = '" & Replace(LocationCode, "'", "''") & "'")
            If Me.Extension = TempExtensionAllocationRow.Extension _
                AndAlso DateTimeOrigination >= TempExtensionAllocationRow.StartDate _
                AndAlso (TempExtensionAllocationRow.IsEndDateNull OrElse DateTimeOrigination < TempExtensionAllocationRow.EndDate.AddDays(1)) Then

                Return New ExtensionAllocation(TempExtensionAllocationRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Counts every allocation that meets the same tests GetExtensionAllocation uses. That method
    ''' returns only the first match, so a count above 1 means several allocations cover this
    ''' extension at the call time.
    ''' </summary>
    Friend Function GetExtensionAllocationListCount() As Integer
        Dim AL As New ArrayList
        For Each TempExtensionAllocationRow As CBSDataSet.tblExtensionAllocationRow In MyZALDEZOData.tblExtensionAllocation.Select("LocationCode = '" & Replace(LocationCode, "'", "''") & "'")
            If Me.Extension = TempExtensionAllocationRow.Extension _
                AndAlso DateTimeOrigination >= TempExtensionAllocationRow.StartDate _
                AndAlso (TempExtensionAllocationRow.IsEndDateNull OrElse DateTimeOrigination < TempExtensionAllocationRow.EndDate.AddDays(1)) Then
                AL.Add(New ExtensionAllocation(TempExtensionAllocationRow))
            End If
        Next
        Return AL.Count
    End Function

    ''' <summary>
    ''' Returns the cached stamp if set. Otherwise it scans the whole markup table and returns the
    ''' first row keyed to this charge, or Nothing.
    ''' </summary>
    Public Function GetBillingTypeMarkUpStamp() As BillingTypeMarkUpStamp
        If Not (_BillingTypeMarkUpStamp Is Nothing) Then
            Return _BillingTypeMarkUpStamp
        Else
            For Each TempRow As CBSCallDataSet.tblBillingTypeMarkupStampRow In MyZALDEZOCallData.tblBillingTypeMarkupStamp.Select()
                ' PKID is the key the Create and Upsert methods write, which is how a stamp is
                ' tied back to its charge.
                If TempRow.pkid = PKID Then
                    Return New BillingTypeMarkUpStamp(TempRow)
                End If
            Next
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same cache-then-scan lookup as GetBillingTypeMarkUpStamp.
    ''' </summary>
    Public Function GetGlobalDialDiscountStamp() As GlobalDialDiscountStamp
        If Not (_GlobalDialDiscountStamp Is Nothing) Then
            Return _GlobalDialDiscountStamp
        Else
            For Each TempRow As CBSCallDataSet.tblGlobalDialDiscountStampRow In MyZALDEZOCallData.tblGlobalDialDiscountStamp.Select()
                If TempRow.pkid = PKID Then
                    Return New GlobalDialDiscountStamp(TempRow)
                End If
            Next
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same cache-then-scan lookup, keyed on PKID.
    ''' </summary>
    Public Function GetMinimumCallDurationStamp() As MinimumCallDurationStamp
        If Not (_MinimumCallDurationStamp Is Nothing) Then
            Return _MinimumCallDurationStamp
        Else
            For Each TempRow As CBSCallDataSet.tblMinimumCallDurationStampRow In MyZALDEZOCallData.tblMinimumCallDurationStamp.Select()
                If TempRow.pkid = PKID Then
                    Return New MinimumCallDurationStamp(TempRow)
                End If
            Next
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same cache-then-scan lookup, keyed on PKID.
    ''' </summary>
    Public Function GetMinimumCallChargeStamp() As MinimumCallChargeStamp
        If Not (_MinimumCallChargeStamp Is Nothing) Then
            Return _MinimumCallChargeStamp
        Else
            For Each TempRow As CBSCallDataSet.tblMinimumCallChargeStampRow In MyZALDEZOCallData.tblMinimumCallChargeStamp.Select()
                If TempRow.pkid = PKID Then
                    Return New MinimumCallChargeStamp(TempRow)
                End If
            Next
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same cache-then-scan lookup. RemoveRateStamp clears this cache.
    ''' </summary>
    Public Function GetRateStamp() As RateStamp
        If Not (_RateStamp Is Nothing) Then
            Return _RateStamp
        Else
            For Each TempRow As CBSCallDataSet.tblRateStampRow In MyZALDEZOCallData.tblRateStamp.Select()
                If TempRow.pkid = PKID Then
                    Return New RateStamp(TempRow)
                End If
            Next
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Returns the first time-band type stamp of the Flat type, or Nothing if there is none. It
    ''' serves as the fallback for charges without a time band.
    ''' </summary>
    Private Function GetDefaultTimeBandTypeStamp() As TimeBandTypeStamp
        For Each TempRow As CBSCallDataSet.tblTimeBandTypeStampRow In MyZALDEZOCallData.tblTimeBandTypeStamp.Select()
            If TempRow.TimeBandTypeID = enumTimeBandType.Flat Then
                Return New TimeBandTypeStamp(TempRow)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the existing extension total if one is attached. Otherwise it creates a zeroed total
    ''' row for this location, site, client and extension, then attaches it.
    ''' </summary>
    Friend Function GetExtensionCallCharge() As ExtensionCallCharge
        If Not (_ExtensionCallCharge Is Nothing) Then
            Return _ExtensionCallCharge
        Else
            'Create new extension call charge
            Dim row As CBSCallDataSet.tblExtensionCallChargeRow = MyZALDEZOCallData.tblExtensionCallCharge.NewtblExtensionCallChargeRow()
            ' The new row takes the current billing period, not this charge's PeriodCode.
            row.PeriodCode = CurrentBillingPeriod.PeriodCode
            row.LocationCode = LocationCode
            row.SiteID = SiteID
            row.ClientID = ClientID
            row.ClientCode = ClientCode
            row.Extension = Extension
            row.TotalAmount = 0
            row.ChargeAmount = 0

            MyZALDEZOCallData.tblExtensionCallCharge.Rows.Add(row)
            ' The wrapper comes from the charge row's parent lookup after the add. It resolves
            ' only if the new row's fields satisfy the data set relation back to this charge.
            Me._ExtensionCallCharge = New ExtensionCallCharge(Me._Row.tblExtensionCallChargeRowParent)
            Return Me._ExtensionCallCharge
        End If
    End Function

    ''' <summary>
    ''' Deletes every rate stamp keyed to this charge, together with their custom rate rows, and
    ''' clears the cached rate stamp.
    ''' </summary>
    Friend Sub RemoveRateStamp()
        For Each rsrow As CBSCallDataSet.tblRateStampRow In Me._Row.GettblRateStampRows
            ' Child custom rate rows are deleted before their rate stamp row, so no child is left
            ' referring to a deleted parent.
            For Each crsrow As CBSCallDataSet.tblCustomRateStampRow In rsrow.GettblCustomRateStampRows
                crsrow.Delete()
            Next
            rsrow.Delete()
            Me._RateStamp = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Adds one rate stamp row under this charge's PKID without checking for an existing one. Call
    ''' RemoveRateStamp first to replace a rate.
    ''' </summary>
    Friend Sub CreateRateStamp(ByVal ChargeLevelID As Integer, ByVal RateTypeID As Integer, ByVal Name As String, ByVal CapAmount As Decimal, ByVal IsCapAmountNull As Boolean, ByVal Unit As Integer, ByVal rate As Decimal, ByVal ConnectionFee As Decimal)
        Dim row As CBSCallDataSet.tblRateStampRow
        row = MyZALDEZOCallData.tblRateStamp.NewtblRateStampRow

        row.pkid = Me.PKID
        row.ChargeLevelID = ChargeLevelID
        row.RateTypeID = RateTypeID
        row.Name = Name
        ' When IsCapAmountNull is True, the CapAmount column is left as DBNull and the passed
        ' CapAmount is ignored.
        If Not IsCapAmountNull Then
            row.CapAmount = CapAmount
        End If
        row.Unit = Unit
        row.Rate = rate
        row.ConnectionFee = ConnectionFee
        MyZALDEZOCallData.tblRateStamp.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Adds one custom rate row under PKID per call, so repeated calls with different sequence
    ''' values build up a set of rows for the charge.
    ''' </summary>
    Friend Sub CreateCuatomRateStamp(ByVal sequence As Integer, ByVal Unit As Integer, ByVal rate As Decimal, ByVal Interval As Integer)
        Dim row As CBSCallDataSet.tblCustomRateStampRow
        row = MyZALDEZOCallData.tblCustomRateStamp.NewtblCustomRateStampRow
        row.pkid = PKID
        row.Sequence = sequence
        row.Unit = Unit
        row.Rate = rate
        row.Interval = Interval
        MyZALDEZOCallData.tblCustomRateStamp.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Updates the markup stamp found by GetBillingTypeMarkUpStamp if there is one, and inserts a
    ''' new row otherwise. This keeps each charge to one markup row when the lookup succeeds.
    ''' </summary>
    Friend Sub UpsertBillingTypeMarkupStamp(ByVal ChargeLevel As Integer, ByVal Rate As Decimal)
        Dim BTMS As BillingTypeMarkUpStamp = GetBillingTypeMarkUpStamp()
        If Not (BTMS Is Nothing) Then
            BTMS.Rate = Rate
            BTMS.ChargeLevelID = ChargeLevel
        Else
            Dim row As CBSCallDataSet.tblBillingTypeMarkupStampRow = MyZALDEZOCallData.tblBillingTypeMarkupStamp.NewtblBillingTypeMarkupStampRow
            row.pkid = PKID
            row.Rate = Rate
            row.ChargeLevelID = ChargeLevel
            MyZALDEZOCallData.tblBillingTypeMarkupStamp.Rows.Add(row)
        End If
    End Sub

    ''' <summary>
    ''' Inserts without checking for an existing row. Calling it twice leaves two rows, and the Get
    ''' method returns whichever one its scan meets first.
    ''' </summary>
    Friend Sub CreateMinimumCallChargeStamp(ByVal Amount As Decimal)
        Dim row As CBSCallDataSet.tblMinimumCallChargeStampRow = MyZALDEZOCallData.tblMinimumCallChargeStamp.NewtblMinimumCallChargeStampRow
        row.pkid = PKID
        row.Amount = Amount
        MyZALDEZOCallData.tblMinimumCallChargeStamp.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Same unconditional insert under PKID as CreateMinimumCallChargeStamp.
    ''' </summary>
    Friend Sub CreateMinimumCallDurationStamp(ByVal Duration As Integer)
        Dim row As CBSCallDataSet.tblMinimumCallDurationStampRow = MyZALDEZOCallData.tblMinimumCallDurationStamp.NewtblMinimumCallDurationStampRow
        row.pkid = PKID
        row.Duration = Duration
        MyZALDEZOCallData.tblMinimumCallDurationStamp.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Same unconditional insert under PKID; the prefix is stored alongside the discount rate.
    ''' </summary>
    Friend Sub CreateGlobalDialDiscountStamp(ByVal Rate As Decimal, ByVal ChargeLevelID As Integer, ByVal Prefix As String)
        Dim row As CBSCallDataSet.tblGlobalDialDiscountStampRow = MyZALDEZOCallData.tblGlobalDialDiscountStamp.NewtblGlobalDialDiscountStampRow
        row.pkid = PKID
        row.Rate = Rate
        row.ChargeLevelID = ChargeLevelID
        row.Prefix = Prefix
        MyZALDEZOCallData.tblGlobalDialDiscountStamp.Rows.Add(row)
    End Sub

#End Region

End Class
