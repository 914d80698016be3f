Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblCBSUser = CType(MyBase.Tables("tblCBSUser"),tblCBSUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSUser) Is Nothing) Then
                Me.tabletblCBSUser.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblUser = CType(MyBase.Tables("view_CYRETRAStblUser"),view_CYRETRAStblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblUser) Is Nothing) Then
                Me.tableview_CYRETRAStblUser.InitVars
            End If
        End If
        Me.tabletblTimeBandType = CType(MyBase.Tables("tblTimeBandType"),tblTimeBandTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTimeBandType) Is Nothing) Then
                Me.tabletblTimeBandType.InitVars
            End If
        End If
        Me.tabletblObretroPrefix = CType(MyBase.Tables("tblObretroPrefix"),tblObretroPrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroPrefix) Is Nothing) Then
                Me.tabletblObretroPrefix.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblCountry = CType(MyBase.Tables("view_CYRETRAStblCountry"),view_CYRETRAStblCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblCountry) Is Nothing) Then
                Me.tableview_CYRETRAStblCountry.InitVars
            End If
        End If
        Me.tabletblBillingType = CType(MyBase.Tables("tblBillingType"),tblBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBillingType) Is Nothing) Then
                Me.tabletblBillingType.InitVars
            End If
        End If
        Me.tabletblNationalCallType = CType(MyBase.Tables("tblNationalCallType"),tblNationalCallTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalCallType) Is Nothing) Then
                Me.tabletblNationalCallType.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblLocation = CType(MyBase.Tables("view_CYRETRAStblLocation"),view_CYRETRAStblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblLocation) Is Nothing) Then
                Me.tableview_CYRETRAStblLocation.InitVars
            End If
        End If
        Me.tabletblNationalPrefix = CType(MyBase.Tables("tblNationalPrefix"),tblNationalPrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalPrefix) Is Nothing) Then
                Me.tabletblNationalPrefix.InitVars
            End If
        End If
        Me.tabletblInternationalDialPrefix = CType(MyBase.Tables("tblInternationalDialPrefix"),tblInternationalDialPrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInternationalDialPrefix) Is Nothing) Then
                Me.tabletblInternationalDialPrefix.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblCity = CType(MyBase.Tables("view_CYRETRAStblCity"),view_CYRETRAStblCityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblCity) Is Nothing) Then
                Me.tableview_CYRETRAStblCity.InitVars
            End If
        End If
        Me.tabletblTimeBand = CType(MyBase.Tables("tblTimeBand"),tblTimeBandDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTimeBand) Is Nothing) Then
                Me.tabletblTimeBand.InitVars
            End If
        End If
        Me.tabletblLocationService = CType(MyBase.Tables("tblLocationService"),tblLocationServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationService) Is Nothing) Then
                Me.tabletblLocationService.InitVars
            End If
        End If
        Me.tabletblLocationServiceRate = CType(MyBase.Tables("tblLocationServiceRate"),tblLocationServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationServiceRate) Is Nothing) Then
                Me.tabletblLocationServiceRate.InitVars
            End If
        End If
        Me.tabletblLocationServiceCustomRate = CType(MyBase.Tables("tblLocationServiceCustomRate"),tblLocationServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationServiceCustomRate) Is Nothing) Then
                Me.tabletblLocationServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblNationalRate = CType(MyBase.Tables("tblNationalRate"),tblNationalRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalRate) Is Nothing) Then
                Me.tabletblNationalRate.InitVars
            End If
        End If
        Me.tabletblNationalCustomRate = CType(MyBase.Tables("tblNationalCustomRate"),tblNationalCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalCustomRate) Is Nothing) Then
                Me.tabletblNationalCustomRate.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblBillingPeriod = CType(MyBase.Tables("view_CYRETRAStblBillingPeriod"),view_CYRETRAStblBillingPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblBillingPeriod) Is Nothing) Then
                Me.tableview_CYRETRAStblBillingPeriod.InitVars
            End If
        End If
        Me.tabletblPackage = CType(MyBase.Tables("tblPackage"),tblPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackage) Is Nothing) Then
                Me.tabletblPackage.InitVars
            End If
        End If
        Me.tabletblPackageNationalRate = CType(MyBase.Tables("tblPackageNationalRate"),tblPackageNationalRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalRate) Is Nothing) Then
                Me.tabletblPackageNationalRate.InitVars
            End If
        End If
        Me.tabletblPackageLocationServiceRate = CType(MyBase.Tables("tblPackageLocationServiceRate"),tblPackageLocationServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageLocationServiceRate) Is Nothing) Then
                Me.tabletblPackageLocationServiceRate.InitVars
            End If
        End If
        Me.tabletblPackageNationalServiceRate = CType(MyBase.Tables("tblPackageNationalServiceRate"),tblPackageNationalServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalServiceRate) Is Nothing) Then
                Me.tabletblPackageNationalServiceRate.InitVars
            End If
        End If
        Me.tabletblPackageLocationServiceCustomRate = CType(MyBase.Tables("tblPackageLocationServiceCustomRate"),tblPackageLocationServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageLocationServiceCustomRate) Is Nothing) Then
                Me.tabletblPackageLocationServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblPackageNationalServiceCustomRate = CType(MyBase.Tables("tblPackageNationalServiceCustomRate"),tblPackageNationalServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalServiceCustomRate) Is Nothing) Then
                Me.tabletblPackageNationalServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblPackageNationalCustomRate = CType(MyBase.Tables("tblPackageNationalCustomRate"),tblPackageNationalCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalCustomRate) Is Nothing) Then
                Me.tabletblPackageNationalCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionCallCapPlan = CType(MyBase.Tables("tblExtensionCallCapPlan"),tblExtensionCallCapPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCallCapPlan) Is Nothing) Then
                Me.tabletblExtensionCallCapPlan.InitVars
            End If
        End If
        Me.tabletblExtensionLocationServiceCustomRate = CType(MyBase.Tables("tblExtensionLocationServiceCustomRate"),tblExtensionLocationServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionLocationServiceCustomRate) Is Nothing) Then
                Me.tabletblExtensionLocationServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionLocationServiceRate = CType(MyBase.Tables("tblExtensionLocationServiceRate"),tblExtensionLocationServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionLocationServiceRate) Is Nothing) Then
                Me.tabletblExtensionLocationServiceRate.InitVars
            End If
        End If
        Me.tabletblExtensionMultiCallPlan = CType(MyBase.Tables("tblExtensionMultiCallPlan"),tblExtensionMultiCallPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionMultiCallPlan) Is Nothing) Then
                Me.tabletblExtensionMultiCallPlan.InitVars
            End If
        End If
        Me.tabletblExtensionNationalCustomRate = CType(MyBase.Tables("tblExtensionNationalCustomRate"),tblExtensionNationalCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalCustomRate) Is Nothing) Then
                Me.tabletblExtensionNationalCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionNationalRate = CType(MyBase.Tables("tblExtensionNationalRate"),tblExtensionNationalRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalRate) Is Nothing) Then
                Me.tabletblExtensionNationalRate.InitVars
            End If
        End If
        Me.tabletblExtensionNationalServiceCustomRate = CType(MyBase.Tables("tblExtensionNationalServiceCustomRate"),tblExtensionNationalServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalServiceCustomRate) Is Nothing) Then
                Me.tabletblExtensionNationalServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionNationalServiceRate = CType(MyBase.Tables("tblExtensionNationalServiceRate"),tblExtensionNationalServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalServiceRate) Is Nothing) Then
                Me.tabletblExtensionNationalServiceRate.InitVars
            End If
        End If
        Me.tabletblPackageGroupDiscount = CType(MyBase.Tables("tblPackageGroupDiscount"),tblPackageGroupDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageGroupDiscount) Is Nothing) Then
                Me.tabletblPackageGroupDiscount.InitVars
            End If
        End If
        Me.tabletblPackageCallCapPlan = CType(MyBase.Tables("tblPackageCallCapPlan"),tblPackageCallCapPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageCallCapPlan) Is Nothing) Then
                Me.tabletblPackageCallCapPlan.InitVars
            End If
        End If
        Me.tabletblPackageMultiCallPlan = CType(MyBase.Tables("tblPackageMultiCallPlan"),tblPackageMultiCallPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageMultiCallPlan) Is Nothing) Then
                Me.tabletblPackageMultiCallPlan.InitVars
            End If
        End If
        Me.tabletblPackageMultiCallPlanBillingType = CType(MyBase.Tables("tblPackageMultiCallPlanBillingType"),tblPackageMultiCallPlanBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageMultiCallPlanBillingType) Is Nothing) Then
                Me.tabletblPackageMultiCallPlanBillingType.InitVars
            End If
        End If
        Me.tabletblClientCallCapPlan = CType(MyBase.Tables("tblClientCallCapPlan"),tblClientCallCapPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCallCapPlan) Is Nothing) Then
                Me.tabletblClientCallCapPlan.InitVars
            End If
        End If
        Me.tabletblClientGroupDiscount = CType(MyBase.Tables("tblClientGroupDiscount"),tblClientGroupDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientGroupDiscount) Is Nothing) Then
                Me.tabletblClientGroupDiscount.InitVars
            End If
        End If
        Me.tabletblClientLocationServiceCustomRate = CType(MyBase.Tables("tblClientLocationServiceCustomRate"),tblClientLocationServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientLocationServiceCustomRate) Is Nothing) Then
                Me.tabletblClientLocationServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblClientLocationServiceRate = CType(MyBase.Tables("tblClientLocationServiceRate"),tblClientLocationServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientLocationServiceRate) Is Nothing) Then
                Me.tabletblClientLocationServiceRate.InitVars
            End If
        End If
        Me.tabletblClientMultiCallPlan = CType(MyBase.Tables("tblClientMultiCallPlan"),tblClientMultiCallPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientMultiCallPlan) Is Nothing) Then
                Me.tabletblClientMultiCallPlan.InitVars
            End If
        End If
        Me.tabletblClientNationalCustomRate = CType(MyBase.Tables("tblClientNationalCustomRate"),tblClientNationalCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalCustomRate) Is Nothing) Then
                Me.tabletblClientNationalCustomRate.InitVars
            End If
        End If
        Me.tabletblClientNationalServiceCustomRate = CType(MyBase.Tables("tblClientNationalServiceCustomRate"),tblClientNationalServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalServiceCustomRate) Is Nothing) Then
                Me.tabletblClientNationalServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblClientNationalServiceRate = CType(MyBase.Tables("tblClientNationalServiceRate"),tblClientNationalServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalServiceRate) Is Nothing) Then
                Me.tabletblClientNationalServiceRate.InitVars
            End If
        End If
        Me.tabletblGlobalDialDiscount = CType(MyBase.Tables("tblGlobalDialDiscount"),tblGlobalDialDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGlobalDialDiscount) Is Nothing) Then
                Me.tabletblGlobalDialDiscount.InitVars
            End If
        End If
        Me.tabletblMinimumCallCharge = CType(MyBase.Tables("tblMinimumCallCharge"),tblMinimumCallChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMinimumCallCharge) Is Nothing) Then
                Me.tabletblMinimumCallCharge.InitVars
            End If
        End If
        Me.tabletblMinimumCallDuration = CType(MyBase.Tables("tblMinimumCallDuration"),tblMinimumCallDurationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMinimumCallDuration) Is Nothing) Then
                Me.tabletblMinimumCallDuration.InitVars
            End If
        End If
        Me.tabletblPackageBillingTypeMarkup = CType(MyBase.Tables("tblPackageBillingTypeMarkup"),tblPackageBillingTypeMarkupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageBillingTypeMarkup) Is Nothing) Then
                Me.tabletblPackageBillingTypeMarkup.InitVars
            End If
        End If
        Me.tabletblLocationBillingTypeMarkup = CType(MyBase.Tables("tblLocationBillingTypeMarkup"),tblLocationBillingTypeMarkupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationBillingTypeMarkup) Is Nothing) Then
                Me.tabletblLocationBillingTypeMarkup.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblSite = CType(MyBase.Tables("view_CYRETRAStblSite"),view_CYRETRAStblSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblSite) Is Nothing) Then
                Me.tableview_CYRETRAStblSite.InitVars
            End If
        End If
        Me.tabletblExtensionBillingTypeMarkup = CType(MyBase.Tables("tblExtensionBillingTypeMarkup"),tblExtensionBillingTypeMarkupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionBillingTypeMarkup) Is Nothing) Then
                Me.tabletblExtensionBillingTypeMarkup.InitVars
            End If
        End If
        Me.tabletblClientBillingTypeMarkup = CType(MyBase.Tables("tblClientBillingTypeMarkup"),tblClientBillingTypeMarkupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientBillingTypeMarkup) Is Nothing) Then
                Me.tabletblClientBillingTypeMarkup.InitVars
            End If
        End If
        Me.tabletblExtensionMultiCallPlanBillingType = CType(MyBase.Tables("tblExtensionMultiCallPlanBillingType"),tblExtensionMultiCallPlanBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionMultiCallPlanBillingType) Is Nothing) Then
                Me.tabletblExtensionMultiCallPlanBillingType.InitVars
            End If
        End If
        Me.tabletblClientMultiCallPlanBillingType = CType(MyBase.Tables("tblClientMultiCallPlanBillingType"),tblClientMultiCallPlanBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientMultiCallPlanBillingType) Is Nothing) Then
                Me.tabletblClientMultiCallPlanBillingType.InitVars
            End If
        End If
        Me.tabletblNationalService = CType(MyBase.Tables("tblNationalService"),tblNationalServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalService) Is Nothing) Then
                Me.tabletblNationalService.InitVars
            End If
        End If
        Me.tabletblNationalServiceCustomRate = CType(MyBase.Tables("tblNationalServiceCustomRate"),tblNationalServiceCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServiceCustomRate) Is Nothing) Then
                Me.tabletblNationalServiceCustomRate.InitVars
            End If
        End If
        Me.tabletblISOCountry = CType(MyBase.Tables("tblISOCountry"),tblISOCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblISOCountry) Is Nothing) Then
                Me.tabletblISOCountry.InitVars
            End If
        End If
        Me.tabletblAreaPrefix = CType(MyBase.Tables("tblAreaPrefix"),tblAreaPrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaPrefix) Is Nothing) Then
                Me.tabletblAreaPrefix.InitVars
            End If
        End If
        Me.tabletblArea = CType(MyBase.Tables("tblArea"),tblAreaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblArea) Is Nothing) Then
                Me.tabletblArea.InitVars
            End If
        End If
        Me.tabletblCountryRate = CType(MyBase.Tables("tblCountryRate"),tblCountryRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryRate) Is Nothing) Then
                Me.tabletblCountryRate.InitVars
            End If
        End If
        Me.tabletblCountryCustomRate = CType(MyBase.Tables("tblCountryCustomRate"),tblCountryCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryCustomRate) Is Nothing) Then
                Me.tabletblCountryCustomRate.InitVars
            End If
        End If
        Me.tabletblAreaRate = CType(MyBase.Tables("tblAreaRate"),tblAreaRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaRate) Is Nothing) Then
                Me.tabletblAreaRate.InitVars
            End If
        End If
        Me.tabletblAreaCustomRate = CType(MyBase.Tables("tblAreaCustomRate"),tblAreaCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaCustomRate) Is Nothing) Then
                Me.tabletblAreaCustomRate.InitVars
            End If
        End If
        Me.tabletblPackageCountryRate = CType(MyBase.Tables("tblPackageCountryRate"),tblPackageCountryRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageCountryRate) Is Nothing) Then
                Me.tabletblPackageCountryRate.InitVars
            End If
        End If
        Me.tabletblPackageCountryCustomRate = CType(MyBase.Tables("tblPackageCountryCustomRate"),tblPackageCountryCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageCountryCustomRate) Is Nothing) Then
                Me.tabletblPackageCountryCustomRate.InitVars
            End If
        End If
        Me.tabletblPackageAreaRate = CType(MyBase.Tables("tblPackageAreaRate"),tblPackageAreaRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageAreaRate) Is Nothing) Then
                Me.tabletblPackageAreaRate.InitVars
            End If
        End If
        Me.tabletblPackageAreaCustomRate = CType(MyBase.Tables("tblPackageAreaCustomRate"),tblPackageAreaCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageAreaCustomRate) Is Nothing) Then
                Me.tabletblPackageAreaCustomRate.InitVars
            End If
        End If
        Me.tabletblClientCountryRate = CType(MyBase.Tables("tblClientCountryRate"),tblClientCountryRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCountryRate) Is Nothing) Then
                Me.tabletblClientCountryRate.InitVars
            End If
        End If
        Me.tabletblClientCountryCustomRate = CType(MyBase.Tables("tblClientCountryCustomRate"),tblClientCountryCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCountryCustomRate) Is Nothing) Then
                Me.tabletblClientCountryCustomRate.InitVars
            End If
        End If
        Me.tabletblClientAreaRate = CType(MyBase.Tables("tblClientAreaRate"),tblClientAreaRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientAreaRate) Is Nothing) Then
                Me.tabletblClientAreaRate.InitVars
            End If
        End If
        Me.tabletblClientAreaCustomRate = CType(MyBase.Tables("tblClientAreaCustomRate"),tblClientAreaCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientAreaCustomRate) Is Nothing) Then
                Me.tabletblClientAreaCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionCountryRate = CType(MyBase.Tables("tblExtensionCountryRate"),tblExtensionCountryRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCountryRate) Is Nothing) Then
                Me.tabletblExtensionCountryRate.InitVars
            End If
        End If
        Me.tabletblExtensionCountryCustomRate = CType(MyBase.Tables("tblExtensionCountryCustomRate"),tblExtensionCountryCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCountryCustomRate) Is Nothing) Then
                Me.tabletblExtensionCountryCustomRate.InitVars
            End If
        End If
        Me.tabletblExtensionAreaRate = CType(MyBase.Tables("tblExtensionAreaRate"),tblExtensionAreaRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAreaRate) Is Nothing) Then
                Me.tabletblExtensionAreaRate.InitVars
            End If
        End If
        Me.tabletblExtensionAreaCustomRate = CType(MyBase.Tables("tblExtensionAreaCustomRate"),tblExtensionAreaCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAreaCustomRate) Is Nothing) Then
                Me.tabletblExtensionAreaCustomRate.InitVars
            End If
        End If
        Me.tabletblNationalServiceRate = CType(MyBase.Tables("tblNationalServiceRate"),tblNationalServiceRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServiceRate) Is Nothing) Then
                Me.tabletblNationalServiceRate.InitVars
            End If
        End If
        Me.tabletblRegionPrefix = CType(MyBase.Tables("tblRegionPrefix"),tblRegionPrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRegionPrefix) Is Nothing) Then
                Me.tabletblRegionPrefix.InitVars
            End If
        End If
        Me.tabletblNationalServicePrefix = CType(MyBase.Tables("tblNationalServicePrefix"),tblNationalServicePrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServicePrefix) Is Nothing) Then
                Me.tabletblNationalServicePrefix.InitVars
            End If
        End If
        Me.tableview_MELDATIXExtension = CType(MyBase.Tables("view_MELDATIXExtension"),view_MELDATIXExtensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_MELDATIXExtension) Is Nothing) Then
                Me.tableview_MELDATIXExtension.InitVars
            End If
        End If
        Me.tableview_FreeTrialExtensionAllocation = CType(MyBase.Tables("view_FreeTrialExtensionAllocation"),view_FreeTrialExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_FreeTrialExtensionAllocation) Is Nothing) Then
                Me.tableview_FreeTrialExtensionAllocation.InitVars
            End If
        End If
        Me.tableview_ZALDEZOTeamAllocation = CType(MyBase.Tables("view_ZALDEZOTeamAllocation"),view_ZALDEZOTeamAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ZALDEZOTeamAllocation) Is Nothing) Then
                Me.tableview_ZALDEZOTeamAllocation.InitVars
            End If
        End If
        Me.tabletblClientNationalRate = CType(MyBase.Tables("tblClientNationalRate"),tblClientNationalRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalRate) Is Nothing) Then
                Me.tabletblClientNationalRate.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblClient = CType(MyBase.Tables("view_CYRETRAStblClient"),view_CYRETRAStblClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblClient) Is Nothing) Then
                Me.tableview_CYRETRAStblClient.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblClientType = CType(MyBase.Tables("view_CYRETRAStblClientType"),view_CYRETRAStblClientTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblClientType) Is Nothing) Then
                Me.tableview_CYRETRAStblClientType.InitVars
            End If
        End If
        Me.tabletblExtensionAllocation = CType(MyBase.Tables("tblExtensionAllocation"),tblExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAllocation) Is Nothing) Then
                Me.tabletblExtensionAllocation.InitVars
            End If
        End If
        Me.tabletblClientAllocation = CType(MyBase.Tables("tblClientAllocation"),tblClientAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientAllocation) Is Nothing) Then
                Me.tabletblClientAllocation.InitVars
            End If
        End If
        Me.tableview_ClientAllocation = CType(MyBase.Tables("view_ClientAllocation"),view_ClientAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ClientAllocation) Is Nothing) Then
                Me.tableview_ClientAllocation.InitVars
            End If
        End If
        Me.tableview_ExtensionAllocation = CType(MyBase.Tables("view_ExtensionAllocation"),view_ExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ExtensionAllocation) Is Nothing) Then
                Me.tableview_ExtensionAllocation.InitVars
            End If
        End If
        Me.tableview_NumberPlan = CType(MyBase.Tables("view_NumberPlan"),view_NumberPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_NumberPlan) Is Nothing) Then
                Me.tableview_NumberPlan.InitVars
            End If
        End If
        Me.tableview_Rates = CType(MyBase.Tables("view_Rates"),view_RatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_Rates) Is Nothing) Then
                Me.tableview_Rates.InitVars
            End If
        End If
        Me.tabletblDigitTranslation = CType(MyBase.Tables("tblDigitTranslation"),tblDigitTranslationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDigitTranslation) Is Nothing) Then
                Me.tabletblDigitTranslation.InitVars
            End If
        End If
        Me.tabletblLocationParseSetting = CType(MyBase.Tables("tblLocationParseSetting"),tblLocationParseSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationParseSetting) Is Nothing) Then
                Me.tabletblLocationParseSetting.InitVars
            End If
        End If
        Me.relationtblBillingType_tblNationalCallType = Me.Relations("tblBillingType_tblNationalCallType")
        Me.relationFK_tblNationalCallType_tblNationalPrefix = Me.Relations("FK_tblNationalCallType_tblNationalPrefix")
        Me.relationFK_tblObretroPrefix_tblTimeBand = Me.Relations("FK_tblObretroPrefix_tblTimeBand")
        Me.relationFK_tblTimeBandType_tblTimeBand = Me.Relations("FK_tblTimeBandType_tblTimeBand")
        Me.relationFK_tblBillingType_tblLocationService = Me.Relations("FK_tblBillingType_tblLocationService")
        Me.relationFK_tblLocationService_tblLocationServiceRate = Me.Relations("FK_tblLocationService_tblLocationServiceRate")
        Me.relationFK_tblTimeBandType_tblLocationServiceRate = Me.Relations("FK_tblTimeBandType_tblLocationServiceRate")
        Me.relationFK_tblObretroPrefix_tblLocationServiceRate = Me.Relations("FK_tblObretroPrefix_tblLocationServiceRate")
        Me.relationFK_tblLocationServiceRate_tblLocationServiceCustomRate = Me.Relations("FK_tblLocationServiceRate_tblLocationServiceCustomRate")
        Me.relationFK_tblNationalCallType_tblNationalRate = Me.Relations("FK_tblNationalCallType_tblNationalRate")
        Me.relationFK_tblTimeBandType_tblNationalRate = Me.Relations("FK_tblTimeBandType_tblNationalRate")
        Me.relationFK_tblObretroPrefix_tblNationalRate = Me.Relations("FK_tblObretroPrefix_tblNationalRate")
        Me.relationFK_tblNationalRate_tblNationalCustomRate = Me.Relations("FK_tblNationalRate_tblNationalCustomRate")
        Me.relationFK_tblPackage_tblPackageNationalRate = Me.Relations("FK_tblPackage_tblPackageNationalRate")
        Me.relationFK_tblNationalCallType_tblPackageNationalRate = Me.Relations("FK_tblNationalCallType_tblPackageNationalRate")
        Me.relationFK_tblTimeBandType_tblPackageNationalRate = Me.Relations("FK_tblTimeBandType_tblPackageNationalRate")
        Me.relationFK_tblObretroPrefix_tblPackageNationalRate = Me.Relations("FK_tblObretroPrefix_tblPackageNationalRate")
        Me.relationFK_tblPackage_tblPackageLocationServiceRate = Me.Relations("FK_tblPackage_tblPackageLocationServiceRate")
        Me.relationFK_tblTimeBandType_tblPackageLocationServiceRate = Me.Relations("FK_tblTimeBandType_tblPackageLocationServiceRate")
        Me.relationFK_tblObretroPrefix_tblPackageLocationServiceRate = Me.Relations("FK_tblObretroPrefix_tblPackageLocationServiceRate")
        Me.relationFK_tblLocationService_tblPackageLocationServiceRate = Me.Relations("FK_tblLocationService_tblPackageLocationServiceRate")
        Me.relationFK_tblPackage_tblPackageNationalServiceRate = Me.Relations("FK_tblPackage_tblPackageNationalServiceRate")
        Me.relationFK_tblTimeBandType_tblPackageNationalServiceRate = Me.Relations("FK_tblTimeBandType_tblPackageNationalServiceRate")
        Me.relationFK_tblObretroPrefix_tblPackageNationalServiceRate = Me.Relations("FK_tblObretroPrefix_tblPackageNationalServiceRate")
        Me.relationFK_tblNationalService_tblPackageNationalServiceRate = Me.Relations("FK_tblNationalService_tblPackageNationalServiceRate")
        Me.relationFK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate = Me.Relations("FK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate")
        Me.relationFK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate = Me.Relations("FK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate")
        Me.relationFK_tblPackageNationalRate_tblPackageNationalCustomRate = Me.Relations("FK_tblPackageNationalRate_tblPackageNationalCustomRate")
        Me.relationFK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate = Me.Relations("FK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate")
        Me.relationFK_tblLocationService_tblExtensionLocationServiceRate = Me.Relations("FK_tblLocationService_tblExtensionLocationServiceRate")
        Me.relationFK_tblTimeBandType_tblExtensionLocationServiceRate = Me.Relations("FK_tblTimeBandType_tblExtensionLocationServiceRate")
        Me.relationFK_tblObretroPrefix_tblExtensionLocationServiceRate = Me.Relations("FK_tblObretroPrefix_tblExtensionLocationServiceRate")
        Me.relationFK_tblExtensionNationalRate_tblExtensionNationalCustomRate = Me.Relations("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate")
        Me.relationFK_tblNationalCallType_tblExtensionNationalRate = Me.Relations("FK_tblNationalCallType_tblExtensionNationalRate")
        Me.relationFK_tblTimeBandType_tblExtensionNationalRate = Me.Relations("FK_tblTimeBandType_tblExtensionNationalRate")
        Me.relationFK_tblObretroPrefix_tblExtensionNationalRate = Me.Relations("FK_tblObretroPrefix_tblExtensionNationalRate")
        Me.relationFK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate = Me.Relations("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate")
        Me.relationFK_tblTimeBandType_tblExtensionNationalServiceRate = Me.Relations("FK_tblTimeBandType_tblExtensionNationalServiceRate")
        Me.relationFK_tblObretroPrefix_tblExtensionNationalServiceRate = Me.Relations("FK_tblObretroPrefix_tblExtensionNationalServiceRate")
        Me.relationFK_tblNationalService_tblExtensionNationalServiceRate = Me.Relations("FK_tblNationalService_tblExtensionNationalServiceRate")
        Me.relationFK_tblPackage_tblPackageGroupDiscount = Me.Relations("FK_tblPackage_tblPackageGroupDiscount")
        Me.relationFK_tblPackage_tblPackageCallCapPlan = Me.Relations("FK_tblPackage_tblPackageCallCapPlan")
        Me.relationFK_tblPackage_tblPackageMultiCallPlan = Me.Relations("FK_tblPackage_tblPackageMultiCallPlan")
        Me.relationFK_tblBillingType_tblPackageMultiCallPlanBillingType = Me.Relations("FK_tblBillingType_tblPackageMultiCallPlanBillingType")
        Me.relationFK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType = Me.Relations("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType")
        Me.relationFK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate = Me.Relations("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate")
        Me.relationFK_tblLocationService_tblClientLocationServiceRate = Me.Relations("FK_tblLocationService_tblClientLocationServiceRate")
        Me.relationFK_tblTimeBandType_tblClientLocationServiceRate = Me.Relations("FK_tblTimeBandType_tblClientLocationServiceRate")
        Me.relationFK_tblObretroPrefix_tblClientLocationServiceRate = Me.Relations("FK_tblObretroPrefix_tblClientLocationServiceRate")
        Me.relationFK_tblClientNationalRate_tblClientNationalCustomRate = Me.Relations("FK_tblClientNationalRate_tblClientNationalCustomRate")
        Me.relationFK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate = Me.Relations("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate")
        Me.relationFK_tblTimeBandType_tblClientNationalServiceRate = Me.Relations("FK_tblTimeBandType_tblClientNationalServiceRate")
        Me.relationFK_tblObretroPrefix_tblClientNationalServiceRate = Me.Relations("FK_tblObretroPrefix_tblClientNationalServiceRate")
        Me.relationFK_tblNationalService_tblClientNationalServiceRate = Me.Relations("FK_tblNationalService_tblClientNationalServiceRate")
        Me.relationFK_tblBillingType_tblMinimumCallCharge = Me.Relations("FK_tblBillingType_tblMinimumCallCharge")
        Me.relationFK_tblObretroPrefix_tblMinimumCallCharge = Me.Relations("FK_tblObretroPrefix_tblMinimumCallCharge")
        Me.relationFK_tblObretroPrefix_tblMinimumCallDuration = Me.Relations("FK_tblObretroPrefix_tblMinimumCallDuration")
        Me.relationFK_tblBillingType_tblMinimumCallDuration = Me.Relations("FK_tblBillingType_tblMinimumCallDuration")
        Me.relationFK_tblPackage_tblPackageBillingTypeMarkup = Me.Relations("FK_tblPackage_tblPackageBillingTypeMarkup")
        Me.relationFK_tblObretroPrefix_tblPackageBillingTypeMarkup = Me.Relations("FK_tblObretroPrefix_tblPackageBillingTypeMarkup")
        Me.relationFK_tblBillingType_tblPackageBillingTypeMarkup = Me.Relations("FK_tblBillingType_tblPackageBillingTypeMarkup")
        Me.relationFK_tblObretroPrefix_tblLocationBillingTypeMarkup = Me.Relations("FK_tblObretroPrefix_tblLocationBillingTypeMarkup")
        Me.relationFK_tblBillingType_tblLocationBillingTypeMarkup = Me.Relations("FK_tblBillingType_tblLocationBillingTypeMarkup")
        Me.relationFK_tblObretroPrefix_tblExtensionBillingTypeMarkup = Me.Relations("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup")
        Me.relationFK_tblBillingType_tblExtensionBillingTypeMarkup = Me.Relations("FK_tblBillingType_tblExtensionBillingTypeMarkup")
        Me.relationFK_tblBillingType_tblClientBillingTypeMarkup = Me.Relations("FK_tblBillingType_tblClientBillingTypeMarkup")
        Me.relationFK_tblObretroPrefix_tblClientBillingTypeMarkup = Me.Relations("FK_tblObretroPrefix_tblClientBillingTypeMarkup")
        Me.relationFK_tblBillingType_tblExtensionMultiCallPlanBillingType = Me.Relations("FK_tblBillingType_tblExtensionMultiCallPlanBillingType")
        Me.relationFK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType = Me.Relations("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType")
        Me.relationFK_tblBillingType_tblClientMultiCallPlanBillingType = Me.Relations("FK_tblBillingType_tblClientMultiCallPlanBillingType")
        Me.relationFK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType = Me.Relations("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType")
        Me.relationFK_tblNationalServiceRate_tblNationalServiceCustomRate = Me.Relations("FK_tblNationalServiceRate_tblNationalServiceCustomRate")
        Me.relationFK_tblBillingType_tblNationalService = Me.Relations("FK_tblBillingType_tblNationalService")
        Me.relationFK_tblArea_tblAreaPrefix = Me.Relations("FK_tblArea_tblAreaPrefix")
        Me.relationFK_tblRegionPrefix_tblAreaPrefix = Me.Relations("FK_tblRegionPrefix_tblAreaPrefix")
        Me.relationFK_tblBillingType_tblArea = Me.Relations("FK_tblBillingType_tblArea")
        Me.relationFK_tblISOCountry_tblArea = Me.Relations("FK_tblISOCountry_tblArea")
        Me.relationFK_tblObretroPrefix_tblCountryRate = Me.Relations("FK_tblObretroPrefix_tblCountryRate")
        Me.relationFK_tblTimeBandType_tblCountryRate = Me.Relations("FK_tblTimeBandType_tblCountryRate")
        Me.relationFK_tblISOCountry_tblCountryRate = Me.Relations("FK_tblISOCountry_tblCountryRate")
        Me.relationFK_view_CYRETRAStblLocation_tblCountryRate = Me.Relations("FK_view_CYRETRAStblLocation_tblCountryRate")
        Me.relationFK_tblCountryRate_tblCountryCustomRate = Me.Relations("FK_tblCountryRate_tblCountryCustomRate")
        Me.relationFK_tblObretroPrefix_tblAreaRate = Me.Relations("FK_tblObretroPrefix_tblAreaRate")
        Me.relationFK_tblTimeBandType_tblAreaRate = Me.Relations("FK_tblTimeBandType_tblAreaRate")
        Me.relationFK_tblArea_tblAreaRate = Me.Relations("FK_tblArea_tblAreaRate")
        Me.relationFK_view_CYRETRAStblLocation_tblAreaRate = Me.Relations("FK_view_CYRETRAStblLocation_tblAreaRate")
        Me.relationFK_tblAreaRate_tblAreaCustomRate = Me.Relations("FK_tblAreaRate_tblAreaCustomRate")
        Me.relationFK_tblObretroPrefix_tblPackageCountryRate = Me.Relations("FK_tblObretroPrefix_tblPackageCountryRate")
        Me.relationFK_tblTimeBandType_tblPackageCountryRate = Me.Relations("FK_tblTimeBandType_tblPackageCountryRate")
        Me.relationFK_tblISOCountry_tblPackageCountryRate = Me.Relations("FK_tblISOCountry_tblPackageCountryRate")
        Me.relationFK_tblPackage_tblPackageCountryRate = Me.Relations("FK_tblPackage_tblPackageCountryRate")
        Me.relationFK_tblPackageCountryRate_tblPackageCountryCustomRate = Me.Relations("FK_tblPackageCountryRate_tblPackageCountryCustomRate")
        Me.relationFK_tblObretroPrefix_tblPackageAreaRate = Me.Relations("FK_tblObretroPrefix_tblPackageAreaRate")
        Me.relationFK_tblTimeBandType_tblPackageAreaRate = Me.Relations("FK_tblTimeBandType_tblPackageAreaRate")
        Me.relationFK_tblArea_tblPackageAreaRate = Me.Relations("FK_tblArea_tblPackageAreaRate")
        Me.relationFK_tblPackage_tblPackageAreaRate = Me.Relations("FK_tblPackage_tblPackageAreaRate")
        Me.relationFK_tblPackageAreaRate_tblPackageAreaCustomRate = Me.Relations("FK_tblPackageAreaRate_tblPackageAreaCustomRate")
        Me.relationFK_tblObretroPrefix_tblClientCountryRate = Me.Relations("FK_tblObretroPrefix_tblClientCountryRate")
        Me.relationFK_tblTimeBandType_tblClientCountryRate = Me.Relations("FK_tblTimeBandType_tblClientCountryRate")
        Me.relationFK_tblISOCountry_tblClientCountryRate = Me.Relations("FK_tblISOCountry_tblClientCountryRate")
        Me.relationFK_tblClientCountryRate_tblClientCountryCustomRate = Me.Relations("FK_tblClientCountryRate_tblClientCountryCustomRate")
        Me.relationFK_tblObretroPrefix_tblClientAreaRate = Me.Relations("FK_tblObretroPrefix_tblClientAreaRate")
        Me.relationFK_tblTimeBandType_tblClientAreaRate = Me.Relations("FK_tblTimeBandType_tblClientAreaRate")
        Me.relationFK_tblArea_tblClientAreaRate = Me.Relations("FK_tblArea_tblClientAreaRate")
        Me.relationFK_tblClientAreaRate_tblClientAreaCustomRate = Me.Relations("FK_tblClientAreaRate_tblClientAreaCustomRate")
        Me.relationFK_tblObretroPrefix_tblExtensionCountryRate = Me.Relations("FK_tblObretroPrefix_tblExtensionCountryRate")
        Me.relationFK_tblTimeBandType_tblExtensionCountryRate = Me.Relations("FK_tblTimeBandType_tblExtensionCountryRate")
        Me.relationFK_tblISOCountry_tblExtensionCountryRate = Me.Relations("FK_tblISOCountry_tblExtensionCountryRate")
        Me.relationFK_tblExtensionCountryRate_tblExtensionCountryCustomRate = Me.Relations("FK_tblExtensionCountryRate_tblExtensionCountryCustomRate")
        Me.relationFK_tblObretroPrefix_tblExtensionAreaRate = Me.Relations("FK_tblObretroPrefix_tblExtensionAreaRate")
        Me.relationFK_tblTimeBandType_tblExtensionAreaRate = Me.Relations("FK_tblTimeBandType_tblExtensionAreaRate")
        Me.relationFK_tblArea_tblExtensionAreaRate = Me.Relations("FK_tblArea_tblExtensionAreaRate")
        Me.relationFK_tblExtensionAreaRate_tblExtensionAreaCustomRate = Me.Relations("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate")
        Me.relationtblObretroPrefix_tblNationalServiceRate = Me.Relations("tblObretroPrefix_tblNationalServiceRate")
        Me.relationFK_tblTimeBandType_tblNationalServiceRate = Me.Relations("FK_tblTimeBandType_tblNationalServiceRate")
        Me.relationFK_tblNationalService_tblNationalServiceRate = Me.Relations("FK_tblNationalService_tblNationalServiceRate")
        Me.relationFK_tblBillingType_tblRegionPrefix = Me.Relations("FK_tblBillingType_tblRegionPrefix")
        Me.relationFK_tblNationalService_tblNationalServicePrefix = Me.Relations("FK_tblNationalService_tblNationalServicePrefix")
        Me.relationFK_tblNationalCallType_tblClientNationalRate = Me.Relations("FK_tblNationalCallType_tblClientNationalRate")
        Me.relationFK_tblObretroPrefix_tblClientNationalRate = Me.Relations("FK_tblObretroPrefix_tblClientNationalRate")
        Me.relationFK_tblTimeBandType_tblClientNationalRate = Me.Relations("FK_tblTimeBandType_tblClientNationalRate")
        Me.relationtblClientAllocation_tblExtensionAllocation = Me.Relations("tblClientAllocation_tblExtensionAllocation")
        Me.relationview_CYRETRAStblCountry_tblNationalCallType = Me.Relations("view_CYRETRAStblCountry_tblNationalCallType")
        Me.relationview_CYRETRAStblCountry_view_CYRETRAStblCity = Me.Relations("view_CYRETRAStblCountry_view_CYRETRAStblCity")
        Me.relationview_CYRETRAStblCity_view_CYRETRAStblLocation = Me.Relations("view_CYRETRAStblCity_view_CYRETRAStblLocation")
        Me.relationview_CYRETRAStblLocation_tblTimeBand = Me.Relations("view_CYRETRAStblLocation_tblTimeBand")
        Me.relationview_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod = Me.Relations("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod")
        Me.relationview_CYRETRAStblLocation_tblGlobalDialDiscount = Me.Relations("view_CYRETRAStblLocation_tblGlobalDialDiscount")
        Me.relationview_CYRETRAStblLocation_tblMinimumCallDuration = Me.Relations("view_CYRETRAStblLocation_tblMinimumCallDuration")
        Me.relationview_CYRETRAStblLocation_tblMinimumCallCharge = Me.Relations("view_CYRETRAStblLocation_tblMinimumCallCharge")
        Me.relationview_CYRETRAStblLocation_tblPackageBillingTypeMarkup = Me.Relations("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup")
        Me.relationview_CYRETRAStblLocation_tblPackageGroupDiscount = Me.Relations("view_CYRETRAStblLocation_tblPackageGroupDiscount")
        Me.relationview_CYRETRAStblLocation_tblPackageMultiCallPlan = Me.Relations("view_CYRETRAStblLocation_tblPackageMultiCallPlan")
        Me.relationview_CYRETRAStblLocation_tblPackageCallCapPlan = Me.Relations("view_CYRETRAStblLocation_tblPackageCallCapPlan")
        Me.relationFK_view_CYRETRAStblLocation_tblNationalRate = Me.Relations("FK_view_CYRETRAStblLocation_tblNationalRate")
        Me.relationview_CYRETRAStblLocation_tblLocationBillingTypeMarkup = Me.Relations("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup")
        Me.relationFK_view_CYRETRAStblLocation_tblLocationService = Me.Relations("FK_view_CYRETRAStblLocation_tblLocationService")
        Me.relationview_CYRETRAStblLocation_tblNationalPrefix = Me.Relations("view_CYRETRAStblLocation_tblNationalPrefix")
        Me.relationview_CYRETRAStblCountry_tblInternationalDialPrefix = Me.Relations("view_CYRETRAStblCountry_tblInternationalDialPrefix")
        Me.relationview_CYRETRAStblLocation_tblPackageNationalRate = Me.Relations("view_CYRETRAStblLocation_tblPackageNationalRate")
        Me.relationview_CYRETRAStblLocation_view_CYRETRAStblSite = Me.Relations("view_CYRETRAStblLocation_view_CYRETRAStblSite")
        Me.relationview_CYRETRAStblLocation_tblPackageNationalServiceRate = Me.Relations("view_CYRETRAStblLocation_tblPackageNationalServiceRate")
        Me.relationFK_view_CYRETRAStblLocation_tblPackageAreaRate = Me.Relations("FK_view_CYRETRAStblLocation_tblPackageAreaRate")
        Me.relationFK_view_CYRETRAStblLocation_tblPackageCountryRate = Me.Relations("FK_view_CYRETRAStblLocation_tblPackageCountryRate")
        Me.relationview_CYRETRAStblLocation_tblNationalServiceRate = Me.Relations("view_CYRETRAStblLocation_tblNationalServiceRate")
        Me.relationview_CYRETRAStblCountry_tblNationalServicePrefix = Me.Relations("view_CYRETRAStblCountry_tblNationalServicePrefix")
        Me.relationview_CYRETRAStblLocation_view_MELDATIXExtension = Me.Relations("view_CYRETRAStblLocation_view_MELDATIXExtension")
        Me.relationview_CYRETRAStblSite_view_FreeTrialExtensionAllocation = Me.Relations("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation")
        Me.relationview_CYRETRAStblSite_view_ZALDEZOTeamAllocation = Me.Relations("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation")
        Me.relationview_CYRETRAStblClientType_view_CYRETRAStblClient = Me.Relations("view_CYRETRAStblClientType_view_CYRETRAStblClient")
        Me.relationview_CYRETRAStblSite_view_CYRETRAStblClient = Me.Relations("view_CYRETRAStblSite_view_CYRETRAStblClient")
        Me.relationview_CYRETRAStblSite_tblClientAllocation = Me.Relations("view_CYRETRAStblSite_tblClientAllocation")
        Me.relationFK_view_ClientAllocation_tblClientCountryRate = Me.Relations("FK_view_ClientAllocation_tblClientCountryRate")
        Me.relationview_ClientAllocation_tblClientNationalRate = Me.Relations("view_ClientAllocation_tblClientNationalRate")
        Me.relationview_ClientAllocation_tblClientBillingTypeMarkup = Me.Relations("view_ClientAllocation_tblClientBillingTypeMarkup")
        Me.relationFK_view_ClientAllocation_tblClientAreaRate = Me.Relations("FK_view_ClientAllocation_tblClientAreaRate")
        Me.relationview_ClientAllocation_tblClientCallCapPlan = Me.Relations("view_ClientAllocation_tblClientCallCapPlan")
        Me.relationview_ClientAllocation_tblClientMultiCallPlan = Me.Relations("view_ClientAllocation_tblClientMultiCallPlan")
        Me.relationview_ClientAllocation_tblClientGroupDiscount = Me.Relations("view_ClientAllocation_tblClientGroupDiscount")
        Me.relationview_ClientAllocation_tblClientLocationServiceRate = Me.Relations("view_ClientAllocation_tblClientLocationServiceRate")
        Me.relationview_ClientAllocation_tblClientNationalServiceRate = Me.Relations("view_ClientAllocation_tblClientNationalServiceRate")
        Me.relationview_CYRETRAStblLocation_tblLocationParseSetting = Me.Relations("view_CYRETRAStblLocation_tblLocationParseSetting")
        Me.relationview_CYRETRAStblLocation_tblDigitTranslation = Me.Relations("view_CYRETRAStblLocation_tblDigitTranslation")
    End Sub
    
End Class
