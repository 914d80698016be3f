' Wraps one billing-type row under an extension multi-call plan so its billing type and active
' flag can be edited. Both constructors wrap the parent plan row once, at creation, in a new
' ExtensionMultiCallPlan. Each setter writes to the row only when the value differs, then stamps
' LastUpdated and UpdatedBy through UpdateAuditData.
Imports LordaNor
Public Class ExtensionMultiCallPlanBillingType
    Private _Row As CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow
    Private _ExtensionMultiCallPlan As ExtensionMultiCallPlan
    Public ReadOnly Property ExtensionMultiCallPlan() As ExtensionMultiCallPlan
        Get
            Return _ExtensionMultiCallPlan
        End Get
    End Property

    Public Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
        Set(ByVal Value As Integer)
            ' Comparing first means assigning the current value does not restamp the audit
            ' columns.
            If _Row.BillingTypeID <> Value Then
                _Row.BillingTypeID = Value
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                Call UpdateAuditData()
            End If
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow)
        _Row = aRow
        _ExtensionMultiCallPlan = New ExtensionMultiCallPlan(aRow.tblExtensionMultiCallPlanRowParent)
    End Sub

    ''' <summary>
    ''' Takes an item from a bound grid. Unless it is a DataRowView whose Row is this table's row
    ''' type, InvalidCastException is thrown before any field is set.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _ExtensionMultiCallPlan = New ExtensionMultiCallPlan(_Row.tblExtensionMultiCallPlanRowParent)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
