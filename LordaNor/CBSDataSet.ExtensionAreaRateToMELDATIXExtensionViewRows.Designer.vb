Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionAreaRateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAreaRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAreaRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionAreaRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionAreaRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblAreaRow() As tblAreaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblArea_tblExtensionAreaRate")),tblAreaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblArea_tblExtensionAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionAreaRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionAreaCustomRateRows() As tblExtensionAreaCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate") Is Nothing) Then
                Return New tblExtensionAreaCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate")),tblExtensionAreaCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionAreaCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionAreaCustomRate As tblExtensionAreaCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAreaCustomRate = CType(Me.Table,tblExtensionAreaCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblExtensionAreaCustomRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAreaCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionAreaCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblExtensionAreaRateRowParent() As tblExtensionAreaRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate")),tblExtensionAreaRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblExtensionAreaRate_tblExtensionAreaCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblExtensionAreaCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalServiceRate As tblNationalServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalServiceRate = CType(Me.Table,tblNationalServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalServiceRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblNationalServiceRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServiceRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServiceRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblObretroPrefix_tblNationalServiceRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblObretroPrefix_tblNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblNationalServiceRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalServiceRow() As tblNationalServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalService_tblNationalServiceRate")),tblNationalServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalService_tblNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblNationalServiceRate")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalServiceRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblNationalServiceRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceCustomRateRows() As tblNationalServiceCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalServiceRate_tblNationalServiceCustomRate") Is Nothing) Then
                Return New tblNationalServiceCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalServiceRate_tblNationalServiceCustomRate")),tblNationalServiceCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblRegionPrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRegionPrefix As tblRegionPrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRegionPrefix = CType(Me.Table,tblRegionPrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionPrefix() As String
            Get
                Return CType(Me(Me.tabletblRegionPrefix.RegionPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.RegionPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRegionPrefix.ISOCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryCode' in table 'tblRegionPrefix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRegionPrefix.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblRegionPrefix.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblRegionPrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblRegionPrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblRegionPrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblRegionPrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblRegionPrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblRegionPrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblRegionPrefix")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblRegionPrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblRegionPrefix.ISOCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryCodeNull()
            Me(Me.tabletblRegionPrefix.ISOCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaPrefixRows() As tblAreaPrefixRow()
            If (Me.Table.ChildRelations("FK_tblRegionPrefix_tblAreaPrefix") Is Nothing) Then
                Return New tblAreaPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblRegionPrefix_tblAreaPrefix")),tblAreaPrefixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalServicePrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalServicePrefix As tblNationalServicePrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalServicePrefix = CType(Me.Table,tblNationalServicePrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServicePrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalServiceRow() As tblNationalServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalService_tblNationalServicePrefix")),tblNationalServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalService_tblNationalServicePrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblCountryRow() As view_CYRETRAStblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblCountry_tblNationalServicePrefix")),view_CYRETRAStblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblCountry_tblNationalServicePrefix"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_MELDATIXExtensionRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_MELDATIXExtension As view_MELDATIXExtensionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_MELDATIXExtension = CType(Me.Table,view_MELDATIXExtensionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tableview_MELDATIXExtension.ExtensionNoColumn),String)
            End Get
            Set
                Me(Me.tableview_MELDATIXExtension.ExtensionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_MELDATIXExtension.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_MELDATIXExtension.LocationCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
