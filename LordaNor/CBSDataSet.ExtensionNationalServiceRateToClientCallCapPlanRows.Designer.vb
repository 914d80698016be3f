Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionNationalServiceRateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionNationalServiceRate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionNationalServiceRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionNationalServiceRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalServiceRow() As tblNationalServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalService_tblExtensionNationalServiceRate")),tblNationalServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalService_tblExtensionNationalServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionNationalServiceRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalServiceCustomRateRows() As tblExtensionNationalServiceCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate") Is Nothing) Then
                Return New tblExtensionNationalServiceCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate")),tblExtensionNationalServiceCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageGroupDiscountRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageGroupDiscount As tblPackageGroupDiscountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageGroupDiscount = CType(Me.Table,tblPackageGroupDiscountDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscount.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscount.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageRow() As tblPackageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackage_tblPackageGroupDiscount")),tblPackageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackage_tblPackageGroupDiscount"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageGroupDiscount")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageGroupDiscount"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageCallCapPlanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageCallCapPlan As tblPackageCallCapPlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageCallCapPlan = CType(Me.Table,tblPackageCallCapPlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.FreeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.FreeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlan.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlan.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageRow() As tblPackageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackage_tblPackageCallCapPlan")),tblPackageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackage_tblPackageCallCapPlan"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageCallCapPlan")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageCallCapPlan"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageMultiCallPlanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageMultiCallPlan As tblPackageMultiCallPlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageMultiCallPlan = CType(Me.Table,tblPackageMultiCallPlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlan.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlan.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageRow() As tblPackageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackage_tblPackageMultiCallPlan")),tblPackageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackage_tblPackageMultiCallPlan"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageMultiCallPlan")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageMultiCallPlan"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageMultiCallPlanBillingTypeRows() As tblPackageMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType") Is Nothing) Then
                Return New tblPackageMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType")),tblPackageMultiCallPlanBillingTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageMultiCallPlanBillingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageMultiCallPlanBillingType As tblPackageMultiCallPlanBillingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageMultiCallPlanBillingType = CType(Me.Table,tblPackageMultiCallPlanBillingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblPackageMultiCallPlanBillingType")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblPackageMultiCallPlanBillingType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageMultiCallPlanRowParent() As tblPackageMultiCallPlanRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType")),tblPackageMultiCallPlanRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackageMultiCallPlan_tblPackageMultiCallPlanBillingType"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientCallCapPlanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientCallCapPlan As tblClientCallCapPlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCallCapPlan = CType(Me.Table,tblClientCallCapPlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.FreeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.FreeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlan.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlan.UpdatedByColumn) = value
            End Set
        End Property
    End Class
    
End Class
