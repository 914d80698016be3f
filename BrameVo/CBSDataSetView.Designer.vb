Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CBSDataSetView"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Private tabletblNationalCallTypeView As tblNationalCallTypeViewDataTable
    
    Private tabletblNationalServiceView As tblNationalServiceViewDataTable
    
    Private tabletblNationalPrefixView As tblNationalPrefixViewDataTable
    
    Private tabletblLocationServiceView As tblLocationServiceViewDataTable
    
    Private tabletblAreaPrefixView As tblAreaPrefixViewDataTable
    
    Private tabletblInternationalDialPrefixView As tblInternationalDialPrefixViewDataTable
    
    Private tabletblNationalRateView As tblNationalRateViewDataTable
    
    Private tabletblLocationServiceRateView As tblLocationServiceRateViewDataTable
    
    Private tabletblAreaRateView As tblAreaRateViewDataTable
    
    Private tabletblNationalServiceRateView As tblNationalServiceRateViewDataTable
    
    Private tabletblRegionPrefixView As tblRegionPrefixViewDataTable
    
    Private tabletblTimeBandView As tblTimeBandViewDataTable
    
    Private tabletblLocationBillingTypeMarkUpView As tblLocationBillingTypeMarkUpViewDataTable
    
    Private tabletblLocationMinimumCallSettingView As tblLocationMinimumCallSettingViewDataTable
    
    Private tabletblLocationMinimumCallChargeView As tblLocationMinimumCallChargeViewDataTable
    
    Private tabletblLocationMinimumCallDurationView As tblLocationMinimumCallDurationViewDataTable
    
    Private tabletblLocationGlobalDialDiscountView As tblLocationGlobalDialDiscountViewDataTable
    
    Private tabletblClientBillingtypeMarkUpView As tblClientBillingtypeMarkUpViewDataTable
    
    Private tabletblExtensionBillingtypeMarkUpView As tblExtensionBillingtypeMarkUpViewDataTable
    
    Private tabletblPackageBillingTypeMarkUpView As tblPackageBillingTypeMarkUpViewDataTable
    
    Private tabletblPackageGroupDiscountView As tblPackageGroupDiscountViewDataTable
    
    Private tabletblClientGroupDiscountView As tblClientGroupDiscountViewDataTable
    
    Private tabletblClientCallCapPlanView As tblClientCallCapPlanViewDataTable
    
    Private tabletblExtensionCallCapPlanView As tblExtensionCallCapPlanViewDataTable
    
    Private tabletblPackageCallCapPlanView As tblPackageCallCapPlanViewDataTable
    
    Private tabletblPackageMultiCallPlanView As tblPackageMultiCallPlanViewDataTable
    
    Private tabletblClientMultiCallPlanView As tblClientMultiCallPlanViewDataTable
    
    Private tabletblExtensionMultiCallPlanView As tblExtensionMultiCallPlanViewDataTable
    
    Private tabletblPackageMultiCallPlanBillingTypeView As tblPackageMultiCallPlanBillingTypeViewDataTable
    
    Private tabletblClientMultiCallPlanBillingTypeView As tblClientMultiCallPlanBillingTypeViewDataTable
    
    Private tabletblExtensionMultiCallPlanBillingTypeView As tblExtensionMultiCallPlanBillingTypeViewDataTable
    
    Private tabletblPackageNationalRateView As tblPackageNationalRateViewDataTable
    
    Private tabletblPackageLocationServiceRateView As tblPackageLocationServiceRateViewDataTable
    
    Private tabletblPackageAreaRateView As tblPackageAreaRateViewDataTable
    
    Private tabletblPackageNationalServiceRateView As tblPackageNationalServiceRateViewDataTable
    
    Private tabletblClientNationalRateView As tblClientNationalRateViewDataTable
    
    Private tabletblClientLocationServiceRateView As tblClientLocationServiceRateViewDataTable
    
    Private tabletblClientAreaRateView As tblClientAreaRateViewDataTable
    
    Private tabletblClientNationalServiceRateView As tblClientNationalServiceRateViewDataTable
    
    Private tabletblExtensionNationalRateView As tblExtensionNationalRateViewDataTable
    
    Private tabletblExtensionLocationServiceRateView As tblExtensionLocationServiceRateViewDataTable
    
    Private tabletblExtensionAreaRateView As tblExtensionAreaRateViewDataTable
    
    Private tabletblExtensionNationalServiceRateView As tblExtensionNationalServiceRateViewDataTable
    
    Private tabletblCallChargeView As tblCallChargeViewDataTable
    
    Private tabletblExtensionCallChargeView As tblExtensionCallChargeViewDataTable
    
    Private tabletblClientCallChargeView As tblClientCallChargeViewDataTable
    
    Private tabletblCountryRateView As tblCountryRateViewDataTable
    
    Private tabletblExceptionCallChargeView As tblExceptionCallChargeViewDataTable
    
    Private tabletblAreaView As tblAreaViewDataTable
    
    Private tabletblNationalServicePrefixView As tblNationalServicePrefixViewDataTable
    
    Private tabletblClientCountryRateView As tblClientCountryRateViewDataTable
    
    Private tabletblExtensionCountryRateView As tblExtensionCountryRateViewDataTable
    
    Private tableview_CYRETRAStblClientView As view_CYRETRAStblClientViewDataTable
    
    Private tabletblExtensionAllocationView As tblExtensionAllocationViewDataTable
    
    Private tabletblCallDataView As tblCallDataViewDataTable
    
    Private tabletblNumberPlanView As tblNumberPlanViewDataTable
    
    Private tabletblInternationalCountryPrefixView As tblInternationalCountryPrefixViewDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblNationalCallTypeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalCallTypeViewDataTable(ds.Tables("tblNationalCallTypeView")))
            End If
            If (Not (ds.Tables("tblNationalServiceView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServiceViewDataTable(ds.Tables("tblNationalServiceView")))
            End If
            If (Not (ds.Tables("tblNationalPrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalPrefixViewDataTable(ds.Tables("tblNationalPrefixView")))
            End If
            If (Not (ds.Tables("tblLocationServiceView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationServiceViewDataTable(ds.Tables("tblLocationServiceView")))
            End If
            If (Not (ds.Tables("tblAreaPrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaPrefixViewDataTable(ds.Tables("tblAreaPrefixView")))
            End If
            If (Not (ds.Tables("tblInternationalDialPrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblInternationalDialPrefixViewDataTable(ds.Tables("tblInternationalDialPrefixView")))
            End If
            If (Not (ds.Tables("tblNationalRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalRateViewDataTable(ds.Tables("tblNationalRateView")))
            End If
            If (Not (ds.Tables("tblLocationServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationServiceRateViewDataTable(ds.Tables("tblLocationServiceRateView")))
            End If
            If (Not (ds.Tables("tblAreaRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaRateViewDataTable(ds.Tables("tblAreaRateView")))
            End If
            If (Not (ds.Tables("tblNationalServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServiceRateViewDataTable(ds.Tables("tblNationalServiceRateView")))
            End If
            If (Not (ds.Tables("tblRegionPrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblRegionPrefixViewDataTable(ds.Tables("tblRegionPrefixView")))
            End If
            If (Not (ds.Tables("tblTimeBandView")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandViewDataTable(ds.Tables("tblTimeBandView")))
            End If
            If (Not (ds.Tables("tblLocationBillingTypeMarkUpView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationBillingTypeMarkUpViewDataTable(ds.Tables("tblLocationBillingTypeMarkUpView")))
            End If
            If (Not (ds.Tables("tblLocationMinimumCallSettingView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationMinimumCallSettingViewDataTable(ds.Tables("tblLocationMinimumCallSettingView")))
            End If
            If (Not (ds.Tables("tblLocationMinimumCallChargeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationMinimumCallChargeViewDataTable(ds.Tables("tblLocationMinimumCallChargeView")))
            End If
            If (Not (ds.Tables("tblLocationMinimumCallDurationView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationMinimumCallDurationViewDataTable(ds.Tables("tblLocationMinimumCallDurationView")))
            End If
            If (Not (ds.Tables("tblLocationGlobalDialDiscountView")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationGlobalDialDiscountViewDataTable(ds.Tables("tblLocationGlobalDialDiscountView")))
            End If
            If (Not (ds.Tables("tblClientBillingtypeMarkUpView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientBillingtypeMarkUpViewDataTable(ds.Tables("tblClientBillingtypeMarkUpView")))
            End If
            If (Not (ds.Tables("tblExtensionBillingtypeMarkUpView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionBillingtypeMarkUpViewDataTable(ds.Tables("tblExtensionBillingtypeMarkUpView")))
            End If
            If (Not (ds.Tables("tblPackageBillingTypeMarkUpView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageBillingTypeMarkUpViewDataTable(ds.Tables("tblPackageBillingTypeMarkUpView")))
            End If
            If (Not (ds.Tables("tblPackageGroupDiscountView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageGroupDiscountViewDataTable(ds.Tables("tblPackageGroupDiscountView")))
            End If
            If (Not (ds.Tables("tblClientGroupDiscountView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientGroupDiscountViewDataTable(ds.Tables("tblClientGroupDiscountView")))
            End If
            If (Not (ds.Tables("tblClientCallCapPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCallCapPlanViewDataTable(ds.Tables("tblClientCallCapPlanView")))
            End If
            If (Not (ds.Tables("tblExtensionCallCapPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCallCapPlanViewDataTable(ds.Tables("tblExtensionCallCapPlanView")))
            End If
            If (Not (ds.Tables("tblPackageCallCapPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageCallCapPlanViewDataTable(ds.Tables("tblPackageCallCapPlanView")))
            End If
            If (Not (ds.Tables("tblPackageMultiCallPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageMultiCallPlanViewDataTable(ds.Tables("tblPackageMultiCallPlanView")))
            End If
            If (Not (ds.Tables("tblClientMultiCallPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientMultiCallPlanViewDataTable(ds.Tables("tblClientMultiCallPlanView")))
            End If
            If (Not (ds.Tables("tblExtensionMultiCallPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionMultiCallPlanViewDataTable(ds.Tables("tblExtensionMultiCallPlanView")))
            End If
            If (Not (ds.Tables("tblPackageMultiCallPlanBillingTypeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageMultiCallPlanBillingTypeViewDataTable(ds.Tables("tblPackageMultiCallPlanBillingTypeView")))
            End If
            If (Not (ds.Tables("tblClientMultiCallPlanBillingTypeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientMultiCallPlanBillingTypeViewDataTable(ds.Tables("tblClientMultiCallPlanBillingTypeView")))
            End If
            If (Not (ds.Tables("tblExtensionMultiCallPlanBillingTypeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionMultiCallPlanBillingTypeViewDataTable(ds.Tables("tblExtensionMultiCallPlanBillingTypeView")))
            End If
            If (Not (ds.Tables("tblPackageNationalRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalRateViewDataTable(ds.Tables("tblPackageNationalRateView")))
            End If
            If (Not (ds.Tables("tblPackageLocationServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageLocationServiceRateViewDataTable(ds.Tables("tblPackageLocationServiceRateView")))
            End If
            If (Not (ds.Tables("tblPackageAreaRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageAreaRateViewDataTable(ds.Tables("tblPackageAreaRateView")))
            End If
            If (Not (ds.Tables("tblPackageNationalServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalServiceRateViewDataTable(ds.Tables("tblPackageNationalServiceRateView")))
            End If
            If (Not (ds.Tables("tblClientNationalRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalRateViewDataTable(ds.Tables("tblClientNationalRateView")))
            End If
            If (Not (ds.Tables("tblClientLocationServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientLocationServiceRateViewDataTable(ds.Tables("tblClientLocationServiceRateView")))
            End If
            If (Not (ds.Tables("tblClientAreaRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientAreaRateViewDataTable(ds.Tables("tblClientAreaRateView")))
            End If
            If (Not (ds.Tables("tblClientNationalServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalServiceRateViewDataTable(ds.Tables("tblClientNationalServiceRateView")))
            End If
            If (Not (ds.Tables("tblExtensionNationalRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalRateViewDataTable(ds.Tables("tblExtensionNationalRateView")))
            End If
            If (Not (ds.Tables("tblExtensionLocationServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionLocationServiceRateViewDataTable(ds.Tables("tblExtensionLocationServiceRateView")))
            End If
            If (Not (ds.Tables("tblExtensionAreaRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAreaRateViewDataTable(ds.Tables("tblExtensionAreaRateView")))
            End If
            If (Not (ds.Tables("tblExtensionNationalServiceRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalServiceRateViewDataTable(ds.Tables("tblExtensionNationalServiceRateView")))
            End If
            If (Not (ds.Tables("tblCallChargeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallChargeViewDataTable(ds.Tables("tblCallChargeView")))
            End If
            If (Not (ds.Tables("tblExtensionCallChargeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCallChargeViewDataTable(ds.Tables("tblExtensionCallChargeView")))
            End If
            If (Not (ds.Tables("tblClientCallChargeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCallChargeViewDataTable(ds.Tables("tblClientCallChargeView")))
            End If
            If (Not (ds.Tables("tblCountryRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryRateViewDataTable(ds.Tables("tblCountryRateView")))
            End If
            If (Not (ds.Tables("tblExceptionCallChargeView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExceptionCallChargeViewDataTable(ds.Tables("tblExceptionCallChargeView")))
            End If
            If (Not (ds.Tables("tblAreaView")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaViewDataTable(ds.Tables("tblAreaView")))
            End If
            If (Not (ds.Tables("tblNationalServicePrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServicePrefixViewDataTable(ds.Tables("tblNationalServicePrefixView")))
            End If
            If (Not (ds.Tables("tblClientCountryRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCountryRateViewDataTable(ds.Tables("tblClientCountryRateView")))
            End If
            If (Not (ds.Tables("tblExtensionCountryRateView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCountryRateViewDataTable(ds.Tables("tblExtensionCountryRateView")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblClientView")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblClientViewDataTable(ds.Tables("view_CYRETRAStblClientView")))
            End If
            If (Not (ds.Tables("tblExtensionAllocationView")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAllocationViewDataTable(ds.Tables("tblExtensionAllocationView")))
            End If
            If (Not (ds.Tables("tblCallDataView")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDataViewDataTable(ds.Tables("tblCallDataView")))
            End If
            If (Not (ds.Tables("tblNumberPlanView")) Is Nothing) Then
                MyBase.Tables.Add(New tblNumberPlanViewDataTable(ds.Tables("tblNumberPlanView")))
            End If
            If (Not (ds.Tables("tblInternationalCountryPrefixView")) Is Nothing) Then
                MyBase.Tables.Add(New tblInternationalCountryPrefixViewDataTable(ds.Tables("tblInternationalCountryPrefixView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblNationalCallTypeView() As tblNationalCallTypeViewDataTable
        Get
            Return Me.tabletblNationalCallTypeView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblNationalServiceView() As tblNationalServiceViewDataTable
        Get
            Return Me.tabletblNationalServiceView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblNationalPrefixView() As tblNationalPrefixViewDataTable
        Get
            Return Me.tabletblNationalPrefixView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationServiceView() As tblLocationServiceViewDataTable
        Get
            Return Me.tabletblLocationServiceView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblAreaPrefixView() As tblAreaPrefixViewDataTable
        Get
            Return Me.tabletblAreaPrefixView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblInternationalDialPrefixView() As tblInternationalDialPrefixViewDataTable
        Get
            Return Me.tabletblInternationalDialPrefixView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblNationalRateView() As tblNationalRateViewDataTable
        Get
            Return Me.tabletblNationalRateView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationServiceRateView() As tblLocationServiceRateViewDataTable
        Get
            Return Me.tabletblLocationServiceRateView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblAreaRateView() As tblAreaRateViewDataTable
        Get
            Return Me.tabletblAreaRateView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblNationalServiceRateView() As tblNationalServiceRateViewDataTable
        Get
            Return Me.tabletblNationalServiceRateView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblRegionPrefixView() As tblRegionPrefixViewDataTable
        Get
            Return Me.tabletblRegionPrefixView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblTimeBandView() As tblTimeBandViewDataTable
        Get
            Return Me.tabletblTimeBandView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationBillingTypeMarkUpView() As tblLocationBillingTypeMarkUpViewDataTable
        Get
            Return Me.tabletblLocationBillingTypeMarkUpView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationMinimumCallSettingView() As tblLocationMinimumCallSettingViewDataTable
        Get
            Return Me.tabletblLocationMinimumCallSettingView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationMinimumCallChargeView() As tblLocationMinimumCallChargeViewDataTable
        Get
            Return Me.tabletblLocationMinimumCallChargeView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationMinimumCallDurationView() As tblLocationMinimumCallDurationViewDataTable
        Get
            Return Me.tabletblLocationMinimumCallDurationView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLocationGlobalDialDiscountView() As tblLocationGlobalDialDiscountViewDataTable
        Get
            Return Me.tabletblLocationGlobalDialDiscountView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblClientBillingtypeMarkUpView() As tblClientBillingtypeMarkUpViewDataTable
        Get
            Return Me.tabletblClientBillingtypeMarkUpView
        End Get
    End Property
    
End Class
