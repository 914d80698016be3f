''' <summary>
''' Wraps a row that links a billing type to a package multi-call plan. BillingTypeID is editable
''' and IsActive is visible only within the assembly. Both setters skip unchanged values and
''' otherwise stamp LastUpdated and UpdatedBy with the current user.
''' </summary>
Public Class PackageMultiCallPlanBillingType

    Private _Row As LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow
    Private _PackageMultiCallPlan As PackageMultiCallPlan

    Public ReadOnly Property PackageMultiCallPlan() As PackageMultiCallPlan
        Get
            Return _PackageMultiCallPlan
        End Get
    End Property

    Public Property BillingTypeID() As Integer
        Get
            Return _Row.BillingTypeID
        End Get
        Set(ByVal Value As Integer)
            If _Row.BillingTypeID = Value Then Exit Property
            _Row.BillingTypeID = Value
            UpdateAuditData()
        End Set
    End Property

    Friend Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            If _Row.IsActive = Value Then Exit Property
            _Row.IsActive = Value
            UpdateAuditData()
        End Set
    End Property

    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = Globals.CurrentUser.Username
    End Sub

    ''' <summary>
    ''' Each wrapper builds its own PackageMultiCallPlan from the parent row, so two billing types
    ''' of one plan hold separate plan objects over the same parent row.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow)
        _Row = aRow
        _PackageMultiCallPlan = New PackageMultiCallPlan(aRow.tblPackageMultiCallPlanRowParent)
    End Sub

    ''' <summary>
    ''' Throws InvalidCastException unless it is given a DataRowView over this table's row type.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow)
            _PackageMultiCallPlan = New PackageMultiCallPlan(_Row.tblPackageMultiCallPlanRowParent)
        Else
            Throw New InvalidCastException
        End If
    End Sub

End Class
