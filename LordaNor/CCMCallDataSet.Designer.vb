Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CCMCallDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CCMCallDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblCallDetailRecord As tblCallDetailRecordDataTable
    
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
            If (Not (ds.Tables("tblCallDetailRecord")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDetailRecordDataTable(ds.Tables("tblCallDetailRecord")))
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
    Public ReadOnly Property tblCallDetailRecord() As tblCallDetailRecordDataTable
        Get
            Return Me.tabletblCallDetailRecord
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
        Dim cln As CCMCallDataSet = CType(MyBase.Clone,CCMCallDataSet)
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
            If (Not (ds.Tables("tblCallDetailRecord")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallDetailRecordDataTable(ds.Tables("tblCallDetailRecord")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblCallDetailRecord = CType(MyBase.Tables("tblCallDetailRecord"),tblCallDetailRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallDetailRecord) Is Nothing) Then
                Me.tabletblCallDetailRecord.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CCMCallDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CCMCallDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCallDetailRecord = New tblCallDetailRecordDataTable()
        MyBase.Tables.Add(Me.tabletblCallDetailRecord)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCallDetailRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CCMCallDataSet = New CCMCallDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCallDetailRecordRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallDetailRecordRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCallDetailRecordDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpkid As Global.System.Data.DataColumn
        
        Private columnglobalCallID_callId As Global.System.Data.DataColumn
        
        Private columnorigLegCallIdentifier As Global.System.Data.DataColumn
        
        Private columndateTimeOrigination As Global.System.Data.DataColumn
        
        Private columncallingPartyNumber As Global.System.Data.DataColumn
        
        Private columncallingPartyNumberPartition As Global.System.Data.DataColumn
        
        Private columndestLegIdentifier As Global.System.Data.DataColumn
        
        Private columnoriginalCalledPartyNumber As Global.System.Data.DataColumn
        
        Private columnfinalCalledPartyNumber As Global.System.Data.DataColumn
        
        Private columnfinalCalledPartyNumberPartition As Global.System.Data.DataColumn
        
        Private columnlastRedirectDn As Global.System.Data.DataColumn
        
        Private columnorigCallTerminationOnBehalfOf As Global.System.Data.DataColumn
        
        Private columndestCallTerminationOnBehalfOf As Global.System.Data.DataColumn
        
        Private columnlastRedirectRedirectOnBehalfOf As Global.System.Data.DataColumn
        
        Private columnduration As Global.System.Data.DataColumn
        
        Private columnlocalDateTimeOrigination As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCallDetailRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pkidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property globalCallID_callIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnglobalCallID_callId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property origLegCallIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorigLegCallIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateTimeOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateTimeOrigination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property callingPartyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncallingPartyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property callingPartyNumberPartitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncallingPartyNumberPartition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property destLegIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndestLegIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property originalCalledPartyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoriginalCalledPartyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property finalCalledPartyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinalCalledPartyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property finalCalledPartyNumberPartitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinalCalledPartyNumberPartition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastRedirectDnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastRedirectDn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property origCallTerminationOnBehalfOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorigCallTerminationOnBehalfOf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property destCallTerminationOnBehalfOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndestCallTerminationOnBehalfOf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastRedirectRedirectOnBehalfOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastRedirectRedirectOnBehalfOf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localDateTimeOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalDateTimeOrigination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCallDetailRecordRow
            Get
                Return CType(Me.Rows(index),tblCallDetailRecordRow)
            End Get
        End Property
        
        Public Event tblCallDetailRecordRowChanging As tblCallDetailRecordRowChangeEventHandler
        
        Public Event tblCallDetailRecordRowChanged As tblCallDetailRecordRowChangeEventHandler
        
        Public Event tblCallDetailRecordRowDeleting As tblCallDetailRecordRowChangeEventHandler
        
        Public Event tblCallDetailRecordRowDeleted As tblCallDetailRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCallDetailRecordRow(ByVal row As tblCallDetailRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCallDetailRecordRow(ByVal pkid As Global.System.Guid, ByVal globalCallID_callId As Integer, ByVal origLegCallIdentifier As Integer, ByVal dateTimeOrigination As Integer, ByVal callingPartyNumber As String, ByVal callingPartyNumberPartition As String, ByVal destLegIdentifier As Integer, ByVal originalCalledPartyNumber As String, ByVal finalCalledPartyNumber As String, ByVal finalCalledPartyNumberPartition As String, ByVal lastRedirectDn As String, ByVal origCallTerminationOnBehalfOf As Integer, ByVal destCallTerminationOnBehalfOf As Integer, ByVal lastRedirectRedirectOnBehalfOf As Integer, ByVal duration As Integer, ByVal localDateTimeOrigination As Date, ByVal LocationCode As String, ByVal PeriodCode As String) As tblCallDetailRecordRow
            Dim rowtblCallDetailRecordRow As tblCallDetailRecordRow = CType(Me.NewRow,tblCallDetailRecordRow)
            Dim columnValuesArray() As Object = New Object() {pkid, globalCallID_callId, origLegCallIdentifier, dateTimeOrigination, callingPartyNumber, callingPartyNumberPartition, destLegIdentifier, originalCalledPartyNumber, finalCalledPartyNumber, finalCalledPartyNumberPartition, lastRedirectDn, origCallTerminationOnBehalfOf, destCallTerminationOnBehalfOf, lastRedirectRedirectOnBehalfOf, duration, localDateTimeOrigination, LocationCode, PeriodCode}
            rowtblCallDetailRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCallDetailRecordRow)
            Return rowtblCallDetailRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypkid(ByVal pkid As Global.System.Guid) As tblCallDetailRecordRow
            Return CType(Me.Rows.Find(New Object() {pkid}),tblCallDetailRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCallDetailRecordDataTable = CType(MyBase.Clone,tblCallDetailRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCallDetailRecordDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpkid = MyBase.Columns("pkid")
            Me.columnglobalCallID_callId = MyBase.Columns("globalCallID_callId")
            Me.columnorigLegCallIdentifier = MyBase.Columns("origLegCallIdentifier")
            Me.columndateTimeOrigination = MyBase.Columns("dateTimeOrigination")
            Me.columncallingPartyNumber = MyBase.Columns("callingPartyNumber")
            Me.columncallingPartyNumberPartition = MyBase.Columns("callingPartyNumberPartition")
            Me.columndestLegIdentifier = MyBase.Columns("destLegIdentifier")
            Me.columnoriginalCalledPartyNumber = MyBase.Columns("originalCalledPartyNumber")
            Me.columnfinalCalledPartyNumber = MyBase.Columns("finalCalledPartyNumber")
            Me.columnfinalCalledPartyNumberPartition = MyBase.Columns("finalCalledPartyNumberPartition")
            Me.columnlastRedirectDn = MyBase.Columns("lastRedirectDn")
            Me.columnorigCallTerminationOnBehalfOf = MyBase.Columns("origCallTerminationOnBehalfOf")
            Me.columndestCallTerminationOnBehalfOf = MyBase.Columns("destCallTerminationOnBehalfOf")
            Me.columnlastRedirectRedirectOnBehalfOf = MyBase.Columns("lastRedirectRedirectOnBehalfOf")
            Me.columnduration = MyBase.Columns("duration")
            Me.columnlocalDateTimeOrigination = MyBase.Columns("localDateTimeOrigination")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpkid = New Global.System.Data.DataColumn("pkid", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkid)
            Me.columnglobalCallID_callId = New Global.System.Data.DataColumn("globalCallID_callId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglobalCallID_callId)
            Me.columnorigLegCallIdentifier = New Global.System.Data.DataColumn("origLegCallIdentifier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorigLegCallIdentifier)
            Me.columndateTimeOrigination = New Global.System.Data.DataColumn("dateTimeOrigination", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateTimeOrigination)
            Me.columncallingPartyNumber = New Global.System.Data.DataColumn("callingPartyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncallingPartyNumber)
            Me.columncallingPartyNumberPartition = New Global.System.Data.DataColumn("callingPartyNumberPartition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncallingPartyNumberPartition)
            Me.columndestLegIdentifier = New Global.System.Data.DataColumn("destLegIdentifier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestLegIdentifier)
            Me.columnoriginalCalledPartyNumber = New Global.System.Data.DataColumn("originalCalledPartyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoriginalCalledPartyNumber)
            Me.columnfinalCalledPartyNumber = New Global.System.Data.DataColumn("finalCalledPartyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinalCalledPartyNumber)
            Me.columnfinalCalledPartyNumberPartition = New Global.System.Data.DataColumn("finalCalledPartyNumberPartition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinalCalledPartyNumberPartition)
            Me.columnlastRedirectDn = New Global.System.Data.DataColumn("lastRedirectDn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastRedirectDn)
            Me.columnorigCallTerminationOnBehalfOf = New Global.System.Data.DataColumn("origCallTerminationOnBehalfOf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorigCallTerminationOnBehalfOf)
            Me.columndestCallTerminationOnBehalfOf = New Global.System.Data.DataColumn("destCallTerminationOnBehalfOf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestCallTerminationOnBehalfOf)
            Me.columnlastRedirectRedirectOnBehalfOf = New Global.System.Data.DataColumn("lastRedirectRedirectOnBehalfOf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastRedirectRedirectOnBehalfOf)
            Me.columnduration = New Global.System.Data.DataColumn("duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduration)
            Me.columnlocalDateTimeOrigination = New Global.System.Data.DataColumn("localDateTimeOrigination", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalDateTimeOrigination)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkid}, true))
            Me.columnpkid.AllowDBNull = false
            Me.columnpkid.Unique = true
            Me.columnglobalCallID_callId.AllowDBNull = false
            Me.columnorigLegCallIdentifier.AllowDBNull = false
            Me.columndateTimeOrigination.AllowDBNull = false
            Me.columncallingPartyNumber.MaxLength = 50
            Me.columncallingPartyNumberPartition.MaxLength = 50
            Me.columndestLegIdentifier.AllowDBNull = false
            Me.columnoriginalCalledPartyNumber.MaxLength = 50
            Me.columnfinalCalledPartyNumber.MaxLength = 50
            Me.columnfinalCalledPartyNumberPartition.MaxLength = 50
            Me.columnlastRedirectDn.MaxLength = 50
            Me.columnorigCallTerminationOnBehalfOf.AllowDBNull = false
            Me.columndestCallTerminationOnBehalfOf.AllowDBNull = false
            Me.columnlastRedirectRedirectOnBehalfOf.AllowDBNull = false
            Me.columnduration.AllowDBNull = false
            Me.columnlocalDateTimeOrigination.AllowDBNull = false
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnPeriodCode.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCallDetailRecordRow() As tblCallDetailRecordRow
            Return CType(Me.NewRow,tblCallDetailRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCallDetailRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCallDetailRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCallDetailRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCallDetailRecordRowChanged(Me, New tblCallDetailRecordRowChangeEvent(CType(e.Row,tblCallDetailRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCallDetailRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCallDetailRecordRowChanging(Me, New tblCallDetailRecordRowChangeEvent(CType(e.Row,tblCallDetailRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCallDetailRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCallDetailRecordRowDeleted(Me, New tblCallDetailRecordRowChangeEvent(CType(e.Row,tblCallDetailRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCallDetailRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCallDetailRecordRowDeleting(Me, New tblCallDetailRecordRowChangeEvent(CType(e.Row,tblCallDetailRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCallDetailRecordRow(ByVal row As tblCallDetailRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CCMCallDataSet = New CCMCallDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblCallDetailRecordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCallDetailRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCallDetailRecord As tblCallDetailRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallDetailRecord = CType(Me.Table,tblCallDetailRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.pkidColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property globalCallID_callId() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.globalCallID_callIdColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.globalCallID_callIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property origLegCallIdentifier() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.origLegCallIdentifierColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.origLegCallIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateTimeOrigination() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.dateTimeOriginationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.dateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property callingPartyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.callingPartyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'callingPartyNumber' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.callingPartyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property callingPartyNumberPartition() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.callingPartyNumberPartitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'callingPartyNumberPartition' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.callingPartyNumberPartitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property destLegIdentifier() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.destLegIdentifierColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.destLegIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property originalCalledPartyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.originalCalledPartyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'originalCalledPartyNumber' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.originalCalledPartyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property finalCalledPartyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'finalCalledPartyNumber' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property finalCalledPartyNumberPartition() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberPartitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'finalCalledPartyNumberPartition' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberPartitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastRedirectDn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDetailRecord.lastRedirectDnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastRedirectDn' in table 'tblCallDetailRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.lastRedirectDnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property origCallTerminationOnBehalfOf() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.origCallTerminationOnBehalfOfColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.origCallTerminationOnBehalfOfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property destCallTerminationOnBehalfOf() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.destCallTerminationOnBehalfOfColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.destCallTerminationOnBehalfOfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastRedirectRedirectOnBehalfOf() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.lastRedirectRedirectOnBehalfOfColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.lastRedirectRedirectOnBehalfOfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duration() As Integer
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.durationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localDateTimeOrigination() As Date
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.localDateTimeOriginationColumn),Date)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.localDateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCallDetailRecord.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDetailRecord.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscallingPartyNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.callingPartyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcallingPartyNumberNull()
            Me(Me.tabletblCallDetailRecord.callingPartyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscallingPartyNumberPartitionNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.callingPartyNumberPartitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcallingPartyNumberPartitionNull()
            Me(Me.tabletblCallDetailRecord.callingPartyNumberPartitionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoriginalCalledPartyNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.originalCalledPartyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoriginalCalledPartyNumberNull()
            Me(Me.tabletblCallDetailRecord.originalCalledPartyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfinalCalledPartyNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.finalCalledPartyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfinalCalledPartyNumberNull()
            Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfinalCalledPartyNumberPartitionNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.finalCalledPartyNumberPartitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfinalCalledPartyNumberPartitionNull()
            Me(Me.tabletblCallDetailRecord.finalCalledPartyNumberPartitionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastRedirectDnNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDetailRecord.lastRedirectDnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastRedirectDnNull()
            Me(Me.tabletblCallDetailRecord.lastRedirectDnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCallDetailRecordRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCallDetailRecordRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCallDetailRecordRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCallDetailRecordRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
