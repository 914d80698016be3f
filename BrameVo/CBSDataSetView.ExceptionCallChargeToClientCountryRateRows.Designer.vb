Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExceptionCallChargeViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Try 
                    ' CType of a DBNull to String throws InvalidCastException. The catch rewraps
                    ' it as a StrongTypingException that names the column and table and keeps the
                    ' cast error as the inner exception. When SiteID may be empty, test
                    ' IsSiteIDNull first.
                    Return CType(Me(Me.tabletblExceptionCallChargeView.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'tblExceptionCallChargeView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' Outside BeginEdit the value goes straight into the current version, and inside
                ' an edit it goes into the proposed version. The write raises the table's
                ' ColumnChanging and ColumnChanged events and turns an Unchanged row into
                ' Modified. A value of the wrong type, or one that breaks a constraint, makes the
                ' indexer throw.
                Me(Me.tabletblExceptionCallChargeView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblExceptionCallChargeView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                ' This getter has no catch. A DBNull in LocationCode therefore surfaces as a bare
                ' InvalidCastException, not a StrongTypingException, and a handler that catches
                ' only StrongTypingException will miss it.
                Return CType(Me(Me.tabletblExceptionCallChargeView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                ' As with LocationCode, a DBNull here throws a bare InvalidCastException rather
                ' than a StrongTypingException.
                Return CType(Me(Me.tabletblExceptionCallChargeView.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.TimeOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOrigination' in table 'tblExceptionCallChargeView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.TimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.DateOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOrigination' in table 'tblExceptionCallChargeView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.DateOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalculateResultCode() As Integer
            Get
                Try 
                    ' There is no zero default for an empty column. A stored 3 returns 3, but
                    ' DBNull throws StrongTypingException. A caller that wants 0 for empty must
                    ' check IsCalculateResultCodeNull first.
                    Return CType(Me(Me.tabletblExceptionCallChargeView.CalculateResultCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculateResultCode' in table 'tblExceptionCallCharg"& _ 
                            "eView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.CalculateResultCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalculateResultName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.CalculateResultNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculateResultName' in table 'tblExceptionCallCharge"& _ 
                            "View' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.CalculateResultNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblExceptionCallCharge"& _ 
                            "View' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExceptionCallChargeView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblExceptionCallChargeView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExceptionCallChargeView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDestinationNull() As Boolean
            ' IsNull looks at the proposed value during an edit and at the current value
            ' otherwise. On a row that has already been deleted it throws
            ' DeletedRowInaccessibleException instead of returning a result.
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.DestinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDestinationNull()
            ' Convert.DBNull is DBNull.Value, so afterwards IsDestinationNull returns True. The
            ' column's AllowDBNull setting decides whether the table accepts the empty value.
            Me(Me.tabletblExceptionCallChargeView.DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalCallTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.NationalCallTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalCallTypeIDNull()
            ' Afterwards IsNationalCallTypeIDNull returns True until a value is assigned again.
            Me(Me.tabletblExceptionCallChargeView.NationalCallTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBandIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.TimeBandIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBandIDNull()
            ' Afterwards IsTimeBandIDNull returns True until a value is assigned again.
            Me(Me.tabletblExceptionCallChargeView.TimeBandIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.BillingTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeIDNull()
            ' Clears only this view row's BillingTypeID; BillingTypeName is left as it is.
            Me(Me.tabletblExceptionCallChargeView.BillingTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalExtensionNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.OriginalExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalExtensionNull()
            Me(Me.tabletblExceptionCallChargeView.OriginalExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIDNull()
            Me(Me.tabletblExceptionCallChargeView.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExceptionCallChargeView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            ' Use this test before reading SiteID, because that getter throws on an empty value.
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            ' Until SiteID is assigned again, its getter throws StrongTypingException.
            Me(Me.tabletblExceptionCallChargeView.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExceptionCallChargeView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.TimeOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeOriginationNull()
            ' Until a value is assigned, TimeOrigination throws StrongTypingException; the value
            ' of DateOrigination is not touched.
            Me(Me.tabletblExceptionCallChargeView.TimeOriginationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.DateOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOriginationNull()
            Me(Me.tabletblExceptionCallChargeView.DateOriginationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalculateResultCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.CalculateResultCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalculateResultCodeNull()
            ' After this call the CalculateResultCode getter throws rather than returning 0.
            Me(Me.tabletblExceptionCallChargeView.CalculateResultCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalculateResultNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.CalculateResultNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalculateResultNameNull()
            ' After this call CalculateResultName throws StrongTypingException, and
            ' CalculateResultCode keeps its value.
            Me(Me.tabletblExceptionCallChargeView.CalculateResultNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.ObretroPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroPrefixNameNull()
            Me(Me.tabletblExceptionCallChargeView.ObretroPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExceptionCallChargeView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            Me(Me.tabletblExceptionCallChargeView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAreaViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAreaView As tblAreaViewDataTable
        
        ''' <summary>
        ''' This is Friend, so rows come from the table, not from outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only set once the builder
            ' has attached the row to its table.
            MyBase.New(rb)
            ' If the builder belongs to a table that is not a tblAreaViewDataTable, this cast
            ' throws InvalidCastException.
            Me.tabletblAreaView = CType(Me.Table,tblAreaViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                ' This class has no null test for AreaID, and a DBNull here throws a bare
                ' InvalidCastException.
                Return CType(Me(Me.tabletblAreaView.AreaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaView.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblAreaView.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaView.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                ' As with AreaID, an empty BillingTypeID throws a bare InvalidCastException, and
                ' this class offers no null test for it.
                Return CType(Me(Me.tabletblAreaView.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAreaView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                Try 
                    ' BillingTypeName and ISOCountryName are the only columns in this row with a
                    ' null test and a StrongTypingException on DBNull.
                    Return CType(Me(Me.tabletblAreaView.BillingTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeName' in table 'tblAreaView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblAreaView.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaView.ISOCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryName' in table 'tblAreaView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTypeNameNull() As Boolean
            ' Check this before reading BillingTypeName, whose getter throws when the column is
            ' empty.
            Return Me.IsNull(Me.tabletblAreaView.BillingTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTypeNameNull()
            ' After this, the BillingTypeName getter throws StrongTypingException; BillingTypeID
            ' keeps its value.
            Me(Me.tabletblAreaView.BillingTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            ' After this, the ISOCountryName getter throws StrongTypingException; ISOCountryCode
            ' keeps its value.
            Me(Me.tabletblAreaView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalServicePrefixViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' No column in this row has a null test or a null setter, and every getter turns a DBNull
        ''' into a bare InvalidCastException.
        ''' </summary>
        Private tabletblNationalServicePrefixView As tblNationalServicePrefixViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first, so Me.Table is set before the cast below.
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder's table is not a
            ' tblNationalServicePrefixViewDataTable.
            Me.tabletblNationalServicePrefixView = CType(Me.Table,tblNationalServicePrefixViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefixView.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefixView.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefixView.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefixView.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServicePrefixView.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefixView.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceName() As String
            Get
                Return CType(Me(Me.tabletblNationalServicePrefixView.NationalServiceNameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefixView.NationalServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                ' Prefix is returned exactly as stored, as a String, so leading zeros survive. For
                ' example, "0800" stays "0800".
                Return CType(Me(Me.tabletblNationalServicePrefixView.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServicePrefixView.PrefixColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientCountryRateViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first, so Me.Table is set before the cast below.
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder's table is not a
            ' tblClientCountryRateViewDataTable.
            Me.tabletblClientCountryRateView = CType(Me.Table,tblClientCountryRateViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientCountryRateView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                ' SiteID is wrapped in a catch on the exception view row but not here, so on this
                ' row a DBNull throws a bare InvalidCastException.
                Return CType(Me(Me.tabletblClientCountryRateView.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'tblClientCountryRateView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                ' A DBNull in ClientID throws a bare InvalidCastException, not a
                ' StrongTypingException.
                Return CType(Me(Me.tabletblClientCountryRateView.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblClientCountryRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblClientCountryRateView' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblClientCountryRateView.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.ISOCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISOCountryName' in table 'tblClientCountryRateView' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                ' A DBNull in TimeBandTypeID throws a bare InvalidCastException, unlike
                ' TimeBandTypeName.
                Return CType(Me(Me.tabletblClientCountryRateView.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.TimeBandTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBandTypeName' in table 'tblClientCountryRateView' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.TimeBandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                ' ObretroPrefix has no catch, while ObretroPrefixName has one. A DBNull in
                ' ObretroPrefix therefore throws a bare InvalidCastException.
                Return CType(Me(Me.tabletblClientCountryRateView.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefixName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClientCountryRateView.ObretroPrefixNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroPrefixName' in table 'tblClientCountryRateView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ObretroPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    ' The stored Decimal is unboxed unchanged, so a stored 0.05 comes back as
                    ' exactly 0.05 with no floating-point rounding. An empty CapAmount throws
                    ' StrongTypingException rather than returning 0.
                    Return CType(Me(Me.tabletblClientCountryRateView.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblClientCountryRateView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Try 
                    ' An empty Unit throws StrongTypingException; a stored 60 returns 60.
                    Return CType(Me(Me.tabletblClientCountryRateView.UnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'tblClientCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    ' As with CapAmount, Rate keeps its exact Decimal value, and DBNull throws
                    ' StrongTypingException rather than giving a zero rate.
                    Return CType(Me(Me.tabletblClientCountryRateView.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'tblClientCountryRateView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Try 
                    ' An empty ConnectionFee throws StrongTypingException, so a fee that is not
                    ' set is never read as 0.
                    Return CType(Me(Me.tabletblClientCountryRateView.ConnectionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFee' in table 'tblClientCountryRateView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientCountryRateView.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            ' Use this test before reading SiteName, whose getter throws when the column is empty.
            Return Me.IsNull(Me.tabletblClientCountryRateView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            ' After this, SiteName throws StrongTypingException until a value is assigned; SiteID
            ' keeps its value.
            Me(Me.tabletblClientCountryRateView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            ' Use this test before reading ClientCode, whose getter throws when the column is
            ' empty.
            Return Me.IsNull(Me.tabletblClientCountryRateView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            ' After this, ClientCode throws StrongTypingException until a value is assigned;
            ' ClientID keeps its value.
            Me(Me.tabletblClientCountryRateView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
