Imports System.Configuration
Imports System.Data.SqlClient
Imports ObretroLib.Database
Imports ObretroLib.Logger
''' <summary>
''' Each instance holds one lazily created TableAdapter per table or view, all sharing a single
''' connection. Reads are plain Fill calls that return new datasets. Writes go through SaveCBSData
''' or SaveCallData, each inside one transaction.
''' </summary>
Public Class ZALDEZODB
    ''' <summary>
    ''' One SqlConnection per instance. Every adapter is bound to this same object, which is what
    ''' lets a single SqlTransaction cover all of them.
    ''' </summary>
    Private _MySRV_CBSConnection As SqlConnection
    ''' <summary>
    ''' Every adapter getter in this class reads this property, so the first adapter touched creates
    ''' the connection and all later ones receive that same object. No adapter ever gets a
    ''' connection of its own.
    ''' </summary>
    Private ReadOnly Property MyConnection() As SqlConnection
        Get
            ' The connection is created on first use and never replaced. A connection string
            ' changed in configuration after that is not picked up by this instance.
            If _MySRV_CBSConnection Is Nothing Then
                ' Creating the SqlConnection does not contact the server. Nothing is opened until
                ' a Fill runs or one of the Begin methods calls Open.
                _MySRV_CBSConnection = New SqlConnection
                ' ADO.NET accepts a new ConnectionString only while the connection is closed. That
                ' holds here because the object was created on the line above.
                _MySRV_CBSConnection.ConnectionString = MySRV_CBSConnectionString
            End If
            ' Returns the cached field. Nothing in this class reassigns, closes or disposes it
            ' after this point.
            Return _MySRV_CBSConnection
        End Get
    End Property
    ''' <summary>
    ''' Called from one place, the first-use branch of MyConnection, so the appSettings lookup
    ''' happens at most once per instance.
    ''' </summary>
    Private ReadOnly Property MySRV_CBSConnectionString() As String
        Get
            ' Reads SRV_CBSConnectionString from appSettings. A missing key gives Nothing, and the
            ' first Open or Fill then fails because the connection has no connection string.
            Dim constr As String = System.Configuration.ConfigurationManager.AppSettings.Item("SRV_CBSConnectionString")
            ' The value is returned as read, with no check, trimming or fallback applied.
            Return constr
        End Get
    End Property
    ''' <summary>
    ''' Holds the transaction from the latest Begin call. Each save overwrites it, and only
    ''' RollBackTransaction reads it.
    ''' </summary>
    Private trans As SqlTransaction


