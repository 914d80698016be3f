Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMinimumCallDurationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblMinimumCallDuration.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblMinimumCallDuration.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblMinimumCallDuration")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblMinimumCallDuration"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblMinimumCallDuration")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblMinimumCallDuration"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblMinimumCallDuration")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblMinimumCallDuration"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageBillingTypeMarkupRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageBillingTypeMarkup As tblPackageBillingTypeMarkupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageBillingTypeMarkup = CType(Me.Table,tblPackageBillingTypeMarkupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.PackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblPackageBillingTypeMarkup.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblPackageBillingTypeMarkup.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageRow() As tblPackageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPackage_tblPackageBillingTypeMarkup")),tblPackageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPackage_tblPackageBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblPackageBillingTypeMarkup")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblPackageBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblPackageBillingTypeMarkup")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblPackageBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationBillingTypeMarkupRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationBillingTypeMarkup As tblLocationBillingTypeMarkupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationBillingTypeMarkup = CType(Me.Table,tblLocationBillingTypeMarkupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblLocationBillingTypeMarkup.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblLocationBillingTypeMarkup.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblLocationBillingTypeMarkup")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblLocationBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblLocationBillingTypeMarkup")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblLocationBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblSite As view_CYRETRAStblSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblSite = CType(Me.Table,view_CYRETRAStblSiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblSite.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblSite.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblSite.SiteNameColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblSite.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblSite.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblSite.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteType() As Integer
            Get
                Return CType(Me(Me.tableview_CYRETRAStblSite.SiteTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblSite.SiteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_view_CYRETRAStblSite")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_view_CYRETRAStblSite"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_FreeTrialExtensionAllocationRows() As view_FreeTrialExtensionAllocationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation") Is Nothing) Then
                Return New view_FreeTrialExtensionAllocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblSite_view_FreeTrialExtensionAllocation")),view_FreeTrialExtensionAllocationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_ZALDEZOTeamAllocationRows() As view_ZALDEZOTeamAllocationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation") Is Nothing) Then
                Return New view_ZALDEZOTeamAllocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblSite_view_ZALDEZOTeamAllocation")),view_ZALDEZOTeamAllocationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblClientRows() As view_CYRETRAStblClientRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblSite_view_CYRETRAStblClient") Is Nothing) Then
                Return New view_CYRETRAStblClientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblSite_view_CYRETRAStblClient")),view_CYRETRAStblClientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientAllocationRows() As tblClientAllocationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblSite_tblClientAllocation") Is Nothing) Then
                Return New tblClientAllocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblSite_tblClientAllocation")),tblClientAllocationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionBillingTypeMarkupRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionBillingTypeMarkup As tblExtensionBillingTypeMarkupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionBillingTypeMarkup = CType(Me.Table,tblExtensionBillingTypeMarkupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionBillingTypeMarkup.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionBillingTypeMarkup.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblExtensionBillingTypeMarkup")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblExtensionBillingTypeMarkup"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientBillingTypeMarkupRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientBillingTypeMarkup As tblClientBillingTypeMarkupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientBillingTypeMarkup = CType(Me.Table,tblClientBillingTypeMarkupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientBillingTypeMarkup.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientBillingTypeMarkup.LastUpdatedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
