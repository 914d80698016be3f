' Wraps a client's call cap plan row. Its FreeAmount and ChargeAmount columns are edited through
' properties that write only on a change and then stamp the audit columns. Both constructors wrap
' the parent client allocation row as Client. The typed-row form serves code in this assembly, and
' the object form serves items from data binding.
Imports LordaNor

Public Class ClientCallCapPlan

#Region "Private Variables"

    Private _Row As CBSDataSet.tblClientCallCapPlanRow
    Private _Client As Client
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix

#End Region

#Region "Public Properties"

    Public ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Public ReadOnly Property BillingType() As BillingType
        Get
            Return _BillingType
        End Get
    End Property


    Public ReadOnly Property ObretroPrefix() As ObretroPrefix
        Get
            Return _ObretroPrefix
        End Get
    End Property

    ''' <summary>
    ''' A change to FreeAmount, for example from 10 to 15, writes the column and calls
    ''' UpdateAuditData. Setting 10 over 10 does nothing.
    ''' </summary>
    Public Property FreeAmount() As Decimal
        Get
            Return _Row.FreeAmount
        End Get
        Set(ByVal Value As Decimal)
            If _Row.FreeAmount <> Value Then
                _Row.FreeAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ChargeAmount <> Value Then
                _Row.ChargeAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Friend, so only code in this assembly can change the active flag, and a real change is
    ''' audited.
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

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Sets LastUpdated to Now and UpdatedBy to CurrentUser.Username on the wrapped row. It is
    ''' shared by all three setters.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

#End Region

#Region "Constructors"

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientCallCapPlanRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
    End Sub

    ''' <summary>
    ''' Any item other than a DataRowView over a tblClientCallCapPlanRow, Nothing included, raises
    ''' InvalidCastException before a field is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientCallCapPlanRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientCallCapPlanRow)
                _Client = New Client(_Row.tblClientAllocationRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

#End Region

End Class
