Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPackageMultiCallPlanViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageMultiCallPlanView.LocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDesc' in table 'tblPackageMultiCallPlanView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.LocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageMultiCallPlanView.LocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationDescNull()
            Me(Me.tabletblPackageMultiCallPlanView.LocationDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientMultiCallPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientMultiCallPlanView As tblClientMultiCallPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientMultiCallPlanView = CType(Me.Table,tblClientMultiCallPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientMultiCallPlanView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientMultiCallPlanView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientMultiCallPlanView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientMultiCallPlanView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionMultiCallPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionMultiCallPlanView As tblExtensionMultiCallPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionMultiCallPlanView = CType(Me.Table,tblExtensionMultiCallPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionMultiCallPlanView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionMultiCallPlanView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionMultiCallPlanView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionMultiCallPlanView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageMultiCallPlanBillingTypeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageMultiCallPlanBillingTypeView As tblPackageMultiCallPlanBillingTypeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageMultiCallPlanBillingTypeView = CType(Me.Table,tblPackageMultiCallPlanBillingTypeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDesc' in table 'tblPackageMultiCallPlanBillingTypeV"& _ 
                            "iew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblPackageMultiCallPlanBillingT"& _ 
                            "ypeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblPackageMultiCallPlanBillingTypeView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageMultiCallPlanBillingTypeView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationDescNull()
            Me(Me.tabletblPackageMultiCallPlanBillingTypeView.LocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            Me(Me.tabletblPackageMultiCallPlanBillingTypeView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientMultiCallPlanBillingTypeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientMultiCallPlanBillingTypeView As tblClientMultiCallPlanBillingTypeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientMultiCallPlanBillingTypeView = CType(Me.Table,tblClientMultiCallPlanBillingTypeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientMultiCallPlanBillingTypeVi"& _ 
                            "ew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblClientMultiCallPlanBillingTyp"& _ 
                            "eView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingTypeView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingTypeView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientMultiCallPlanBillingTypeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientMultiCallPlanBillingTypeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            Me(Me.tabletblClientMultiCallPlanBillingTypeView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionMultiCallPlanBillingTypeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionMultiCallPlanBillingTypeView As tblExtensionMultiCallPlanBillingTypeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionMultiCallPlanBillingTypeView = CType(Me.Table,tblExtensionMultiCallPlanBillingTypeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionMultiCallPlanBillingType"& _ 
                            "View' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblExtensionMultiCallPlanBilling"& _ 
                            "TypeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.PackageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.PackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionMultiCallPlanBillingTypeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            Me(Me.tabletblExtensionMultiCallPlanBillingTypeView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPackageNationalRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageNationalRateView As tblPackageNationalRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageNationalRateView = CType(Me.Table,tblPackageNationalRateViewDataTable)
        End Sub
        
    End Class
    
End Class
