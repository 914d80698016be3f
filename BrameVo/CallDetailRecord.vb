Imports LordaNor

''' <summary>
''' Read-only wrapper over one raw call detail record from the phone switch. Location parses these
''' into call data rows.
''' </summary>
Public Class CallDetailRecord
    ''' <summary>
    ''' The wrapper holds a reference to the row, not a copy of its values. Each property therefore
    ''' reads the row as it is at that moment and sees any later change to it.
    ''' </summary>
    Private _Row As CCMCallDataSet.tblCallDetailRecordRow

    ''' <summary>
    ''' Being Friend, only code in this assembly can wrap a row. The row is stored without a check,
    ''' so a Nothing row makes the first property read fail.
    ''' </summary>
    Friend Sub New(ByVal aRow As CCMCallDataSet.tblCallDetailRecordRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Every property keeps the column's own name and casing, and none has a setter, so this class
    ''' never changes the record.
    ''' </summary>
    Public ReadOnly Property pkid() As System.Guid
        Get
            Return _Row.pkid
        End Get
    End Property

    Public ReadOnly Property globalCallID_callId() As Integer
        Get
            Return _Row.globalCallID_callId
        End Get
    End Property

    Public ReadOnly Property origLegCallIdentifier() As Integer
        Get
            Return _Row.origLegCallIdentifier
        End Get
    End Property

    Public ReadOnly Property destLegIdentifier() As Integer
        Get
            Return _Row.destLegIdentifier
        End Get
    End Property

    ''' <summary>
    ''' The date is returned exactly as stored in the row, with no time zone or format conversion
    ''' done here.
    ''' </summary>
    Public ReadOnly Property localDateTimeOrigination() As Date
        Get
            Return _Row.localDateTimeOrigination
        End Get
    End Property

    Public ReadOnly Property duration() As Integer
        Get
            Return _Row.duration
        End Get
    End Property

    Public ReadOnly Property callingPartyNumber() As String
        Get
            Return _Row.callingPartyNumber
        End Get
    End Property

    Public ReadOnly Property callingPartyNumberPartition() As String
        Get
            Return _Row.callingPartyNumberPartition
        End Get
    End Property

    Public ReadOnly Property originalCalledPartyNumber() As String
        Get
            Return _Row.originalCalledPartyNumber
        End Get
    End Property

    Public ReadOnly Property finalCalledPartyNumber() As String
        Get
            Return _Row.finalCalledPartyNumber
        End Get
    End Property

    Public ReadOnly Property finalCalledPartyNumberPartition() As String
        Get
            Return _Row.finalCalledPartyNumberPartition
        End Get
    End Property

    Public ReadOnly Property lastRedirectDn() As String
        Get
            Return _Row.lastRedirectDn
        End Get
    End Property

    ''' <summary>
    ''' The three termination and redirect reason values are passed through as raw integers. This
    ''' class gives them no meaning and does no check or mapping on them.
    ''' </summary>
    Public ReadOnly Property origCallTerminationOnBehalfOf() As Integer
        Get
            Return _Row.origCallTerminationOnBehalfOf
        End Get
    End Property

    Public ReadOnly Property destCallTerminationOnBehalfOf() As Integer
        Get
            Return _Row.destCallTerminationOnBehalfOf
        End Get
    End Property

    Public ReadOnly Property lastRedirectRedirectOnBehalfOf() As Integer
        Get
            Return _Row.lastRedirectRedirectOnBehalfOf
        End Get
    End Property
End Class
