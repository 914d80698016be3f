Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Partial Public Class CBSDataSet
    Inherits DataSet
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class view_CYRETRAStblUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnUserID As DataColumn
        
        Private columnUsername As DataColumn
        
        Private columnFirstname As DataColumn
        
        Private columnLastname As DataColumn
        
        Private columnTitle As DataColumn
        
        Private columnPassword As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_CYRETRAStblUser"
            ' Column and constraint setup is bracketed in BeginInit and EndInit so the table is
            ' built as a single initialisation.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The copy requires table to belong to a DataSet, since table.DataSet is dereferenced.
            ' Each setting is copied only when it differs from the data set's, so matching
            ' settings keep following the data set.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the stream, and InitVars then binds
            ' the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn As DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsernameColumn As DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstnameColumn As DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastnameColumn As DataColumn
            Get
                Return Me.columnLastname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn As DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn As DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                ' Rows still holds rows marked Deleted until changes are accepted, and they are
                ' counted here.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_CYRETRAStblUserRow
            Get
                ' An index outside 0 to Count - 1 throws rather than returning Nothing.
                Return CType(Me.Rows(index),view_CYRETRAStblUserRow)
            End Get
        End Property
        
        Public Event view_CYRETRAStblUserRowChanging As view_CYRETRAStblUserRowChangeEventHandler
        
        Public Event view_CYRETRAStblUserRowChanged As view_CYRETRAStblUserRowChangeEventHandler
        
        Public Event view_CYRETRAStblUserRowDeleting As view_CYRETRAStblUserRowChangeEventHandler
        
        Public Event view_CYRETRAStblUserRowDeleted As view_CYRETRAStblUserRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_CYRETRAStblUserRow(ByVal row As view_CYRETRAStblUserRow)
            ' Throws if the row already belongs to a table or breaks a constraint, such as a
            ' duplicate Username.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_CYRETRAStblUserRow(ByVal Username As String, ByVal Firstname As String, ByVal Lastname As String, ByVal Title As String, ByVal Password As String) As view_CYRETRAStblUserRow
            Dim rowview_CYRETRAStblUserRow As view_CYRETRAStblUserRow = CType(Me.NewRow,view_CYRETRAStblUserRow)
            ' The value order must match the column order in InitClass. Nothing in the first slot
            ' leaves UserID to its auto-increment value.
            Dim columnValuesArray() As Object = New Object() {Nothing, Username, Firstname, Lastname, Title, Password}
            rowview_CYRETRAStblUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_CYRETRAStblUserRow)
            Return rowview_CYRETRAStblUserRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUsername(ByVal Username As String) As view_CYRETRAStblUserRow
            ' Returns Nothing when no row has this username. The match follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {Username}),view_CYRETRAStblUserRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator also yields Deleted rows, and reading their current values throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone holds its own column objects, so the typed fields are rebound to
            ' them. Without this they would be Nothing in the clone.
            Dim cln As view_CYRETRAStblUserDataTable = CType(MyBase.Clone,view_CYRETRAStblUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_CYRETRAStblUserDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The lookup is by name. A column missing from the collection leaves its field
            ' Nothing, and the matching typed property then returns Nothing.
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnPassword = MyBase.Columns("Password")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUserID = New DataColumn("UserID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUsername = New DataColumn("Username", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnFirstname = New DataColumn("Firstname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnLastname = New DataColumn("Lastname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastname)
            Me.columnTitle = New DataColumn("Title", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnPassword = New DataColumn("Password", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            ' The final True makes Username the primary key, not UserID. FindByUsername relies on
            ' this, and adding a duplicate username throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUsername}, true))
            ' AutoIncrement uses the default seed 0 and step 1, so UserID values are generated
            ' locally as 0, 1, 2 and so on. ReadOnly stops callers from setting them.
            Me.columnUserID.AutoIncrement = true
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.ReadOnly = true
            Me.columnUsername.AllowDBNull = false
            Me.columnUsername.Unique = true
            ' MaxLength counts characters. A longer value throws on assignment: 50 for the name
            ' fields, 100 for Password.
            Me.columnUsername.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 50
            ' Lastname and Title are the only user columns that accept DBNull.
            Me.columnLastname.MaxLength = 50
            Me.columnTitle.MaxLength = 50
            Me.columnPassword.AllowDBNull = false
            Me.columnPassword.MaxLength = 100
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_CYRETRAStblUserRow() As view_CYRETRAStblUserRow
            Return CType(Me.NewRow,view_CYRETRAStblUserRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a view_CYRETRAStblUserRow. The casts in Item, NewRow
            ' callers and the change events depend on this.
            Return New view_CYRETRAStblUserRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(view_CYRETRAStblUserRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event is raised only when something is
            ' subscribed. The same order applies to the other three overrides.
            MyBase.OnRowChanged(e)
            If (Not (Me.view_CYRETRAStblUserRowChangedEvent) Is Nothing) Then
                ' e.Action tells subscribers whether the change was an add, change, commit or
                ' rollback.
                RaiseEvent view_CYRETRAStblUserRowChanged(Me, New view_CYRETRAStblUserRowChangeEvent(CType(e.Row,view_CYRETRAStblUserRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.view_CYRETRAStblUserRowChangingEvent) Is Nothing) Then
                RaiseEvent view_CYRETRAStblUserRowChanging(Me, New view_CYRETRAStblUserRowChangeEvent(CType(e.Row,view_CYRETRAStblUserRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.view_CYRETRAStblUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent view_CYRETRAStblUserRowDeleted(Me, New view_CYRETRAStblUserRowChangeEvent(CType(e.Row,view_CYRETRAStblUserRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.view_CYRETRAStblUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent view_CYRETRAStblUserRowDeleting(Me, New view_CYRETRAStblUserRowChangeEvent(CType(e.Row,view_CYRETRAStblUserRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_CYRETRAStblUserRow(ByVal row As view_CYRETRAStblUserRow)
            ' Remove deletes the row and accepts the change at once, so the row is gone rather
            ' than left in the Deleted state.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh data set is built only to read its Namespace and its serialisable schema. No
            ' rows are involved.
            Dim ds As CBSDataSet = New CBSDataSet
            ' The content model allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come first or be absent.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Exactly one element from the diffgram namespace follows (MinOccurs 1, MaxOccurs left
            ' at its default of 1). Lax means it is validated only where a schema for it is known.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the table type to this data set's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "view_CYRETRAStblUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' with this data set's schema so an equal one is not added a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clear s2 before each candidate is written. Otherwise the previous
                        ' schema's bytes would stay in front and the lengths would never line up.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas that serialise to the same length are compared byte by
                        ' byte. A length difference skips the candidate at once.
                        If (s1.Length = s2.Length) Then
                            ' Both writes left the streams positioned at their ends, so they are
                            ' rewound before the byte comparison.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reading stops at the first unequal byte pair or at the end of s1.
                            ' Ending at the end of s1 is treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, but the Finally block still closes
                                ' both streams.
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
            ' This is reached when the namespace is new or no existing schema matched, so the data
            ' set schema joins xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTimeBandTypeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnTimeBandTypeID As DataColumn
        
        Private columnName As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnIsActive As DataColumn
        
        Private columnCreatedBy As DataColumn
        
        Private columnDateCreated As DataColumn
        
        Private columnUpdatedBy As DataColumn
        
        Private columnLastUpdated As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTimeBandType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The copy requires table to belong to a DataSet. Settings equal to the data set's are
            ' left to be inherited.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeBandTypeIDColumn As DataColumn
            Get
                Return Me.columnTimeBandTypeID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsActiveColumn As DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatedByColumn As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdatedByColumn As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdatedColumn As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTimeBandTypeRow
            Get
                Return CType(Me.Rows(index),tblTimeBandTypeRow)
            End Get
        End Property
        
        Public Event tblTimeBandTypeRowChanging As tblTimeBandTypeRowChangeEventHandler
        
        Public Event tblTimeBandTypeRowChanged As tblTimeBandTypeRowChangeEventHandler
        
        Public Event tblTimeBandTypeRowDeleting As tblTimeBandTypeRowChangeEventHandler
        
        Public Event tblTimeBandTypeRowDeleted As tblTimeBandTypeRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTimeBandTypeRow(ByVal row As tblTimeBandTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTimeBandTypeRow(ByVal Name As String, ByVal Description As String, ByVal IsActive As Boolean, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date) As tblTimeBandTypeRow
            Dim rowtblTimeBandTypeRow As tblTimeBandTypeRow = CType(Me.NewRow,tblTimeBandTypeRow)
            ' The value order must match InitClass. Nothing in the first slot lets TimeBandTypeID
            ' take its next generated, zero-or-negative value.
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, IsActive, CreatedBy, DateCreated, UpdatedBy, LastUpdated}
            rowtblTimeBandTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTimeBandTypeRow)
            Return rowtblTimeBandTypeRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTimeBandTypeID(ByVal TimeBandTypeID As Integer) As tblTimeBandTypeRow
            ' Returns Nothing when no row has this key.
            Return CType(Me.Rows.Find(New Object() {TimeBandTypeID}),tblTimeBandTypeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As tblTimeBandTypeDataTable = CType(MyBase.Clone,tblTimeBandTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblTimeBandTypeDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTimeBandTypeID = MyBase.Columns("TimeBandTypeID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTimeBandTypeID = New DataColumn("TimeBandTypeID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBandTypeID)
            Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnIsActive = New DataColumn("IsActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnCreatedBy = New DataColumn("CreatedBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnDateCreated = New DataColumn("DateCreated", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnUpdatedBy = New DataColumn("UpdatedBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnLastUpdated = New DataColumn("LastUpdated", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            ' The final True makes TimeBandTypeID the primary key used by FindByTimeBandTypeID.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTimeBandTypeID}, true))
            Me.columnTimeBandTypeID.AutoIncrement = true
            ' With the default seed 0 and step -1, locally added rows get keys 0, -1, -2 and so
            ' on, which keeps generated keys at zero or below.
            Me.columnTimeBandTypeID.AutoIncrementStep = -1
            Me.columnTimeBandTypeID.AllowDBNull = false
            Me.columnTimeBandTypeID.ReadOnly = true
            Me.columnTimeBandTypeID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnDescription.MaxLength = 250
            ' Every column except Description is required, so the audit fields must be set before
            ' the row is added.
            Me.columnIsActive.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnCreatedBy.MaxLength = 50
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnUpdatedBy.MaxLength = 50
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTimeBandTypeRow() As tblTimeBandTypeRow
            Return CType(Me.NewRow,tblTimeBandTypeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a tblTimeBandTypeRow, which the casts in Item and
            ' the add methods depend on.
            Return New tblTimeBandTypeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblTimeBandTypeRow)
        End Function
        
    End Class
    
End Class
