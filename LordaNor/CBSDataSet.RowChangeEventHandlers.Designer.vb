Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblUserRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblTimeBandTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTimeBandTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblObretroPrefixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroPrefixRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblCountryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalCallTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalCallTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblLocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalPrefixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalPrefixRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblInternationalDialPrefixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInternationalDialPrefixRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblCityRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblCityRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblTimeBandRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTimeBandRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblLocationServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationServiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblLocationServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblLocationServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblBillingPeriodRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblBillingPeriodRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageNationalRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageLocationServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageLocationServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageNationalServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageLocationServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageLocationServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageNationalServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageNationalCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageNationalCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionCallCapPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCallCapPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionLocationServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionLocationServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionLocationServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionLocationServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionMultiCallPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionMultiCallPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionNationalCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionNationalRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionNationalServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionNationalServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionNationalServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageGroupDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageGroupDiscountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageCallCapPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageCallCapPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageMultiCallPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageMultiCallPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageMultiCallPlanBillingTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageMultiCallPlanBillingTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientMultiCallPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientMultiCallPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientNationalCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientNationalServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientNationalServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblGlobalDialDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGlobalDialDiscountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMinimumCallChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMinimumCallChargeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMinimumCallDurationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMinimumCallDurationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageBillingTypeMarkupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageBillingTypeMarkupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblLocationBillingTypeMarkupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationBillingTypeMarkupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblSiteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionBillingTypeMarkupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionBillingTypeMarkupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionMultiCallPlanBillingTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionMultiCallPlanBillingTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalServiceCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServiceCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblISOCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblISOCountryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCountryRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCountryCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageCountryRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageCountryRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageCountryCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageCountryCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageAreaRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageAreaRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblPackageAreaCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageAreaCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionCountryRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCountryRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionCountryCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCountryCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionAreaRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAreaRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionAreaCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAreaCustomRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalServiceRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServiceRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblRegionPrefixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRegionPrefixRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblNationalServicePrefixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNationalServicePrefixRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_MELDATIXExtensionRowChangeEventHandler(ByVal sender As Object, ByVal e As view_MELDATIXExtensionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_FreeTrialExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_FreeTrialExtensionAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_ZALDEZOTeamAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ZALDEZOTeamAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientNationalRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientNationalRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblClientRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblClientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_CYRETRAStblClientTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CYRETRAStblClientTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_ClientAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ClientAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_ExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ExtensionAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_NumberPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As view_NumberPlanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_RatesRowChangeEventHandler(ByVal sender As Object, ByVal e As view_RatesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblDigitTranslationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDigitTranslationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblLocationParseSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationParseSettingRowChangeEvent)
End Class
