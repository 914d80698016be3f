Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCallDataViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallDataTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallDataTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallDataTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallDataTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOrigination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOrigination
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
        Public Default ReadOnly Property Item(ByVal index As  _
                    Integer) As tblCallDataViewRow
            Get
                Return CType(Me.Rows(index),tblCallDataViewRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCallDataViewRow(ByVal row As tblCallDataViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCallDataViewRow(ByVal pkid As System.Guid,ByVal isBillable As Boolean,ByVal Duration As Integer,ByVal NumberDialed As String,ByVal DateTimeOrigination As Date,ByVal NationalCallTypeID As Integer,ByVal AccountCode As String,ByVal Extension As String,ByVal LocationCode As String,ByVal CallDataTypeID As Integer,ByVal CallDataTypeName As String,ByVal PeriodCode As String,ByVal TimeOrigination As String,ByVal DateOrigination As String) As tblCallDataViewRow
            Dim rowtblCallDataViewRow As tblCallDataViewRow = CType(Me.NewRow,tblCallDataViewRow)
            Dim columnValuesArray() As Object = New Object() {pkid, isBillable, Duration, NumberDialed, DateTimeOrigination, NationalCallTypeID, AccountCode, Extension, LocationCode, CallDataTypeID, CallDataTypeName, PeriodCode, TimeOrigination, DateOrigination}
            rowtblCallDataViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCallDataViewRow)
            Return rowtblCallDataViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCallDataViewDataTable = CType(MyBase.Clone,tblCallDataViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCallDataViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpkid = MyBase.Columns("pkid")
            Me.columnisBillable = MyBase.Columns("isBillable")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnNumberDialed = MyBase.Columns("NumberDialed")
            Me.columnDateTimeOrigination = MyBase.Columns("DateTimeOrigination")
            Me.columnNationalCallTypeID = MyBase.Columns("NationalCallTypeID")
            Me.columnAccountCode = MyBase.Columns("AccountCode")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnCallDataTypeID = MyBase.Columns("CallDataTypeID")
            Me.columnCallDataTypeName = MyBase.Columns("CallDataTypeName")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnTimeOrigination = MyBase.Columns("TimeOrigination")
            Me.columnDateOrigination = MyBase.Columns("DateOrigination")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpkid = New Global.System.Data.DataColumn("pkid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkid)
            Me.columnisBillable = New Global.System.Data.DataColumn("isBillable", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBillable)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnNumberDialed = New Global.System.Data.DataColumn("NumberDialed", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberDialed)
            Me.columnDateTimeOrigination = New Global.System.Data.DataColumn("DateTimeOrigination", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeOrigination)
            Me.columnNationalCallTypeID = New Global.System.Data.DataColumn("NationalCallTypeID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalCallTypeID)
            Me.columnAccountCode = New Global.System.Data.DataColumn("AccountCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCode)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnCallDataTypeID = New Global.System.Data.DataColumn("CallDataTypeID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallDataTypeID)
            Me.columnCallDataTypeName = New Global.System.Data.DataColumn("CallDataTypeName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallDataTypeName)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnTimeOrigination = New Global.System.Data.DataColumn("TimeOrigination", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOrigination)
            Me.columnDateOrigination = New Global.System.Data.DataColumn("DateOrigination", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOrigination)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnpkid}, false))
            Me.columnpkid.AllowDBNull = false
            Me.columnpkid.Unique = true
            Me.columnisBillable.AllowDBNull = false
            Me.columnisBillable.Caption = "ChargeableDuration"
            Me.columnDuration.AllowDBNull = false
            Me.columnNumberDialed.AllowDBNull = false
            Me.columnNumberDialed.MaxLength = 50
            Me.columnDateTimeOrigination.AllowDBNull = false
            Me.columnAccountCode.Caption = "OriginalExtension"
            Me.columnAccountCode.MaxLength = 4
            Me.columnExtension.AllowDBNull = false
            Me.columnExtension.MaxLength = 5
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnCallDataTypeID.AllowDBNull = false
            Me.columnCallDataTypeID.Caption = "RateTypeID"
            Me.columnCallDataTypeName.Caption = "RateTypeName"
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnPeriodCode.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCallDataViewRow() As tblCallDataViewRow
            Return CType(Me.NewRow,tblCallDataViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCallDataViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCallDataViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCallDataViewRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCallDataViewRowChanged(Me, New tblCallDataViewRowChangeEvent(CType(e.Row,tblCallDataViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCallDataViewRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCallDataViewRowChanging(Me, New tblCallDataViewRowChangeEvent(CType(e.Row,tblCallDataViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCallDataViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCallDataViewRowDeleted(Me, New tblCallDataViewRowChangeEvent(CType(e.Row,tblCallDataViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCallDataViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCallDataViewRowDeleting(Me, New tblCallDataViewRowChangeEvent(CType(e.Row,tblCallDataViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCallDataViewRow(ByVal row As tblCallDataViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CBSDataSetView = New CBSDataSetView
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
            attribute2.FixedValue = "tblCallDataViewDataTable"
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
    Partial Public Class tblNumberPlanViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        Private columnRegionPrefix As Global.System.Data.DataColumn
        
        Private columnISOCountryCode As Global.System.Data.DataColumn
        
        Private columnISOCountryName As Global.System.Data.DataColumn
        
        Private columnAreaPrefix As Global.System.Data.DataColumn
        
        Private columnAreaID As Global.System.Data.DataColumn
        
        Private columnAreaName As Global.System.Data.DataColumn
        
        Private columnNationalPrefix As Global.System.Data.DataColumn
        
        Private columnNationalPrefixName As Global.System.Data.DataColumn
        
        Private columnNationalServicePrefix As Global.System.Data.DataColumn
        
        Private columnNationalServiceName As Global.System.Data.DataColumn
        
        Private columnLocationServicePrefix As Global.System.Data.DataColumn
        
        Private columnLocationServiceName As Global.System.Data.DataColumn
        
        Private columnBillingTypeID As Global.System.Data.DataColumn
        
        Private columnBillingTypeName As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnPrefixType As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnRegionAreaPrefix As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New
            MyBase.New
            Me.TableName = "tblNumberPlanView"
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
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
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
        Public ReadOnly Property ISOCountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOCountryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaPrefix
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
        Public ReadOnly Property NationalPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalPrefixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalPrefixName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalServicePrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalServicePrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalServiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalServiceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationServicePrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationServicePrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationServiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationServiceName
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
        Public ReadOnly Property PrefixTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefixType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As  _
                    Integer) As tblNumberPlanViewRow
            Get
                Return CType(Me.Rows(index),tblNumberPlanViewRow)
            End Get
        End Property
        
        Public Event tblNumberPlanViewRowChanging As tblNumberPlanViewRowChangeEventHandler
        
        Public Event tblNumberPlanViewRowChanged As tblNumberPlanViewRowChangeEventHandler
        
        Public Event tblNumberPlanViewRowDeleting As tblNumberPlanViewRowChangeEventHandler
        
        Public Event tblNumberPlanViewRowDeleted As tblNumberPlanViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblNumberPlanViewRow(ByVal row As tblNumberPlanViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblNumberPlanViewRow(ByVal CountryCode As String,ByVal RegionPrefix As String,ByVal ISOCountryCode As String,ByVal ISOCountryName As String,ByVal AreaPrefix As String,ByVal AreaID As Integer,ByVal AreaName As String,ByVal NationalPrefix As String,ByVal NationalPrefixName As String,ByVal NationalServicePrefix As String,ByVal NationalServiceName As String,ByVal LocationServicePrefix As String,ByVal LocationServiceName As String,ByVal BillingTypeID As Integer,ByVal BillingTypeName As String,ByVal Destination As String,ByVal PrefixType As String,ByVal LocationCode As String,ByVal RegionAreaPrefix As String) As tblNumberPlanViewRow
            Dim rowtblNumberPlanViewRow As tblNumberPlanViewRow = CType(Me.NewRow,tblNumberPlanViewRow)
            Dim columnValuesArray() As Object = New Object() {CountryCode, RegionPrefix, ISOCountryCode, ISOCountryName, AreaPrefix, AreaID, AreaName, NationalPrefix, NationalPrefixName, NationalServicePrefix, NationalServiceName, LocationServicePrefix, LocationServiceName, BillingTypeID, BillingTypeName, Destination, PrefixType, LocationCode, RegionAreaPrefix}
            rowtblNumberPlanViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNumberPlanViewRow)
            Return rowtblNumberPlanViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNumberPlanViewDataTable = CType(MyBase.Clone,tblNumberPlanViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNumberPlanViewDataTable
        End Function
        
    End Class
    
End Class
