Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRegionPrefixViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblRegionPrefixViewRow(ByVal row As tblRegionPrefixViewRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblRegionPrefixViewRow(ByVal Prefix As String, ByVal ISOCountryName As String, ByVal BillingTypeID As Integer, ByVal BillingTypeName As String, ByVal ISOCountryCode As String) As tblRegionPrefixViewRow
            Dim rowtblRegionPrefixViewRow As tblRegionPrefixViewRow = CType(Me.NewRow, tblRegionPrefixViewRow)
            Dim columnValuesArray() As Object = New Object() {Prefix, ISOCountryName, BillingTypeID, BillingTypeName, ISOCountryCode}
            rowtblRegionPrefixViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRegionPrefixViewRow)
            Return rowtblRegionPrefixViewRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRegionPrefixViewDataTable = CType(MyBase.Clone, tblRegionPrefixViewDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRegionPrefixViewDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPrefix = Me.Columns("Prefix")
            Me.columnISOCountryName = Me.Columns("ISOCountryName")
            Me.columnBillingTypeID = Me.Columns("BillingTypeID")
            Me.columnBillingTypeName = Me.Columns("BillingTypeName")
            Me.columnISOCountryCode = Me.Columns("ISOCountryCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrefix)
            Me.columnISOCountryName = New Global.System.Data.DataColumn("ISOCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnISOCountryName)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBillingTypeID)
            Me.columnBillingTypeName = New Global.System.Data.DataColumn("BillingTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBillingTypeName)
            Me.columnISOCountryCode = New Global.System.Data.DataColumn("ISOCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnISOCountryCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnPrefix}, false))
            Me.columnPrefix.AllowDBNull = false
            Me.columnPrefix.Unique = true
            Me.columnPrefix.MaxLength = 7
            Me.columnISOCountryName.MaxLength = 100
            Me.columnBillingTypeID.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblRegionPrefixViewRow() As tblRegionPrefixViewRow
            Return CType(Me.NewRow, tblRegionPrefixViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRegionPrefixViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRegionPrefixViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRegionPrefixViewRowChanged(Me, New tblRegionPrefixViewRowChangeEvent(CType(e.Row, tblRegionPrefixViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRegionPrefixViewRowChanging(Me, New tblRegionPrefixViewRowChangeEvent(CType(e.Row, tblRegionPrefixViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRegionPrefixViewRowDeleted(Me, New tblRegionPrefixViewRowChangeEvent(CType(e.Row, tblRegionPrefixViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRegionPrefixViewRowDeleting(Me, New tblRegionPrefixViewRowChangeEvent(CType(e.Row, tblRegionPrefixViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblRegionPrefixViewRow(ByVal row As tblRegionPrefixViewRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "tblRegionPrefixViewDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub tblRegionPrefixViewDataTable_tblRegionPrefixViewRowChanging(ByVal sender As Object, ByVal e As tblRegionPrefixViewRowChangeEvent) Handles Me.tblRegionPrefixViewRowChanging

        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblTimeBandViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnTimeBandID As Global.System.Data.DataColumn

        Private columnLocationCode As Global.System.Data.DataColumn

        Private columnTimeBandTypeID As Global.System.Data.DataColumn

        Private columnTimeBandTypeName As Global.System.Data.DataColumn

        Private columnObretroPrefix As Global.System.Data.DataColumn

        Private columnObretroPrefixName As Global.System.Data.DataColumn

        Private columnStartTime As Global.System.Data.DataColumn

        Private columnStartDayOfWeekIndex As Global.System.Data.DataColumn

        Private columnStartDayOFWeek As Global.System.Data.DataColumn

        Private columnEndTime As Global.System.Data.DataColumn

        Private columnEndDayOfWeekIndex As Global.System.Data.DataColumn

        Private columnEndDayOfWeek As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTimeBandView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TimeBandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TimeBandTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandTypeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TimeBandTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandTypeName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObretroPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObretroPrefixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefixName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StartDayOfWeekIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDayOfWeekIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StartDayOFWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDayOFWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EndDayOfWeekIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDayOfWeekIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EndDayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDayOfWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTimeBandViewRow
            Get
                Return CType(Me.Rows(index), tblTimeBandViewRow)
            End Get
        End Property

        Public Event tblTimeBandViewRowChanging As tblTimeBandViewRowChangeEventHandler

        Public Event tblTimeBandViewRowChanged As tblTimeBandViewRowChangeEventHandler

        Public Event tblTimeBandViewRowDeleting As tblTimeBandViewRowChangeEventHandler

        Public Event tblTimeBandViewRowDeleted As tblTimeBandViewRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblTimeBandViewRow(ByVal row As tblTimeBandViewRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblTimeBandViewRow(ByVal TimeBandID As Integer, ByVal LocationCode As String, ByVal TimeBandTypeID As Integer, ByVal TimeBandTypeName As String, ByVal ObretroPrefix As String, ByVal ObretroPrefixName As String, ByVal StartTime As String, ByVal StartDayOfWeekIndex As Integer, ByVal StartDayOFWeek As String, ByVal EndTime As String, ByVal EndDayOfWeekIndex As Integer, ByVal EndDayOfWeek As String) As tblTimeBandViewRow
            Dim rowtblTimeBandViewRow As tblTimeBandViewRow = CType(Me.NewRow, tblTimeBandViewRow)
            Dim columnValuesArray() As Object = New Object() {TimeBandID, LocationCode, TimeBandTypeID, TimeBandTypeName, ObretroPrefix, ObretroPrefixName, StartTime, StartDayOfWeekIndex, StartDayOFWeek, EndTime, EndDayOfWeekIndex, EndDayOfWeek}
            rowtblTimeBandViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTimeBandViewRow)
            Return rowtblTimeBandViewRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByTimeBandID(ByVal TimeBandID As Integer) As tblTimeBandViewRow
            Return CType(Me.Rows.Find(New Object() {TimeBandID}), tblTimeBandViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTimeBandViewDataTable = CType(MyBase.Clone, tblTimeBandViewDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTimeBandViewDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnTimeBandID = Me.Columns("TimeBandID")
            Me.columnLocationCode = Me.Columns("LocationCode")
            Me.columnTimeBandTypeID = Me.Columns("TimeBandTypeID")
            Me.columnTimeBandTypeName = Me.Columns("TimeBandTypeName")
            Me.columnObretroPrefix = Me.Columns("ObretroPrefix")
            Me.columnObretroPrefixName = Me.Columns("ObretroPrefixName")
            Me.columnStartTime = Me.Columns("StartTime")
            Me.columnStartDayOfWeekIndex = Me.Columns("StartDayOfWeekIndex")
            Me.columnStartDayOFWeek = Me.Columns("StartDayOFWeek")
            Me.columnEndTime = Me.Columns("EndTime")
            Me.columnEndDayOfWeekIndex = Me.Columns("EndDayOfWeekIndex")
            Me.columnEndDayOfWeek = Me.Columns("EndDayOfWeek")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnTimeBandID = New Global.System.Data.DataColumn("TimeBandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTimeBandID)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocationCode)
            Me.columnTimeBandTypeID = New Global.System.Data.DataColumn("TimeBandTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTimeBandTypeID)
            Me.columnTimeBandTypeName = New Global.System.Data.DataColumn("TimeBandTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTimeBandTypeName)
            Me.columnObretroPrefix = New Global.System.Data.DataColumn("ObretroPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnObretroPrefix)
            Me.columnObretroPrefixName = New Global.System.Data.DataColumn("ObretroPrefixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnObretroPrefixName)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStartTime)
            Me.columnStartDayOfWeekIndex = New Global.System.Data.DataColumn("StartDayOfWeekIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStartDayOfWeekIndex)
            Me.columnStartDayOFWeek = New Global.System.Data.DataColumn("StartDayOFWeek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStartDayOFWeek)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEndTime)
            Me.columnEndDayOfWeekIndex = New Global.System.Data.DataColumn("EndDayOfWeekIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEndDayOfWeekIndex)
            Me.columnEndDayOfWeek = New Global.System.Data.DataColumn("EndDayOfWeek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEndDayOfWeek)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTimeBandID}, true))
            Me.columnTimeBandID.AllowDBNull = false
            Me.columnTimeBandID.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblTimeBandViewRow() As tblTimeBandViewRow
            Return CType(Me.NewRow, tblTimeBandViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTimeBandViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTimeBandViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTimeBandViewRowChanged(Me, New tblTimeBandViewRowChangeEvent(CType(e.Row, tblTimeBandViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTimeBandViewRowChanging(Me, New tblTimeBandViewRowChangeEvent(CType(e.Row, tblTimeBandViewRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTimeBandViewRowDeleted(Me, New tblTimeBandViewRowChangeEvent(CType(e.Row, tblTimeBandViewRow), e.Action))
        End Sub
    End Class

End Class
