Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
        Me.InitVars(True)
    End Sub
    
End Class
