Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblObretroPrefixRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallChargeRows() As tblMinimumCallChargeRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblMinimumCallCharge") Is Nothing) Then
                Return New tblMinimumCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblMinimumCallCharge")),tblMinimumCallChargeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalServiceRateRows() As tblClientNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientNationalServiceRate") Is Nothing) Then
                Return New tblClientNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientNationalServiceRate")),tblClientNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientLocationServiceRateRows() As tblClientLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientLocationServiceRate") Is Nothing) Then
                Return New tblClientLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientLocationServiceRate")),tblClientLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalServiceRateRows() As tblExtensionNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionNationalServiceRate") Is Nothing) Then
                Return New tblExtensionNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionNationalServiceRate")),tblExtensionNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalRateRows() As tblExtensionNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionNationalRate") Is Nothing) Then
                Return New tblExtensionNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionNationalRate")),tblExtensionNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionLocationServiceRateRows() As tblExtensionLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionLocationServiceRate") Is Nothing) Then
                Return New tblExtensionLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionLocationServiceRate")),tblExtensionLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalServiceRateRows() As tblPackageNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageNationalServiceRate") Is Nothing) Then
                Return New tblPackageNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageNationalServiceRate")),tblPackageNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageLocationServiceRateRows() As tblPackageLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageLocationServiceRate") Is Nothing) Then
                Return New tblPackageLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageLocationServiceRate")),tblPackageLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalRateRows() As tblPackageNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageNationalRate") Is Nothing) Then
                Return New tblPackageNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageNationalRate")),tblPackageNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalRateRows() As tblNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblNationalRate") Is Nothing) Then
                Return New tblNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblNationalRate")),tblNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceRateRows() As tblLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblLocationServiceRate") Is Nothing) Then
                Return New tblLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblLocationServiceRate")),tblLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTimeBandRows() As tblTimeBandRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblTimeBand") Is Nothing) Then
                Return New tblTimeBandRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblTimeBand")),tblTimeBandRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
     Public Class view_CYRETRAStblCountryRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblCountry As view_CYRETRAStblCountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblCountry = CType(Me.Table,view_CYRETRAStblCountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblCountry.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblCountry.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblCountry.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblCountry.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalCallTypeRows() As tblNationalCallTypeRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblCountry_tblNationalCallType") Is Nothing) Then
                Return New tblNationalCallTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblCountry_tblNationalCallType")),tblNationalCallTypeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblCityRows() As view_CYRETRAStblCityRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblCountry_view_CYRETRAStblCity") Is Nothing) Then
                Return New view_CYRETRAStblCityRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblCountry_view_CYRETRAStblCity")),view_CYRETRAStblCityRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInternationalDialPrefixRows() As tblInternationalDialPrefixRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblCountry_tblInternationalDialPrefix") Is Nothing) Then
                Return New tblInternationalDialPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblCountry_tblInternationalDialPrefix")),tblInternationalDialPrefixRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServicePrefixRows() As tblNationalServicePrefixRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblCountry_tblNationalServicePrefix") Is Nothing) Then
                Return New tblNationalServicePrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblCountry_tblNationalServicePrefix")),tblNationalServicePrefixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
     Public Class tblBillingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBillingType As tblBillingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBillingType = CType(Me.Table,tblBillingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblBillingType.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBillingType.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblBillingType.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingType.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBillingType.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblBillingType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBillingType.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblBillingType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblBillingType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblBillingType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblBillingType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblBillingType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblBillingType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblBillingType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblBillingType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblBillingType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblBillingType.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblBillingType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblRegionPrefixRows() As tblRegionPrefixRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblRegionPrefix") Is Nothing) Then
                Return New tblRegionPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblRegionPrefix")),tblRegionPrefixRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRows() As tblAreaRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblArea") Is Nothing) Then
                Return New tblAreaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblArea")),tblAreaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceRows() As tblNationalServiceRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblNationalService") Is Nothing) Then
                Return New tblNationalServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblNationalService")),tblNationalServiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientMultiCallPlanBillingTypeRows() As tblClientMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblClientMultiCallPlanBillingType") Is Nothing) Then
                Return New tblClientMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblClientMultiCallPlanBillingType")),tblClientMultiCallPlanBillingTypeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionMultiCallPlanBillingTypeRows() As tblExtensionMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblExtensionMultiCallPlanBillingType") Is Nothing) Then
                Return New tblExtensionMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblExtensionMultiCallPlanBillingType")),tblExtensionMultiCallPlanBillingTypeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientBillingTypeMarkupRows() As tblClientBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblClientBillingTypeMarkup") Is Nothing) Then
                Return New tblClientBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblClientBillingTypeMarkup")),tblClientBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionBillingTypeMarkupRows() As tblExtensionBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblExtensionBillingTypeMarkup") Is Nothing) Then
                Return New tblExtensionBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblExtensionBillingTypeMarkup")),tblExtensionBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationBillingTypeMarkupRows() As tblLocationBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblLocationBillingTypeMarkup") Is Nothing) Then
                Return New tblLocationBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblLocationBillingTypeMarkup")),tblLocationBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageBillingTypeMarkupRows() As tblPackageBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblPackageBillingTypeMarkup") Is Nothing) Then
                Return New tblPackageBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblPackageBillingTypeMarkup")),tblPackageBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallDurationRows() As tblMinimumCallDurationRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblMinimumCallDuration") Is Nothing) Then
                Return New tblMinimumCallDurationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblMinimumCallDuration")),tblMinimumCallDurationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallChargeRows() As tblMinimumCallChargeRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblMinimumCallCharge") Is Nothing) Then
                Return New tblMinimumCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblMinimumCallCharge")),tblMinimumCallChargeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageMultiCallPlanBillingTypeRows() As tblPackageMultiCallPlanBillingTypeRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblPackageMultiCallPlanBillingType") Is Nothing) Then
                Return New tblPackageMultiCallPlanBillingTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblPackageMultiCallPlanBillingType")),tblPackageMultiCallPlanBillingTypeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceRows() As tblLocationServiceRow()
            If (Me.Table.ChildRelations("FK_tblBillingType_tblLocationService") Is Nothing) Then
                Return New tblLocationServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblBillingType_tblLocationService")),tblLocationServiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalCallTypeRows() As tblNationalCallTypeRow()
            If (Me.Table.ChildRelations("tblBillingType_tblNationalCallType") Is Nothing) Then
                Return New tblNationalCallTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblBillingType_tblNationalCallType")),tblNationalCallTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
     Public Class tblNationalCallTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalCallType As tblNationalCallTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalCallType = CType(Me.Table,tblNationalCallTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCallType.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCallType.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblNationalCallType.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCallType.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalCallType.BillingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalCallType.BillingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblNationalCallType.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCallType.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalCallType.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblNationalCallType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalCallType.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalCallType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalCallType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalCallType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCallType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalCallType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalCallType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalCallType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalCallType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalCallType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalCallType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBillingTypeRow() As tblBillingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblBillingType_tblNationalCallType")),tblBillingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblBillingType_tblNationalCallType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblCountryRow() As view_CYRETRAStblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblCountry_tblNationalCallType")),view_CYRETRAStblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblCountry_tblNationalCallType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalCallType.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblNationalCallType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalRateRows() As tblClientNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalCallType_tblClientNationalRate") Is Nothing) Then
                Return New tblClientNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalCallType_tblClientNationalRate")),tblClientNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalRateRows() As tblExtensionNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalCallType_tblExtensionNationalRate") Is Nothing) Then
                Return New tblExtensionNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalCallType_tblExtensionNationalRate")),tblExtensionNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalRateRows() As tblPackageNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalCallType_tblPackageNationalRate") Is Nothing) Then
                Return New tblPackageNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalCallType_tblPackageNationalRate")),tblPackageNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalRateRows() As tblNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblNationalCallType_tblNationalRate") Is Nothing) Then
                Return New tblNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalCallType_tblNationalRate")),tblNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalPrefixRows() As tblNationalPrefixRow()
            If (Me.Table.ChildRelations("FK_tblNationalCallType_tblNationalPrefix") Is Nothing) Then
                Return New tblNationalPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblNationalCallType_tblNationalPrefix")),tblNationalPrefixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
     Partial Public Class view_CYRETRAStblLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblLocation As view_CYRETRAStblLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblLocation = CType(Me.Table,view_CYRETRAStblLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblLocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblLocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblLocation.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'view_CYRETRAStblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblLocation.DescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
