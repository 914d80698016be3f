''' <summary>
''' Values are set explicitly, so reordering members keeps their numbers, but renumbering one
''' changes the meaning of any value compared as an integer.
''' </summary>
Public Enum enumPrefixType
    InternationalCountryPrefix = 1
    NationalPrefix = 2
    NationalServicePrefix = 3
    LocationServicePrefix = 4
End Enum

Public Enum enumRateType
    CountryRate = 1
    AreaRate = 2
    NationalRate = 3
    NationalServiceRate = 4
    LocationServiceRate = 5
End Enum

Public Enum enumTimeBandType
    Flat = 1
    Peak = 2
    OffPeak = 3
End Enum

''' <summary>
''' Monday is 1 and Sunday is 7, unlike System.DayOfWeek where Sunday is 0. A DayOfWeek cast
''' straight to this type puts Sunday out of range and shifts every other day by one.
''' </summary>
Public Enum DayOfWeekIndex
    Monday = 1
    Tuesday = 2
    Wednesday = 3
    Thursday = 4
    Friday = 5
    Saturday = 6
    Sunday = 7
End Enum

Public Enum enumChargeLevel
    Extension = 1
    Client = 2
    Package = 3
    Location = 4
End Enum

''' <summary>
''' Zero is the default of an unset field, so a new result reads as NotBeenProcessed.
''' </summary>
Public Enum enumCalculateResultCode
    NotBeenProcessed = 0
    processed = 1
    ExtentionNotFoundError = 2
    ExtentionAllocationNotFoundError = 3
    DuplicateExtentionAllocationError = 4
    DestinationNotFoundError = 5
    RateNotFoundError = 6
    OnlineTrial = 7
    TeamAllocation = 8
    ''' <summary>
    ''' 99 stays apart from the numbered outcomes above it.
    ''' </summary>
    Exception = 99
End Enum

''' <summary>
''' Values 18 to 21 have no member, so casting those numbers gives an unnamed value.
''' </summary>
Public Enum enumOnBehalfOfLengend
    Unknown = 0 ' some other party performing action
    CCtiLine = 1            ' CCTI Line can distinguish divert calls and allows more sophisticated screen pop, includes a connected party name for OEM specified names
    Unicast_Shared_Resource_Provider = 2 ' Line provided by shared line resource
    Call_Park = 3         ' Parked call and resuming calls are on behalf of this party
    Conference = 4        ' Conference applications are on behalf of this party
    Call_Forward = 5   ' Calls that are forwarded are on behalf of this party
    Meet_me_Conference = 6 ' Meet me conference calls are on behalf of this party
    Meet_me_Conference_Intercepts = 7 'Intercept treatment for calls into a Meet me conference is on behalf of this party 
    Message_Waiting = 8   ' Message waiting is sent on behalf of this party
    Multicast_Shared_Resource_Provider = 9    ' Line provided by shared line resource
    Transfer = 10        ' Transfer applications are on behalf of this party
    SSAPI_Manager = 11   ' Any calls created directly by the application rather than a party are on behalf of this party
    Device = 12           ' Any call driven by actual device ( button initiated rather than result of third party CTI request.)
    Call_Control = 13    ' Conference, consultation, and pickup call created on this party’s behalf (seen when party is ConsultParty, PickupParty or ReferPrimaryParty
    Immediate_Divert = 14 ' Calls that are immediately diverted are on behalf of this party
    Barge = 15            ' Barge applications are on behalf of this party
    Pickup = 16          ' Calls that are picked up by another party are on behalf of this party
    Aar = 17             ' Calls that are placed using AAR are on behalf of this party
    Directed_Call_Park = 22  ' Parked call and resuming calls are on behalf of this party
End Enum

Public Enum enumCallDetaType
    NormalCall = 1
    PilitPointCall = 2
    TransferCall = 3
    ConferenceCall = 4
    VoiceMailCall = 5
    VoiceToEmail = 6
    ''' <summary>
    ''' Values 7 and 8 have no member.
    ''' </summary>
    ListCostRouting = 9
End Enum
