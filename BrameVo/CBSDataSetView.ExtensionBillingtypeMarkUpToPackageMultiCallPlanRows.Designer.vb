Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionBillingtypeMarkUpViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionBillingtypeMarkUpView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionBillingtypeMarkUpView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageBillingTypeMarkUpViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageBillingTypeMarkUpView As tblPackageBillingTypeMarkUpViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageBillingTypeMarkUpView = CType(Me.Table,tblPackageBillingTypeMarkUpViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.LocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDesc' in table 'tblPackageBillingTypeMarkUpView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.LocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblPackageBillingTypeMarkUpView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblPackageBillingTypeMarkUpView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblPackageBillingTypeMarkUpView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkUpView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkUpView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageBillingTypeMarkUpView.LocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationDescNull()
            Me(Me.tabletblPackageBillingTypeMarkUpView.LocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            Me(Me.tabletblPackageBillingTypeMarkUpView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblPackageBillingTypeMarkUpView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageBillingTypeMarkUpView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblPackageBillingTypeMarkUpView.RateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageGroupDiscountViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageGroupDiscountView As tblPackageGroupDiscountViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageGroupDiscountView = CType(Me.Table,tblPackageGroupDiscountViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscountView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscountView.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscountView.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscountView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageGroupDiscountView.LocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDesc' in table 'tblPackageGroupDiscountView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.LocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackageGroupDiscountView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageGroupDiscountView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageGroupDiscountView.LocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationDescNull()
            Me(Me.tabletblPackageGroupDiscountView.LocationDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientGroupDiscountViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientGroupDiscountView As tblClientGroupDiscountViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientGroupDiscountView = CType(Me.Table,tblClientGroupDiscountViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientGroupDiscountView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblClientGroupDiscountView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientGroupDiscountView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblClientGroupDiscountView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientGroupDiscountView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientGroupDiscountView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountView.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientGroupDiscountView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblClientGroupDiscountView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientGroupDiscountView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblClientGroupDiscountView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientGroupDiscountView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblClientGroupDiscountView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientGroupDiscountView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientGroupDiscountView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblClientGroupDiscountView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblClientGroupDiscountView.RateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientCallCapPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientCallCapPlanView As tblClientCallCapPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCallCapPlanView = CType(Me.Table,tblClientCallCapPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.FreeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.FreeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCallCapPlanView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientCallCapPlanView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallCapPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallCapPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCallCapPlanView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientCallCapPlanView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionCallCapPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionCallCapPlanView As tblExtensionCallCapPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionCallCapPlanView = CType(Me.Table,tblExtensionCallCapPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.FreeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.FreeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCallCapPlanView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionCallCapPlanView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallCapPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallCapPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCallCapPlanView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionCallCapPlanView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageCallCapPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageCallCapPlanView As tblPackageCallCapPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageCallCapPlanView = CType(Me.Table,tblPackageCallCapPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlanView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageCallCapPlanView.LocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDesc' in table 'tblPackageCallCapPlanView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.LocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlanView.FreeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.FreeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackageCallCapPlanView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageCallCapPlanView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageCallCapPlanView.LocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationDescNull()
            Me(Me.tabletblPackageCallCapPlanView.LocationDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPackageMultiCallPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageMultiCallPlanView As tblPackageMultiCallPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageMultiCallPlanView = CType(Me.Table,tblPackageMultiCallPlanViewDataTable)
        End Sub
        
    End Class
    
End Class
