Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CBSCallDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblChargeLevel As tblChargeLevelDataTable
    
    Private tabletblRateType As tblRateTypeDataTable
    
    Private tabletblObretroPrefixStamp As tblObretroPrefixStampDataTable
    
    Private tabletblTimeBandTypeStamp As tblTimeBandTypeStampDataTable
    
    Private tabletblClientCallCharge As tblClientCallChargeDataTable
    
    Private tabletblExtensionCallCharge As tblExtensionCallChargeDataTable
    
    Private tabletblGlobalDialDiscountStamp As tblGlobalDialDiscountStampDataTable
    
    Private tabletblBillingTypeStamp As tblBillingTypeStampDataTable
    
    Private tabletblBillingTypeMarkupStamp As tblBillingTypeMarkupStampDataTable
    
    Private tabletblCustomRateStamp As tblCustomRateStampDataTable
    
    Private tabletblClientGroupDiscountStamp As tblClientGroupDiscountStampDataTable
    
    Private tabletblRateStamp As tblRateStampDataTable
    
    Private tabletblTimeBandStamp As tblTimeBandStampDataTable
    
    Private tabletblCallCharge As tblCallChargeDataTable
    
    Private tabletblMinimumCallChargeStamp As tblMinimumCallChargeStampDataTable
    
    Private tabletblMinimumCallDurationStamp As tblMinimumCallDurationStampDataTable
    
    Private tabletblCalculateResultCode As tblCalculateResultCodeDataTable
    
    Private tabletblCallData As tblCallDataDataTable
    
    Private tabletblCallDataType As tblCallDataTypeDataTable
    
    Private relationFK_tblClientCallCharge_tblClientGroupDiscountStamp As Global.System.Data.DataRelation
    
    Private relationFK_tblCallDataType_tblCallData As Global.System.Data.DataRelation
    
    Private relationFK_tblBillingTypeMarkupStamp_tblChargeLevel As Global.System.Data.DataRelation
    
    Private relationFK_tblGlobalDialDiscountStamp_tblChargeLevel As Global.System.Data.DataRelation
    
    Private relationtblChargeLevel_tblRateStamp As Global.System.Data.DataRelation
    
    Private relationtblRateType_tblRateStamp As Global.System.Data.DataRelation
    
    Private relationtblRateStamp_tblCustomRateStamp As Global.System.Data.DataRelation
    
    Private relationtblClientCallCharge_tblExtensionCallCharge As Global.System.Data.DataRelation
    
    Private relationtblTimeBandTypeStamp_tblTimeBandStamp As Global.System.Data.DataRelation
    
    Private relationtblObretroPrefixStamp_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblMinimumCallDurationStamp_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblObretroPrefixStamp_tblTimeBandStamp As Global.System.Data.DataRelation
    
    Private relationtblExtensionCallCharge_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblBillingTypeMarkupStamp_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationFK_tblCallCharge_tblGlobalDialDiscountStamp As Global.System.Data.DataRelation
    
    Private relationFK_tblCallCharge_tblRateStamp As Global.System.Data.DataRelation
    
    Private relationtblMinimumCallChargeStamp_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblCalculateResultCode_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblBillingTypeStamp_tblCallCharge As Global.System.Data.DataRelation
    
    Private relationtblTimeBandStamp_tblCallCharge As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblChargeLevel")) Is Nothing) Then
                MyBase.Tables.Add(New tblChargeLevelDataTable(ds.Tables("tblChargeLevel")))
            End If
            If (Not (ds.Tables("tblRateType")) Is Nothing) Then
                MyBase.Tables.Add(New tblRateTypeDataTable(ds.Tables("tblRateType")))
            End If
            If (Not (ds.Tables("tblObretroPrefixStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroPrefixStampDataTable(ds.Tables("tblObretroPrefixStamp")))
            End If
            If (Not (ds.Tables("tblTimeBandTypeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandTypeStampDataTable(ds.Tables("tblTimeBandTypeStamp")))
            End If
            If (Not (ds.Tables("tblClientCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCallChargeDataTable(ds.Tables("tblClientCallCharge")))
            End If
            If (Not (ds.Tables("tblExtensionCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCallChargeDataTable(ds.Tables("tblExtensionCallCharge")))
            End If
            If (Not (ds.Tables("tblGlobalDialDiscountStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblGlobalDialDiscountStampDataTable(ds.Tables("tblGlobalDialDiscountStamp")))
            End If
            If (Not (ds.Tables("tblBillingTypeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingTypeStampDataTable(ds.Tables("tblBillingTypeStamp")))
            End If
            If (Not (ds.Tables("tblBillingTypeMarkupStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingTypeMarkupStampDataTable(ds.Tables("tblBillingTypeMarkupStamp")))
            End If
            If (Not (ds.Tables("tblCustomRateStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomRateStampDataTable(ds.Tables("tblCustomRateStamp")))
            End If
            If (Not (ds.Tables("tblClientGroupDiscountStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientGroupDiscountStampDataTable(ds.Tables("tblClientGroupDiscountStamp")))
            End If
            If (Not (ds.Tables("tblRateStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblRateStampDataTable(ds.Tables("tblRateStamp")))
            End If
            If (Not (ds.Tables("tblTimeBandStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandStampDataTable(ds.Tables("tblTimeBandStamp")))
            End If
            If (Not (ds.Tables("tblCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallChargeDataTable(ds.Tables("tblCallCharge")))
            End If
            If (Not (ds.Tables("tblMinimumCallChargeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallChargeStampDataTable(ds.Tables("tblMinimumCallChargeStamp")))
            End If
            If (Not (ds.Tables("tblMinimumCallDurationStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallDurationStampDataTable(ds.Tables("tblMinimumCallDurationStamp")))
            End If
            If (Not (ds.Tables("tblCalculateResultCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblCalculateResultCodeDataTable(ds.Tables("tblCalculateResultCode")))
            End If
            If (Not (ds.Tables("tblCallData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDataDataTable(ds.Tables("tblCallData")))
            End If
            If (Not (ds.Tables("tblCallDataType")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDataTypeDataTable(ds.Tables("tblCallDataType")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblChargeLevel() As tblChargeLevelDataTable
        Get
            Return Me.tabletblChargeLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRateType() As tblRateTypeDataTable
        Get
            Return Me.tabletblRateType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblObretroPrefixStamp() As tblObretroPrefixStampDataTable
        Get
            Return Me.tabletblObretroPrefixStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTimeBandTypeStamp() As tblTimeBandTypeStampDataTable
        Get
            Return Me.tabletblTimeBandTypeStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClientCallCharge() As tblClientCallChargeDataTable
        Get
            Return Me.tabletblClientCallCharge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblExtensionCallCharge() As tblExtensionCallChargeDataTable
        Get
            Return Me.tabletblExtensionCallCharge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGlobalDialDiscountStamp() As tblGlobalDialDiscountStampDataTable
        Get
            Return Me.tabletblGlobalDialDiscountStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBillingTypeStamp() As tblBillingTypeStampDataTable
        Get
            Return Me.tabletblBillingTypeStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBillingTypeMarkupStamp() As tblBillingTypeMarkupStampDataTable
        Get
            Return Me.tabletblBillingTypeMarkupStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCustomRateStamp() As tblCustomRateStampDataTable
        Get
            Return Me.tabletblCustomRateStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClientGroupDiscountStamp() As tblClientGroupDiscountStampDataTable
        Get
            Return Me.tabletblClientGroupDiscountStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRateStamp() As tblRateStampDataTable
        Get
            Return Me.tabletblRateStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTimeBandStamp() As tblTimeBandStampDataTable
        Get
            Return Me.tabletblTimeBandStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCallCharge() As tblCallChargeDataTable
        Get
            Return Me.tabletblCallCharge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMinimumCallChargeStamp() As tblMinimumCallChargeStampDataTable
        Get
            Return Me.tabletblMinimumCallChargeStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMinimumCallDurationStamp() As tblMinimumCallDurationStampDataTable
        Get
            Return Me.tabletblMinimumCallDurationStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCalculateResultCode() As tblCalculateResultCodeDataTable
        Get
            Return Me.tabletblCalculateResultCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCallData() As tblCallDataDataTable
        Get
            Return Me.tabletblCallData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCallDataType() As tblCallDataTypeDataTable
        Get
            Return Me.tabletblCallDataType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
        Dim cln As CBSCallDataSet = CType(MyBase.Clone,CBSCallDataSet)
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
            If (Not (ds.Tables("tblChargeLevel")) Is Nothing) Then
                MyBase.Tables.Add(New tblChargeLevelDataTable(ds.Tables("tblChargeLevel")))
            End If
            If (Not (ds.Tables("tblRateType")) Is Nothing) Then
                MyBase.Tables.Add(New tblRateTypeDataTable(ds.Tables("tblRateType")))
            End If
            If (Not (ds.Tables("tblObretroPrefixStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroPrefixStampDataTable(ds.Tables("tblObretroPrefixStamp")))
            End If
            If (Not (ds.Tables("tblTimeBandTypeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandTypeStampDataTable(ds.Tables("tblTimeBandTypeStamp")))
            End If
            If (Not (ds.Tables("tblClientCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCallChargeDataTable(ds.Tables("tblClientCallCharge")))
            End If
            If (Not (ds.Tables("tblExtensionCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionCallChargeDataTable(ds.Tables("tblExtensionCallCharge")))
            End If
            If (Not (ds.Tables("tblGlobalDialDiscountStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblGlobalDialDiscountStampDataTable(ds.Tables("tblGlobalDialDiscountStamp")))
            End If
            If (Not (ds.Tables("tblBillingTypeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingTypeStampDataTable(ds.Tables("tblBillingTypeStamp")))
            End If
            If (Not (ds.Tables("tblBillingTypeMarkupStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingTypeMarkupStampDataTable(ds.Tables("tblBillingTypeMarkupStamp")))
            End If
            If (Not (ds.Tables("tblCustomRateStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomRateStampDataTable(ds.Tables("tblCustomRateStamp")))
            End If
            If (Not (ds.Tables("tblClientGroupDiscountStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientGroupDiscountStampDataTable(ds.Tables("tblClientGroupDiscountStamp")))
            End If
            If (Not (ds.Tables("tblRateStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblRateStampDataTable(ds.Tables("tblRateStamp")))
            End If
            If (Not (ds.Tables("tblTimeBandStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblTimeBandStampDataTable(ds.Tables("tblTimeBandStamp")))
            End If
            If (Not (ds.Tables("tblCallCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallChargeDataTable(ds.Tables("tblCallCharge")))
            End If
            If (Not (ds.Tables("tblMinimumCallChargeStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallChargeStampDataTable(ds.Tables("tblMinimumCallChargeStamp")))
            End If
            If (Not (ds.Tables("tblMinimumCallDurationStamp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMinimumCallDurationStampDataTable(ds.Tables("tblMinimumCallDurationStamp")))
            End If
            If (Not (ds.Tables("tblCalculateResultCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblCalculateResultCodeDataTable(ds.Tables("tblCalculateResultCode")))
            End If
            If (Not (ds.Tables("tblCallData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDataDataTable(ds.Tables("tblCallData")))
            End If
            If (Not (ds.Tables("tblCallDataType")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDataTypeDataTable(ds.Tables("tblCallDataType")))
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
