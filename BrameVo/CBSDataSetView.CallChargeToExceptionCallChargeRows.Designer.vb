Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.RateTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateTypeNameNull()
            Me(Me.tabletblCallChargeView.RateTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.TimeOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeOriginationNull()
            Me(Me.tabletblCallChargeView.TimeOriginationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblCallChargeView.DateOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOriginationNull()
            Me(Me.tabletblCallChargeView.DateOriginationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionCallChargeView As tblExtensionCallChargeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionCallChargeView = CType(Me.Table,tblExtensionCallChargeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCallChargeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionCallChargeView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionCallChargeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionCallChargeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCallChargeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionCallChargeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionCallChargeView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExtensionCallChargeView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientCallChargeView As tblClientCallChargeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCallChargeView = CType(Me.Table,tblClientCallChargeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCallChargeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCallChargeView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblClientCallChargeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientCallChargeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCallChargeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCallChargeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblClientCallChargeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCallChargeView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblClientCallChargeView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryRateViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryRateView As tblCountryRateViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryRateView = CType(Me.Table,tblCountryRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCountryRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryRateView.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRateView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.ISOCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryName' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCountryRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblCountryRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblCountryRateView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            Me(Me.tabletblCountryRateView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblCountryRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblCountryRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblCountryRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblCountryRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tabletblCountryRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblCountryRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExceptionCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExceptionCallChargeView As tblExceptionCallChargeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExceptionCallChargeView = CType(Me.Table,tblExceptionCallChargeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Dim __value As Object = Me(Me.tabletblExceptionCallChargeView.pkidColumn)
                If (__value Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(__value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.CallAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.CallAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeableDuration() As Integer
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.ChargeableDurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ChargeableDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination' in table 'tblExceptionCallChargeView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberDialed() As String
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.NumberDialedColumn),String)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.NumberDialedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeOrigination() As Date
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.DateTimeOriginationColumn),Date)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.DateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.NationalCallTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalCallTypeID' in table 'tblExceptionCallChargeView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.TimeBandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandID' in table 'tblExceptionCallChargeView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.TimeBandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.BillingTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeID' in table 'tblExceptionCallChargeView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.OriginalExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalExtension' in table 'tblExceptionCallChargeView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.OriginalExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExceptionCallChargeView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'tblExceptionCallChargeView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExceptionCallChargeView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.CompanyNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
