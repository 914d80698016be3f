Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDigitTranslationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CBSDataSet = New CBSDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblDigitTranslationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblLocationParseSettingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCCMLocationCode As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnExtentionLength As Global.System.Data.DataColumn
        
        Private columnAccountCodePrefix As Global.System.Data.DataColumn
        
        Private columnFilterZeroDurations As Global.System.Data.DataColumn
        
        Private columnFilterBlankND As Global.System.Data.DataColumn
        
        Private columnFilterBlankExtension As Global.System.Data.DataColumn
        
        Private columnFilterPartition As Global.System.Data.DataColumn
        
        Private columnExtensionRangeMin As Global.System.Data.DataColumn
        
        Private columnExtensionRangeMax As Global.System.Data.DataColumn
        
        Private columnNDLeftStrip As Global.System.Data.DataColumn
        
        Private columnPilotPoint As Global.System.Data.DataColumn
        
        Private columnHash2CodeReplacement As Global.System.Data.DataColumn
        
        Private columnVoiceMailDN As Global.System.Data.DataColumn
        
        Private columnOriginalIPMask As Global.System.Data.DataColumn
        
        Private columnOriginalIPReplacementValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLocationParseSetting"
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
        Public ReadOnly Property CCMLocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCMLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtentionLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtentionLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountCodePrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCodePrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterZeroDurationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterZeroDurations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterBlankNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBlankND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterBlankExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBlankExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterPartitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterPartition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionRangeMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtensionRangeMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionRangeMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtensionRangeMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDLeftStripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDLeftStrip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PilotPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hash2CodeReplacementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHash2CodeReplacement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VoiceMailDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoiceMailDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginalIPMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalIPMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginalIPReplacementValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalIPReplacementValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLocationParseSettingRow
            Get
                Return CType(Me.Rows(index),tblLocationParseSettingRow)
            End Get
        End Property
        
        Public Event tblLocationParseSettingRowChanging As tblLocationParseSettingRowChangeEventHandler
        
        Public Event tblLocationParseSettingRowChanged As tblLocationParseSettingRowChangeEventHandler
        
        Public Event tblLocationParseSettingRowDeleting As tblLocationParseSettingRowChangeEventHandler
        
        Public Event tblLocationParseSettingRowDeleted As tblLocationParseSettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLocationParseSettingRow(ByVal row As tblLocationParseSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLocationParseSettingRow( _
                    ByVal parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblLocationParseSetting As view_CYRETRAStblLocationRow,  _
                    ByVal LocationCode As String,  _
                    ByVal ExtentionLength As Byte,  _
                    ByVal AccountCodePrefix As String,  _
                    ByVal FilterZeroDurations As Boolean,  _
                    ByVal FilterBlankND As Boolean,  _
                    ByVal FilterBlankExtension As Boolean,  _
                    ByVal FilterPartition As String,  _
                    ByVal ExtensionRangeMin As String,  _
                    ByVal ExtensionRangeMax As String,  _
                    ByVal NDLeftStrip As String,  _
                    ByVal PilotPoint As String,  _
                    ByVal Hash2CodeReplacement As String,  _
                    ByVal VoiceMailDN As String,  _
                    ByVal OriginalIPMask As String,  _
                    ByVal OriginalIPReplacementValue As String) As tblLocationParseSettingRow
            Dim rowtblLocationParseSettingRow As tblLocationParseSettingRow = CType(Me.NewRow,tblLocationParseSettingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LocationCode, ExtentionLength, AccountCodePrefix, FilterZeroDurations, FilterBlankND, FilterBlankExtension, FilterPartition, ExtensionRangeMin, ExtensionRangeMax, NDLeftStrip, PilotPoint, Hash2CodeReplacement, VoiceMailDN, OriginalIPMask, OriginalIPReplacementValue}
            If (Not (parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblLocationParseSetting) Is Nothing) Then
                columnValuesArray(0) = parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblLocationParseSetting(0)
            End If
            rowtblLocationParseSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLocationParseSettingRow)
            Return rowtblLocationParseSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocationCode(ByVal LocationCode As String) As tblLocationParseSettingRow
            Return CType(Me.Rows.Find(New Object() {LocationCode}),tblLocationParseSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLocationParseSettingDataTable = CType(MyBase.Clone,tblLocationParseSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLocationParseSettingDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCCMLocationCode = MyBase.Columns("CCMLocationCode")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnExtentionLength = MyBase.Columns("ExtentionLength")
            Me.columnAccountCodePrefix = MyBase.Columns("AccountCodePrefix")
            Me.columnFilterZeroDurations = MyBase.Columns("FilterZeroDurations")
            Me.columnFilterBlankND = MyBase.Columns("FilterBlankND")
            Me.columnFilterBlankExtension = MyBase.Columns("FilterBlankExtension")
            Me.columnFilterPartition = MyBase.Columns("FilterPartition")
            Me.columnExtensionRangeMin = MyBase.Columns("ExtensionRangeMin")
            Me.columnExtensionRangeMax = MyBase.Columns("ExtensionRangeMax")
            Me.columnNDLeftStrip = MyBase.Columns("NDLeftStrip")
            Me.columnPilotPoint = MyBase.Columns("PilotPoint")
            Me.columnHash2CodeReplacement = MyBase.Columns("Hash2CodeReplacement")
            Me.columnVoiceMailDN = MyBase.Columns("VoiceMailDN")
            Me.columnOriginalIPMask = MyBase.Columns("OriginalIPMask")
            Me.columnOriginalIPReplacementValue = MyBase.Columns("OriginalIPReplacementValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCCMLocationCode = New Global.System.Data.DataColumn("CCMLocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCMLocationCode)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnExtentionLength = New Global.System.Data.DataColumn("ExtentionLength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtentionLength)
            Me.columnAccountCodePrefix = New Global.System.Data.DataColumn("AccountCodePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCodePrefix)
            Me.columnFilterZeroDurations = New Global.System.Data.DataColumn("FilterZeroDurations", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterZeroDurations)
            Me.columnFilterBlankND = New Global.System.Data.DataColumn("FilterBlankND", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBlankND)
            Me.columnFilterBlankExtension = New Global.System.Data.DataColumn("FilterBlankExtension", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBlankExtension)
            Me.columnFilterPartition = New Global.System.Data.DataColumn("FilterPartition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterPartition)
            Me.columnExtensionRangeMin = New Global.System.Data.DataColumn("ExtensionRangeMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtensionRangeMin)
            Me.columnExtensionRangeMax = New Global.System.Data.DataColumn("ExtensionRangeMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtensionRangeMax)
            Me.columnNDLeftStrip = New Global.System.Data.DataColumn("NDLeftStrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDLeftStrip)
            Me.columnPilotPoint = New Global.System.Data.DataColumn("PilotPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPoint)
            Me.columnHash2CodeReplacement = New Global.System.Data.DataColumn("Hash2CodeReplacement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHash2CodeReplacement)
            Me.columnVoiceMailDN = New Global.System.Data.DataColumn("VoiceMailDN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoiceMailDN)
            Me.columnOriginalIPMask = New Global.System.Data.DataColumn("OriginalIPMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalIPMask)
            Me.columnOriginalIPReplacementValue = New Global.System.Data.DataColumn("OriginalIPReplacementValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalIPReplacementValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode}, true))
            Me.columnCCMLocationCode.AllowDBNull = false
            Me.columnCCMLocationCode.MaxLength = 3
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.Unique = true
            Me.columnLocationCode.MaxLength = 3
            Me.columnExtentionLength.AllowDBNull = false
            Me.columnAccountCodePrefix.AllowDBNull = false
            Me.columnAccountCodePrefix.MaxLength = 10
            Me.columnFilterZeroDurations.AllowDBNull = false
            Me.columnFilterBlankND.AllowDBNull = false
            Me.columnFilterPartition.AllowDBNull = false
            Me.columnFilterPartition.MaxLength = 100
            Me.columnExtensionRangeMin.AllowDBNull = false
            Me.columnExtensionRangeMin.MaxLength = 4
            Me.columnExtensionRangeMax.AllowDBNull = false
            Me.columnExtensionRangeMax.MaxLength = 4
            Me.columnNDLeftStrip.AllowDBNull = false
            Me.columnNDLeftStrip.MaxLength = 10
            Me.columnPilotPoint.AllowDBNull = false
            Me.columnPilotPoint.MaxLength = 50
            Me.columnHash2CodeReplacement.AllowDBNull = false
            Me.columnHash2CodeReplacement.MaxLength = 50
            Me.columnVoiceMailDN.AllowDBNull = false
            Me.columnVoiceMailDN.MaxLength = 4
            Me.columnOriginalIPMask.MaxLength = 15
            Me.columnOriginalIPReplacementValue.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLocationParseSettingRow() As tblLocationParseSettingRow
            Return CType(Me.NewRow,tblLocationParseSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLocationParseSettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLocationParseSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLocationParseSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLocationParseSettingRowChanged(Me, New tblLocationParseSettingRowChangeEvent(CType(e.Row,tblLocationParseSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLocationParseSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLocationParseSettingRowChanging(Me, New tblLocationParseSettingRowChangeEvent(CType(e.Row,tblLocationParseSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLocationParseSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLocationParseSettingRowDeleted(Me, New tblLocationParseSettingRowChangeEvent(CType(e.Row,tblLocationParseSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLocationParseSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLocationParseSettingRowDeleting(Me, New tblLocationParseSettingRowChangeEvent(CType(e.Row,tblLocationParseSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLocationParseSettingRow(ByVal row As tblLocationParseSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CBSDataSet = New CBSDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblLocationParseSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class tblCBSUserRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCBSUser As tblCBSUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSUser = CType(Me.Table,tblCBSUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblCBSUser.UsernameColumn),String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCBSUser.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroup() As Integer
            Get
                Return CType(Me(Me.tabletblCBSUser.SecurityGroupColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblCBSUser.SecurityGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblCBSUser.IsActiveColumn),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblCBSUser.IsActiveColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_CYRETRAStblUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblUser As view_CYRETRAStblUserDataTable
        
    End Class
    
End Class
