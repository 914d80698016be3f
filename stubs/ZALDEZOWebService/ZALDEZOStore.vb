' Stands in for ZALDEZODB (LordaNor/ZALDEZODB.vb), the billing web service's data layer
' over SQL Server, which these machines lack. The data lives in memory in LordaNor's typed
' datasets, loaded at start from the seed XML files, and each operation reads or writes it the
' way ZALDEZODB's queries and updates do.
Imports LordaNor

Public Class ZALDEZOStore

    ''' <summary>
    ''' GetBaseCBSDataSet: tables that ZALDEZODB fills in full.
    ''' </summary>
    Private Shared ReadOnly FullTables() As String = {
        "view_CYRETRAStblCountry", "view_CYRETRAStblCity", "view_CYRETRAStblLocation", "view_CYRETRAStblSite",
        "view_CYRETRAStblClient", "view_CYRETRAStblClientType", "view_CYRETRAStblBillingPeriod", "view_CYRETRAStblUser",
        "tblISOCountry", "tblBillingType", "tblArea", "tblRegionPrefix", "tblAreaPrefix", "tblNationalService",
        "tblObretroPrefix", "tblTimeBandType", "tblCBSUser"}

    ''' <summary>
    ''' GetBaseCBSDataSet: tables that ZALDEZODB fills by location (FillByLocation). A table with a
    ''' LocationCode column is filtered on it; the others (national call types, national service
    ''' prefixes, international dial prefixes) on the CountryCode of the location's city.
    ''' </summary>
    Private Shared ReadOnly LocationTables() As String = {
        "view_ClientAllocation", "tblClientAllocation", "view_ExtensionAllocation", "tblExtensionAllocation",
        "view_MELDATIXExtension", "view_FreeTrialExtensionAllocation", "view_ZALDEZOTeamAllocation",
        "tblDigitTranslation", "tblLocationParseSetting", "tblNationalCallType", "tblNationalServicePrefix",
        "tblLocationService", "tblInternationalDialPrefix", "tblNationalPrefix", "tblTimeBand",
        "tblNationalRate", "tblNationalCustomRate", "tblNationalServiceRate", "tblNationalServiceCustomRate",
        "tblLocationServiceRate", "tblLocationServiceCustomRate", "tblCountryRate", "tblCountryCustomRate",
        "tblAreaRate", "tblAreaCustomRate", "tblLocationBillingTypeMarkup", "tblGlobalDialDiscount",
        "tblMinimumCallCharge", "tblMinimumCallDuration",
        "tblClientBillingTypeMarkup", "tblClientGroupDiscount", "tblClientMultiCallPlan", "tblClientMultiCallPlanBillingType",
        "tblClientCallCapPlan", "tblClientCountryRate", "tblClientCountryCustomRate", "tblClientAreaRate",
        "tblClientAreaCustomRate", "tblClientNationalRate", "tblClientNationalCustomRate", "tblClientNationalServiceRate",
        "tblClientNationalServiceCustomRate", "tblClientLocationServiceRate", "tblClientLocationServiceCustomRate",
        "tblExtensionBillingTypeMarkup", "tblExtensionMultiCallPlan", "tblExtensionMultiCallPlanBillingType",
        "tblExtensionCallCapPlan", "tblExtensionCountryRate", "tblExtensionCountryCustomRate", "tblExtensionAreaRate",
        "tblExtensionAreaCustomRate", "tblExtensionNationalRate", "tblExtensionNationalCustomRate",
        "tblExtensionNationalServiceRate", "tblExtensionNationalServiceCustomRate", "tblExtensionLocationServiceRate",
        "tblExtensionLocationServiceCustomRate"}

    ''' <summary>
    ''' GetCBSCallData: lookup tables filled in full. The others are filtered on LocationCode and
    ''' PeriodCode, or, lacking those columns, joined through tblCallCharge.pkid.
    ''' </summary>
    Private Shared ReadOnly CallLookupTables() As String = {"tblChargeLevel", "tblRateType", "tblCalculateResultCode", "tblCallDataType"}

    ''' <summary>
    ''' SaveCallData: the stamp and charge tables it clears and rewrites when tblCallCharge has
    ''' changes.
    ''' </summary>
    Private Shared ReadOnly ChargeTables() As String = {
        "tblGlobalDialDiscountStamp", "tblBillingTypeMarkupStamp", "tblRateStamp", "tblCustomRateStamp",
        "tblClientGroupDiscountStamp", "tblObretroPrefixStamp", "tblTimeBandStamp", "tblTimeBandTypeStamp",
        "tblBillingTypeStamp", "tblMinimumCallChargeStamp", "tblMinimumCallDurationStamp",
        "tblCallCharge", "tblClientCallCharge", "tblExtensionCallCharge"}

    Private _CBS As CBSDataSet
    Private _Call As CBSCallDataSet
    Private ReadOnly _CCM As CCMCallDataSet

    ''' <summary>
    ''' Reads CBSDataSet.xml, CBSCallDataSet.xml and CCMCallDataSet.xml from dataDir with the typed
    ''' schemas; constraints are checked as they load.
    ''' </summary>
    Public Sub New(ByVal dataDir As String)
        _CBS = Load(Of CBSDataSet)(Path.Combine(dataDir, "CBSDataSet.xml"))
        _Call = Load(Of CBSCallDataSet)(Path.Combine(dataDir, "CBSCallDataSet.xml"))
        _CCM = Load(Of CCMCallDataSet)(Path.Combine(dataDir, "CCMCallDataSet.xml"))
    End Sub

    Private Shared Function Load(Of T As {DataSet, New})(ByVal file As String) As T
        Dim ds As New T
        ds.ReadXml(file, XmlReadMode.IgnoreSchema)
        ds.AcceptChanges()
        Return ds
    End Function

#Region "Login"
    ''' <summary>
    ''' As ZALDEZODB.Login: a tblCBSUser row for the name, then a view_CYRETRAStblUser row with
    ''' that name and password. The password is compared as the client sends it (already hashed);
    ''' the name, as on SQL Server, without regard to case.
    ''' </summary>
    Public Function Login(ByVal Username As String, ByVal Password As String) As Boolean
        If Username Is Nothing OrElse Password Is Nothing Then Return False
        If Not _CBS.tblCBSUser.Rows.Cast(Of CBSDataSet.tblCBSUserRow)().Any(Function(r) SameText(r.Username, Username)) Then Return False
        Return _CBS.view_CYRETRAStblUser.Rows.Cast(Of CBSDataSet.view_CYRETRAStblUserRow)().Any(
            Function(r) SameText(r.Username, Username) AndAlso r.Password = Password)
    End Function
#End Region

#Region "Reads"
    ''' <summary>
    ''' As ZALDEZODB.GetBaseCBSDataSet: reference tables in full, location tables for the one
    ''' location. Package tables are not filled there, so they come back empty.
    ''' </summary>
    Public Function GetBaseCBSDataSet(ByVal LocationCode As String) As CBSDataSet
        Dim countryCode As String = CountryOfLocation(LocationCode)
        Dim ds As New CBSDataSet
        ds.EnforceConstraints = False
        For Each name As String In FullTables
            CopyRows(_CBS.Tables(name), ds.Tables(name), Function(r) True)
        Next
        For Each name As String In LocationTables
            Dim source As DataTable = _CBS.Tables(name)
            If source.Columns.Contains("LocationCode") Then
                CopyRows(source, ds.Tables(name), Function(r) SameText(r("LocationCode"), LocationCode))
            Else
                CopyRows(source, ds.Tables(name), Function(r) SameText(r("CountryCode"), countryCode))
            End If
        Next
        ds.EnforceConstraints = True
        Return ds
    End Function

    ''' <summary>
    ''' As ZALDEZODB.GetCBSCallData: the four lookup tables in full; stamps, call data and
    ''' charges of the one location and period.
    ''' </summary>
    Public Function GetCBSCallData(ByVal PeriodCode As String, ByVal LocationCode As String) As CBSCallDataSet
        Dim charges As HashSet(Of Guid) = ChargeIds(_Call, LocationCode, PeriodCode)
        Dim ds As New CBSCallDataSet
        ds.EnforceConstraints = False
        For Each source As DataTable In _Call.Tables
            Dim target As DataTable = ds.Tables(source.TableName)
            If CallLookupTables.Contains(source.TableName) Then
                CopyRows(source, target, Function(r) True)
            ElseIf source.Columns.Contains("LocationCode") AndAlso source.Columns.Contains("PeriodCode") Then
                CopyRows(source, target, Function(r) InLocationAndPeriod(r, LocationCode, PeriodCode))
            Else
                CopyRows(source, target, Function(r) charges.Contains(CType(r("pkid"), Guid)))
            End If
        Next
        ds.EnforceConstraints = True
        Return ds
    End Function

    ''' <summary>
    ''' As ZALDEZODB.GetCCMCallDetail: the raw call detail records of one location and period.
    ''' </summary>
    Public Function GetCCMCallDetail(ByVal PeriodCode As String, ByVal LocationCode As String) As CCMCallDataSet
        Dim ds As New CCMCallDataSet
        CopyRows(_CCM.tblCallDetailRecord, ds.tblCallDetailRecord, Function(r) InLocationAndPeriod(r, LocationCode, PeriodCode))
        Return ds
    End Function

    Public Function TestWebServiceAccess() As String
        Return "ZALDEZOWebService stand-in: access OK (" & _CBS.view_CYRETRAStblLocation.Count & " locations)"
    End Function
#End Region

#Region "Writes"
    ''' <summary>
    ''' As ZALDEZODB.SaveCBSData: the added, modified and deleted rows of theDS are written to the
    ''' stored tables in one go, or not at all. New rows of tables with an identity key get the
    ''' next free number, as the database would give them (the client numbers them 0, -1, ...);
    ''' rows that refer to them follow through the dataset's cascading relations. A save the data
    ''' can't take (a broken key, a changed row no longer stored) changes nothing and, as
    ''' ZALDEZODB logs the error and returns False after its rollback, is written to the error
    ''' output and returns False.
    ''' </summary>
    Public Function SaveCBSData(ByVal theDS As DataSet) As Boolean
        If theDS Is Nothing Then Throw New ArgumentNullException("baseDS")
        Try
            Dim work As CBSDataSet = CType(_CBS.Copy(), CBSDataSet)
            Dim added As New List(Of DataRow)
            work.EnforceConstraints = False
            ' Deletions first, then updates, then inserts, so that a row deleted and added again
            ' under the same key (as ImportExtensionAllocation does) replaces the stored one.
            For Each state As DataRowState In {DataRowState.Deleted, DataRowState.Modified, DataRowState.Added}
                For Each changes As DataTable In theDS.Tables
                    Dim target As DataTable = work.Tables(changes.TableName)
                    If target Is Nothing Then Throw New InvalidOperationException("Unknown table " & changes.TableName)
                    For Each row As DataRow In changes.Rows
                        If row.RowState <> state Then Continue For
                        Select Case state
                            Case DataRowState.Deleted
                                ' A row already gone (say, by a cascading delete of its parent) stays gone.
                                Dim stored As DataRow = FindStored(target, row)
                                If stored IsNot Nothing Then stored.Delete()
                            Case DataRowState.Modified
                                Dim stored As DataRow = FindStored(target, row)
                                If stored Is Nothing Then Throw New DBConcurrencyException("A changed row of " & target.TableName & " is not stored.")
                                CopyValues(row, DataRowVersion.Current, stored)
                            Case DataRowState.Added
                                Dim newRow As DataRow = target.NewRow()
                                CopyValues(row, DataRowVersion.Current, newRow)
                                target.Rows.Add(newRow)
                                added.Add(newRow)
                        End Select
                    Next
                Next
            Next
            work.EnforceConstraints = True
            NumberNewIdentities(added)
            work.AcceptChanges()
            _CBS = work
            Return True
        Catch ex As Exception
            Console.Error.WriteLine("SaveCBSData failed: " & ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' As ZALDEZODB.SaveCallData: when tblCallData has changes, the stored call data of the
    ''' location and period is replaced by theDS's rows; when tblCallCharge has changes, so are
    ''' all stamps and charges of the location and period (stamps without location and period
    ''' through their call charge). Rows are stored with their own LocationCode and PeriodCode.
    ''' As with SaveCBSData, a save that breaks a constraint changes nothing and returns False.
    ''' </summary>
    Public Function SaveCallData(ByVal theDS As DataSet, ByVal LocationCode As String, ByVal PeriodCode As String) As Boolean
        If theDS Is Nothing Then Throw New ArgumentNullException("baseDS")
        Dim ds As New CBSCallDataSet
        ds.Merge(theDS)
        Try
            Dim work As CBSCallDataSet = CType(_Call.Copy(), CBSCallDataSet)
            work.EnforceConstraints = False
            If ds.tblCallData.GetChanges() IsNot Nothing Then
                RemoveRows(work.tblCallData, Function(r) InLocationAndPeriod(r, LocationCode, PeriodCode))
                CopyRows(ds.tblCallData, work.tblCallData, Function(r) r.RowState <> DataRowState.Deleted)
            End If
            If ds.tblCallCharge.GetChanges() IsNot Nothing Then
                Dim charges As HashSet(Of Guid) = ChargeIds(work, LocationCode, PeriodCode)
                For Each name As String In ChargeTables
                    Dim target As DataTable = work.Tables(name)
                    If target.Columns.Contains("LocationCode") AndAlso target.Columns.Contains("PeriodCode") Then
                        RemoveRows(target, Function(r) InLocationAndPeriod(r, LocationCode, PeriodCode))
                    Else
                        RemoveRows(target, Function(r) charges.Contains(CType(r("pkid"), Guid)))
                    End If
                Next
                For Each name As String In ChargeTables
                    CopyRows(ds.Tables(name), work.Tables(name), Function(r) r.RowState <> DataRowState.Deleted)
                Next
            End If
            work.EnforceConstraints = True
            work.AcceptChanges()
            _Call = work
            Return True
        Catch ex As Exception
            Console.Error.WriteLine("SaveCallData failed: " & ex.ToString)
            Return False
        End Try
    End Function
