' Wraps one tblTimeBandRow describing a weekly window, running from a start day index and time to
' an end day index and time, for a location, time band type and prefix. Either constructor builds
' the three parent wrappers once. Every setter writes only on change and then stamps LastUpdated
' and UpdatedBy through UpdateAuditData.
Imports LordaNor
Public Class TimeBand
    Private _Row As CBSDataSet.tblTimeBandRow
    Private _Location As Location
    Private _TimeBandType As TimeBandType
    Private _ObretroPrefix As ObretroPrefix
    ReadOnly Property TimeBandID() As Integer
        Get
            Return _Row.TimeBandID
        End Get
    End Property
    ReadOnly Property Location() As Location
        Get

            Return _Location
        End Get
    End Property
    ReadOnly Property TimeBandType() As TimeBandType
        Get
            Return _TimeBandType
        End Get
    End Property
    ''' <summary>
    ''' Edits the key column directly. _TimeBandType is not rebuilt, so TimeBandType keeps returning
    ''' the type resolved at construction until a new TimeBand is created from the row.
    ''' </summary>
    Property TimeBandTypeID() As Integer
        Get
            Return _Row.TimeBandTypeID
        End Get
        Set(ByVal Value As Integer)
            If _Row.TimeBandTypeID <> Value Then
                _Row.TimeBandTypeID = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property

    ''' <summary>
    ''' Edits the row's prefix value. The ObretroPrefix property keeps the wrapper built at
    ''' construction.
    ''' </summary>
    Property Prefix() As String
        Get
            Return _Row.ObretroPrefix
        End Get
        Set(ByVal Value As String)
            If _Row.ObretroPrefix <> Value Then
                _Row.ObretroPrefix = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Property StartTime() As DateTime
        Get
            Return _Row.StartTime
        End Get
        Set(ByVal Value As DateTime)
            If _Row.StartTime <> Value Then
                _Row.StartTime = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' No range check is applied here; any integer value is stored as given.
    ''' </summary>
    Property StartDayOfWeekIndex() As Integer
        Get
            Return _Row.StartDayOfWeekIndex
        End Get
        Set(ByVal Value As Integer)
            If _Row.StartDayOfWeekIndex <> Value Then
                _Row.StartDayOfWeekIndex = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Property EndTime() As DateTime
        Get
            Return _Row.EndTime
        End Get
        Set(ByVal Value As DateTime)
            If _Row.EndTime <> Value Then
                _Row.EndTime = Value
                UpdateAuditData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Like the start index, this accepts any integer without a range check.
    ''' </summary>
    Property EndDayOfWeekIndex() As Integer
        Get
            Return _Row.EndDayOfWeekIndex
        End Get
        Set(ByVal Value As Integer)
            If _Row.EndDayOfWeekIndex <> Value Then
                _Row.EndDayOfWeekIndex = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Visible only inside the assembly. It uses the same write-on-change and audit rule as the
    ''' public setters.
    ''' </summary>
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
    ''' Stamps the row with the current local time and the current user's name, and is called only
    ''' after a real change.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Resolves the location, time band type and prefix parent rows through the typed row's
    ''' relations and wraps each once.
    ''' </summary>
    Friend Sub New(ByVal aRow As CBSDataSet.tblTimeBandRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _TimeBandType = New TimeBandType(aRow.tblTimeBandTypeRow)
        _ObretroPrefix = New ObretroPrefix(aRow.tblObretroPrefixRow)
    End Sub
    ''' <summary>
    ''' Does the same work as the friend constructor for an item from a data-bound control. It
    ''' throws InvalidCastException unless the item is a DataRowView over a tblTimeBandRow.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblTimeBandRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _Location = New Location(_Row.view_CYRETRAStblLocationRow)
                _TimeBandType = New TimeBandType(_Row.tblTimeBandTypeRow)
                _ObretroPrefix = New ObretroPrefix(_Row.tblObretroPrefixRow)
            Else : Throw New System.InvalidCastException
            End If
        Else : Throw New System.InvalidCastException
        End If
    End Sub
End Class
