Option Strict Off
Option Explicit On

Namespace CBSDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblLocationParseSettingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblLocationParseSetting"
            tableMapping.ColumnMappings.Add("CCMLocationCode", "CCMLocationCode")
            tableMapping.ColumnMappings.Add("LocationCode", "LocationCode")
            tableMapping.ColumnMappings.Add("ExtentionLength", "ExtentionLength")
            tableMapping.ColumnMappings.Add("AccountCodePrefix", "AccountCodePrefix")
            tableMapping.ColumnMappings.Add("FilterZeroDurations", "FilterZeroDurations")
            tableMapping.ColumnMappings.Add("FilterBlankND", "FilterBlankND")
            tableMapping.ColumnMappings.Add("FilterBlankExtension", "FilterBlankExtension")
            tableMapping.ColumnMappings.Add("FilterPartition", "FilterPartition")
            tableMapping.ColumnMappings.Add("ExtensionRangeMin", "ExtensionRangeMin")
            tableMapping.ColumnMappings.Add("ExtensionRangeMax", "ExtensionRangeMax")
            tableMapping.ColumnMappings.Add("NDLeftStrip", "NDLeftStrip")
            tableMapping.ColumnMappings.Add("PilotPoint", "PilotPoint")
            tableMapping.ColumnMappings.Add("Hash2CodeReplacement", "Hash2CodeReplacement")
            tableMapping.ColumnMappings.Add("VoiceMailDN", "VoiceMailDN")
            tableMapping.ColumnMappings.Add("OriginalIPMask", "OriginalIPMask")
            tableMapping.ColumnMappings.Add("OriginalIPReplacementValue", "OriginalIPReplacementValue")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblLocationParseSetting] WHERE (([CCMLocationCode] = @Original_CCMLo"& _ 
                "cationCode) AND ([LocationCode] = @Original_LocationCode) AND ([ExtentionLength]"& _ 
                " = @Original_ExtentionLength) AND ([AccountCodePrefix] = @Original_AccountCodePr"& _ 
                "efix) AND ([FilterZeroDurations] = @Original_FilterZeroDurations) AND ([FilterBl"& _ 
                "ankND] = @Original_FilterBlankND) AND ((@IsNull_FilterBlankExtension = 1 AND [Fi"& _ 
                "lterBlankExtension] IS NULL) OR ([FilterBlankExtension] = @Original_FilterBlankE"& _ 
                "xtension)) AND ([FilterPartition] = @Original_FilterPartition) AND ([ExtensionRa"& _ 
                "ngeMin] = @Original_ExtensionRangeMin) AND ([ExtensionRangeMax] = @Original_Exte"& _ 
                "nsionRangeMax) AND ([NDLeftStrip] = @Original_NDLeftStrip) AND ([PilotPoint] = @"& _ 
                "Original_PilotPoint) AND ([Hash2CodeReplacement] = @Original_Hash2CodeReplacement"& _ 
                ") AND ([VoiceMailDN] = @Original_VoiceMailDN) AND ((@IsNull_OriginalIPMask = 1 A"& _ 
                "ND [OriginalIPMask] IS NULL) OR ([OriginalIPMask] = @Original_OriginalIPMask)) A"& _ 
                "ND ((@IsNull_OriginalIPReplacementValue = 1 AND [OriginalIPReplacementValue] IS "& _ 
                "NULL) OR ([OriginalIPReplacementValue] = @Original_OriginalIPReplacementValue)))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CCMLocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CCMLocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtentionLength", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtentionLength", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterZeroDurations", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterZeroDurations", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterBlankND", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankND", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FilterBlankExtension", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterBlankExtension", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterPartition", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterPartition", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionRangeMin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionRangeMax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NDLeftStrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NDLeftStrip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PilotPoint", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PilotPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hash2CodeReplacement", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash2CodeReplacement", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VoiceMailDN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoiceMailDN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OriginalIPMask", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OriginalIPMask", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OriginalIPReplacementValue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OriginalIPReplacementValue", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblLocationParseSetting] ([CCMLocationCode], [LocationCode], [Extent"& _ 
                "ionLength], [AccountCodePrefix], [FilterZeroDurations], [FilterBlankND], [Filter"& _ 
                "BlankExtension], [FilterPartition], [ExtensionRangeMin], [ExtensionRangeMax], [N"& _ 
                "DLeftStrip], [PilotPoint], [Hash2CodeReplacement], [VoiceMailDN], [OriginalIPMas"& _ 
                "k], [OriginalIPReplacementValue]) VALUES (@CCMLocationCode, @LocationCode, @Exte"& _ 
                "ntionLength, @AccountCodePrefix, @FilterZeroDurations, @FilterBlankND, @FilterBl"& _ 
                "ankExtension, @FilterPartition, @ExtensionRangeMin, @ExtensionRangeMax, @NDLeftS"& _ 
                "trip, @PilotPoint, @Hash2CodeReplacement, @VoiceMailDN, @OriginalIPMask, @Origin"& _ 
                "alIPReplacementValue);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CCMLocationCode, LocationCode, ExtentionLength, AccountCodePrefix, Fi"& _ 
                "lterZeroDurations, FilterBlankND, FilterBlankExtension, FilterPartition, Extensio"& _ 
                "nRangeMin, ExtensionRangeMax, NDLeftStrip, PilotPoint, Hash2CodeReplacement, Voi"& _ 
                "ceMailDN, OriginalIPMask, OriginalIPReplacementValue FROM tblLocationParseSettin"& _ 
                "g WHERE (LocationCode = @LocationCode)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CCMLocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CCMLocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtentionLength", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtentionLength", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterZeroDurations", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterZeroDurations", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterBlankND", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankND", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterBlankExtension", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterPartition", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterPartition", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionRangeMin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionRangeMax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NDLeftStrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NDLeftStrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PilotPoint", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PilotPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash2CodeReplacement", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash2CodeReplacement", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoiceMailDN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoiceMailDN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalIPMask", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalIPReplacementValue", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblLocationParseSetting] SET [CCMLocationCode] = @CCMLocationCode, [Locat"& _ 
                "ionCode] = @LocationCode, [ExtentionLength] = @ExtentionLength, [AccountCodePref"& _ 
                "ix] = @AccountCodePrefix, [FilterZeroDurations] = @FilterZeroDurations, [FilterB"& _ 
                "lankND] = @FilterBlankND, [FilterBlankExtension] = @FilterBlankExtension, [Filte"& _ 
                "rPartition] = @FilterPartition, [ExtensionRangeMin] = @ExtensionRangeMin, [Exten"& _ 
                "sionRangeMax] = @ExtensionRangeMax, [NDLeftStrip] = @NDLeftStrip, [PilotPoint] ="& _ 
                " @PilotPoint, [Hash2CodeReplacement] = @Hash2CodeReplacement, [VoiceMailDN] = @V"& _ 
                "oiceMailDN, [OriginalIPMask] = @OriginalIPMask, [OriginalIPReplacementValue] = @"& _ 
                "OriginalIPReplacementValue WHERE (([CCMLocationCode] = @Original_CCMLocationCode"& _ 
                ") AND ([LocationCode] = @Original_LocationCode) AND ([ExtentionLength] = @Origin"& _ 
                "al_ExtentionLength) AND ([AccountCodePrefix] = @Original_AccountCodePrefix) AND "& _ 
                "([FilterZeroDurations] = @Original_FilterZeroDurations) AND ([FilterBlankND] = @"& _ 
                "Original_FilterBlankND) AND ((@IsNull_FilterBlankExtension = 1 AND [FilterBlankE"& _ 
                "xtension] IS NULL) OR ([FilterBlankExtension] = @Original_FilterBlankExtension))"& _ 
                " AND ([FilterPartition] = @Original_FilterPartition) AND ([ExtensionRangeMin] = "& _ 
                "@Original_ExtensionRangeMin) AND ([ExtensionRangeMax] = @Original_ExtensionRange"& _ 
                "Max) AND ([NDLeftStrip] = @Original_NDLeftStrip) AND ([PilotPoint] = @Original_P"& _ 
                "ilotPoint) AND ([Hash2CodeReplacement] = @Original_Hash2CodeReplacement) AND ([V"& _ 
                "oiceMailDN] = @Original_VoiceMailDN) AND ((@IsNull_OriginalIPMask = 1 AND [Origi"& _ 
                "nalIPMask] IS NULL) OR ([OriginalIPMask] = @Original_OriginalIPMask)) AND ((@IsN"& _ 
                "ull_OriginalIPReplacementValue = 1 AND [OriginalIPReplacementValue] IS NULL) OR "& _ 
                "([OriginalIPReplacementValue] = @Original_OriginalIPReplacementValue)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CC"& _ 
                "MLocationCode, LocationCode, ExtentionLength, AccountCodePrefix, FilterZeroDurat"& _ 
                "ions, FilterBlankND, FilterBlankExtension, FilterPartition, ExtensionRangeMin, E"& _ 
                "xtensionRangeMax, NDLeftStrip, PilotPoint, Hash2CodeReplacement, VoiceMailDN, Or"& _ 
                "iginalIPMask, OriginalIPReplacementValue FROM tblLocationParseSetting WHERE (Loc"& _ 
                "ationCode = @LocationCode)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CCMLocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CCMLocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtentionLength", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtentionLength", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterZeroDurations", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterZeroDurations", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterBlankND", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankND", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterBlankExtension", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FilterPartition", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterPartition", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionRangeMin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionRangeMax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NDLeftStrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NDLeftStrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PilotPoint", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PilotPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash2CodeReplacement", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash2CodeReplacement", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoiceMailDN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoiceMailDN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalIPMask", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalIPReplacementValue", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CCMLocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CCMLocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtentionLength", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtentionLength", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterZeroDurations", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterZeroDurations", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterBlankND", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankND", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FilterBlankExtension", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterBlankExtension", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterBlankExtension", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FilterPartition", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FilterPartition", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionRangeMin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionRangeMax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionRangeMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NDLeftStrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NDLeftStrip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PilotPoint", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PilotPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hash2CodeReplacement", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash2CodeReplacement", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VoiceMailDN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoiceMailDN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OriginalIPMask", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OriginalIPMask", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPMask", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OriginalIPReplacementValue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OriginalIPReplacementValue", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalIPReplacementValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.SRV_CBSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     tblLocationParseSetting.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblLocationParseSetting"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     CCMLocationCode, LocationCode, ExtentionLength, AccountCodePrefix, Fi"& _ 
                "lterZeroDurations, FilterBlankND, FilterBlankExtension, FilterPartition, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Exten"& _ 
                "sionRangeMin, ExtensionRangeMax, NDLeftStrip, PilotPoint, Hash2CodeReplacement, V"& _ 
                "oiceMailDN, OriginalIPMask, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OriginalIPReplacementValue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblLocationParseSetting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE     (LocationCode = @LocationCode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblLocationParseSettingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CBSDataSet.tblLocationParseSettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CBSDataSet.tblLocationParseSettingDataTable = New CBSDataSet.tblLocationParseSettingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLocation(ByVal dataTable As CBSDataSet.tblLocationParseSettingDataTable, ByVal LocationCode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LocationCode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLocation(ByVal LocationCode As String) As CBSDataSet.tblLocationParseSettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LocationCode,String)
            End If
            Dim dataTable As CBSDataSet.tblLocationParseSettingDataTable = New CBSDataSet.tblLocationParseSettingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CBSDataSet.tblLocationParseSettingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CBSDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblLocationParseSetting")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CCMLocationCode As String, ByVal Original_LocationCode As String, ByVal Original_ExtentionLength As Byte, ByVal Original_AccountCodePrefix As String, ByVal Original_FilterZeroDurations As Boolean, ByVal Original_FilterBlankND As Boolean, ByVal Original_FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal Original_FilterPartition As String, ByVal Original_ExtensionRangeMin As String, ByVal Original_ExtensionRangeMax As String, ByVal Original_NDLeftStrip As String, ByVal Original_PilotPoint As String, ByVal Original_Hash2CodeReplacement As String, ByVal Original_VoiceMailDN As String, ByVal Original_OriginalIPMask As String, ByVal Original_OriginalIPReplacementValue As String) As Integer
            If (Original_CCMLocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CCMLocationCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CCMLocationCode,String)
            End If
            If (Original_LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LocationCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LocationCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ExtentionLength,Byte)
            If (Original_AccountCodePrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountCodePrefix")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AccountCodePrefix,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FilterZeroDurations,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_FilterBlankND,Boolean)
            If (Original_FilterBlankExtension.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_FilterBlankExtension.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_FilterPartition Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FilterPartition")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_FilterPartition,String)
            End If
            If (Original_ExtensionRangeMin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtensionRangeMin")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ExtensionRangeMin,String)
            End If
            If (Original_ExtensionRangeMax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtensionRangeMax")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ExtensionRangeMax,String)
            End If
            If (Original_NDLeftStrip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NDLeftStrip")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_NDLeftStrip,String)
            End If
            If (Original_PilotPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PilotPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PilotPoint,String)
            End If
            If (Original_Hash2CodeReplacement Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Hash2CodeReplacement")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Hash2CodeReplacement,String)
            End If
            If (Original_VoiceMailDN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VoiceMailDN")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_VoiceMailDN,String)
            End If
            If (Original_OriginalIPMask Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_OriginalIPMask,String)
            End If
            If (Original_OriginalIPReplacementValue Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_OriginalIPReplacementValue,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CCMLocationCode As String, ByVal LocationCode As String, ByVal ExtentionLength As Byte, ByVal AccountCodePrefix As String, ByVal FilterZeroDurations As Boolean, ByVal FilterBlankND As Boolean, ByVal FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal FilterPartition As String, ByVal ExtensionRangeMin As String, ByVal ExtensionRangeMax As String, ByVal NDLeftStrip As String, ByVal PilotPoint As String, ByVal Hash2CodeReplacement As String, ByVal VoiceMailDN As String, ByVal OriginalIPMask As String, ByVal OriginalIPReplacementValue As String) As Integer
            If (CCMLocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CCMLocationCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CCMLocationCode,String)
            End If
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LocationCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ExtentionLength,Byte)
            If (AccountCodePrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountCodePrefix")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AccountCodePrefix,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FilterZeroDurations,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(FilterBlankND,Boolean)
            If (FilterBlankExtension.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FilterBlankExtension.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FilterPartition Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FilterPartition")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FilterPartition,String)
            End If
            If (ExtensionRangeMin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtensionRangeMin")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ExtensionRangeMin,String)
            End If
            If (ExtensionRangeMax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtensionRangeMax")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ExtensionRangeMax,String)
            End If
            If (NDLeftStrip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NDLeftStrip")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NDLeftStrip,String)
            End If
            If (PilotPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PilotPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PilotPoint,String)
            End If
            If (Hash2CodeReplacement Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash2CodeReplacement")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Hash2CodeReplacement,String)
            End If
            If (VoiceMailDN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VoiceMailDN")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(VoiceMailDN,String)
            End If
            If (OriginalIPMask Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(OriginalIPMask,String)
            End If
            If (OriginalIPReplacementValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(OriginalIPReplacementValue,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CCMLocationCode As String, ByVal LocationCode As String, ByVal ExtentionLength As Byte, ByVal AccountCodePrefix As String, ByVal FilterZeroDurations As Boolean, ByVal FilterBlankND As Boolean, ByVal FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal FilterPartition As String, ByVal ExtensionRangeMin As String, ByVal ExtensionRangeMax As String, ByVal NDLeftStrip As String, ByVal PilotPoint As String, ByVal Hash2CodeReplacement As String, ByVal VoiceMailDN As String, ByVal OriginalIPMask As String, ByVal OriginalIPReplacementValue As String, ByVal Original_CCMLocationCode As String, ByVal Original_LocationCode As String, ByVal Original_ExtentionLength As Byte, ByVal Original_AccountCodePrefix As String, ByVal Original_FilterZeroDurations As Boolean, ByVal Original_FilterBlankND As Boolean, ByVal Original_FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal Original_FilterPartition As String, ByVal Original_ExtensionRangeMin As String, ByVal Original_ExtensionRangeMax As String, ByVal Original_NDLeftStrip As String, ByVal Original_PilotPoint As String, ByVal Original_Hash2CodeReplacement As String, ByVal Original_VoiceMailDN As String, ByVal Original_OriginalIPMask As String, ByVal Original_OriginalIPReplacementValue As String) As Integer
            If (CCMLocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CCMLocationCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CCMLocationCode,String)
            End If
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LocationCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ExtentionLength,Byte)
            If (AccountCodePrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountCodePrefix")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AccountCodePrefix,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FilterZeroDurations,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(FilterBlankND,Boolean)
            If (FilterBlankExtension.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FilterBlankExtension.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FilterPartition Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FilterPartition")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FilterPartition,String)
            End If
            If (ExtensionRangeMin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtensionRangeMin")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ExtensionRangeMin,String)
            End If
            If (ExtensionRangeMax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtensionRangeMax")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ExtensionRangeMax,String)
            End If
            If (NDLeftStrip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NDLeftStrip")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NDLeftStrip,String)
            End If
            If (PilotPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PilotPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PilotPoint,String)
            End If
            If (Hash2CodeReplacement Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash2CodeReplacement")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Hash2CodeReplacement,String)
            End If
            If (VoiceMailDN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VoiceMailDN")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(VoiceMailDN,String)
            End If
            If (OriginalIPMask Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OriginalIPMask,String)
            End If
            If (OriginalIPReplacementValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OriginalIPReplacementValue,String)
            End If
            If (Original_CCMLocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CCMLocationCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CCMLocationCode,String)
            End If
            If (Original_LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LocationCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_LocationCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ExtentionLength,Byte)
            If (Original_AccountCodePrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountCodePrefix")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AccountCodePrefix,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FilterZeroDurations,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_FilterBlankND,Boolean)
            If (Original_FilterBlankExtension.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_FilterBlankExtension.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_FilterPartition Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FilterPartition")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_FilterPartition,String)
            End If
            If (Original_ExtensionRangeMin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtensionRangeMin")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_ExtensionRangeMin,String)
            End If
            If (Original_ExtensionRangeMax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtensionRangeMax")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ExtensionRangeMax,String)
            End If
            If (Original_NDLeftStrip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NDLeftStrip")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_NDLeftStrip,String)
            End If
            If (Original_PilotPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PilotPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PilotPoint,String)
            End If
            If (Original_Hash2CodeReplacement Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Hash2CodeReplacement")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Hash2CodeReplacement,String)
            End If
            If (Original_VoiceMailDN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VoiceMailDN")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_VoiceMailDN,String)
            End If
            If (Original_OriginalIPMask Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_OriginalIPMask,String)
            End If
            If (Original_OriginalIPReplacementValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_OriginalIPReplacementValue,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CCMLocationCode As String, ByVal ExtentionLength As Byte, ByVal AccountCodePrefix As String, ByVal FilterZeroDurations As Boolean, ByVal FilterBlankND As Boolean, ByVal FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal FilterPartition As String, ByVal ExtensionRangeMin As String, ByVal ExtensionRangeMax As String, ByVal NDLeftStrip As String, ByVal PilotPoint As String, ByVal Hash2CodeReplacement As String, ByVal VoiceMailDN As String, ByVal OriginalIPMask As String, ByVal OriginalIPReplacementValue As String, ByVal Original_CCMLocationCode As String, ByVal Original_LocationCode As String, ByVal Original_ExtentionLength As Byte, ByVal Original_AccountCodePrefix As String, ByVal Original_FilterZeroDurations As Boolean, ByVal Original_FilterBlankND As Boolean, ByVal Original_FilterBlankExtension As Global.System.Nullable(Of Boolean), ByVal Original_FilterPartition As String, ByVal Original_ExtensionRangeMin As String, ByVal Original_ExtensionRangeMax As String, ByVal Original_NDLeftStrip As String, ByVal Original_PilotPoint As String, ByVal Original_Hash2CodeReplacement As String, ByVal Original_VoiceMailDN As String, ByVal Original_OriginalIPMask As String, ByVal Original_OriginalIPReplacementValue As String) As Integer
            Return Me.Update(CCMLocationCode, Original_LocationCode, ExtentionLength, AccountCodePrefix, FilterZeroDurations, FilterBlankND, FilterBlankExtension, FilterPartition, ExtensionRangeMin, ExtensionRangeMax, NDLeftStrip, PilotPoint, Hash2CodeReplacement, VoiceMailDN, OriginalIPMask, OriginalIPReplacementValue, Original_CCMLocationCode, Original_LocationCode, Original_ExtentionLength, Original_AccountCodePrefix, Original_FilterZeroDurations, Original_FilterBlankND, Original_FilterBlankExtension, Original_FilterPartition, Original_ExtensionRangeMin, Original_ExtensionRangeMax, Original_NDLeftStrip, Original_PilotPoint, Original_Hash2CodeReplacement, Original_VoiceMailDN, Original_OriginalIPMask, Original_OriginalIPReplacementValue)
        End Function
    End Class
    
End Namespace
