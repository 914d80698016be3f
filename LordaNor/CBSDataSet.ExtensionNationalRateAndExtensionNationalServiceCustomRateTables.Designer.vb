Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionNationalRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblExtensionNationalRateRowDeleting As tblExtensionNationalRateRowChangeEventHandler
        
        Public Event tblExtensionNationalRateRowDeleted As tblExtensionNationalRateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblExtensionNationalRateRow(ByVal row As tblExtensionNationalRateRow)
            ' This throws if the row already belongs to a table or repeats an existing primary
            ' key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblExtensionNationalRateRow(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal parenttblNationalCallTypeRowByFK_tblNationalCallType_tblExtensionNationalRate As tblNationalCallTypeRow, ByVal parenttblTimeBandTypeRowByFK_tblTimeBandType_tblExtensionNationalRate As tblTimeBandTypeRow, ByVal parenttblObretroPrefixRowByFK_tblObretroPrefix_tblExtensionNationalRate As tblObretroPrefixRow, ByVal CapAmount As Decimal, ByVal Unit As Integer, ByVal Rate As Decimal, ByVal ConnectionFee As Decimal, ByVal IsActive As Boolean, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date) As tblExtensionNationalRateRow
            ' NewRow gives a detached row that belongs to this table, so Rows.Add below can accept
            ' it.
            Dim rowtblExtensionNationalRateRow As tblExtensionNationalRateRow = CType(Me.NewRow,tblExtensionNationalRateRow)
            ' The array order must match the column order built in InitClass. The three Nothing
            ' slots are the foreign key columns, filled in below only when a parent row is given.
            Dim columnValuesArray() As Object = New Object() {LocationCode, SiteID, ClientID, Extension, Nothing, Nothing, Nothing, CapAmount, Unit, Rate, ConnectionFee, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated}
            ' If a parent is passed as Nothing, its key column gets no value. That column
            ' disallows DBNull, so Rows.Add below then throws instead of adding a row without its
            ' call type.
            If (Not (parenttblNationalCallTypeRowByFK_tblNationalCallType_tblExtensionNationalRate) Is Nothing) Then
                ' Takes the parent row's first column as the key value. This only works while that
                ' column is the one the foreign key points at.
                columnValuesArray(4) = parenttblNationalCallTypeRowByFK_tblNationalCallType_tblExtensionNationalRate(0)
            End If
            If (Not (parenttblTimeBandTypeRowByFK_tblTimeBandType_tblExtensionNationalRate) Is Nothing) Then
                columnValuesArray(5) = parenttblTimeBandTypeRowByFK_tblTimeBandType_tblExtensionNationalRate(0)
            End If
            If (Not (parenttblObretroPrefixRowByFK_tblObretroPrefix_tblExtensionNationalRate) Is Nothing) Then
                columnValuesArray(6) = parenttblObretroPrefixRowByFK_tblObretroPrefix_tblExtensionNationalRate(0)
            End If
            ' Setting ItemArray checks each value against its column's type and MaxLength before
            ' the row is added.
            rowtblExtensionNationalRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblExtensionNationalRateRow)
            Return rowtblExtensionNationalRateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocationCodeSiteIDClientIDExtensionNationalCallTypeIDTimeBandTypeIDObretroPrefix(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal NationalCallTypeID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As tblExtensionNationalRateRow
            ' The values must follow the primary key's column order, not the parameter names. This
            ' returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {LocationCode, SiteID, ClientID, Extension, NationalCallTypeID, TimeBandTypeID, ObretroPrefix}),tblExtensionNationalRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields every row in Rows, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the new table through CreateInstance and copies the columns.
            Dim cln As tblExtensionNationalRateDataTable = CType(MyBase.Clone,tblExtensionNationalRateDataTable)
            ' The typed column fields of the clone are not copied. InitVars rebinds them to the
            ' clone's own columns; without this the fields stay Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This returns the typed class so that Clone and similar copies produce a table whose
            ' rows cast to the typed row class.
            Return New tblExtensionNationalRateDataTable
        End Function
        
        ''' <summary>
        ''' This looks up columns by name, so each name must match the one used in InitClass. A
        ''' missing name leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnNationalCallTypeID = MyBase.Columns("NationalCallTypeID")
            Me.columnTimeBandTypeID = MyBase.Columns("TimeBandTypeID")
            Me.columnObretroPrefix = MyBase.Columns("ObretroPrefix")
            Me.columnCapAmount = MyBase.Columns("CapAmount")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnConnectionFee = MyBase.Columns("ConnectionFee")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnNationalCallTypeID = New Global.System.Data.DataColumn("NationalCallTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalCallTypeID)
            Me.columnTimeBandTypeID = New Global.System.Data.DataColumn("TimeBandTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBandTypeID)
            Me.columnObretroPrefix = New Global.System.Data.DataColumn("ObretroPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefix)
            Me.columnCapAmount = New Global.System.Data.DataColumn("CapAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapAmount)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnConnectionFee = New Global.System.Data.DataColumn("ConnectionFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConnectionFee)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnUpdatedBy = New Global.System.Data.DataColumn("UpdatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            ' The final True makes these seven columns the primary key. Adding a second row with
            ' the same seven values throws a ConstraintException. Find below depends on this key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnSiteID, Me.columnClientID, Me.columnExtension, Me.columnNationalCallTypeID, Me.columnTimeBandTypeID, Me.columnObretroPrefix}, true))
            Me.columnLocationCode.AllowDBNull = false
            ' Strings longer than MaxLength are rejected when set. For example, a four-character
            ' LocationCode throws, because at most three are allowed.
            Me.columnLocationCode.MaxLength = 3
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.MaxLength = 5
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.MaxLength = 20
            Me.columnExtension.AllowDBNull = false
            ' Extension holds at most four characters.
            Me.columnExtension.MaxLength = 4
            Me.columnNationalCallTypeID.AllowDBNull = false
            Me.columnTimeBandTypeID.AllowDBNull = false
            Me.columnObretroPrefix.AllowDBNull = false
            ' ObretroPrefix holds at most five characters, the same limit as SiteID.
            Me.columnObretroPrefix.MaxLength = 5
            ' CapAmount is the only value column left nullable. Code reading it must check for
            ' DBNull first.
            Me.columnUnit.AllowDBNull = false
            Me.columnRate.AllowDBNull = false
            Me.columnConnectionFee.AllowDBNull = false
            Me.columnIsActive.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnCreatedBy.MaxLength = 50
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnUpdatedBy.MaxLength = 50
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblExtensionNationalRateRow() As tblExtensionNationalRateRow
            Return CType(Me.NewRow,tblExtensionNationalRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through here. The casts to the typed row in Add and
            ' NewtblExtensionNationalRateRow depend on it.
            Return New tblExtensionNationalRateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExtensionNationalRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblExtensionNationalRateRowChangedEvent) Is Nothing) Then
                RaiseEvent tblExtensionNationalRateRowChanged(Me, New tblExtensionNationalRateRowChangeEvent(CType(e.Row,tblExtensionNationalRateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblExtensionNationalRateRowChangingEvent) Is Nothing) Then
                RaiseEvent tblExtensionNationalRateRowChanging(Me, New tblExtensionNationalRateRowChangeEvent(CType(e.Row,tblExtensionNationalRateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblExtensionNationalRateRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblExtensionNationalRateRowDeleted(Me, New tblExtensionNationalRateRowChangeEvent(CType(e.Row,tblExtensionNationalRateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblExtensionNationalRateRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblExtensionNationalRateRowDeleting(Me, New tblExtensionNationalRateRowChangeEvent(CType(e.Row,tblExtensionNationalRateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblExtensionNationalRateRow(ByVal row As tblExtensionNationalRateRow)
            ' Remove takes the row out of the table at once. No deletion is left pending for a
            ' later database update, unlike calling Delete on the row.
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
            ' Decimal.MaxValue stands for an unbounded occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, while the XML Schema part may be absent or
            ' repeat.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed value ties the type to this dataset's namespace, so a reader can match the
            ' table back to it.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblExtensionNationalRateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to the set only once. A schema with the same target
            ' namespace whose serialized bytes are identical counts as already present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema, so it is emptied before each
                        ' write. Otherwise it would hold bytes from the previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot be identical, so the byte comparison
                        ' runs only when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' This stops at the first byte that differs. Reaching the end of s1
                            ' means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' The early return still runs the Finally block, so both streams
                                ' are closed.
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
            ' This is reached when no identical schema was found, including when the namespace was
            ' absent from the set.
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
    Partial Public Class tblExtensionNationalServiceCustomRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name must match the table name the dataset looks up, since the typed tables are
            ' found by name.
            Me.TableName = "tblExtensionNationalServiceCustomRate"
            ' BeginInit and EndInit bracket InitClass so the columns and constraints are set up as
            ' one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' These properties are copied only where they differ from the dataset's, so values
            ' inherited from the dataset stay inherited. The source table must belong to a
            ' DataSet, otherwise table.DataSet is Nothing and this line throws.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' This copies table settings only. Columns and rows are not copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data. InitVars then binds
            ' the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeBandTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObretroPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExtensionNationalServiceCustomRateRow
            Get
                ' An index outside the row range throws. A row returned here may be marked
                ' Deleted, and reading its current values then throws.
                Return CType(Me.Rows(index),tblExtensionNationalServiceCustomRateRow)
            End Get
        End Property
        
        Public Event tblExtensionNationalServiceCustomRateRowChanging As tblExtensionNationalServiceCustomRateRowChangeEventHandler
        
        Public Event tblExtensionNationalServiceCustomRateRowChanged As tblExtensionNationalServiceCustomRateRowChangeEventHandler
        
        Public Event tblExtensionNationalServiceCustomRateRowDeleting As tblExtensionNationalServiceCustomRateRowChangeEventHandler
        
        Public Event tblExtensionNationalServiceCustomRateRowDeleted As tblExtensionNationalServiceCustomRateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblExtensionNationalServiceCustomRateRow(ByVal row As tblExtensionNationalServiceCustomRateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblExtensionNationalServiceCustomRateRow(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal Unit As Integer, ByVal Rate As Decimal, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date, ByVal NationalServiceID As Integer, ByVal Sequence As Integer, ByVal Interval As Integer) As tblExtensionNationalServiceCustomRateRow
            Dim rowtblExtensionNationalServiceCustomRateRow As tblExtensionNationalServiceCustomRateRow = CType(Me.NewRow,tblExtensionNationalServiceCustomRateRow)
            ' The order must match the order in which this table's columns were added. Unlike the
            ' other table, every key value is passed directly and no parent row is looked up.
            Dim columnValuesArray() As Object = New Object() {LocationCode, SiteID, ClientID, Extension, TimeBandTypeID, ObretroPrefix, Unit, Rate, CreatedBy, DateCreated, UpdatedBy, LastUpdated, NationalServiceID, Sequence, Interval}
            rowtblExtensionNationalServiceCustomRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblExtensionNationalServiceCustomRateRow)
            Return rowtblExtensionNationalServiceCustomRateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocationCodeSiteIDClientIDExtensionNationalServiceIDTimeBandTypeIDObretroPrefixSequence(ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String, ByVal Sequence As Integer) As tblExtensionNationalServiceCustomRateRow
            ' The key order here puts NationalServiceID before TimeBandTypeID and ends with
            ' Sequence. That differs from the Add overload's parameter order, so values cannot be
            ' reused positionally between the two calls.
            Return CType(Me.Rows.Find(New Object() {LocationCode, SiteID, ClientID, Extension, NationalServiceID, TimeBandTypeID, ObretroPrefix, Sequence}),tblExtensionNationalServiceCustomRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblExtensionNationalServiceCustomRateDataTable = CType(MyBase.Clone,tblExtensionNationalServiceCustomRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblExtensionNationalServiceCustomRateDataTable
        End Function
        
    End Class
    
End Class
