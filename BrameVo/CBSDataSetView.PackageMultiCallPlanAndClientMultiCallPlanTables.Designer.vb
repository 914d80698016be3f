Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPackageMultiCallPlanViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed row events are raised after the base DataTable events, from the OnRow overrides
        ''' below.
        ''' </summary>
        Public Event tblPackageMultiCallPlanViewRowChanged As tblPackageMultiCallPlanViewRowChangeEventHandler
        
        Public Event tblPackageMultiCallPlanViewRowDeleting As tblPackageMultiCallPlanViewRowChangeEventHandler
        
        Public Event tblPackageMultiCallPlanViewRowDeleted As tblPackageMultiCallPlanViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPackageMultiCallPlanViewRow(ByVal row As tblPackageMultiCallPlanViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPackageMultiCallPlanViewRow( _
                    ByVal LocationCode As String,  _
                    ByVal PackageID As Integer,  _
                    ByVal LocationDesc As String,  _
                    ByVal ChargeAmount As Decimal,  _
                    ByVal Duration As Integer,  _
                    ByVal PackageName As String) As tblPackageMultiCallPlanViewRow
            Dim rowtblPackageMultiCallPlanViewRow As tblPackageMultiCallPlanViewRow = CType(Me.NewRow,tblPackageMultiCallPlanViewRow)
            ' Values are assigned by position, so this array must follow the column order in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {LocationCode, PackageID, LocationDesc, ChargeAmount, Duration, PackageName}
            rowtblPackageMultiCallPlanViewRow.ItemArray = columnValuesArray
            ' Constraint, null and length checks run when the row is added, so a bad value throws
            ' here and the row is not added.
            Me.Rows.Add(rowtblPackageMultiCallPlanViewRow)
            Return rowtblPackageMultiCallPlanViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection as untyped objects, including rows whose RowState is
            ' Deleted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPackageMultiCallPlanViewDataTable = CType(MyBase.Clone,tblPackageMultiCallPlanViewDataTable)
            ' The clone has its own Columns collection, so InitVars points the column fields at
            ' the clone's columns by name.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPackageMultiCallPlanViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are found by name; if a column is renamed or missing, its field becomes
            ' Nothing and the matching accessor returns Nothing.
            Me.columnLocationCode = Me.Columns("LocationCode")
            Me.columnPackageID = Me.Columns("PackageID")
            Me.columnLocationDesc = Me.Columns("LocationDesc")
            Me.columnChargeAmount = Me.Columns("ChargeAmount")
            Me.columnDuration = Me.Columns("Duration")
            Me.columnPackageName = Me.Columns("PackageName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order that the ItemArray in
            ' AddtblPackageMultiCallPlanViewRow relies on. Reordering them here without reordering
            ' that array would put values into the wrong columns.
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocationCode)
            Me.columnPackageID = New Global.System.Data.DataColumn("PackageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPackageID)
            ' LocationDesc has neither AllowDBNull nor MaxLength set, so it may be null and has no
            ' length limit.
            Me.columnLocationDesc = New Global.System.Data.DataColumn("LocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocationDesc)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChargeAmount)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDuration)
            Me.columnPackageName = New Global.System.Data.DataColumn("PackageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPackageName)
            ' LocationCode and PackageID together must be unique, and the constraint is not a
            ' primary key. Rows ("ABC", 1) and ("ABC", 2) can both be added, but a second ("ABC",
            ' 1) makes Rows.Add throw a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnPackageID}, false))
            Me.columnLocationCode.AllowDBNull = false
            ' A value longer than MaxLength is rejected on assignment, so LocationCode accepts at
            ' most 3 characters and PackageName at most 100.
            Me.columnLocationCode.MaxLength = 3
            Me.columnPackageID.AllowDBNull = false
            Me.columnChargeAmount.AllowDBNull = false
            Me.columnDuration.AllowDBNull = false
            Me.columnPackageName.AllowDBNull = false
            Me.columnPackageName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPackageMultiCallPlanViewRow() As tblPackageMultiCallPlanViewRow
            Return CType(Me.NewRow,tblPackageMultiCallPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Rows created through NewRow are built here, and that is why the casts to the typed
            ' row in NewtblPackageMultiCallPlanViewRow and the Add method succeed.
            Return New tblPackageMultiCallPlanViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPackageMultiCallPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the general DataTable event fires before the typed
            ' one. e.Row is cast to the typed row, which holds because NewRowFromBuilder creates
            ' only that row type.
            MyBase.OnRowChanged(e)
            RaiseEvent tblPackageMultiCallPlanViewRowChanged(Me, New tblPackageMultiCallPlanViewRowChangeEvent(CType(e.Row,tblPackageMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPackageMultiCallPlanViewRowChanging(Me, New tblPackageMultiCallPlanViewRowChangeEvent(CType(e.Row,tblPackageMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPackageMultiCallPlanViewRowDeleted(Me, New tblPackageMultiCallPlanViewRowChangeEvent(CType(e.Row,tblPackageMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPackageMultiCallPlanViewRowDeleting(Me, New tblPackageMultiCallPlanViewRowChangeEvent(CType(e.Row,tblPackageMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPackageMultiCallPlanViewRow(ByVal row As tblPackageMultiCallPlanViewRow)
            ' Rows.Remove takes the row out of the collection instead of leaving a row marked
            ' Deleted, so no deletion remains to be sent on a later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called through XmlSchemaProviderAttribute to describe this table in XML serialization.
        ''' It adds the dataset schema to xs when needed and returns a type holding any XML Schema
        ''' content followed by one diffgram element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CBSDataSetView = New CBSDataSetView
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded elements from the XML Schema namespace, since Decimal.MaxValue is
            ' how XmlSchemaAny expresses an unbounded MaxOccurs.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, and no MaxOccurs is set.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attributes let a consumer recover the dataset namespace and the typed
            ' table class name from the schema alone.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPackageMultiCallPlanViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds a schema for this target namespace, each one is compared
            ' with dsSchema byte for byte, so the same dataset schema is not added twice when
            ' several typed tables share one web-service description.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Each candidate schema is written into the same stream, so its length is
                        ' reset first; otherwise bytes from the previous schema would remain and
                        ' inflate s2.Length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte scan only runs when the two serialized schemas have the same
                        ' length, so schemas of different size are skipped cheaply.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree; the loop ends
                            ' at the first differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the complex type is
                            ' returned without adding dsSchema. The Finally block still closes
                            ' both streams on this early return.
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
            ' Only reached when no schema in the set matched, including when the set has none for
            ' this target namespace.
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
    Partial Public Class tblClientMultiCallPlanViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Keyed by location and package like the package table, and additionally limited to one
        ''' row per site and one row per client.
        ''' </summary>
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnPackageID As Global.System.Data.DataColumn
        
        Private columnChargeAmount As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnSiteName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnPackageName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClientMultiCallPlanView"
            ' BeginInit and EndInit wrap the column and constraint setup so the table is fully
            ' built before it is used as initialized.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table must belong to a DataSet, because the DataSet's settings are read here. Case
            ' sensitivity, locale and namespace are copied only when they differ from the
            ' DataSet's, so otherwise they stay inherited.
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
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PackageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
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
        Public ReadOnly Property PackageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientMultiCallPlanViewRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),tblClientMultiCallPlanViewRow)
            End Get
        End Property
        
        Public Event tblClientMultiCallPlanViewRowChanging As tblClientMultiCallPlanViewRowChangeEventHandler
        
        Public Event tblClientMultiCallPlanViewRowChanged As tblClientMultiCallPlanViewRowChangeEventHandler
        
        Public Event tblClientMultiCallPlanViewRowDeleting As tblClientMultiCallPlanViewRowChangeEventHandler
        
        Public Event tblClientMultiCallPlanViewRowDeleted As tblClientMultiCallPlanViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblClientMultiCallPlanViewRow(ByVal row As tblClientMultiCallPlanViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblClientMultiCallPlanViewRow( _
                    ByVal LocationCode As String,  _
                    ByVal PackageID As Integer,  _
                    ByVal ChargeAmount As Decimal,  _
                    ByVal Duration As Integer,  _
                    ByVal SiteName As String,  _
                    ByVal CompanyName As String,  _
                    ByVal SiteID As String,  _
                    ByVal ClientID As String,  _
                    ByVal PackageName As String) As tblClientMultiCallPlanViewRow
            Dim rowtblClientMultiCallPlanViewRow As tblClientMultiCallPlanViewRow = CType(Me.NewRow,tblClientMultiCallPlanViewRow)
            ' Position-based like the package table: LocationCode, PackageID, ChargeAmount,
            ' Duration, SiteName, CompanyName, SiteID, ClientID, PackageName.
            Dim columnValuesArray() As Object = New Object() {LocationCode, PackageID, ChargeAmount, Duration, SiteName, CompanyName, SiteID, ClientID, PackageName}
            rowtblClientMultiCallPlanViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblClientMultiCallPlanViewRow)
            Return rowtblClientMultiCallPlanViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClientMultiCallPlanViewDataTable = CType(MyBase.Clone,tblClientMultiCallPlanViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClientMultiCallPlanViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLocationCode = Me.Columns("LocationCode")
            Me.columnPackageID = Me.Columns("PackageID")
            Me.columnChargeAmount = Me.Columns("ChargeAmount")
            Me.columnDuration = Me.Columns("Duration")
            Me.columnSiteName = Me.Columns("SiteName")
            Me.columnCompanyName = Me.Columns("CompanyName")
            Me.columnSiteID = Me.Columns("SiteID")
            Me.columnClientID = Me.Columns("ClientID")
            Me.columnPackageName = Me.Columns("PackageName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The column order here must match columnValuesArray in
            ' AddtblClientMultiCallPlanViewRow.
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocationCode)
            Me.columnPackageID = New Global.System.Data.DataColumn("PackageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPackageID)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChargeAmount)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDuration)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSiteName)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCompanyName)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClientID)
            Me.columnPackageName = New Global.System.Data.DataColumn("PackageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPackageName)
            ' Same composite key as the package table, and also not a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnPackageID}, false))
            ' SiteID on its own is unique, and so is ClientID below, so each site and each client
            ' can appear in at most one row here, whatever its location and package.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint12111", New Global.System.Data.DataColumn() {Me.columnSiteID}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.columnClientID}, false))
            Me.columnLocationCode.AllowDBNull = false
            ' Length limits here are 3 for LocationCode, 50 for SiteName, 100 for CompanyName and
            ' PackageName, 5 for SiteID and 20 for ClientID.
            Me.columnLocationCode.MaxLength = 3
            Me.columnPackageID.AllowDBNull = false
            Me.columnChargeAmount.AllowDBNull = false
            Me.columnDuration.AllowDBNull = false
            Me.columnSiteName.AllowDBNull = false
            Me.columnSiteName.MaxLength = 50
            ' CompanyName has a length limit but AllowDBNull is left true, so it is the only
            ' column of this table that may be null.
            Me.columnCompanyName.MaxLength = 100
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.Unique = true
            Me.columnSiteID.MaxLength = 5
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.Unique = true
            Me.columnClientID.MaxLength = 20
            Me.columnPackageName.AllowDBNull = false
            Me.columnPackageName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblClientMultiCallPlanViewRow() As tblClientMultiCallPlanViewRow
            Return CType(Me.NewRow,tblClientMultiCallPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClientMultiCallPlanViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientMultiCallPlanViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as the other handlers: base event first, then the typed event with e.Row
            ' cast to tblClientMultiCallPlanViewRow.
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientMultiCallPlanViewRowChanged(Me, New tblClientMultiCallPlanViewRowChangeEvent(CType(e.Row,tblClientMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientMultiCallPlanViewRowChanging(Me, New tblClientMultiCallPlanViewRowChangeEvent(CType(e.Row,tblClientMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientMultiCallPlanViewRowDeleted(Me, New tblClientMultiCallPlanViewRowChangeEvent(CType(e.Row,tblClientMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientMultiCallPlanViewRowDeleting(Me, New tblClientMultiCallPlanViewRowChangeEvent(CType(e.Row,tblClientMultiCallPlanViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblClientMultiCallPlanViewRow(ByVal row As tblClientMultiCallPlanViewRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
