Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientCountryRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientCountryRateView As tblClientCountryRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientCountryRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            Me(Me.tabletblClientCountryRateView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblClientCountryRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblClientCountryRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblClientCountryRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblClientCountryRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblClientCountryRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCountryRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblClientCountryRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionCountryRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionCountryRateView As tblExtensionCountryRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionCountryRateView = CType(Me.Table,tblExtensionCountryRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionCountryRateView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionCountryRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.ISOCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryName' in table 'tblExtensionCountryRateView' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblExtensionCountryRateView' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionCountryRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExtensionCountryRateView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionCountryRateView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblExtensionCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblExtensionCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCountryRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblExtensionCountryRateView' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCountryRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExtensionCountryRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionCountryRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionCountryRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            Me(Me.tabletblExtensionCountryRateView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblExtensionCountryRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExtensionCountryRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionCountryRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblExtensionCountryRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblExtensionCountryRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCountryRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblExtensionCountryRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblClientViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblClientView As view_CYRETRAStblClientViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblClientView = CType(Me.Table,view_CYRETRAStblClientViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'view_CYRETRAStblClientView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'view_CYRETRAStblClientView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'view_CYRETRAStblClientView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.DefaultSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSite' in table 'view_CYRETRAStblClientView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.DefaultSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultSiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.DefaultSiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSiteName' in table 'view_CYRETRAStblClientView' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.DefaultSiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.ClientTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientType' in table 'view_CYRETRAStblClientView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.ClientTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientView.ClientTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientTypeName' in table 'view_CYRETRAStblClientView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientView.ClientTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIDNull()
            Me(Me.tableview_CYRETRAStblClientView.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tableview_CYRETRAStblClientView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableview_CYRETRAStblClientView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultSiteNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.DefaultSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultSiteNull()
            Me(Me.tableview_CYRETRAStblClientView.DefaultSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultSiteNameNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.DefaultSiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultSiteNameNull()
            Me(Me.tableview_CYRETRAStblClientView.DefaultSiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientTypeNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.ClientTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientTypeNull()
            Me(Me.tableview_CYRETRAStblClientView.ClientTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientTypeNameNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientView.ClientTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientTypeNameNull()
            Me(Me.tableview_CYRETRAStblClientView.ClientTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExtensionAllocationViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionAllocationView As tblExtensionAllocationViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAllocationView = CType(Me.Table,tblExtensionAllocationViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.LocationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationCode' in table 'tblExtensionAllocationView' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.ClientIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
