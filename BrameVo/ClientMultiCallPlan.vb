' Wraps one tblClientMultiCallPlanRow, giving its duration and charge amount, and manages the
' billing types linked to the plan's client in tblClientMultiCallPlanBillingType. Links are
' matched on the client's location code, site and client ID plus the billing type ID, both in the
' read-only DataView and in the row scan that finds a single link. ClientMultiCallPlanBillingType
' wraps one link row and builds its own ClientMultiCallPlan from the link's parent plan row, which
' in turn builds its Client. Each setter writes only on a change and then refreshes LastUpdated
' and UpdatedBy.
Imports LordaNor

Public Class ClientMultiCallPlan
    Dim _Row As CBSDataSet.tblClientMultiCallPlanRow
    Dim _Client As Client
    Dim _BillingType As BillingType
    Dim _ObretroPrefix As ObretroPrefix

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

    Public Property Duration() As Integer
        Get
            Return (_Row.Duration)
        End Get
        Set(ByVal Value As Integer)
            ' Skipping equal values keeps the row's state and audit stamp untouched when a form
            ' writes back the same value it read.
            If _Row.Duration <> Value Then
                _Row.Duration = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Public Property ChargeAmount() As Decimal
        Get
            Return (_Row.ChargeAmount)
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ChargeAmount <> Value Then
                _Row.ChargeAmount = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Friend, so activation can be changed only from within this assembly.
    ''' </summary>
    Friend Property IsActive() As Boolean
        Get
            Return (_Row.IsActive)
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientMultiCallPlanRow)
        _Row = aRow
        _Client = New Client(aRow.tblClientAllocationRowParent)
    End Sub

    ''' <summary>
    ''' Any object other than a DataRowView over a tblClientMultiCallPlanRow, including Nothing,
    ''' raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientMultiCallPlanRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientMultiCallPlanRow)
            _Client = New Client(_Row.tblClientAllocationRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Read-only view over the whole link table, filtered only by this plan's client keys rather
    ''' than reached through this plan row's relations.
    ''' </summary>
    Public Function GetAllClientMultiCallPlanBillingType() As DataView
        Dim DataviewTemp As New DataView(MyZALDEZOData.tblClientMultiCallPlanBillingType)

        DataviewTemp.AllowDelete = False
        DataviewTemp.AllowEdit = False
        DataviewTemp.AllowNew = False
        DataviewTemp.RowFilter = "LocationCode = '" & Me.Client.Site.Location.LocationCode & "' AND SiteID ='" & Me.Client.Site.SiteID & "' AND ClientID ='" & Me.Client.ClientID & "'"

        Return DataviewTemp
    End Function

    ''' <summary>
    ''' Adds a link row only when GetClientMultiCallPlanBillingType finds none for this client and
    ''' billing type, so calling twice with the same BillingType leaves a single row.
    ''' </summary>
    Public Sub AddClientMultiCallPlanBillingType(ByVal BillingType As BillingType)
        Dim ClientMultiCallPlanBillingTypeTemp As ClientMultiCallPlanBillingType = GetClientMultiCallPlanBillingType(BillingType)

        If Not ClientMultiCallPlanBillingTypeTemp Is Nothing Then
            ClientMultiCallPlanBillingTypeTemp.BillingTypeID = BillingType.BillingTypeID
        Else
            Dim newRow As CBSDataSet.tblClientMultiCallPlanBillingTypeRow
            ' The new row takes its client keys from this plan's Client, and both its creation and
            ' update audit fields from the current user and time.
            newRow = MyZALDEZOData.tblClientMultiCallPlanBillingType.NewtblClientMultiCallPlanBillingTypeRow
            newRow.LocationCode = Me.Client.Site.Location.LocationCode
            newRow.SiteID = Me.Client.Site.SiteID
            newRow.ClientID = Me.Client.ClientID
            newRow.BillingTypeID = BillingType.BillingTypeID
            newRow.CreatedBy = CurrentUser.Username
            newRow.DateCreated = Now
            newRow.UpdatedBy = CurrentUser.Username
            newRow.LastUpdated = Now
            MyZALDEZOData.tblClientMultiCallPlanBillingType.Rows.Add(newRow)
        End If
    End Sub

    Public Function GetClientMultiCallPlanBillingType(ByVal BillingType As BillingType) As ClientMultiCallPlanBillingType
        ' Select with no arguments returns the table's current rows, so deleted rows are left out.
        ' The first row matching all four keys is wrapped; Nothing means no link exists yet.
        For Each dr As CBSDataSet.tblClientMultiCallPlanBillingTypeRow In MyZALDEZOData.tblClientMultiCallPlanBillingType.Select
            If dr.LocationCode = Me.Client.Site.Location.LocationCode AndAlso dr.SiteID = Me.Client.Site.SiteID AndAlso dr.ClientID = Me.Client.ClientID AndAlso dr.BillingTypeID = BillingType.BillingTypeID Then
                Return New ClientMultiCallPlanBillingType(dr)
            End If
        Next
        Return Nothing
    End Function
End Class

''' <summary>
''' Wrapper for one plan billing type link; its plan wrapper is rebuilt from the parent plan row
''' each time one is constructed.
''' </summary>
Public Class ClientMultiCallPlanBillingType
    Dim _Row As CBSDataSet.tblClientMultiCallPlanBillingTypeRow
    Dim _ClientMultiCallPlan As ClientMultiCallPlan

    Public ReadOnly Property ClientMultiCallPlan() As ClientMultiCallPlan
        Get
            Return _ClientMultiCallPlan
        End Get
    End Property

    Public Property BillingTypeID() As Integer
        Get
            Return (_Row.BillingTypeID)
        End Get
        Set(ByVal Value As Integer)
            If _Row.BillingTypeID <> Value Then
                _Row.BillingTypeID = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return (_Row.IsActive)
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblClientMultiCallPlanBillingTypeRow)
        _Row = aRow
        _ClientMultiCallPlan = New ClientMultiCallPlan(aRow.tblClientMultiCallPlanRowParent)
    End Sub

    ''' <summary>
    ''' Takes a grid's DataBoundItem; unless its Row is a tblClientMultiCallPlanBillingTypeRow,
    ''' InvalidCastException is thrown.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblClientMultiCallPlanBillingTypeRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, CBSDataSet.tblClientMultiCallPlanBillingTypeRow)
            _ClientMultiCallPlan = New ClientMultiCallPlan(_Row.tblClientMultiCallPlanRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
