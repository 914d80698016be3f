' Read-only wrapper over one global dial discount stamp row in CBSCallDataSet, exposing its key,
' rate and prefix. The constructor wraps the related charge-level and call-charge rows once, so
' ChargeLevel, which is a ChargingLevel, and CallCharge return the same objects on every read.
Imports LordaNor
Public Class GlobalDialDiscountStamp

    Private _Row As CBSCallDataSet.tblGlobalDialDiscountStampRow
    Private _ChargeLevel As ChargingLevel
    Private _CallCharge As CallCharge

    Public ReadOnly Property ChargeLevel() As ChargingLevel
        Get
            Return _ChargeLevel
        End Get
    End Property

    Public ReadOnly Property CallCharge() As CallCharge
        Get
            Return _CallCharge
        End Get
    End Property

    Public ReadOnly Property PKID() As Guid
        Get
            Return _Row.pkid
        End Get
    End Property

    Public ReadOnly Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
    End Property

    Public ReadOnly Property Prefix() As String
        Get
            Return _Row.Prefix
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSCallDataSet.tblGlobalDialDiscountStampRow)
        _Row = aRow
        _ChargeLevel = New ChargingLevel(aRow.tblChargeLevelRow)
        _CallCharge = New CallCharge(aRow.tblCallChargeRow)
    End Sub

End Class
