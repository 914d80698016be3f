Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientBillingTypeMarkupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblClientBillingTypeMarkup")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblClientBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblObretroPrefixRow() As tblObretroPrefixRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientBillingTypeMarkup")),tblObretroPrefixRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblObretroPrefix_tblClientBillingTypeMarkup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientAllocationRowParent() As tblClientAllocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_ClientAllocation_tblClientBillingTypeMarkup")),tblClientAllocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_ClientAllocation_tblClientBillingTypeMarkup"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblExtensionMultiCallPlanBillingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExtensionMultiCallPlanBillingType As tblExtensionMultiCallPlanBillingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionMultiCallPlanBillingType =CType(Me.Table,tblExtensionMultiCallPlanBillingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionMultiCallPlanBillingType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblExtensionMultiCallPlanBillingType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblExtensionMultiCallPlanBillingType")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblExtensionMultiCallPlanBillingType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblExtensionMultiCallPlanRowParent() As tblExtensionMultiCallPlanRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType")),tblExtensionMultiCallPlanRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblExtensionMultiCallPlan_tblExtensionMultiCallPlanBillingType"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientMultiCallPlanBillingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClientMultiCallPlanBillingType As tblClientMultiCallPlanBillingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientMultiCallPlanBillingType =CType(Me.Table,tblClientMultiCallPlanBillingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClientMultiCallPlanBillingType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblClientMultiCallPlanBillingType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblClientMultiCallPlanBillingType")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblClientMultiCallPlanBillingType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientMultiCallPlanRowParent() As tblClientMultiCallPlanRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType")),tblClientMultiCallPlanRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClientMultiCallPlan_tblClientMultiCallPlanBillingType"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalService As tblNationalServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalService =CType(Me.Table,tblNationalServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalService.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalService.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalService.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalService.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblNationalService.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalService.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalService.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalService.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalService.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalService.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalService.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalService.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalService.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalService.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalService.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalService.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblBillingType_tblNationalService")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblBillingType_tblNationalService"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServicePrefixRows() As tblNationalServicePrefixRow()
            If (Me.Table.ChildRelations("FK_tblNationalService_tblNationalServicePrefix") Is Nothing) Then
                Return New tblNationalServicePrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalService_tblNationalServicePrefix")),tblNationalServicePrefixRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceRateRows() As tblNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalService_tblNationalServiceRate") Is Nothing) Then
                Return New tblNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalService_tblNationalServiceRate")),tblNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalServiceRateRows() As tblClientNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalService_tblClientNationalServiceRate") Is Nothing) Then
                Return New tblClientNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalService_tblClientNationalServiceRate")),tblClientNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalServiceRateRows() As tblExtensionNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalService_tblExtensionNationalServiceRate") Is Nothing) Then
                Return New tblExtensionNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalService_tblExtensionNationalServiceRate")),tblExtensionNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalServiceRateRows() As tblPackageNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalService_tblPackageNationalServiceRate") Is Nothing) Then
                Return New tblPackageNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalService_tblPackageNationalServiceRate")),tblPackageNationalServiceRateRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalServiceCustomRateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalServiceCustomRate As tblNationalServiceCustomRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalServiceCustomRate =CType(Me.Table,tblNationalServiceCustomRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.NationalServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.NationalServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.UnitColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalServiceCustomRate.IntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'tblNationalServiceCustomRate' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.IntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalServiceCustomRate.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalServiceCustomRate.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalServiceRateRowParent() As tblNationalServiceRateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalServiceRate_tblNationalServiceCustomRate")),tblNationalServiceRateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalServiceRate_tblNationalServiceCustomRate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntervalNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalServiceCustomRate.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntervalNull()
            Me(Me.tabletblNationalServiceCustomRate.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblISOCountryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblISOCountry As tblISOCountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblISOCountry =CType(Me.Table,tblISOCountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISOCountryCode() As String
            Get
                Return CType(Me(Me.tabletblISOCountry.ISOCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblISOCountry.ISOCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryName() As String
            Get
                Return CType(Me(Me.tabletblISOCountry.CountryNameColumn),String)
            End Get
            Set
                Me(Me.tabletblISOCountry.CountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblISOCountry.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblISOCountry.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblISOCountry.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblISOCountry.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblISOCountry.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblISOCountry.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblISOCountry.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblISOCountry.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionCountryRateRows() As tblExtensionCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblISOCountry_tblExtensionCountryRate") Is Nothing) Then
                Return New tblExtensionCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblISOCountry_tblExtensionCountryRate")),tblExtensionCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientCountryRateRows() As tblClientCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblISOCountry_tblClientCountryRate") Is Nothing) Then
                Return New tblClientCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblISOCountry_tblClientCountryRate")),tblClientCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCountryRateRows() As tblPackageCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblISOCountry_tblPackageCountryRate") Is Nothing) Then
                Return New tblPackageCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblISOCountry_tblPackageCountryRate")),tblPackageCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryRateRows() As tblCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblISOCountry_tblCountryRate") Is Nothing) Then
                Return New tblCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblISOCountry_tblCountryRate")),tblCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRows() As tblAreaRow()
            If (Me.Table.ChildRelations("FK_tblISOCountry_tblArea") Is Nothing) Then
                Return New tblAreaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblISOCountry_tblArea")),tblAreaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblAreaPrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAreaPrefix As tblAreaPrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAreaPrefix =CType(Me.Table,tblAreaPrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionPrefix() As String
            Get
                Return CType(Me(Me.tabletblAreaPrefix.RegionPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.RegionPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaPrefix() As String
            Get
                Return CType(Me(Me.tabletblAreaPrefix.AreaPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblAreaPrefix.AreaPrefixColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
