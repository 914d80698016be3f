Option Strict Off
Option Explicit On

Partial Public Class CBSDataSetView
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblExtensionAllocationViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.ExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extension' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocationView.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'tblExtensionAllocationView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REfNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocationView.REfNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocationView.REfNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.LocationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationCodeNull()
            Me(Me.tabletblExtensionAllocationView.LocationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            Me(Me.tabletblExtensionAllocationView.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblExtensionAllocationView.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIDNull()
            Me(Me.tabletblExtensionAllocationView.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tabletblExtensionAllocationView.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblExtensionAllocationView.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtensionNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.ExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtensionNull()
            Me(Me.tabletblExtensionAllocationView.ExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tabletblExtensionAllocationView.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblExtensionAllocationView.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tabletblExtensionAllocationView.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCallDataViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCallDataView As tblCallDataViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallDataView = CType(Me.Table,tblCallDataViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pkid() As Global.System.Guid
            Get
                Return CType(Me(Me.tabletblCallDataView.pkidColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tabletblCallDataView.pkidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property isBillable() As Boolean
            Get
                Return CType(Me(Me.tabletblCallDataView.isBillableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCallDataView.isBillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblCallDataView.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDataView.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberDialed() As String
            Get
                Return CType(Me(Me.tabletblCallDataView.NumberDialedColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDataView.NumberDialedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeOrigination() As Date
            Get
                Return CType(Me(Me.tabletblCallDataView.DateTimeOriginationColumn),Date)
            End Get
            Set
                Me(Me.tabletblCallDataView.DateTimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDataView.NationalCallTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalCallTypeID' in table 'tblCallDataView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDataView.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDataView.AccountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCode' in table 'tblCallDataView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDataView.AccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblCallDataView.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDataView.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCallDataView.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDataView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallDataTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblCallDataView.CallDataTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCallDataView.CallDataTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallDataTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDataView.CallDataTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallDataTypeName' in table 'tblCallDataView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDataView.CallDataTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCallDataView.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCallDataView.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDataView.TimeOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOrigination' in table 'tblCallDataView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDataView.TimeOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOrigination() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCallDataView.DateOriginationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOrigination' in table 'tblCallDataView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCallDataView.DateOriginationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalCallTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDataView.NationalCallTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalCallTypeIDNull()
            Me(Me.tabletblCallDataView.NationalCallTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDataView.AccountCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountCodeNull()
            Me(Me.tabletblCallDataView.AccountCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallDataTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDataView.CallDataTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallDataTypeNameNull()
            Me(Me.tabletblCallDataView.CallDataTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDataView.TimeOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeOriginationNull()
            Me(Me.tabletblCallDataView.TimeOriginationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOriginationNull() As Boolean
            Return Me.IsNull(Me.tabletblCallDataView.DateOriginationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOriginationNull()
            Me(Me.tabletblCallDataView.DateOriginationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblNumberPlanViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNumberPlanView As tblNumberPlanViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNumberPlanView = CType(Me.Table,tblNumberPlanViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                If Me.IsCountryCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.CountryCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionPrefix() As String
            Get
                If Me.IsRegionPrefixNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.RegionPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.RegionPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                If Me.IsISOCountryCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.ISOCountryCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryName() As String
            Get
                If Me.IsISOCountryNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.ISOCountryNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.ISOCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaPrefix() As String
            Get
                If Me.IsAreaPrefixNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.AreaPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.AreaPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNumberPlanView.AreaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaID' in table 'tblNumberPlanView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumberPlanView.AreaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaName() As String
            Get
                If Me.IsAreaNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.AreaNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.AreaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalPrefix() As String
            Get
                If Me.IsNationalPrefixNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.NationalPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.NationalPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalPrefixName() As String
            Get
                If Me.IsNationalPrefixNameNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.NationalPrefixNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.NationalPrefixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServicePrefix() As String
            Get
                If Me.IsNationalServicePrefixNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.NationalServicePrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.NationalServicePrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceName() As String
            Get
                If Me.IsNationalServiceNameNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.NationalServiceNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.NationalServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationServicePrefix() As String
            Get
                If Me.IsLocationServicePrefixNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.LocationServicePrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.LocationServicePrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationServiceName() As String
            Get
                If Me.IsLocationServiceNameNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.LocationServiceNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.LocationServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNumberPlanView.BillingTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeID' in table 'tblNumberPlanView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumberPlanView.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeName() As String
            Get
                If Me.IsBillingTypeNameNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.BillingTypeNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.BillingTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                If Me.IsDestinationNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.DestinationColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrefixType() As String
            Get
                If Me.IsPrefixTypeNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.PrefixTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.PrefixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                If Me.IsLocationCodeNull Then
                    Return "(Nothing)"
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.LocationCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionAreaPrefix() As String
            Get
                If Me.IsRegionAreaPrefixNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblNumberPlanView.RegionAreaPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNumberPlanView.RegionAreaPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.CountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryCodeNull()
            Me(Me.tabletblNumberPlanView.CountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegionPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.RegionPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegionPrefixNull()
            Me(Me.tabletblNumberPlanView.RegionPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.ISOCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryCodeNull()
            Me(Me.tabletblNumberPlanView.ISOCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISOCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.ISOCountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISOCountryNameNull()
            Me(Me.tabletblNumberPlanView.ISOCountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.AreaPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaPrefixNull()
            Me(Me.tabletblNumberPlanView.AreaPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.AreaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaIDNull()
            Me(Me.tabletblNumberPlanView.AreaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.AreaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNameNull()
            Me(Me.tabletblNumberPlanView.AreaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.NationalPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalPrefixNull()
            Me(Me.tabletblNumberPlanView.NationalPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalPrefixNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.NationalPrefixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalPrefixNameNull()
            Me(Me.tabletblNumberPlanView.NationalPrefixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalServicePrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblNumberPlanView.NationalServicePrefixColumn)
        End Function
        
    End Class
    
End Class