#Region "TableAdapter"

    'view_CYRETRAStblCountry
    Private _staView_CYRETRAStblCountryAdapter As CBSDataSetTableAdapters.view_CYRETRAStblCountryTableAdapter
    ''' <summary>
    ''' Every adapter property below follows this pattern: the adapter is created on first access
    ''' and bound to MyConnection before it is returned. The binding is required. An adapter on a
    ''' connection of its own could not take part in the transaction started on MyConnection.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblCountryAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblCountryTableAdapter
        Get
            ' The country view is read in full by GetBaseCBSDataSet. No method here writes through
            ' this adapter or enrolls it in a transaction.
            If _staView_CYRETRAStblCountryAdapter Is Nothing Then
                _staView_CYRETRAStblCountryAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblCountryTableAdapter
                ' Connection is assigned before the adapter is first returned. Even the first Fill
                ' therefore runs on the shared connection, not on any connection the adapter might
                ' otherwise build for itself.
                _staView_CYRETRAStblCountryAdapter.Connection = MyConnection
            End If
            ' Later accesses return this same adapter object for the life of the instance.
            Return _staView_CYRETRAStblCountryAdapter

        End Get
    End Property
    'view_CYRETRAStblCity
    Private _staView_CYRETRAStblCityAdapter As CBSDataSetTableAdapters.view_CYRETRAStblCityTableAdapter
    ''' <summary>
    ''' The city view loads in full in GetBaseCBSDataSet whatever LocationCode is. It is never
    ''' written back and never enrolled in either transaction.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblCityAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblCityTableAdapter
        Get
            If _staView_CYRETRAStblCityAdapter Is Nothing Then
                _staView_CYRETRAStblCityAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblCityTableAdapter
                _staView_CYRETRAStblCityAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblCityAdapter
        End Get
    End Property
    'view_CYRETRAStblLocation
    Private _staView_CYRETRAStblLocationAdapter As CBSDataSetTableAdapters.view_CYRETRAStblLocationTableAdapter
    ''' <summary>
    ''' The location view is filled in full by GetBaseCBSDataSet. It has no save path and no
    ''' transaction enrollment.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblLocationAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblLocationTableAdapter
        Get
            If _staView_CYRETRAStblLocationAdapter Is Nothing Then
                _staView_CYRETRAStblLocationAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblLocationTableAdapter
                _staView_CYRETRAStblLocationAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblLocationAdapter
        End Get
    End Property
    'view_CYRETRAStblSite
    Private _staView_CYRETRAStblSiteAdapter As CBSDataSetTableAdapters.view_CYRETRAStblSiteTableAdapter
    ''' <summary>
    ''' The site view is read in full alongside countries, cities and locations. Nothing here writes
    ''' to it.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblSiteAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblSiteTableAdapter
        Get
            If _staView_CYRETRAStblSiteAdapter Is Nothing Then
                _staView_CYRETRAStblSiteAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblSiteTableAdapter
                _staView_CYRETRAStblSiteAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblSiteAdapter
        End Get
    End Property
    'view_ClientAllocation
    Private _staView_ClientAllocationAdapter As CBSDataSetTableAdapters.view_ClientAllocationTableAdapter
    ''' <summary>
    ''' The allocation view is filled with FillByLocation. It is the read side of a pair whose write
    ''' side is staClientAllocationAdapter, the one SaveCBSData updates.
    ''' </summary>
    Private ReadOnly Property staView_ClientAllocationAdapter() As CBSDataSetTableAdapters.view_ClientAllocationTableAdapter
        Get
            If _staView_ClientAllocationAdapter Is Nothing Then
                _staView_ClientAllocationAdapter = New CBSDataSetTableAdapters.view_ClientAllocationTableAdapter
                _staView_ClientAllocationAdapter.Connection = MyConnection
            End If
            Return _staView_ClientAllocationAdapter
        End Get
    End Property
    'view_CYRETRAStblClient
    Private _staView_CYRETRAStblClientAdapter As CBSDataSetTableAdapters.view_CYRETRAStblClientTableAdapter
    ''' <summary>
    ''' The client view is filled in full, so the returned dataset lists every client even though
    ''' allocations are limited to one location.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblClientAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblClientTableAdapter
        Get
            If _staView_CYRETRAStblClientAdapter Is Nothing Then
                _staView_CYRETRAStblClientAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblClientTableAdapter
                _staView_CYRETRAStblClientAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblClientAdapter
        End Get
    End Property
    'view_CYRETRAStblClientType
    Private _staView_CYRETRAStblClientTypeAdapter As CBSDataSetTableAdapters.view_CYRETRAStblClientTypeTableAdapter
    ''' <summary>
    ''' The client-type view is filled in full by GetBaseCBSDataSet. It is not updated or enrolled
    ''' anywhere in this class.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblClientTypeAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblClientTypeTableAdapter
        Get
            If _staView_CYRETRAStblClientTypeAdapter Is Nothing Then
                _staView_CYRETRAStblClientTypeAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblClientTypeTableAdapter
                _staView_CYRETRAStblClientTypeAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblClientTypeAdapter
        End Get
    End Property
    'view_ExtensionAllocation
    Private _staView_ExtensionAllocationAdapter As CBSDataSetTableAdapters.view_ExtensionAllocationTableAdapter
    ''' <summary>
    ''' The extension allocation view is filled per location. Its write-side counterpart is
    ''' staExtensionAllocationAdapter.
    ''' </summary>
    Private ReadOnly Property staView_ExtensionAllocationAdapter() As CBSDataSetTableAdapters.view_ExtensionAllocationTableAdapter
        Get
            If _staView_ExtensionAllocationAdapter Is Nothing Then
                _staView_ExtensionAllocationAdapter = New CBSDataSetTableAdapters.view_ExtensionAllocationTableAdapter
                _staView_ExtensionAllocationAdapter.Connection = MyConnection
            End If
            Return _staView_ExtensionAllocationAdapter
        End Get
    End Property
    'view_CYRETRAStblBillingPeriod
    Private _staView_CYRETRAStblBillingPeriod As CBSDataSetTableAdapters.view_CYRETRAStblBillingPeriodTableAdapter
    ''' <summary>
    ''' This property and its field drop the Adapter suffix the others carry. Search by these exact
    ''' names when editing.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblBillingPeriod() As CBSDataSetTableAdapters.view_CYRETRAStblBillingPeriodTableAdapter
        Get
            ' The billing-period view is read in full by GetBaseCBSDataSet through this
            ' suffix-less property. No save method touches it.
            If _staView_CYRETRAStblBillingPeriod Is Nothing Then
                _staView_CYRETRAStblBillingPeriod = New CBSDataSetTableAdapters.view_CYRETRAStblBillingPeriodTableAdapter
                _staView_CYRETRAStblBillingPeriod.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblBillingPeriod
        End Get
    End Property
    'view_CYRETRAStblUser
    Private _staView_CYRETRAStblUserAdapter As CBSDataSetTableAdapters.view_CYRETRAStblUserTableAdapter
    ''' <summary>
    ''' The user view has two uses here: a full Fill in GetBaseCBSDataSet and
    ''' FillByUsernameAndPassword in Login. Each fills its own new CBSDataSet, so the two reads
    ''' never share rows.
    ''' </summary>
    Private ReadOnly Property staView_CYRETRAStblUserAdapter() As CBSDataSetTableAdapters.view_CYRETRAStblUserTableAdapter
        Get
            If _staView_CYRETRAStblUserAdapter Is Nothing Then
                _staView_CYRETRAStblUserAdapter = New CBSDataSetTableAdapters.view_CYRETRAStblUserTableAdapter
                _staView_CYRETRAStblUserAdapter.Connection = MyConnection
            End If
            Return _staView_CYRETRAStblUserAdapter
        End Get
    End Property
    'view_MELDATIXExtension
    Private _staView_MELDATIXExtensionAdapter As CBSDataSetTableAdapters.view_MELDATIXExtensionTableAdapter
    ''' <summary>
    ''' This extension view is filled per location in GetBaseCBSDataSet and is never written back.
    ''' </summary>
    Private ReadOnly Property staView_MELDATIXExtensionAdapter() As CBSDataSetTableAdapters.view_MELDATIXExtensionTableAdapter
        Get
            If _staView_MELDATIXExtensionAdapter Is Nothing Then
                _staView_MELDATIXExtensionAdapter = New CBSDataSetTableAdapters.view_MELDATIXExtensionTableAdapter
                _staView_MELDATIXExtensionAdapter.Connection = MyConnection
            End If
            Return _staView_MELDATIXExtensionAdapter
        End Get
    End Property
    'view_FreeTrialExtensionAllocation
    Private _staView_FreeTrialExtensionAllocationAdapter As CBSDataSetTableAdapters.view_FreeTrialExtensionAllocationTableAdapter
    ''' <summary>
    ''' The free-trial allocation view is filled per location. It is neither updated nor enrolled in
    ''' any transaction here.
    ''' </summary>
    Private ReadOnly Property staView_FreeTrialExtensionAllocationAdapter() As CBSDataSetTableAdapters.view_FreeTrialExtensionAllocationTableAdapter
        Get
            If _staView_FreeTrialExtensionAllocationAdapter Is Nothing Then
                _staView_FreeTrialExtensionAllocationAdapter = New CBSDataSetTableAdapters.view_FreeTrialExtensionAllocationTableAdapter
                _staView_FreeTrialExtensionAllocationAdapter.Connection = MyConnection
            End If
            Return _staView_FreeTrialExtensionAllocationAdapter
        End Get
    End Property
    'view_ZALDEZOTeamAllocation
    Private _staView_ZALDEZOTeamAllocationAdapter As CBSDataSetTableAdapters.view_ZALDEZOTeamAllocationTableAdapter
    ''' <summary>
    ''' The team allocation view is filled per location and is read-only in this class.
    ''' </summary>
    Private ReadOnly Property staView_ZALDEZOTeamAllocationAdapter() As CBSDataSetTableAdapters.view_ZALDEZOTeamAllocationTableAdapter
        Get
            If _staView_ZALDEZOTeamAllocationAdapter Is Nothing Then
                _staView_ZALDEZOTeamAllocationAdapter = New CBSDataSetTableAdapters.view_ZALDEZOTeamAllocationTableAdapter
                _staView_ZALDEZOTeamAllocationAdapter.Connection = MyConnection
            End If
            Return _staView_ZALDEZOTeamAllocationAdapter
        End Get
    End Property
    'tblRegionPrefix
    Private _staRegionPrefixAdapter As CBSDataSetTableAdapters.tblRegionPrefixTableAdapter
    ''' <summary>
    ''' Region prefixes are filled in full, updated by SaveCBSData and enrolled in BeginTransaction.
    ''' A change to any region prefix row is saved, not only rows tied to one location.
    ''' </summary>
    Private ReadOnly Property staRegionPrefixAdapter() As CBSDataSetTableAdapters.tblRegionPrefixTableAdapter
        Get
            If _staRegionPrefixAdapter Is Nothing Then
                _staRegionPrefixAdapter = New CBSDataSetTableAdapters.tblRegionPrefixTableAdapter
                _staRegionPrefixAdapter.Connection = MyConnection
            End If
            Return _staRegionPrefixAdapter
        End Get
    End Property
    'tblAreaPrefix
    Private _staAreaPrefixAdapter As CBSDataSetTableAdapters.tblAreaPrefixTableAdapter
    ''' <summary>
    ''' Area prefixes follow the same route as region prefixes: full Fill, Update in SaveCBSData,
    ''' enrollment in BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staAreaPrefixAdapter() As CBSDataSetTableAdapters.tblAreaPrefixTableAdapter
        Get
            If _staAreaPrefixAdapter Is Nothing Then
                _staAreaPrefixAdapter = New CBSDataSetTableAdapters.tblAreaPrefixTableAdapter
                _staAreaPrefixAdapter.Connection = MyConnection
            End If
            Return _staAreaPrefixAdapter
        End Get
    End Property
    'tblISOCountry
    Private _staISOCountryAdapter As CBSDataSetTableAdapters.tblISOCountryTableAdapter
    ''' <summary>
    ''' ISO countries are filled in full. This is the first adapter enrolled in BeginTransaction and
    ''' among the first updated in SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staISOCountryAdapter() As CBSDataSetTableAdapters.tblISOCountryTableAdapter
        Get
            If _staISOCountryAdapter Is Nothing Then
                _staISOCountryAdapter = New CBSDataSetTableAdapters.tblISOCountryTableAdapter
                _staISOCountryAdapter.Connection = MyConnection
            End If
            Return _staISOCountryAdapter
        End Get
    End Property
    'tblArea
    Private _staAreaAdapter As CBSDataSetTableAdapters.tblAreaTableAdapter
    ''' <summary>
    ''' Areas are read in full and written back by SaveCBSData inside its transaction.
    ''' </summary>
    Private ReadOnly Property staAreaAdapter() As CBSDataSetTableAdapters.tblAreaTableAdapter
        Get
            If _staAreaAdapter Is Nothing Then
                _staAreaAdapter = New CBSDataSetTableAdapters.tblAreaTableAdapter
                _staAreaAdapter.Connection = MyConnection
            End If
            Return _staAreaAdapter
        End Get
    End Property
    'tblBillingType
    Private _staBillingTypeAdapter As CBSDataSetTableAdapters.tblBillingTypeTableAdapter
    ''' <summary>
    ''' Billing types are filled in full, updated in SaveCBSData and enrolled in BeginTransaction.
    ''' The call side keeps a separate stamp table for them, staBillingTypeStampAdapter.
    ''' </summary>
    Private ReadOnly Property staBillingTypeAdapter() As CBSDataSetTableAdapters.tblBillingTypeTableAdapter
        Get
            If _staBillingTypeAdapter Is Nothing Then
                _staBillingTypeAdapter = New CBSDataSetTableAdapters.tblBillingTypeTableAdapter
                _staBillingTypeAdapter.Connection = MyConnection
            End If
            Return _staBillingTypeAdapter
        End Get
    End Property
    'tblNationalCallType
    Private _staNationalCallTypeAdapter As CBSDataSetTableAdapters.tblNationalCallTypeTableAdapter
    ''' <summary>
    ''' National call types are filled per location, and SaveCBSData writes them back through the
    ''' same adapter.
    ''' </summary>
    Private ReadOnly Property staNationalCallTypeAdapter() As CBSDataSetTableAdapters.tblNationalCallTypeTableAdapter
        Get
            If _staNationalCallTypeAdapter Is Nothing Then
                _staNationalCallTypeAdapter = New CBSDataSetTableAdapters.tblNationalCallTypeTableAdapter
                _staNationalCallTypeAdapter.Connection = MyConnection
            End If
            Return _staNationalCallTypeAdapter
        End Get
    End Property
    'tblNationalService
    Private _staNationalServiceAdapter As CBSDataSetTableAdapters.tblNationalServiceTableAdapter
    ''' <summary>
    ''' National services load in full, while their prefixes and location services load per
    ''' location. All three are updated in SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staNationalServiceAdapter() As CBSDataSetTableAdapters.tblNationalServiceTableAdapter
        Get
            If _staNationalServiceAdapter Is Nothing Then
                _staNationalServiceAdapter = New CBSDataSetTableAdapters.tblNationalServiceTableAdapter
                _staNationalServiceAdapter.Connection = MyConnection
            End If
            Return _staNationalServiceAdapter
        End Get
    End Property
    'tblNationalServicePrefix
    Private _staNationalServicePrefixAdapter As CBSDataSetTableAdapters.tblNationalServicePrefixTableAdapter
    ''' <summary>
    ''' National service prefixes are filled by location. The adapter is updated in SaveCBSData and
    ''' enrolled in BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staNationalServicePrefixAdapter() As CBSDataSetTableAdapters.tblNationalServicePrefixTableAdapter
        Get
            If _staNationalServicePrefixAdapter Is Nothing Then
                _staNationalServicePrefixAdapter = New CBSDataSetTableAdapters.tblNationalServicePrefixTableAdapter
                _staNationalServicePrefixAdapter.Connection = MyConnection
            End If
            Return _staNationalServicePrefixAdapter
        End Get
    End Property
    'tblLocationService
    Private _staLocationServiceAdapter As CBSDataSetTableAdapters.tblLocationServiceTableAdapter
    ''' <summary>
    ''' Location services are filled per location and updated by SaveCBSData inside its transaction.
    ''' </summary>
    Private ReadOnly Property staLocationServiceAdapter() As CBSDataSetTableAdapters.tblLocationServiceTableAdapter
        Get
            If _staLocationServiceAdapter Is Nothing Then
                _staLocationServiceAdapter = New CBSDataSetTableAdapters.tblLocationServiceTableAdapter
                _staLocationServiceAdapter.Connection = MyConnection
            End If
            Return _staLocationServiceAdapter
        End Get
    End Property
    'tblObretroPrefix
    Private _staObretroPrefixAdapter As CBSDataSetTableAdapters.tblObretroPrefixTableAdapter
    ''' <summary>
    ''' These prefixes are filled in full and updated by SaveCBSData. Their per-period copy lives in
    ''' tblObretroPrefixStamp, handled by staObretroPrefixStampAdapter.
    ''' </summary>
    Private ReadOnly Property staObretroPrefixAdapter() As CBSDataSetTableAdapters.tblObretroPrefixTableAdapter
        Get
            If _staObretroPrefixAdapter Is Nothing Then
                _staObretroPrefixAdapter = New CBSDataSetTableAdapters.tblObretroPrefixTableAdapter
                _staObretroPrefixAdapter.Connection = MyConnection
            End If
            Return _staObretroPrefixAdapter
        End Get
    End Property
    'tblTimeBandType
    Private _staTimeBandTypeAdapter As CBSDataSetTableAdapters.tblTimeBandTypeTableAdapter
    ''' <summary>
    ''' Time band types load in full, unlike time bands, which load per location. Both are updated
    ''' by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staTimeBandTypeAdapter() As CBSDataSetTableAdapters.tblTimeBandTypeTableAdapter
        Get
            If _staTimeBandTypeAdapter Is Nothing Then
                _staTimeBandTypeAdapter = New CBSDataSetTableAdapters.tblTimeBandTypeTableAdapter
                _staTimeBandTypeAdapter.Connection = MyConnection
            End If
            Return _staTimeBandTypeAdapter
        End Get
    End Property
    'tblCBSUser
    Private _staCBSUserAdapter As CBSDataSetTableAdapters.tblCBSUserTableAdapter
    ''' <summary>
    ''' This adapter has three uses: a full Fill in GetBaseCBSDataSet, FillByUsername in Login, and
    ''' Update in SaveCBSData inside the transaction.
    ''' </summary>
    Private ReadOnly Property staCBSUserAdapter() As CBSDataSetTableAdapters.tblCBSUserTableAdapter
        Get
            If _staCBSUserAdapter Is Nothing Then
                _staCBSUserAdapter = New CBSDataSetTableAdapters.tblCBSUserTableAdapter
                _staCBSUserAdapter.Connection = MyConnection
            End If
            Return _staCBSUserAdapter
        End Get
    End Property
    'tblInternationalDialPrefix
    Private _staInternationalDialPrefixAdapter As CBSDataSetTableAdapters.tblInternationalDialPrefixTableAdapter
    ''' <summary>
    ''' International dial prefixes are filled per location and written back by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staInternationalDialPrefixAdapter() As CBSDataSetTableAdapters.tblInternationalDialPrefixTableAdapter
        Get
            If _staInternationalDialPrefixAdapter Is Nothing Then
                _staInternationalDialPrefixAdapter = New CBSDataSetTableAdapters.tblInternationalDialPrefixTableAdapter
                _staInternationalDialPrefixAdapter.Connection = MyConnection
            End If
            Return _staInternationalDialPrefixAdapter
        End Get
    End Property
    'tblNationalPrefix
    Private _staNationalPrefixAdapter As CBSDataSetTableAdapters.tblNationalPrefixTableAdapter
    ''' <summary>
    ''' National prefixes are filled per location, updated in SaveCBSData and enrolled in
    ''' BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staNationalPrefixAdapter() As CBSDataSetTableAdapters.tblNationalPrefixTableAdapter
        Get
            If _staNationalPrefixAdapter Is Nothing Then
                _staNationalPrefixAdapter = New CBSDataSetTableAdapters.tblNationalPrefixTableAdapter
                _staNationalPrefixAdapter.Connection = MyConnection
            End If
            Return _staNationalPrefixAdapter
        End Get
    End Property
    'tblNationalRate
    Private _staNationalRateAdapter As CBSDataSetTableAdapters.tblNationalRateTableAdapter
    ''' <summary>
    ''' National rates are filled per location. Like every rate adapter here, the adapter is updated
    ''' by SaveCBSData inside one transaction.
    ''' </summary>
    Private ReadOnly Property staNationalRateAdapter() As CBSDataSetTableAdapters.tblNationalRateTableAdapter
        Get
            If _staNationalRateAdapter Is Nothing Then
                _staNationalRateAdapter = New CBSDataSetTableAdapters.tblNationalRateTableAdapter
                _staNationalRateAdapter.Connection = MyConnection
            End If
            Return _staNationalRateAdapter
        End Get
    End Property
    'tblNationalServiceRate
    Private _staNationalServiceRateAdapter As CBSDataSetTableAdapters.tblNationalServiceRateTableAdapter
    ''' <summary>
    ''' National service rates are filled per location and updated by SaveCBSData. The custom
    ''' variant has its own adapter below.
    ''' </summary>
    Private ReadOnly Property staNationalServiceRateAdapter() As CBSDataSetTableAdapters.tblNationalServiceRateTableAdapter
        Get
            If _staNationalServiceRateAdapter Is Nothing Then
                _staNationalServiceRateAdapter = New CBSDataSetTableAdapters.tblNationalServiceRateTableAdapter
                _staNationalServiceRateAdapter.Connection = MyConnection
            End If
            Return _staNationalServiceRateAdapter
        End Get
    End Property
    'tblLocationServiceRate
    Private _staLocationServiceRateAdapter As CBSDataSetTableAdapters.tblLocationServiceRateTableAdapter
    ''' <summary>
    ''' Location service rates are filled per location and written back by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staLocationServiceRateAdapter() As CBSDataSetTableAdapters.tblLocationServiceRateTableAdapter
        Get
            If _staLocationServiceRateAdapter Is Nothing Then
                _staLocationServiceRateAdapter = New CBSDataSetTableAdapters.tblLocationServiceRateTableAdapter
                _staLocationServiceRateAdapter.Connection = MyConnection
            End If
            Return _staLocationServiceRateAdapter
        End Get
    End Property
    'tblCountryRate
    Private _staCountryRateAdapter As CBSDataSetTableAdapters.tblCountryRateTableAdapter
    ''' <summary>
    ''' Country rates are filled per location, updated by SaveCBSData and enrolled in
    ''' BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staCountryRateAdapter() As CBSDataSetTableAdapters.tblCountryRateTableAdapter
        Get
            If _staCountryRateAdapter Is Nothing Then
                _staCountryRateAdapter = New CBSDataSetTableAdapters.tblCountryRateTableAdapter
                _staCountryRateAdapter.Connection = MyConnection
            End If
            Return _staCountryRateAdapter
        End Get
    End Property
    'tblAreaRate
    Private _staAreaRateAdapter As CBSDataSetTableAdapters.tblAreaRateTableAdapter
    ''' <summary>
    ''' Area rates are filled per location and updated by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staAreaRateAdapter() As CBSDataSetTableAdapters.tblAreaRateTableAdapter
        Get
            If _staAreaRateAdapter Is Nothing Then
                _staAreaRateAdapter = New CBSDataSetTableAdapters.tblAreaRateTableAdapter
                _staAreaRateAdapter.Connection = MyConnection
            End If
            Return _staAreaRateAdapter
        End Get
    End Property
    'tblTimeBand
    Private _staTimeBandAdapter As CBSDataSetTableAdapters.tblTimeBandTableAdapter
    ''' <summary>
    ''' Time bands are filled per location, while time band types are filled in full. SaveCBSData
    ''' updates time bands just before the rate tables.
    ''' </summary>
    Private ReadOnly Property staTimeBandAdapter() As CBSDataSetTableAdapters.tblTimeBandTableAdapter
        Get
            If _staTimeBandAdapter Is Nothing Then
                _staTimeBandAdapter = New CBSDataSetTableAdapters.tblTimeBandTableAdapter
                _staTimeBandAdapter.Connection = MyConnection
            End If
            Return _staTimeBandAdapter
        End Get
    End Property
    'tblNationalCustomRate
    Private _staNationalCustomRateAdapter As CBSDataSetTableAdapters.tblNationalCustomRateTableAdapter
    ''' <summary>
    ''' Each custom-rate adapter sits next to its base-rate adapter in the Fill list, the Update
    ''' list and the enrollment list. This one pairs with staNationalRateAdapter.
    ''' </summary>
    Private ReadOnly Property staNationalCustomRateAdapter() As CBSDataSetTableAdapters.tblNationalCustomRateTableAdapter
        Get
            If _staNationalCustomRateAdapter Is Nothing Then
                _staNationalCustomRateAdapter = New CBSDataSetTableAdapters.tblNationalCustomRateTableAdapter
                _staNationalCustomRateAdapter.Connection = MyConnection
            End If
            Return _staNationalCustomRateAdapter
        End Get
    End Property
    'tblNationalServiceCustomRate
    Private _staNationalServiceCustomRateAdapter As CBSDataSetTableAdapters.tblNationalServiceCustomRateTableAdapter
    ''' <summary>
    ''' Pairs with staNationalServiceRateAdapter: filled per location, updated by SaveCBSData,
    ''' enrolled in BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staNationalServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblNationalServiceCustomRateTableAdapter
        Get
            If _staNationalServiceCustomRateAdapter Is Nothing Then
                _staNationalServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblNationalServiceCustomRateTableAdapter
                _staNationalServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staNationalServiceCustomRateAdapter
        End Get
    End Property
    'tblLocationServiceCustomRate
    Private _staLocationServiceCustomRateAdapter As CBSDataSetTableAdapters.tblLocationServiceCustomRateTableAdapter
    ''' <summary>
    ''' Pairs with staLocationServiceRateAdapter and follows the same per-location Fill and
    ''' transactional Update.
    ''' </summary>
    Private ReadOnly Property staLocationServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblLocationServiceCustomRateTableAdapter
        Get
            If _staLocationServiceCustomRateAdapter Is Nothing Then
                _staLocationServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblLocationServiceCustomRateTableAdapter
                _staLocationServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staLocationServiceCustomRateAdapter
        End Get
    End Property
    'tblCountryCustomRate
    Private _staCountryCustomRateAdapter As CBSDataSetTableAdapters.tblCountryCustomRateTableAdapter
    ''' <summary>
    ''' Pairs with staCountryRateAdapter: filled per location and updated in SaveCBSData right after
    ''' the base country rates.
    ''' </summary>
    Private ReadOnly Property staCountryCustomRateAdapter() As CBSDataSetTableAdapters.tblCountryCustomRateTableAdapter
        Get
            If _staCountryCustomRateAdapter Is Nothing Then
                _staCountryCustomRateAdapter = New CBSDataSetTableAdapters.tblCountryCustomRateTableAdapter
                _staCountryCustomRateAdapter.Connection = MyConnection
            End If
            Return _staCountryCustomRateAdapter
        End Get
    End Property
    'tblAreaCustomRate
    Private _staAreaCustomRateAdapter As CBSDataSetTableAdapters.tblAreaCustomRateTableAdapter
    ''' <summary>
    ''' Pairs with staAreaRateAdapter. Its Update is the last rate update before the markup and
    ''' minimum tables.
    ''' </summary>
    Private ReadOnly Property staAreaCustomRateAdapter() As CBSDataSetTableAdapters.tblAreaCustomRateTableAdapter
        Get
            If _staAreaCustomRateAdapter Is Nothing Then
                _staAreaCustomRateAdapter = New CBSDataSetTableAdapters.tblAreaCustomRateTableAdapter
                _staAreaCustomRateAdapter.Connection = MyConnection
            End If
            Return _staAreaCustomRateAdapter
        End Get
    End Property
    'tblLocationBillingTypeMarkup
    Private _staLocationBillingTypeMarkupAdapter As CBSDataSetTableAdapters.tblLocationBillingTypeMarkupTableAdapter
    ''' <summary>
    ''' Location markups per billing type are filled per location and updated by SaveCBSData.
    ''' Package, client and extension markups use their own adapters.
    ''' </summary>
    Private ReadOnly Property staLocationBillingTypeMarkupAdapter() As CBSDataSetTableAdapters.tblLocationBillingTypeMarkupTableAdapter
        Get
            If _staLocationBillingTypeMarkupAdapter Is Nothing Then
                _staLocationBillingTypeMarkupAdapter = New CBSDataSetTableAdapters.tblLocationBillingTypeMarkupTableAdapter
                _staLocationBillingTypeMarkupAdapter.Connection = MyConnection
            End If
            Return _staLocationBillingTypeMarkupAdapter
        End Get
    End Property
    'tblGlobalDialDiscount
    Private _staGlobalDialDiscountAdapter As CBSDataSetTableAdapters.tblGlobalDialDiscountTableAdapter
    ''' <summary>
    ''' This discount table is filled per location and updated by SaveCBSData. Its per-period copy
    ''' is handled by staGlobalDialDiscountStampAdapter.
    ''' </summary>
    Private ReadOnly Property staGlobalDialDiscountAdapter() As CBSDataSetTableAdapters.tblGlobalDialDiscountTableAdapter
        Get
            If _staGlobalDialDiscountAdapter Is Nothing Then
                _staGlobalDialDiscountAdapter = New CBSDataSetTableAdapters.tblGlobalDialDiscountTableAdapter
                _staGlobalDialDiscountAdapter.Connection = MyConnection
            End If
            Return _staGlobalDialDiscountAdapter
        End Get
    End Property
    'tblMinimumCallCharge
    Private _stalMinimumCallChargeAdapter As CBSDataSetTableAdapters.tblMinimumCallChargeTableAdapter
    ''' <summary>
    ''' The backing field is _stalMinimumCallChargeAdapter, while the property is
    ''' staMinimumCallChargeAdapter. Edits to this property must use that field name.
    ''' </summary>
    Private ReadOnly Property staMinimumCallChargeAdapter() As CBSDataSetTableAdapters.tblMinimumCallChargeTableAdapter
        Get
            ' Minimum call charges are filled per location and updated by SaveCBSData. The stamp
            ' copy is handled by staMinimumCallChargeStampAdapter.
            If _stalMinimumCallChargeAdapter Is Nothing Then
                _stalMinimumCallChargeAdapter = New CBSDataSetTableAdapters.tblMinimumCallChargeTableAdapter
                _stalMinimumCallChargeAdapter.Connection = MyConnection
            End If
            Return _stalMinimumCallChargeAdapter
        End Get
    End Property
    'tblMinimumCallDuration
    Private _staMinimumCallDurationAdapter As CBSDataSetTableAdapters.tblMinimumCallDurationTableAdapter
    ''' <summary>
    ''' Minimum call durations are filled per location and updated by SaveCBSData. They are the last
    ''' location-level table before the package tables.
    ''' </summary>
    Private ReadOnly Property staMinimumCallDurationAdapter() As CBSDataSetTableAdapters.tblMinimumCallDurationTableAdapter
        Get
            If _staMinimumCallDurationAdapter Is Nothing Then
                _staMinimumCallDurationAdapter = New CBSDataSetTableAdapters.tblMinimumCallDurationTableAdapter
                _staMinimumCallDurationAdapter.Connection = MyConnection
            End If
            Return _staMinimumCallDurationAdapter
        End Get
    End Property
    'tblPackage
    Private _staPackageAdapter As CBSDataSetTableAdapters.tblPackageTableAdapter
    ''' <summary>
    ''' No method in this class fills tblPackage. The adapter is created when BeginTransaction
    ''' enrolls it or when SaveCBSData updates it, and it writes whatever package rows the caller
    ''' put in the dataset.
    ''' </summary>
    Private ReadOnly Property staPackageAdapter() As CBSDataSetTableAdapters.tblPackageTableAdapter
        Get
            If _staPackageAdapter Is Nothing Then
                _staPackageAdapter = New CBSDataSetTableAdapters.tblPackageTableAdapter
                _staPackageAdapter.Connection = MyConnection
            End If
            Return _staPackageAdapter
        End Get
    End Property
    'tblPackageBillingTypeMarkup
    Private _staPackageBillingTypeMarkupAdapter As CBSDataSetTableAdapters.tblPackageBillingTypeMarkupTableAdapter
    ''' <summary>
    ''' Package markups follow the package pattern: never filled here, enrolled in BeginTransaction,
    ''' updated by SaveCBSData after tblPackage.
    ''' </summary>
    Private ReadOnly Property staPackageBillingTypeMarkupAdapter() As CBSDataSetTableAdapters.tblPackageBillingTypeMarkupTableAdapter
        Get
            If _staPackageBillingTypeMarkupAdapter Is Nothing Then
                _staPackageBillingTypeMarkupAdapter = New CBSDataSetTableAdapters.tblPackageBillingTypeMarkupTableAdapter
                _staPackageBillingTypeMarkupAdapter.Connection = MyConnection
            End If
            Return _staPackageBillingTypeMarkupAdapter
        End Get
    End Property
    'tblPackageGroupDiscount
    Private _staPackageGroupDiscountAdapter As CBSDataSetTableAdapters.tblPackageGroupDiscountTableAdapter
    ''' <summary>
    ''' Package group discounts are written only through SaveCBSData. No Fill for them exists in
    ''' this class.
    ''' </summary>
    Private ReadOnly Property staPackageGroupDiscountAdapter() As CBSDataSetTableAdapters.tblPackageGroupDiscountTableAdapter
        Get
            If _staPackageGroupDiscountAdapter Is Nothing Then
                _staPackageGroupDiscountAdapter = New CBSDataSetTableAdapters.tblPackageGroupDiscountTableAdapter
                _staPackageGroupDiscountAdapter.Connection = MyConnection
            End If
            Return _staPackageGroupDiscountAdapter
        End Get
    End Property
    'tblPackageMultiCallPlan
    Private _staPackageMultiCallPlanAdapter As CBSDataSetTableAdapters.tblPackageMultiCallPlanTableAdapter
    ''' <summary>
    ''' Package multi-call plans are not filled here. SaveCBSData updates them inside the
    ''' transaction, just before their billing-type rows.
    ''' </summary>
    Private ReadOnly Property staPackageMultiCallPlanAdapter() As CBSDataSetTableAdapters.tblPackageMultiCallPlanTableAdapter
        Get
            If _staPackageMultiCallPlanAdapter Is Nothing Then
                _staPackageMultiCallPlanAdapter = New CBSDataSetTableAdapters.tblPackageMultiCallPlanTableAdapter
                _staPackageMultiCallPlanAdapter.Connection = MyConnection
            End If
            Return _staPackageMultiCallPlanAdapter
        End Get
    End Property
    'tblPackageMultiCallPlanBillingType
    Private _staPackageMultiCallPlanBillingTypeAdapter As CBSDataSetTableAdapters.tblPackageMultiCallPlanBillingTypeTableAdapter
    ''' <summary>
    ''' Billing-type rows of package multi-call plans are updated right after the plans themselves.
    ''' </summary>
    Private ReadOnly Property staPackageMultiCallPlanBillingTypeAdapter() As CBSDataSetTableAdapters.tblPackageMultiCallPlanBillingTypeTableAdapter
        Get
            If _staPackageMultiCallPlanBillingTypeAdapter Is Nothing Then
                _staPackageMultiCallPlanBillingTypeAdapter = New CBSDataSetTableAdapters.tblPackageMultiCallPlanBillingTypeTableAdapter
                _staPackageMultiCallPlanBillingTypeAdapter.Connection = MyConnection
            End If
            Return _staPackageMultiCallPlanBillingTypeAdapter
        End Get
    End Property
    'tblPackageCallCapPlan
    Private _staPackageCallCapPlanAdapter As CBSDataSetTableAdapters.tblPackageCallCapPlanTableAdapter
    ''' <summary>
    ''' Package call-cap plans have no Fill here. SaveCBSData updates them with the other package
    ''' tables.
    ''' </summary>
    Private ReadOnly Property staPackageCallCapPlanAdapter() As CBSDataSetTableAdapters.tblPackageCallCapPlanTableAdapter
        Get
            If _staPackageCallCapPlanAdapter Is Nothing Then
                _staPackageCallCapPlanAdapter = New CBSDataSetTableAdapters.tblPackageCallCapPlanTableAdapter
                _staPackageCallCapPlanAdapter.Connection = MyConnection
            End If
            Return _staPackageCallCapPlanAdapter
        End Get
    End Property
    'tblPackageCountryRate
    Private _staPackageCountryRateAdapter As CBSDataSetTableAdapters.tblPackageCountryRateTableAdapter
    ''' <summary>
    ''' Package country rates are never loaded by this class, only written when the caller supplies
    ''' rows.
    ''' </summary>
    Private ReadOnly Property staPackageCountryRateAdapter() As CBSDataSetTableAdapters.tblPackageCountryRateTableAdapter
        Get
            If _staPackageCountryRateAdapter Is Nothing Then
                _staPackageCountryRateAdapter = New CBSDataSetTableAdapters.tblPackageCountryRateTableAdapter
                _staPackageCountryRateAdapter.Connection = MyConnection
            End If
            Return _staPackageCountryRateAdapter
        End Get
    End Property
    'tblPackageCountryCustomRate
    Private _staPackageCountryCustomRateAdapter As CBSDataSetTableAdapters.tblPackageCountryCustomRateTableAdapter
    ''' <summary>
    ''' The package country custom rate is updated right after the package country rate. Neither is
    ''' filled here.
    ''' </summary>
    Private ReadOnly Property staPackageCountryCustomRateAdapter() As CBSDataSetTableAdapters.tblPackageCountryCustomRateTableAdapter
        Get
            If _staPackageCountryCustomRateAdapter Is Nothing Then
                _staPackageCountryCustomRateAdapter = New CBSDataSetTableAdapters.tblPackageCountryCustomRateTableAdapter
                _staPackageCountryCustomRateAdapter.Connection = MyConnection
            End If
            Return _staPackageCountryCustomRateAdapter
        End Get
    End Property
    'tblPackageAreaRate
    Private _staPackageAreaRateAdapter As CBSDataSetTableAdapters.tblPackageAreaRateTableAdapter
    ''' <summary>
    ''' Package area rates follow the same write-only pattern inside SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staPackageAreaRateAdapter() As CBSDataSetTableAdapters.tblPackageAreaRateTableAdapter
        Get
            If _staPackageAreaRateAdapter Is Nothing Then
                _staPackageAreaRateAdapter = New CBSDataSetTableAdapters.tblPackageAreaRateTableAdapter
                _staPackageAreaRateAdapter.Connection = MyConnection
            End If
            Return _staPackageAreaRateAdapter
        End Get
    End Property
    'tblPackageAreaCustomRate
    Private _staPackageAreaCustomRateAdapter As CBSDataSetTableAdapters.tblPackageAreaCustomRateTableAdapter
    ''' <summary>
    ''' Package area custom rates are updated after the package area rates. Enrollment happens in
    ''' the package group of BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staPackageAreaCustomRateAdapter() As CBSDataSetTableAdapters.tblPackageAreaCustomRateTableAdapter
        Get
            If _staPackageAreaCustomRateAdapter Is Nothing Then
                _staPackageAreaCustomRateAdapter = New CBSDataSetTableAdapters.tblPackageAreaCustomRateTableAdapter
                _staPackageAreaCustomRateAdapter.Connection = MyConnection
            End If
            Return _staPackageAreaCustomRateAdapter
        End Get
    End Property
    'tblPackageNationalRate
    Private _staPackageNationalRateAdapter As CBSDataSetTableAdapters.tblPackageNationalRateTableAdapter
    ''' <summary>
    ''' Package national rates have no Fill in this class. Their Update runs in the package block of
    ''' SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staPackageNationalRateAdapter() As CBSDataSetTableAdapters.tblPackageNationalRateTableAdapter
        Get
            If _staPackageNationalRateAdapter Is Nothing Then
                _staPackageNationalRateAdapter = New CBSDataSetTableAdapters.tblPackageNationalRateTableAdapter
                _staPackageNationalRateAdapter.Connection = MyConnection
            End If
            Return _staPackageNationalRateAdapter
        End Get
    End Property
    'tblPackageNationalCustomRate
    Private _staPackageNationalCustomRateAdapter As CBSDataSetTableAdapters.tblPackageNationalCustomRateTableAdapter
    ''' <summary>
    ''' Package national custom rates are written with the other package rate tables, never read
    ''' here.
    ''' </summary>
    Private ReadOnly Property staPackageNationalCustomRateAdapter() As CBSDataSetTableAdapters.tblPackageNationalCustomRateTableAdapter
        Get
            If _staPackageNationalCustomRateAdapter Is Nothing Then
                _staPackageNationalCustomRateAdapter = New CBSDataSetTableAdapters.tblPackageNationalCustomRateTableAdapter
                _staPackageNationalCustomRateAdapter.Connection = MyConnection
            End If
            Return _staPackageNationalCustomRateAdapter
        End Get
    End Property
    'tblPackageNationalServiceRate
    Private _staPackageNationalServiceRateAdapter As CBSDataSetTableAdapters.tblPackageNationalServiceRateTableAdapter
    ''' <summary>
    ''' Package national service rates are enrolled in BeginTransaction and updated by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staPackageNationalServiceRateAdapter() As CBSDataSetTableAdapters.tblPackageNationalServiceRateTableAdapter
        Get
            If _staPackageNationalServiceRateAdapter Is Nothing Then
                _staPackageNationalServiceRateAdapter = New CBSDataSetTableAdapters.tblPackageNationalServiceRateTableAdapter
                _staPackageNationalServiceRateAdapter.Connection = MyConnection
            End If
            Return _staPackageNationalServiceRateAdapter
        End Get
    End Property
    'tblPackageNationalServiceCustomRate
    Private _staPackageNationalServiceCustomRateAdapter As CBSDataSetTableAdapters.tblPackageNationalServiceCustomRateTableAdapter
    ''' <summary>
    ''' Package national service custom rates are write-only in this class, updated inside the save
    ''' transaction.
    ''' </summary>
    Private ReadOnly Property staPackageNationalServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblPackageNationalServiceCustomRateTableAdapter
        Get
            If _staPackageNationalServiceCustomRateAdapter Is Nothing Then
                _staPackageNationalServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblPackageNationalServiceCustomRateTableAdapter
                _staPackageNationalServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staPackageNationalServiceCustomRateAdapter
        End Get
    End Property
    'tblPackageLocationServiceRate
    Private _staPackageLocationServiceRateAdapter As CBSDataSetTableAdapters.tblPackageLocationServiceRateTableAdapter
    ''' <summary>
    ''' Package location service rates are updated in SaveCBSData and have no Fill here.
    ''' </summary>
    Private ReadOnly Property staPackageLocationServiceRateAdapter() As CBSDataSetTableAdapters.tblPackageLocationServiceRateTableAdapter
        Get
            If _staPackageLocationServiceRateAdapter Is Nothing Then
                _staPackageLocationServiceRateAdapter = New CBSDataSetTableAdapters.tblPackageLocationServiceRateTableAdapter
                _staPackageLocationServiceRateAdapter.Connection = MyConnection
            End If
            Return _staPackageLocationServiceRateAdapter
        End Get
    End Property
    'tblPackageLocationServiceCustomRate
    Private _staPackageLocationServiceCustomRateAdapter As CBSDataSetTableAdapters.tblPackageLocationServiceCustomRateTableAdapter
    ''' <summary>
    ''' This is the last package adapter updated and enrolled. The client-level adapters follow it
    ''' in both lists.
    ''' </summary>
    Private ReadOnly Property staPackageLocationServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblPackageLocationServiceCustomRateTableAdapter
        Get
            If _staPackageLocationServiceCustomRateAdapter Is Nothing Then
                _staPackageLocationServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblPackageLocationServiceCustomRateTableAdapter
                _staPackageLocationServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staPackageLocationServiceCustomRateAdapter
        End Get
    End Property
    'tblClientBillingTypeMarkup
    Private _staClientBillingTypeMarkupAdapter As CBSDataSetTableAdapters.tblClientBillingTypeMarkupTableAdapter
    ''' <summary>
    ''' Client markups per billing type are filled per location. They are the first table of the
    ''' client block in both GetBaseCBSDataSet and SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staClientBillingTypeMarkupAdapter() As CBSDataSetTableAdapters.tblClientBillingTypeMarkupTableAdapter
        Get
            If _staClientBillingTypeMarkupAdapter Is Nothing Then
                _staClientBillingTypeMarkupAdapter = New CBSDataSetTableAdapters.tblClientBillingTypeMarkupTableAdapter
                _staClientBillingTypeMarkupAdapter.Connection = MyConnection
            End If
            Return _staClientBillingTypeMarkupAdapter
        End Get
    End Property
    'tblClientGroupDiscount
    Private _staClientGroupDiscountAdapter As CBSDataSetTableAdapters.tblClientGroupDiscountTableAdapter
    ''' <summary>
    ''' Client group discounts are filled per location and updated by SaveCBSData. Their stamp copy
    ''' is handled by staClientGroupDiscountStampAdapter.
    ''' </summary>
    Private ReadOnly Property staClientGroupDiscountAdapter() As CBSDataSetTableAdapters.tblClientGroupDiscountTableAdapter
        Get
            If _staClientGroupDiscountAdapter Is Nothing Then
                _staClientGroupDiscountAdapter = New CBSDataSetTableAdapters.tblClientGroupDiscountTableAdapter
                _staClientGroupDiscountAdapter.Connection = MyConnection
            End If
            Return _staClientGroupDiscountAdapter
        End Get
    End Property
    'tblClientMultiCallPlan
    Private _staClientMultiCallPlanAdapter As CBSDataSetTableAdapters.tblClientMultiCallPlanTableAdapter
    ''' <summary>
    ''' Client multi-call plans are filled per location and updated before their billing-type rows.
    ''' </summary>
    Private ReadOnly Property staClientMultiCallPlanAdapter() As CBSDataSetTableAdapters.tblClientMultiCallPlanTableAdapter
        Get
            If _staClientMultiCallPlanAdapter Is Nothing Then
                _staClientMultiCallPlanAdapter = New CBSDataSetTableAdapters.tblClientMultiCallPlanTableAdapter
                _staClientMultiCallPlanAdapter.Connection = MyConnection
            End If
            Return _staClientMultiCallPlanAdapter
        End Get
    End Property
    'tblClientMultiCallPlanBillingType
    Private _staClientMultiCallPlanBillingTypeAdapter As CBSDataSetTableAdapters.tblClientMultiCallPlanBillingTypeTableAdapter
    ''' <summary>
    ''' Billing-type rows of client multi-call plans are filled per location and updated right after
    ''' the plans.
    ''' </summary>
    Private ReadOnly Property staClientMultiCallPlanBillingTypeAdapter() As CBSDataSetTableAdapters.tblClientMultiCallPlanBillingTypeTableAdapter
        Get
            If _staClientMultiCallPlanBillingTypeAdapter Is Nothing Then
                _staClientMultiCallPlanBillingTypeAdapter = New CBSDataSetTableAdapters.tblClientMultiCallPlanBillingTypeTableAdapter
                _staClientMultiCallPlanBillingTypeAdapter.Connection = MyConnection
            End If
            Return _staClientMultiCallPlanBillingTypeAdapter
        End Get
    End Property
    'tblClientCallCapPlan
    Private _staClientCallCapPlanAdapter As CBSDataSetTableAdapters.tblClientCallCapPlanTableAdapter
    ''' <summary>
    ''' Client call-cap plans are filled per location, updated by SaveCBSData and enrolled in
    ''' BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staClientCallCapPlanAdapter() As CBSDataSetTableAdapters.tblClientCallCapPlanTableAdapter
        Get
            If _staClientCallCapPlanAdapter Is Nothing Then
                _staClientCallCapPlanAdapter = New CBSDataSetTableAdapters.tblClientCallCapPlanTableAdapter
                _staClientCallCapPlanAdapter.Connection = MyConnection
            End If
            Return _staClientCallCapPlanAdapter
        End Get
    End Property
    'tblClientCountryRate
    Private _staClientCountryRateAdapter As CBSDataSetTableAdapters.tblClientCountryRateTableAdapter
    ''' <summary>
    ''' Client country rates are filled per location and updated in the client block of SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staClientCountryRateAdapter() As CBSDataSetTableAdapters.tblClientCountryRateTableAdapter
        Get
            If _staClientCountryRateAdapter Is Nothing Then
                _staClientCountryRateAdapter = New CBSDataSetTableAdapters.tblClientCountryRateTableAdapter
                _staClientCountryRateAdapter.Connection = MyConnection
            End If
            Return _staClientCountryRateAdapter
        End Get
    End Property
    'tblClientCountryCustomRate
    Private _staClientCountryCustomRateAdapter As CBSDataSetTableAdapters.tblClientCountryCustomRateTableAdapter
    ''' <summary>
    ''' Client country custom rates pair with staClientCountryRateAdapter in every list.
    ''' </summary>
    Private ReadOnly Property staClientCountryCustomRateAdapter() As CBSDataSetTableAdapters.tblClientCountryCustomRateTableAdapter
        Get
            If _staClientCountryCustomRateAdapter Is Nothing Then
                _staClientCountryCustomRateAdapter = New CBSDataSetTableAdapters.tblClientCountryCustomRateTableAdapter
                _staClientCountryCustomRateAdapter.Connection = MyConnection
            End If
            Return _staClientCountryCustomRateAdapter
        End Get
    End Property
    'tblClientAreaRate
    Private _staClientAreaRateAdapter As CBSDataSetTableAdapters.tblClientAreaRateTableAdapter
    ''' <summary>
    ''' Client area rates are filled per location and written back inside the save transaction.
    ''' </summary>
    Private ReadOnly Property staClientAreaRateAdapter() As CBSDataSetTableAdapters.tblClientAreaRateTableAdapter
        Get
            If _staClientAreaRateAdapter Is Nothing Then
                _staClientAreaRateAdapter = New CBSDataSetTableAdapters.tblClientAreaRateTableAdapter
                _staClientAreaRateAdapter.Connection = MyConnection
            End If
            Return _staClientAreaRateAdapter
        End Get
    End Property
    'tblClientAreaCustomRate
    Private _staClientAreaCustomRateAdapter As CBSDataSetTableAdapters.tblClientAreaCustomRateTableAdapter
    ''' <summary>
    ''' Client area custom rates pair with staClientAreaRateAdapter and follow the same route.
    ''' </summary>
    Private ReadOnly Property staClientAreaCustomRateAdapter() As CBSDataSetTableAdapters.tblClientAreaCustomRateTableAdapter
        Get
            If _staClientAreaCustomRateAdapter Is Nothing Then
                _staClientAreaCustomRateAdapter = New CBSDataSetTableAdapters.tblClientAreaCustomRateTableAdapter
                _staClientAreaCustomRateAdapter.Connection = MyConnection
            End If
            Return _staClientAreaCustomRateAdapter
        End Get
    End Property
    'tblClientNationalRate
    Private _staClientNationalRateAdapter As CBSDataSetTableAdapters.tblClientNationalRateTableAdapter
    ''' <summary>
    ''' Client national rates are filled per location and updated by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staClientNationalRateAdapter() As CBSDataSetTableAdapters.tblClientNationalRateTableAdapter
        Get
            If _staClientNationalRateAdapter Is Nothing Then
                _staClientNationalRateAdapter = New CBSDataSetTableAdapters.tblClientNationalRateTableAdapter
                _staClientNationalRateAdapter.Connection = MyConnection
            End If
            Return _staClientNationalRateAdapter
        End Get
    End Property
    'tblClientNationalCustomRate
    Private _staClientNationalCustomRateAdapter As CBSDataSetTableAdapters.tblClientNationalCustomRateTableAdapter
    ''' <summary>
    ''' Client national custom rates pair with staClientNationalRateAdapter.
    ''' </summary>
    Private ReadOnly Property staClientNationalCustomRateAdapter() As CBSDataSetTableAdapters.tblClientNationalCustomRateTableAdapter
        Get
            If _staClientNationalCustomRateAdapter Is Nothing Then
                _staClientNationalCustomRateAdapter = New CBSDataSetTableAdapters.tblClientNationalCustomRateTableAdapter
                _staClientNationalCustomRateAdapter.Connection = MyConnection
            End If
            Return _staClientNationalCustomRateAdapter
        End Get
    End Property
    'tblClientNationalServiceRate
    Private _staClientNationalServiceRateAdapter As CBSDataSetTableAdapters.tblClientNationalServiceRateTableAdapter
    ''' <summary>
    ''' Client national service rates are filled per location, updated by SaveCBSData and enrolled
    ''' in BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staClientNationalServiceRateAdapter() As CBSDataSetTableAdapters.tblClientNationalServiceRateTableAdapter
        Get
            If _staClientNationalServiceRateAdapter Is Nothing Then
                _staClientNationalServiceRateAdapter = New CBSDataSetTableAdapters.tblClientNationalServiceRateTableAdapter
                _staClientNationalServiceRateAdapter.Connection = MyConnection
            End If
            Return _staClientNationalServiceRateAdapter
        End Get
    End Property
    'tblClientNationalServiceCustomRate
    Private _staClientNationalServiceCustomRateAdapter As CBSDataSetTableAdapters.tblClientNationalServiceCustomRateTableAdapter
    ''' <summary>
    ''' Client national service custom rates pair with the client national service rates.
    ''' </summary>
    Private ReadOnly Property staClientNationalServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblClientNationalServiceCustomRateTableAdapter
        Get
            If _staClientNationalServiceCustomRateAdapter Is Nothing Then
                _staClientNationalServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblClientNationalServiceCustomRateTableAdapter
                _staClientNationalServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staClientNationalServiceCustomRateAdapter
        End Get
    End Property
    'tblClientLocationServiceRate
    Private _staClientLocationServiceRateAdapter As CBSDataSetTableAdapters.tblClientLocationServiceRateTableAdapter
    ''' <summary>
    ''' Client location service rates are filled per location and updated in the client block.
    ''' </summary>
    Private ReadOnly Property staClientLocationServiceRateAdapter() As CBSDataSetTableAdapters.tblClientLocationServiceRateTableAdapter
        Get
            If _staClientLocationServiceRateAdapter Is Nothing Then
                _staClientLocationServiceRateAdapter = New CBSDataSetTableAdapters.tblClientLocationServiceRateTableAdapter
                _staClientLocationServiceRateAdapter.Connection = MyConnection
            End If
            Return _staClientLocationServiceRateAdapter
        End Get
    End Property
    'tblClientLocationServiceCustomRate
    Private _staClientLocationServiceCustomRateAdapter As CBSDataSetTableAdapters.tblClientLocationServiceCustomRateTableAdapter
    ''' <summary>
    ''' This is the last client-level adapter in the Fill, Update and enrollment lists.
    ''' </summary>
    Private ReadOnly Property staClientLocationServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblClientLocationServiceCustomRateTableAdapter
        Get
            If _staClientLocationServiceCustomRateAdapter Is Nothing Then
                _staClientLocationServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblClientLocationServiceCustomRateTableAdapter
                _staClientLocationServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staClientLocationServiceCustomRateAdapter
        End Get
    End Property
    'tblExtensionBillingTypeMarkup
    Private _staExtensionBillingTypeMarkupAdapter As CBSDataSetTableAdapters.tblExtensionBillingTypeMarkupTableAdapter
    ''' <summary>
    ''' Extension markups per billing type are filled per location and open the extension block. The
    ''' extension block has no group-discount table.
    ''' </summary>
    Private ReadOnly Property staExtensionBillingTypeMarkupAdapter() As CBSDataSetTableAdapters.tblExtensionBillingTypeMarkupTableAdapter
        Get
            If _staExtensionBillingTypeMarkupAdapter Is Nothing Then
                _staExtensionBillingTypeMarkupAdapter = New CBSDataSetTableAdapters.tblExtensionBillingTypeMarkupTableAdapter
                _staExtensionBillingTypeMarkupAdapter.Connection = MyConnection
            End If
            Return _staExtensionBillingTypeMarkupAdapter
        End Get
    End Property
    'tblExtensionMultiCallPlan
    Private _staExtensionMultiCallPlanAdapter As CBSDataSetTableAdapters.tblExtensionMultiCallPlanTableAdapter
    ''' <summary>
    ''' Extension multi-call plans are filled per location and updated before their billing-type
    ''' rows.
    ''' </summary>
    Private ReadOnly Property staExtensionMultiCallPlanAdapter() As CBSDataSetTableAdapters.tblExtensionMultiCallPlanTableAdapter
        Get
            If _staExtensionMultiCallPlanAdapter Is Nothing Then
                _staExtensionMultiCallPlanAdapter = New CBSDataSetTableAdapters.tblExtensionMultiCallPlanTableAdapter
                _staExtensionMultiCallPlanAdapter.Connection = MyConnection
            End If
            Return _staExtensionMultiCallPlanAdapter
        End Get
    End Property
    'tblExtensionMultiCallPlanBillingType
    Private _staExtensionMultiCallPlanBillingTypeAdapter As CBSDataSetTableAdapters.tblExtensionMultiCallPlanBillingTypeTableAdapter
    ''' <summary>
    ''' Billing-type rows of extension multi-call plans are updated right after the plans.
    ''' </summary>
    Private ReadOnly Property staExtensionMultiCallPlanBillingTypeAdapter() As CBSDataSetTableAdapters.tblExtensionMultiCallPlanBillingTypeTableAdapter
        Get
            If _staExtensionMultiCallPlanBillingTypeAdapter Is Nothing Then
                _staExtensionMultiCallPlanBillingTypeAdapter = New CBSDataSetTableAdapters.tblExtensionMultiCallPlanBillingTypeTableAdapter
                _staExtensionMultiCallPlanBillingTypeAdapter.Connection = MyConnection
            End If
            Return _staExtensionMultiCallPlanBillingTypeAdapter
        End Get
    End Property
    'tblExtensionCallCapPlan
    Private _staExtensionCallCapPlanAdapter As CBSDataSetTableAdapters.tblExtensionCallCapPlanTableAdapter
    ''' <summary>
    ''' Extension call-cap plans are filled per location, updated by SaveCBSData and enrolled in
    ''' BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staExtensionCallCapPlanAdapter() As CBSDataSetTableAdapters.tblExtensionCallCapPlanTableAdapter
        Get
            If _staExtensionCallCapPlanAdapter Is Nothing Then
                _staExtensionCallCapPlanAdapter = New CBSDataSetTableAdapters.tblExtensionCallCapPlanTableAdapter
                _staExtensionCallCapPlanAdapter.Connection = MyConnection
            End If
            Return _staExtensionCallCapPlanAdapter
        End Get
    End Property
    'tblExtensionCountryRate
    Private _staExtensionCountryRateAdapter As CBSDataSetTableAdapters.tblExtensionCountryRateTableAdapter
    ''' <summary>
    ''' Extension country rates are filled per location and updated in the extension block.
    ''' </summary>
    Private ReadOnly Property staExtensionCountryRateAdapter() As CBSDataSetTableAdapters.tblExtensionCountryRateTableAdapter
        Get
            If _staExtensionCountryRateAdapter Is Nothing Then
                _staExtensionCountryRateAdapter = New CBSDataSetTableAdapters.tblExtensionCountryRateTableAdapter
                _staExtensionCountryRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionCountryRateAdapter
        End Get
    End Property
    'tblExtensionCountryCustomRate
    Private _staExtensionCountryCustomRateAdapter As CBSDataSetTableAdapters.tblExtensionCountryCustomRateTableAdapter
    ''' <summary>
    ''' Extension country custom rates pair with staExtensionCountryRateAdapter.
    ''' </summary>
    Private ReadOnly Property staExtensionCountryCustomRateAdapter() As CBSDataSetTableAdapters.tblExtensionCountryCustomRateTableAdapter
        Get
            If _staExtensionCountryCustomRateAdapter Is Nothing Then
                _staExtensionCountryCustomRateAdapter = New CBSDataSetTableAdapters.tblExtensionCountryCustomRateTableAdapter
                _staExtensionCountryCustomRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionCountryCustomRateAdapter
        End Get
    End Property
    'tblExtensionAreaRate
    Private _staExtensionAreaRateAdapter As CBSDataSetTableAdapters.tblExtensionAreaRateTableAdapter
    ''' <summary>
    ''' Extension area rates are filled per location and written back inside the save transaction.
    ''' </summary>
    Private ReadOnly Property staExtensionAreaRateAdapter() As CBSDataSetTableAdapters.tblExtensionAreaRateTableAdapter
        Get
            If _staExtensionAreaRateAdapter Is Nothing Then
                _staExtensionAreaRateAdapter = New CBSDataSetTableAdapters.tblExtensionAreaRateTableAdapter
                _staExtensionAreaRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionAreaRateAdapter
        End Get
    End Property
    'tblExtensionAreaCustomRate
    Private _staExtensionAreaCustomRateAdapter As CBSDataSetTableAdapters.tblExtensionAreaCustomRateTableAdapter
    ''' <summary>
    ''' Extension area custom rates pair with the extension area rates in every list.
    ''' </summary>
    Private ReadOnly Property staExtensionAreaCustomRateAdapter() As CBSDataSetTableAdapters.tblExtensionAreaCustomRateTableAdapter
        Get
            If _staExtensionAreaCustomRateAdapter Is Nothing Then
                _staExtensionAreaCustomRateAdapter = New CBSDataSetTableAdapters.tblExtensionAreaCustomRateTableAdapter
                _staExtensionAreaCustomRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionAreaCustomRateAdapter
        End Get
    End Property
    'tblExtensionNationalRate
    Private _staExtensionNationalRateAdapter As CBSDataSetTableAdapters.tblExtensionNationalRateTableAdapter
    ''' <summary>
    ''' Extension national rates are filled per location and updated by SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staExtensionNationalRateAdapter() As CBSDataSetTableAdapters.tblExtensionNationalRateTableAdapter
        Get
            If _staExtensionNationalRateAdapter Is Nothing Then
                _staExtensionNationalRateAdapter = New CBSDataSetTableAdapters.tblExtensionNationalRateTableAdapter
                _staExtensionNationalRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionNationalRateAdapter
        End Get
    End Property
    'tblExtensionNationalCustomRate
    Private _staExtensionNationalCustomRateAdapter As CBSDataSetTableAdapters.tblExtensionNationalCustomRateTableAdapter
    ''' <summary>
    ''' Extension national custom rates pair with staExtensionNationalRateAdapter.
    ''' </summary>
    Private ReadOnly Property staExtensionNationalCustomRateAdapter() As CBSDataSetTableAdapters.tblExtensionNationalCustomRateTableAdapter
        Get
            If _staExtensionNationalCustomRateAdapter Is Nothing Then
                _staExtensionNationalCustomRateAdapter = New CBSDataSetTableAdapters.tblExtensionNationalCustomRateTableAdapter
                _staExtensionNationalCustomRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionNationalCustomRateAdapter
        End Get
    End Property
    'tblExtensionNationalServiceRate
    Private _staExtensionNationalServiceRateAdapter As CBSDataSetTableAdapters.tblExtensionNationalServiceRateTableAdapter
    ''' <summary>
    ''' Extension national service rates are filled per location and enrolled in BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staExtensionNationalServiceRateAdapter() As CBSDataSetTableAdapters.tblExtensionNationalServiceRateTableAdapter
        Get
            If _staExtensionNationalServiceRateAdapter Is Nothing Then
                _staExtensionNationalServiceRateAdapter = New CBSDataSetTableAdapters.tblExtensionNationalServiceRateTableAdapter
                _staExtensionNationalServiceRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionNationalServiceRateAdapter
        End Get
    End Property
    'tblExtensionNationalServiceCustomRate
    Private _staExtensionNationalServiceCustomRateAdapter As CBSDataSetTableAdapters.tblExtensionNationalServiceCustomRateTableAdapter
    ''' <summary>
    ''' Extension national service custom rates pair with the extension national service rates.
    ''' </summary>
    Private ReadOnly Property staExtensionNationalServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblExtensionNationalServiceCustomRateTableAdapter
        Get
            If _staExtensionNationalServiceCustomRateAdapter Is Nothing Then
                _staExtensionNationalServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblExtensionNationalServiceCustomRateTableAdapter
                _staExtensionNationalServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionNationalServiceCustomRateAdapter
        End Get
    End Property
    'tblExtensionLocationServiceRate
    Private _staExtensionLocationServiceRateAdapter As CBSDataSetTableAdapters.tblExtensionLocationServiceRateTableAdapter
    ''' <summary>
    ''' Extension location service rates are filled per location and updated near the end of
    ''' SaveCBSData.
    ''' </summary>
    Private ReadOnly Property staExtensionLocationServiceRateAdapter() As CBSDataSetTableAdapters.tblExtensionLocationServiceRateTableAdapter
        Get
            If _staExtensionLocationServiceRateAdapter Is Nothing Then
                _staExtensionLocationServiceRateAdapter = New CBSDataSetTableAdapters.tblExtensionLocationServiceRateTableAdapter
                _staExtensionLocationServiceRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionLocationServiceRateAdapter
        End Get
    End Property
    'tblExtensionLocationServiceCustomRate
    Private _staExtensionLocationServiceCustomRateAdapter As CBSDataSetTableAdapters.tblExtensionLocationServiceCustomRateTableAdapter
    ''' <summary>
    ''' This is the last adapter updated by SaveCBSData before Commit.
    ''' </summary>
    Private ReadOnly Property staExtensionLocationServiceCustomRateAdapter() As CBSDataSetTableAdapters.tblExtensionLocationServiceCustomRateTableAdapter
        Get
            If _staExtensionLocationServiceCustomRateAdapter Is Nothing Then
                _staExtensionLocationServiceCustomRateAdapter = New CBSDataSetTableAdapters.tblExtensionLocationServiceCustomRateTableAdapter
                _staExtensionLocationServiceCustomRateAdapter.Connection = MyConnection
            End If
            Return _staExtensionLocationServiceCustomRateAdapter
        End Get
    End Property

    'tblClientAllocation
    Private _staClientAllocationAdapter As CBSDataSetTableAdapters.tblClientAllocationTableAdapter
    ''' <summary>
    ''' The write side of client allocations: filled per location, updated near the start of
    ''' SaveCBSData, and enrolled in the last group of BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staClientAllocationAdapter() As CBSDataSetTableAdapters.tblClientAllocationTableAdapter
        Get
            If _staClientAllocationAdapter Is Nothing Then
                _staClientAllocationAdapter = New CBSDataSetTableAdapters.tblClientAllocationTableAdapter
                _staClientAllocationAdapter.Connection = MyConnection
            End If
            Return _staClientAllocationAdapter
        End Get
    End Property
    'tblExtensionAllocation
    Private _staExtensionAllocationAdapter As CBSDataSetTableAdapters.tblExtensionAllocationTableAdapter
    ''' <summary>
    ''' The write side of extension allocations: filled per location, updated right after client
    ''' allocations, enrolled next to staClientAllocationAdapter.
    ''' </summary>
    Private ReadOnly Property staExtensionAllocationAdapter() As CBSDataSetTableAdapters.tblExtensionAllocationTableAdapter
        Get
            If _staExtensionAllocationAdapter Is Nothing Then
                _staExtensionAllocationAdapter = New CBSDataSetTableAdapters.tblExtensionAllocationTableAdapter
                _staExtensionAllocationAdapter.Connection = MyConnection
            End If
            Return _staExtensionAllocationAdapter
        End Get
    End Property
    'tblDigitTranslation
    Private _staDigitTranslationAdapter As CBSDataSetTableAdapters.tblDigitTranslationTableAdapter
    ''' <summary>
    ''' Digit translations are filled per location although they sit among full-table lookups.
    ''' SaveCBSData writes them back.
    ''' </summary>
    Private ReadOnly Property staDigitTranslationAdapter() As CBSDataSetTableAdapters.tblDigitTranslationTableAdapter
        Get
            If _staDigitTranslationAdapter Is Nothing Then
                _staDigitTranslationAdapter = New CBSDataSetTableAdapters.tblDigitTranslationTableAdapter
                _staDigitTranslationAdapter.Connection = MyConnection
            End If
            Return _staDigitTranslationAdapter
        End Get
    End Property
    'tblLocationParseSetting
    Private _staLocationParseSettingAdapter As CBSDataSetTableAdapters.tblLocationParseSettingTableAdapter
    ''' <summary>
    ''' Location parse settings are filled per location and updated by SaveCBSData inside its
    ''' transaction.
    ''' </summary>
    Private ReadOnly Property staLocationParseSettingAdapter() As CBSDataSetTableAdapters.tblLocationParseSettingTableAdapter
        Get
            If _staLocationParseSettingAdapter Is Nothing Then
                _staLocationParseSettingAdapter = New CBSDataSetTableAdapters.tblLocationParseSettingTableAdapter
                _staLocationParseSettingAdapter.Connection = MyConnection
            End If
            Return _staLocationParseSettingAdapter
        End Get
    End Property


    'tblChargeLevel
    Private _staChargeLevelAdapter As CBSCallDataSetTableAdapters.tblChargeLevelTableAdapter
    ''' <summary>
    ''' From here on the adapters use CBSCallDataSet types. They serve GetCBSCallData, SaveCallData
    ''' and the call-data part of BeginTransaction.
    ''' </summary>
    Private ReadOnly Property staChargeLevelAdapter() As CBSCallDataSetTableAdapters.tblChargeLevelTableAdapter
        Get
            ' Charge levels are read in full by GetCBSCallData. BeginCallCalculationTransaction
            ' enrolls this adapter, but SaveCallData runs no command through it.
            If _staChargeLevelAdapter Is Nothing Then
                _staChargeLevelAdapter = New CBSCallDataSetTableAdapters.tblChargeLevelTableAdapter
                _staChargeLevelAdapter.Connection = MyConnection
            End If
            Return _staChargeLevelAdapter
        End Get
    End Property
    'tblRateType
    Private _staRateTypeAdapter As CBSCallDataSetTableAdapters.tblRateTypeTableAdapter
    ''' <summary>
    ''' Rate types are read in full. They are enrolled in BeginCallCalculationTransaction without
    ''' being written by SaveCallData.
    ''' </summary>
    Private ReadOnly Property staRateTypeAdapter() As CBSCallDataSetTableAdapters.tblRateTypeTableAdapter
        Get
            If _staRateTypeAdapter Is Nothing Then
                _staRateTypeAdapter = New CBSCallDataSetTableAdapters.tblRateTypeTableAdapter
                _staRateTypeAdapter.Connection = MyConnection
            End If
            Return _staRateTypeAdapter
        End Get
    End Property
    'tblGlobalDialDiscountStamp
    Private _staGlobalDialDiscountStampAdapter As CBSCallDataSetTableAdapters.tblGlobalDialDiscountStampTableAdapter
    ''' <summary>
    ''' This stamp adapter has three uses: a per-period Fill in GetCBSCallData, and a
    ''' DeleteByLocationAndPeriod followed by an Update in SaveCallData.
    ''' </summary>
    Private ReadOnly Property staGlobalDialDiscountStampAdapter() As CBSCallDataSetTableAdapters.tblGlobalDialDiscountStampTableAdapter
        Get
            If _staGlobalDialDiscountStampAdapter Is Nothing Then
                _staGlobalDialDiscountStampAdapter = New CBSCallDataSetTableAdapters.tblGlobalDialDiscountStampTableAdapter
                _staGlobalDialDiscountStampAdapter.Connection = MyConnection
            End If
            Return _staGlobalDialDiscountStampAdapter
        End Get
    End Property
    'tblBillingTypeMarkupStamp
    Private _staBillingTypeMarkUpStampAdapter As CBSCallDataSetTableAdapters.tblBillingTypeMarkupStampTableAdapter
    ''' <summary>
    ''' The property spells MarkUp with a capital U while the table is tblBillingTypeMarkupStamp. VB
    ''' names are case-insensitive, so either spelling reaches this property.
    ''' </summary>
    Private ReadOnly Property staBillingTypeMarkUpStampAdapter() As CBSCallDataSetTableAdapters.tblBillingTypeMarkupStampTableAdapter
        Get
            If _staBillingTypeMarkUpStampAdapter Is Nothing Then
                _staBillingTypeMarkUpStampAdapter = New CBSCallDataSetTableAdapters.tblBillingTypeMarkupStampTableAdapter
                _staBillingTypeMarkUpStampAdapter.Connection = MyConnection
            End If
            Return _staBillingTypeMarkUpStampAdapter
        End Get
    End Property
    'tblRateStamp
    Private _staRateStampAdapter As CBSCallDataSetTableAdapters.tblRateStampTableAdapter
    ''' <summary>
    ''' Rate stamps are filled per location and period, cleared and re-inserted by SaveCallData, and
    ''' enrolled in both Begin methods.
    ''' </summary>
    Private ReadOnly Property staRateStampAdapter() As CBSCallDataSetTableAdapters.tblRateStampTableAdapter
        Get
            If _staRateStampAdapter Is Nothing Then
                _staRateStampAdapter = New CBSCallDataSetTableAdapters.tblRateStampTableAdapter
                _staRateStampAdapter.Connection = MyConnection
            End If
            Return _staRateStampAdapter
        End Get
    End Property
    'tblCustomRateStamp
    Private _staCustomRateStampAdapter As CBSCallDataSetTableAdapters.tblCustomRateStampTableAdapter
    ''' <summary>
    ''' Custom rate stamps follow the rate stamp route: per-period Fill, then delete and re-insert
    ''' in SaveCallData.
    ''' </summary>
    Private ReadOnly Property staCustomRateStampAdapter() As CBSCallDataSetTableAdapters.tblCustomRateStampTableAdapter
        Get
            If _staCustomRateStampAdapter Is Nothing Then
                _staCustomRateStampAdapter = New CBSCallDataSetTableAdapters.tblCustomRateStampTableAdapter
                _staCustomRateStampAdapter.Connection = MyConnection
            End If
            Return _staCustomRateStampAdapter
        End Get
    End Property
    'tblClientGroupDiscountStamp
    Private _staClientGroupDiscountStampAdapter As CBSCallDataSetTableAdapters.tblClientGroupDiscountStampTableAdapter
    ''' <summary>
    ''' Client group discount stamps are read per period and rewritten in full when tblCallCharge
    ''' has changes.
    ''' </summary>
    Private ReadOnly Property staClientGroupDiscountStampAdapter() As CBSCallDataSetTableAdapters.tblClientGroupDiscountStampTableAdapter
        Get
            If _staClientGroupDiscountStampAdapter Is Nothing Then
                _staClientGroupDiscountStampAdapter = New CBSCallDataSetTableAdapters.tblClientGroupDiscountStampTableAdapter
                _staClientGroupDiscountStampAdapter.Connection = MyConnection
            End If
            Return _staClientGroupDiscountStampAdapter
        End Get
    End Property
    'tblObretroPrefixStamp
    Private _staObretroPrefixStampAdapter As CBSCallDataSetTableAdapters.tblObretroPrefixStampTableAdapter
    ''' <summary>
    ''' These prefix stamps are filled per location and period and rewritten by SaveCallData in its
    ''' charge block.
    ''' </summary>
    Private ReadOnly Property staObretroPrefixStampAdapter() As CBSCallDataSetTableAdapters.tblObretroPrefixStampTableAdapter
        Get
            If _staObretroPrefixStampAdapter Is Nothing Then
                _staObretroPrefixStampAdapter = New CBSCallDataSetTableAdapters.tblObretroPrefixStampTableAdapter
                _staObretroPrefixStampAdapter.Connection = MyConnection
            End If
            Return _staObretroPrefixStampAdapter
        End Get
    End Property
    'tblTimeBandStamp
    Private _staTimeBandStampAdapter As CBSCallDataSetTableAdapters.tblTimeBandStampTableAdapter
    ''' <summary>
    ''' Time band stamps are filled per location and period, deleted and re-inserted together with
    ''' the other stamps.
    ''' </summary>
    Private ReadOnly Property staTimeBandStampAdapter() As CBSCallDataSetTableAdapters.tblTimeBandStampTableAdapter
        Get
            If _staTimeBandStampAdapter Is Nothing Then
                _staTimeBandStampAdapter = New CBSCallDataSetTableAdapters.tblTimeBandStampTableAdapter
                _staTimeBandStampAdapter.Connection = MyConnection
            End If
            Return _staTimeBandStampAdapter
        End Get
    End Property
    'tblTimeBandTypeStamp
    Private _staTimeBandTypeStampAdapter As CBSCallDataSetTableAdapters.tblTimeBandTypeStampTableAdapter
    ''' <summary>
    ''' Time band type stamps follow the same per-period read and delete-then-insert save.
    ''' </summary>
    Private ReadOnly Property staTimeBandTypeStampAdapter() As CBSCallDataSetTableAdapters.tblTimeBandTypeStampTableAdapter
        Get
            If _staTimeBandTypeStampAdapter Is Nothing Then
                _staTimeBandTypeStampAdapter = New CBSCallDataSetTableAdapters.tblTimeBandTypeStampTableAdapter
                _staTimeBandTypeStampAdapter.Connection = MyConnection
            End If
            Return _staTimeBandTypeStampAdapter
        End Get
    End Property
    'tblBillingTypeStamp
    Private _staBillingTypeStampAdapter As CBSCallDataSetTableAdapters.tblBillingTypeStampTableAdapter
    ''' <summary>
    ''' Billing type stamps are filled per location and period and rewritten in the charge block of
    ''' SaveCallData.
    ''' </summary>
    Private ReadOnly Property staBillingTypeStampAdapter() As CBSCallDataSetTableAdapters.tblBillingTypeStampTableAdapter
        Get
            If _staBillingTypeStampAdapter Is Nothing Then
                _staBillingTypeStampAdapter = New CBSCallDataSetTableAdapters.tblBillingTypeStampTableAdapter
                _staBillingTypeStampAdapter.Connection = MyConnection
            End If
            Return _staBillingTypeStampAdapter
        End Get
    End Property
    'tblCallDataType
    Private _staCallDataTypeAdapter As CBSCallDataSetTableAdapters.tblCallDataTypeTableAdapter
    ''' <summary>
    ''' Call data types are read in full by GetCBSCallData. The adapter is not enrolled in either
    ''' transaction, and no save writes through it.
    ''' </summary>
    Private ReadOnly Property staCallDataTypeAdapter() As CBSCallDataSetTableAdapters.tblCallDataTypeTableAdapter
        Get
            If _staCallDataTypeAdapter Is Nothing Then
                _staCallDataTypeAdapter = New CBSCallDataSetTableAdapters.tblCallDataTypeTableAdapter
                _staCallDataTypeAdapter.Connection = MyConnection
            End If
            Return _staCallDataTypeAdapter
        End Get
    End Property
    'tblCallData
    Private _staCallDataAdapter As CBSCallDataSetTableAdapters.tblCallDataTableAdapter
    ''' <summary>
    ''' Call records are read per location and period. SaveCallData clears them with
    ''' DeleteByLocationAndPeriod and writes them back row by row with Insert, not with Update.
    ''' </summary>
    Private ReadOnly Property staCallDataAdapter() As CBSCallDataSetTableAdapters.tblCallDataTableAdapter
        Get
            If _staCallDataAdapter Is Nothing Then
                _staCallDataAdapter = New CBSCallDataSetTableAdapters.tblCallDataTableAdapter
                _staCallDataAdapter.Connection = MyConnection
            End If
            Return _staCallDataAdapter
        End Get
    End Property
    'tblCallCharge
    Private _staCallChargeAdapter As CBSCallDataSetTableAdapters.tblCallChargeTableAdapter
    ''' <summary>
    ''' The pending state of tblCallCharge decides whether SaveCallData rewrites the stamp and
    ''' charge tables at all.
    ''' </summary>
    Private ReadOnly Property staCallChargeAdapter() As CBSCallDataSetTableAdapters.tblCallChargeTableAdapter
        Get
            If _staCallChargeAdapter Is Nothing Then
                _staCallChargeAdapter = New CBSCallDataSetTableAdapters.tblCallChargeTableAdapter
                _staCallChargeAdapter.Connection = MyConnection
            End If
            Return _staCallChargeAdapter
        End Get
    End Property
    'tblClientCallCharge
    Private _staClientCallChargeAdapter As CBSCallDataSetTableAdapters.tblClientCallChargeTableAdapter
    ''' <summary>
    ''' Client call charges are read per period and deleted and re-inserted together with
    ''' tblCallCharge.
    ''' </summary>
    Private ReadOnly Property staClientCallChargeAdapter() As CBSCallDataSetTableAdapters.tblClientCallChargeTableAdapter
        Get
            If _staClientCallChargeAdapter Is Nothing Then
                _staClientCallChargeAdapter = New CBSCallDataSetTableAdapters.tblClientCallChargeTableAdapter
                _staClientCallChargeAdapter.Connection = MyConnection
            End If
            Return _staClientCallChargeAdapter
        End Get
    End Property
    'tblExtensionCallCharge
    Private _staExtensionCallChargeAdapter As CBSCallDataSetTableAdapters.tblExtensionCallChargeTableAdapter
    ''' <summary>
    ''' Extension call charges follow the client call charges in the delete order and in the insert
    ''' order.
    ''' </summary>
    Private ReadOnly Property staExtensionCallChargeAdapter() As CBSCallDataSetTableAdapters.tblExtensionCallChargeTableAdapter
        Get
            If _staExtensionCallChargeAdapter Is Nothing Then
                _staExtensionCallChargeAdapter = New CBSCallDataSetTableAdapters.tblExtensionCallChargeTableAdapter
                _staExtensionCallChargeAdapter.Connection = MyConnection
            End If
            Return _staExtensionCallChargeAdapter
        End Get
    End Property
    'tblMinimumCallChargeStamp
    Private _staMinimumCallChargeStampAdapter As CBSCallDataSetTableAdapters.tblMinimumCallChargeStampTableAdapter
    ''' <summary>
    ''' Minimum call charge stamps are filled per period, deleted near the end of the stamp deletes,
    ''' and re-inserted with the other stamps.
    ''' </summary>
    Private ReadOnly Property staMinimumCallChargeStampAdapter() As CBSCallDataSetTableAdapters.tblMinimumCallChargeStampTableAdapter
        Get
            If _staMinimumCallChargeStampAdapter Is Nothing Then
                _staMinimumCallChargeStampAdapter = New CBSCallDataSetTableAdapters.tblMinimumCallChargeStampTableAdapter
                _staMinimumCallChargeStampAdapter.Connection = MyConnection
            End If
            Return _staMinimumCallChargeStampAdapter
        End Get
    End Property
    'tblMinimumCallDurationStamp
    Private _staMinimumCallDurationStampAdapter As CBSCallDataSetTableAdapters.tblMinimumCallDurationStampTableAdapter
    ''' <summary>
    ''' Minimum call duration stamps are the last stamp deleted and the last stamp inserted in
    ''' SaveCallData.
    ''' </summary>
    Private ReadOnly Property staMinimumCallDurationStampAdapter() As CBSCallDataSetTableAdapters.tblMinimumCallDurationStampTableAdapter
        Get
            If _staMinimumCallDurationStampAdapter Is Nothing Then
                _staMinimumCallDurationStampAdapter = New CBSCallDataSetTableAdapters.tblMinimumCallDurationStampTableAdapter
                _staMinimumCallDurationStampAdapter.Connection = MyConnection
            End If
            Return _staMinimumCallDurationStampAdapter
        End Get
    End Property
    'tblCalculateResultCode
    Private _staCalculateResultCodeTableAdapter As CBSCallDataSetTableAdapters.tblCalculateResultCodeTableAdapter
    ''' <summary>
    ''' This property ends in TableAdapter rather than Adapter. Result codes are read in full by
    ''' GetCBSCallData and are never enrolled or written.
    ''' </summary>
    Private ReadOnly Property staCalculateResultCodeTableAdapter() As CBSCallDataSetTableAdapters.tblCalculateResultCodeTableAdapter
        Get
            If _staCalculateResultCodeTableAdapter Is Nothing Then
                _staCalculateResultCodeTableAdapter = New CBSCallDataSetTableAdapters.tblCalculateResultCodeTableAdapter
                _staCalculateResultCodeTableAdapter.Connection = MyConnection
            End If
            Return _staCalculateResultCodeTableAdapter
        End Get
    End Property

    'CCM tblCallDetailRecord
    Private _staCallDetailRecordAdapter As CCMCallDataSetTableAdapters.tblCallDetailRecordTableAdapter
    ''' <summary>
    ''' Uses CCMCallDataSet types and shares MyConnection. It is enrolled in neither transaction
    ''' list and is only used for reading.
    ''' </summary>
    Private ReadOnly Property staCallDetailRecordAdapter() As CCMCallDataSetTableAdapters.tblCallDetailRecordTableAdapter
        Get
            ' Read by GetCCMCallDetail. Because it shares MyConnection, after a save it runs on
            ' the same open connection as the other adapters.
            If _staCallDetailRecordAdapter Is Nothing Then
                _staCallDetailRecordAdapter = New CCMCallDataSetTableAdapters.tblCallDetailRecordTableAdapter
                _staCallDetailRecordAdapter.Connection = MyConnection
            End If
            Return _staCallDetailRecordAdapter
        End Get
    End Property

    ''' <summary>
    ''' Loads all reference tables plus the allocation, prefix, rate, markup, discount and plan
    ''' tables of one location into a new CBSDataSet. Each Fill is its own query outside any
    ''' transaction, so the tables are read at slightly different moments.
    ''' </summary>
    Public Function GetBaseCBSDataSet(ByVal LocationCode As String) As CBSDataSet
        ' A new dataset is built on each call; nothing is cached between calls.
        Dim theDS As New CBSDataSet
        ' Countries, cities, locations and sites load in full regardless of LocationCode.
        staView_CYRETRAStblCountryAdapter.Fill(theDS.view_CYRETRAStblCountry)
        ' GetBaseCBSDataSet has no Try block. A Fill that throws sends the exception straight to
        ' the caller, and the partly filled dataset is dropped.
        staView_CYRETRAStblCityAdapter.Fill(theDS.view_CYRETRAStblCity)
        ' DataAdapter.Fill opens the connection when it is closed and closes it again afterwards.
        ' Until a save has opened the shared connection, each Fill here makes its own open and
        ' close.
        staView_CYRETRAStblLocationAdapter.Fill(theDS.view_CYRETRAStblLocation)
        staView_CYRETRAStblSiteAdapter.Fill(theDS.view_CYRETRAStblSite)
        ' Both the allocation view and tblClientAllocation are loaded. SaveCBSData writes only
        ' tblClientAllocation, so changes made to rows of the view are not saved.
        staView_ClientAllocationAdapter.FillByLocation(theDS.view_ClientAllocation, LocationCode)
        ' A LocationCode that matches nothing leaves this table empty without an error. No method
        ' here checks for empty tables before returning.
        staClientAllocationAdapter.FillByLocation(theDS.tblClientAllocation, LocationCode)
        ' Clients and client types load in full, so allocation rows from one location can be
        ' joined to any client row in the dataset.
        staView_CYRETRAStblClientAdapter.Fill(theDS.view_CYRETRAStblClient)
        staView_CYRETRAStblClientTypeAdapter.Fill(theDS.view_CYRETRAStblClientType)
        ' The same split applies to extensions: the view for reading, tblExtensionAllocation for
        ' saving.
        staView_ExtensionAllocationAdapter.FillByLocation(theDS.view_ExtensionAllocation, LocationCode)
        staExtensionAllocationAdapter.FillByLocation(theDS.tblExtensionAllocation, LocationCode)
        ' Billing periods and users load for every location.
        staView_CYRETRAStblBillingPeriod.Fill(theDS.view_CYRETRAStblBillingPeriod)
        staView_CYRETRAStblUserAdapter.Fill(theDS.view_CYRETRAStblUser)
        ' These three views are filtered by location, unlike the billing-period and user views
        ' just above them.
        staView_MELDATIXExtensionAdapter.FillByLocation(theDS.view_MELDATIXExtension, LocationCode)
        staView_FreeTrialExtensionAllocationAdapter.FillByLocation(theDS.view_FreeTrialExtensionAllocation, LocationCode)
        staView_ZALDEZOTeamAllocationAdapter.FillByLocation(theDS.view_ZALDEZOTeamAllocation, LocationCode)

        ' Lookup tables without a location filter are read in full, and SaveCBSData can write
        ' changes to any of their rows, including rows used by other locations.
        staISOCountryAdapter.Fill(theDS.tblISOCountry)
        staBillingTypeAdapter.Fill(theDS.tblBillingType)
        ' Digit translation and parse settings are filtered by location, and SaveCBSData writes
        ' them back through the same adapters.
        staDigitTranslationAdapter.FillByLocation(theDS.tblDigitTranslation, LocationCode)
        staLocationParseSettingAdapter.FillByLocation(theDS.tblLocationParseSetting, LocationCode)
        staAreaAdapter.Fill(theDS.tblArea)
        staRegionPrefixAdapter.Fill(theDS.tblRegionPrefix)
        staAreaPrefixAdapter.Fill(theDS.tblAreaPrefix)
        ' National call types are filtered by location. National services on the next line load in
        ' full, and their prefixes load per location again.
        staNationalCallTypeAdapter.FillByLocation(theDS.tblNationalCallType, LocationCode)
        staNationalServiceAdapter.Fill(theDS.tblNationalService)
        staNationalServicePrefixAdapter.FillByLocation(theDS.tblNationalServicePrefix, LocationCode)
        staLocationServiceAdapter.FillByLocation(theDS.tblLocationService, LocationCode)
        ' These prefixes load in full. In GetCBSCallData the matching stamp table is read per
        ' location and period.
        staObretroPrefixAdapter.Fill(theDS.tblObretroPrefix)
        staTimeBandTypeAdapter.Fill(theDS.tblTimeBandType)
        ' tblCBSUser loads in full, so the returned dataset carries every CBS user row.
        staCBSUserAdapter.Fill(theDS.tblCBSUser)
        ' International dial prefixes and national prefixes are per location, while region and
        ' area prefixes above load in full.
        staInternationalDialPrefixAdapter.FillByLocation(theDS.tblInternationalDialPrefix, LocationCode)
        staNationalPrefixAdapter.FillByLocation(theDS.tblNationalPrefix, LocationCode)
        ' Time bands are per location, while their types, loaded above, are not.
        staTimeBandAdapter.FillByLocation(theDS.tblTimeBand, LocationCode)
        ' From here to the markup and minimum tables, the rate data is limited to LocationCode.
        staNationalRateAdapter.FillByLocation(theDS.tblNationalRate, LocationCode)
        staNationalCustomRateAdapter.FillByLocation(theDS.tblNationalCustomRate, LocationCode)
        staNationalServiceRateAdapter.FillByLocation(theDS.tblNationalServiceRate, LocationCode)
        staNationalServiceCustomRateAdapter.FillByLocation(theDS.tblNationalServiceCustomRate, LocationCode)
        staLocationServiceRateAdapter.FillByLocation(theDS.tblLocationServiceRate, LocationCode)
        staLocationServiceCustomRateAdapter.FillByLocation(theDS.tblLocationServiceCustomRate, LocationCode)
        staCountryRateAdapter.FillByLocation(theDS.tblCountryRate, LocationCode)
        staCountryCustomRateAdapter.FillByLocation(theDS.tblCountryCustomRate, LocationCode)
        staAreaRateAdapter.FillByLocation(theDS.tblAreaRate, LocationCode)
        staAreaCustomRateAdapter.FillByLocation(theDS.tblAreaCustomRate, LocationCode)
        staLocationBillingTypeMarkupAdapter.FillByLocation(theDS.tblLocationBillingTypeMarkup, LocationCode)
        ' This discount table is filtered by location like the markup and minimum tables around
        ' it.
        staGlobalDialDiscountAdapter.FillByLocation(theDS.tblGlobalDialDiscount, LocationCode)
        staMinimumCallChargeAdapter.FillByLocation(theDS.tblMinimumCallCharge, LocationCode)
        staMinimumCallDurationAdapter.FillByLocation(theDS.tblMinimumCallDuration, LocationCode)

        ' Client-level markups, discounts, plans and rates for the location.
        staClientBillingTypeMarkupAdapter.FillByLocation(theDS.tblClientBillingTypeMarkup, LocationCode)
        ' Client group discounts appear here, but the extension block below has no group-discount
        ' table.
        staClientGroupDiscountAdapter.FillByLocation(theDS.tblClientGroupDiscount, LocationCode)
        staClientMultiCallPlanAdapter.FillByLocation(theDS.tblClientMultiCallPlan, LocationCode)
        staClientMultiCallPlanBillingTypeAdapter.FillByLocation(theDS.tblClientMultiCallPlanBillingType, LocationCode)
        staClientCallCapPlanAdapter.FillByLocation(theDS.tblClientCallCapPlan, LocationCode)
        staClientCountryRateAdapter.FillByLocation(theDS.tblClientCountryRate, LocationCode)
        staClientCountryCustomRateAdapter.FillByLocation(theDS.tblClientCountryCustomRate, LocationCode)
        staClientAreaRateAdapter.FillByLocation(theDS.tblClientAreaRate, LocationCode)
        staClientAreaCustomRateAdapter.FillByLocation(theDS.tblClientAreaCustomRate, LocationCode)
        staClientNationalRateAdapter.FillByLocation(theDS.tblClientNationalRate, LocationCode)
        staClientNationalCustomRateAdapter.FillByLocation(theDS.tblClientNationalCustomRate, LocationCode)
        staClientNationalServiceRateAdapter.FillByLocation(theDS.tblClientNationalServiceRate, LocationCode)
        staClientNationalServiceCustomRateAdapter.FillByLocation(theDS.tblClientNationalServiceCustomRate, LocationCode)
        staClientLocationServiceRateAdapter.FillByLocation(theDS.tblClientLocationServiceRate, LocationCode)
        staClientLocationServiceCustomRateAdapter.FillByLocation(theDS.tblClientLocationServiceCustomRate, LocationCode)

        ' Extension-level markups, plans and rates for the location.
        staExtensionBillingTypeMarkupAdapter.FillByLocation(theDS.tblExtensionBillingTypeMarkup, LocationCode)
        staExtensionMultiCallPlanAdapter.FillByLocation(theDS.tblExtensionMultiCallPlan, LocationCode)
        staExtensionMultiCallPlanBillingTypeAdapter.FillByLocation(theDS.tblExtensionMultiCallPlanBillingType, LocationCode)
        staExtensionCallCapPlanAdapter.FillByLocation(theDS.tblExtensionCallCapPlan, LocationCode)
        staExtensionCountryRateAdapter.FillByLocation(theDS.tblExtensionCountryRate, LocationCode)
        staExtensionCountryCustomRateAdapter.FillByLocation(theDS.tblExtensionCountryCustomRate, LocationCode)
        staExtensionAreaRateAdapter.FillByLocation(theDS.tblExtensionAreaRate, LocationCode)
        staExtensionAreaCustomRateAdapter.FillByLocation(theDS.tblExtensionAreaCustomRate, LocationCode)
        staExtensionNationalRateAdapter.FillByLocation(theDS.tblExtensionNationalRate, LocationCode)
        staExtensionNationalCustomRateAdapter.FillByLocation(theDS.tblExtensionNationalCustomRate, LocationCode)
        staExtensionNationalServiceRateAdapter.FillByLocation(theDS.tblExtensionNationalServiceRate, LocationCode)
        staExtensionNationalServiceCustomRateAdapter.FillByLocation(theDS.tblExtensionNationalServiceCustomRate, LocationCode)
        staExtensionLocationServiceRateAdapter.FillByLocation(theDS.tblExtensionLocationServiceRate, LocationCode)
        ' The last Fill of the method. Its table is also the last one updated by SaveCBSData
        ' before Commit.
        staExtensionLocationServiceCustomRateAdapter.FillByLocation(theDS.tblExtensionLocationServiceCustomRate, LocationCode)

        ' The package tables of CBSDataSet are not filled here and come back empty.
        Return theDS
    End Function

    ''' <summary>
    ''' The period code comes first in this signature, but every adapter query here takes
    ''' LocationCode first. SaveCallData takes the two codes in the opposite order, so check the
    ''' argument order at each call site.
    ''' </summary>
    Public Function GetCBSCallData(ByVal PeriodCode As String, ByVal LocationCode As String) As CBSCallDataSet
        ' A new typed dataset is built per call. Nothing is kept between calls, and there is no
        ' Try block, so a failing Fill propagates to the caller.
        Dim theDS As New CBSCallDataSet
        ' These four lookup tables load in full. Everything below is limited to the one location
        ' and period.
        staChargeLevelAdapter.Fill(theDS.tblChargeLevel)
        ' Rate types and charge levels load in full. BeginCallCalculationTransaction later enrolls
        ' both adapters, but neither is written.
        staRateTypeAdapter.Fill(theDS.tblRateType)
        staCalculateResultCodeTableAdapter.Fill(theDS.tblCalculateResultCode)
        staCallDataTypeAdapter.Fill(theDS.tblCallDataType)
        ' The stamp tables are read with the ...PeriodCode query, while SaveCallData clears them
        ' with DeleteByLocationAndPeriod. Both receive the same two codes.
        staGlobalDialDiscountStampAdapter.FillByLocationAndPeriodCode(theDS.tblGlobalDialDiscountStamp, LocationCode, PeriodCode)
        staBillingTypeStampAdapter.FillByLocationAndPeriodCode(theDS.tblBillingTypeStamp, LocationCode, PeriodCode)
        staRateStampAdapter.FillByLocationAndPeriodCode(theDS.tblRateStamp, LocationCode, PeriodCode)
        staCustomRateStampAdapter.FillByLocationAndPeriodCode(theDS.tblCustomRateStamp, LocationCode, PeriodCode)
        staClientGroupDiscountStampAdapter.FillByLocationAndPeriodCode(theDS.tblClientGroupDiscountStamp, LocationCode, PeriodCode)
        staObretroPrefixStampAdapter.FillByLocationAndPeriodCode(theDS.tblObretroPrefixStamp, LocationCode, PeriodCode)
        staTimeBandStampAdapter.FillByLocationAndPeriodCode(theDS.tblTimeBandStamp, LocationCode, PeriodCode)
        staTimeBandTypeStampAdapter.FillByLocationAndPeriodCode(theDS.tblTimeBandTypeStamp, LocationCode, PeriodCode)
        staBillingTypeStampAdapter.FillByLocationAndPeriodCode(theDS.tblBillingTypeStamp, LocationCode, PeriodCode)
        staMinimumCallChargeStampAdapter.FillByLocationAndPeriodCode(theDS.tblMinimumCallChargeStamp, LocationCode, PeriodCode)
        staMinimumCallDurationStampAdapter.FillByLocationAndPeriodCode(theDS.tblMinimumCallDurationStamp, LocationCode, PeriodCode)

        ' Call records and the three charge tables load for the same location and period that
        ' SaveCallData deletes and rewrites. Saving this dataset back therefore covers exactly the
        ' range it was read from.
        staCallDataAdapter.FillByLocationAndPeriodCode(theDS.tblCallData, LocationCode, PeriodCode)
        staCallChargeAdapter.FillByLocationAndPeriodCode(theDS.tblCallCharge, LocationCode, PeriodCode)
        staClientCallChargeAdapter.FillByLocationAndPeriodCode(theDS.tblClientCallCharge, LocationCode, PeriodCode)
        staExtensionCallChargeAdapter.FillByLocationAndPeriodCode(theDS.tblExtensionCallCharge, LocationCode, PeriodCode)
        ' The markup stamp loads after the charges rather than with the other stamps. Each Fill
        ' writes only its own table, so the order does not change the result.
        staBillingTypeMarkUpStampAdapter.FillByLocationAndPeriodCode(theDS.tblBillingTypeMarkupStamp, LocationCode, PeriodCode)

        ' The caller receives a dataset with every row Unchanged. Only edits made after this point
        ' count as pending changes for SaveCallData.
        Return theDS
    End Function

    ''' <summary>
    ''' Returns the raw call detail records for one location and period in a separate
    ''' CCMCallDataSet. The signature is period first, while FillByLocationAndPeriod takes the
    ''' location first. No method in this class saves this dataset.
    ''' </summary>
    Public Function GetCCMCallDetail(ByVal PeriodCode As String, ByVal LocationCode As String) As CCMCallDataSet
        ' This dataset type is separate from both CBSDataSet and CBSCallDataSet, so its rows
        ' cannot be merged into either save method.
        Dim theDS As New CCMCallDataSet
        ' This query is named FillByLocationAndPeriod, not FillByLocationAndPeriodCode as in
        ' GetCBSCallData, and it takes LocationCode first.
        staCallDetailRecordAdapter.FillByLocationAndPeriod(theDS.tblCallDetailRecord, LocationCode, PeriodCode)

        ' Returned without any transaction or save path attached. Changes to these rows stay in
        ' memory.
        Return theDS
    End Function

    ''' <summary>
    ''' Writes the pending changes in theDS for the reference, allocation, user, rate, markup, plan,
    ''' package, client and extension tables in one transaction. A table with no pending rows costs
    ''' one Update call that sends nothing. Returns True after the commit.
    ''' </summary>
    Public Function SaveCBSData(ByVal theDS As DataSet) As Boolean
        ' Merge uses its default schema handling. A table or column in theDS that CBSDataSet lacks
        ' is added to ds but reaches no Update below. A CBSDataSet table missing from theDS stays
        ' empty, and its Update sends nothing.
        Dim ds As New CBSDataSet
        ' Merge keeps each row's RowState, so the Updates below see the caller's pending changes.
        ' They work on this copy, and the caller's own rows are not marked accepted by a
        ' successful save.
        ds.Merge(theDS)
        ' The Try starts after the Merge. An exception thrown by Merge reaches the caller directly
        ' instead of producing a logged False.
        Try
            ' Every adapter whose Update runs below must be listed in BeginTransaction. While the
            ' connection has a pending local transaction, ADO.NET refuses to execute a command
            ' that has not been given that transaction. An adapter missing from the list makes the
            ' whole save fail.
            BeginTransaction()
            staNationalServicePrefixAdapter.Update(ds.tblNationalServicePrefix)
            ' For each row, a generated adapter's Update runs the insert, update or delete command
            ' that matches its RowState. Rows left Unchanged send nothing.
            staISOCountryAdapter.Update(ds.tblISOCountry)
            staAreaAdapter.Update(ds.tblArea)
            ' The allocation tables are written here among the reference tables, although their
            ' adapters are enrolled near the end of BeginTransaction's list.
            staClientAllocationAdapter.Update(ds.tblClientAllocation)
            staExtensionAllocationAdapter.Update(ds.tblExtensionAllocation)
            staBillingTypeAdapter.Update(ds.tblBillingType)
            staDigitTranslationAdapter.Update(ds.tblDigitTranslation)
            staLocationParseSettingAdapter.Update(ds.tblLocationParseSetting)
            staRegionPrefixAdapter.Update(ds.tblRegionPrefix)
            staAreaPrefixAdapter.Update(ds.tblAreaPrefix)
            staNationalCallTypeAdapter.Update(ds.tblNationalCallType)
            staNationalServiceAdapter.Update(ds.tblNationalService)
            staNationalServicePrefixAdapter.Update(ds.tblNationalServicePrefix)
            staLocationServiceAdapter.Update(ds.tblLocationService)
            staObretroPrefixAdapter.Update(ds.tblObretroPrefix)
            staTimeBandTypeAdapter.Update(ds.tblTimeBandType)
            ' User rows changed by the caller are saved with everything else in this transaction.
            ' Login reads the same table through this adapter.
            staCBSUserAdapter.Update(ds.tblCBSUser)
            staInternationalDialPrefixAdapter.Update(ds.tblInternationalDialPrefix)
            staNationalPrefixAdapter.Update(ds.tblNationalPrefix)
            staTimeBandAdapter.Update(ds.tblTimeBand)
            ' When a modified or deleted row affects zero database rows, DataAdapter.Update throws
            ' DBConcurrencyException. That lands in the Catch, and all earlier writes are undone.
            staNationalRateAdapter.Update(ds.tblNationalRate)
            staNationalCustomRateAdapter.Update(ds.tblNationalCustomRate)
            staNationalServiceRateAdapter.Update(ds.tblNationalServiceRate)
            staNationalServiceCustomRateAdapter.Update(ds.tblNationalServiceCustomRate)
            staLocationServiceRateAdapter.Update(ds.tblLocationServiceRate)
            staLocationServiceCustomRateAdapter.Update(ds.tblLocationServiceCustomRate)
            staCountryRateAdapter.Update(ds.tblCountryRate)
            staCountryCustomRateAdapter.Update(ds.tblCountryCustomRate)
            staAreaRateAdapter.Update(ds.tblAreaRate)
            staAreaCustomRateAdapter.Update(ds.tblAreaCustomRate)
            staLocationBillingTypeMarkupAdapter.Update(ds.tblLocationBillingTypeMarkup)
            staGlobalDialDiscountAdapter.Update(ds.tblGlobalDialDiscount)
            staMinimumCallChargeAdapter.Update(ds.tblMinimumCallCharge)
            staMinimumCallDurationAdapter.Update(ds.tblMinimumCallDuration)

            ' Package rows get here only if the caller added them. GetBaseCBSDataSet leaves the
            ' package tables empty.
            staPackageAdapter.Update(ds.tblPackage)
            ' A table with no rows passes through Update without any command being sent, so these
            ' lines cost nothing for a dataset from GetBaseCBSDataSet.
            staPackageBillingTypeMarkupAdapter.Update(ds.tblPackageBillingTypeMarkup)
            staPackageGroupDiscountAdapter.Update(ds.tblPackageGroupDiscount)
            staPackageMultiCallPlanAdapter.Update(ds.tblPackageMultiCallPlan)
            staPackageMultiCallPlanBillingTypeAdapter.Update(ds.tblPackageMultiCallPlanBillingType)
            staPackageCallCapPlanAdapter.Update(ds.tblPackageCallCapPlan)
            staPackageCountryRateAdapter.Update(ds.tblPackageCountryRate)
            staPackageCountryCustomRateAdapter.Update(ds.tblPackageCountryCustomRate)
            staPackageAreaRateAdapter.Update(ds.tblPackageAreaRate)
            staPackageAreaCustomRateAdapter.Update(ds.tblPackageAreaCustomRate)
            staPackageNationalRateAdapter.Update(ds.tblPackageNationalRate)
            staPackageNationalCustomRateAdapter.Update(ds.tblPackageNationalCustomRate)
            staPackageNationalServiceRateAdapter.Update(ds.tblPackageNationalServiceRate)
            staPackageNationalServiceCustomRateAdapter.Update(ds.tblPackageNationalServiceCustomRate)
            staPackageLocationServiceRateAdapter.Update(ds.tblPackageLocationServiceRate)
            staPackageLocationServiceCustomRateAdapter.Update(ds.tblPackageLocationServiceCustomRate)

            ' Within one table, Update executes the insert, update or delete for each row in the
            ' order the rows sit in the table. Across tables, the order is the order of these
            ' lines.
            staClientBillingTypeMarkupAdapter.Update(ds.tblClientBillingTypeMarkup)
            ' Client-level tables are written after all package tables. A failure here still rolls
            ' back the package and location writes above.
            staClientGroupDiscountAdapter.Update(ds.tblClientGroupDiscount)
            staClientMultiCallPlanAdapter.Update(ds.tblClientMultiCallPlan)
            staClientMultiCallPlanBillingTypeAdapter.Update(ds.tblClientMultiCallPlanBillingType)
            staClientCallCapPlanAdapter.Update(ds.tblClientCallCapPlan)
            staClientCountryRateAdapter.Update(ds.tblClientCountryRate)
            staClientCountryCustomRateAdapter.Update(ds.tblClientCountryCustomRate)
            staClientAreaRateAdapter.Update(ds.tblClientAreaRate)
            staClientAreaCustomRateAdapter.Update(ds.tblClientAreaCustomRate)
            staClientNationalRateAdapter.Update(ds.tblClientNationalRate)
            staClientNationalCustomRateAdapter.Update(ds.tblClientNationalCustomRate)
            staClientNationalServiceRateAdapter.Update(ds.tblClientNationalServiceRate)
            staClientNationalServiceCustomRateAdapter.Update(ds.tblClientNationalServiceCustomRate)
            staClientLocationServiceRateAdapter.Update(ds.tblClientLocationServiceRate)
            staClientLocationServiceCustomRateAdapter.Update(ds.tblClientLocationServiceCustomRate)

            ' Extension-level tables are the last group written before Commit.
            staExtensionBillingTypeMarkupAdapter.Update(ds.tblExtensionBillingTypeMarkup)
            staExtensionMultiCallPlanAdapter.Update(ds.tblExtensionMultiCallPlan)
            staExtensionMultiCallPlanBillingTypeAdapter.Update(ds.tblExtensionMultiCallPlanBillingType)
            staExtensionCallCapPlanAdapter.Update(ds.tblExtensionCallCapPlan)
            staExtensionCountryRateAdapter.Update(ds.tblExtensionCountryRate)
            staExtensionCountryCustomRateAdapter.Update(ds.tblExtensionCountryCustomRate)
            staExtensionAreaRateAdapter.Update(ds.tblExtensionAreaRate)
            staExtensionAreaCustomRateAdapter.Update(ds.tblExtensionAreaCustomRate)
            staExtensionNationalRateAdapter.Update(ds.tblExtensionNationalRate)
            staExtensionNationalCustomRateAdapter.Update(ds.tblExtensionNationalCustomRate)
            staExtensionNationalServiceRateAdapter.Update(ds.tblExtensionNationalServiceRate)
            staExtensionNationalServiceCustomRateAdapter.Update(ds.tblExtensionNationalServiceCustomRate)
            staExtensionLocationServiceRateAdapter.Update(ds.tblExtensionLocationServiceRate)
            staExtensionLocationServiceCustomRateAdapter.Update(ds.tblExtensionLocationServiceCustomRate)

            ' Commit makes every table write above permanent at once. Before this line none of
            ' them is committed.
            MyTransactor.Commit()
            ' True means every Update above ran without an exception and Commit returned.
            Return True
        Catch ex As Exception
            ' Undoes every write made since BeginTransaction, so the database is left as it was
            ' before the save.
            RollBackTransaction(trans, ex, False)
            ' ex.ToString includes the exception type, message, stack trace and inner exceptions,
            ' so the log carries more than the Boolean the caller receives.
            LogErr(ex.ToString)
            ' The caller's dataset is untouched by the failed attempt, because only the merged
            ' copy was used, so the same changes can be saved again.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Replaces the stored call records, stamps and call charges of one location and period with
    ''' the contents of theDS. The call-data part and the charge part each run only when their main
    ''' table has pending changes. Returns True after the commit.
    ''' </summary>
    Public Function SaveCallData(ByVal theDS As DataSet, ByVal LocationCode As String, ByVal PeriodCode As String) As Boolean
        ' A typed copy receives the caller's rows. The call-data block reads tblCallData from it,
        ' and the charge block reads the stamp and charge tables.
        Dim ds As New CBSCallDataSet
        ' Merge brings the caller's rows into a typed CBSCallDataSet and keeps their RowState,
        ' which is what the GetChanges tests and the Update calls read. The merged rows are new
        ' objects. The AcceptChanges that a successful Update performs therefore affects only this
        ' local copy, and the caller's dataset still reports its changes after the save.
        ds.Merge(theDS)
        ' Declared outside the loop with the typed row class, so the Insert call below can read
        ' columns by property name from each row returned by Select.
        Dim row As CBSCallDataSet.tblCallDataRow
        ' As in SaveCBSData, the Merge above runs before the Try. A Merge failure reaches the
        ' caller instead of returning False.
        Try
            ' Opens the connection if needed and starts one SqlTransaction for everything below.
            ' It must run before the first delete so that the deletes and the writes commit or
            ' roll back together.
            BeginCallCalculationTransaction()
            ' GetChanges returns Nothing when the table holds no added, modified or deleted rows.
            ' An untouched call-data table therefore leaves the stored records for this location
            ' and period alone. A single changed row makes the whole block run, and then every
            ' stored call record for the location and period is replaced, not only the changed
            ' ones.
            If ds.tblCallData.GetChanges IsNot Nothing Then
                ' This delete is limited by the LocationCode and PeriodCode arguments. Each insert
                ' below writes the row's own LocationCode and PeriodCode instead. Rows in
                ' tblCallData must carry the same pair as the arguments, or the save removes one
                ' period's records and writes the new ones under another.
                staCallDataAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                ' Select with no arguments returns the current rows and leaves out rows marked
                ' Deleted, so a row the caller deleted is not written back. Example: the caller
                ' holds three call rows and has deleted one; the stored records for the period are
                ' removed, and then two inserts run.
                For Each row In ds.tblCallData.Select
                    ' The argument order follows the adapter's Insert query and must stay in step
                    ' with it if columns change. pkid is taken from the row rather than left to
                    ' the database. Reading a typed column that holds DBNull throws
                    ' StrongTypingException. That stops the loop part way and sends the save to
                    ' the catch block with nothing committed.
                    staCallDataAdapter.Insert(row.LocationCode, row.PeriodCode, row.Extension, row.DateTimeOrigination, row.Duration, row.NumberDialed, row.AccountCode, _
                               row.pkid, row.CallDataTypeID, row.isBillable)
                Next
            End If

            ' The same test is applied to tblCallCharge alone, and it decides for all the tables
            ' in this block. Pending changes that exist only in a stamp table, in
            ' tblClientCallCharge or in tblExtensionCallCharge are not saved while tblCallCharge
            ' itself is unchanged.
            If ds.tblCallCharge.GetChanges IsNot Nothing Then
                ' Every stamp table and all three charge tables are cleared for the location and
                ' period before any of them is written. The rows in this dataset then become the
                ' complete set stored for the period.
                staGlobalDialDiscountStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staGlobalDialDiscountStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staBillingTypeMarkUpStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                ' Each delete removes rows by the method's LocationCode and PeriodCode arguments,
                ' not by codes carried in the dataset's rows.
                staRateStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staCustomRateStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staClientGroupDiscountStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staObretroPrefixStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staTimeBandStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staTimeBandTypeStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staBillingTypeStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staMinimumCallChargeStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                ' Minimum stamps are deleted charge first, then duration. They are enrolled in the
                ' opposite order, which has no effect on execution.
                staMinimumCallDurationStampAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)

                ' Charges are removed after the stamps, in the order written. All of it runs
                ' inside the one transaction, so a failure later on leaves these deletes undone
                ' when the transaction rolls back.
                staCallChargeAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                ' The inserts below use each row's own column values. Charge rows carrying a
                ' different location or period are written under those codes, not under the pair
                ' just cleared.
                staClientCallChargeAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)
                staExtensionCallChargeAdapter.DeleteByLocationAndPeriod(LocationCode, PeriodCode)

                ' Update sends only rows that have a pending RowState. AcceptChanges drops the rows
                ' the caller deleted, and SetAdded then marks every current row of this local copy
                ' Added, changed or not. Each Update below therefore inserts every current row, as
                ' the call-data block above does, so unchanged rows are written back as well.
                ds.AcceptChanges()
                ' Every table in the dataset is visited, including tblCallData and the lookup
                ' tables. Those rows become Added too, but no Update runs on them in this block.
                For Each table As DataTable In ds.Tables
                    For Each current As DataRow In table.Rows
                        ' Example: tblCallCharge holds four rows, one modified and one deleted by
                        ' the caller. AcceptChanges removes the deleted row, leaving three. All
                        ' three become Added, and the Update below inserts three rows after the
                        ' delete cleared the stored ones.
                        current.SetAdded()
                    Next
                Next
                ' The stamps are inserted first, in an order slightly different from their delete
                ' order. Every row is Added, so only each adapter's InsertCommand runs.
                staGlobalDialDiscountStampAdapter.Update(ds.tblGlobalDialDiscountStamp)
                staBillingTypeMarkUpStampAdapter.Update(ds.tblBillingTypeMarkupStamp)
                staRateStampAdapter.Update(ds.tblRateStamp)
                staCustomRateStampAdapter.Update(ds.tblCustomRateStamp)
                staClientGroupDiscountStampAdapter.Update(ds.tblClientGroupDiscountStamp)
                staObretroPrefixStampAdapter.Update(ds.tblObretroPrefixStamp)
                staTimeBandStampAdapter.Update(ds.tblTimeBandStamp)
                staTimeBandTypeStampAdapter.Update(ds.tblTimeBandTypeStamp)
                staBillingTypeStampAdapter.Update(ds.tblBillingTypeStamp)
                staMinimumCallChargeStampAdapter.Update(ds.tblMinimumCallChargeStamp)
                staMinimumCallDurationStampAdapter.Update(ds.tblMinimumCallDurationStamp)
                ' The call charges are inserted after all stamps and before the client and
                ' extension charges.
                staCallChargeAdapter.Update(ds.tblCallCharge)
                staClientCallChargeAdapter.Update(ds.tblClientCallCharge)
                ' This is the last write before Commit. A failure here rolls back the call-data
                ' inserts as well, since everything shares one transaction.
                staExtensionCallChargeAdapter.Update(ds.tblExtensionCallCharge)
            End If

            ' Commit is reached even when neither block ran. In that case the transaction holds no
            ' work, and the method returns True.
            MyTransactor.Commit()
            ' True also covers the case where neither block ran because no table had pending
            ' changes.
            Return True
        Catch ex As Exception
            ' When the rollback itself raises a SqlException while the transaction is still live,
            ' RollBackTransaction throws a new Exception from inside this Catch. That exception
            ' leaves the method before LogErr and Return False run.
            RollBackTransaction(trans, ex, False)
            ' The full exception text goes to the error log, and the caller gets only False.
            LogErr(ex.ToString)
            ' The caller's own dataset still holds its pending changes, so a retry can pass it
            ' again unchanged.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks a login in two steps. First a tblCBSUser row must exist for the name, then the user
    ''' view must match both the name and the password. An empty result at either step returns
    ''' False. No transaction is used.
    ''' </summary>
    Public Function Login(ByVal Username As String, ByVal Password As String) As Boolean
        ' A fresh CBSDataSet holds both lookups. No data from GetBaseCBSDataSet is reused.
        Dim ds As New CBSDataSet
        ' The name is passed to the query as given. No trimming or case change happens in this
        ' method.
        staCBSUserAdapter.FillByUsername(ds.tblCBSUser, Username)
        ' A count below 1 means no row. Two or more rows for the same name still pass this step.
        If ds.tblCBSUser.Rows.Count < 1 Then
            ' A missing tblCBSUser row ends the check before the password is ever sent to the
            ' database.
            Return False
        End If
        ' The password goes to the adapter query as given, and the comparison happens in that
        ' query.
        staView_CYRETRAStblUserAdapter.FillByUsernameAndPassword(ds.view_CYRETRAStblUser, Username, Password)
        ' Two or more matching rows still pass, since only a count below 1 fails.
        If ds.view_CYRETRAStblUser.Rows.Count < 1 Then
            ' A name that exists in tblCBSUser but fails the view query also returns False, so the
            ' caller cannot tell which step failed.
            Return False
        End If
        ' True reports only that both queries returned rows. No user data leaves this method.
        Return True
    End Function

