Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExceptionCallChargeViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property CallAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeableDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeableDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberDialedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberDialed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeOrigination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalCallTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalCallTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeBandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObretroPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginalExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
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
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalculateResultCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculateResultCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalculateResultNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculateResultName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObretroPrefixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefixName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExceptionCallChargeViewRow
            Get
                Return CType(Me.Rows(index),tblExceptionCallChargeViewRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblExceptionCallChargeViewRow(ByVal row As tblExceptionCallChargeViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblExceptionCallChargeViewRow( _
                    ByVal pkid As System.Guid,  _
                    ByVal CallAmount As Decimal,  _
                    ByVal ChargeAmount As Decimal,  _
                    ByVal ChargeableDuration As Integer,  _
                    ByVal Duration As Integer,  _
                    ByVal Destination As String,  _
                    ByVal NumberDialed As String,  _
                    ByVal DateTimeOrigination As Date,  _
                    ByVal NationalCallTypeID As Integer,  _
                    ByVal TimeBandID As Integer,  _
                    ByVal BillingTypeID As Integer,  _
                    ByVal ObretroPrefix As String,  _
                    ByVal OriginalExtension As String,  _
                    ByVal Extension As String,  _
                    ByVal ClientID As String,  _
                    ByVal CompanyName As String,  _
                    ByVal SiteID As String,  _
                    ByVal SiteName As String,  _
                    ByVal LocationCode As String,  _
                    ByVal PeriodCode As String,  _
                    ByVal TimeOrigination As String,  _
                    ByVal DateOrigination As String,  _
                    ByVal CalculateResultCode As Integer,  _
                    ByVal CalculateResultName As String,  _
                    ByVal ObretroPrefixName As String,  _
                    ByVal BillingTypeName As String) As tblExceptionCallChargeViewRow
            Dim rowtblExceptionCallChargeViewRow As tblExceptionCallChargeViewRow = CType(Me.NewRow,tblExceptionCallChargeViewRow)
            Dim columnValuesArray() As Object = New Object() {pkid, CallAmount, ChargeAmount, ChargeableDuration, Duration, Destination, NumberDialed, DateTimeOrigination, NationalCallTypeID, TimeBandID, BillingTypeID, ObretroPrefix, OriginalExtension, Extension, ClientID, CompanyName, SiteID, SiteName, LocationCode, PeriodCode, TimeOrigination, DateOrigination, CalculateResultCode, CalculateResultName, ObretroPrefixName, BillingTypeName}
            rowtblExceptionCallChargeViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblExceptionCallChargeViewRow)
            Return rowtblExceptionCallChargeViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblExceptionCallChargeViewDataTable = CType(MyBase.Clone,tblExceptionCallChargeViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblExceptionCallChargeViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpkid = MyBase.Columns("pkid")
            Me.columnCallAmount = MyBase.Columns("CallAmount")
            Me.columnChargeAmount = MyBase.Columns("ChargeAmount")
            Me.columnChargeableDuration = MyBase.Columns("ChargeableDuration")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnNumberDialed = MyBase.Columns("NumberDialed")
            Me.columnDateTimeOrigination = MyBase.Columns("DateTimeOrigination")
            Me.columnNationalCallTypeID = MyBase.Columns("NationalCallTypeID")
            Me.columnTimeBandID = MyBase.Columns("TimeBandID")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnObretroPrefix = MyBase.Columns("ObretroPrefix")
            Me.columnOriginalExtension = MyBase.Columns("OriginalExtension")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnTimeOrigination = MyBase.Columns("TimeOrigination")
            Me.columnDateOrigination = MyBase.Columns("DateOrigination")
            Me.columnCalculateResultCode = MyBase.Columns("CalculateResultCode")
            Me.columnCalculateResultName = MyBase.Columns("CalculateResultName")
            Me.columnObretroPrefixName = MyBase.Columns("ObretroPrefixName")
            Me.columnBillingTypeName = MyBase.Columns("BillingTypeName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpkid = New Global.System.Data.DataColumn("pkid", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkid)
            Me.columnCallAmount = New Global.System.Data.DataColumn("CallAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallAmount)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAmount)
            Me.columnChargeableDuration = New Global.System.Data.DataColumn("ChargeableDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeableDuration)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnNumberDialed = New Global.System.Data.DataColumn("NumberDialed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberDialed)
            Me.columnDateTimeOrigination = New Global.System.Data.DataColumn("DateTimeOrigination", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeOrigination)
            Me.columnNationalCallTypeID = New Global.System.Data.DataColumn("NationalCallTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalCallTypeID)
            Me.columnTimeBandID = New Global.System.Data.DataColumn("TimeBandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBandID)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
            Me.columnObretroPrefix = New Global.System.Data.DataColumn("ObretroPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefix)
            Me.columnOriginalExtension = New Global.System.Data.DataColumn("OriginalExtension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalExtension)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnTimeOrigination = New Global.System.Data.DataColumn("TimeOrigination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOrigination)
            Me.columnDateOrigination = New Global.System.Data.DataColumn("DateOrigination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOrigination)
            Me.columnCalculateResultCode = New Global.System.Data.DataColumn("CalculateResultCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculateResultCode)
            Me.columnCalculateResultName = New Global.System.Data.DataColumn("CalculateResultName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculateResultName)
            Me.columnObretroPrefixName = New Global.System.Data.DataColumn("ObretroPrefixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefixName)
            Me.columnBillingTypeName = New Global.System.Data.DataColumn("BillingTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnpkid}, false))
            Me.columnpkid.AllowDBNull = false
            Me.columnpkid.Unique = true
            Me.columnCallAmount.AllowDBNull = false
            Me.columnChargeAmount.AllowDBNull = false
            Me.columnChargeableDuration.AllowDBNull = false
            Me.columnDuration.AllowDBNull = false
            Me.columnDestination.MaxLength = 50
            Me.columnNumberDialed.AllowDBNull = false
            Me.columnNumberDialed.MaxLength = 50
            Me.columnDateTimeOrigination.AllowDBNull = false
            Me.columnObretroPrefix.AllowDBNull = false
            Me.columnObretroPrefix.MaxLength = 5
            Me.columnOriginalExtension.MaxLength = 5
            Me.columnExtension.AllowDBNull = false
            Me.columnExtension.MaxLength = 5
            Me.columnClientID.MaxLength = 20
            Me.columnSiteID.MaxLength = 5
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnPeriodCode.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblExceptionCallChargeViewRow() As tblExceptionCallChargeViewRow
            Return CType(Me.NewRow,tblExceptionCallChargeViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblExceptionCallChargeViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExceptionCallChargeViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblExceptionCallChargeViewRowChanged(Me, New tblExceptionCallChargeViewRowChangeEvent(CType(e.Row,tblExceptionCallChargeViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblExceptionCallChargeViewRowChanging(Me, New tblExceptionCallChargeViewRowChangeEvent(CType(e.Row,tblExceptionCallChargeViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblExceptionCallChargeViewRowDeleted(Me, New tblExceptionCallChargeViewRowChangeEvent(CType(e.Row,tblExceptionCallChargeViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblExceptionCallChargeViewRowDeleting(Me, New tblExceptionCallChargeViewRowChangeEvent(CType(e.Row,tblExceptionCallChargeViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblExceptionCallChargeViewRow(ByVal row As tblExceptionCallChargeViewRow)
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
            attribute2.FixedValue = "tblExceptionCallChargeViewDataTable"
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
    Partial Public Class tblAreaViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAreaID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnBillingTypeID As Global.System.Data.DataColumn
        
        Private columnBillingTypeName As Global.System.Data.DataColumn
        
        Private columnISOCountryCode As Global.System.Data.DataColumn
        
        Private columnISOCountryName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAreaView"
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
        Public ReadOnly Property AreaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAreaViewRow
            Get
                Return CType(Me.Rows(index),tblAreaViewRow)
            End Get
        End Property
        
        Public Event tblAreaViewRowChanging As tblAreaViewRowChangeEventHandler
        
    End Class
    
End Class
