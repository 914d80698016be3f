Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInternationalDialPrefixDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInternationalDialPrefix"
            ' InitClass runs inside BeginInit/EndInit so the columns, key and column rules are
            ' applied as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning DataSet, so otherwise
            ' this table keeps inheriting the DataSet's value. The source table must belong to a
            ' DataSet, because table.DataSet is read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, not by reference.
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
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars only rebinds the cached fields by name, and calling InitClass here would
            ' add the columns a second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so it can
                ' exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInternationalDialPrefixRow
            Get
                ' An index outside 0 to Count - 1 throws. The cast holds because NewRowFromBuilder
                ' makes every row in this table a tblInternationalDialPrefixRow.
                Return CType(Me.Rows(index),tblInternationalDialPrefixRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblInternationalDialPrefixRow(ByVal row As tblInternationalDialPrefixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblInternationalDialPrefixRow(ByVal Prefix As String, ByVal parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_tblInternationalDialPrefix As view_CYRETRAStblCountryRow, ByVal Description As String, ByVal IsActive As Boolean, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date) As tblInternationalDialPrefixRow
            Dim rowtblInternationalDialPrefixRow As tblInternationalDialPrefixRow = CType(Me.NewRow,tblInternationalDialPrefixRow)
            ' The value order must match the column order in InitClass: Prefix, CountryCode,
            ' Description, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated. Slot 1 is
            ' CountryCode.
            Dim columnValuesArray() As Object = New Object() {Prefix, Nothing, Description, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated}
            ' CountryCode is taken from column 0 of the parent country row. With no parent, the
            ' slot stays Nothing and the column gets no value. CountryCode does not allow nulls,
            ' so Rows.Add then rejects the row.
            If (Not (parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_tblInternationalDialPrefix) Is Nothing) Then
                columnValuesArray(1) = parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_tblInternationalDialPrefix(0)
            End If
            ' Assigning the whole ItemArray checks types and MaxLength per column. For example, a
            ' 6-character Prefix throws here before the row is added.
            rowtblInternationalDialPrefixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInternationalDialPrefixRow)
            Return rowtblInternationalDialPrefixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPrefixCountryCode(ByVal Prefix As String, ByVal CountryCode As String) As tblInternationalDialPrefixRow
            ' The key values must be passed in the key's column order, Prefix then CountryCode.
            ' The method returns Nothing when no row matches. The same Prefix can exist once per
            ' CountryCode.
            Return CType(Me.Rows.Find(New Object() {Prefix, CountryCode}),tblInternationalDialPrefixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator also yields rows marked Deleted, and reading their fields throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema, but the
            ' copy's cached column fields start as Nothing until InitVars runs.
            Dim cln As tblInternationalDialPrefixDataTable = CType(MyBase.Clone,tblInternationalDialPrefixDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this, so copies are this typed table and not a plain
            ' DataTable.
            Return New tblInternationalDialPrefixDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A column renamed in InitClass must be renamed here
            ' too, or the field becomes Nothing.
            Me.columnPrefix = MyBase.Columns("Prefix")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefix)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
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
            ' The final True makes Prefix plus CountryCode the primary key. Adding a second row
            ' with the same pair throws a ConstraintException, and Rows.Find depends on this key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrefix, Me.columnCountryCode}, true))
            ' Only Description may be null. Every other column must be filled before the row can
            ' be added.
            Me.columnPrefix.AllowDBNull = false
            ' Strings longer than MaxLength are rejected when assigned: Prefix up to 5,
            ' CountryCode 2, Description 250, CreatedBy and UpdatedBy 50 characters.
            Me.columnPrefix.MaxLength = 5
            Me.columnCountryCode.AllowDBNull = false
            Me.columnCountryCode.MaxLength = 2
            Me.columnDescription.MaxLength = 250
            Me.columnIsActive.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnCreatedBy.MaxLength = 50
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnUpdatedBy.MaxLength = 50
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblInternationalDialPrefixRow() As tblInternationalDialPrefixRow
            ' The new row is detached and must be added with AddtblInternationalDialPrefixRow
            ' before it counts toward Count, Find or the key check.
            Return CType(Me.NewRow,tblInternationalDialPrefixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created by this table goes through here, which is what makes the typed
            ' casts in Item and the events valid.
            Return New tblInternationalDialPrefixRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInternationalDialPrefixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the row already
            ' cast to the typed row class.
            MyBase.OnRowChanged(e)
            RaiseEvent tblInternationalDialPrefixRowChanged(Me, New tblInternationalDialPrefixRowChangeEvent(CType(e.Row,tblInternationalDialPrefixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblInternationalDialPrefixRowChanging(Me, New tblInternationalDialPrefixRowChangeEvent(CType(e.Row,tblInternationalDialPrefixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblInternationalDialPrefixRowDeleted(Me, New tblInternationalDialPrefixRowChangeEvent(CType(e.Row,tblInternationalDialPrefixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblInternationalDialPrefixRowDeleting(Me, New tblInternationalDialPrefixRowChangeEvent(CType(e.Row,tblInternationalDialPrefixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblInternationalDialPrefixRow(ByVal row As tblInternationalDialPrefixRow)
            ' Rows.Remove takes the row out immediately instead of marking it Deleted. The removal
            ' is then not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This builds the XML schema type for this table: any number of XML Schema elements,
            ' then one diffgram element. Two fixed attributes name the DataSet namespace and this
            ' table's type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CBSDataSet = New CBSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows the schema elements to occur any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 means exactly one diffgram element is required, since MaxOccurs is left
            ' at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This name must match the class name so the typed table can be resolved from the
            ' schema.
            attribute2.FixedValue = "tblInternationalDialPrefixDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to the set once. If a schema with the same target
            ' namespace is already there, it is compared byte for byte with the one built here.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and holds the DataSet schema for every comparison below.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier schema
                        ' cannot remain past the new length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is compared first, so byte comparison runs only for schemas of
                        ' equal serialized size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The position check comes before the read, so the loop stops at the
                            ' end of s1. If it ends with Position equal to Length, every byte
                            ' matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so only the type is
                                ' returned and nothing is added.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when Write throws or the method returns early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema exists for the namespace, or when every schema for it
            ' differs in length or content.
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
    Partial Public Class view_CYRETRAStblCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These cached column references are set by InitClass for a new table, or by InitVars for
        ''' a deserialized or cloned table.
        ''' </summary>
        Private columnCityCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_CYRETRAStblCity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where they differ from the owning DataSet. The source table
            ' must belong to a DataSet.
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
            ' The base constructor restores the columns. InitVars only rebinds the cached fields
            ' by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows marked Deleted are included until AcceptChanges runs.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_CYRETRAStblCityRow
            Get
                Return CType(Me.Rows(index),view_CYRETRAStblCityRow)
            End Get
        End Property
        
        Public Event view_CYRETRAStblCityRowChanging As view_CYRETRAStblCityRowChangeEventHandler
        
        Public Event view_CYRETRAStblCityRowChanged As view_CYRETRAStblCityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_CYRETRAStblCityRow(ByVal row As view_CYRETRAStblCityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_CYRETRAStblCityRow(ByVal CityCode As String, ByVal Description As String, ByVal parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_view_CYRETRAStblCity As view_CYRETRAStblCountryRow) As view_CYRETRAStblCityRow
            Dim rowview_CYRETRAStblCityRow As view_CYRETRAStblCityRow = CType(Me.NewRow,view_CYRETRAStblCityRow)
            ' The value order must match InitClass: CityCode, Description, CountryCode. Slot 2 is
            ' CountryCode.
            Dim columnValuesArray() As Object = New Object() {CityCode, Description, Nothing}
            ' CountryCode is copied from column 0 of the parent country row. Without a parent it
            ' stays unset, and the non-null CountryCode column makes Rows.Add reject the row.
            If (Not (parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_view_CYRETRAStblCity) Is Nothing) Then
                columnValuesArray(2) = parentview_CYRETRAStblCountryRowByview_CYRETRAStblCountry_view_CYRETRAStblCity(0)
            End If
            rowview_CYRETRAStblCityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_CYRETRAStblCityRow)
            Return rowview_CYRETRAStblCityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCityCode(ByVal CityCode As String) As view_CYRETRAStblCityRow
            ' The method returns Nothing when no city has this code.
            Return CType(Me.Rows.Find(New Object() {CityCode}),view_CYRETRAStblCityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_CYRETRAStblCityDataTable = CType(MyBase.Clone,view_CYRETRAStblCityDataTable)
            ' The clone's cached column fields stay Nothing until InitVars rebinds them.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_CYRETRAStblCityDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name and must match the names used in InitClass.
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCityCode = New Global.System.Data.DataColumn("CityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            ' CityCode alone is the primary key, so each city code can occur only once in the
            ' table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCityCode}, true))
            Me.columnCityCode.AllowDBNull = false
            Me.columnCityCode.Unique = true
            ' CityCode holds up to 4 characters, Description up to 50 and CountryCode exactly up
            ' to 2. Only Description may be null.
            Me.columnCityCode.MaxLength = 4
            Me.columnDescription.MaxLength = 50
            Me.columnCountryCode.AllowDBNull = false
            Me.columnCountryCode.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_CYRETRAStblCityRow() As view_CYRETRAStblCityRow
            ' The row is detached until it is passed to Addview_CYRETRAStblCityRow.
            Return CType(Me.NewRow,view_CYRETRAStblCityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_CYRETRAStblCityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_CYRETRAStblCityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs before the typed event, which receives the row cast to
            ' view_CYRETRAStblCityRow.
            MyBase.OnRowChanged(e)
            RaiseEvent view_CYRETRAStblCityRowChanged(Me, New view_CYRETRAStblCityRowChangeEvent(CType(e.Row,view_CYRETRAStblCityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_CYRETRAStblCityRowChanging(Me, New view_CYRETRAStblCityRowChangeEvent(CType(e.Row,view_CYRETRAStblCityRow), e.Action))
        End Sub
        
    End Class
    
End Class
