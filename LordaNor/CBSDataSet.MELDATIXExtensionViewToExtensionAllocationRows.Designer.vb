Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_MELDATIXExtensionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_view_MELDATIXExtension")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_view_MELDATIXExtension"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_FreeTrialExtensionAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_FreeTrialExtensionAllocation As view_FreeTrialExtensionAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_FreeTrialExtensionAllocation = CType(Me.Table,view_FreeTrialExtensionAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'view_FreeTrialExtensionAllocation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProspectID() As Integer
            Get
                Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.ProspectIDColumn),Integer)
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.ProspectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.ExtensionNoColumn),String)
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.ExtensionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'view_FreeTrialExtensionAllocation' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tableview_FreeTrialExtensionAllocation.EnddateColumn),Date)
            End Get
            Set
                Me(Me.tableview_FreeTrialExtensionAllocation.EnddateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblSiteRowParent() As view_CYRETRAStblSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation")),view_CYRETRAStblSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tableview_FreeTrialExtensionAllocation.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            Me(Me.tableview_FreeTrialExtensionAllocation.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableview_FreeTrialExtensionAllocation.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableview_FreeTrialExtensionAllocation.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_ZALDEZOTeamAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_ZALDEZOTeamAllocation As view_ZALDEZOTeamAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ZALDEZOTeamAllocation = CType(Me.Table,view_ZALDEZOTeamAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.ExtensionNoColumn),String)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.ExtensionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBSCode() As String
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.CBSCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.CBSCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentCode() As String
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.DepartmentCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.DepartmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'view_ZALDEZOTeamAllocation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'view_ZALDEZOTeamAllocation' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tableview_ZALDEZOTeamAllocation.ContactNoColumn),Integer)
            End Get
            Set
                Me(Me.tableview_ZALDEZOTeamAllocation.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblSiteRow() As view_CYRETRAStblSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation")),view_CYRETRAStblSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableview_ZALDEZOTeamAllocation.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableview_ZALDEZOTeamAllocation.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableview_ZALDEZOTeamAllocation.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableview_ZALDEZOTeamAllocation.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientNationalRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientNationalRate As tblClientNationalRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientNationalRate = CType(Me.Table,tblClientNationalRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalRate.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClientNationalRate.CapAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapAmount' in table 'tblClientNationalRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClientNationalRate.CapAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblClientNationalRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionFee() As Decimal
            Get
                Return CType(Me(Me.tabletblClientNationalRate.ConnectionFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.ConnectionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientNationalRate.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientNationalRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientNationalRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientNationalRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalCallTypeRow() As tblNationalCallTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalCallType_tblClientNationalRate")),tblNationalCallTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalCallType_tblClientNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientNationalRate")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTimeBandTypeRow() As tblTimeBandTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblTimeBandType_tblClientNationalRate")),tblTimeBandTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblTimeBandType_tblClientNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientNationalRate")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientNationalRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblClientNationalRate.CapAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapAmountNull()
            Me(Me.tabletblClientNationalRate.CapAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalCustomRateRows() As tblClientNationalCustomRateRow()
            If (Me.Table.ChildRelations("FK_tblClientNationalRate_tblClientNationalCustomRate") Is Nothing) Then
                Return New tblClientNationalCustomRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblClientNationalRate_tblClientNationalCustomRate")),tblClientNationalCustomRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblClientRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblClient As view_CYRETRAStblClientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblClient = CType(Me.Table,view_CYRETRAStblClientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblClient.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClient.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblClient.ClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClient.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblClient.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClient.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClient.CurrentSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentSite' in table 'view_CYRETRAStblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClient.CurrentSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientType() As Integer
            Get
                Return CType(Me(Me.tableview_CYRETRAStblClient.ClientTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClient.ClientTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblClientTypeRow() As view_CYRETRAStblClientTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblClientType_view_CYRETRAStblClient")),view_CYRETRAStblClientTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblClientType_view_CYRETRAStblClient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblSiteRow() As view_CYRETRAStblSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblSite_view_CYRETRAStblClient")),view_CYRETRAStblSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblSite_view_CYRETRAStblClient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentSiteNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClient.CurrentSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentSiteNull()
            Me(Me.tableview_CYRETRAStblClient.CurrentSiteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblClientTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblClientType As view_CYRETRAStblClientTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblClientType = CType(Me.Table,view_CYRETRAStblClientTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientType() As Integer
            Get
                Return CType(Me(Me.tableview_CYRETRAStblClientType.ClientTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientType.ClientTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblClientType.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'view_CYRETRAStblClientType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblClientType.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblClientType.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableview_CYRETRAStblClientType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblClientRows() As view_CYRETRAStblClientRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblClientType_view_CYRETRAStblClient") Is Nothing) Then
                Return New view_CYRETRAStblClientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblClientType_view_CYRETRAStblClient")),view_CYRETRAStblClientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblExtensionAllocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAllocation = CType(Me.Table,tblExtensionAllocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExtensionAllocation.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'tblExtensionAllocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.EndDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
