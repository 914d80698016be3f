Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNumberPlanViewDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Rebinds the fields by name. Each name must match the one used in InitClass, or the
            ' field stays Nothing after Clone or deserialization.
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnRegionPrefix = MyBase.Columns("RegionPrefix")
            Me.columnISOCountryCode = MyBase.Columns("ISOCountryCode")
            Me.columnISOCountryName = MyBase.Columns("ISOCountryName")
            Me.columnAreaPrefix = MyBase.Columns("AreaPrefix")
            Me.columnAreaID = MyBase.Columns("AreaID")
            Me.columnAreaName = MyBase.Columns("AreaName")
            Me.columnNationalPrefix = MyBase.Columns("NationalPrefix")
            Me.columnNationalPrefixName = MyBase.Columns("NationalPrefixName")
            Me.columnNationalServicePrefix = MyBase.Columns("NationalServicePrefix")
            Me.columnNationalServiceName = MyBase.Columns("NationalServiceName")
            Me.columnLocationServicePrefix = MyBase.Columns("LocationServicePrefix")
            Me.columnLocationServiceName = MyBase.Columns("LocationServiceName")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnBillingTypeName = MyBase.Columns("BillingTypeName")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnPrefixType = MyBase.Columns("PrefixType")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnRegionAreaPrefix = MyBase.Columns("RegionAreaPrefix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The column order here sets the ordinals. AreaID and BillingTypeID are the only
            ' Integer columns, and all the others hold strings.
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnRegionPrefix = New Global.System.Data.DataColumn("RegionPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionPrefix)
            Me.columnISOCountryCode = New Global.System.Data.DataColumn("ISOCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryCode)
            Me.columnISOCountryName = New Global.System.Data.DataColumn("ISOCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryName)
            Me.columnAreaPrefix = New Global.System.Data.DataColumn("AreaPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaPrefix)
            Me.columnAreaID = New Global.System.Data.DataColumn("AreaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaID)
            Me.columnAreaName = New Global.System.Data.DataColumn("AreaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaName)
            Me.columnNationalPrefix = New Global.System.Data.DataColumn("NationalPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalPrefix)
            Me.columnNationalPrefixName = New Global.System.Data.DataColumn("NationalPrefixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalPrefixName)
            Me.columnNationalServicePrefix = New Global.System.Data.DataColumn("NationalServicePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalServicePrefix)
            Me.columnNationalServiceName = New Global.System.Data.DataColumn("NationalServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalServiceName)
            Me.columnLocationServicePrefix = New Global.System.Data.DataColumn("LocationServicePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationServicePrefix)
            Me.columnLocationServiceName = New Global.System.Data.DataColumn("LocationServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationServiceName)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
            Me.columnBillingTypeName = New Global.System.Data.DataColumn("BillingTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeName)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnPrefixType = New Global.System.Data.DataColumn("PrefixType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefixType)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnRegionAreaPrefix = New Global.System.Data.DataColumn("RegionAreaPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionAreaPrefix)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblNumberPlanViewRow() As tblNumberPlanViewRow
            Return CType(Me.NewRow,tblNumberPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNumberPlanViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNumberPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first, and then the typed event is raised with the row cast to
            ' the typed row.
            RaiseEvent tblNumberPlanViewRowChanged(Me, New tblNumberPlanViewRowChangeEvent(CType(e.Row,tblNumberPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNumberPlanViewRowChanging(Me, New tblNumberPlanViewRowChangeEvent(CType(e.Row,tblNumberPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNumberPlanViewRowDeleted(Me, New tblNumberPlanViewRowChangeEvent(CType(e.Row,tblNumberPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNumberPlanViewRowDeleting(Me, New tblNumberPlanViewRowChangeEvent(CType(e.Row,tblNumberPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblNumberPlanViewRow(ByVal row As tblNumberPlanViewRow)
            ' Rows.Remove takes the row out at once, so no Deleted state is left for an adapter to
            ' send back.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XmlSchemaProviderAttribute requests when this table is
            ' serialized on its own. It also makes sure the full data set schema is present in xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set is created only to read its namespace and serializable schema.
            Dim ds As CBSDataSetView = New CBSDataSetView()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows any number of XML Schema elements, from zero to unbounded,
            ' because Decimal.MaxValue stands for unbounded. Lax processing validates them only
            ' where a declaration is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard is required exactly once, since MaxOccurs keeps its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing this attribute to the data set namespace and the next one to the class name
            ' ties the exported type to this table. The tableTypeName string must be kept in step
            ' if the class is renamed.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNumberPlanViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only add the data set schema to the set if no schema with the same target namespace
            ' serializes to identical bytes. This stops the same schema from being registered
            ' twice when several typed tables from this data set export schemas into one set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Reset to empty before each write so bytes from the previous candidate
                        ' schema cannot remain past the new length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first so the byte loop only runs on candidates
                        ' that could match. Because the lengths are equal, both streams reach
                        ' their end together.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte. The loop body is empty on
                            ' purpose, since the ReadByte calls in the condition do the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The position reaches the end only when every byte matched, so an
                            ' identical schema is already present and the type is returned without
                            ' adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every path, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent or no existing schema matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub tblNumberPlanViewDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.ISOCountryCodeColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblInternationalCountryPrefixViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRegionPrefix As Global.System.Data.DataColumn
        
        Private columnAreaPrefix As Global.System.Data.DataColumn
        
        Private columnISOCountryCode As Global.System.Data.DataColumn
        
        Private columnISOCountryName As Global.System.Data.DataColumn
        
        Private columnAreaID As Global.System.Data.DataColumn
        
        Private columnAreaName As Global.System.Data.DataColumn
        
        Private columnBillingTypeID As Global.System.Data.DataColumn
        
        Private columnBillingTypeName As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnRegionAreaPrefix As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The table name is set before the columns are built. BeginInit and EndInit bracket
            ' column creation so the table treats it as one initialization.
            MyBase.New
            Me.TableName = "tblInternationalCountryPrefixView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Properties are copied only where they differ from the owning data set, so the
            ' unchanged ones keep following the data set. The table must belong to a DataSet, or
            ' these reads throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, not by instance.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' This constructor does not call InitClass, so no columns are created and the column
            ' fields stay Nothing here.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then reattaches the typed fields to them.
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
        Public ReadOnly Property AreaPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISOCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISOCountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOCountryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionAreaPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionAreaPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so this can
                ' be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInternationalCountryPrefixViewRow
            Get
                ' An index outside 0 to Count minus 1 throws from Rows.
                Return CType(Me.Rows(index),tblInternationalCountryPrefixViewRow)
            End Get
        End Property
        
        Public Event tblInternationalCountryPrefixViewRowChanging As tblInternationalCountryPrefixViewRowChangeEventHandler
        
        Public Event tblInternationalCountryPrefixViewRowChanged As tblInternationalCountryPrefixViewRowChangeEventHandler
        
        Public Event tblInternationalCountryPrefixViewRowDeleting As tblInternationalCountryPrefixViewRowChangeEventHandler
        
        Public Event tblInternationalCountryPrefixViewRowDeleted As tblInternationalCountryPrefixViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblInternationalCountryPrefixViewRow(ByVal row As tblInternationalCountryPrefixViewRow)
            ' Rows.Add throws if the row already belongs to a table. The row should come from
            ' NewtblInternationalCountryPrefixViewRow on this table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblInternationalCountryPrefixViewRow(ByVal RegionPrefix As String, ByVal AreaPrefix As String, ByVal ISOCountryCode As String, ByVal ISOCountryName As String, ByVal AreaID As Integer, ByVal AreaName As String, ByVal BillingTypeID As Integer, ByVal BillingTypeName As String, ByVal Destination As String, ByVal RegionAreaPrefix As String) As tblInternationalCountryPrefixViewRow
            Dim rowtblInternationalCountryPrefixViewRow As tblInternationalCountryPrefixViewRow = CType(Me.NewRow,tblInternationalCountryPrefixViewRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' values by position. AreaID and BillingTypeID are Integer parameters, so this
            ' overload cannot leave them as DBNull.
            Dim columnValuesArray() As Object = New Object() {RegionPrefix, AreaPrefix, ISOCountryCode, ISOCountryName, AreaID, AreaName, BillingTypeID, BillingTypeName, Destination, RegionAreaPrefix}
            rowtblInternationalCountryPrefixViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInternationalCountryPrefixViewRow)
            Return rowtblInternationalCountryPrefixViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumeration includes rows marked Deleted. Reading their current values throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone gets its new table from CreateInstance, so the cast to this type
            ' holds. The cloned columns are new objects, so the fields must be rebound.
            Dim cln As tblInternationalCountryPrefixViewDataTable = CType(MyBase.Clone,tblInternationalCountryPrefixViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone depends on this override to produce this typed table rather than a plain
            ' DataTable.
            Return New tblInternationalCountryPrefixViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Rebinds the typed column fields by name from the columns already in the collection.
            ' Clone and the serialization constructor need this because they fill the columns
            ' without setting these fields. A name that is missing leaves its field Nothing, so
            ' names here must match those in InitClass.
            Me.columnRegionPrefix = MyBase.Columns("RegionPrefix")
            Me.columnAreaPrefix = MyBase.Columns("AreaPrefix")
            Me.columnISOCountryCode = MyBase.Columns("ISOCountryCode")
            Me.columnISOCountryName = MyBase.Columns("ISOCountryName")
            Me.columnAreaID = MyBase.Columns("AreaID")
            Me.columnAreaName = MyBase.Columns("AreaName")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnBillingTypeName = MyBase.Columns("BillingTypeName")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnRegionAreaPrefix = MyBase.Columns("RegionAreaPrefix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinals. The
            ' AddtblInternationalCountryPrefixViewRow overload assigns its values positionally
            ' through ItemArray, so reordering here breaks that mapping.
            Me.columnRegionPrefix = New Global.System.Data.DataColumn("RegionPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionPrefix)
            Me.columnAreaPrefix = New Global.System.Data.DataColumn("AreaPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaPrefix)
            Me.columnISOCountryCode = New Global.System.Data.DataColumn("ISOCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryCode)
            Me.columnISOCountryName = New Global.System.Data.DataColumn("ISOCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryName)
            Me.columnAreaID = New Global.System.Data.DataColumn("AreaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaID)
            Me.columnAreaName = New Global.System.Data.DataColumn("AreaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaName)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
            Me.columnBillingTypeName = New Global.System.Data.DataColumn("BillingTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeName)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnRegionAreaPrefix = New Global.System.Data.DataColumn("RegionAreaPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionAreaPrefix)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblInternationalCountryPrefixViewRow() As tblInternationalCountryPrefixViewRow
            ' The new row has this table's schema but is detached until it is passed to an Add
            ' method.
            Return CType(Me.NewRow,tblInternationalCountryPrefixViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates comes through here, which is why the casts to the typed
            ' row in the row event methods hold.
            Return New tblInternationalCountryPrefixViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds row arrays, so it must match the type
            ' created in NewRowFromBuilder.
            Return GetType(tblInternationalCountryPrefixViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so untyped DataTable listeners see the change before the
            ' typed event is raised.
            MyBase.OnRowChanged(e)
            RaiseEvent tblInternationalCountryPrefixViewRowChanged(Me, New tblInternationalCountryPrefixViewRowChangeEvent(CType(e.Row,tblInternationalCountryPrefixViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a handler here cancels
            ' the change.
            MyBase.OnRowChanging(e)
            RaiseEvent tblInternationalCountryPrefixViewRowChanging(Me, New tblInternationalCountryPrefixViewRowChangeEvent(CType(e.Row,tblInternationalCountryPrefixViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblInternationalCountryPrefixViewRowDeleted(Me, New tblInternationalCountryPrefixViewRowChangeEvent(CType(e.Row,tblInternationalCountryPrefixViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent tblInternationalCountryPrefixViewRowDeleting(Me, New tblInternationalCountryPrefixViewRowChangeEvent(CType(e.Row,tblInternationalCountryPrefixViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblInternationalCountryPrefixViewRow(ByVal row As tblInternationalCountryPrefixViewRow)
            ' Rows.Remove takes the row out immediately, as Delete followed by AcceptChanges does.
            ' No Deleted row is left to be sent back as a delete.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
