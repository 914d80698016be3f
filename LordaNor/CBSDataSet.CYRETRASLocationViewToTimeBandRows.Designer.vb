Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_CYRETRAStblLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblLocation.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblLocation.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblCityRow() As view_CYRETRAStblCityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblCity_view_CYRETRAStblLocation")),view_CYRETRAStblCityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblCity_view_CYRETRAStblLocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblLocation.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableview_CYRETRAStblLocation.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRateRows() As tblAreaRateRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblAreaRate") Is Nothing) Then
                Return New tblAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblAreaRate")),tblAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryRateRows() As tblCountryRateRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblCountryRate") Is Nothing) Then
                Return New tblCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblCountryRate")),tblCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTimeBandRows() As tblTimeBandRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblTimeBand") Is Nothing) Then
                Return New tblTimeBandRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblTimeBand")),tblTimeBandRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblBillingPeriodRows() As view_CYRETRAStblBillingPeriodRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod") Is Nothing) Then
                Return New view_CYRETRAStblBillingPeriodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_view_CYRETRAStblBillingPeriod")),view_CYRETRAStblBillingPeriodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblGlobalDialDiscountRows() As tblGlobalDialDiscountRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblGlobalDialDiscount") Is Nothing) Then
                Return New tblGlobalDialDiscountRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblGlobalDialDiscount")),tblGlobalDialDiscountRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallDurationRows() As tblMinimumCallDurationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblMinimumCallDuration") Is Nothing) Then
                Return New tblMinimumCallDurationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblMinimumCallDuration")),tblMinimumCallDurationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallChargeRows() As tblMinimumCallChargeRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblMinimumCallCharge") Is Nothing) Then
                Return New tblMinimumCallChargeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblMinimumCallCharge")),tblMinimumCallChargeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageBillingTypeMarkupRows() As tblPackageBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup") Is Nothing) Then
                Return New tblPackageBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageBillingTypeMarkup")),tblPackageBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageGroupDiscountRows() As tblPackageGroupDiscountRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageGroupDiscount") Is Nothing) Then
                Return New tblPackageGroupDiscountRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageGroupDiscount")),tblPackageGroupDiscountRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageMultiCallPlanRows() As tblPackageMultiCallPlanRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageMultiCallPlan") Is Nothing) Then
                Return New tblPackageMultiCallPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageMultiCallPlan")),tblPackageMultiCallPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCallCapPlanRows() As tblPackageCallCapPlanRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageCallCapPlan") Is Nothing) Then
                Return New tblPackageCallCapPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageCallCapPlan")),tblPackageCallCapPlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalRateRows() As tblNationalRateRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblNationalRate") Is Nothing) Then
                Return New tblNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblNationalRate")),tblNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationBillingTypeMarkupRows() As tblLocationBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup") Is Nothing) Then
                Return New tblLocationBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblLocationBillingTypeMarkup")),tblLocationBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceRows() As tblLocationServiceRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblLocationService") Is Nothing) Then
                Return New tblLocationServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblLocationService")),tblLocationServiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalPrefixRows() As tblNationalPrefixRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblNationalPrefix") Is Nothing) Then
                Return New tblNationalPrefixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblNationalPrefix")),tblNationalPrefixRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalRateRows() As tblPackageNationalRateRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageNationalRate") Is Nothing) Then
                Return New tblPackageNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageNationalRate")),tblPackageNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblSiteRows() As view_CYRETRAStblSiteRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_view_CYRETRAStblSite") Is Nothing) Then
                Return New view_CYRETRAStblSiteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_view_CYRETRAStblSite")),view_CYRETRAStblSiteRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalServiceRateRows() As tblPackageNationalServiceRateRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageNationalServiceRate") Is Nothing) Then
                Return New tblPackageNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblPackageNationalServiceRate")),tblPackageNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageAreaRateRows() As tblPackageAreaRateRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblPackageAreaRate") Is Nothing) Then
                Return New tblPackageAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblPackageAreaRate")),tblPackageAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCountryRateRows() As tblPackageCountryRateRow()
            If (Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblPackageCountryRate") Is Nothing) Then
                Return New tblPackageCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_view_CYRETRAStblLocation_tblPackageCountryRate")),tblPackageCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceRateRows() As tblNationalServiceRateRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblNationalServiceRate") Is Nothing) Then
                Return New tblNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblNationalServiceRate")),tblNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_MELDATIXExtensionRows() As view_MELDATIXExtensionRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_view_MELDATIXExtension") Is Nothing) Then
                Return New view_MELDATIXExtensionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_view_MELDATIXExtension")),view_MELDATIXExtensionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationParseSettingRows() As tblLocationParseSettingRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblLocationParseSetting") Is Nothing) Then
                Return New tblLocationParseSettingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblLocationParseSetting")),tblLocationParseSettingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDigitTranslationRows() As tblDigitTranslationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblLocation_tblDigitTranslation") Is Nothing) Then
                Return New tblDigitTranslationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblLocation_tblDigitTranslation")),tblDigitTranslationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNationalPrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNationalPrefix As tblNationalPrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNationalPrefix = CType(Me.Table,tblNationalPrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNationalPrefix.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblNationalPrefix.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblNationalPrefix.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNationalPrefix.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblNationalPrefix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNationalPrefix.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NationalCallTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblNationalPrefix.NationalCallTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.NationalCallTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblNationalPrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalPrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblNationalPrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblNationalPrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblNationalPrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNationalPrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblNationalCallTypeRow() As tblNationalCallTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNationalCallType_tblNationalPrefix")),tblNationalCallTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNationalCallType_tblNationalPrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblLocationRow() As view_CYRETRAStblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblLocation_tblNationalPrefix")),view_CYRETRAStblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblLocation_tblNationalPrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblNationalPrefix.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblNationalPrefix.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblInternationalDialPrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblInternationalDialPrefix As tblInternationalDialPrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInternationalDialPrefix = CType(Me.Table,tblInternationalDialPrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInternationalDialPrefix.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblInternationalDialPrefix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblInternationalDialPrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblInternationalDialPrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblCountryRow() As view_CYRETRAStblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblCountry_tblInternationalDialPrefix")),view_CYRETRAStblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblCountry_tblInternationalDialPrefix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblInternationalDialPrefix.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblInternationalDialPrefix.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CYRETRAStblCityRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_CYRETRAStblCity As view_CYRETRAStblCityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblCity = CType(Me.Table,view_CYRETRAStblCityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblCity.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblCity.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblCity.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'view_CYRETRAStblCity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblCity.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblCity.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblCity.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_CYRETRAStblCountryRow() As view_CYRETRAStblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_CYRETRAStblCountry_view_CYRETRAStblCity")),view_CYRETRAStblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_CYRETRAStblCountry_view_CYRETRAStblCity"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblCity.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableview_CYRETRAStblCity.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getview_CYRETRAStblLocationRows() As view_CYRETRAStblLocationRow()
            If (Me.Table.ChildRelations("view_CYRETRAStblCity_view_CYRETRAStblLocation") Is Nothing) Then
                Return New view_CYRETRAStblLocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("view_CYRETRAStblCity_view_CYRETRAStblLocation")),view_CYRETRAStblLocationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTimeBandRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTimeBand As tblTimeBandDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTimeBand = CType(Me.Table,tblTimeBandDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBand.TimeBandIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBand.TimeBandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblTimeBand.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBand.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBand.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBand.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroPrefix() As String
            Get
                Return CType(Me(Me.tabletblTimeBand.ObretroPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBand.ObretroPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Return CType(Me(Me.tabletblTimeBand.StartTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBand.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDayOfWeekIndex() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBand.StartDayOfWeekIndexColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBand.StartDayOfWeekIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTime() As Date
            Get
                Return CType(Me(Me.tabletblTimeBand.EndTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBand.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDayOfWeekIndex() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBand.EndDayOfWeekIndexColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBand.EndDayOfWeekIndexColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