#End Region

#Region "Helpers"
    Private Shared Function SameText(ByVal a As Object, ByVal b As String) As Boolean
        Return b IsNot Nothing AndAlso Not IsDBNull(a) AndAlso String.Equals(CStr(a), b, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function InLocationAndPeriod(ByVal r As DataRow, ByVal LocationCode As String, ByVal PeriodCode As String) As Boolean
        Return SameText(r("LocationCode"), LocationCode) AndAlso SameText(r("PeriodCode"), PeriodCode)
    End Function

    Private Function CountryOfLocation(ByVal LocationCode As String) As String
        Dim location As CBSDataSet.view_CYRETRAStblLocationRow = _CBS.view_CYRETRAStblLocation.Rows.Cast(Of CBSDataSet.view_CYRETRAStblLocationRow)().FirstOrDefault(Function(r) SameText(r.LocationCode, LocationCode))
        If location Is Nothing Then Return Nothing
        Dim city As CBSDataSet.view_CYRETRAStblCityRow = _CBS.view_CYRETRAStblCity.FindByCityCode(location.CityCode)
        If city Is Nothing Then Return Nothing
        Return city.CountryCode
    End Function

    ''' <summary>
    ''' pkid of the stored call charges of one location and period.
    ''' </summary>
    Private Shared Function ChargeIds(ByVal ds As CBSCallDataSet, ByVal LocationCode As String, ByVal PeriodCode As String) As HashSet(Of Guid)
        Return New HashSet(Of Guid)(From r In ds.tblCallCharge.Rows.Cast(Of CBSCallDataSet.tblCallChargeRow)() Where InLocationAndPeriod(r, LocationCode, PeriodCode) Select r.pkid)
    End Function

    ''' <summary>
    ''' Copies the current values of the chosen rows, deleted ones left out, into target as new,
    ''' accepted rows.
    ''' </summary>
    Private Shared Sub CopyRows(ByVal source As DataTable, ByVal target As DataTable, ByVal wanted As Func(Of DataRow, Boolean))
        For Each row As DataRow In source.Rows.Cast(Of DataRow)().ToList()
            If row.RowState = DataRowState.Deleted OrElse Not wanted(row) Then Continue For
            Dim newRow As DataRow = target.NewRow()
            CopyValues(row, DataRowVersion.Current, newRow)
            target.Rows.Add(newRow)
        Next
        target.AcceptChanges()
    End Sub

    Private Shared Sub RemoveRows(ByVal table As DataTable, ByVal unwanted As Func(Of DataRow, Boolean))
        For Each row As DataRow In table.Rows.Cast(Of DataRow)().Where(unwanted).ToList()
            table.Rows.Remove(row)
        Next
    End Sub

    ''' <summary>
    ''' Copies the columns both rows have, read-only identity columns included.
    ''' </summary>
    Private Shared Sub CopyValues(ByVal source As DataRow, ByVal version As DataRowVersion, ByVal target As DataRow)
        For Each column As DataColumn In target.Table.Columns
            Dim sourceColumn As DataColumn = source.Table.Columns(column.ColumnName)
            If sourceColumn Is Nothing Then Continue For
            Dim value As Object = source(sourceColumn, version)
            If column.ReadOnly Then
                column.ReadOnly = False
                target(column) = value
                column.ReadOnly = True
            Else
                target(column) = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' The stored row a changed row was read from: by primary key, or for a table without one by
    ''' all its original values, as the adapter's UPDATE and DELETE statements find it. Nothing
    ''' when there is none.
    ''' </summary>
    Private Shared Function FindStored(ByVal table As DataTable, ByVal changed As DataRow) As DataRow
        Dim found As DataRow = Nothing
        If table.PrimaryKey.Length > 0 Then
            Dim key() As Object = table.PrimaryKey.Select(Function(c) changed(c.ColumnName, DataRowVersion.Original)).ToArray()
            found = table.Rows.Find(key)
        Else
            found = table.Rows.Cast(Of DataRow)().FirstOrDefault(
                Function(r) r.RowState <> DataRowState.Deleted AndAlso
                    table.Columns.Cast(Of DataColumn)().All(Function(c) Not changed.Table.Columns.Contains(c.ColumnName) OrElse
                        Object.Equals(r(c), changed(c.ColumnName, DataRowVersion.Original))))
        End If
        If found IsNot Nothing AndAlso found.RowState = DataRowState.Deleted Then Return Nothing
        Return found
    End Function

    ''' <summary>
    ''' Gives each new row's identity column, where the client left 0 or a negative number, the
    ''' next number above the stored ones (deleted ones included: an identity is not used twice).
    ''' Constraints are on, so related rows cascade.
    ''' </summary>
    Private Shared Sub NumberNewIdentities(ByVal added As List(Of DataRow))
        For Each row As DataRow In added
            For Each column As DataColumn In row.Table.Columns
                If Not column.AutoIncrement OrElse CInt(row(column)) > 0 Then Continue For
                Dim c As DataColumn = column
                Dim nextId As Integer = 1 + row.Table.Rows.Cast(Of DataRow)().Select(
                    Function(r) CInt(If(r.RowState = DataRowState.Deleted, r(c, DataRowVersion.Original), r(c)))).DefaultIfEmpty(0).Max()
                column.ReadOnly = False
                row(column) = nextId
                column.ReadOnly = True
            Next
        Next
    End Sub
#End Region

End Class
