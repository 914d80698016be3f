Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientNationalServiceRateViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblClientNationalServiceRateView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblClientNationalServiceRateView' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientNationalServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.NationalServiceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalServiceName' in table 'tblClientNationalServiceRateVie"& _ 
                            "w' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.NationalServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblClientNationalServiceRateView' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientNationalServiceRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblClientNationalServiceRateView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblClientNationalServiceRateView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblClientNationalServiceRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblClientNationalServiceRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalServiceRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblClientNationalServiceRateView' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalServiceRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblClientNationalServiceRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblClientNationalServiceRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientNationalServiceRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalServiceNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.NationalServiceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalServiceNameNull()
            Me(Me.tabletblClientNationalServiceRateView.NationalServiceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblClientNationalServiceRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblClientNationalServiceRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblClientNationalServiceRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblClientNationalServiceRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblClientNationalServiceRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalServiceRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblClientNationalServiceRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionNationalRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalRateView As tblExtensionNationalRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalRateView = CType(Me.Table,tblExtensionNationalRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionNationalRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionNationalRateView' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionNationalRateView' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.NationalCallTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalCallTypeName' in table 'tblExtensionNationalRateView' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.NationalCallTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblExtensionNationalRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExtensionNationalRateView' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionNationalRateView' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblExtensionNationalRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblExtensionNationalRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblExtensionNationalRateView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExtensionNationalRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionNationalRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionNationalRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalCallTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.NationalCallTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalCallTypeNameNull()
            Me(Me.tabletblExtensionNationalRateView.NationalCallTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblExtensionNationalRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExtensionNationalRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionNationalRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblExtensionNationalRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblExtensionNationalRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblExtensionNationalRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExtensionLocationServiceRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionLocationServiceRateView As tblExtensionLocationServiceRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionLocationServiceRateView = CType(Me.Table,tblExtensionLocationServiceRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.SiteIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
