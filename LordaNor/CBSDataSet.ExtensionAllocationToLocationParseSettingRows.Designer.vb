Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionAllocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblClientAllocation_tblExtensionAllocation")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblClientAllocation_tblExtensionAllocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocation.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tabletblExtensionAllocation.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientAllocation As tblClientAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientAllocation = CType(Me.Table,tblClientAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientAllocation.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientAllocation.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientAllocation.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientAllocation.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblClientAllocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientAllocation.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientAllocation.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientAllocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientAllocation.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblSiteRowParent() As view_CYRETRAStblSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblSite_tblClientAllocation")),view_CYRETRAStblSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblSite_tblClientAllocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientAllocation.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblClientAllocation.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientAllocation.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientAllocation.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionAllocationRows() As tblExtensionAllocationRow()
            If (Me.Table.ChildRelations("tblClientAllocation_tblExtensionAllocation") Is Nothing) Then
                Return New tblExtensionAllocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblClientAllocation_tblExtensionAllocation")),tblExtensionAllocationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientCountryRateRows() As tblClientCountryRateRow()
            If (Me.Table.ChildRelations("FK_view_ClientAllocation_tblClientCountryRate") Is Nothing) Then
                Return New tblClientCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_ClientAllocation_tblClientCountryRate")),tblClientCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalRateRows() As tblClientNationalRateRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientNationalRate") Is Nothing) Then
                Return New tblClientNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientNationalRate")),tblClientNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientBillingTypeMarkupRows() As tblClientBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientBillingTypeMarkup") Is Nothing) Then
                Return New tblClientBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientBillingTypeMarkup")),tblClientBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientAreaRateRows() As tblClientAreaRateRow()
            If (Me.Table.ChildRelations("FK_view_ClientAllocation_tblClientAreaRate") Is Nothing) Then
                Return New tblClientAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_ClientAllocation_tblClientAreaRate")),tblClientAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientCallCapPlanRows() As tblClientCallCapPlanRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientCallCapPlan") Is Nothing) Then
                Return New tblClientCallCapPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientCallCapPlan")),tblClientCallCapPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientMultiCallPlanRows() As tblClientMultiCallPlanRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientMultiCallPlan") Is Nothing) Then
                Return New tblClientMultiCallPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientMultiCallPlan")),tblClientMultiCallPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientGroupDiscountRows() As tblClientGroupDiscountRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientGroupDiscount") Is Nothing) Then
                Return New tblClientGroupDiscountRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientGroupDiscount")),tblClientGroupDiscountRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientLocationServiceRateRows() As tblClientLocationServiceRateRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientLocationServiceRate") Is Nothing) Then
                Return New tblClientLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientLocationServiceRate")),tblClientLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalServiceRateRows() As tblClientNationalServiceRateRow()
            If (Me.Table.ChildRelations("view_ClientAllocation_tblClientNationalServiceRate") Is Nothing) Then
                Return New tblClientNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_ClientAllocation_tblClientNationalServiceRate")),tblClientNationalServiceRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_ClientAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_ClientAllocation As view_ClientAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ClientAllocation = CType(Me.Table,view_ClientAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_ClientAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_ClientAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_ClientAllocation.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tableview_ClientAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableview_ClientAllocation.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tableview_ClientAllocation.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_ClientAllocation.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'view_ClientAllocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_ClientAllocation.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_ClientAllocation.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'view_ClientAllocation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_ClientAllocation.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_ClientAllocation.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tableview_ClientAllocation.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableview_ClientAllocation.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableview_ClientAllocation.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_ExtensionAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_ExtensionAllocation As view_ExtensionAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ExtensionAllocation = CType(Me.Table,view_ExtensionAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionRefNo() As Integer
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.ExtensionRefNoColumn),Integer)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.ExtensionRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.ContactNoColumn),Integer)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableview_ExtensionAllocation.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enddate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_ExtensionAllocation.EnddateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enddate' in table 'view_ExtensionAllocation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_ExtensionAllocation.EnddateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnddateNull() As Boolean
            Return Me.IsNull(Me.tableview_ExtensionAllocation.EnddateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnddateNull()
            Me(Me.tableview_ExtensionAllocation.EnddateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_NumberPlanRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_NumberPlan As view_NumberPlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_NumberPlan = CType(Me.Table,view_NumberPlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREFIX() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.PREFIXColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.DestinationColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingType() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.BillingTypeColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.BillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrefixType() As Integer
            Get
                Return CType(Me(Me.tableview_NumberPlan.PrefixTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableview_NumberPlan.PrefixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrefixTypeName() As String
            Get
                Return CType(Me(Me.tableview_NumberPlan.PrefixTypeNameColumn),String)
            End Get
            Set
                Me(Me.tableview_NumberPlan.PrefixTypeNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_RatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_Rates As view_RatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_Rates = CType(Me.Table,view_RatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_Rates.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_Rates.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableview_Rates.NameColumn),String)
            End Get
            Set
                Me(Me.tableview_Rates.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandType() As String
            Get
                Return CType(Me(Me.tableview_Rates.TimeBandTypeColumn),String)
            End Get
            Set
                Me(Me.tableview_Rates.TimeBandTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tableview_Rates.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tableview_Rates.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tableview_Rates.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_Rates.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_Rates.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'view_Rates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_Rates.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tableview_Rates.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tableview_Rates.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tableview_Rates.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_Rates.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateType() As Integer
            Get
                Return CType(Me(Me.tableview_Rates.RateTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableview_Rates.RateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateTypeName() As String
            Get
                Return CType(Me(Me.tableview_Rates.RateTypeNameColumn),String)
            End Get
            Set
                Me(Me.tableview_Rates.RateTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tableview_Rates.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tableview_Rates.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDigitTranslationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDigitTranslation As tblDigitTranslationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDigitTranslation = CType(Me.Table,tblDigitTranslationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblDigitTranslation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblDigitTranslation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DigitFrom() As String
            Get
                Return CType(Me(Me.tabletblDigitTranslation.DigitFromColumn),String)
            End Get
            Set
                Me(Me.tabletblDigitTranslation.DigitFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DigitTo() As String
            Get
                Return CType(Me(Me.tabletblDigitTranslation.DigitToColumn),String)
            End Get
            Set
                Me(Me.tabletblDigitTranslation.DigitToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblDigitTranslation.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblDigitTranslation.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblDigitTranslation")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblDigitTranslation"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLocationParseSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationParseSetting As tblLocationParseSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationParseSetting = CType(Me.Table,tblLocationParseSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCMLocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationParseSetting.CCMLocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationParseSetting.CCMLocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationParseSetting.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationParseSetting.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtentionLength() As Byte
            Get
                Return CType(Me(Me.tabletblLocationParseSetting.ExtentionLengthColumn),Byte)
            End Get
            Set
                Me(Me.tabletblLocationParseSetting.ExtentionLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountCodePrefix() As String
            Get
                Return CType(Me(Me.tabletblLocationParseSetting.AccountCodePrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationParseSetting.AccountCodePrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterZeroDurations() As Boolean
            Get
                Return CType(Me(Me.tabletblLocationParseSetting.FilterZeroDurationsColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLocationParseSetting.FilterZeroDurationsColumn) = value
            End Set
        End Property
    End Class
    
End Class
