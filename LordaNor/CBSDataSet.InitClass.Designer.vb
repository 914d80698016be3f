Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CBSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CBSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCBSUser = New tblCBSUserDataTable()
        MyBase.Tables.Add(Me.tabletblCBSUser)
        Me.tableview_CYRETRAStblUser = New view_CYRETRAStblUserDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblUser)
        Me.tabletblTimeBandType = New tblTimeBandTypeDataTable()
        MyBase.Tables.Add(Me.tabletblTimeBandType)
        Me.tabletblObretroPrefix = New tblObretroPrefixDataTable()
        MyBase.Tables.Add(Me.tabletblObretroPrefix)
        Me.tableview_CYRETRAStblCountry = New view_CYRETRAStblCountryDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblCountry)
        Me.tabletblBillingType = New tblBillingTypeDataTable()
        MyBase.Tables.Add(Me.tabletblBillingType)
        Me.tabletblNationalCallType = New tblNationalCallTypeDataTable()
        MyBase.Tables.Add(Me.tabletblNationalCallType)
        Me.tableview_CYRETRAStblLocation = New view_CYRETRAStblLocationDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblLocation)
        Me.tabletblNationalPrefix = New tblNationalPrefixDataTable()
        MyBase.Tables.Add(Me.tabletblNationalPrefix)
        Me.tabletblInternationalDialPrefix = New tblInternationalDialPrefixDataTable()
        MyBase.Tables.Add(Me.tabletblInternationalDialPrefix)
        Me.tableview_CYRETRAStblCity = New view_CYRETRAStblCityDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblCity)
        Me.tabletblTimeBand = New tblTimeBandDataTable()
        MyBase.Tables.Add(Me.tabletblTimeBand)
        Me.tabletblLocationService = New tblLocationServiceDataTable()
        MyBase.Tables.Add(Me.tabletblLocationService)
        Me.tabletblLocationServiceRate = New tblLocationServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblLocationServiceRate)
        Me.tabletblLocationServiceCustomRate = New tblLocationServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblLocationServiceCustomRate)
        Me.tabletblNationalRate = New tblNationalRateDataTable()
        MyBase.Tables.Add(Me.tabletblNationalRate)
        Me.tabletblNationalCustomRate = New tblNationalCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblNationalCustomRate)
        Me.tableview_CYRETRAStblBillingPeriod = New view_CYRETRAStblBillingPeriodDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblBillingPeriod)
        Me.tabletblPackage = New tblPackageDataTable()
        MyBase.Tables.Add(Me.tabletblPackage)
        Me.tabletblPackageNationalRate = New tblPackageNationalRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalRate)
        Me.tabletblPackageLocationServiceRate = New tblPackageLocationServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageLocationServiceRate)
        Me.tabletblPackageNationalServiceRate = New tblPackageNationalServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalServiceRate)
        Me.tabletblPackageLocationServiceCustomRate = New tblPackageLocationServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageLocationServiceCustomRate)
        Me.tabletblPackageNationalServiceCustomRate = New tblPackageNationalServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalServiceCustomRate)
        Me.tabletblPackageNationalCustomRate = New tblPackageNationalCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalCustomRate)
        Me.tabletblExtensionCallCapPlan = New tblExtensionCallCapPlanDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCallCapPlan)
        Me.tabletblExtensionLocationServiceCustomRate = New tblExtensionLocationServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionLocationServiceCustomRate)
        Me.tabletblExtensionLocationServiceRate = New tblExtensionLocationServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionLocationServiceRate)
        Me.tabletblExtensionMultiCallPlan = New tblExtensionMultiCallPlanDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionMultiCallPlan)
        Me.tabletblExtensionNationalCustomRate = New tblExtensionNationalCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalCustomRate)
        Me.tabletblExtensionNationalRate = New tblExtensionNationalRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalRate)
        Me.tabletblExtensionNationalServiceCustomRate = New tblExtensionNationalServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalServiceCustomRate)
        Me.tabletblExtensionNationalServiceRate = New tblExtensionNationalServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalServiceRate)
        Me.tabletblPackageGroupDiscount = New tblPackageGroupDiscountDataTable()
        MyBase.Tables.Add(Me.tabletblPackageGroupDiscount)
        Me.tabletblPackageCallCapPlan = New tblPackageCallCapPlanDataTable()
        MyBase.Tables.Add(Me.tabletblPackageCallCapPlan)
        Me.tabletblPackageMultiCallPlan = New tblPackageMultiCallPlanDataTable()
        MyBase.Tables.Add(Me.tabletblPackageMultiCallPlan)
        Me.tabletblPackageMultiCallPlanBillingType = New tblPackageMultiCallPlanBillingTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPackageMultiCallPlanBillingType)
        Me.tabletblClientCallCapPlan = New tblClientCallCapPlanDataTable()
        MyBase.Tables.Add(Me.tabletblClientCallCapPlan)
        Me.tabletblClientGroupDiscount = New tblClientGroupDiscountDataTable()
        MyBase.Tables.Add(Me.tabletblClientGroupDiscount)
        Me.tabletblClientLocationServiceCustomRate = New tblClientLocationServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientLocationServiceCustomRate)
        Me.tabletblClientLocationServiceRate = New tblClientLocationServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientLocationServiceRate)
        Me.tabletblClientMultiCallPlan = New tblClientMultiCallPlanDataTable()
        MyBase.Tables.Add(Me.tabletblClientMultiCallPlan)
        Me.tabletblClientNationalCustomRate = New tblClientNationalCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalCustomRate)
        Me.tabletblClientNationalServiceCustomRate = New tblClientNationalServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalServiceCustomRate)
        Me.tabletblClientNationalServiceRate = New tblClientNationalServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalServiceRate)
        Me.tabletblGlobalDialDiscount = New tblGlobalDialDiscountDataTable()
        MyBase.Tables.Add(Me.tabletblGlobalDialDiscount)
        Me.tabletblMinimumCallCharge = New tblMinimumCallChargeDataTable()
        MyBase.Tables.Add(Me.tabletblMinimumCallCharge)
        Me.tabletblMinimumCallDuration = New tblMinimumCallDurationDataTable()
        MyBase.Tables.Add(Me.tabletblMinimumCallDuration)
        Me.tabletblPackageBillingTypeMarkup = New tblPackageBillingTypeMarkupDataTable()
        MyBase.Tables.Add(Me.tabletblPackageBillingTypeMarkup)
        Me.tabletblLocationBillingTypeMarkup = New tblLocationBillingTypeMarkupDataTable()
        MyBase.Tables.Add(Me.tabletblLocationBillingTypeMarkup)
        Me.tableview_CYRETRAStblSite = New view_CYRETRAStblSiteDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblSite)
        Me.tabletblExtensionBillingTypeMarkup = New tblExtensionBillingTypeMarkupDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionBillingTypeMarkup)
        Me.tabletblClientBillingTypeMarkup = New tblClientBillingTypeMarkupDataTable()
        MyBase.Tables.Add(Me.tabletblClientBillingTypeMarkup)
        Me.tabletblExtensionMultiCallPlanBillingType = New tblExtensionMultiCallPlanBillingTypeDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionMultiCallPlanBillingType)
        Me.tabletblClientMultiCallPlanBillingType = New tblClientMultiCallPlanBillingTypeDataTable()
        MyBase.Tables.Add(Me.tabletblClientMultiCallPlanBillingType)
        Me.tabletblNationalService = New tblNationalServiceDataTable()
        MyBase.Tables.Add(Me.tabletblNationalService)
        Me.tabletblNationalServiceCustomRate = New tblNationalServiceCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServiceCustomRate)
        Me.tabletblISOCountry = New tblISOCountryDataTable()
        MyBase.Tables.Add(Me.tabletblISOCountry)
        Me.tabletblAreaPrefix = New tblAreaPrefixDataTable()
        MyBase.Tables.Add(Me.tabletblAreaPrefix)
        Me.tabletblArea = New tblAreaDataTable()
        MyBase.Tables.Add(Me.tabletblArea)
        Me.tabletblCountryRate = New tblCountryRateDataTable()
        MyBase.Tables.Add(Me.tabletblCountryRate)
        Me.tabletblCountryCustomRate = New tblCountryCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblCountryCustomRate)
        Me.tabletblAreaRate = New tblAreaRateDataTable()
        MyBase.Tables.Add(Me.tabletblAreaRate)
        Me.tabletblAreaCustomRate = New tblAreaCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblAreaCustomRate)
        Me.tabletblPackageCountryRate = New tblPackageCountryRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageCountryRate)
        Me.tabletblPackageCountryCustomRate = New tblPackageCountryCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageCountryCustomRate)
        Me.tabletblPackageAreaRate = New tblPackageAreaRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageAreaRate)
        Me.tabletblPackageAreaCustomRate = New tblPackageAreaCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblPackageAreaCustomRate)
        Me.tabletblClientCountryRate = New tblClientCountryRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientCountryRate)
        Me.tabletblClientCountryCustomRate = New tblClientCountryCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientCountryCustomRate)
        Me.tabletblClientAreaRate = New tblClientAreaRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientAreaRate)
        Me.tabletblClientAreaCustomRate = New tblClientAreaCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientAreaCustomRate)
        Me.tabletblExtensionCountryRate = New tblExtensionCountryRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCountryRate)
        Me.tabletblExtensionCountryCustomRate = New tblExtensionCountryCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCountryCustomRate)
        Me.tabletblExtensionAreaRate = New tblExtensionAreaRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAreaRate)
        Me.tabletblExtensionAreaCustomRate = New tblExtensionAreaCustomRateDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAreaCustomRate)
        Me.tabletblNationalServiceRate = New tblNationalServiceRateDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServiceRate)
        Me.tabletblRegionPrefix = New tblRegionPrefixDataTable()
        MyBase.Tables.Add(Me.tabletblRegionPrefix)
        Me.tabletblNationalServicePrefix = New tblNationalServicePrefixDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServicePrefix)
        Me.tableview_MELDATIXExtension = New view_MELDATIXExtensionDataTable()
        MyBase.Tables.Add(Me.tableview_MELDATIXExtension)
        Me.tableview_FreeTrialExtensionAllocation = New view_FreeTrialExtensionAllocationDataTable()
        MyBase.Tables.Add(Me.tableview_FreeTrialExtensionAllocation)
        Me.tableview_ZALDEZOTeamAllocation = New view_ZALDEZOTeamAllocationDataTable()
        MyBase.Tables.Add(Me.tableview_ZALDEZOTeamAllocation)
        Me.tabletblClientNationalRate = New tblClientNationalRateDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalRate)
        Me.tableview_CYRETRAStblClient = New view_CYRETRAStblClientDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblClient)
        Me.tableview_CYRETRAStblClientType = New view_CYRETRAStblClientTypeDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblClientType)
        Me.tabletblExtensionAllocation = New tblExtensionAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAllocation)
        Me.tabletblClientAllocation = New tblClientAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblClientAllocation)
        Me.tableview_ClientAllocation = New view_ClientAllocationDataTable()
        MyBase.Tables.Add(Me.tableview_ClientAllocation)
        Me.tableview_ExtensionAllocation = New view_ExtensionAllocationDataTable()
        MyBase.Tables.Add(Me.tableview_ExtensionAllocation)
        Me.tableview_NumberPlan = New view_NumberPlanDataTable()
        MyBase.Tables.Add(Me.tableview_NumberPlan)
        Me.tableview_Rates = New view_RatesDataTable()
        MyBase.Tables.Add(Me.tableview_Rates)
        Me.tabletblDigitTranslation = New tblDigitTranslationDataTable()
        MyBase.Tables.Add(Me.tabletblDigitTranslation)
        Me.tabletblLocationParseSetting = New tblLocationParseSettingDataTable()
        MyBase.Tables.Add(Me.tabletblLocationParseSetting)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        '
        'tblBillingType_tblNationalCallType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("tblBillingType_tblNationalCallType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.BillingTypeIDColumn})
        Me.tabletblNationalCallType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalCallType_tblNationalPrefix
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalCallType_tblNationalPrefix", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalPrefix.NationalCallTypeIDColumn})
        Me.tabletblNationalPrefix.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblTimeBand
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblTimeBand", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBand.ObretroPrefixColumn})
        Me.tabletblTimeBand.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblTimeBand
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblTimeBand", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBand.TimeBandTypeIDColumn})
        Me.tabletblTimeBand.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblLocationService
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblLocationService", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationService.BillingTypeIDColumn})
        Me.tabletblLocationService.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblLocationService_tblLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblLocationService_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.LocationCodeColumn, Me.tabletblLocationServiceRate.DialNumberColumn})
        Me.tabletblLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.TimeBandTypeIDColumn})
        Me.tabletblLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.ObretroPrefixColumn})
        Me.tabletblLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblLocationServiceRate_tblLocationServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblLocationServiceRate_tblLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.LocationCodeColumn, Me.tabletblLocationServiceRate.DialNumberColumn, Me.tabletblLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceCustomRate.LocationCodeColumn, Me.tabletblLocationServiceCustomRate.DialNumberColumn, Me.tabletblLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblLocationServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblLocationServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalCallType_tblNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalCallType_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.NationalCallTypeIDColumn})
        Me.tabletblNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.TimeBandTypeIDColumn})
        Me.tabletblNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.ObretroPrefixColumn})
        Me.tabletblNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalRate_tblNationalCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalRate_tblNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblNationalRate.LocationCodeColumn, Me.tabletblNationalRate.NationalCallTypeIDColumn, Me.tabletblNationalRate.TimeBandTypeIDColumn, Me.tabletblNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalCustomRate.LocationCodeColumn, Me.tabletblNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblNationalCustomRate.ObretroPrefixColumn})
        Me.tabletblNationalCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.PackageIDColumn})
        Me.tabletblPackageNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalCallType_tblPackageNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalCallType_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.NationalCallTypeIDColumn})
        Me.tabletblPackageNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblPackageNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.TimeBandTypeIDColumn})
        Me.tabletblPackageNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.ObretroPrefixColumn})
        Me.tabletblPackageNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.PackageIDColumn})
        Me.tabletblPackageLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblPackageLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.TimeBandTypeIDColumn})
        Me.tabletblPackageLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.ObretroPrefixColumn})
        Me.tabletblPackageLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblLocationService_tblPackageLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblLocationService_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.LocationCodeColumn, Me.tabletblPackageLocationServiceRate.DialNumberColumn})
        Me.tabletblPackageLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.PackageIDColumn})
        Me.tabletblPackageNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblPackageNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.TimeBandTypeIDColumn})
        Me.tabletblPackageNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.ObretroPrefixColumn})
        Me.tabletblPackageNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalService_tblPackageNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalService_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.NationalServiceIDColumn})
        Me.tabletblPackageNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.LocationCodeColumn, Me.tabletblPackageLocationServiceRate.PackageIDColumn, Me.tabletblPackageLocationServiceRate.DialNumberColumn, Me.tabletblPackageLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblPackageLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceCustomRate.LocationCodeColumn, Me.tabletblPackageLocationServiceCustomRate.PackageIDColumn, Me.tabletblPackageLocationServiceCustomRate.DialNumberColumn, Me.tabletblPackageLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageLocationServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblPackageLocationServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.LocationCodeColumn, Me.tabletblPackageNationalServiceRate.PackageIDColumn, Me.tabletblPackageNationalServiceRate.NationalServiceIDColumn, Me.tabletblPackageNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceCustomRate.LocationCodeColumn, Me.tabletblPackageNationalServiceCustomRate.PackageIDColumn, Me.tabletblPackageNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblPackageNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblPackageNationalServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageNationalRate_tblPackageNationalCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageNationalRate_tblPackageNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.LocationCodeColumn, Me.tabletblPackageNationalRate.PackageIDColumn, Me.tabletblPackageNationalRate.NationalCallTypeIDColumn, Me.tabletblPackageNationalRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalCustomRate.LocationCodeColumn, Me.tabletblPackageNationalCustomRate.PackageIDColumn, Me.tabletblPackageNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblPackageNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalCustomRate.ObretroPrefixColumn})
        Me.tabletblPackageNationalCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceRate.SiteIDColumn, Me.tabletblExtensionLocationServiceRate.ClientIDColumn, Me.tabletblExtensionLocationServiceRate.ExtensionColumn, Me.tabletblExtensionLocationServiceRate.DialNumberColumn, Me.tabletblExtensionLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblExtensionLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceCustomRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceCustomRate.SiteIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ClientIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ExtensionColumn, Me.tabletblExtensionLocationServiceCustomRate.DialNumberColumn, Me.tabletblExtensionLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblExtensionLocationServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblLocationService_tblExtensionLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblLocationService_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceRate.DialNumberColumn})
        Me.tabletblExtensionLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblExtensionLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.TimeBandTypeIDColumn})
        Me.tabletblExtensionLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.ObretroPrefixColumn})
        Me.tabletblExtensionLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionNationalRate_tblExtensionNationalCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.LocationCodeColumn, Me.tabletblExtensionNationalRate.SiteIDColumn, Me.tabletblExtensionNationalRate.ClientIDColumn, Me.tabletblExtensionNationalRate.ExtensionColumn, Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn, Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalCustomRate.LocationCodeColumn, Me.tabletblExtensionNationalCustomRate.SiteIDColumn, Me.tabletblExtensionNationalCustomRate.ClientIDColumn, Me.tabletblExtensionNationalCustomRate.ExtensionColumn, Me.tabletblExtensionNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblExtensionNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalCustomRate.ObretroPrefixColumn})
        Me.tabletblExtensionNationalCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalCallType_tblExtensionNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalCallType_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn})
        Me.tabletblExtensionNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblExtensionNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn})
        Me.tabletblExtensionNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.ObretroPrefixColumn})
        Me.tabletblExtensionNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.LocationCodeColumn, Me.tabletblExtensionNationalServiceRate.SiteIDColumn, Me.tabletblExtensionNationalServiceRate.ClientIDColumn, Me.tabletblExtensionNationalServiceRate.ExtensionColumn, Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn, Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceCustomRate.LocationCodeColumn, Me.tabletblExtensionNationalServiceCustomRate.SiteIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ClientIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ExtensionColumn, Me.tabletblExtensionNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblExtensionNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblExtensionNationalServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblExtensionNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn})
        Me.tabletblExtensionNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn})
        Me.tabletblExtensionNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalService_tblExtensionNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalService_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn})
        Me.tabletblExtensionNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageGroupDiscount
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageGroupDiscount", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageGroupDiscount.PackageIDColumn})
        Me.tabletblPackageGroupDiscount.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageCallCapPlan
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageCallCapPlan", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCallCapPlan.PackageIDColumn})
        Me.tabletblPackageCallCapPlan.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageMultiCallPlan
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageMultiCallPlan", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlan.PackageIDColumn})
        Me.tabletblPackageMultiCallPlan.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblPackageMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblPackageMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlanBillingType.BillingTypeIDColumn})
        Me.tabletblPackageMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlan.LocationCodeColumn, Me.tabletblPackageMultiCallPlan.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblPackageMultiCallPlanBillingType.PackageIDColumn})
        Me.tabletblPackageMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.LocationCodeColumn, Me.tabletblClientLocationServiceRate.SiteIDColumn, Me.tabletblClientLocationServiceRate.ClientIDColumn, Me.tabletblClientLocationServiceRate.DialNumberColumn, Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblClientLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceCustomRate.LocationCodeColumn, Me.tabletblClientLocationServiceCustomRate.SiteIDColumn, Me.tabletblClientLocationServiceCustomRate.ClientIDColumn, Me.tabletblClientLocationServiceCustomRate.DialNumberColumn, Me.tabletblClientLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblClientLocationServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblClientLocationServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblLocationService_tblClientLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblLocationService_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.LocationCodeColumn, Me.tabletblClientLocationServiceRate.DialNumberColumn})
        Me.tabletblClientLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblClientLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn})
        Me.tabletblClientLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientLocationServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.ObretroPrefixColumn})
        Me.tabletblClientLocationServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientNationalRate_tblClientNationalCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientNationalRate_tblClientNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.LocationCodeColumn, Me.tabletblClientNationalRate.SiteIDColumn, Me.tabletblClientNationalRate.ClientIDColumn, Me.tabletblClientNationalRate.NationalCallTypeIDColumn, Me.tabletblClientNationalRate.TimeBandTypeIDColumn, Me.tabletblClientNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalCustomRate.LocationCodeColumn, Me.tabletblClientNationalCustomRate.SiteIDColumn, Me.tabletblClientNationalCustomRate.ClientIDColumn, Me.tabletblClientNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblClientNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblClientNationalCustomRate.ObretroPrefixColumn})
        Me.tabletblClientNationalCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.LocationCodeColumn, Me.tabletblClientNationalServiceRate.SiteIDColumn, Me.tabletblClientNationalServiceRate.ClientIDColumn, Me.tabletblClientNationalServiceRate.NationalServiceIDColumn, Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblClientNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceCustomRate.LocationCodeColumn, Me.tabletblClientNationalServiceCustomRate.SiteIDColumn, Me.tabletblClientNationalServiceCustomRate.ClientIDColumn, Me.tabletblClientNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblClientNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblClientNationalServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblClientNationalServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblClientNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn})
        Me.tabletblClientNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.ObretroPrefixColumn})
        Me.tabletblClientNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalService_tblClientNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalService_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.NationalServiceIDColumn})
        Me.tabletblClientNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblMinimumCallCharge
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblMinimumCallCharge", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallCharge.BillingTypeIDColumn})
        Me.tabletblMinimumCallCharge.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblMinimumCallCharge
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblMinimumCallCharge", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallCharge.ObretroPrefixColumn})
        Me.tabletblMinimumCallCharge.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblMinimumCallDuration
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblMinimumCallDuration", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDuration.ObretroPrefixColumn})
        Me.tabletblMinimumCallDuration.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblMinimumCallDuration
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblMinimumCallDuration", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDuration.BillingTypeIDColumn})
        Me.tabletblMinimumCallDuration.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.PackageIDColumn})
        Me.tabletblPackageBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.ObretroPrefixColumn})
        Me.tabletblPackageBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblPackageBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.BillingTypeIDColumn})
        Me.tabletblPackageBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblLocationBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblLocationBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationBillingTypeMarkup.ObretroPrefixColumn})
        Me.tabletblLocationBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblLocationBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblLocationBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationBillingTypeMarkup.BillingTypeIDColumn})
        Me.tabletblLocationBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionBillingTypeMarkup.ObretroPrefixColumn})
        Me.tabletblExtensionBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblExtensionBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblExtensionBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionBillingTypeMarkup.BillingTypeIDColumn})
        Me.tabletblExtensionBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblClientBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblClientBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientBillingTypeMarkup.BillingTypeIDColumn})
        Me.tabletblClientBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientBillingTypeMarkup
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientBillingTypeMarkup.ObretroPrefixColumn})
        Me.tabletblClientBillingTypeMarkup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblExtensionMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblExtensionMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlanBillingType.BillingTypeIDColumn})
        Me.tabletblExtensionMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlan.LocationCodeColumn, Me.tabletblExtensionMultiCallPlan.SiteIDColumn, Me.tabletblExtensionMultiCallPlan.ClientIDColumn, Me.tabletblExtensionMultiCallPlan.ExtensionColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblExtensionMultiCallPlanBillingType.SiteIDColumn, Me.tabletblExtensionMultiCallPlanBillingType.ClientIDColumn, Me.tabletblExtensionMultiCallPlanBillingType.ExtensionColumn})
        Me.tabletblExtensionMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblClientMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblClientMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlanBillingType.BillingTypeIDColumn})
        Me.tabletblClientMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlan.LocationCodeColumn, Me.tabletblClientMultiCallPlan.SiteIDColumn, Me.tabletblClientMultiCallPlan.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblClientMultiCallPlanBillingType.SiteIDColumn, Me.tabletblClientMultiCallPlanBillingType.ClientIDColumn})
        Me.tabletblClientMultiCallPlanBillingType.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblNationalService
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblNationalService", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalService.BillingTypeIDColumn})
        Me.tabletblNationalService.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalServiceRate_tblNationalServiceCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalServiceRate_tblNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.LocationCodeColumn, Me.tabletblNationalServiceRate.NationalServiceIDColumn, Me.tabletblNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceCustomRate.LocationCodeColumn, Me.tabletblNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblNationalServiceCustomRate.ObretroPrefixColumn})
        Me.tabletblNationalServiceCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblArea_tblAreaPrefix
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblArea_tblAreaPrefix", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaPrefix.AreaIDColumn})
        Me.tabletblAreaPrefix.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblRegionPrefix_tblAreaPrefix
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblRegionPrefix_tblAreaPrefix", New Global.System.Data.DataColumn() {Me.tabletblRegionPrefix.RegionPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaPrefix.RegionPrefixColumn})
        Me.tabletblAreaPrefix.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblArea
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblArea", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblArea.BillingTypeIDColumn})
        Me.tabletblArea.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblISOCountry_tblArea
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblISOCountry_tblArea", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblArea.ISOCountryCodeColumn})
        Me.tabletblArea.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.ObretroPrefixColumn})
        Me.tabletblCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.TimeBandTypeIDColumn})
        Me.tabletblCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblISOCountry_tblCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblISOCountry_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.ISOCountryCodeColumn})
        Me.tabletblCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_view_CYRETRAStblLocation_tblCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_view_CYRETRAStblLocation_tblCountryRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.LocationCodeColumn})
        Me.tabletblCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblCountryRate_tblCountryCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblCountryRate_tblCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblCountryRate.LocationCodeColumn, Me.tabletblCountryRate.ISOCountryCodeColumn, Me.tabletblCountryRate.TimeBandTypeIDColumn, Me.tabletblCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryCustomRate.LocationCodeColumn, Me.tabletblCountryCustomRate.ISOCountryCodeColumn, Me.tabletblCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblCountryCustomRate.ObretroPrefixColumn})
        Me.tabletblCountryCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.ObretroPrefixColumn})
        Me.tabletblAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.TimeBandTypeIDColumn})
        Me.tabletblAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblArea_tblAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblArea_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.AreaIDColumn})
        Me.tabletblAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_view_CYRETRAStblLocation_tblAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_view_CYRETRAStblLocation_tblAreaRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.LocationCodeColumn})
        Me.tabletblAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblAreaRate_tblAreaCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblAreaRate_tblAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblAreaRate.LocationCodeColumn, Me.tabletblAreaRate.AreaIDColumn, Me.tabletblAreaRate.TimeBandTypeIDColumn, Me.tabletblAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaCustomRate.LocationCodeColumn, Me.tabletblAreaCustomRate.AreaIDColumn, Me.tabletblAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblAreaCustomRate.ObretroPrefixColumn})
        Me.tabletblAreaCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.ObretroPrefixColumn})
        Me.tabletblPackageCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblPackageCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.TimeBandTypeIDColumn})
        Me.tabletblPackageCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblISOCountry_tblPackageCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblISOCountry_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.ISOCountryCodeColumn})
        Me.tabletblPackageCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.PackageIDColumn})
        Me.tabletblPackageCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageCountryRate_tblPackageCountryCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageCountryRate_tblPackageCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.LocationCodeColumn, Me.tabletblPackageCountryRate.PackageIDColumn, Me.tabletblPackageCountryRate.ISOCountryCodeColumn, Me.tabletblPackageCountryRate.TimeBandTypeIDColumn, Me.tabletblPackageCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryCustomRate.LocationCodeColumn, Me.tabletblPackageCountryCustomRate.PackageIDColumn, Me.tabletblPackageCountryCustomRate.ISOCountryCodeColumn, Me.tabletblPackageCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageCountryCustomRate.ObretroPrefixColumn})
        Me.tabletblPackageCountryCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblPackageAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.ObretroPrefixColumn})
        Me.tabletblPackageAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblPackageAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.TimeBandTypeIDColumn})
        Me.tabletblPackageAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblArea_tblPackageAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblArea_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.AreaIDColumn})
        Me.tabletblPackageAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackage_tblPackageAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackage_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.PackageIDColumn})
        Me.tabletblPackageAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblPackageAreaRate_tblPackageAreaCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPackageAreaRate_tblPackageAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.LocationCodeColumn, Me.tabletblPackageAreaRate.PackageIDColumn, Me.tabletblPackageAreaRate.AreaIDColumn, Me.tabletblPackageAreaRate.TimeBandTypeIDColumn, Me.tabletblPackageAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaCustomRate.LocationCodeColumn, Me.tabletblPackageAreaCustomRate.PackageIDColumn, Me.tabletblPackageAreaCustomRate.AreaIDColumn, Me.tabletblPackageAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageAreaCustomRate.ObretroPrefixColumn})
        Me.tabletblPackageAreaCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.ObretroPrefixColumn})
        Me.tabletblClientCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblClientCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.TimeBandTypeIDColumn})
        Me.tabletblClientCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblISOCountry_tblClientCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblISOCountry_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.ISOCountryCodeColumn})
        Me.tabletblClientCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientCountryRate_tblClientCountryCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientCountryRate_tblClientCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.LocationCodeColumn, Me.tabletblClientCountryRate.SiteIDColumn, Me.tabletblClientCountryRate.ClientIDColumn, Me.tabletblClientCountryRate.ISOCountryCodeColumn, Me.tabletblClientCountryRate.TimeBandTypeIDColumn, Me.tabletblClientCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryCustomRate.LocationCodeColumn, Me.tabletblClientCountryCustomRate.SiteIDColumn, Me.tabletblClientCountryCustomRate.ClientIDColumn, Me.tabletblClientCountryCustomRate.ISOCountryCodeColumn, Me.tabletblClientCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblClientCountryCustomRate.ObretroPrefixColumn})
        Me.tabletblClientCountryCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.ObretroPrefixColumn})
        Me.tabletblClientAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblClientAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.TimeBandTypeIDColumn})
        Me.tabletblClientAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblArea_tblClientAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblArea_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.AreaIDColumn})
        Me.tabletblClientAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblClientAreaRate_tblClientAreaCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClientAreaRate_tblClientAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.LocationCodeColumn, Me.tabletblClientAreaRate.SiteIDColumn, Me.tabletblClientAreaRate.ClientIDColumn, Me.tabletblClientAreaRate.AreaIDColumn, Me.tabletblClientAreaRate.TimeBandTypeIDColumn, Me.tabletblClientAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaCustomRate.LocationCodeColumn, Me.tabletblClientAreaCustomRate.SiteIDColumn, Me.tabletblClientAreaCustomRate.ClientIDColumn, Me.tabletblClientAreaCustomRate.AreaIDColumn, Me.tabletblClientAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblClientAreaCustomRate.ObretroPrefixColumn})
        Me.tabletblClientAreaCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.ObretroPrefixColumn})
        Me.tabletblExtensionCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblExtensionCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.TimeBandTypeIDColumn})
        Me.tabletblExtensionCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblISOCountry_tblExtensionCountryRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblISOCountry_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.ISOCountryCodeColumn})
        Me.tabletblExtensionCountryRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionCountryRate_tblExtensionCountryCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionCountryRate_tblExtensionCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.LocationCodeColumn, Me.tabletblExtensionCountryRate.SiteIDColumn, Me.tabletblExtensionCountryRate.ClientIDColumn, Me.tabletblExtensionCountryRate.ExtensionColumn, Me.tabletblExtensionCountryRate.ISOCountryCodeColumn, Me.tabletblExtensionCountryRate.TimeBandTypeIDColumn, Me.tabletblExtensionCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryCustomRate.LocationCodeColumn, Me.tabletblExtensionCountryCustomRate.SiteIDColumn, Me.tabletblExtensionCountryCustomRate.ClientIDColumn, Me.tabletblExtensionCountryCustomRate.ExtensionColumn, Me.tabletblExtensionCountryCustomRate.ISOCountryCodeColumn, Me.tabletblExtensionCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionCountryCustomRate.ObretroPrefixColumn})
        Me.tabletblExtensionCountryCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblExtensionAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.ObretroPrefixColumn})
        Me.tabletblExtensionAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblExtensionAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.TimeBandTypeIDColumn})
        Me.tabletblExtensionAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblArea_tblExtensionAreaRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblArea_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.AreaIDColumn})
        Me.tabletblExtensionAreaRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblExtensionAreaRate_tblExtensionAreaCustomRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.LocationCodeColumn, Me.tabletblExtensionAreaRate.SiteIDColumn, Me.tabletblExtensionAreaRate.ClientIDColumn, Me.tabletblExtensionAreaRate.ExtensionColumn, Me.tabletblExtensionAreaRate.AreaIDColumn, Me.tabletblExtensionAreaRate.TimeBandTypeIDColumn, Me.tabletblExtensionAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaCustomRate.LocationCodeColumn, Me.tabletblExtensionAreaCustomRate.SiteIDColumn, Me.tabletblExtensionAreaCustomRate.ClientIDColumn, Me.tabletblExtensionAreaCustomRate.ExtensionColumn, Me.tabletblExtensionAreaCustomRate.AreaIDColumn, Me.tabletblExtensionAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionAreaCustomRate.ObretroPrefixColumn})
        Me.tabletblExtensionAreaCustomRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'tblObretroPrefix_tblNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("tblObretroPrefix_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.ObretroPrefixColumn})
        Me.tabletblNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.TimeBandTypeIDColumn})
        Me.tabletblNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalService_tblNationalServiceRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalService_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.NationalServiceIDColumn})
        Me.tabletblNationalServiceRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblBillingType_tblRegionPrefix
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblBillingType_tblRegionPrefix", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRegionPrefix.BillingTypeIDColumn})
        Me.tabletblRegionPrefix.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalService_tblNationalServicePrefix
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalService_tblNationalServicePrefix", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServicePrefix.NationalServiceIDColumn})
        Me.tabletblNationalServicePrefix.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblNationalCallType_tblClientNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblNationalCallType_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.NationalCallTypeIDColumn})
        Me.tabletblClientNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblObretroPrefix_tblClientNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblObretroPrefix_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.ObretroPrefixColumn})
        Me.tabletblClientNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'FK_tblTimeBandType_tblClientNationalRate
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblTimeBandType_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.TimeBandTypeIDColumn})
        Me.tabletblClientNationalRate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        '
        'tblClientAllocation_tblExtensionAllocation
        '
        fkc = New Global.System.Data.ForeignKeyConstraint("tblClientAllocation_tblExtensionAllocation", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAllocation.LocationCodeColumn, Me.tabletblExtensionAllocation.SiteIDColumn, Me.tabletblExtensionAllocation.ClientIDColumn})
        Me.tabletblExtensionAllocation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationtblBillingType_tblNationalCallType = New Global.System.Data.DataRelation("tblBillingType_tblNationalCallType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationtblBillingType_tblNationalCallType)
        Me.relationFK_tblNationalCallType_tblNationalPrefix = New Global.System.Data.DataRelation("FK_tblNationalCallType_tblNationalPrefix", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalPrefix.NationalCallTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalCallType_tblNationalPrefix)
        Me.relationFK_tblObretroPrefix_tblTimeBand = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblTimeBand", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBand.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblTimeBand)
        Me.relationFK_tblTimeBandType_tblTimeBand = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblTimeBand", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBand.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblTimeBand)
        Me.relationFK_tblBillingType_tblLocationService = New Global.System.Data.DataRelation("FK_tblBillingType_tblLocationService", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationService.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblLocationService)
        Me.relationFK_tblLocationService_tblLocationServiceRate = New Global.System.Data.DataRelation("FK_tblLocationService_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.LocationCodeColumn, Me.tabletblLocationServiceRate.DialNumberColumn}, False)
        Me.Relations.Add(Me.relationFK_tblLocationService_tblLocationServiceRate)
        Me.relationFK_tblTimeBandType_tblLocationServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblLocationServiceRate)
        Me.relationFK_tblObretroPrefix_tblLocationServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblLocationServiceRate)
        Me.relationFK_tblLocationServiceRate_tblLocationServiceCustomRate = New Global.System.Data.DataRelation("FK_tblLocationServiceRate_tblLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblLocationServiceRate.LocationCodeColumn, Me.tabletblLocationServiceRate.DialNumberColumn, Me.tabletblLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationServiceCustomRate.LocationCodeColumn, Me.tabletblLocationServiceCustomRate.DialNumberColumn, Me.tabletblLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblLocationServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblLocationServiceRate_tblLocationServiceCustomRate)
        Me.relationFK_tblNationalCallType_tblNationalRate = New Global.System.Data.DataRelation("FK_tblNationalCallType_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.NationalCallTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalCallType_tblNationalRate)
        Me.relationFK_tblTimeBandType_tblNationalRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblNationalRate)
        Me.relationFK_tblObretroPrefix_tblNationalRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblNationalRate)
        Me.relationFK_tblNationalRate_tblNationalCustomRate = New Global.System.Data.DataRelation("FK_tblNationalRate_tblNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblNationalRate.LocationCodeColumn, Me.tabletblNationalRate.NationalCallTypeIDColumn, Me.tabletblNationalRate.TimeBandTypeIDColumn, Me.tabletblNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalCustomRate.LocationCodeColumn, Me.tabletblNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblNationalCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalRate_tblNationalCustomRate)
        Me.relationFK_tblPackage_tblPackageNationalRate = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageNationalRate)
        Me.relationFK_tblNationalCallType_tblPackageNationalRate = New Global.System.Data.DataRelation("FK_tblNationalCallType_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.NationalCallTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalCallType_tblPackageNationalRate)
        Me.relationFK_tblTimeBandType_tblPackageNationalRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblPackageNationalRate)
        Me.relationFK_tblObretroPrefix_tblPackageNationalRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageNationalRate)
        Me.relationFK_tblPackage_tblPackageLocationServiceRate = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageLocationServiceRate)
        Me.relationFK_tblTimeBandType_tblPackageLocationServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblPackageLocationServiceRate)
        Me.relationFK_tblObretroPrefix_tblPackageLocationServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageLocationServiceRate)
        Me.relationFK_tblLocationService_tblPackageLocationServiceRate = New Global.System.Data.DataRelation("FK_tblLocationService_tblPackageLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.LocationCodeColumn, Me.tabletblPackageLocationServiceRate.DialNumberColumn}, False)
        Me.Relations.Add(Me.relationFK_tblLocationService_tblPackageLocationServiceRate)
        Me.relationFK_tblPackage_tblPackageNationalServiceRate = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageNationalServiceRate)
        Me.relationFK_tblTimeBandType_tblPackageNationalServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblPackageNationalServiceRate)
        Me.relationFK_tblObretroPrefix_tblPackageNationalServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageNationalServiceRate)
        Me.relationFK_tblNationalService_tblPackageNationalServiceRate = New Global.System.Data.DataRelation("FK_tblNationalService_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.NationalServiceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalService_tblPackageNationalServiceRate)
        Me.relationFK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate = New Global.System.Data.DataRelation("FK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceRate.LocationCodeColumn, Me.tabletblPackageLocationServiceRate.PackageIDColumn, Me.tabletblPackageLocationServiceRate.DialNumberColumn, Me.tabletblPackageLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblPackageLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocationServiceCustomRate.LocationCodeColumn, Me.tabletblPackageLocationServiceCustomRate.PackageIDColumn, Me.tabletblPackageLocationServiceCustomRate.DialNumberColumn, Me.tabletblPackageLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageLocationServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageLocationServiceRate_tblPackageLocationServiceCustomRate)
        Me.relationFK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate = New Global.System.Data.DataRelation("FK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.LocationCodeColumn, Me.tabletblPackageNationalServiceRate.PackageIDColumn, Me.tabletblPackageNationalServiceRate.NationalServiceIDColumn, Me.tabletblPackageNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceCustomRate.LocationCodeColumn, Me.tabletblPackageNationalServiceCustomRate.PackageIDColumn, Me.tabletblPackageNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblPackageNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageNationalServiceRate_tblPackageNationalServiceCustomRate)
        Me.relationFK_tblPackageNationalRate_tblPackageNationalCustomRate = New Global.System.Data.DataRelation("FK_tblPackageNationalRate_tblPackageNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.LocationCodeColumn, Me.tabletblPackageNationalRate.PackageIDColumn, Me.tabletblPackageNationalRate.NationalCallTypeIDColumn, Me.tabletblPackageNationalRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalCustomRate.LocationCodeColumn, Me.tabletblPackageNationalCustomRate.PackageIDColumn, Me.tabletblPackageNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblPackageNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageNationalCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageNationalRate_tblPackageNationalCustomRate)
        Me.relationFK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate = New Global.System.Data.DataRelation("FK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceRate.SiteIDColumn, Me.tabletblExtensionLocationServiceRate.ClientIDColumn, Me.tabletblExtensionLocationServiceRate.ExtensionColumn, Me.tabletblExtensionLocationServiceRate.DialNumberColumn, Me.tabletblExtensionLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblExtensionLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceCustomRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceCustomRate.SiteIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ClientIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ExtensionColumn, Me.tabletblExtensionLocationServiceCustomRate.DialNumberColumn, Me.tabletblExtensionLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionLocationServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionLocationServiceRate_tblExtensionLocationServiceCustomRate)
        Me.relationFK_tblLocationService_tblExtensionLocationServiceRate = New Global.System.Data.DataRelation("FK_tblLocationService_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.LocationCodeColumn, Me.tabletblExtensionLocationServiceRate.DialNumberColumn}, False)
        Me.Relations.Add(Me.relationFK_tblLocationService_tblExtensionLocationServiceRate)
        Me.relationFK_tblTimeBandType_tblExtensionLocationServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblExtensionLocationServiceRate)
        Me.relationFK_tblObretroPrefix_tblExtensionLocationServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionLocationServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionLocationServiceRate)
        Me.relationFK_tblExtensionNationalRate_tblExtensionNationalCustomRate = New Global.System.Data.DataRelation("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.LocationCodeColumn, Me.tabletblExtensionNationalRate.SiteIDColumn, Me.tabletblExtensionNationalRate.ClientIDColumn, Me.tabletblExtensionNationalRate.ExtensionColumn, Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn, Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalCustomRate.LocationCodeColumn, Me.tabletblExtensionNationalCustomRate.SiteIDColumn, Me.tabletblExtensionNationalCustomRate.ClientIDColumn, Me.tabletblExtensionNationalCustomRate.ExtensionColumn, Me.tabletblExtensionNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblExtensionNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionNationalRate_tblExtensionNationalCustomRate)
        Me.relationFK_tblNationalCallType_tblExtensionNationalRate = New Global.System.Data.DataRelation("FK_tblNationalCallType_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalCallType_tblExtensionNationalRate)
        Me.relationFK_tblTimeBandType_tblExtensionNationalRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblExtensionNationalRate)
        Me.relationFK_tblObretroPrefix_tblExtensionNationalRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionNationalRate)
        Me.relationFK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate = New Global.System.Data.DataRelation("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.LocationCodeColumn, Me.tabletblExtensionNationalServiceRate.SiteIDColumn, Me.tabletblExtensionNationalServiceRate.ClientIDColumn, Me.tabletblExtensionNationalServiceRate.ExtensionColumn, Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn, Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceCustomRate.LocationCodeColumn, Me.tabletblExtensionNationalServiceCustomRate.SiteIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ClientIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ExtensionColumn, Me.tabletblExtensionNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblExtensionNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionNationalServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate)
        Me.relationFK_tblTimeBandType_tblExtensionNationalServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblExtensionNationalServiceRate)
        Me.relationFK_tblObretroPrefix_tblExtensionNationalServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionNationalServiceRate)
        Me.relationFK_tblNationalService_tblExtensionNationalServiceRate = New Global.System.Data.DataRelation("FK_tblNationalService_tblExtensionNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalService_tblExtensionNationalServiceRate)
        Me.relationFK_tblPackage_tblPackageGroupDiscount = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageGroupDiscount", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageGroupDiscount.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageGroupDiscount)
        Me.relationFK_tblPackage_tblPackageCallCapPlan = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageCallCapPlan", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCallCapPlan.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageCallCapPlan)
        Me.relationFK_tblPackage_tblPackageMultiCallPlan = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageMultiCallPlan", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlan.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageMultiCallPlan)
        Me.relationFK_tblBillingType_tblPackageMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblBillingType_tblPackageMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlanBillingType.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblPackageMultiCallPlanBillingType)
        Me.relationFK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlan.LocationCodeColumn, Me.tabletblPackageMultiCallPlan.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblPackageMultiCallPlanBillingType.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType)
        Me.relationFK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate = New Global.System.Data.DataRelation("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.LocationCodeColumn, Me.tabletblClientLocationServiceRate.SiteIDColumn, Me.tabletblClientLocationServiceRate.ClientIDColumn, Me.tabletblClientLocationServiceRate.DialNumberColumn, Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn, Me.tabletblClientLocationServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceCustomRate.LocationCodeColumn, Me.tabletblClientLocationServiceCustomRate.SiteIDColumn, Me.tabletblClientLocationServiceCustomRate.ClientIDColumn, Me.tabletblClientLocationServiceCustomRate.DialNumberColumn, Me.tabletblClientLocationServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblClientLocationServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate)
        Me.relationFK_tblLocationService_tblClientLocationServiceRate = New Global.System.Data.DataRelation("FK_tblLocationService_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn, Me.tabletblLocationService.DialNumberColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.LocationCodeColumn, Me.tabletblClientLocationServiceRate.DialNumberColumn}, False)
        Me.Relations.Add(Me.relationFK_tblLocationService_tblClientLocationServiceRate)
        Me.relationFK_tblTimeBandType_tblClientLocationServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblClientLocationServiceRate)
        Me.relationFK_tblObretroPrefix_tblClientLocationServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientLocationServiceRate)
        Me.relationFK_tblClientNationalRate_tblClientNationalCustomRate = New Global.System.Data.DataRelation("FK_tblClientNationalRate_tblClientNationalCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.LocationCodeColumn, Me.tabletblClientNationalRate.SiteIDColumn, Me.tabletblClientNationalRate.ClientIDColumn, Me.tabletblClientNationalRate.NationalCallTypeIDColumn, Me.tabletblClientNationalRate.TimeBandTypeIDColumn, Me.tabletblClientNationalRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalCustomRate.LocationCodeColumn, Me.tabletblClientNationalCustomRate.SiteIDColumn, Me.tabletblClientNationalCustomRate.ClientIDColumn, Me.tabletblClientNationalCustomRate.NationalCallTypeIDColumn, Me.tabletblClientNationalCustomRate.TimeBandTypeIDColumn, Me.tabletblClientNationalCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientNationalRate_tblClientNationalCustomRate)
        Me.relationFK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate = New Global.System.Data.DataRelation("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.LocationCodeColumn, Me.tabletblClientNationalServiceRate.SiteIDColumn, Me.tabletblClientNationalServiceRate.ClientIDColumn, Me.tabletblClientNationalServiceRate.NationalServiceIDColumn, Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblClientNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceCustomRate.LocationCodeColumn, Me.tabletblClientNationalServiceCustomRate.SiteIDColumn, Me.tabletblClientNationalServiceCustomRate.ClientIDColumn, Me.tabletblClientNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblClientNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblClientNationalServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate)
        Me.relationFK_tblTimeBandType_tblClientNationalServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblClientNationalServiceRate)
        Me.relationFK_tblObretroPrefix_tblClientNationalServiceRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientNationalServiceRate)
        Me.relationFK_tblNationalService_tblClientNationalServiceRate = New Global.System.Data.DataRelation("FK_tblNationalService_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.NationalServiceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalService_tblClientNationalServiceRate)
        Me.relationFK_tblBillingType_tblMinimumCallCharge = New Global.System.Data.DataRelation("FK_tblBillingType_tblMinimumCallCharge", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallCharge.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblMinimumCallCharge)
        Me.relationFK_tblObretroPrefix_tblMinimumCallCharge = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblMinimumCallCharge", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallCharge.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblMinimumCallCharge)
        Me.relationFK_tblObretroPrefix_tblMinimumCallDuration = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblMinimumCallDuration", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDuration.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblMinimumCallDuration)
        Me.relationFK_tblBillingType_tblMinimumCallDuration = New Global.System.Data.DataRelation("FK_tblBillingType_tblMinimumCallDuration", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDuration.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblMinimumCallDuration)
        Me.relationFK_tblPackage_tblPackageBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageBillingTypeMarkup)
        Me.relationFK_tblObretroPrefix_tblPackageBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageBillingTypeMarkup)
        Me.relationFK_tblBillingType_tblPackageBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblBillingType_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblPackageBillingTypeMarkup)
        Me.relationFK_tblObretroPrefix_tblLocationBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblLocationBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationBillingTypeMarkup.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblLocationBillingTypeMarkup)
        Me.relationFK_tblBillingType_tblLocationBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblBillingType_tblLocationBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationBillingTypeMarkup.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblLocationBillingTypeMarkup)
        Me.relationFK_tblObretroPrefix_tblExtensionBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionBillingTypeMarkup.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionBillingTypeMarkup)
        Me.relationFK_tblBillingType_tblExtensionBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblBillingType_tblExtensionBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionBillingTypeMarkup.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblExtensionBillingTypeMarkup)
        Me.relationFK_tblBillingType_tblClientBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblBillingType_tblClientBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientBillingTypeMarkup.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblClientBillingTypeMarkup)
        Me.relationFK_tblObretroPrefix_tblClientBillingTypeMarkup = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientBillingTypeMarkup.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientBillingTypeMarkup)
        Me.relationFK_tblBillingType_tblExtensionMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblBillingType_tblExtensionMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlanBillingType.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblExtensionMultiCallPlanBillingType)
        Me.relationFK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlan.LocationCodeColumn, Me.tabletblExtensionMultiCallPlan.SiteIDColumn, Me.tabletblExtensionMultiCallPlan.ClientIDColumn, Me.tabletblExtensionMultiCallPlan.ExtensionColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblExtensionMultiCallPlanBillingType.SiteIDColumn, Me.tabletblExtensionMultiCallPlanBillingType.ClientIDColumn, Me.tabletblExtensionMultiCallPlanBillingType.ExtensionColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType)
        Me.relationFK_tblBillingType_tblClientMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblBillingType_tblClientMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlanBillingType.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblClientMultiCallPlanBillingType)
        Me.relationFK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType = New Global.System.Data.DataRelation("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType", New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlan.LocationCodeColumn, Me.tabletblClientMultiCallPlan.SiteIDColumn, Me.tabletblClientMultiCallPlan.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlanBillingType.LocationCodeColumn, Me.tabletblClientMultiCallPlanBillingType.SiteIDColumn, Me.tabletblClientMultiCallPlanBillingType.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType)
        Me.relationFK_tblNationalServiceRate_tblNationalServiceCustomRate = New Global.System.Data.DataRelation("FK_tblNationalServiceRate_tblNationalServiceCustomRate", New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.LocationCodeColumn, Me.tabletblNationalServiceRate.NationalServiceIDColumn, Me.tabletblNationalServiceRate.TimeBandTypeIDColumn, Me.tabletblNationalServiceRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceCustomRate.LocationCodeColumn, Me.tabletblNationalServiceCustomRate.NationalServiceIDColumn, Me.tabletblNationalServiceCustomRate.TimeBandTypeIDColumn, Me.tabletblNationalServiceCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalServiceRate_tblNationalServiceCustomRate)
        Me.relationFK_tblBillingType_tblNationalService = New Global.System.Data.DataRelation("FK_tblBillingType_tblNationalService", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalService.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblNationalService)
        Me.relationFK_tblArea_tblAreaPrefix = New Global.System.Data.DataRelation("FK_tblArea_tblAreaPrefix", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaPrefix.AreaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblArea_tblAreaPrefix)
        Me.relationFK_tblRegionPrefix_tblAreaPrefix = New Global.System.Data.DataRelation("FK_tblRegionPrefix_tblAreaPrefix", New Global.System.Data.DataColumn() {Me.tabletblRegionPrefix.RegionPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaPrefix.RegionPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblRegionPrefix_tblAreaPrefix)
        Me.relationFK_tblBillingType_tblArea = New Global.System.Data.DataRelation("FK_tblBillingType_tblArea", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblArea.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblArea)
        Me.relationFK_tblISOCountry_tblArea = New Global.System.Data.DataRelation("FK_tblISOCountry_tblArea", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblArea.ISOCountryCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_tblISOCountry_tblArea)
        Me.relationFK_tblObretroPrefix_tblCountryRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblCountryRate)
        Me.relationFK_tblTimeBandType_tblCountryRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblCountryRate)
        Me.relationFK_tblISOCountry_tblCountryRate = New Global.System.Data.DataRelation("FK_tblISOCountry_tblCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.ISOCountryCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_tblISOCountry_tblCountryRate)
        Me.relationFK_view_CYRETRAStblLocation_tblCountryRate = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblCountryRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblCountryRate)
        Me.relationFK_tblCountryRate_tblCountryCustomRate = New Global.System.Data.DataRelation("FK_tblCountryRate_tblCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblCountryRate.LocationCodeColumn, Me.tabletblCountryRate.ISOCountryCodeColumn, Me.tabletblCountryRate.TimeBandTypeIDColumn, Me.tabletblCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryCustomRate.LocationCodeColumn, Me.tabletblCountryCustomRate.ISOCountryCodeColumn, Me.tabletblCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblCountryCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblCountryRate_tblCountryCustomRate)
        Me.relationFK_tblObretroPrefix_tblAreaRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblAreaRate)
        Me.relationFK_tblTimeBandType_tblAreaRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblAreaRate)
        Me.relationFK_tblArea_tblAreaRate = New Global.System.Data.DataRelation("FK_tblArea_tblAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.AreaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblArea_tblAreaRate)
        Me.relationFK_view_CYRETRAStblLocation_tblAreaRate = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblAreaRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblAreaRate)
        Me.relationFK_tblAreaRate_tblAreaCustomRate = New Global.System.Data.DataRelation("FK_tblAreaRate_tblAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblAreaRate.LocationCodeColumn, Me.tabletblAreaRate.AreaIDColumn, Me.tabletblAreaRate.TimeBandTypeIDColumn, Me.tabletblAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblAreaCustomRate.LocationCodeColumn, Me.tabletblAreaCustomRate.AreaIDColumn, Me.tabletblAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblAreaCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblAreaRate_tblAreaCustomRate)
        Me.relationFK_tblObretroPrefix_tblPackageCountryRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageCountryRate)
        Me.relationFK_tblTimeBandType_tblPackageCountryRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblPackageCountryRate)
        Me.relationFK_tblISOCountry_tblPackageCountryRate = New Global.System.Data.DataRelation("FK_tblISOCountry_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.ISOCountryCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_tblISOCountry_tblPackageCountryRate)
        Me.relationFK_tblPackage_tblPackageCountryRate = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageCountryRate)
        Me.relationFK_tblPackageCountryRate_tblPackageCountryCustomRate = New Global.System.Data.DataRelation("FK_tblPackageCountryRate_tblPackageCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.LocationCodeColumn, Me.tabletblPackageCountryRate.PackageIDColumn, Me.tabletblPackageCountryRate.ISOCountryCodeColumn, Me.tabletblPackageCountryRate.TimeBandTypeIDColumn, Me.tabletblPackageCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryCustomRate.LocationCodeColumn, Me.tabletblPackageCountryCustomRate.PackageIDColumn, Me.tabletblPackageCountryCustomRate.ISOCountryCodeColumn, Me.tabletblPackageCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageCountryCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageCountryRate_tblPackageCountryCustomRate)
        Me.relationFK_tblObretroPrefix_tblPackageAreaRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblPackageAreaRate)
        Me.relationFK_tblTimeBandType_tblPackageAreaRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblPackageAreaRate)
        Me.relationFK_tblArea_tblPackageAreaRate = New Global.System.Data.DataRelation("FK_tblArea_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.AreaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblArea_tblPackageAreaRate)
        Me.relationFK_tblPackage_tblPackageAreaRate = New Global.System.Data.DataRelation("FK_tblPackage_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tabletblPackage.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.PackageIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackage_tblPackageAreaRate)
        Me.relationFK_tblPackageAreaRate_tblPackageAreaCustomRate = New Global.System.Data.DataRelation("FK_tblPackageAreaRate_tblPackageAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.LocationCodeColumn, Me.tabletblPackageAreaRate.PackageIDColumn, Me.tabletblPackageAreaRate.AreaIDColumn, Me.tabletblPackageAreaRate.TimeBandTypeIDColumn, Me.tabletblPackageAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaCustomRate.LocationCodeColumn, Me.tabletblPackageAreaCustomRate.PackageIDColumn, Me.tabletblPackageAreaCustomRate.AreaIDColumn, Me.tabletblPackageAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblPackageAreaCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPackageAreaRate_tblPackageAreaCustomRate)
        Me.relationFK_tblObretroPrefix_tblClientCountryRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientCountryRate)
        Me.relationFK_tblTimeBandType_tblClientCountryRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblClientCountryRate)
        Me.relationFK_tblISOCountry_tblClientCountryRate = New Global.System.Data.DataRelation("FK_tblISOCountry_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.ISOCountryCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_tblISOCountry_tblClientCountryRate)
        Me.relationFK_tblClientCountryRate_tblClientCountryCustomRate = New Global.System.Data.DataRelation("FK_tblClientCountryRate_tblClientCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.LocationCodeColumn, Me.tabletblClientCountryRate.SiteIDColumn, Me.tabletblClientCountryRate.ClientIDColumn, Me.tabletblClientCountryRate.ISOCountryCodeColumn, Me.tabletblClientCountryRate.TimeBandTypeIDColumn, Me.tabletblClientCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryCustomRate.LocationCodeColumn, Me.tabletblClientCountryCustomRate.SiteIDColumn, Me.tabletblClientCountryCustomRate.ClientIDColumn, Me.tabletblClientCountryCustomRate.ISOCountryCodeColumn, Me.tabletblClientCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblClientCountryCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientCountryRate_tblClientCountryCustomRate)
        Me.relationFK_tblObretroPrefix_tblClientAreaRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientAreaRate)
        Me.relationFK_tblTimeBandType_tblClientAreaRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblClientAreaRate)
        Me.relationFK_tblArea_tblClientAreaRate = New Global.System.Data.DataRelation("FK_tblArea_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.AreaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblArea_tblClientAreaRate)
        Me.relationFK_tblClientAreaRate_tblClientAreaCustomRate = New Global.System.Data.DataRelation("FK_tblClientAreaRate_tblClientAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.LocationCodeColumn, Me.tabletblClientAreaRate.SiteIDColumn, Me.tabletblClientAreaRate.ClientIDColumn, Me.tabletblClientAreaRate.AreaIDColumn, Me.tabletblClientAreaRate.TimeBandTypeIDColumn, Me.tabletblClientAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaCustomRate.LocationCodeColumn, Me.tabletblClientAreaCustomRate.SiteIDColumn, Me.tabletblClientAreaCustomRate.ClientIDColumn, Me.tabletblClientAreaCustomRate.AreaIDColumn, Me.tabletblClientAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblClientAreaCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClientAreaRate_tblClientAreaCustomRate)
        Me.relationFK_tblObretroPrefix_tblExtensionCountryRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionCountryRate)
        Me.relationFK_tblTimeBandType_tblExtensionCountryRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblExtensionCountryRate)
        Me.relationFK_tblISOCountry_tblExtensionCountryRate = New Global.System.Data.DataRelation("FK_tblISOCountry_tblExtensionCountryRate", New Global.System.Data.DataColumn() {Me.tabletblISOCountry.ISOCountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.ISOCountryCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_tblISOCountry_tblExtensionCountryRate)
        Me.relationFK_tblExtensionCountryRate_tblExtensionCountryCustomRate = New Global.System.Data.DataRelation("FK_tblExtensionCountryRate_tblExtensionCountryCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryRate.LocationCodeColumn, Me.tabletblExtensionCountryRate.SiteIDColumn, Me.tabletblExtensionCountryRate.ClientIDColumn, Me.tabletblExtensionCountryRate.ExtensionColumn, Me.tabletblExtensionCountryRate.ISOCountryCodeColumn, Me.tabletblExtensionCountryRate.TimeBandTypeIDColumn, Me.tabletblExtensionCountryRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCountryCustomRate.LocationCodeColumn, Me.tabletblExtensionCountryCustomRate.SiteIDColumn, Me.tabletblExtensionCountryCustomRate.ClientIDColumn, Me.tabletblExtensionCountryCustomRate.ExtensionColumn, Me.tabletblExtensionCountryCustomRate.ISOCountryCodeColumn, Me.tabletblExtensionCountryCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionCountryCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionCountryRate_tblExtensionCountryCustomRate)
        Me.relationFK_tblObretroPrefix_tblExtensionAreaRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblExtensionAreaRate)
        Me.relationFK_tblTimeBandType_tblExtensionAreaRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblExtensionAreaRate)
        Me.relationFK_tblArea_tblExtensionAreaRate = New Global.System.Data.DataRelation("FK_tblArea_tblExtensionAreaRate", New Global.System.Data.DataColumn() {Me.tabletblArea.AreaIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.AreaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblArea_tblExtensionAreaRate)
        Me.relationFK_tblExtensionAreaRate_tblExtensionAreaCustomRate = New Global.System.Data.DataRelation("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate", New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaRate.LocationCodeColumn, Me.tabletblExtensionAreaRate.SiteIDColumn, Me.tabletblExtensionAreaRate.ClientIDColumn, Me.tabletblExtensionAreaRate.ExtensionColumn, Me.tabletblExtensionAreaRate.AreaIDColumn, Me.tabletblExtensionAreaRate.TimeBandTypeIDColumn, Me.tabletblExtensionAreaRate.ObretroPrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAreaCustomRate.LocationCodeColumn, Me.tabletblExtensionAreaCustomRate.SiteIDColumn, Me.tabletblExtensionAreaCustomRate.ClientIDColumn, Me.tabletblExtensionAreaCustomRate.ExtensionColumn, Me.tabletblExtensionAreaCustomRate.AreaIDColumn, Me.tabletblExtensionAreaCustomRate.TimeBandTypeIDColumn, Me.tabletblExtensionAreaCustomRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblExtensionAreaRate_tblExtensionAreaCustomRate)
        Me.relationtblObretroPrefix_tblNationalServiceRate = New Global.System.Data.DataRelation("tblObretroPrefix_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationtblObretroPrefix_tblNationalServiceRate)
        Me.relationFK_tblTimeBandType_tblNationalServiceRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblNationalServiceRate)
        Me.relationFK_tblNationalService_tblNationalServiceRate = New Global.System.Data.DataRelation("FK_tblNationalService_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.NationalServiceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalService_tblNationalServiceRate)
        Me.relationFK_tblBillingType_tblRegionPrefix = New Global.System.Data.DataRelation("FK_tblBillingType_tblRegionPrefix", New Global.System.Data.DataColumn() {Me.tabletblBillingType.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRegionPrefix.BillingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBillingType_tblRegionPrefix)
        Me.relationFK_tblNationalService_tblNationalServicePrefix = New Global.System.Data.DataRelation("FK_tblNationalService_tblNationalServicePrefix", New Global.System.Data.DataColumn() {Me.tabletblNationalService.NationalServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServicePrefix.NationalServiceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalService_tblNationalServicePrefix)
        Me.relationFK_tblNationalCallType_tblClientNationalRate = New Global.System.Data.DataRelation("FK_tblNationalCallType_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.NationalCallTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.NationalCallTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblNationalCallType_tblClientNationalRate)
        Me.relationFK_tblObretroPrefix_tblClientNationalRate = New Global.System.Data.DataRelation("FK_tblObretroPrefix_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefix.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.ObretroPrefixColumn}, False)
        Me.Relations.Add(Me.relationFK_tblObretroPrefix_tblClientNationalRate)
        Me.relationFK_tblTimeBandType_tblClientNationalRate = New Global.System.Data.DataRelation("FK_tblTimeBandType_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblTimeBandType.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.TimeBandTypeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblTimeBandType_tblClientNationalRate)
        Me.relationtblClientAllocation_tblExtensionAllocation = New Global.System.Data.DataRelation("tblClientAllocation_tblExtensionAllocation", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionAllocation.LocationCodeColumn, Me.tabletblExtensionAllocation.SiteIDColumn, Me.tabletblExtensionAllocation.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationtblClientAllocation_tblExtensionAllocation)
        Me.relationview_CYRETRAStblCountry_tblNationalCallType = New Global.System.Data.DataRelation("view_CYRETRAStblCountry_tblNationalCallType", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalCallType.CountryCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblCountry_tblNationalCallType)
        Me.relationview_CYRETRAStblCountry_view_CYRETRAStblCity = New Global.System.Data.DataRelation("view_CYRETRAStblCountry_view_CYRETRAStblCity", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCity.CountryCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblCountry_view_CYRETRAStblCity)
        Me.relationview_CYRETRAStblCity_view_CYRETRAStblLocation = New Global.System.Data.DataRelation("view_CYRETRAStblCity_view_CYRETRAStblLocation", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCity.CityCodeColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.CityCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblCity_view_CYRETRAStblLocation)
        Me.relationview_CYRETRAStblLocation_tblTimeBand = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblTimeBand", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBand.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblTimeBand)
        Me.relationview_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblBillingPeriod.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod)
        Me.relationview_CYRETRAStblLocation_tblGlobalDialDiscount = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblGlobalDialDiscount", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblGlobalDialDiscount.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblGlobalDialDiscount)
        Me.relationview_CYRETRAStblLocation_tblMinimumCallDuration = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblMinimumCallDuration", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDuration.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblMinimumCallDuration)
        Me.relationview_CYRETRAStblLocation_tblMinimumCallCharge = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblMinimumCallCharge", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallCharge.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblMinimumCallCharge)
        Me.relationview_CYRETRAStblLocation_tblPackageBillingTypeMarkup = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageBillingTypeMarkup.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageBillingTypeMarkup)
        Me.relationview_CYRETRAStblLocation_tblPackageGroupDiscount = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageGroupDiscount", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageGroupDiscount.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageGroupDiscount)
        Me.relationview_CYRETRAStblLocation_tblPackageMultiCallPlan = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageMultiCallPlan", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageMultiCallPlan.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageMultiCallPlan)
        Me.relationview_CYRETRAStblLocation_tblPackageCallCapPlan = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageCallCapPlan", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCallCapPlan.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageCallCapPlan)
        Me.relationFK_view_CYRETRAStblLocation_tblNationalRate = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblNationalRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblNationalRate)
        Me.relationview_CYRETRAStblLocation_tblLocationBillingTypeMarkup = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationBillingTypeMarkup.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblLocationBillingTypeMarkup)
        Me.relationFK_view_CYRETRAStblLocation_tblLocationService = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblLocationService", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationService.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblLocationService)
        Me.relationview_CYRETRAStblLocation_tblNationalPrefix = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblNationalPrefix", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalPrefix.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblNationalPrefix)
        Me.relationview_CYRETRAStblCountry_tblInternationalDialPrefix = New Global.System.Data.DataRelation("view_CYRETRAStblCountry_tblInternationalDialPrefix", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblInternationalDialPrefix.CountryCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblCountry_tblInternationalDialPrefix)
        Me.relationview_CYRETRAStblLocation_tblPackageNationalRate = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageNationalRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageNationalRate)
        Me.relationview_CYRETRAStblLocation_view_CYRETRAStblSite = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_view_CYRETRAStblSite", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblSite.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_view_CYRETRAStblSite)
        Me.relationview_CYRETRAStblLocation_tblPackageNationalServiceRate = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblPackageNationalServiceRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageNationalServiceRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblPackageNationalServiceRate)
        Me.relationFK_view_CYRETRAStblLocation_tblPackageAreaRate = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblPackageAreaRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageAreaRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblPackageAreaRate)
        Me.relationFK_view_CYRETRAStblLocation_tblPackageCountryRate = New Global.System.Data.DataRelation("FK_view_CYRETRAStblLocation_tblPackageCountryRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageCountryRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationFK_view_CYRETRAStblLocation_tblPackageCountryRate)
        Me.relationview_CYRETRAStblLocation_tblNationalServiceRate = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblNationalServiceRate", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServiceRate.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblNationalServiceRate)
        Me.relationview_CYRETRAStblCountry_tblNationalServicePrefix = New Global.System.Data.DataRelation("view_CYRETRAStblCountry_tblNationalServicePrefix", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNationalServicePrefix.CountryCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblCountry_tblNationalServicePrefix)
        Me.relationview_CYRETRAStblLocation_view_MELDATIXExtension = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_view_MELDATIXExtension", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tableview_MELDATIXExtension.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_view_MELDATIXExtension)
        Me.relationview_CYRETRAStblSite_view_FreeTrialExtensionAllocation = New Global.System.Data.DataRelation("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblSite.LocationCodeColumn, Me.tableview_CYRETRAStblSite.SiteIDColumn}, New Global.System.Data.DataColumn() {Me.tableview_FreeTrialExtensionAllocation.LocationCodeColumn, Me.tableview_FreeTrialExtensionAllocation.SiteIDColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblSite_view_FreeTrialExtensionAllocation)
        Me.relationview_CYRETRAStblSite_view_ZALDEZOTeamAllocation = New Global.System.Data.DataRelation("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblSite.SiteIDColumn}, New Global.System.Data.DataColumn() {Me.tableview_ZALDEZOTeamAllocation.SiteIDColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblSite_view_ZALDEZOTeamAllocation)
        Me.relationview_CYRETRAStblClientType_view_CYRETRAStblClient = New Global.System.Data.DataRelation("view_CYRETRAStblClientType_view_CYRETRAStblClient", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblClientType.ClientTypeColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblClient.ClientTypeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblClientType_view_CYRETRAStblClient)
        Me.relationview_CYRETRAStblSite_view_CYRETRAStblClient = New Global.System.Data.DataRelation("view_CYRETRAStblSite_view_CYRETRAStblClient", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblSite.SiteIDColumn}, New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblClient.CurrentSiteColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblSite_view_CYRETRAStblClient)
        Me.relationview_CYRETRAStblSite_tblClientAllocation = New Global.System.Data.DataRelation("view_CYRETRAStblSite_tblClientAllocation", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblSite.LocationCodeColumn, Me.tableview_CYRETRAStblSite.SiteIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblSite_tblClientAllocation)
        Me.relationFK_view_ClientAllocation_tblClientCountryRate = New Global.System.Data.DataRelation("FK_view_ClientAllocation_tblClientCountryRate", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCountryRate.LocationCodeColumn, Me.tabletblClientCountryRate.SiteIDColumn, Me.tabletblClientCountryRate.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationFK_view_ClientAllocation_tblClientCountryRate)
        Me.relationview_ClientAllocation_tblClientNationalRate = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientNationalRate", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalRate.LocationCodeColumn, Me.tabletblClientNationalRate.SiteIDColumn, Me.tabletblClientNationalRate.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientNationalRate)
        Me.relationview_ClientAllocation_tblClientBillingTypeMarkup = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientBillingTypeMarkup", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientBillingTypeMarkup.LocationCodeColumn, Me.tabletblClientBillingTypeMarkup.SiteIDColumn, Me.tabletblClientBillingTypeMarkup.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientBillingTypeMarkup)
        Me.relationFK_view_ClientAllocation_tblClientAreaRate = New Global.System.Data.DataRelation("FK_view_ClientAllocation_tblClientAreaRate", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientAreaRate.LocationCodeColumn, Me.tabletblClientAreaRate.SiteIDColumn, Me.tabletblClientAreaRate.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationFK_view_ClientAllocation_tblClientAreaRate)
        Me.relationview_ClientAllocation_tblClientCallCapPlan = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientCallCapPlan", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCallCapPlan.LocationCodeColumn, Me.tabletblClientCallCapPlan.SiteIDColumn, Me.tabletblClientCallCapPlan.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientCallCapPlan)
        Me.relationview_ClientAllocation_tblClientMultiCallPlan = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientMultiCallPlan", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientMultiCallPlan.LocationCodeColumn, Me.tabletblClientMultiCallPlan.SiteIDColumn, Me.tabletblClientMultiCallPlan.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientMultiCallPlan)
        Me.relationview_ClientAllocation_tblClientGroupDiscount = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientGroupDiscount", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientGroupDiscount.LocationCodeColumn, Me.tabletblClientGroupDiscount.SiteIDColumn, Me.tabletblClientGroupDiscount.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientGroupDiscount)
        Me.relationview_ClientAllocation_tblClientLocationServiceRate = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientLocationServiceRate", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientLocationServiceRate.LocationCodeColumn, Me.tabletblClientLocationServiceRate.SiteIDColumn, Me.tabletblClientLocationServiceRate.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientLocationServiceRate)
        Me.relationview_ClientAllocation_tblClientNationalServiceRate = New Global.System.Data.DataRelation("view_ClientAllocation_tblClientNationalServiceRate", New Global.System.Data.DataColumn() {Me.tabletblClientAllocation.LocationCodeColumn, Me.tabletblClientAllocation.SiteIDColumn, Me.tabletblClientAllocation.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientNationalServiceRate.LocationCodeColumn, Me.tabletblClientNationalServiceRate.SiteIDColumn, Me.tabletblClientNationalServiceRate.ClientIDColumn}, False)
        Me.Relations.Add(Me.relationview_ClientAllocation_tblClientNationalServiceRate)
        Me.relationview_CYRETRAStblLocation_tblLocationParseSetting = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblLocationParseSetting", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationParseSetting.CCMLocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblLocationParseSetting)
        Me.relationview_CYRETRAStblLocation_tblDigitTranslation = New Global.System.Data.DataRelation("view_CYRETRAStblLocation_tblDigitTranslation", New Global.System.Data.DataColumn() {Me.tableview_CYRETRAStblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblDigitTranslation.LocationCodeColumn}, False)
        Me.Relations.Add(Me.relationview_CYRETRAStblLocation_tblDigitTranslation)
    End Sub
    
End Class