#End Region

#Region "Transactions"
    ''' <summary>
    ''' One transactor per instance. Both Begin methods call AddTableAdapter on this same object
    ''' each time a save starts.
    ''' </summary>
    Private _MyTransactor As TableAdapterTransactor
    ''' <summary>
    ''' Created lazily and then kept for the instance, so every save and rollback in this class goes
    ''' through the same object.
    ''' </summary>
    Private ReadOnly Property MyTransactor() As TableAdapterTransactor
        Get
            If _MyTransactor Is Nothing Then
                ' TableAdapterTransactor comes from the imported library. This class calls four of
                ' its members: AddTableAdapter, BeginTransaction, Commit and Rollback.
                _MyTransactor = New TableAdapterTransactor
            End If
            ' The transactor is never replaced, so the adapters enrolled by earlier saves are
            ' still held by this same object.
            Return _MyTransactor
        End Get
    End Property
    ''' <summary>
    ''' Enrolls every CBSDataSet adapter that SaveCBSData updates, plus the call-data, stamp and
    ''' charge adapters, in MyTransactor. It then opens the shared connection if needed and starts
    ''' one transaction on it.
    ''' </summary>
    Private Sub BeginTransaction()
        ' Each getter creates its adapter on first use, so enrollment alone can create an adapter
        ' that no Fill has touched yet.
        MyTransactor.AddTableAdapter(staISOCountryAdapter)
        MyTransactor.AddTableAdapter(staAreaAdapter)
        MyTransactor.AddTableAdapter(staBillingTypeAdapter)
        MyTransactor.AddTableAdapter(staDigitTranslationAdapter)
        MyTransactor.AddTableAdapter(staLocationParseSettingAdapter)
        MyTransactor.AddTableAdapter(staRegionPrefixAdapter)
        MyTransactor.AddTableAdapter(staAreaPrefixAdapter)
        MyTransactor.AddTableAdapter(staNationalCallTypeAdapter)
        MyTransactor.AddTableAdapter(staNationalServiceAdapter)
        MyTransactor.AddTableAdapter(staNationalServicePrefixAdapter)
        MyTransactor.AddTableAdapter(staLocationServiceAdapter)
        MyTransactor.AddTableAdapter(staObretroPrefixAdapter)
        MyTransactor.AddTableAdapter(staTimeBandTypeAdapter)
        MyTransactor.AddTableAdapter(staCBSUserAdapter)
        MyTransactor.AddTableAdapter(staInternationalDialPrefixAdapter)
        MyTransactor.AddTableAdapter(staNationalPrefixAdapter)
        MyTransactor.AddTableAdapter(staNationalRateAdapter)
        MyTransactor.AddTableAdapter(staNationalCustomRateAdapter)
        MyTransactor.AddTableAdapter(staNationalServiceRateAdapter)
        MyTransactor.AddTableAdapter(staNationalServiceCustomRateAdapter)
        MyTransactor.AddTableAdapter(staLocationServiceRateAdapter)
        MyTransactor.AddTableAdapter(staLocationServiceCustomRateAdapter)
        MyTransactor.AddTableAdapter(staCountryRateAdapter)
        MyTransactor.AddTableAdapter(staCountryCustomRateAdapter)
        MyTransactor.AddTableAdapter(staAreaRateAdapter)
        MyTransactor.AddTableAdapter(staAreaCustomRateAdapter)
        MyTransactor.AddTableAdapter(staTimeBandAdapter)
        MyTransactor.AddTableAdapter(staLocationBillingTypeMarkupAdapter)
        MyTransactor.AddTableAdapter(staGlobalDialDiscountAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallChargeAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallDurationAdapter)

        ' No method fills package tables, so unless an earlier save already created them, these
        ' package adapters are first created here.
        MyTransactor.AddTableAdapter(staPackageAdapter)
        MyTransactor.AddTableAdapter(staPackageBillingTypeMarkupAdapter)
        MyTransactor.AddTableAdapter(staPackageGroupDiscountAdapter)
        MyTransactor.AddTableAdapter(staPackageMultiCallPlanAdapter)
        MyTransactor.AddTableAdapter(staPackageMultiCallPlanBillingTypeAdapter)
        MyTransactor.AddTableAdapter(staPackageCallCapPlanAdapter)
        MyTransactor.AddTableAdapter(staPackageCountryRateAdapter)
        MyTransactor.AddTableAdapter(staPackageCountryCustomRateAdapter)
        MyTransactor.AddTableAdapter(staPackageAreaRateAdapter)
        MyTransactor.AddTableAdapter(staPackageAreaCustomRateAdapter)
        MyTransactor.AddTableAdapter(staPackageNationalRateAdapter)
        MyTransactor.AddTableAdapter(staPackageNationalCustomRateAdapter)
        MyTransactor.AddTableAdapter(staPackageNationalServiceRateAdapter)
        MyTransactor.AddTableAdapter(staPackageNationalServiceCustomRateAdapter)
        MyTransactor.AddTableAdapter(staPackageLocationServiceRateAdapter)
        MyTransactor.AddTableAdapter(staPackageLocationServiceCustomRateAdapter)

        ' Client-level adapters are enrolled in the same order SaveCBSData updates them.
        MyTransactor.AddTableAdapter(staClientBillingTypeMarkupAdapter)
        MyTransactor.AddTableAdapter(staClientGroupDiscountAdapter)
        MyTransactor.AddTableAdapter(staClientMultiCallPlanAdapter)
        MyTransactor.AddTableAdapter(staClientMultiCallPlanBillingTypeAdapter)
        MyTransactor.AddTableAdapter(staClientCallCapPlanAdapter)
        MyTransactor.AddTableAdapter(staClientCountryRateAdapter)
        MyTransactor.AddTableAdapter(staClientCountryCustomRateAdapter)
        MyTransactor.AddTableAdapter(staClientAreaRateAdapter)
        MyTransactor.AddTableAdapter(staClientAreaCustomRateAdapter)
        MyTransactor.AddTableAdapter(staClientNationalRateAdapter)
        MyTransactor.AddTableAdapter(staClientNationalCustomRateAdapter)
        MyTransactor.AddTableAdapter(staClientNationalServiceRateAdapter)
        MyTransactor.AddTableAdapter(staClientNationalServiceCustomRateAdapter)
        MyTransactor.AddTableAdapter(staClientLocationServiceRateAdapter)
        MyTransactor.AddTableAdapter(staClientLocationServiceCustomRateAdapter)

        ' Extension-level adapters follow the client group, again matching the Update order in
        ' SaveCBSData.
        MyTransactor.AddTableAdapter(staExtensionBillingTypeMarkupAdapter)
        MyTransactor.AddTableAdapter(staExtensionMultiCallPlanAdapter)
        MyTransactor.AddTableAdapter(staExtensionMultiCallPlanBillingTypeAdapter)
        MyTransactor.AddTableAdapter(staExtensionCallCapPlanAdapter)
        MyTransactor.AddTableAdapter(staExtensionCountryRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionCountryCustomRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionAreaRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionAreaCustomRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionNationalRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionNationalCustomRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionNationalServiceRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionNationalServiceCustomRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionLocationServiceRateAdapter)
        MyTransactor.AddTableAdapter(staExtensionLocationServiceCustomRateAdapter)


        ' The call-data, stamp and charge adapters are enrolled here as well, although SaveCBSData
        ' runs no command through them.
        MyTransactor.AddTableAdapter(staCallDataAdapter)
        MyTransactor.AddTableAdapter(staCallChargeAdapter)
        MyTransactor.AddTableAdapter(staClientCallChargeAdapter)
        ' SaveCBSData updates these two allocation adapters near its start. Their enrollment sits
        ' in this last group, and without it their Update would fail under the pending
        ' transaction.
        MyTransactor.AddTableAdapter(staClientAllocationAdapter)
        MyTransactor.AddTableAdapter(staExtensionAllocationAdapter)
        ' The stamp adapters are enrolled in the same order as in BeginCallCalculationTransaction.
        MyTransactor.AddTableAdapter(staGlobalDialDiscountStampAdapter)
        MyTransactor.AddTableAdapter(staBillingTypeMarkUpStampAdapter)
        MyTransactor.AddTableAdapter(staRateStampAdapter)
        MyTransactor.AddTableAdapter(staCustomRateStampAdapter)
        MyTransactor.AddTableAdapter(staClientGroupDiscountStampAdapter)
        MyTransactor.AddTableAdapter(staObretroPrefixStampAdapter)
        MyTransactor.AddTableAdapter(staTimeBandStampAdapter)
        MyTransactor.AddTableAdapter(staTimeBandTypeStampAdapter)
        MyTransactor.AddTableAdapter(staBillingTypeStampAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallDurationStampAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallChargeStampAdapter)
        MyTransactor.AddTableAdapter(staCallDataAdapter)
        MyTransactor.AddTableAdapter(staCallChargeAdapter)
        MyTransactor.AddTableAdapter(staClientCallChargeAdapter)
        ' The extension call charge adapter completes the call-side group, matching the charge
        ' adapters that SaveCallData uses.
        MyTransactor.AddTableAdapter(staExtensionCallChargeAdapter)

        ' Only a connection that is not open gets opened. Nothing in this class closes the
        ' connection after Commit or Rollback. After the first save it stays open, and later Fill
        ' calls run on it.
        If MyConnection.State <> ConnectionState.Open Then
            ' Open uses the connection string read on first access. If the setting is missing,
            ' Open throws here, inside the calling save's Try.
            MyConnection.Open()
        End If
        ' The transaction is kept in trans so that RollBackTransaction can check its Connection. A
        ' SqlConnection accepts one pending local transaction at a time. If a transaction were
        ' still open here, BeginTransaction would throw.
        trans = MyConnection.BeginTransaction
        ' Passes trans to the transactor for the adapters enrolled above.
        MyTransactor.BeginTransaction(trans)
    End Sub
    ''' <summary>
    ''' A narrower enrollment used by SaveCallData: the charge-level and rate-type adapters, the
    ''' stamp adapters, call data and the three charge adapters. An adapter used inside SaveCallData
    ''' but missing from this list fails for the same reason as in BeginTransaction.
    ''' </summary>
    Private Sub BeginCallCalculationTransaction()
        ' Charge-level and rate-type adapters are enrolled although SaveCallData runs no command
        ' through them. The call-data-type and result-code adapters are not enrolled in either
        ' Begin method.
        MyTransactor.AddTableAdapter(staChargeLevelAdapter)
        MyTransactor.AddTableAdapter(staRateTypeAdapter)
        MyTransactor.AddTableAdapter(staGlobalDialDiscountStampAdapter)
        MyTransactor.AddTableAdapter(staBillingTypeMarkUpStampAdapter)
        MyTransactor.AddTableAdapter(staRateStampAdapter)
        MyTransactor.AddTableAdapter(staCustomRateStampAdapter)
        MyTransactor.AddTableAdapter(staClientGroupDiscountStampAdapter)
        MyTransactor.AddTableAdapter(staObretroPrefixStampAdapter)
        MyTransactor.AddTableAdapter(staTimeBandStampAdapter)
        MyTransactor.AddTableAdapter(staTimeBandTypeStampAdapter)
        MyTransactor.AddTableAdapter(staBillingTypeStampAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallDurationStampAdapter)
        MyTransactor.AddTableAdapter(staMinimumCallChargeStampAdapter)
        ' Call data is enrolled after the stamps. SaveCallData uses it first, for
        ' DeleteByLocationAndPeriod and the row-by-row Insert.
        MyTransactor.AddTableAdapter(staCallDataAdapter)
        MyTransactor.AddTableAdapter(staCallChargeAdapter)
        MyTransactor.AddTableAdapter(staClientCallChargeAdapter)
        MyTransactor.AddTableAdapter(staExtensionCallChargeAdapter)

        ' Same open-if-needed check as in BeginTransaction. After any earlier save the connection
        ' is already open, and this branch is skipped.
        If MyConnection.State <> ConnectionState.Open Then
            MyConnection.Open()
        End If
        ' The new transaction replaces whatever trans held from an earlier save of either kind.
        trans = MyConnection.BeginTransaction
        ' The transactor receives the same SqlTransaction that was just started, so the deletes,
        ' inserts and updates of SaveCallData run inside it.
        MyTransactor.BeginTransaction(trans)
    End Sub
    ''' <summary>
    ''' Rolls back through the transactor, then throws e again unless ThrowOriginalException is
    ''' False. Both save methods pass False, so they log e and return False.
    ''' </summary>
    Private Sub RollBackTransaction(ByVal Trans As SqlTransaction, ByVal e As Exception, Optional ByVal ThrowOriginalException As Boolean = True)
        ' The Trans parameter is used only in the Catch below. The rollback itself goes through
        ' the transactor.
        Try
            ' Only a SqlException raised by the rollback is handled here. An exception of any
            ' other type propagates in place of e.
            MyTransactor.Rollback()
        Catch ex2 As SqlException
            ' SqlTransaction.Connection becomes Nothing once the transaction has finished. When it
            ' is already Nothing, the rollback exception is dropped and e is thrown below. When
            ' the transaction is still live, a new Exception is thrown with e as its
            ' InnerException, and e itself is not thrown again.
            If Trans.Connection IsNot Nothing Then
                ' The new exception carries e as its InnerException, so the original failure is
                ' still reachable by whoever catches it.
                Throw New Exception( _
                    "An exception of type " + ex2.GetType().ToString() + _
                    " was encountered while attempting to roll back the transaction.", e)
            End If
        End Try


        ' Both save methods pass False, so this branch runs only for a caller that omits the
        ' argument or passes True, and none in this class does.
        If ThrowOriginalException Then
            ' Rethrows the original exception that the caller handed in, not the rollback
            ' exception.
            Throw e
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Both save methods send their error logging through this single helper.
    ''' </summary>
    Private Sub LogErr(ByVal Message As String)
        ' The message is passed to LogWriter.ErrLog unchanged. The saves pass ex.ToString, so the
        ' entry includes the full exception text.
        LogWriter.ErrLog(Message)
    End Sub

End Class
