Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNationalRateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalCallTypeRow() As tblNationalCallTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalCallType_tblNationalRate")),tblNationalCallTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalCallType_tblNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblNationalRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblNationalRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblNationalRate")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblNationalRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalCustomRateRows() As tblNationalCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalRate_tblNationalCustomRate") Is Nothing) Then
                Return New tblNationalCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalRate_tblNationalCustomRate")),tblNationalCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalCustomRate As tblNationalCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalCustomRate = CType(Me.Table,tblNationalCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblNationalCustomRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalRateRowParent() As tblNationalRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalRate_tblNationalCustomRate")),tblNationalRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalRate_tblNationalCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblNationalCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblBillingPeriodRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblBillingPeriod As view_CYRETRAStblBillingPeriodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblBillingPeriod = CType(Me.Table,view_CYRETRAStblBillingPeriodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Approved() As Boolean
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.ApprovedColumn),Boolean)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Posted() As Boolean
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.PostedColumn),Boolean)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.PostedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeMarkup() As Decimal
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.TimeMarkupColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.TimeMarkupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MegMarkup() As Decimal
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.MegMarkupColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.MegMarkupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFrom() As Date
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.DateFromColumn),Date)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.DateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTo() As Date
            Get
                Return CType(Me(Me.tableview_CYRETRAStblBillingPeriod.DateToColumn),Date)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblBillingPeriod.DateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackage As tblPackageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackage = CType(Me.Table,tblPackageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackage.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackage.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackage.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackage.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackage.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackage.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackage.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackage.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackage.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackage.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackage.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackage.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackage.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackage.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageAreaRateRows() As tblPackageAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageAreaRate") Is Nothing) Then
                Return New tblPackageAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageAreaRate")),tblPackageAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCountryRateRows() As tblPackageCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageCountryRate") Is Nothing) Then
                Return New tblPackageCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageCountryRate")),tblPackageCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageBillingTypeMarkupRows() As tblPackageBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageBillingTypeMarkup") Is Nothing) Then
                Return New tblPackageBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageBillingTypeMarkup")),tblPackageBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageMultiCallPlanRows() As tblPackageMultiCallPlanRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageMultiCallPlan") Is Nothing) Then
                Return New tblPackageMultiCallPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageMultiCallPlan")),tblPackageMultiCallPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCallCapPlanRows() As tblPackageCallCapPlanRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageCallCapPlan") Is Nothing) Then
                Return New tblPackageCallCapPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageCallCapPlan")),tblPackageCallCapPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageGroupDiscountRows() As tblPackageGroupDiscountRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageGroupDiscount") Is Nothing) Then
                Return New tblPackageGroupDiscountRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageGroupDiscount")),tblPackageGroupDiscountRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalServiceRateRows() As tblPackageNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageNationalServiceRate") Is Nothing) Then
                Return New tblPackageNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageNationalServiceRate")),tblPackageNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageLocationServiceRateRows() As tblPackageLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageLocationServiceRate") Is Nothing) Then
                Return New tblPackageLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageLocationServiceRate")),tblPackageLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalRateRows() As tblPackageNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblPackage_tblPackageNationalRate") Is Nothing) Then
                Return New tblPackageNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackage_tblPackageNationalRate")),tblPackageNationalRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageNationalRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageNationalRate As tblPackageNationalRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageNationalRate = CType(Me.Table,tblPackageNationalRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageNationalRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblPackageNationalRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageNationalRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageNationalRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageRow() As tblPackageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackage_tblPackageNationalRate")),tblPackageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackage_tblPackageNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalCallTypeRow() As tblNationalCallTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalCallType_tblPackageNationalRate")),tblNationalCallTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalCallType_tblPackageNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblPackageNationalRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblPackageNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblPackageNationalRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblPackageNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageNationalRate")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageNationalRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblPackageNationalRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalCustomRateRows() As tblPackageNationalCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblPackageNationalRate_tblPackageNationalCustomRate") Is Nothing) Then
                Return New tblPackageNationalCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPackageNationalRate_tblPackageNationalCustomRate")),tblPackageNationalCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPackageLocationServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageLocationServiceRate As tblPackageLocationServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageLocationServiceRate = CType(Me.Table,tblPackageLocationServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageLocationServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageLocationServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
