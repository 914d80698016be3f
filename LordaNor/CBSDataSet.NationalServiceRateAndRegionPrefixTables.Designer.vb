Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNationalServiceRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblNationalServiceRateRowChanged As tblNationalServiceRateRowChangeEventHandler
        
        Public Event tblNationalServiceRateRowDeleting As tblNationalServiceRateRowChangeEventHandler
        
        Public Event tblNationalServiceRateRowDeleted As tblNationalServiceRateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblNationalServiceRateRow(ByVal row As tblNationalServiceRateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblNationalServiceRateRow(ByVal parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblNationalServiceRate As view_CYRETRAStblLocationRow, ByVal parenttblNationalServiceRowByFK_tblNationalService_tblNationalServiceRate As tblNationalServiceRow, ByVal parenttblTimeBandTypeRowByFK_tblTimeBandType_tblNationalServiceRate As tblTimeBandTypeRow, ByVal parenttblObretroPrefixRowBytblObretroPrefix_tblNationalServiceRate As tblObretroPrefixRow, ByVal CapAmount As Decimal, ByVal Unit As Integer, ByVal Rate As Decimal, ByVal ConnectionFee As Decimal, ByVal IsActive As Boolean, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date) As tblNationalServiceRateRow
            Dim rowtblNationalServiceRateRow As tblNationalServiceRateRow = CType(Me.NewRow,tblNationalServiceRateRow)
            ' The array order must match the column order in InitClass. The four key slots start
            ' as Nothing and are filled from the parent rows below.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, CapAmount, Unit, Rate, ConnectionFee, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated}
            ' Each key value is read from column 0 of its parent row. A parent passed as Nothing
            ' leaves that key column unset, and the column's not-null rule rejects the row when it
            ' is added.
            If (Not (parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblNationalServiceRate) Is Nothing) Then
                columnValuesArray(0) = parentview_CYRETRAStblLocationRowByview_CYRETRAStblLocation_tblNationalServiceRate(0)
            End If
            If (Not (parenttblNationalServiceRowByFK_tblNationalService_tblNationalServiceRate) Is Nothing) Then
                columnValuesArray(1) = parenttblNationalServiceRowByFK_tblNationalService_tblNationalServiceRate(0)
            End If
            If (Not (parenttblTimeBandTypeRowByFK_tblTimeBandType_tblNationalServiceRate) Is Nothing) Then
                columnValuesArray(2) = parenttblTimeBandTypeRowByFK_tblTimeBandType_tblNationalServiceRate(0)
            End If
            If (Not (parenttblObretroPrefixRowBytblObretroPrefix_tblNationalServiceRate) Is Nothing) Then
                columnValuesArray(3) = parenttblObretroPrefixRowBytblObretroPrefix_tblNationalServiceRate(0)
            End If
            ' The whole row is set at once before Rows.Add, so the not-null and unique checks run
            ' only on the completed row.
            rowtblNationalServiceRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNationalServiceRateRow)
            Return rowtblNationalServiceRateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocationCodeNationalServiceIDTimeBandTypeIDObretroPrefix(ByVal LocationCode As String, ByVal NationalServiceID As Integer, ByVal TimeBandTypeID As Integer, ByVal ObretroPrefix As String) As tblNationalServiceRateRow
            Return CType(Me.Rows.Find(New Object() {LocationCode, NationalServiceID, TimeBandTypeID, ObretroPrefix}),tblNationalServiceRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNationalServiceRateDataTable = CType(MyBase.Clone,tblNationalServiceRateDataTable)
            ' The column fields are bound again by name to the clone's own columns; without this
            ' they would not point at the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNationalServiceRateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so renaming a column in InitClass without changing it
            ' here leaves the field as Nothing.
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnNationalServiceID = MyBase.Columns("NationalServiceID")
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
            Me.columnNationalServiceID = New Global.System.Data.DataColumn("NationalServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalServiceID)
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
            ' The True argument makes these four columns the primary key, so no two rows may share
            ' the same location, service, time band and prefix. Find depends on this key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnNationalServiceID, Me.columnTimeBandTypeID, Me.columnObretroPrefix}, true))
            Me.columnLocationCode.AllowDBNull = false
            ' String columns reject longer values, so a location code such as "ABCD" (4
            ' characters) fails here. The prefix limit is 5 and the audit names are limited to 50.
            Me.columnLocationCode.MaxLength = 3
            Me.columnNationalServiceID.AllowDBNull = false
            Me.columnTimeBandTypeID.AllowDBNull = false
            Me.columnObretroPrefix.AllowDBNull = false
            Me.columnObretroPrefix.MaxLength = 5
            ' CapAmount is the only rate field left nullable. Unit, Rate and ConnectionFee are
            ' required.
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
        Public Function NewtblNationalServiceRateRow() As tblNationalServiceRateRow
            ' The new row is detached. It does not join the table until it is passed to
            ' AddtblNationalServiceRateRow.
            Return CType(Me.NewRow,tblNationalServiceRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes NewRow build typed rows, which the CType casts in the Add and
            ' New methods rely on.
            Return New tblNationalServiceRateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNationalServiceRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, and then the typed event passes the row already cast to
            ' tblNationalServiceRateRow.
            MyBase.OnRowChanged(e)
            RaiseEvent tblNationalServiceRateRowChanged(Me, New tblNationalServiceRateRowChangeEvent(CType(e.Row,tblNationalServiceRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNationalServiceRateRowChanging(Me, New tblNationalServiceRateRowChangeEvent(CType(e.Row,tblNationalServiceRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNationalServiceRateRowDeleted(Me, New tblNationalServiceRateRowChangeEvent(CType(e.Row,tblNationalServiceRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNationalServiceRateRowDeleting(Me, New tblNationalServiceRateRowChangeEvent(CType(e.Row,tblNationalServiceRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblNationalServiceRateRow(ByVal row As tblNationalServiceRateRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it deleted,
            ' so no delete is left to send back to the database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set is built here only to read its Namespace and its serializable schema.
            Dim ds As CBSDataSet = New CBSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the XML Schema content appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element from the diffgram namespace must be present.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the data set's namespace, so the table type is
            ' tied to this data set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This name must match the class name, because readers use it to pick the typed table.
            attribute2.FixedValue = "tblNationalServiceRateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace are compared; if
            ' there are none, the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so bytes from an earlier
                        ' schema never stay behind for the next comparison; s1 is written once and
                        ' only rewound.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing leaves each one positioned
                            ' at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares the two serialized schemas byte by byte and stops at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' reused and dsSchema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched, so the set gains this data set's schema
            ' exactly once per call.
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
    Partial Public Class tblRegionPrefixDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRegionPrefix As Global.System.Data.DataColumn
        
        Private columnISOCountryCode As Global.System.Data.DataColumn
        
        Private columnBillingTypeID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnUpdatedBy As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, and the columns are added between BeginInit
            ' and EndInit.
            Me.TableName = "tblRegionPrefix"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table must belong to a DataSet, because its settings are compared with
            ' table.DataSet. CaseSensitive, Locale and Namespace are copied only when they differ,
            ' so otherwise they still come from the data set.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISOCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRegionPrefixRow
            Get
                ' The index is passed straight to Rows, so an index outside 0 to Count - 1 throws
                ' there.
                Return CType(Me.Rows(index),tblRegionPrefixRow)
            End Get
        End Property
        
        Public Event tblRegionPrefixRowChanging As tblRegionPrefixRowChangeEventHandler
        
        Public Event tblRegionPrefixRowChanged As tblRegionPrefixRowChangeEventHandler
        
        Public Event tblRegionPrefixRowDeleting As tblRegionPrefixRowChangeEventHandler
        
        Public Event tblRegionPrefixRowDeleted As tblRegionPrefixRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblRegionPrefixRow(ByVal row As tblRegionPrefixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblRegionPrefixRow(ByVal RegionPrefix As String, ByVal ISOCountryCode As String, ByVal parenttblBillingTypeRowByFK_tblBillingType_tblRegionPrefix As tblBillingTypeRow, ByVal IsActive As Boolean, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date) As tblRegionPrefixRow
            Dim rowtblRegionPrefixRow As tblRegionPrefixRow = CType(Me.NewRow,tblRegionPrefixRow)
            ' The array follows the InitClass column order. The BillingTypeID slot is filled from
            ' column 0 of the parent billing type row, and a parent of Nothing leaves this
            ' required column unset.
            Dim columnValuesArray() As Object = New Object() {RegionPrefix, ISOCountryCode, Nothing, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated}
            If (Not (parenttblBillingTypeRowByFK_tblBillingType_tblRegionPrefix) Is Nothing) Then
                columnValuesArray(2) = parenttblBillingTypeRowByFK_tblBillingType_tblRegionPrefix(0)
            End If
            rowtblRegionPrefixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRegionPrefixRow)
            Return rowtblRegionPrefixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRegionPrefix(ByVal RegionPrefix As String) As tblRegionPrefixRow
            ' RegionPrefix is the only key column, so a single value is enough. Returns Nothing
            ' when no row has that prefix.
            Return CType(Me.Rows.Find(New Object() {RegionPrefix}),tblRegionPrefixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRegionPrefixDataTable = CType(MyBase.Clone,tblRegionPrefixDataTable)
            ' The field references are bound again to the clone's columns, as in the rate table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRegionPrefixDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRegionPrefix = MyBase.Columns("RegionPrefix")
            Me.columnISOCountryCode = MyBase.Columns("ISOCountryCode")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRegionPrefix = New Global.System.Data.DataColumn("RegionPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionPrefix)
            Me.columnISOCountryCode = New Global.System.Data.DataColumn("ISOCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryCode)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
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
            ' The True argument makes RegionPrefix the primary key that FindByRegionPrefix depends
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRegionPrefix}, true))
            Me.columnRegionPrefix.AllowDBNull = false
            ' Duplicate region prefixes are rejected as soon as a row is added or changed.
            Me.columnRegionPrefix.Unique = true
            ' Prefixes can be at most 7 characters, and country codes at most 2.
            Me.columnRegionPrefix.MaxLength = 7
            ' ISOCountryCode may be null because it is the only column here without AllowDBNull
            ' set to False.
            Me.columnISOCountryCode.MaxLength = 2
            Me.columnBillingTypeID.AllowDBNull = false
            Me.columnIsActive.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnCreatedBy.MaxLength = 50
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnUpdatedBy.MaxLength = 50
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblRegionPrefixRow() As tblRegionPrefixRow
            Return CType(Me.NewRow,tblRegionPrefixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow therefore returns tblRegionPrefixRow, which the cast in NewtblRegionPrefixRow
            ' depends on.
            Return New tblRegionPrefixRow(builder)
        End Function
        
    End Class
    
End Class
