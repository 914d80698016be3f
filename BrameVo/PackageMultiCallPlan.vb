''' <summary>
''' Wraps a package multi-call plan row for one location and package. Duration, charge amount and
''' activity pass through to the row, and their setters stamp LastUpdated and UpdatedBy when a value
''' changes. Billing types for the plan live in a shared table matched on location code and package
''' ID. They can be listed as a read-only view, looked up by billing type, or added when absent.
''' </summary>
Public Class PackageMultiCallPlan
    Private _Row As LordaNor.CBSDataSet.tblPackageMultiCallPlanRow
    Private _Location As Location
    Private _Package As Package

    Public ReadOnly Property Location() As Location
        Get
            Return _Location
        End Get
    End Property

    Public ReadOnly Property Package() As Package
        Get
            Return _Package
        End Get
    End Property

    Public Property Duration() As Integer
        Get
            Return _Row.Duration
        End Get
        Set(ByVal Value As Integer)
            If _Row.Duration = Value Then Exit Property
            _Row.Duration = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property ChargeAmount() As Decimal
        Get
            Return _Row.ChargeAmount
        End Get
        Set(ByVal Value As Decimal)
            If _Row.ChargeAmount = Value Then Exit Property
            _Row.ChargeAmount = Value
            UpdateAuditData()
        End Set
    End Property

    Public Property IsActive() As Boolean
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
    ''' Location is read from this row's own location view row, unlike the location service rate,
    ''' which goes through a parent row.
    ''' </summary>
    Friend Sub New(ByVal aRow As LordaNor.CBSDataSet.tblPackageMultiCallPlanRow)
        _Row = aRow
        _Location = New Location(aRow.view_CYRETRAStblLocationRow)
        _Package = New Package(aRow.tblPackageRow)
    End Sub

    ''' <summary>
    ''' Only a DataRowView over this table's row type is accepted; any other item throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf DirectCast(DataBoundItem, DataRowView).Row Is LordaNor.CBSDataSet.tblPackageMultiCallPlanRow Then
            _Row = DirectCast(DirectCast(DataBoundItem, DataRowView).Row, LordaNor.CBSDataSet.tblPackageMultiCallPlanRow)
            _Location = New Location(_Row.view_CYRETRAStblLocationRow)
            _Package = New Package(_Row.tblPackageRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Filters on location code and package ID only, so every billing type of this plan appears.
    ''' Both values are quoted, and the view refuses edits, deletes and additions.
    ''' </summary>
    Public Function GetAllPackageMultiCallPlanBillingType() As DataView
        Dim lView As New DataView(Globals.MyZALDEZOData.tblPackageMultiCallPlanBillingType)
        lView.AllowDelete = False
        lView.AllowEdit = False
        lView.AllowNew = False
        With lView
            .RowFilter = "LocationCode = '" & _Location.LocationCode & "'" & _
                " AND PackageID ='" & _Package.PackageID & "'"
        End With
        Return lView
    End Function

    Public Sub AddPackageMultiCallPlanBillingType(ByVal BillingType As BillingType)
        ' A matching row has the same billing type ID it is assigned here, so the setter exits on
        ' the equal value and no audit stamp changes.
        Dim myPackageMultiCallPlanBillingType As PackageMultiCallPlanBillingType = GetPackageMultiCallPlanBillingType(BillingType)
        If Not myPackageMultiCallPlanBillingType Is Nothing Then
            myPackageMultiCallPlanBillingType.BillingTypeID = BillingType.BillingTypeID
            Exit Sub
        End If
        Dim myRow As LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow
        ' When no match exists, a new row keyed on this plan's location and package is stamped for
        ' creation and update and added to the shared table.
        myRow = Globals.MyZALDEZOData.tblPackageMultiCallPlanBillingType.NewtblPackageMultiCallPlanBillingTypeRow
        myRow.LocationCode = Me.Location.LocationCode
        myRow.PackageID = Me.Package.PackageID
        myRow.BillingTypeID = BillingType.BillingTypeID
        myRow.CreatedBy = Globals.CurrentUser.Username
        myRow.DateCreated = Now
        myRow.UpdatedBy = Globals.CurrentUser.Username
        myRow.LastUpdated = Now
        Globals.MyZALDEZOData.tblPackageMultiCallPlanBillingType.Rows.Add(myRow)
    End Sub

    Public Function GetPackageMultiCallPlanBillingType(ByVal BillingType As BillingType) As PackageMultiCallPlanBillingType
        ' Scans every row that Select returns from the whole shared table, not the plan's child
        ' rows. It matches all three key values and returns a wrapper for the first hit, or
        ' Nothing.
        For Each myRow As LordaNor.CBSDataSet.tblPackageMultiCallPlanBillingTypeRow In Globals.MyZALDEZOData.tblPackageMultiCallPlanBillingType.Select
            If myRow.LocationCode = Me.Location.LocationCode _
                AndAlso myRow.PackageID = Me.Package.PackageID _
                AndAlso myRow.BillingTypeID = BillingType.BillingTypeID Then
                Return New PackageMultiCallPlanBillingType(myRow)
            End If
        Next
        Return Nothing
    End Function

End Class
