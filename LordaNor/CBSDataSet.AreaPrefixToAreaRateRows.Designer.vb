Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAreaPrefixRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Return CType(Me(Me.tabletblAreaPrefix.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaPrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblAreaPrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblAreaPrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblAreaPrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblAreaPrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblAreaRow() As tblAreaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblArea_tblAreaPrefix")),tblAreaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblArea_tblAreaPrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblRegionPrefixRow() As tblRegionPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblRegionPrefix_tblAreaPrefix")),tblRegionPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblRegionPrefix_tblAreaPrefix"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAreaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblArea As tblAreaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblArea = CType(Me.Table,tblAreaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Return CType(Me(Me.tabletblArea.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblArea.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblArea.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblArea.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblArea.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblArea.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblArea.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblArea.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblArea.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblArea.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblArea.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblArea.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblArea.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblArea.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblArea.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblArea.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblArea.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblArea.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblArea")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblArea"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblISOCountryRow() As tblISOCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblISOCountry_tblArea")),tblISOCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblISOCountry_tblArea"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionAreaRateRows() As tblExtensionAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblArea_tblExtensionAreaRate") Is Nothing) Then
                Return New tblExtensionAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblArea_tblExtensionAreaRate")),tblExtensionAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientAreaRateRows() As tblClientAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblArea_tblClientAreaRate") Is Nothing) Then
                Return New tblClientAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblArea_tblClientAreaRate")),tblClientAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageAreaRateRows() As tblPackageAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblArea_tblPackageAreaRate") Is Nothing) Then
                Return New tblPackageAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblArea_tblPackageAreaRate")),tblPackageAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRateRows() As tblAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblArea_tblAreaRate") Is Nothing) Then
                Return New tblAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblArea_tblAreaRate")),tblAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaPrefixRows() As tblAreaPrefixRow()
            If (Me.Table.ChildRelations("FK_tblArea_tblAreaPrefix") Is Nothing) Then
                Return New tblAreaPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblArea_tblAreaPrefix")),tblAreaPrefixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryRate As tblCountryRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryRate = CType(Me.Table,tblCountryRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCountryRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryRate.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRate.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCountryRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblCountryRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblCountryRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblCountryRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblCountryRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCountryRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblCountryRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCountryRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblCountryRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCountryRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblCountryRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblCountryRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblCountryRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblCountryRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblCountryRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblCountryRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblCountryRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblCountryRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblCountryRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblCountryRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblISOCountryRow() As tblISOCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblISOCountry_tblCountryRate")),tblISOCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblISOCountry_tblCountryRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblCountryRate")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblCountryRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblCountryRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryCustomRateRows() As tblCountryCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblCountryRate_tblCountryCustomRate") Is Nothing) Then
                Return New tblCountryCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblCountryRate_tblCountryCustomRate")),tblCountryCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryCustomRate As tblCountryCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryCustomRate = CType(Me.Table,tblCountryCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblCountryCustomRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblCountryCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblCountryCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRateRowParent() As tblCountryRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblCountryRate_tblCountryCustomRate")),tblCountryRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblCountryRate_tblCountryCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblCountryCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblAreaRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAreaRate As tblAreaRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAreaRate = CType(Me.Table,tblAreaRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblAreaRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Return CType(Me(Me.tabletblAreaRate.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaRate.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblAreaRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblAreaRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblAreaRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblAreaRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblAreaRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblAreaRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblAreaRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblAreaRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblAreaRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblAreaRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblAreaRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblAreaRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblAreaRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblAreaRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblAreaRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblAreaRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblAreaRow() As tblAreaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblArea_tblAreaRate")),tblAreaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblArea_tblAreaRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblAreaRate")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_view_CYRETRAStblLocation_tblAreaRate"))
            End Set
        End Property
        
    End Class
    
End Class
