Option Strict Off
Option Explicit On

Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCallChargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpkid As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnExtension As Global.System.Data.DataColumn
        
        Private columnOriginalExtension As Global.System.Data.DataColumn
        
        Private columnObretroPrefix As Global.System.Data.DataColumn
        
        Private columnTimeBandID As Global.System.Data.DataColumn
        
        Private columnNationalCallTypeID As Global.System.Data.DataColumn
        
        Private columnDateTimeOrigination As Global.System.Data.DataColumn
        
        Private columnNumberDialed As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnChargeableDuration As Global.System.Data.DataColumn
        
        Private columnChargeAmount As Global.System.Data.DataColumn
        
        Private columnCallAmount As Global.System.Data.DataColumn
        
        Private columnResultCode As Global.System.Data.DataColumn
        
        Private columnNationalServiceID As Global.System.Data.DataColumn
        
        Private columnLocationServiceDialNumber As Global.System.Data.DataColumn
        
        Private columnISOCountryCode As Global.System.Data.DataColumn
        
        Private columnAreaID As Global.System.Data.DataColumn
        
        Private columnBillingTypeID As Global.System.Data.DataColumn
        
        Private columnCBSCode As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCallCharge"
            ' BeginInit and EndInit bracket column and constraint setup so the table finishes
            ' initialization as a single step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own data set. This table therefore inherits the owning data set's
            ' settings in all other cases. The source table must belong to a DataSet, because
            ' table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' points the typed column fields at those restored columns, which would otherwise stay
            ' Nothing.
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
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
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
        Public ReadOnly Property OriginalExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObretroPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeBandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalCallTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalCallTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeOriginationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeOrigination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberDialedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberDialed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeableDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeableDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NationalServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationServiceDialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationServiceDialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISOCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBSCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBSCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is hidden from designer property grids. It always equals Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCallChargeRow
            Get
                ' An index outside 0 to Count - 1 raises an exception from the Rows collection.
                Return CType(Me.Rows(index),tblCallChargeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed row events mirror the DataTable row events and pass the row already cast
        ''' to tblCallChargeRow.
        ''' </summary>
        Public Event tblCallChargeRowChanging As tblCallChargeRowChangeEventHandler
        
        Public Event tblCallChargeRowChanged As tblCallChargeRowChangeEventHandler
        
        Public Event tblCallChargeRowDeleting As tblCallChargeRowChangeEventHandler
        
        Public Event tblCallChargeRowDeleted As tblCallChargeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCallChargeRow(ByVal row As tblCallChargeRow)
            ' The row must be a detached row created by this table. A row that already belongs to
            ' a table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCallChargeRow(ByVal pkid As Global.System.Guid, ByVal PeriodCode As String, ByVal LocationCode As String, ByVal SiteID As String, ByVal ClientID As String, ByVal Extension As String, ByVal OriginalExtension As String, ByVal ObretroPrefix As String, ByVal TimeBandID As Integer, ByVal NationalCallTypeID As Integer, ByVal DateTimeOrigination As Date, ByVal NumberDialed As String, ByVal Destination As String, ByVal Duration As Integer, ByVal ChargeableDuration As Integer, ByVal ChargeAmount As Decimal, ByVal CallAmount As Decimal, ByVal parenttblCalculateResultCodeRowBytblCalculateResultCode_tblCallCharge As tblCalculateResultCodeRow, ByVal NationalServiceID As Integer, ByVal LocationServiceDialNumber As String, ByVal ISOCountryCode As String, ByVal AreaID As Integer, ByVal BillingTypeID As Integer, ByVal CBSCode As String, ByVal ClientCode As String) As tblCallChargeRow
            Dim rowtblCallChargeRow As tblCallChargeRow = CType(Me.NewRow,tblCallChargeRow)
            ' The array order must match the column order built in InitClass, because ItemArray
            ' assigns by position. Index 17 is ResultCode and starts as Nothing, which leaves that
            ' column at its default value.
            Dim columnValuesArray() As Object = New Object() {pkid, PeriodCode, LocationCode, SiteID, ClientID, Extension, OriginalExtension, ObretroPrefix, TimeBandID, NationalCallTypeID, DateTimeOrigination, NumberDialed, Destination, Duration, ChargeableDuration, ChargeAmount, CallAmount, Nothing, NationalServiceID, LocationServiceDialNumber, ISOCountryCode, AreaID, BillingTypeID, CBSCode, ClientCode}
            If (Not (parenttblCalculateResultCodeRowBytblCalculateResultCode_tblCallCharge) Is Nothing) Then
                ' ResultCode takes its value from the first column of the parent result-code row.
                ' With no parent row, ResultCode keeps its default. That default is DBNull,
                ' because InitClass sets none, and ResultCode does not allow nulls, so the
                ' Rows.Add below then fails.
                columnValuesArray(17) = parenttblCalculateResultCodeRowBytblCalculateResultCode_tblCallCharge(0)
            End If
            ' Every value is validated against the column rules when assigned. A string longer
            ' than its MaxLength, such as a 7-character PeriodCode, or a null in a required
            ' column, raises an exception here or at Rows.Add.
            rowtblCallChargeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCallChargeRow)
            Return rowtblCallChargeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypkid(ByVal pkid As Global.System.Guid) As tblCallChargeRow
            ' This returns Nothing when no row has the given pkid.
            Return CType(Me.Rows.Find(New Object() {pkid}),tblCallChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows directly. Each item is a tblCallChargeRow, but it is typed
            ' as Object.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, so the cast holds. The
            ' clone's column fields must be rebound to its own columns. Without InitVars they
            ' would be Nothing.
            Dim cln As tblCallChargeDataTable = CType(MyBase.Clone,tblCallChargeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding this makes Clone and Copy produce a typed table rather than a plain
            ' DataTable.
            Return New tblCallChargeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A column missing under that exact name leaves its
            ' field as Nothing, and the matching column property then returns Nothing.
            Me.columnpkid = MyBase.Columns("pkid")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnOriginalExtension = MyBase.Columns("OriginalExtension")
            Me.columnObretroPrefix = MyBase.Columns("ObretroPrefix")
            Me.columnTimeBandID = MyBase.Columns("TimeBandID")
            Me.columnNationalCallTypeID = MyBase.Columns("NationalCallTypeID")
            Me.columnDateTimeOrigination = MyBase.Columns("DateTimeOrigination")
            Me.columnNumberDialed = MyBase.Columns("NumberDialed")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnChargeableDuration = MyBase.Columns("ChargeableDuration")
            Me.columnChargeAmount = MyBase.Columns("ChargeAmount")
            Me.columnCallAmount = MyBase.Columns("CallAmount")
            Me.columnResultCode = MyBase.Columns("ResultCode")
            Me.columnNationalServiceID = MyBase.Columns("NationalServiceID")
            Me.columnLocationServiceDialNumber = MyBase.Columns("LocationServiceDialNumber")
            Me.columnISOCountryCode = MyBase.Columns("ISOCountryCode")
            Me.columnAreaID = MyBase.Columns("AreaID")
            Me.columnBillingTypeID = MyBase.Columns("BillingTypeID")
            Me.columnCBSCode = MyBase.Columns("CBSCode")
            Me.columnClientCode = MyBase.Columns("ClientCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions. AddtblCallChargeRow
            ' relies on these positions, so inserting or reordering a column shifts every later
            ' index, including index 17 for ResultCode.
            Me.columnpkid = New Global.System.Data.DataColumn("pkid", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkid)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnOriginalExtension = New Global.System.Data.DataColumn("OriginalExtension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalExtension)
            Me.columnObretroPrefix = New Global.System.Data.DataColumn("ObretroPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroPrefix)
            Me.columnTimeBandID = New Global.System.Data.DataColumn("TimeBandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBandID)
            Me.columnNationalCallTypeID = New Global.System.Data.DataColumn("NationalCallTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalCallTypeID)
            Me.columnDateTimeOrigination = New Global.System.Data.DataColumn("DateTimeOrigination", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeOrigination)
            Me.columnNumberDialed = New Global.System.Data.DataColumn("NumberDialed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberDialed)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnChargeableDuration = New Global.System.Data.DataColumn("ChargeableDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeableDuration)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAmount)
            Me.columnCallAmount = New Global.System.Data.DataColumn("CallAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallAmount)
            Me.columnResultCode = New Global.System.Data.DataColumn("ResultCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultCode)
            Me.columnNationalServiceID = New Global.System.Data.DataColumn("NationalServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalServiceID)
            Me.columnLocationServiceDialNumber = New Global.System.Data.DataColumn("LocationServiceDialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationServiceDialNumber)
            Me.columnISOCountryCode = New Global.System.Data.DataColumn("ISOCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCountryCode)
            Me.columnAreaID = New Global.System.Data.DataColumn("AreaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaID)
            Me.columnBillingTypeID = New Global.System.Data.DataColumn("BillingTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeID)
            Me.columnCBSCode = New Global.System.Data.DataColumn("CBSCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBSCode)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            ' The final True makes pkid the primary key as well as unique. FindBypkid depends on
            ' this, because Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkid}, true))
            ' These are the required columns: pkid, PeriodCode, LocationCode, Extension,
            ' ObretroPrefix, DateTimeOrigination, NumberDialed, Duration, ChargeableDuration,
            ' ChargeAmount, CallAmount and ResultCode. All other columns accept nulls.
            Me.columnpkid.AllowDBNull = false
            Me.columnpkid.Unique = true
            Me.columnPeriodCode.AllowDBNull = false
            ' MaxLength applies only to string columns. A longer value raises an exception instead
            ' of being truncated. For example, LocationCode holds at most 3 characters and
            ' ISOCountryCode at most 2.
            Me.columnPeriodCode.MaxLength = 6
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnSiteID.MaxLength = 5
            Me.columnClientID.MaxLength = 20
            Me.columnExtension.AllowDBNull = false
            Me.columnExtension.MaxLength = 5
            Me.columnOriginalExtension.MaxLength = 5
            Me.columnObretroPrefix.AllowDBNull = false
            Me.columnObretroPrefix.MaxLength = 5
            Me.columnDateTimeOrigination.AllowDBNull = false
            Me.columnNumberDialed.AllowDBNull = false
            Me.columnNumberDialed.MaxLength = 50
            Me.columnDestination.MaxLength = 50
            Me.columnDuration.AllowDBNull = false
            Me.columnChargeableDuration.AllowDBNull = false
            Me.columnChargeAmount.AllowDBNull = false
            Me.columnCallAmount.AllowDBNull = false
            Me.columnResultCode.AllowDBNull = false
            Me.columnLocationServiceDialNumber.MaxLength = 20
            Me.columnISOCountryCode.MaxLength = 2
            Me.columnCBSCode.MaxLength = 6
            Me.columnClientCode.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCallChargeRow() As tblCallChargeRow
            ' The new row is detached and holds column defaults. It joins the table only when
            ' passed to AddtblCallChargeRow.
            Return CType(Me.NewRow,tblCallChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a tblCallChargeRow. The casts in Item,
            ' NewtblCallChargeRow and the row events rely on this.
            Return New tblCallChargeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCallChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first, so listeners on the untyped RowChanged event see the
            ' change before listeners on the typed event.
            RaiseEvent tblCallChargeRowChanged(Me, New tblCallChargeRowChangeEvent(CType(e.Row,tblCallChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Typed Changing listeners run after the base RowChanging event. An exception thrown
            ' here still stops the change.
            RaiseEvent tblCallChargeRowChanging(Me, New tblCallChargeRowChangeEvent(CType(e.Row,tblCallChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCallChargeRowDeleted(Me, New tblCallChargeRowChangeEvent(CType(e.Row,tblCallChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The typed Deleting event fires after the untyped RowDeleting event for the same row.
            RaiseEvent tblCallChargeRowDeleting(Me, New tblCallChargeRowChangeEvent(CType(e.Row,tblCallChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCallChargeRow(ByVal row As tblCallChargeRow)
            ' Remove takes the row out of the collection at once, so no deleted-row state is kept
            ' for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This is called through XmlSchemaProviderAttribute to describe the table type for XML
        ''' serialization. It returns a complex type that wraps a schema and a diffgram, and it
        ''' registers the full data set schema in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CBSCallDataSet = New CBSCallDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of XML Schema elements may appear, including none. Lax processing
            ' validates them only when a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, because MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and type-name attributes let a reader map the XML back to this
            ' table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblCallChargeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The data set's schema is added to the set only once per identical copy. Each schema
            ' already held under the same target namespace is written out and compared with it
            ' byte by byte. A full match returns early, so a second copy never reaches xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema and is truncated each time.
                        ' Otherwise bytes from an earlier candidate would remain and skew the
                        ' length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop
                        ' runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together. The loop stops at the first differing
                            ' byte or at the end of s1. Reaching the end of s1 with equal lengths
                            ' means the two schemas serialize to identical bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit, including the early return of a
                    ' matching schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from xs, or when no schema under it
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub tblCallChargeDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.ExtensionColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblMinimumCallChargeStampDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Code that reads or merges this table by name relies on this exact table name.
            Me.TableName = "tblMinimumCallChargeStamp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
