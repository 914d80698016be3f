Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLocationGlobalDialDiscountViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblLocationGlobalDialDiscountViewRowDeleted As tblLocationGlobalDialDiscountViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddtblLocationGlobalDialDiscountViewRow(ByVal row As tblLocationGlobalDialDiscountViewRow)
            ' The row must be created by this table through NewRow or the typed New method. A row
            ' that already belongs to a table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddtblLocationGlobalDialDiscountViewRow(ByVal LocationCode As String, ByVal Rate As Decimal, ByVal Prefix As String) As tblLocationGlobalDialDiscountViewRow
            ' Row values are set through ItemArray before the row is added, so the constraints are
            ' checked once, when Rows.Add runs.
            Dim rowtblLocationGlobalDialDiscountViewRow As tblLocationGlobalDialDiscountViewRow = CType(Me.NewRow,tblLocationGlobalDialDiscountViewRow)
            ' The positions must match the column order in InitClass: LocationCode, Rate, Prefix.
            Dim columnValuesArray() As Object = New Object() {LocationCode, Rate, Prefix}
            rowtblLocationGlobalDialDiscountViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLocationGlobalDialDiscountViewRow)
            Return rowtblLocationGlobalDialDiscountViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumeration goes over Rows directly, so modifying the table while enumerating it
            ' breaks the enumeration.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLocationGlobalDialDiscountViewDataTable = CType(MyBase.Clone,tblLocationGlobalDialDiscountViewDataTable)
            ' The base Clone gives a new instance whose columns are not the ones this instance's
            ' fields point at. InitVars rebinds the typed column fields to the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This method must return this exact type. The base Clone and copy operations build
            ' their result through it, and the cast in Clone would fail on a plain DataTable.
            Return New tblLocationGlobalDialDiscountViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            ' Column lookups are by name. A renamed column yields Nothing here, and typed
            ' accessors that use it then fail.
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnPrefix = MyBase.Columns("Prefix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefix)
            ' The False argument means this pair is unique but is not a primary key, so this table
            ' offers no Find lookup. Adding a second row with the same LocationCode and Prefix
            ' raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnPrefix}, false))
            Me.columnLocationCode.AllowDBNull = false
            ' LocationCode holds at most 3 characters, so a value such as "ABCD" is rejected.
            ' Prefix, set below, holds at most 5.
            Me.columnLocationCode.MaxLength = 3
            ' In this table Rate is required. In the mark-up table Rate may be null.
            Me.columnRate.AllowDBNull = false
            Me.columnPrefix.AllowDBNull = false
            Me.columnPrefix.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewtblLocationGlobalDialDiscountViewRow() As tblLocationGlobalDialDiscountViewRow
            Return CType(Me.NewRow,tblLocationGlobalDialDiscountViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Because of this override, NewRow yields the typed row class, which the CType casts
            ' on NewRow rely on.
            Return New tblLocationGlobalDialDiscountViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The row type reported here must match the class that NewRowFromBuilder creates.
            Return GetType(tblLocationGlobalDialDiscountViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached, and e.Row is cast to the typed row.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLocationGlobalDialDiscountViewRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLocationGlobalDialDiscountViewRowChanged(Me, New tblLocationGlobalDialDiscountViewRowChangeEvent(CType(e.Row,tblLocationGlobalDialDiscountViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raising the event during the changing phase lets a handler throw and so cancel the
            ' change before it is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLocationGlobalDialDiscountViewRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLocationGlobalDialDiscountViewRowChanging(Me, New tblLocationGlobalDialDiscountViewRowChangeEvent(CType(e.Row,tblLocationGlobalDialDiscountViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' In the deleted phase the row is in the Deleted state, so reading its current values
            ' raises an exception. Only original values remain readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLocationGlobalDialDiscountViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLocationGlobalDialDiscountViewRowDeleted(Me, New tblLocationGlobalDialDiscountViewRowChangeEvent(CType(e.Row,tblLocationGlobalDialDiscountViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' During the deleting phase the row still holds its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLocationGlobalDialDiscountViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLocationGlobalDialDiscountViewRowDeleting(Me, New tblLocationGlobalDialDiscountViewRowChangeEvent(CType(e.Row,tblLocationGlobalDialDiscountViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemovetblLocationGlobalDialDiscountViewRow(ByVal row As tblLocationGlobalDialDiscountViewRow)
            ' The row is removed from the collection outright rather than marked as Deleted, so no
            ' deletion remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This DataSet is created only to supply its namespace and serializable schema.
            Dim ds As CBSDataSetView = New CBSDataSetView()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This allows any number of elements from the XML Schema namespace, from zero to
            ' unbounded, and validates them only when a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, with MinOccurs of 1. MaxOccurs keeps its
            ' default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the XML namespace attribute to the DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed table type name lets a reader map the XML back to this typed table class.
            attribute2.FixedValue = "tblLocationGlobalDialDiscountViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema is added to the set only when no schema already held for that target
            ' namespace is byte-for-byte identical to this one. Otherwise the same schema would be
            ' registered once per typed table that asks for it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated for each candidate schema so that bytes written for an
                        ' earlier candidate cannot pad out a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap pre-check. Streams of different sizes cannot
                        ' match, so they skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. Both streams advance together and
                            ' the loop stops at the first byte pair that differs. For example,
                            ' with two 1200-byte streams that differ at index 37, the loop exits
                            ' with s1.Position at 38, not 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The position reaches the length only when every byte matched. The
                            ' existing schema is reused and the method returns without adding a
                            ' duplicate.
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
            ' This is reached when the namespace is absent from the set or when no schema in it
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub tblLocationGlobalDialDiscountViewDataTable_tblLocationGlobalDialDiscountViewRowChanging(ByVal sender As Object, ByVal e As tblLocationGlobalDialDiscountViewRowChangeEvent) Handles Me.tblLocationGlobalDialDiscountViewRowChanging

        End Sub

        Private Sub tblLocationGlobalDialDiscountViewDataTable_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.RateColumn.ColumnName) Then
            End If

        End Sub

    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblClientBillingtypeMarkUpViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnLocationCode As Global.System.Data.DataColumn

        Private columnRate As Global.System.Data.DataColumn

        Private columnObretroPrefixName As Global.System.Data.DataColumn

        Private columnObretroPrefix As Global.System.Data.DataColumn

        Private columnBillingTypeName As Global.System.Data.DataColumn

        Private columnBillingTypeID As Global.System.Data.DataColumn

        Private columnClientID As Global.System.Data.DataColumn

        Private columnCompanyName As Global.System.Data.DataColumn

        Private columnSiteID As Global.System.Data.DataColumn

        Private columnSiteName As Global.System.Data.DataColumn

        Private columnClientCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblClientBillingtypeMarkUpView"
            ' Initialization is bracketed by BeginInit and EndInit so that the constraint and
            ' column settings made in InitClass are applied as one batch when EndInit runs.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' A setting is copied only when the source table overrides its DataSet's value, so
            ' inherited settings stay inherited. The source table must belong to a DataSet,
            ' because table.DataSet is dereferenced here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor rebuilds the columns from the serialized data, so only the
            ' field bindings are restored here. InitClass is not called, because it would add the
            ' columns a second time.
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property ObretroPrefixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefixName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property ObretroPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property BillingTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property BillingTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows in the Deleted state stay in the collection until AcceptChanges, so this
                ' count includes them.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientBillingtypeMarkUpViewRow
            Get
                ' An index outside 0 to Count minus 1 raises an exception. A Deleted row at a
                ' valid index is still returned.
                Return CType(Me.Rows(index), tblClientBillingtypeMarkUpViewRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event tblClientBillingtypeMarkUpViewRowChanging As tblClientBillingtypeMarkUpViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event tblClientBillingtypeMarkUpViewRowChanged As tblClientBillingtypeMarkUpViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event tblClientBillingtypeMarkUpViewRowDeleting As tblClientBillingtypeMarkUpViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event tblClientBillingtypeMarkUpViewRowDeleted As tblClientBillingtypeMarkUpViewRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Overloads Sub AddtblClientBillingtypeMarkUpViewRow(ByVal row As tblClientBillingtypeMarkUpViewRow)
            ' The row must come from this table's NewRow and must not already be attached to any
            ' table.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Overloads Function AddtblClientBillingtypeMarkUpViewRow(ByVal LocationCode As String, ByVal Rate As Decimal, ByVal ObretroPrefixName As String, ByVal ObretroPrefix As String, ByVal BillingTypeName As String, ByVal BillingTypeID As Integer, ByVal ClientID As String, ByVal CompanyName As String, ByVal SiteID As String, ByVal SiteName As String, ByVal ClientCode As String) As tblClientBillingtypeMarkUpViewRow
            Dim rowtblClientBillingtypeMarkUpViewRow As tblClientBillingtypeMarkUpViewRow = CType(Me.NewRow, tblClientBillingtypeMarkUpViewRow)
            ' The array order must follow the order in which InitClass adds the columns, because
            ' ItemArray assigns by position. BillingTypeID is at index 5, and an Integer placed
            ' elsewhere would be converted into or rejected by the wrong column.
            Dim columnValuesArray() As Object = New Object() {LocationCode, Rate, ObretroPrefixName, ObretroPrefix, BillingTypeName, BillingTypeID, ClientID, CompanyName, SiteID, SiteName, ClientCode}
            rowtblClientBillingtypeMarkUpViewRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the primary key and the non-null rules. A failure there leaves the
            ' new row detached.
            Me.Rows.Add(rowtblClientBillingtypeMarkUpViewRow)
            Return rowtblClientBillingtypeMarkUpViewRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Function FindByLocationCodeObretroPrefixBillingTypeIDClientIDSiteID(ByVal LocationCode As String, ByVal ObretroPrefix As String, ByVal BillingTypeID As Integer, ByVal ClientID As String, ByVal SiteID As String) As tblClientBillingtypeMarkUpViewRow
            ' The values must be passed in key order: LocationCode, ObretroPrefix, BillingTypeID,
            ' ClientID, SiteID. Passing them in another order looks up the wrong columns. When no
            ' row matches, the result is Nothing.
            Return CType(Me.Rows.Find(New Object() {LocationCode, ObretroPrefix, BillingTypeID, ClientID, SiteID}), tblClientBillingtypeMarkUpViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields the typed row objects in collection order, including rows in the
            ' Deleted state.
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClientBillingtypeMarkUpViewDataTable = CType(MyBase.Clone, tblClientBillingtypeMarkUpViewDataTable)
            ' The column fields are rebound to the clone's columns so that typed accessors on the
            ' clone never read the source table's columns.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClientBillingtypeMarkUpViewDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Friend Sub InitVars()
            ' Each field is bound by column name, so a name change here must match the name used
            ' in InitClass.
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnObretroPrefixName = MyBase.Columns("ObretroPrefixName")
            Me.columnObretroPrefix = MyBase.Columns("ObretroPrefix")
            Me.columnBillingTypeName = MyBase.Columns("BillingTypeName")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnClientCode = MyBase.Columns("ClientCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Private Sub InitClass()
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnObretroPrefixName = New Global.System.Data.DataColumn("ObretroPrefixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefixName)
            Me.columnObretroPrefix = New Global.System.Data.DataColumn("ObretroPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefix)
            Me.columnBillingTypeName = New Global.System.Data.DataColumn("BillingTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeName)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            ' The True argument makes these five columns the primary key. The Find method depends
            ' on this key. Adding a row that repeats all five values raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationCode, Me.columnObretroPrefix, Me.columnBillingTypeID, Me.columnClientID, Me.columnSiteID}, True))
            ' Every key column must be non-null, because a primary key cannot hold DBNull.
            ' SiteName is also required even though it is not part of the key.
            Me.columnLocationCode.AllowDBNull = False
            Me.columnObretroPrefix.AllowDBNull = False
            Me.columnBillingTypeID.AllowDBNull = False
            Me.columnClientID.AllowDBNull = False
            ' Assigning a string longer than a MaxLength limit raises an ArgumentException. For
            ' example, a 21-character ClientID is rejected.
            Me.columnClientID.MaxLength = 20
            ' CompanyName has a length limit but may be null.
            Me.columnCompanyName.MaxLength = 100
            Me.columnSiteID.AllowDBNull = False
            Me.columnSiteID.MaxLength = 5
            Me.columnSiteName.AllowDBNull = False
            Me.columnSiteName.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Function NewtblClientBillingtypeMarkUpViewRow() As tblClientBillingtypeMarkUpViewRow
            Return CType(Me.NewRow, tblClientBillingtypeMarkUpViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow returns this typed row, so the cast in NewtblClientBillingtypeMarkUpViewRow
            ' and in the Add overload cannot fail.
            Return New tblClientBillingtypeMarkUpViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The row type reported here must match the class that NewRowFromBuilder creates.
            Return GetType(tblClientBillingtypeMarkUpViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblClientBillingtypeMarkUpViewRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClientBillingtypeMarkUpViewRowChanged(Me, New tblClientBillingtypeMarkUpViewRowChangeEvent(CType(e.Row, tblClientBillingtypeMarkUpViewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClientBillingtypeMarkUpViewRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClientBillingtypeMarkUpViewRowChanging(Me, New tblClientBillingtypeMarkUpViewRowChangeEvent(CType(e.Row, tblClientBillingtypeMarkUpViewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClientBillingtypeMarkUpViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClientBillingtypeMarkUpViewRowDeleted(Me, New tblClientBillingtypeMarkUpViewRowChangeEvent(CType(e.Row, tblClientBillingtypeMarkUpViewRow), e.Action))
            End If
        End Sub

    End Class

End Class
