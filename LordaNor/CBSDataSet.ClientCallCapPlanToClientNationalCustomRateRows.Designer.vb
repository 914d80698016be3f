Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientCallCapPlanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientCallCapPlan")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientCallCapPlan"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientGroupDiscountRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientGroupDiscount As tblClientGroupDiscountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientGroupDiscount = CType(Me.Table,tblClientGroupDiscountDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientGroupDiscount.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscount.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientGroupDiscount")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientGroupDiscount"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientLocationServiceCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientLocationServiceCustomRate As tblClientLocationServiceCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientLocationServiceCustomRate = CType(Me.Table,tblClientLocationServiceCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClientLocationServiceCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblClientLocationServiceCustomRate' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientLocationServiceCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientLocationServiceRateRowParent() As tblClientLocationServiceRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate")),tblClientLocationServiceRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblClientLocationServiceCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblClientLocationServiceCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientLocationServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientLocationServiceRate As tblClientLocationServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientLocationServiceRate = CType(Me.Table,tblClientLocationServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientLocationServiceRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblClientLocationServiceRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientLocationServiceRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientLocationServiceRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationServiceRowParent() As tblLocationServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblLocationService_tblClientLocationServiceRate")),tblLocationServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblLocationService_tblClientLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblClientLocationServiceRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblClientLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientLocationServiceRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientLocationServiceRate")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblClientLocationServiceRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblClientLocationServiceRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientLocationServiceCustomRateRows() As tblClientLocationServiceCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate") Is Nothing) Then
                Return New tblClientLocationServiceCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblClientLocationServiceRate_tblClientLocationServiceCustomRate")),tblClientLocationServiceCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientMultiCallPlanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientMultiCallPlan As tblClientMultiCallPlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientMultiCallPlan = CType(Me.Table,tblClientMultiCallPlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlan.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlan.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientMultiCallPlan")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientMultiCallPlan"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientMultiCallPlanBillingTypeRows() As tblClientMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType") Is Nothing) Then
                Return New tblClientMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType")),tblClientMultiCallPlanBillingTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientNationalCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientNationalCustomRate As tblClientNationalCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientNationalCustomRate = CType(Me.Table,tblClientNationalCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalCustomRate.RateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
