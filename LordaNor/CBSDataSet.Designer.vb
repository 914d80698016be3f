Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("CBSDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblCBSUser As tblCBSUserDataTable
    
    Private tableview_CYRETRAStblUser As view_CYRETRAStblUserDataTable
    
    Private tabletblTimeBandType As tblTimeBandTypeDataTable
    
    Private tabletblObretroPrefix As tblObretroPrefixDataTable
    
    Private tableview_CYRETRAStblCountry As view_CYRETRAStblCountryDataTable
    
    Private tabletblBillingType As tblBillingTypeDataTable
    
    Private tabletblNationalCallType As tblNationalCallTypeDataTable
    
    Private tableview_CYRETRAStblLocation As view_CYRETRAStblLocationDataTable
    
    Private tabletblNationalPrefix As tblNationalPrefixDataTable
    
    Private tabletblInternationalDialPrefix As tblInternationalDialPrefixDataTable
    
    Private tableview_CYRETRAStblCity As view_CYRETRAStblCityDataTable
    
    Private tabletblTimeBand As tblTimeBandDataTable
    
    Private tabletblLocationService As tblLocationServiceDataTable
    
    Private tabletblLocationServiceRate As tblLocationServiceRateDataTable
    
    Private tabletblLocationServiceCustomRate As tblLocationServiceCustomRateDataTable
    
    Private tabletblNationalRate As tblNationalRateDataTable
    
    Private tabletblNationalCustomRate As tblNationalCustomRateDataTable
    
    Private tableview_CYRETRAStblBillingPeriod As view_CYRETRAStblBillingPeriodDataTable
    
    Private tabletblPackage As tblPackageDataTable
    
    Private tabletblPackageNationalRate As tblPackageNationalRateDataTable
    
    Private tabletblPackageLocationServiceRate As tblPackageLocationServiceRateDataTable
    
    Private tabletblPackageNationalServiceRate As tblPackageNationalServiceRateDataTable
    
    Private tabletblPackageLocationServiceCustomRate As tblPackageLocationServiceCustomRateDataTable
    
    Private tabletblPackageNationalServiceCustomRate As tblPackageNationalServiceCustomRateDataTable
    
    Private tabletblPackageNationalCustomRate As tblPackageNationalCustomRateDataTable
    
    Private tabletblExtensionCallCapPlan As tblExtensionCallCapPlanDataTable
    
    Private tabletblExtensionLocationServiceCustomRate As tblExtensionLocationServiceCustomRateDataTable
    
    Private tabletblExtensionLocationServiceRate As tblExtensionLocationServiceRateDataTable
    
    Private tabletblExtensionMultiCallPlan As tblExtensionMultiCallPlanDataTable
    
    Private tabletblExtensionNationalCustomRate As tblExtensionNationalCustomRateDataTable
    
    Private tabletblExtensionNationalRate As tblExtensionNationalRateDataTable
    
    Private tabletblExtensionNationalServiceCustomRate As tblExtensionNationalServiceCustomRateDataTable
    
    Private tabletblExtensionNationalServiceRate As tblExtensionNationalServiceRateDataTable
    
    Private tabletblPackageGroupDiscount As tblPackageGroupDiscountDataTable
    
    Private tabletblPackageCallCapPlan As tblPackageCallCapPlanDataTable
    
    Private tabletblPackageMultiCallPlan As tblPackageMultiCallPlanDataTable
    
    Private tabletblPackageMultiCallPlanBillingType As tblPackageMultiCallPlanBillingTypeDataTable
    
    Private tabletblClientCallCapPlan As tblClientCallCapPlanDataTable
    
    Private tabletblClientGroupDiscount As tblClientGroupDiscountDataTable
    
    Private tabletblClientLocationServiceCustomRate As tblClientLocationServiceCustomRateDataTable
    
    Private tabletblClientLocationServiceRate As tblClientLocationServiceRateDataTable
    
    Private tabletblClientMultiCallPlan As tblClientMultiCallPlanDataTable
    
    Private tabletblClientNationalCustomRate As tblClientNationalCustomRateDataTable
    
    Private tabletblClientNationalServiceCustomRate As tblClientNationalServiceCustomRateDataTable
    
    Private tabletblClientNationalServiceRate As tblClientNationalServiceRateDataTable
    
    Private tabletblGlobalDialDiscount As tblGlobalDialDiscountDataTable
    
    Private tabletblMinimumCallCharge As tblMinimumCallChargeDataTable
    
    Private tabletblMinimumCallDuration As tblMinimumCallDurationDataTable
    
    Private tabletblPackageBillingTypeMarkup As tblPackageBillingTypeMarkupDataTable
    
    Private tabletblLocationBillingTypeMarkup As tblLocationBillingTypeMarkupDataTable
    
    Private tableview_CYRETRAStblSite As view_CYRETRAStblSiteDataTable
    
    Private tabletblExtensionBillingTypeMarkup As tblExtensionBillingTypeMarkupDataTable
    
    Private tabletblClientBillingTypeMarkup As tblClientBillingTypeMarkupDataTable
    
    Private tabletblExtensionMultiCallPlanBillingType As tblExtensionMultiCallPlanBillingTypeDataTable
    
    Private tabletblClientMultiCallPlanBillingType As tblClientMultiCallPlanBillingTypeDataTable
    
    Private tabletblNationalService As tblNationalServiceDataTable
    
    Private tabletblNationalServiceCustomRate As tblNationalServiceCustomRateDataTable
    
    Private tabletblISOCountry As tblISOCountryDataTable
    
    Private tabletblAreaPrefix As tblAreaPrefixDataTable
    
    Private tabletblArea As tblAreaDataTable
    
    Private tabletblCountryRate As tblCountryRateDataTable
    
    Private tabletblCountryCustomRate As tblCountryCustomRateDataTable
    
    Private tabletblAreaRate As tblAreaRateDataTable
    
    Private tabletblAreaCustomRate As tblAreaCustomRateDataTable
    
    Private tabletblPackageCountryRate As tblPackageCountryRateDataTable
    
    Private tabletblPackageCountryCustomRate As tblPackageCountryCustomRateDataTable
    
    Private tabletblPackageAreaRate As tblPackageAreaRateDataTable
    
    Private tabletblPackageAreaCustomRate As tblPackageAreaCustomRateDataTable
    
    Private tabletblClientCountryRate As tblClientCountryRateDataTable
    
    Private tabletblClientCountryCustomRate As tblClientCountryCustomRateDataTable
    
    Private tabletblClientAreaRate As tblClientAreaRateDataTable
    
    Private tabletblClientAreaCustomRate As tblClientAreaCustomRateDataTable
    
    Private tabletblExtensionCountryRate As tblExtensionCountryRateDataTable
    
    Private tabletblExtensionCountryCustomRate As tblExtensionCountryCustomRateDataTable
    
    Private tabletblExtensionAreaRate As tblExtensionAreaRateDataTable
    
    Private tabletblExtensionAreaCustomRate As tblExtensionAreaCustomRateDataTable
    
    Private tabletblNationalServiceRate As tblNationalServiceRateDataTable
    
    Private tabletblRegionPrefix As tblRegionPrefixDataTable
    
    Private tabletblNationalServicePrefix As tblNationalServicePrefixDataTable
    
    Private tableview_MELDATIXExtension As view_MELDATIXExtensionDataTable
    
    Private tableview_FreeTrialExtensionAllocation As view_FreeTrialExtensionAllocationDataTable
    
    Private tableview_ZALDEZOTeamAllocation As view_ZALDEZOTeamAllocationDataTable
    
    Private tabletblClientNationalRate As tblClientNationalRateDataTable
    
    Private tableview_CYRETRAStblClient As view_CYRETRAStblClientDataTable
    
    Private tableview_CYRETRAStblClientType As view_CYRETRAStblClientTypeDataTable
    
    Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
    
    Private tabletblClientAllocation As tblClientAllocationDataTable
    
    Private tableview_ClientAllocation As view_ClientAllocationDataTable
    
    Private tableview_ExtensionAllocation As view_ExtensionAllocationDataTable
    
    Private tableview_NumberPlan As view_NumberPlanDataTable
    
    Private tableview_Rates As view_RatesDataTable
    
    Private tabletblDigitTranslation As tblDigitTranslationDataTable
    
    Private tabletblLocationParseSetting As tblLocationParseSettingDataTable
    
    Private relationtblBillingType_tblNationalCallType As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalCallType_tblNationalPrefix As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblTimeBand As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblTimeBand As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblLocationService As Global.System.Data.DataRelation
    
    Private relationFK_tblLocationService_tblLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblLocationServiceRate_tblLocationServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalCallType_tblNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalRate_tblNationalCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalCallType_tblPackageNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblPackageNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblPackageLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblLocationService_tblPackageLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblPackageNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalService_tblPackageNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageNationalRate_tblPackageNationalCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblLocationService_tblExtensionLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblExtensionLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionNationalRate_tblExtensionNationalCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalCallType_tblExtensionNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblExtensionNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblExtensionNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalService_tblExtensionNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageGroupDiscount As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageCallCapPlan As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageMultiCallPlan As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblPackageMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblLocationService_tblClientLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblClientLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblClientNationalRate_tblClientNationalCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblClientNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalService_tblClientNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblMinimumCallCharge As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblMinimumCallCharge As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblMinimumCallDuration As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblMinimumCallDuration As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblPackageBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblLocationBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblLocationBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblExtensionBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblClientBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblExtensionMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblClientMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalServiceRate_tblNationalServiceCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblNationalService As Global.System.Data.DataRelation
    
    Private relationFK_tblArea_tblAreaPrefix As Global.System.Data.DataRelation
    
    Private relationFK_tblRegionPrefix_tblAreaPrefix As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblArea As Global.System.Data.DataRelation
    
    Private relationFK_tblISOCountry_tblArea As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblISOCountry_tblCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblCountryRate_tblCountryCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblArea_tblAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblAreaRate_tblAreaCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblPackageCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblISOCountry_tblPackageCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageCountryRate_tblPackageCountryCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblPackageAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblPackageAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblArea_tblPackageAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackage_tblPackageAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblPackageAreaRate_tblPackageAreaCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblClientCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblISOCountry_tblClientCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblClientCountryRate_tblClientCountryCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblClientAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblArea_tblClientAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblClientAreaRate_tblClientAreaCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblExtensionCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblISOCountry_tblExtensionCountryRate As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionCountryRate_tblExtensionCountryCustomRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblExtensionAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblExtensionAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblArea_tblExtensionAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_tblExtensionAreaRate_tblExtensionAreaCustomRate As Global.System.Data.DataRelation
    
    Private relationtblObretroPrefix_tblNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalService_tblNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingType_tblRegionPrefix As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalService_tblNationalServicePrefix As Global.System.Data.DataRelation
    
    Private relationFK_tblNationalCallType_tblClientNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblObretroPrefix_tblClientNationalRate As Global.System.Data.DataRelation
    
    Private relationFK_tblTimeBandType_tblClientNationalRate As Global.System.Data.DataRelation
    
    Private relationtblClientAllocation_tblExtensionAllocation As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblCountry_tblNationalCallType As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblCountry_view_CYRETRAStblCity As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblCity_view_CYRETRAStblLocation As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblTimeBand As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblGlobalDialDiscount As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblMinimumCallDuration As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblMinimumCallCharge As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageGroupDiscount As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageMultiCallPlan As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageCallCapPlan As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblNationalRate As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblLocationBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblLocationService As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblNationalPrefix As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblCountry_tblInternationalDialPrefix As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageNationalRate As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_view_CYRETRAStblSite As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblPackageNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblPackageAreaRate As Global.System.Data.DataRelation
    
    Private relationFK_view_CYRETRAStblLocation_tblPackageCountryRate As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblCountry_tblNationalServicePrefix As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_view_MELDATIXExtension As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblSite_view_FreeTrialExtensionAllocation As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblSite_view_ZALDEZOTeamAllocation As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblClientType_view_CYRETRAStblClient As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblSite_view_CYRETRAStblClient As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblSite_tblClientAllocation As Global.System.Data.DataRelation
    
    Private relationFK_view_ClientAllocation_tblClientCountryRate As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientNationalRate As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientBillingTypeMarkup As Global.System.Data.DataRelation
    
    Private relationFK_view_ClientAllocation_tblClientAreaRate As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientCallCapPlan As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientMultiCallPlan As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientGroupDiscount As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientLocationServiceRate As Global.System.Data.DataRelation
    
    Private relationview_ClientAllocation_tblClientNationalServiceRate As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblLocationParseSetting As Global.System.Data.DataRelation
    
    Private relationview_CYRETRAStblLocation_tblDigitTranslation As Global.System.Data.DataRelation
    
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
    
End Class
