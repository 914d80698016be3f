Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionMultiCallPlanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlan.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlan.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionMultiCallPlanBillingTypeRows() As tblExtensionMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType") Is Nothing) Then
                Return New tblExtensionMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType")),tblExtensionMultiCallPlanBillingTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionNationalCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalCustomRate As tblExtensionNationalCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalCustomRate = CType(Me.Table,tblExtensionNationalCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblExtensionNationalCustomRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblExtensionNationalRateRowParent() As tblExtensionNationalRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate")),tblExtensionNationalRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblExtensionNationalCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionNationalRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalRate As tblExtensionNationalRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalRate = CType(Me.Table,tblExtensionNationalRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionNationalRate' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalCallTypeRow() As tblNationalCallTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalCallType_tblExtensionNationalRate")),tblNationalCallTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalCallType_tblExtensionNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionNationalRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblExtensionNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionNationalRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionNationalRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalCustomRateRows() As tblExtensionNationalCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate") Is Nothing) Then
                Return New tblExtensionNationalCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblExtensionNationalRate_tblExtensionNationalCustomRate")),tblExtensionNationalCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionNationalServiceCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalServiceCustomRate As tblExtensionNationalServiceCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalServiceCustomRate = CType(Me.Table,tblExtensionNationalServiceCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblExtensionNationalServiceCustomRate'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblExtensionNationalServiceRateRowParent() As tblExtensionNationalServiceRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate")),tblExtensionNationalServiceRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblExtensionNationalServiceRate_tblExtensionNationalServiceCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblExtensionNationalServiceCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExtensionNationalServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalServiceRate As tblExtensionNationalServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalServiceRate = CType(Me.Table,tblExtensionNationalServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
