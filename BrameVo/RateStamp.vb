' Read-only wrapper over one tblRateStampRow from the call dataset, plus wrappers for its charge
' level, rate type and call charge parent rows, all built once in the constructor. GetAmount
' prices a call duration starting from the connection fee. It then adds either the flat rate per
' unit or, when custom rate stamps share this stamp's pkid, a run of tiers taken from those
' stamps.
Imports LordaNor
Public Class RateStamp
    Private _Row As CBSCallDataSet.tblRateStampRow
    Private _ChargeLevel As ChargingLevel
    Private _CallCharge As CallCharge
    Private _RateType As RateType

    ReadOnly Property ChargeLevel() As ChargingLevel
        Get
            Return _ChargeLevel
        End Get
    End Property
    ReadOnly Property CallCharge() As CallCharge
        Get
            Return _CallCharge
        End Get
    End Property
    ReadOnly Property RateType() As RateType
        Get
            Return _RateType
        End Get
    End Property
    ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property
    ReadOnly Property PKID() As Guid
        Get
            Return _Row.pkid
        End Get
    End Property

    ReadOnly Property CapAmount() As Decimal
        Get
            If Not _Row.IsCapAmountNull Then
                Return _Row.CapAmount
            Else
                Return 0
            End If
        End Get
    End Property
    Function IsCapAmountNull() As Boolean
        Return _Row.IsCapAmountNull
    End Function
    ReadOnly Property Unit() As Integer
        Get
            Return _Row.Unit
        End Get
    End Property
    ReadOnly Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
    End Property
    ReadOnly Property ConnectionFee() As Decimal
        Get
            Return _Row.ConnectionFee
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblRateStampRow)
        _Row = aRow
        _ChargeLevel = New ChargingLevel(aRow.tblChargeLevelRow)
        _RateType = New RateType(aRow.tblRateTypeRow)
        _CallCharge = New CallCharge(aRow.tblCallChargeRow)
    End Sub

    ''' <summary>
    ''' Scans every row of the shared tblCustomRateStamp table on each access. It wraps those whose
    ''' pkid equals this stamp's pkid, in the order Select returns them.
    ''' </summary>
    ReadOnly Property CustomRateStamps() As ArrayList
        Get
            Dim CustomRateStampList As New ArrayList
            For Each CustomRateStampRow As CBSCallDataSet.tblCustomRateStampRow In MyZALDEZOCallData.tblCustomRateStamp.Select
                If CustomRateStampRow.pkid = _Row.pkid Then
                    CustomRateStampList.Add(New CustomRateStamp(CustomRateStampRow))
                End If
            Next
            Return CustomRateStampList
        End Get
    End Property

    ''' <summary>
    ''' Charges whole units until the covered duration reaches the call duration, so a partial unit
    ''' is billed in full. Example without custom stamps: fee 0.10, rate 0.05, unit 60, duration 130
    ''' gives three passes (0, 60 and 120 are below 130), so the amount is 0.10 + 3 × 0.05 = 0.25. A
    ''' unit of 0 or less charges only the fee.
    ''' </summary>
    Function GetAmount(ByVal duration As Integer) As Decimal
        Dim Amount As Decimal
        Amount = ConnectionFee
        Dim CustomRateStamp As CustomRateStamp
        Dim CustomRateStampList As ArrayList
        Dim DurationUnitsLeft As Integer = 0
        Dim DurationUnitsRight As Integer = 0

        CustomRateStampList = CustomRateStamps
        If CustomRateStampList.Count = 0 Then
            If Unit > 0 Then
                While DurationUnitsLeft < duration
                    Amount += Rate
                    DurationUnitsLeft += Unit
                End While
            End If
            Return Amount
        Else
            ' Tiers run in list order and share DurationUnitsLeft. A tier with Interval 0 runs to
            ' the end of the call; any other tier covers at most Interval time past where the
            ' previous tier stopped. Example: tier A has unit 60, interval 60, rate 0.20, and tier
            ' B has unit 30, interval 0, rate 0.05. For duration 150, A charges once (0 to 60) and
            ' B charges at 60, 90 and 120, giving fee + 0.35. Tiers with unit 0 or less are
            ' skipped, and duration left after the last tier is not charged.
            For Each CustomRateStamp In CustomRateStampList
                If CustomRateStamp.Unit > 0 Then
                    If CustomRateStamp.Interval = 0 Then
                        While DurationUnitsLeft < duration
                            Amount += CustomRateStamp.Rate
                            DurationUnitsLeft += CustomRateStamp.Unit
                        End While
                    Else
                        DurationUnitsRight = DurationUnitsLeft + CustomRateStamp.Interval
                        While DurationUnitsLeft < DurationUnitsRight AndAlso DurationUnitsLeft < duration
                            Amount += CustomRateStamp.Rate
                            DurationUnitsLeft += CustomRateStamp.Unit
                        End While
                    End If

                End If
            Next
        End If
        Return Amount

    End Function

End Class
