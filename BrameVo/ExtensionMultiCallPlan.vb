' Wraps one multi-call plan row for an extension, holding its duration and charge amount, and
' manages the billing types attached to it. Setters skip unchanged values and otherwise stamp the
' audit fields. GetAllExtensionMultiCallPlanBillingType lists the attached billing type rows
' read-only by the plan's location, site, client and extension.
' AddExtensionMultiCallPlanBillingType inserts a row for a billing type unless
' GetExtensionMultiCallPlanBillingType already finds one among the plan's child rows.
Imports LordaNor

Public Class ExtensionMultiCallPlan

#Region " Members & Properties "
    Private _Row As CBSDataSet.tblExtensionMultiCallPlanRow
    ''' <summary>
    ''' Resolved once from CurrentLocation by the row's ClientID.
    ''' </summary>
    Private _Client As Client
    Private _BillingType As BillingType
    Private _ObretroPrefix As ObretroPrefix

#End Region

#Region " Public Constructors & Readonly Properties "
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

#End Region

#Region " Public Properties "
    Public Property Extension() As String
        Get
            Return _Row.Extension
        End Get
        Set(ByVal Value As String)
            ' Writes of the same value exit early, leaving LastUpdated and UpdatedBy unchanged.
            If _Row.Extension = Value Then Exit Property
            _Row.Extension = Value
            UpdateAuditData()
        End Set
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

    ''' <summary>
    ''' Stamps the current time and CurrentUser's name on the plan row.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now
        _Row.UpdatedBy = CurrentUser.Username
    End Sub
#End Region

#Region " Constructors "
    Friend Sub New(ByVal aRow As CBSDataSet.tblExtensionMultiCallPlanRow)
        _Row = aRow
        _Client = CurrentLocation.GetClient(aRow.ClientID)
    End Sub

    ''' <summary>
    ''' Accepts only a DataRowView over a multi-call plan row, as handed over by data binding; any
    ''' other object raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is CBSDataSet.tblExtensionMultiCallPlanRow Then
                _Row = CType(DataBoundItem, DataRowView).Row()
                _Client = CurrentLocation.GetClient(_Row.ClientID)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub
#End Region

#Region " Add Methods "
    Public Function GetAllExtensionMultiCallPlanBillingType() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblExtensionMultiCallPlanBillingType)
        aView.AllowDelete = False
        aView.AllowEdit = False
        aView.AllowNew = False
        ' The filter has no billing type term, so the view holds every billing type row for this
        ' plan's location, site, client and extension, and it cannot be edited.
        aView.RowFilter = "LocationCode = '" + Me.Client.Site.Location.LocationCode + _
        "' AND SiteID ='" + Me.Client.Site.SiteID + _
        "' AND ClientID ='" + Me.Client.ClientID + _
        "' AND Extension ='" + Me.Extension + "'"
        Return aView
    End Function

    ''' <summary>
    ''' Looks the billing type up among this plan's rows first. A match adds nothing, while a miss
    ''' adds a row with the plan's key columns, the billing type ID, and creation and update stamps
    ''' with the current user and time.
    ''' </summary>
    Public Sub AddExtensionMultiCallPlanBillingType(ByVal BillingType As BillingType)
        'check for existing row
        Dim aRow As ExtensionMultiCallPlanBillingType = GetExtensionMultiCallPlanBillingType(BillingType)
        If aRow IsNot Nothing Then
            aRow.BillingTypeID = BillingType.BillingTypeID
        Else 'Add
            Dim newRow As CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow = MyZALDEZOData.tblExtensionMultiCallPlanBillingType.NewtblExtensionMultiCallPlanBillingTypeRow
            ' Key columns come through Client.Site.Location, so the client must resolve to a site
            ' that has a location.
            newRow.LocationCode = Me.Client.Site.Location.LocationCode
            newRow.SiteID = Me.Client.Site.SiteID
            newRow.ClientID = Me.Client.ClientID
            newRow.Extension = Me.Extension
            newRow.BillingTypeID = BillingType.BillingTypeID
            newRow.CreatedBy = CurrentUser.Username
            newRow.DateCreated = Now
            newRow.UpdatedBy = CurrentUser.Username
            newRow.LastUpdated = Now
            MyZALDEZOData.tblExtensionMultiCallPlanBillingType.Rows.Add(newRow)
        End If
    End Sub

    ''' <summary>
    ''' Searches only this plan's child rows and wraps the first row with the same BillingTypeID, or
    ''' returns Nothing; the BillingType argument must not be Nothing.
    ''' </summary>
    Public Function GetExtensionMultiCallPlanBillingType(ByVal BillingType As BillingType) As ExtensionMultiCallPlanBillingType
        Dim Rows() As CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow = _Row.GettblExtensionMultiCallPlanBillingTypeRows
        For Each aRow As CBSDataSet.tblExtensionMultiCallPlanBillingTypeRow In Rows
            If aRow.BillingTypeID = BillingType.BillingTypeID Then Return New ExtensionMultiCallPlanBillingType(aRow)
        Next
        Return Nothing
    End Function
#End Region
End Class
