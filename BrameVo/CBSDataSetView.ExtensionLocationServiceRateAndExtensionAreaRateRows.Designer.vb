Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionLocationServiceRateViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over this accessor when Just My Code is on. A
        ''' StrongTypingException raised here is then shown at the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    ' A DBNull in this column makes the String cast throw InvalidCastException.
                    ' The catch rethrows it as StrongTypingException, keeping the original as the
                    ' inner exception. Call IsSiteNameNull first when the value may be missing.
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull. The column converts stored values to its
                    ' String type, so a failed cast here means the cell is null.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionLocationServiceRateView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and turns an Unchanged row into Modified. Inside BeginEdit the value
                ' stays proposed until EndEdit.
                Me(Me.tabletblExtensionLocationServiceRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                ' This getter has no Try and this row has no IsClientIDNull helper. A DBNull here
                ' comes out as a bare InvalidCastException, not StrongTypingException, so callers
                ' treat ClientID as always present.
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionLocationServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionLocationServiceRateView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                ' Extension is read with no null guard, the same way as ClientID. A DBNull gives
                ' InvalidCastException.
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DialNumber() As String
            Get
                ' DialNumber is read with no null guard either, and this row has no helper to test
                ' or clear it.
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.DialNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.DialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationServiceName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.LocationServiceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationServiceName' in table 'tblExtensionLocationServiceRateV"& _ 
                            "iew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.LocationServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                ' Casting DBNull to Integer also throws InvalidCastException, and nothing here
                ' wraps it. TimeBandTypeID has no null helper, so it is expected to hold a number.
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblExtensionLocationServiceRateView"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                ' ObretroPrefix is read unguarded, while ObretroPrefixName beside it may be
                ' null. A row can carry a prefix with no name, but not the reverse.
                Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExtensionLocationServiceRateVie"& _ 
                            "w' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    ' A Decimal cannot hold DBNull, so a missing cap is never read back as 0. The
                    ' getter throws instead. Use IsCapAmountNull to tell a missing cap from a cap
                    ' of 0.
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionLocationServiceRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Write a plain Decimal here. To clear the cap, call SetCapAmountNull, because
                ' this property's type cannot carry DBNull.
                Me(Me.tabletblExtensionLocationServiceRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    ' Unit follows the same rule as CapAmount. A null Unit throws, so test
                    ' IsUnitNull before using the value in any sum.
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblExtensionLocationServiceRateView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' To clear Unit, use SetUnitNull. An Integer value cannot express a missing unit.
                Me(Me.tabletblExtensionLocationServiceRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    ' A null Rate throws rather than reading as 0. Check IsRateNull before pricing
                    ' with it.
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblExtensionLocationServiceRateView' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear Rate, use SetRateNull. Writing 0 stores a real zero rate that
                ' IsRateNull reports as False.
                Me(Me.tabletblExtensionLocationServiceRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    ' A null ConnectionFee throws as well. Test IsConnectionFeeNull to tell "no
                    ' fee recorded" from a fee of 0.
                    Return CType(Me(Me.tabletblExtensionLocationServiceRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblExtensionLocationServiceRateView' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear ConnectionFee, use SetConnectionFeeNull. Writing 0 stores a real zero
                ' fee.
                Me(Me.tabletblExtensionLocationServiceRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            ' Use this before reading SiteName. It reports a null cell without going through the
            ' cast that would throw.
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            ' Convert.DBNull is DBNull.Value. After this call IsSiteNameNull returns True, and the
            ' SiteName getter throws StrongTypingException until a new value is written.
            Me(Me.tabletblExtensionLocationServiceRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionLocationServiceRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionLocationServiceRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationServiceNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.LocationServiceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationServiceNameNull()
            Me(Me.tabletblExtensionLocationServiceRateView.LocationServiceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblExtensionLocationServiceRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExtensionLocationServiceRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            ' After this call the CapAmount getter throws until a value is set again, so check
            ' IsCapAmountNull in code that reads the cap.
            Me(Me.tabletblExtensionLocationServiceRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblExtensionLocationServiceRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            ' After this call the Rate getter throws until a value is set again.
            Me(Me.tabletblExtensionLocationServiceRateView.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionFeeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionLocationServiceRateView.ConnectionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionFeeNull()
            Me(Me.tabletblExtensionLocationServiceRateView.ConnectionFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExtensionAreaRateViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table can only be read
            ' after this call returns.
            MyBase.New(rb)
            ' The cast ties this row to the typed table that built it. A DataRowBuilder from any
            ' other table would make the cast throw, so rows of this type only come from
            ' tblExtensionAreaRateViewDataTable. Every accessor below reads its column objects
            ' from this field.
            Me.tabletblExtensionAreaRateView = CType(Me.Table,tblExtensionAreaRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                ' LocationCode has no Try and no null helper, so a DBNull gives a bare
                ' InvalidCastException.
                Return CType(Me(Me.tabletblExtensionAreaRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                ' SiteID is read unguarded while SiteName may be null. A row can have a site ID
                ' without a name.
                Return CType(Me(Me.tabletblExtensionAreaRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' A DBNull name turns into StrongTypingException, with the
                    ' InvalidCastException as its inner exception. Test IsSiteNameNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                ' ClientID is read unguarded, as in the location-service row.
                Return CType(Me(Me.tabletblExtensionAreaRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                ' Extension is read unguarded. A DBNull gives InvalidCastException.
                Return CType(Me(Me.tabletblExtensionAreaRateView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                ' AreaID has no null helper. Casting DBNull to Integer throws InvalidCastException
                ' without a wrapper.
                Return CType(Me(Me.tabletblExtensionAreaRateView.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.AreaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaName' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.AreaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.ISOCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The ISO country code may be null independently of AreaID. Check
                    ' IsISOCountryCodeNull before using it for lookups.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryCode' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.ISOCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryName' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                ' TimeBandTypeID is read unguarded here too. A DBNull gives InvalidCastException.
                Return CType(Me(Me.tabletblExtensionAreaRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                ' ObretroPrefix is read unguarded, while its name column may be null.
                Return CType(Me(Me.tabletblExtensionAreaRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAreaRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExtensionAreaRateView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    ' A Decimal cannot hold DBNull, so a missing cap throws rather than reading as
                    ' 0. Use IsCapAmountNull to tell the two apart.
                    Return CType(Me(Me.tabletblExtensionAreaRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    ' A null Unit throws StrongTypingException. Test IsUnitNull before doing
                    ' arithmetic with it.
                    Return CType(Me(Me.tabletblExtensionAreaRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    ' A null Rate throws rather than reading as 0. Check IsRateNull first.
                    Return CType(Me(Me.tabletblExtensionAreaRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    ' A null ConnectionFee throws StrongTypingException, so a fee of 0 and a
                    ' missing fee are never confused on read.
                    Return CType(Me(Me.tabletblExtensionAreaRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblExtensionAreaRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAreaRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            ' Stores DBNull.Value. IsSiteNameNull then returns True, and the SiteName getter
            ' throws until a new value is written.
            Me(Me.tabletblExtensionAreaRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionAreaRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionAreaRateView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.AreaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNameNull()
            Me(Me.tabletblExtensionAreaRateView.AreaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.ISOCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryCodeNull()
            Me(Me.tabletblExtensionAreaRateView.ISOCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            Me(Me.tabletblExtensionAreaRateView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.TimeBandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandTypeNameNull()
            Me(Me.tabletblExtensionAreaRateView.TimeBandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExtensionAreaRateView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            ' After this call the CapAmount getter throws until a value is set again.
            Me(Me.tabletblExtensionAreaRateView.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tabletblExtensionAreaRateView.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            ' Test this before reading Rate. It reports DBNull without the cast that would throw.
            Return Me.IsNull(Me.tabletblExtensionAreaRateView.RateColumn)
        End Function
        
    End Class
    
End Class
