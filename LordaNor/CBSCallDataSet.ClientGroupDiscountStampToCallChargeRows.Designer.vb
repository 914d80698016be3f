Option Strict Off
Option Explicit On

Partial Public Class CBSCallDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientGroupDiscountStampRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientGroupDiscountStamp.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientGroupDiscountStamp.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientCallChargeRowParent() As tblClientCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClientCallCharge_tblClientGroupDiscountStamp")),tblClientCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClientCallCharge_tblClientGroupDiscountStamp"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblRateStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRateStamp As tblRateStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRateStamp = CType(Me.Table,tblRateStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblRateStamp.RateTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblRateStamp.RateTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeLevelID() As Integer
            Get
                Return CType(Me(Me.tabletblRateStamp.ChargeLevelIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblRateStamp.ChargeLevelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Return CType(Me(Me.tabletblRateStamp.pkidColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tabletblRateStamp.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRateStamp.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblRateStamp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRateStamp.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblRateStamp.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblRateStamp.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblRateStamp.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblRateStamp.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblRateStamp.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblRateStamp.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRateStamp.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tblRateStamp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRateStamp.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblChargeLevelRow() As tblChargeLevelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblChargeLevel_tblRateStamp")),tblChargeLevelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblChargeLevel_tblRateStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblRateTypeRow() As tblRateTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblRateType_tblRateStamp")),tblRateTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblRateType_tblRateStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCallChargeRow() As tblCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblCallCharge_tblRateStamp")),tblCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblCallCharge_tblRateStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblRateStamp.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblRateStamp.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRateStamp.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tabletblRateStamp.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCustomRateStampRows() As tblCustomRateStampRow()
            If (Me.Table.ChildRelations("tblRateStamp_tblCustomRateStamp") Is Nothing) Then
                Return New tblCustomRateStampRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblRateStamp_tblCustomRateStamp")),tblCustomRateStampRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTimeBandStampRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTimeBandStamp As tblTimeBandStampDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTimeBandStamp = CType(Me.Table,tblTimeBandStampDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.TimeBandIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.TimeBandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.StartTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDayOfWeekIndex() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.StartDayOfWeekIndexColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.StartDayOfWeekIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTime() As Date
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.EndTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDayOfWeekIndex() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandStamp.EndDayOfWeekIndexColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandStamp.EndDayOfWeekIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeStampRowParent() As tblTimeBandTypeStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblTimeBandTypeStamp_tblTimeBandStamp")),tblTimeBandTypeStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblTimeBandTypeStamp_tblTimeBandStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixStampRowParent() As tblObretroPrefixStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblObretroPrefixStamp_tblTimeBandStamp")),tblObretroPrefixStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblObretroPrefixStamp_tblTimeBandStamp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCallChargeRows() As tblCallChargeRow()
            If (Me.Table.ChildRelations("tblTimeBandStamp_tblCallCharge") Is Nothing) Then
                Return New tblCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblTimeBandStamp_tblCallCharge")),tblCallChargeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCallChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCallCharge As tblCallChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallCharge = CType(Me.Table,tblCallChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Return CType(Me(Me.tabletblCallCharge.pkidColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tabletblCallCharge.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCallCharge.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallCharge.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCallCharge.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallCharge.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'tblCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'tblCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblCallCharge.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblCallCharge.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.OriginalExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalExtension' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.OriginalExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblCallCharge.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblCallCharge.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.TimeBandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandID' in table 'tblCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.TimeBandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.NationalCallTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalCallTypeID' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeOrigination() As Date
            Get
                Return CType(Me(Me.tabletblCallCharge.DateTimeOriginationColumn),Date)
            End Get
            Set
                Me(Me.tabletblCallCharge.DateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberDialed() As String
            Get
                Return CType(Me(Me.tabletblCallCharge.NumberDialedColumn),String)
            End Get
            Set
                Me(Me.tabletblCallCharge.NumberDialedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblCallCharge.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallCharge.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeableDuration() As Integer
            Get
                Return CType(Me(Me.tabletblCallCharge.ChargeableDurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallCharge.ChargeableDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCallCharge.ChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCallCharge.ChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCallCharge.CallAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCallCharge.CallAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultCode() As Integer
            Get
                Return CType(Me(Me.tabletblCallCharge.ResultCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallCharge.ResultCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.NationalServiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalServiceID' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationServiceDialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.LocationServiceDialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationServiceDialNumber' in table 'tblCallCharge' is DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.LocationServiceDialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.ISOCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryCode' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.AreaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaID' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.BillingTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeID' in table 'tblCallCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBSCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.CBSCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBSCode' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.CBSCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallCharge.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblCallCharge' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallCharge.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixStampRowParent() As tblObretroPrefixStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblObretroPrefixStamp_tblCallCharge")),tblObretroPrefixStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblObretroPrefixStamp_tblCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblExtensionCallChargeRowParent() As tblExtensionCallChargeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblExtensionCallCharge_tblCallCharge")),tblExtensionCallChargeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblExtensionCallCharge_tblCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCalculateResultCodeRow() As tblCalculateResultCodeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCalculateResultCode_tblCallCharge")),tblCalculateResultCodeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCalculateResultCode_tblCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeStampRowParent() As tblBillingTypeStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblBillingTypeStamp_tblCallCharge")),tblBillingTypeStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblBillingTypeStamp_tblCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandStampRowParent() As tblTimeBandStampRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblTimeBandStamp_tblCallCharge")),tblTimeBandStampRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblTimeBandStamp_tblCallCharge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallCharge.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            Me(Me.tabletblCallCharge.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallCharge.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIDNull()
            Me(Me.tabletblCallCharge.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalExtensionNull() As Boolean
            Return Me.IsNull(Me.tabletblCallCharge.OriginalExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalExtensionNull()
            Me(Me.tabletblCallCharge.OriginalExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallCharge.TimeBandIDColumn)
        End Function
        
    End Class
    
End Class
