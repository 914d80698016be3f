' Wraps a tblBillingTypeMarkupStamp row from the call dataset, pairing a charge level and a call
' charge with a markup rate keyed by a Guid. The ChargingLevel and CallCharge wrappers are built
' from parent rows at construction.
Imports LordaNor
Public Class BillingTypeMarkUpStamp
    Private _Row As CBSCallDataSet.tblBillingTypeMarkupStampRow

    Private _ChargeLevel As ChargingLevel
    Private _CallCharge As CallCharge

    Public ReadOnly Property ChargeLevel() As ChargingLevel
        Get
            Return _ChargeLevel
        End Get
    End Property

    ''' <summary>
    ''' This property can only be written and stamps no audit columns. It changes the row's
    ''' ChargeLevelID but not the ChargeLevel wrapper built earlier.
    ''' </summary>
    Public WriteOnly Property ChargeLevelID() As Integer
        Set(ByVal Value As Integer)
            _Row.ChargeLevelID = Value
        End Set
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
    Public Property Rate() As Decimal
        Get
            Return _Row.Rate
        End Get
        Set(ByVal Value As Decimal)
            _Row.Rate = Value
        End Set
    End Property
    Friend Sub New(ByVal aRow As CBSCallDataSet.tblBillingTypeMarkupStampRow)
        _Row = aRow
        _ChargeLevel = New ChargingLevel(aRow.tblChargeLevelRow)
        _CallCharge = New CallCharge(aRow.tblCallChargeRow)
    End Sub
End Class
