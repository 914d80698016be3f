Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTimeBandRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblTimeBand.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblTimeBand.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblTimeBand.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBand.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblTimeBand.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBand.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblTimeBand.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBand.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblTimeBand.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBand.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblTimeBand")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblTimeBand"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblTimeBand")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblTimeBand"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblTimeBand")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblTimeBand"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationService As tblLocationServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationService = CType(Me.Table,tblLocationServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationService.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationService.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                Return CType(Me(Me.tabletblLocationService.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationService.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblLocationService.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationService.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblLocationService.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationService.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocationService.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblLocationService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocationService.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblLocationService.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'tblLocationService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocationService.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationService.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationService.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblLocationService.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationService.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationService.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationService.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblLocationService.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationService.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblLocationService")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblLocationService"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblLocationService")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblLocationService"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblLocationService.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblLocationService.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblLocationService.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsActiveNull()
            Me(Me.tabletblLocationService.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientLocationServiceRateRows() As tblClientLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblLocationService_tblClientLocationServiceRate") Is Nothing) Then
                Return New tblClientLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblLocationService_tblClientLocationServiceRate")),tblClientLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionLocationServiceRateRows() As tblExtensionLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblLocationService_tblExtensionLocationServiceRate") Is Nothing) Then
                Return New tblExtensionLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblLocationService_tblExtensionLocationServiceRate")),tblExtensionLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageLocationServiceRateRows() As tblPackageLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblLocationService_tblPackageLocationServiceRate") Is Nothing) Then
                Return New tblPackageLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblLocationService_tblPackageLocationServiceRate")),tblPackageLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceRateRows() As tblLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblLocationService_tblLocationServiceRate") Is Nothing) Then
                Return New tblLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblLocationService_tblLocationServiceRate")),tblLocationServiceRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationServiceRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationServiceRate As tblLocationServiceRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationServiceRate = CType(Me.Table,tblLocationServiceRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblLocationServiceRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblLocationServiceRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblLocationServiceRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationServiceRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationServiceRowParent() As tblLocationServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblLocationService_tblLocationServiceRate")),tblLocationServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblLocationService_tblLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblLocationServiceRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblLocationServiceRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblLocationServiceRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblLocationServiceRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblLocationServiceRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceCustomRateRows() As tblLocationServiceCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblLocationServiceRate_tblLocationServiceCustomRate") Is Nothing) Then
                Return New tblLocationServiceCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblLocationServiceRate_tblLocationServiceCustomRate")),tblLocationServiceCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationServiceCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationServiceCustomRate As tblLocationServiceCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationServiceCustomRate = CType(Me.Table,tblLocationServiceCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLocationServiceCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblLocationServiceCustomRate' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblLocationServiceCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationServiceCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationServiceRateRowParent() As tblLocationServiceRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblLocationServiceRate_tblLocationServiceCustomRate")),tblLocationServiceRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblLocationServiceRate_tblLocationServiceCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblLocationServiceCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblLocationServiceCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblNationalRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalRate As tblNationalRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalRate = CType(Me.Table,tblNationalRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNationalRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblNationalRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblNationalRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblNationalRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalRate.LastUpdatedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
