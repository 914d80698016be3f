Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CBSDataSet = CType(MyBase.Clone,CBSDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblCBSUser")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSUserDataTable(ds.Tables("tblCBSUser")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblUser")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblUserDataTable(ds.Tables("view_CYRETRAStblUser")))
            End If
            If (Not (ds.Tables("tblTimeBandType")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandTypeDataTable(ds.Tables("tblTimeBandType")))
            End If
            If (Not (ds.Tables("tblObretroPrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroPrefixDataTable(ds.Tables("tblObretroPrefix")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblCountryDataTable(ds.Tables("view_CYRETRAStblCountry")))
            End If
            If (Not (ds.Tables("tblBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingTypeDataTable(ds.Tables("tblBillingType")))
            End If
            If (Not (ds.Tables("tblNationalCallType")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalCallTypeDataTable(ds.Tables("tblNationalCallType")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblLocationDataTable(ds.Tables("view_CYRETRAStblLocation")))
            End If
            If (Not (ds.Tables("tblNationalPrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalPrefixDataTable(ds.Tables("tblNationalPrefix")))
            End If
            If (Not (ds.Tables("tblInternationalDialPrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblInternationalDialPrefixDataTable(ds.Tables("tblInternationalDialPrefix")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblCity")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblCityDataTable(ds.Tables("view_CYRETRAStblCity")))
            End If
            If (Not (ds.Tables("tblTimeBand")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandDataTable(ds.Tables("tblTimeBand")))
            End If
            If (Not (ds.Tables("tblLocationService")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationServiceDataTable(ds.Tables("tblLocationService")))
            End If
            If (Not (ds.Tables("tblLocationServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationServiceRateDataTable(ds.Tables("tblLocationServiceRate")))
            End If
            If (Not (ds.Tables("tblLocationServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationServiceCustomRateDataTable(ds.Tables("tblLocationServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblNationalRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalRateDataTable(ds.Tables("tblNationalRate")))
            End If
            If (Not (ds.Tables("tblNationalCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalCustomRateDataTable(ds.Tables("tblNationalCustomRate")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblBillingPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblBillingPeriodDataTable(ds.Tables("view_CYRETRAStblBillingPeriod")))
            End If
            If (Not (ds.Tables("tblPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageDataTable(ds.Tables("tblPackage")))
            End If
            If (Not (ds.Tables("tblPackageNationalRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalRateDataTable(ds.Tables("tblPackageNationalRate")))
            End If
            If (Not (ds.Tables("tblPackageLocationServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageLocationServiceRateDataTable(ds.Tables("tblPackageLocationServiceRate")))
            End If
            If (Not (ds.Tables("tblPackageNationalServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalServiceRateDataTable(ds.Tables("tblPackageNationalServiceRate")))
            End If
            If (Not (ds.Tables("tblPackageLocationServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageLocationServiceCustomRateDataTable(ds.Tables("tblPackageLocationServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblPackageNationalServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalServiceCustomRateDataTable(ds.Tables("tblPackageNationalServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblPackageNationalCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageNationalCustomRateDataTable(ds.Tables("tblPackageNationalCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionCallCapPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCallCapPlanDataTable(ds.Tables("tblExtensionCallCapPlan")))
            End If
            If (Not (ds.Tables("tblExtensionLocationServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionLocationServiceCustomRateDataTable(ds.Tables("tblExtensionLocationServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionLocationServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionLocationServiceRateDataTable(ds.Tables("tblExtensionLocationServiceRate")))
            End If
            If (Not (ds.Tables("tblExtensionMultiCallPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionMultiCallPlanDataTable(ds.Tables("tblExtensionMultiCallPlan")))
            End If
            If (Not (ds.Tables("tblExtensionNationalCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalCustomRateDataTable(ds.Tables("tblExtensionNationalCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionNationalRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalRateDataTable(ds.Tables("tblExtensionNationalRate")))
            End If
            If (Not (ds.Tables("tblExtensionNationalServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalServiceCustomRateDataTable(ds.Tables("tblExtensionNationalServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionNationalServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionNationalServiceRateDataTable(ds.Tables("tblExtensionNationalServiceRate")))
            End If
            If (Not (ds.Tables("tblPackageGroupDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageGroupDiscountDataTable(ds.Tables("tblPackageGroupDiscount")))
            End If
            If (Not (ds.Tables("tblPackageCallCapPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageCallCapPlanDataTable(ds.Tables("tblPackageCallCapPlan")))
            End If
            If (Not (ds.Tables("tblPackageMultiCallPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageMultiCallPlanDataTable(ds.Tables("tblPackageMultiCallPlan")))
            End If
            If (Not (ds.Tables("tblPackageMultiCallPlanBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageMultiCallPlanBillingTypeDataTable(ds.Tables("tblPackageMultiCallPlanBillingType")))
            End If
            If (Not (ds.Tables("tblClientCallCapPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCallCapPlanDataTable(ds.Tables("tblClientCallCapPlan")))
            End If
            If (Not (ds.Tables("tblClientGroupDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientGroupDiscountDataTable(ds.Tables("tblClientGroupDiscount")))
            End If
            If (Not (ds.Tables("tblClientLocationServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientLocationServiceCustomRateDataTable(ds.Tables("tblClientLocationServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblClientLocationServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientLocationServiceRateDataTable(ds.Tables("tblClientLocationServiceRate")))
            End If
            If (Not (ds.Tables("tblClientMultiCallPlan")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientMultiCallPlanDataTable(ds.Tables("tblClientMultiCallPlan")))
            End If
            If (Not (ds.Tables("tblClientNationalCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalCustomRateDataTable(ds.Tables("tblClientNationalCustomRate")))
            End If
            If (Not (ds.Tables("tblClientNationalServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalServiceCustomRateDataTable(ds.Tables("tblClientNationalServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblClientNationalServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalServiceRateDataTable(ds.Tables("tblClientNationalServiceRate")))
            End If
            If (Not (ds.Tables("tblGlobalDialDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblGlobalDialDiscountDataTable(ds.Tables("tblGlobalDialDiscount")))
            End If
            If (Not (ds.Tables("tblMinimumCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallChargeDataTable(ds.Tables("tblMinimumCallCharge")))
            End If
            If (Not (ds.Tables("tblMinimumCallDuration")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallDurationDataTable(ds.Tables("tblMinimumCallDuration")))
            End If
            If (Not (ds.Tables("tblPackageBillingTypeMarkup")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageBillingTypeMarkupDataTable(ds.Tables("tblPackageBillingTypeMarkup")))
            End If
            If (Not (ds.Tables("tblLocationBillingTypeMarkup")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationBillingTypeMarkupDataTable(ds.Tables("tblLocationBillingTypeMarkup")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblSite")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblSiteDataTable(ds.Tables("view_CYRETRAStblSite")))
            End If
            If (Not (ds.Tables("tblExtensionBillingTypeMarkup")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionBillingTypeMarkupDataTable(ds.Tables("tblExtensionBillingTypeMarkup")))
            End If
            If (Not (ds.Tables("tblClientBillingTypeMarkup")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientBillingTypeMarkupDataTable(ds.Tables("tblClientBillingTypeMarkup")))
            End If
            If (Not (ds.Tables("tblExtensionMultiCallPlanBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionMultiCallPlanBillingTypeDataTable(ds.Tables("tblExtensionMultiCallPlanBillingType")))
            End If
            If (Not (ds.Tables("tblClientMultiCallPlanBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientMultiCallPlanBillingTypeDataTable(ds.Tables("tblClientMultiCallPlanBillingType")))
            End If
            If (Not (ds.Tables("tblNationalService")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServiceDataTable(ds.Tables("tblNationalService")))
            End If
            If (Not (ds.Tables("tblNationalServiceCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServiceCustomRateDataTable(ds.Tables("tblNationalServiceCustomRate")))
            End If
            If (Not (ds.Tables("tblISOCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblISOCountryDataTable(ds.Tables("tblISOCountry")))
            End If
            If (Not (ds.Tables("tblAreaPrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaPrefixDataTable(ds.Tables("tblAreaPrefix")))
            End If
            If (Not (ds.Tables("tblArea")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaDataTable(ds.Tables("tblArea")))
            End If
            If (Not (ds.Tables("tblCountryRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryRateDataTable(ds.Tables("tblCountryRate")))
            End If
            If (Not (ds.Tables("tblCountryCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryCustomRateDataTable(ds.Tables("tblCountryCustomRate")))
            End If
            If (Not (ds.Tables("tblAreaRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaRateDataTable(ds.Tables("tblAreaRate")))
            End If
            If (Not (ds.Tables("tblAreaCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaCustomRateDataTable(ds.Tables("tblAreaCustomRate")))
            End If
            If (Not (ds.Tables("tblPackageCountryRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageCountryRateDataTable(ds.Tables("tblPackageCountryRate")))
            End If
            If (Not (ds.Tables("tblPackageCountryCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageCountryCustomRateDataTable(ds.Tables("tblPackageCountryCustomRate")))
            End If
            If (Not (ds.Tables("tblPackageAreaRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageAreaRateDataTable(ds.Tables("tblPackageAreaRate")))
            End If
            If (Not (ds.Tables("tblPackageAreaCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageAreaCustomRateDataTable(ds.Tables("tblPackageAreaCustomRate")))
            End If
            If (Not (ds.Tables("tblClientCountryRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCountryRateDataTable(ds.Tables("tblClientCountryRate")))
            End If
            If (Not (ds.Tables("tblClientCountryCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCountryCustomRateDataTable(ds.Tables("tblClientCountryCustomRate")))
            End If
            If (Not (ds.Tables("tblClientAreaRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientAreaRateDataTable(ds.Tables("tblClientAreaRate")))
            End If
            If (Not (ds.Tables("tblClientAreaCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientAreaCustomRateDataTable(ds.Tables("tblClientAreaCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionCountryRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCountryRateDataTable(ds.Tables("tblExtensionCountryRate")))
            End If
            If (Not (ds.Tables("tblExtensionCountryCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCountryCustomRateDataTable(ds.Tables("tblExtensionCountryCustomRate")))
            End If
            If (Not (ds.Tables("tblExtensionAreaRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAreaRateDataTable(ds.Tables("tblExtensionAreaRate")))
            End If
            If (Not (ds.Tables("tblExtensionAreaCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAreaCustomRateDataTable(ds.Tables("tblExtensionAreaCustomRate")))
            End If
            If (Not (ds.Tables("tblNationalServiceRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServiceRateDataTable(ds.Tables("tblNationalServiceRate")))
            End If
            If (Not (ds.Tables("tblRegionPrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblRegionPrefixDataTable(ds.Tables("tblRegionPrefix")))
            End If
            If (Not (ds.Tables("tblNationalServicePrefix")) Is Nothing) Then
                MyBase.Tables.Add(New tblNationalServicePrefixDataTable(ds.Tables("tblNationalServicePrefix")))
            End If
            If (Not (ds.Tables("view_MELDATIXExtension")) Is Nothing) Then
                MyBase.Tables.Add(New view_MELDATIXExtensionDataTable(ds.Tables("view_MELDATIXExtension")))
            End If
            If (Not (ds.Tables("view_FreeTrialExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New view_FreeTrialExtensionAllocationDataTable(ds.Tables("view_FreeTrialExtensionAllocation")))
            End If
            If (Not (ds.Tables("view_ZALDEZOTeamAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New view_ZALDEZOTeamAllocationDataTable(ds.Tables("view_ZALDEZOTeamAllocation")))
            End If
            If (Not (ds.Tables("tblClientNationalRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientNationalRateDataTable(ds.Tables("tblClientNationalRate")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblClient")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblClientDataTable(ds.Tables("view_CYRETRAStblClient")))
            End If
            If (Not (ds.Tables("view_CYRETRAStblClientType")) Is Nothing) Then
                MyBase.Tables.Add(New view_CYRETRAStblClientTypeDataTable(ds.Tables("view_CYRETRAStblClientType")))
            End If
            If (Not (ds.Tables("tblExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAllocationDataTable(ds.Tables("tblExtensionAllocation")))
            End If
            If (Not (ds.Tables("tblClientAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientAllocationDataTable(ds.Tables("tblClientAllocation")))
            End If
            If (Not (ds.Tables("view_ClientAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New view_ClientAllocationDataTable(ds.Tables("view_ClientAllocation")))
            End If
            If (Not (ds.Tables("view_ExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New view_ExtensionAllocationDataTable(ds.Tables("view_ExtensionAllocation")))
            End If
            If (Not (ds.Tables("view_NumberPlan")) Is Nothing) Then
                MyBase.Tables.Add(New view_NumberPlanDataTable(ds.Tables("view_NumberPlan")))
            End If
            If (Not (ds.Tables("view_Rates")) Is Nothing) Then
                MyBase.Tables.Add(New view_RatesDataTable(ds.Tables("view_Rates")))
            End If
            If (Not (ds.Tables("tblDigitTranslation")) Is Nothing) Then
                MyBase.Tables.Add(New tblDigitTranslationDataTable(ds.Tables("tblDigitTranslation")))
            End If
            If (Not (ds.Tables("tblLocationParseSetting")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationParseSettingDataTable(ds.Tables("tblLocationParseSetting")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
