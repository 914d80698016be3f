Option Strict Off
Option Explicit On

Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblChargeLevelRowChangeEventHandler(ByVal sender As Object, ByVal e As tblChargeLevelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblRateTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRateTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblObretroPrefixStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroPrefixStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblTimeBandTypeStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTimeBandTypeStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientCallChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCallChargeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblExtensionCallChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionCallChargeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblGlobalDialDiscountStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGlobalDialDiscountStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblBillingTypeStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBillingTypeStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblBillingTypeMarkupStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBillingTypeMarkupStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCustomRateStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCustomRateStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblClientGroupDiscountStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientGroupDiscountStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblRateStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRateStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblTimeBandStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTimeBandStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCallChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallChargeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMinimumCallChargeStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMinimumCallChargeStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMinimumCallDurationStampRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMinimumCallDurationStampRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCalculateResultCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCalculateResultCodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCallDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCallDataTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallDataTypeRowChangeEvent)
End Class
