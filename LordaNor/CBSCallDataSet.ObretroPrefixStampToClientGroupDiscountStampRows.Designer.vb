Option Strict Off
Option Explicit On

Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblObretroPrefixStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblObretroPrefixStamp As tblObretroPrefixStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroPrefixStamp = CType(Me.Table,tblObretroPrefixStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefixStamp.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefixStamp.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefixStamp.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefixStamp.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefixStamp.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefixStamp.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefixStamp.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefixStamp.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCallChargeRows() As tblCallChargeRow()
            If (Me.Table.ChildRelations("tblObretroPrefixStamp_tblCallCharge") Is Nothing) Then
                Return New tblCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblObretroPrefixStamp_tblCallCharge")),tblCallChargeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTimeBandStampRows() As tblTimeBandStampRow()
            If (Me.Table.ChildRelations("tblObretroPrefixStamp_tblTimeBandStamp") Is Nothing) Then
                Return New tblTimeBandStampRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblObretroPrefixStamp_tblTimeBandStamp")),tblTimeBandStampRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTimeBandTypeStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTimeBandTypeStamp As tblTimeBandTypeStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTimeBandTypeStamp = CType(Me.Table,tblTimeBandTypeStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblTimeBandTypeStamp.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandTypeStamp.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblTimeBandTypeStamp.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandTypeStamp.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandTypeStamp.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandTypeStamp.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblTimeBandTypeStamp.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandTypeStamp.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTimeBandStampRows() As tblTimeBandStampRow()
            If (Me.Table.ChildRelations("tblTimeBandTypeStamp_tblTimeBandStamp") Is Nothing) Then
                Return New tblTimeBandStampRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblTimeBandTypeStamp_tblTimeBandStamp")),tblTimeBandStampRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientCallChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientCallCharge As tblClientCallChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCallCharge = CType(Me.Table,tblClientCallChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallCharge.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallCharge.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCharge.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCharge.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCharge.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCharge.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblClientCallCharge.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCharge.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCallCharge.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCallCharge.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCallCharge.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblClientCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCallCharge.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCallCharge.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientCallCharge.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCallCharge.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblClientCallCharge.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientGroupDiscountStampRows() As tblClientGroupDiscountStampRow()
            If (Me.Table.ChildRelations("FK_tblClientCallCharge_tblClientGroupDiscountStamp") Is Nothing) Then
                Return New tblClientGroupDiscountStampRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblClientCallCharge_tblClientGroupDiscountStamp")),tblClientGroupDiscountStampRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionCallChargeRows() As tblExtensionCallChargeRow()
            If (Me.Table.ChildRelations("tblClientCallCharge_tblExtensionCallCharge") Is Nothing) Then
                Return New tblExtensionCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblClientCallCharge_tblExtensionCallCharge")),tblExtensionCallChargeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionCallChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionCallCharge As tblExtensionCallChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionCallCharge = CType(Me.Table,tblExtensionCallChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallCharge.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCallCharge.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCallCharge.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientCallChargeRowParent() As tblClientCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblClientCallCharge_tblExtensionCallCharge")),tblClientCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblClientCallCharge_tblExtensionCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCallCharge.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionCallCharge.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCallChargeRows() As tblCallChargeRow()
            If (Me.Table.ChildRelations("tblExtensionCallCharge_tblCallCharge") Is Nothing) Then
                Return New tblCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblExtensionCallCharge_tblCallCharge")),tblCallChargeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblGlobalDialDiscountStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGlobalDialDiscountStamp As tblGlobalDialDiscountStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGlobalDialDiscountStamp = CType(Me.Table,tblGlobalDialDiscountStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeLevelID() As Integer
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscountStamp.ChargeLevelIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscountStamp.ChargeLevelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As System.Guid
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscountStamp.pkidColumn),System.Guid)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscountStamp.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscountStamp.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscountStamp.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblGlobalDialDiscountStamp.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblGlobalDialDiscountStamp.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblChargeLevelRow() As tblChargeLevelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblGlobalDialDiscountStamp_tblChargeLevel")),tblChargeLevelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblGlobalDialDiscountStamp_tblChargeLevel"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCallChargeRow() As tblCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblCallCharge_tblGlobalDialDiscountStamp")),tblCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblCallCharge_tblGlobalDialDiscountStamp"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBillingTypeStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBillingTypeStamp As tblBillingTypeStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBillingTypeStamp = CType(Me.Table,tblBillingTypeStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblBillingTypeStamp.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingTypeStamp.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblBillingTypeStamp.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingTypeStamp.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblBillingTypeStamp.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBillingTypeStamp.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblBillingTypeStamp.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingTypeStamp.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCallChargeRows() As tblCallChargeRow()
            If (Me.Table.ChildRelations("tblBillingTypeStamp_tblCallCharge") Is Nothing) Then
                Return New tblCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblBillingTypeStamp_tblCallCharge")),tblCallChargeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBillingTypeMarkupStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBillingTypeMarkupStamp As tblBillingTypeMarkupStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBillingTypeMarkupStamp = CType(Me.Table,tblBillingTypeMarkupStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeLevelID() As Integer
            Get
                Return CType(Me(Me.tabletblBillingTypeMarkupStamp.ChargeLevelIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBillingTypeMarkupStamp.ChargeLevelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As System.Guid
            Get
                Return CType(Me(Me.tabletblBillingTypeMarkupStamp.pkidColumn),System.Guid)
            End Get
            Set
                Me(Me.tabletblBillingTypeMarkupStamp.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblBillingTypeMarkupStamp.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblBillingTypeMarkupStamp.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblChargeLevelRow() As tblChargeLevelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingTypeMarkupStamp_tblChargeLevel")),tblChargeLevelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingTypeMarkupStamp_tblChargeLevel"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCallChargeRow() As tblCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblBillingTypeMarkupStamp_tblCallCharge")),tblCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblBillingTypeMarkupStamp_tblCallCharge"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCustomRateStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCustomRateStamp As tblCustomRateStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCustomRateStamp = CType(Me.Table,tblCustomRateStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As System.Guid
            Get
                Return CType(Me(Me.tabletblCustomRateStamp.pkidColumn),System.Guid)
            End Get
            Set
                Me(Me.tabletblCustomRateStamp.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblCustomRateStamp.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCustomRateStamp.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblCustomRateStamp.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCustomRateStamp.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblCustomRateStamp.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCustomRateStamp.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomRateStamp.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblCustomRateStamp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomRateStamp.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblRateStampRow() As tblRateStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblRateStamp_tblCustomRateStamp")),tblRateStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblRateStamp_tblCustomRateStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomRateStamp.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblCustomRateStamp.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientGroupDiscountStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientGroupDiscountStamp As tblClientGroupDiscountStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientGroupDiscountStamp = CType(Me.Table,tblClientGroupDiscountStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.ClientIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
