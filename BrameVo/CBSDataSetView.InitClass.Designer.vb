Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblNationalCallTypeView = CType(MyBase.Tables("tblNationalCallTypeView"),tblNationalCallTypeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalCallTypeView) Is Nothing) Then
                Me.tabletblNationalCallTypeView.InitVars
            End If
        End If
        Me.tabletblNationalServiceView = CType(MyBase.Tables("tblNationalServiceView"),tblNationalServiceViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServiceView) Is Nothing) Then
                Me.tabletblNationalServiceView.InitVars
            End If
        End If
        Me.tabletblNationalPrefixView = CType(MyBase.Tables("tblNationalPrefixView"),tblNationalPrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalPrefixView) Is Nothing) Then
                Me.tabletblNationalPrefixView.InitVars
            End If
        End If
        Me.tabletblLocationServiceView = CType(MyBase.Tables("tblLocationServiceView"),tblLocationServiceViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationServiceView) Is Nothing) Then
                Me.tabletblLocationServiceView.InitVars
            End If
        End If
        Me.tabletblAreaPrefixView = CType(MyBase.Tables("tblAreaPrefixView"),tblAreaPrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaPrefixView) Is Nothing) Then
                Me.tabletblAreaPrefixView.InitVars
            End If
        End If
        Me.tabletblInternationalDialPrefixView = CType(MyBase.Tables("tblInternationalDialPrefixView"),tblInternationalDialPrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInternationalDialPrefixView) Is Nothing) Then
                Me.tabletblInternationalDialPrefixView.InitVars
            End If
        End If
        Me.tabletblNationalRateView = CType(MyBase.Tables("tblNationalRateView"),tblNationalRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalRateView) Is Nothing) Then
                Me.tabletblNationalRateView.InitVars
            End If
        End If
        Me.tabletblLocationServiceRateView = CType(MyBase.Tables("tblLocationServiceRateView"),tblLocationServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationServiceRateView) Is Nothing) Then
                Me.tabletblLocationServiceRateView.InitVars
            End If
        End If
        Me.tabletblAreaRateView = CType(MyBase.Tables("tblAreaRateView"),tblAreaRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaRateView) Is Nothing) Then
                Me.tabletblAreaRateView.InitVars
            End If
        End If
        Me.tabletblNationalServiceRateView = CType(MyBase.Tables("tblNationalServiceRateView"),tblNationalServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServiceRateView) Is Nothing) Then
                Me.tabletblNationalServiceRateView.InitVars
            End If
        End If
        Me.tabletblRegionPrefixView = CType(MyBase.Tables("tblRegionPrefixView"),tblRegionPrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRegionPrefixView) Is Nothing) Then
                Me.tabletblRegionPrefixView.InitVars
            End If
        End If
        Me.tabletblTimeBandView = CType(MyBase.Tables("tblTimeBandView"),tblTimeBandViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTimeBandView) Is Nothing) Then
                Me.tabletblTimeBandView.InitVars
            End If
        End If
        Me.tabletblLocationBillingTypeMarkUpView = CType(MyBase.Tables("tblLocationBillingTypeMarkUpView"),tblLocationBillingTypeMarkUpViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationBillingTypeMarkUpView) Is Nothing) Then
                Me.tabletblLocationBillingTypeMarkUpView.InitVars
            End If
        End If
        Me.tabletblLocationMinimumCallSettingView = CType(MyBase.Tables("tblLocationMinimumCallSettingView"),tblLocationMinimumCallSettingViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationMinimumCallSettingView) Is Nothing) Then
                Me.tabletblLocationMinimumCallSettingView.InitVars
            End If
        End If
        Me.tabletblLocationMinimumCallChargeView = CType(MyBase.Tables("tblLocationMinimumCallChargeView"),tblLocationMinimumCallChargeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationMinimumCallChargeView) Is Nothing) Then
                Me.tabletblLocationMinimumCallChargeView.InitVars
            End If
        End If
        Me.tabletblLocationMinimumCallDurationView = CType(MyBase.Tables("tblLocationMinimumCallDurationView"),tblLocationMinimumCallDurationViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationMinimumCallDurationView) Is Nothing) Then
                Me.tabletblLocationMinimumCallDurationView.InitVars
            End If
        End If
        Me.tabletblLocationGlobalDialDiscountView = CType(MyBase.Tables("tblLocationGlobalDialDiscountView"),tblLocationGlobalDialDiscountViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationGlobalDialDiscountView) Is Nothing) Then
                Me.tabletblLocationGlobalDialDiscountView.InitVars
            End If
        End If
        Me.tabletblClientBillingtypeMarkUpView = CType(MyBase.Tables("tblClientBillingtypeMarkUpView"),tblClientBillingtypeMarkUpViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientBillingtypeMarkUpView) Is Nothing) Then
                Me.tabletblClientBillingtypeMarkUpView.InitVars
            End If
        End If
        Me.tabletblExtensionBillingtypeMarkUpView = CType(MyBase.Tables("tblExtensionBillingtypeMarkUpView"),tblExtensionBillingtypeMarkUpViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionBillingtypeMarkUpView) Is Nothing) Then
                Me.tabletblExtensionBillingtypeMarkUpView.InitVars
            End If
        End If
        Me.tabletblPackageBillingTypeMarkUpView = CType(MyBase.Tables("tblPackageBillingTypeMarkUpView"),tblPackageBillingTypeMarkUpViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageBillingTypeMarkUpView) Is Nothing) Then
                Me.tabletblPackageBillingTypeMarkUpView.InitVars
            End If
        End If
        Me.tabletblPackageGroupDiscountView = CType(MyBase.Tables("tblPackageGroupDiscountView"),tblPackageGroupDiscountViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageGroupDiscountView) Is Nothing) Then
                Me.tabletblPackageGroupDiscountView.InitVars
            End If
        End If
        Me.tabletblClientGroupDiscountView = CType(MyBase.Tables("tblClientGroupDiscountView"),tblClientGroupDiscountViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientGroupDiscountView) Is Nothing) Then
                Me.tabletblClientGroupDiscountView.InitVars
            End If
        End If
        Me.tabletblClientCallCapPlanView = CType(MyBase.Tables("tblClientCallCapPlanView"),tblClientCallCapPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCallCapPlanView) Is Nothing) Then
                Me.tabletblClientCallCapPlanView.InitVars
            End If
        End If
        Me.tabletblExtensionCallCapPlanView = CType(MyBase.Tables("tblExtensionCallCapPlanView"),tblExtensionCallCapPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCallCapPlanView) Is Nothing) Then
                Me.tabletblExtensionCallCapPlanView.InitVars
            End If
        End If
        Me.tabletblPackageCallCapPlanView = CType(MyBase.Tables("tblPackageCallCapPlanView"),tblPackageCallCapPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageCallCapPlanView) Is Nothing) Then
                Me.tabletblPackageCallCapPlanView.InitVars
            End If
        End If
        Me.tabletblPackageMultiCallPlanView = CType(MyBase.Tables("tblPackageMultiCallPlanView"),tblPackageMultiCallPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageMultiCallPlanView) Is Nothing) Then
                Me.tabletblPackageMultiCallPlanView.InitVars
            End If
        End If
        Me.tabletblClientMultiCallPlanView = CType(MyBase.Tables("tblClientMultiCallPlanView"),tblClientMultiCallPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientMultiCallPlanView) Is Nothing) Then
                Me.tabletblClientMultiCallPlanView.InitVars
            End If
        End If
        Me.tabletblExtensionMultiCallPlanView = CType(MyBase.Tables("tblExtensionMultiCallPlanView"),tblExtensionMultiCallPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionMultiCallPlanView) Is Nothing) Then
                Me.tabletblExtensionMultiCallPlanView.InitVars
            End If
        End If
        Me.tabletblPackageMultiCallPlanBillingTypeView = CType(MyBase.Tables("tblPackageMultiCallPlanBillingTypeView"),tblPackageMultiCallPlanBillingTypeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageMultiCallPlanBillingTypeView) Is Nothing) Then
                Me.tabletblPackageMultiCallPlanBillingTypeView.InitVars
            End If
        End If
        Me.tabletblClientMultiCallPlanBillingTypeView = CType(MyBase.Tables("tblClientMultiCallPlanBillingTypeView"),tblClientMultiCallPlanBillingTypeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientMultiCallPlanBillingTypeView) Is Nothing) Then
                Me.tabletblClientMultiCallPlanBillingTypeView.InitVars
            End If
        End If
        Me.tabletblExtensionMultiCallPlanBillingTypeView = CType(MyBase.Tables("tblExtensionMultiCallPlanBillingTypeView"),tblExtensionMultiCallPlanBillingTypeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionMultiCallPlanBillingTypeView) Is Nothing) Then
                Me.tabletblExtensionMultiCallPlanBillingTypeView.InitVars
            End If
        End If
        Me.tabletblPackageNationalRateView = CType(MyBase.Tables("tblPackageNationalRateView"),tblPackageNationalRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalRateView) Is Nothing) Then
                Me.tabletblPackageNationalRateView.InitVars
            End If
        End If
        Me.tabletblPackageLocationServiceRateView = CType(MyBase.Tables("tblPackageLocationServiceRateView"),tblPackageLocationServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageLocationServiceRateView) Is Nothing) Then
                Me.tabletblPackageLocationServiceRateView.InitVars
            End If
        End If
        Me.tabletblPackageAreaRateView = CType(MyBase.Tables("tblPackageAreaRateView"),tblPackageAreaRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageAreaRateView) Is Nothing) Then
                Me.tabletblPackageAreaRateView.InitVars
            End If
        End If
        Me.tabletblPackageNationalServiceRateView = CType(MyBase.Tables("tblPackageNationalServiceRateView"),tblPackageNationalServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageNationalServiceRateView) Is Nothing) Then
                Me.tabletblPackageNationalServiceRateView.InitVars
            End If
        End If
        Me.tabletblClientNationalRateView = CType(MyBase.Tables("tblClientNationalRateView"),tblClientNationalRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalRateView) Is Nothing) Then
                Me.tabletblClientNationalRateView.InitVars
            End If
        End If
        Me.tabletblClientLocationServiceRateView = CType(MyBase.Tables("tblClientLocationServiceRateView"),tblClientLocationServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientLocationServiceRateView) Is Nothing) Then
                Me.tabletblClientLocationServiceRateView.InitVars
            End If
        End If
        Me.tabletblClientAreaRateView = CType(MyBase.Tables("tblClientAreaRateView"),tblClientAreaRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientAreaRateView) Is Nothing) Then
                Me.tabletblClientAreaRateView.InitVars
            End If
        End If
        Me.tabletblClientNationalServiceRateView = CType(MyBase.Tables("tblClientNationalServiceRateView"),tblClientNationalServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientNationalServiceRateView) Is Nothing) Then
                Me.tabletblClientNationalServiceRateView.InitVars
            End If
        End If
        Me.tabletblExtensionNationalRateView = CType(MyBase.Tables("tblExtensionNationalRateView"),tblExtensionNationalRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalRateView) Is Nothing) Then
                Me.tabletblExtensionNationalRateView.InitVars
            End If
        End If
        Me.tabletblExtensionLocationServiceRateView = CType(MyBase.Tables("tblExtensionLocationServiceRateView"),tblExtensionLocationServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionLocationServiceRateView) Is Nothing) Then
                Me.tabletblExtensionLocationServiceRateView.InitVars
            End If
        End If
        Me.tabletblExtensionAreaRateView = CType(MyBase.Tables("tblExtensionAreaRateView"),tblExtensionAreaRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAreaRateView) Is Nothing) Then
                Me.tabletblExtensionAreaRateView.InitVars
            End If
        End If
        Me.tabletblExtensionNationalServiceRateView = CType(MyBase.Tables("tblExtensionNationalServiceRateView"),tblExtensionNationalServiceRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionNationalServiceRateView) Is Nothing) Then
                Me.tabletblExtensionNationalServiceRateView.InitVars
            End If
        End If
        Me.tabletblCallChargeView = CType(MyBase.Tables("tblCallChargeView"),tblCallChargeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallChargeView) Is Nothing) Then
                Me.tabletblCallChargeView.InitVars
            End If
        End If
        Me.tabletblExtensionCallChargeView = CType(MyBase.Tables("tblExtensionCallChargeView"),tblExtensionCallChargeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCallChargeView) Is Nothing) Then
                Me.tabletblExtensionCallChargeView.InitVars
            End If
        End If
        Me.tabletblClientCallChargeView = CType(MyBase.Tables("tblClientCallChargeView"),tblClientCallChargeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCallChargeView) Is Nothing) Then
                Me.tabletblClientCallChargeView.InitVars
            End If
        End If
        Me.tabletblCountryRateView = CType(MyBase.Tables("tblCountryRateView"),tblCountryRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryRateView) Is Nothing) Then
                Me.tabletblCountryRateView.InitVars
            End If
        End If
        Me.tabletblExceptionCallChargeView = CType(MyBase.Tables("tblExceptionCallChargeView"),tblExceptionCallChargeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExceptionCallChargeView) Is Nothing) Then
                Me.tabletblExceptionCallChargeView.InitVars
            End If
        End If
        Me.tabletblAreaView = CType(MyBase.Tables("tblAreaView"),tblAreaViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaView) Is Nothing) Then
                Me.tabletblAreaView.InitVars
            End If
        End If
        Me.tabletblNationalServicePrefixView = CType(MyBase.Tables("tblNationalServicePrefixView"),tblNationalServicePrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNationalServicePrefixView) Is Nothing) Then
                Me.tabletblNationalServicePrefixView.InitVars
            End If
        End If
        Me.tabletblClientCountryRateView = CType(MyBase.Tables("tblClientCountryRateView"),tblClientCountryRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCountryRateView) Is Nothing) Then
                Me.tabletblClientCountryRateView.InitVars
            End If
        End If
        Me.tabletblExtensionCountryRateView = CType(MyBase.Tables("tblExtensionCountryRateView"),tblExtensionCountryRateViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCountryRateView) Is Nothing) Then
                Me.tabletblExtensionCountryRateView.InitVars
            End If
        End If
        Me.tableview_CYRETRAStblClientView = CType(MyBase.Tables("view_CYRETRAStblClientView"),view_CYRETRAStblClientViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_CYRETRAStblClientView) Is Nothing) Then
                Me.tableview_CYRETRAStblClientView.InitVars
            End If
        End If
        Me.tabletblExtensionAllocationView = CType(MyBase.Tables("tblExtensionAllocationView"),tblExtensionAllocationViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAllocationView) Is Nothing) Then
                Me.tabletblExtensionAllocationView.InitVars
            End If
        End If
        Me.tabletblCallDataView = CType(MyBase.Tables("tblCallDataView"),tblCallDataViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallDataView) Is Nothing) Then
                Me.tabletblCallDataView.InitVars
            End If
        End If
        Me.tabletblNumberPlanView = CType(MyBase.Tables("tblNumberPlanView"),tblNumberPlanViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNumberPlanView) Is Nothing) Then
                Me.tabletblNumberPlanView.InitVars
            End If
        End If
        Me.tabletblInternationalCountryPrefixView = CType(MyBase.Tables("tblInternationalCountryPrefixView"),tblInternationalCountryPrefixViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInternationalCountryPrefixView) Is Nothing) Then
                Me.tabletblInternationalCountryPrefixView.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CBSDataSetView"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CBSDataSetView.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblNationalCallTypeView = New tblNationalCallTypeViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalCallTypeView)
        Me.tabletblNationalServiceView = New tblNationalServiceViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServiceView)
        Me.tabletblNationalPrefixView = New tblNationalPrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalPrefixView)
        Me.tabletblLocationServiceView = New tblLocationServiceViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationServiceView)
        Me.tabletblAreaPrefixView = New tblAreaPrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblAreaPrefixView)
        Me.tabletblInternationalDialPrefixView = New tblInternationalDialPrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblInternationalDialPrefixView)
        Me.tabletblNationalRateView = New tblNationalRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalRateView)
        Me.tabletblLocationServiceRateView = New tblLocationServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationServiceRateView)
        Me.tabletblAreaRateView = New tblAreaRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblAreaRateView)
        Me.tabletblNationalServiceRateView = New tblNationalServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServiceRateView)
        Me.tabletblRegionPrefixView = New tblRegionPrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblRegionPrefixView)
        Me.tabletblTimeBandView = New tblTimeBandViewDataTable()
        MyBase.Tables.Add(Me.tabletblTimeBandView)
        Me.tabletblLocationBillingTypeMarkUpView = New tblLocationBillingTypeMarkUpViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationBillingTypeMarkUpView)
        Me.tabletblLocationMinimumCallSettingView = New tblLocationMinimumCallSettingViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationMinimumCallSettingView)
        Me.tabletblLocationMinimumCallChargeView = New tblLocationMinimumCallChargeViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationMinimumCallChargeView)
        Me.tabletblLocationMinimumCallDurationView = New tblLocationMinimumCallDurationViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationMinimumCallDurationView)
        Me.tabletblLocationGlobalDialDiscountView = New tblLocationGlobalDialDiscountViewDataTable()
        MyBase.Tables.Add(Me.tabletblLocationGlobalDialDiscountView)
        Me.tabletblClientBillingtypeMarkUpView = New tblClientBillingtypeMarkUpViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientBillingtypeMarkUpView)
        Me.tabletblExtensionBillingtypeMarkUpView = New tblExtensionBillingtypeMarkUpViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionBillingtypeMarkUpView)
        Me.tabletblPackageBillingTypeMarkUpView = New tblPackageBillingTypeMarkUpViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageBillingTypeMarkUpView)
        Me.tabletblPackageGroupDiscountView = New tblPackageGroupDiscountViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageGroupDiscountView)
        Me.tabletblClientGroupDiscountView = New tblClientGroupDiscountViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientGroupDiscountView)
        Me.tabletblClientCallCapPlanView = New tblClientCallCapPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientCallCapPlanView)
        Me.tabletblExtensionCallCapPlanView = New tblExtensionCallCapPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCallCapPlanView)
        Me.tabletblPackageCallCapPlanView = New tblPackageCallCapPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageCallCapPlanView)
        Me.tabletblPackageMultiCallPlanView = New tblPackageMultiCallPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageMultiCallPlanView)
        Me.tabletblClientMultiCallPlanView = New tblClientMultiCallPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientMultiCallPlanView)
        Me.tabletblExtensionMultiCallPlanView = New tblExtensionMultiCallPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionMultiCallPlanView)
        Me.tabletblPackageMultiCallPlanBillingTypeView = New tblPackageMultiCallPlanBillingTypeViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageMultiCallPlanBillingTypeView)
        Me.tabletblClientMultiCallPlanBillingTypeView = New tblClientMultiCallPlanBillingTypeViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientMultiCallPlanBillingTypeView)
        Me.tabletblExtensionMultiCallPlanBillingTypeView = New tblExtensionMultiCallPlanBillingTypeViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionMultiCallPlanBillingTypeView)
        Me.tabletblPackageNationalRateView = New tblPackageNationalRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalRateView)
        Me.tabletblPackageLocationServiceRateView = New tblPackageLocationServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageLocationServiceRateView)
        Me.tabletblPackageAreaRateView = New tblPackageAreaRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageAreaRateView)
        Me.tabletblPackageNationalServiceRateView = New tblPackageNationalServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblPackageNationalServiceRateView)
        Me.tabletblClientNationalRateView = New tblClientNationalRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalRateView)
        Me.tabletblClientLocationServiceRateView = New tblClientLocationServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientLocationServiceRateView)
        Me.tabletblClientAreaRateView = New tblClientAreaRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientAreaRateView)
        Me.tabletblClientNationalServiceRateView = New tblClientNationalServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientNationalServiceRateView)
        Me.tabletblExtensionNationalRateView = New tblExtensionNationalRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalRateView)
        Me.tabletblExtensionLocationServiceRateView = New tblExtensionLocationServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionLocationServiceRateView)
        Me.tabletblExtensionAreaRateView = New tblExtensionAreaRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAreaRateView)
        Me.tabletblExtensionNationalServiceRateView = New tblExtensionNationalServiceRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionNationalServiceRateView)
        Me.tabletblCallChargeView = New tblCallChargeViewDataTable()
        MyBase.Tables.Add(Me.tabletblCallChargeView)
        Me.tabletblExtensionCallChargeView = New tblExtensionCallChargeViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCallChargeView)
        Me.tabletblClientCallChargeView = New tblClientCallChargeViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientCallChargeView)
        Me.tabletblCountryRateView = New tblCountryRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblCountryRateView)
        Me.tabletblExceptionCallChargeView = New tblExceptionCallChargeViewDataTable()
        MyBase.Tables.Add(Me.tabletblExceptionCallChargeView)
        Me.tabletblAreaView = New tblAreaViewDataTable()
        MyBase.Tables.Add(Me.tabletblAreaView)
        Me.tabletblNationalServicePrefixView = New tblNationalServicePrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblNationalServicePrefixView)
        Me.tabletblClientCountryRateView = New tblClientCountryRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblClientCountryRateView)
        Me.tabletblExtensionCountryRateView = New tblExtensionCountryRateViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCountryRateView)
        Me.tableview_CYRETRAStblClientView = New view_CYRETRAStblClientViewDataTable()
        MyBase.Tables.Add(Me.tableview_CYRETRAStblClientView)
        Me.tabletblExtensionAllocationView = New tblExtensionAllocationViewDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAllocationView)
        Me.tabletblCallDataView = New tblCallDataViewDataTable()
        MyBase.Tables.Add(Me.tabletblCallDataView)
        Me.tabletblNumberPlanView = New tblNumberPlanViewDataTable()
        MyBase.Tables.Add(Me.tabletblNumberPlanView)
        Me.tabletblInternationalCountryPrefixView = New tblInternationalCountryPrefixViewDataTable()
        MyBase.Tables.Add(Me.tabletblInternationalCountryPrefixView)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNationalCallTypeView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNationalServiceView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNationalPrefixView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationServiceView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAreaPrefixView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblInternationalDialPrefixView() As Boolean
        Return false
    End Function
    
End Class
