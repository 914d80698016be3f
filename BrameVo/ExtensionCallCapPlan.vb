''' <summary>
''' Wraps one per-extension call cap plan row holding a free amount and a charge amount, with audit
''' stamping whenever a value actually changes. ExtensionAllocation creates instances through the
''' Friend constructor when looking up or updating a plan, while grids can build one from a bound
''' DataRowView. The owning Client is resolved by ClientID from Globals.CurrentLocation.
''' </summary>
Public Class ExtensionCallCapPlan

#Region "Fields"

    Private _Row As LordaNor.CBSDataSet.tblExtensionCallCapPlanRow
    Private _Client As Client
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix

#End Region  'Fields

#Region "Properties"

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


    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            If _Row.Extension <> Value Then
                _Row.Extension = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' FreeAmount and ChargeAmount follow the same rule: write and stamp audit data only when the
    ''' value differs, so repeated upserts with equal amounts leave the row's update stamp
    ''' unchanged.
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
    ''' Friend, so only code in this assembly can change the active flag; changes are stamped like
    ''' the other setters.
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

#End Region  'Properties

#Region "Methods"
    ''' <summary>
    ''' Records the time and current user on the row whenever a setter changes a value.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

#Region "Constructors"

    'Constructor to add New 
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblExtensionCallCapPlanRow)
        ' Keeps the row and resolves Client from the current location by the row's ClientID.
        _Row = aRow
        _Client = Globals.CurrentLocation.GetClient(aRow.ClientID)
    End Sub

    'Constructor to edit and delete data
    Public Sub New(ByVal DataBoundItem As Object)
        ' Throws InvalidCastException unless the bound item is a DataRowView whose Row is a call
        ' cap plan row.
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblExtensionCallCapPlanRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblExtensionCallCapPlanRow)
                _Client = Globals.CurrentLocation.GetClient(_Row.ClientID)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

#End Region

#End Region  'Methods

End Class
