Option Strict Off
Option Explicit On

Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblChargeLevel = CType(MyBase.Tables("tblChargeLevel"),tblChargeLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblChargeLevel) Is Nothing) Then
                Me.tabletblChargeLevel.InitVars
            End If
        End If
        Me.tabletblRateType = CType(MyBase.Tables("tblRateType"),tblRateTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRateType) Is Nothing) Then
                Me.tabletblRateType.InitVars
            End If
        End If
        Me.tabletblObretroPrefixStamp = CType(MyBase.Tables("tblObretroPrefixStamp"),tblObretroPrefixStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroPrefixStamp) Is Nothing) Then
                Me.tabletblObretroPrefixStamp.InitVars
            End If
        End If
        Me.tabletblTimeBandTypeStamp = CType(MyBase.Tables("tblTimeBandTypeStamp"),tblTimeBandTypeStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTimeBandTypeStamp) Is Nothing) Then
                Me.tabletblTimeBandTypeStamp.InitVars
            End If
        End If
        Me.tabletblClientCallCharge = CType(MyBase.Tables("tblClientCallCharge"),tblClientCallChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCallCharge) Is Nothing) Then
                Me.tabletblClientCallCharge.InitVars
            End If
        End If
        Me.tabletblExtensionCallCharge = CType(MyBase.Tables("tblExtensionCallCharge"),tblExtensionCallChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionCallCharge) Is Nothing) Then
                Me.tabletblExtensionCallCharge.InitVars
            End If
        End If
        Me.tabletblGlobalDialDiscountStamp = CType(MyBase.Tables("tblGlobalDialDiscountStamp"),tblGlobalDialDiscountStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGlobalDialDiscountStamp) Is Nothing) Then
                Me.tabletblGlobalDialDiscountStamp.InitVars
            End If
        End If
        Me.tabletblBillingTypeStamp = CType(MyBase.Tables("tblBillingTypeStamp"),tblBillingTypeStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBillingTypeStamp) Is Nothing) Then
                Me.tabletblBillingTypeStamp.InitVars
            End If
        End If
        Me.tabletblBillingTypeMarkupStamp = CType(MyBase.Tables("tblBillingTypeMarkupStamp"),tblBillingTypeMarkupStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBillingTypeMarkupStamp) Is Nothing) Then
                Me.tabletblBillingTypeMarkupStamp.InitVars
            End If
        End If
        Me.tabletblCustomRateStamp = CType(MyBase.Tables("tblCustomRateStamp"),tblCustomRateStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCustomRateStamp) Is Nothing) Then
                Me.tabletblCustomRateStamp.InitVars
            End If
        End If
        Me.tabletblClientGroupDiscountStamp = CType(MyBase.Tables("tblClientGroupDiscountStamp"),tblClientGroupDiscountStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientGroupDiscountStamp) Is Nothing) Then
                Me.tabletblClientGroupDiscountStamp.InitVars
            End If
        End If
        Me.tabletblRateStamp = CType(MyBase.Tables("tblRateStamp"),tblRateStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRateStamp) Is Nothing) Then
                Me.tabletblRateStamp.InitVars
            End If
        End If
        Me.tabletblTimeBandStamp = CType(MyBase.Tables("tblTimeBandStamp"),tblTimeBandStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTimeBandStamp) Is Nothing) Then
                Me.tabletblTimeBandStamp.InitVars
            End If
        End If
        Me.tabletblCallCharge = CType(MyBase.Tables("tblCallCharge"),tblCallChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallCharge) Is Nothing) Then
                Me.tabletblCallCharge.InitVars
            End If
        End If
        Me.tabletblMinimumCallChargeStamp = CType(MyBase.Tables("tblMinimumCallChargeStamp"),tblMinimumCallChargeStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMinimumCallChargeStamp) Is Nothing) Then
                Me.tabletblMinimumCallChargeStamp.InitVars
            End If
        End If
        Me.tabletblMinimumCallDurationStamp = CType(MyBase.Tables("tblMinimumCallDurationStamp"),tblMinimumCallDurationStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMinimumCallDurationStamp) Is Nothing) Then
                Me.tabletblMinimumCallDurationStamp.InitVars
            End If
        End If
        Me.tabletblCalculateResultCode = CType(MyBase.Tables("tblCalculateResultCode"),tblCalculateResultCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCalculateResultCode) Is Nothing) Then
                Me.tabletblCalculateResultCode.InitVars
            End If
        End If
        Me.tabletblCallData = CType(MyBase.Tables("tblCallData"),tblCallDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallData) Is Nothing) Then
                Me.tabletblCallData.InitVars
            End If
        End If
        Me.tabletblCallDataType = CType(MyBase.Tables("tblCallDataType"),tblCallDataTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallDataType) Is Nothing) Then
                Me.tabletblCallDataType.InitVars
            End If
        End If
        Me.relationFK_tblClientCallCharge_tblClientGroupDiscountStamp = Me.Relations("FK_tblClientCallCharge_tblClientGroupDiscountStamp")
        Me.relationFK_tblCallDataType_tblCallData = Me.Relations("FK_tblCallDataType_tblCallData")
        Me.relationFK_tblBillingTypeMarkupStamp_tblChargeLevel = Me.Relations("FK_tblBillingTypeMarkupStamp_tblChargeLevel")
        Me.relationFK_tblGlobalDialDiscountStamp_tblChargeLevel = Me.Relations("FK_tblGlobalDialDiscountStamp_tblChargeLevel")
        Me.relationtblChargeLevel_tblRateStamp = Me.Relations("tblChargeLevel_tblRateStamp")
        Me.relationtblRateType_tblRateStamp = Me.Relations("tblRateType_tblRateStamp")
        Me.relationtblRateStamp_tblCustomRateStamp = Me.Relations("tblRateStamp_tblCustomRateStamp")
        Me.relationtblClientCallCharge_tblExtensionCallCharge = Me.Relations("tblClientCallCharge_tblExtensionCallCharge")
        Me.relationtblTimeBandTypeStamp_tblTimeBandStamp = Me.Relations("tblTimeBandTypeStamp_tblTimeBandStamp")
        Me.relationtblObretroPrefixStamp_tblCallCharge = Me.Relations("tblObretroPrefixStamp_tblCallCharge")
        Me.relationtblMinimumCallDurationStamp_tblCallCharge = Me.Relations("tblMinimumCallDurationStamp_tblCallCharge")
        Me.relationtblObretroPrefixStamp_tblTimeBandStamp = Me.Relations("tblObretroPrefixStamp_tblTimeBandStamp")
        Me.relationtblExtensionCallCharge_tblCallCharge = Me.Relations("tblExtensionCallCharge_tblCallCharge")
        Me.relationtblBillingTypeMarkupStamp_tblCallCharge = Me.Relations("tblBillingTypeMarkupStamp_tblCallCharge")
        Me.relationFK_tblCallCharge_tblGlobalDialDiscountStamp = Me.Relations("FK_tblCallCharge_tblGlobalDialDiscountStamp")
        Me.relationFK_tblCallCharge_tblRateStamp = Me.Relations("FK_tblCallCharge_tblRateStamp")
        Me.relationtblMinimumCallChargeStamp_tblCallCharge = Me.Relations("tblMinimumCallChargeStamp_tblCallCharge")
        Me.relationtblCalculateResultCode_tblCallCharge = Me.Relations("tblCalculateResultCode_tblCallCharge")
        Me.relationtblBillingTypeStamp_tblCallCharge = Me.Relations("tblBillingTypeStamp_tblCallCharge")
        Me.relationtblTimeBandStamp_tblCallCharge = Me.Relations("tblTimeBandStamp_tblCallCharge")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CBSCallDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CBSCallDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblChargeLevel = New tblChargeLevelDataTable()
        MyBase.Tables.Add(Me.tabletblChargeLevel)
        Me.tabletblRateType = New tblRateTypeDataTable()
        MyBase.Tables.Add(Me.tabletblRateType)
        Me.tabletblObretroPrefixStamp = New tblObretroPrefixStampDataTable()
        MyBase.Tables.Add(Me.tabletblObretroPrefixStamp)
        Me.tabletblTimeBandTypeStamp = New tblTimeBandTypeStampDataTable()
        MyBase.Tables.Add(Me.tabletblTimeBandTypeStamp)
        Me.tabletblClientCallCharge = New tblClientCallChargeDataTable()
        MyBase.Tables.Add(Me.tabletblClientCallCharge)
        Me.tabletblExtensionCallCharge = New tblExtensionCallChargeDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionCallCharge)
        Me.tabletblGlobalDialDiscountStamp = New tblGlobalDialDiscountStampDataTable()
        MyBase.Tables.Add(Me.tabletblGlobalDialDiscountStamp)
        Me.tabletblBillingTypeStamp = New tblBillingTypeStampDataTable()
        MyBase.Tables.Add(Me.tabletblBillingTypeStamp)
        Me.tabletblBillingTypeMarkupStamp = New tblBillingTypeMarkupStampDataTable()
        MyBase.Tables.Add(Me.tabletblBillingTypeMarkupStamp)
        Me.tabletblCustomRateStamp = New tblCustomRateStampDataTable()
        MyBase.Tables.Add(Me.tabletblCustomRateStamp)
        Me.tabletblClientGroupDiscountStamp = New tblClientGroupDiscountStampDataTable()
        MyBase.Tables.Add(Me.tabletblClientGroupDiscountStamp)
        Me.tabletblRateStamp = New tblRateStampDataTable()
        MyBase.Tables.Add(Me.tabletblRateStamp)
        Me.tabletblTimeBandStamp = New tblTimeBandStampDataTable()
        MyBase.Tables.Add(Me.tabletblTimeBandStamp)
        Me.tabletblCallCharge = New tblCallChargeDataTable()
        MyBase.Tables.Add(Me.tabletblCallCharge)
        Me.tabletblMinimumCallChargeStamp = New tblMinimumCallChargeStampDataTable()
        MyBase.Tables.Add(Me.tabletblMinimumCallChargeStamp)
        Me.tabletblMinimumCallDurationStamp = New tblMinimumCallDurationStampDataTable()
        MyBase.Tables.Add(Me.tabletblMinimumCallDurationStamp)
        Me.tabletblCalculateResultCode = New tblCalculateResultCodeDataTable()
        MyBase.Tables.Add(Me.tabletblCalculateResultCode)
        Me.tabletblCallData = New tblCallDataDataTable()
        MyBase.Tables.Add(Me.tabletblCallData)
        Me.tabletblCallDataType = New tblCallDataTypeDataTable()
        MyBase.Tables.Add(Me.tabletblCallDataType)
        Dim fkC As Global.System.Data.ForeignKeyConstraint
        fkC = New Global.System.Data.ForeignKeyConstraint("FK_tblClientCallCharge_tblClientGroupDiscountStamp", New Global.System.Data.DataColumn() {Me.tabletblClientCallCharge.PeriodCodeColumn, Me.tabletblClientCallCharge.LocationCodeColumn, Me.tabletblClientCallCharge.SiteIDColumn, Me.tabletblClientCallCharge.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientGroupDiscountStamp.PeriodCodeColumn, Me.tabletblClientGroupDiscountStamp.LocationCodeColumn, Me.tabletblClientGroupDiscountStamp.SiteIDColumn, Me.tabletblClientGroupDiscountStamp.ClientIDColumn})
        Me.tabletblClientGroupDiscountStamp.Constraints.Add(fkC)
        fkC.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkC.DeleteRule = Global.System.Data.Rule.None
        fkC.UpdateRule = Global.System.Data.Rule.Cascade
        fkC = New Global.System.Data.ForeignKeyConstraint("FK_tblCallDataType_tblCallData", New Global.System.Data.DataColumn() {Me.tabletblCallDataType.CallDataTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallData.CallDataTypeIDColumn})
        Me.tabletblCallData.Constraints.Add(fkC)
        fkC.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkC.DeleteRule = Global.System.Data.Rule.None
        fkC.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_tblClientCallCharge_tblClientGroupDiscountStamp = New Global.System.Data.DataRelation("FK_tblClientCallCharge_tblClientGroupDiscountStamp", New Global.System.Data.DataColumn() {Me.tabletblClientCallCharge.PeriodCodeColumn, Me.tabletblClientCallCharge.LocationCodeColumn, Me.tabletblClientCallCharge.SiteIDColumn, Me.tabletblClientCallCharge.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientGroupDiscountStamp.PeriodCodeColumn, Me.tabletblClientGroupDiscountStamp.LocationCodeColumn, Me.tabletblClientGroupDiscountStamp.SiteIDColumn, Me.tabletblClientGroupDiscountStamp.ClientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblClientCallCharge_tblClientGroupDiscountStamp)
        Me.relationFK_tblCallDataType_tblCallData = New Global.System.Data.DataRelation("FK_tblCallDataType_tblCallData", New Global.System.Data.DataColumn() {Me.tabletblCallDataType.CallDataTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallData.CallDataTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblCallDataType_tblCallData)
        Me.relationFK_tblBillingTypeMarkupStamp_tblChargeLevel = New Global.System.Data.DataRelation("FK_tblBillingTypeMarkupStamp_tblChargeLevel", New Global.System.Data.DataColumn() {Me.tabletblChargeLevel.ChargeLevelIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblBillingTypeMarkupStamp.ChargeLevelIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblBillingTypeMarkupStamp_tblChargeLevel)
        Me.relationFK_tblGlobalDialDiscountStamp_tblChargeLevel = New Global.System.Data.DataRelation("FK_tblGlobalDialDiscountStamp_tblChargeLevel", New Global.System.Data.DataColumn() {Me.tabletblChargeLevel.ChargeLevelIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblGlobalDialDiscountStamp.ChargeLevelIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblGlobalDialDiscountStamp_tblChargeLevel)
        Me.relationtblChargeLevel_tblRateStamp = New Global.System.Data.DataRelation("tblChargeLevel_tblRateStamp", New Global.System.Data.DataColumn() {Me.tabletblChargeLevel.ChargeLevelIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRateStamp.ChargeLevelIDColumn}, false)
        Me.Relations.Add(Me.relationtblChargeLevel_tblRateStamp)
        Me.relationtblRateType_tblRateStamp = New Global.System.Data.DataRelation("tblRateType_tblRateStamp", New Global.System.Data.DataColumn() {Me.tabletblRateType.RateTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRateStamp.RateTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblRateType_tblRateStamp)
        Me.relationtblRateStamp_tblCustomRateStamp = New Global.System.Data.DataRelation("tblRateStamp_tblCustomRateStamp", New Global.System.Data.DataColumn() {Me.tabletblRateStamp.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblCustomRateStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationtblRateStamp_tblCustomRateStamp)
        Me.relationtblClientCallCharge_tblExtensionCallCharge = New Global.System.Data.DataRelation("tblClientCallCharge_tblExtensionCallCharge", New Global.System.Data.DataColumn() {Me.tabletblClientCallCharge.PeriodCodeColumn, Me.tabletblClientCallCharge.LocationCodeColumn, Me.tabletblClientCallCharge.SiteIDColumn, Me.tabletblClientCallCharge.ClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblExtensionCallCharge.PeriodCodeColumn, Me.tabletblExtensionCallCharge.LocationCodeColumn, Me.tabletblExtensionCallCharge.SiteIDColumn, Me.tabletblExtensionCallCharge.ClientIDColumn}, false)
        Me.Relations.Add(Me.relationtblClientCallCharge_tblExtensionCallCharge)
        Me.relationtblTimeBandTypeStamp_tblTimeBandStamp = New Global.System.Data.DataRelation("tblTimeBandTypeStamp_tblTimeBandStamp", New Global.System.Data.DataColumn() {Me.tabletblTimeBandTypeStamp.LocationCodeColumn, Me.tabletblTimeBandTypeStamp.PeriodCodeColumn, Me.tabletblTimeBandTypeStamp.TimeBandTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBandStamp.LocationCodeColumn, Me.tabletblTimeBandStamp.PeriodCodeColumn, Me.tabletblTimeBandStamp.TimeBandTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblTimeBandTypeStamp_tblTimeBandStamp)
        Me.relationtblObretroPrefixStamp_tblCallCharge = New Global.System.Data.DataRelation("tblObretroPrefixStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefixStamp.LocationCodeColumn, Me.tabletblObretroPrefixStamp.PeriodCodeColumn, Me.tabletblObretroPrefixStamp.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallCharge.LocationCodeColumn, Me.tabletblCallCharge.PeriodCodeColumn, Me.tabletblCallCharge.ObretroPrefixColumn}, false)
        Me.Relations.Add(Me.relationtblObretroPrefixStamp_tblCallCharge)
        Me.relationtblMinimumCallDurationStamp_tblCallCharge = New Global.System.Data.DataRelation("tblMinimumCallDurationStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblCallCharge.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallDurationStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationtblMinimumCallDurationStamp_tblCallCharge)
        Me.relationtblObretroPrefixStamp_tblTimeBandStamp = New Global.System.Data.DataRelation("tblObretroPrefixStamp_tblTimeBandStamp", New Global.System.Data.DataColumn() {Me.tabletblObretroPrefixStamp.LocationCodeColumn, Me.tabletblObretroPrefixStamp.PeriodCodeColumn, Me.tabletblObretroPrefixStamp.PrefixColumn}, New Global.System.Data.DataColumn() {Me.tabletblTimeBandStamp.LocationCodeColumn, Me.tabletblTimeBandStamp.PeriodCodeColumn, Me.tabletblTimeBandStamp.ObretroPrefixColumn}, false)
        Me.Relations.Add(Me.relationtblObretroPrefixStamp_tblTimeBandStamp)
        Me.relationtblExtensionCallCharge_tblCallCharge = New Global.System.Data.DataRelation("tblExtensionCallCharge_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblExtensionCallCharge.PeriodCodeColumn, Me.tabletblExtensionCallCharge.LocationCodeColumn, Me.tabletblExtensionCallCharge.SiteIDColumn, Me.tabletblExtensionCallCharge.ClientIDColumn, Me.tabletblExtensionCallCharge.ExtensionColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallCharge.PeriodCodeColumn, Me.tabletblCallCharge.LocationCodeColumn, Me.tabletblCallCharge.SiteIDColumn, Me.tabletblCallCharge.ClientIDColumn, Me.tabletblCallCharge.ExtensionColumn}, false)
        Me.Relations.Add(Me.relationtblExtensionCallCharge_tblCallCharge)
        Me.relationtblBillingTypeMarkupStamp_tblCallCharge = New Global.System.Data.DataRelation("tblBillingTypeMarkupStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblCallCharge.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblBillingTypeMarkupStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationtblBillingTypeMarkupStamp_tblCallCharge)
        Me.relationFK_tblCallCharge_tblGlobalDialDiscountStamp = New Global.System.Data.DataRelation("FK_tblCallCharge_tblGlobalDialDiscountStamp", New Global.System.Data.DataColumn() {Me.tabletblCallCharge.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblGlobalDialDiscountStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblCallCharge_tblGlobalDialDiscountStamp)
        Me.relationFK_tblCallCharge_tblRateStamp = New Global.System.Data.DataRelation("FK_tblCallCharge_tblRateStamp", New Global.System.Data.DataColumn() {Me.tabletblCallCharge.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblRateStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblCallCharge_tblRateStamp)
        Me.relationtblMinimumCallChargeStamp_tblCallCharge = New Global.System.Data.DataRelation("tblMinimumCallChargeStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblCallCharge.pkidColumn}, New Global.System.Data.DataColumn() {Me.tabletblMinimumCallChargeStamp.pkidColumn}, false)
        Me.Relations.Add(Me.relationtblMinimumCallChargeStamp_tblCallCharge)
        Me.relationtblCalculateResultCode_tblCallCharge = New Global.System.Data.DataRelation("tblCalculateResultCode_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblCalculateResultCode.ResultCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallCharge.ResultCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCalculateResultCode_tblCallCharge)
        Me.relationtblBillingTypeStamp_tblCallCharge = New Global.System.Data.DataRelation("tblBillingTypeStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblBillingTypeStamp.LocationCodeColumn, Me.tabletblBillingTypeStamp.PeriodCodeColumn, Me.tabletblBillingTypeStamp.BillingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallCharge.LocationCodeColumn, Me.tabletblCallCharge.PeriodCodeColumn, Me.tabletblCallCharge.BillingTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblBillingTypeStamp_tblCallCharge)
        Me.relationtblTimeBandStamp_tblCallCharge = New Global.System.Data.DataRelation("tblTimeBandStamp_tblCallCharge", New Global.System.Data.DataColumn() {Me.tabletblTimeBandStamp.TimeBandIDColumn, Me.tabletblTimeBandStamp.PeriodCodeColumn, Me.tabletblTimeBandStamp.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCallCharge.TimeBandIDColumn, Me.tabletblCallCharge.PeriodCodeColumn, Me.tabletblCallCharge.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblTimeBandStamp_tblCallCharge)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblChargeLevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblRateType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblObretroPrefixStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTimeBandTypeStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblClientCallCharge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblExtensionCallCharge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblGlobalDialDiscountStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBillingTypeStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBillingTypeMarkupStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCustomRateStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblClientGroupDiscountStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblRateStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTimeBandStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCallCharge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMinimumCallChargeStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMinimumCallDurationStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCalculateResultCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCallData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCallDataType() As Boolean
        Return false
    End Function
    
End Class
