Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientNationalCustomRateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblClientNationalCustomRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientNationalRateRowParent() As tblClientNationalRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClientNationalRate_tblClientNationalCustomRate")),tblClientNationalRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClientNationalRate_tblClientNationalCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblClientNationalCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientNationalServiceCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientNationalServiceCustomRate As tblClientNationalServiceCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientNationalServiceCustomRate = CType(Me.Table,tblClientNationalServiceCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblClientNationalServiceCustomRate'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceCustomRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceCustomRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientNationalServiceRateRowParent() As tblClientNationalServiceRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate")),tblClientNationalServiceRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblClientNationalServiceCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientNationalServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientNationalServiceRate As tblClientNationalServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientNationalServiceRate = CType(Me.Table,tblClientNationalServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblClientNationalServiceRate' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblClientNationalServiceRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblClientNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientNationalServiceRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalServiceRow() As tblNationalServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalService_tblClientNationalServiceRate")),tblNationalServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalService_tblClientNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientNationalServiceRate")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblClientNationalServiceRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalServiceCustomRateRows() As tblClientNationalServiceCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate") Is Nothing) Then
                Return New tblClientNationalServiceCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblClientNationalServiceRate_tblClientNationalServiceCustomRate")),tblClientNationalServiceCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblGlobalDialDiscountRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGlobalDialDiscount As tblGlobalDialDiscountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGlobalDialDiscount = CType(Me.Table,tblGlobalDialDiscountDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscount.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscount.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblGlobalDialDiscount")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblGlobalDialDiscount"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMinimumCallChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMinimumCallCharge As tblMinimumCallChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMinimumCallCharge = CType(Me.Table,tblMinimumCallChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblMinimumCallCharge.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblMinimumCallCharge.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblMinimumCallCharge")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblMinimumCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblMinimumCallCharge")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblMinimumCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblMinimumCallCharge")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblMinimumCallCharge"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMinimumCallDurationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMinimumCallDuration As tblMinimumCallDurationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMinimumCallDuration = CType(Me.Table,tblMinimumCallDurationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.DurationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
