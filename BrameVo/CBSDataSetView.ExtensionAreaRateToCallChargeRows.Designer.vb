Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionAreaRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionAreaRateView As tblExtensionAreaRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblExtensionAreaRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblExtensionAreaRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionNationalServiceRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionNationalServiceRateView As tblExtensionNationalServiceRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionNationalServiceRateView = CType(Me.Table,tblExtensionNationalServiceRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionNationalServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionNationalServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionNationalServiceRateView' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.NationalServiceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalServiceName' in table 'tblExtensionNationalServiceRateV"& _ 
                            "iew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.NationalServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblExtensionNationalServiceRateView"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExtensionNationalServiceRateVie"& _ 
                            "w' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionNationalServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblExtensionNationalServiceRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblExtensionNationalServiceRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionNationalServiceRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblExtensionNationalServiceRateView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionNationalServiceRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExtensionNationalServiceRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionNationalServiceRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionNationalServiceRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalServiceNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.NationalServiceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalServiceNameNull()
            Me(Me.tabletblExtensionNationalServiceRateView.NationalServiceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblExtensionNationalServiceRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExtensionNationalServiceRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblExtensionNationalServiceRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblExtensionNationalServiceRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblExtensionNationalServiceRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionNationalServiceRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblExtensionNationalServiceRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCallChargeView As tblCallChargeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallChargeView = CType(Me.Table,tblCallChargeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Return CType(Me(Me.tabletblCallChargeView.pkidColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tabletblCallChargeView.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCallChargeView.CallAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCallChargeView.CallAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCallChargeView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCallChargeView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeableDuration() As Integer
            Get
                Return CType(Me(Me.tabletblCallChargeView.ChargeableDurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallChargeView.ChargeableDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblCallChargeView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallChargeView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberDialed() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.NumberDialedColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.NumberDialedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeOrigination() As Date
            Get
                Return CType(Me(Me.tabletblCallChargeView.DateTimeOriginationColumn),Date)
            End Get
            Set
                Me(Me.tabletblCallChargeView.DateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.NationalCallTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalCallTypeID' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.TimeBandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandID' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.TimeBandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCallChargeView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallChargeView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.OriginalExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalExtension' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.OriginalExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCallChargeView.RateTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallChargeView.RateTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.RateTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateTypeName' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.RateTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCallChargeView.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallChargeView.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.TimeOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOrigination' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.TimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallChargeView.DateOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOrigination' in table 'tblCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallChargeView.DateOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDestinationNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.DestinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDestinationNull()
            Me(Me.tabletblCallChargeView.DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalCallTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.NationalCallTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalCallTypeIDNull()
            Me(Me.tabletblCallChargeView.NationalCallTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.TimeBandIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandIDNull()
            Me(Me.tabletblCallChargeView.TimeBandIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalExtensionNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.OriginalExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalExtensionNull()
            Me(Me.tabletblCallChargeView.OriginalExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblCallChargeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblCallChargeView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
