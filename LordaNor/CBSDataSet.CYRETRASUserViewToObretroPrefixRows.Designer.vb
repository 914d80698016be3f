Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_CYRETRAStblUserRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CYRETRAStblUser = CType(Me.Table,view_CYRETRAStblUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableview_CYRETRAStblUser.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblUser.UsernameColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblUser.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.FirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastname() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblUser.LastnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastname' in table 'view_CYRETRAStblUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.LastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_CYRETRAStblUser.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'view_CYRETRAStblUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableview_CYRETRAStblUser.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableview_CYRETRAStblUser.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastnameNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblUser.LastnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastnameNull()
            Me(Me.tableview_CYRETRAStblUser.LastnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableview_CYRETRAStblUser.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableview_CYRETRAStblUser.TitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTimeBandTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTimeBandType As tblTimeBandTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTimeBandType = CType(Me.Table,tblTimeBandTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBandTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblTimeBandType.TimeBandTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTimeBandType.TimeBandTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblTimeBandType.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandType.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTimeBandType.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblTimeBandType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTimeBandType.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblTimeBandType.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblTimeBandType.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblTimeBandType.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandType.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblTimeBandType.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBandType.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblTimeBandType.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblTimeBandType.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblTimeBandType.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTimeBandType.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblTimeBandType.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblTimeBandType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalRateRows() As tblClientNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblClientNationalRate") Is Nothing) Then
                Return New tblClientNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblClientNationalRate")),tblClientNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceRateRows() As tblNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblNationalServiceRate") Is Nothing) Then
                Return New tblNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblNationalServiceRate")),tblNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionAreaRateRows() As tblExtensionAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionAreaRate") Is Nothing) Then
                Return New tblExtensionAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionAreaRate")),tblExtensionAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionCountryRateRows() As tblExtensionCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionCountryRate") Is Nothing) Then
                Return New tblExtensionCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionCountryRate")),tblExtensionCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientAreaRateRows() As tblClientAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblClientAreaRate") Is Nothing) Then
                Return New tblClientAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblClientAreaRate")),tblClientAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientCountryRateRows() As tblClientCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblClientCountryRate") Is Nothing) Then
                Return New tblClientCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblClientCountryRate")),tblClientCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageAreaRateRows() As tblPackageAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageAreaRate") Is Nothing) Then
                Return New tblPackageAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageAreaRate")),tblPackageAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCountryRateRows() As tblPackageCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageCountryRate") Is Nothing) Then
                Return New tblPackageCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageCountryRate")),tblPackageCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRateRows() As tblAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblAreaRate") Is Nothing) Then
                Return New tblAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblAreaRate")),tblAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryRateRows() As tblCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblCountryRate") Is Nothing) Then
                Return New tblCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblCountryRate")),tblCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalServiceRateRows() As tblClientNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblClientNationalServiceRate") Is Nothing) Then
                Return New tblClientNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblClientNationalServiceRate")),tblClientNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientLocationServiceRateRows() As tblClientLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblClientLocationServiceRate") Is Nothing) Then
                Return New tblClientLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblClientLocationServiceRate")),tblClientLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalServiceRateRows() As tblExtensionNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionNationalServiceRate") Is Nothing) Then
                Return New tblExtensionNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionNationalServiceRate")),tblExtensionNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionNationalRateRows() As tblExtensionNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionNationalRate") Is Nothing) Then
                Return New tblExtensionNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionNationalRate")),tblExtensionNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionLocationServiceRateRows() As tblExtensionLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionLocationServiceRate") Is Nothing) Then
                Return New tblExtensionLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblExtensionLocationServiceRate")),tblExtensionLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalServiceRateRows() As tblPackageNationalServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageNationalServiceRate") Is Nothing) Then
                Return New tblPackageNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageNationalServiceRate")),tblPackageNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageLocationServiceRateRows() As tblPackageLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageLocationServiceRate") Is Nothing) Then
                Return New tblPackageLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageLocationServiceRate")),tblPackageLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageNationalRateRows() As tblPackageNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageNationalRate") Is Nothing) Then
                Return New tblPackageNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblPackageNationalRate")),tblPackageNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalRateRows() As tblNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblNationalRate") Is Nothing) Then
                Return New tblNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblNationalRate")),tblNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationServiceRateRows() As tblLocationServiceRateRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblLocationServiceRate") Is Nothing) Then
                Return New tblLocationServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblLocationServiceRate")),tblLocationServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTimeBandRows() As tblTimeBandRow()
            If (Me.Table.ChildRelations("FK_tblTimeBandType_tblTimeBand") Is Nothing) Then
                Return New tblTimeBandRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblTimeBandType_tblTimeBand")),tblTimeBandRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblObretroPrefixRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblObretroPrefix As tblObretroPrefixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroPrefix = CType(Me.Table,tblObretroPrefixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefix.PrefixColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefix.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblObretroPrefix.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblObretroPrefix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblObretroPrefix.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblObretroPrefix.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefix.CreatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblObretroPrefix.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblObretroPrefix.UpdatedByColumn),String)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.UpdatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblObretroPrefix.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblObretroPrefix.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblObretroPrefix.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblObretroPrefix.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientNationalRateRows() As tblClientNationalRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientNationalRate") Is Nothing) Then
                Return New tblClientNationalRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientNationalRate")),tblClientNationalRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNationalServiceRateRows() As tblNationalServiceRateRow()
            If (Me.Table.ChildRelations("tblObretroPrefix_tblNationalServiceRate") Is Nothing) Then
                Return New tblNationalServiceRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblObretroPrefix_tblNationalServiceRate")),tblNationalServiceRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionAreaRateRows() As tblExtensionAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionAreaRate") Is Nothing) Then
                Return New tblExtensionAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionAreaRate")),tblExtensionAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionCountryRateRows() As tblExtensionCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionCountryRate") Is Nothing) Then
                Return New tblExtensionCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionCountryRate")),tblExtensionCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientAreaRateRows() As tblClientAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientAreaRate") Is Nothing) Then
                Return New tblClientAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientAreaRate")),tblClientAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientCountryRateRows() As tblClientCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientCountryRate") Is Nothing) Then
                Return New tblClientCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientCountryRate")),tblClientCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageAreaRateRows() As tblPackageAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageAreaRate") Is Nothing) Then
                Return New tblPackageAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageAreaRate")),tblPackageAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageCountryRateRows() As tblPackageCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageCountryRate") Is Nothing) Then
                Return New tblPackageCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageCountryRate")),tblPackageCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAreaRateRows() As tblAreaRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblAreaRate") Is Nothing) Then
                Return New tblAreaRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblAreaRate")),tblAreaRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryRateRows() As tblCountryRateRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblCountryRate") Is Nothing) Then
                Return New tblCountryRateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblCountryRate")),tblCountryRateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientBillingTypeMarkupRows() As tblClientBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientBillingTypeMarkup") Is Nothing) Then
                Return New tblClientBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblClientBillingTypeMarkup")),tblClientBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblExtensionBillingTypeMarkupRows() As tblExtensionBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup") Is Nothing) Then
                Return New tblExtensionBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblExtensionBillingTypeMarkup")),tblExtensionBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationBillingTypeMarkupRows() As tblLocationBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblLocationBillingTypeMarkup") Is Nothing) Then
                Return New tblLocationBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblLocationBillingTypeMarkup")),tblLocationBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageBillingTypeMarkupRows() As tblPackageBillingTypeMarkupRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageBillingTypeMarkup") Is Nothing) Then
                Return New tblPackageBillingTypeMarkupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblPackageBillingTypeMarkup")),tblPackageBillingTypeMarkupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMinimumCallDurationRows() As tblMinimumCallDurationRow()
            If (Me.Table.ChildRelations("FK_tblObretroPrefix_tblMinimumCallDuration") Is Nothing) Then
                Return New tblMinimumCallDurationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblObretroPrefix_tblMinimumCallDuration")),tblMinimumCallDurationRow())
            End If
        End Function
    End Class
    
End Class
