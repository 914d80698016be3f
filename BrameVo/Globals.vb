' Holds application-wide state shared by the rest of the program: one lazily created web service
' proxy, three data sets fetched through it and cached, the current user, location and billing
' period, a version lookup over HTTP, percentage conversions, and last-login values kept in an XML
' file under the user profile. Setting CurrentUser, CurrentLocation or CurrentBillingPeriod writes
' the matching code to that file at once. Each cached data set loads on first access from whatever
' state is current at that moment, and loads again only after its Flush method clears the field.
' The login file and its folders are created on demand the first time any login value is read or
' written.
Imports System.Configuration
Imports LordaNor
Imports BrameVo.ZALDEZOWebService
Imports System.Xml


Module Globals


    Friend Const WEBSERVICECREDENTIALUSERNAME As String = "cbs_service"
    Friend Const WEBSERVICECREDENTIALPASSWORD As String = "<WEBSERVICE_PASSWORD>"
    ''' <summary>
    ''' The setting is read on every access, but the proxy below reads it only when it is created,
    ''' so a later change to the setting does not reach a proxy that already exists.
    ''' </summary>
    Friend ReadOnly Property MyWebServiceDisco() As String
        Get
            Return ConfigurationManager.AppSettings("ZALDEZOWebService")
        End Get
    End Property

    Private _MyWebService As BrameVo.ZALDEZOWebService.ZALDEZOWebService
    ''' <summary>
    ''' The proxy is created on first use and the same instance is returned afterwards, so every
    ''' caller shares one URL and one set of credentials.
    ''' </summary>
    Friend ReadOnly Property MyWebService() As BrameVo.ZALDEZOWebService.ZALDEZOWebService
        Get
            If _MyWebService Is Nothing Then
                _MyWebService = New BrameVo.ZALDEZOWebService.ZALDEZOWebService()
                _MyWebService.Url = MyWebServiceDisco
                _MyWebService.Credentials = New System.Net.NetworkCredential(WEBSERVICECREDENTIALUSERNAME, WEBSERVICECREDENTIALPASSWORD)
            End If


            Return _MyWebService

        End Get
    End Property


    Private _MyCBSDataSet As LordaNor.CBSDataSet
    ''' <summary>
    ''' This loads data for the saved LastLoginLocationCode, not for CurrentLocation. It stays
    ''' cached until FlushMyZALDEZOData is called. AcceptChanges after the merge marks the fetched
    ''' rows unchanged, so only later edits count as changes.
    ''' </summary>
    Friend ReadOnly Property MyZALDEZOData() As LordaNor.CBSDataSet
        Get
            If _MyCBSDataSet Is Nothing Then
                _MyCBSDataSet = New LordaNor.CBSDataSet()
                _MyCBSDataSet.Merge(MyWebService.GetCBSDataSet(LastLoginLocationCode))
                _MyCBSDataSet.AcceptChanges()
            End If

            Return _MyCBSDataSet
        End Get
    End Property

    ''' <summary>
    ''' This only clears the field, and the next read of MyZALDEZOData fetches again from the
    ''' service. Wrapper objects built on the old set, such as ISOCountry, keep pointing at the old
    ''' rows.
    ''' </summary>
    Friend Sub FlushMyZALDEZOData()
        _MyCBSDataSet = Nothing
    End Sub

    Private _MyZALDEZOCallDataSet As LordaNor.CBSCallDataSet
    ''' <summary>
    ''' CurrentBillingPeriod and CurrentLocation must be set before first access, or this throws.
    ''' Changing either one does not refetch; call FlushMyZALDEZOCallData to load again.
    ''' </summary>
    Friend ReadOnly Property MyZALDEZOCallData() As LordaNor.CBSCallDataSet
        Get
            If _MyZALDEZOCallDataSet Is Nothing Then
                _MyZALDEZOCallDataSet = New LordaNor.CBSCallDataSet()
                _MyZALDEZOCallDataSet.Merge(MyWebService.GetCBSCallData(CurrentBillingPeriod.PeriodCode, CurrentLocation.LocationCode))
                _MyZALDEZOCallDataSet.AcceptChanges()
            End If

            Return _MyZALDEZOCallDataSet
        End Get
    End Property

    ''' <summary>
    ''' The next access refetches using the period and location that are current at that moment, not
    ''' the ones used for the previous load.
    ''' </summary>
    Friend Sub FlushMyZALDEZOCallData()
        _MyZALDEZOCallDataSet = Nothing
    End Sub


    Private _MyCCMCallDataSet As LordaNor.CCMCallDataSet
    ''' <summary>
    ''' This has the same preconditions and caching as MyZALDEZOCallData. Call FlushMyCCMCallData
    ''' to refetch.
    ''' </summary>
    Friend ReadOnly Property MyCCMCallData() As LordaNor.CCMCallDataSet
        Get
            If _MyCCMCallDataSet Is Nothing Then
                _MyCCMCallDataSet = New LordaNor.CCMCallDataSet()
                _MyCCMCallDataSet.Merge(MyWebService.GetCCMCallData(CurrentBillingPeriod.PeriodCode, CurrentLocation.LocationCode))
                _MyCCMCallDataSet.AcceptChanges()
            End If

            Return _MyCCMCallDataSet
        End Get
    End Property

    Friend Sub FlushMyCCMCallData()
        _MyCCMCallDataSet = Nothing
    End Sub


    Private _CurrentUser As CBSUser
    ''' <summary>
    ''' The setter stores the object first and then writes its Username to the login file, so each
    ''' assignment also costs a full read and write of that file.
    ''' </summary>
    Friend Property CurrentUser() As CBSUser
        Get
            Return _CurrentUser

        End Get
        Set(ByVal value As CBSUser)
            _CurrentUser = value
            LastLoginUserName = value.Username

        End Set
    End Property

    Private _CurrentLocation As Location
    ''' <summary>
    ''' The saved LocationCode is what MyZALDEZOData uses the next time it loads.
    ''' </summary>
    Friend Property CurrentLocation() As Location
        Get
            Return _CurrentLocation

        End Get
        Set(ByVal value As Location)
            _CurrentLocation = value
            LastLoginLocationCode = value.LocationCode

        End Set
    End Property

    Private _CurrentBillingPeriod As BillingPeriod
    Friend Property CurrentBillingPeriod() As BillingPeriod
        Get
            Return _CurrentBillingPeriod

        End Get
        Set(ByVal value As BillingPeriod)
            ' Like the other two setters, this persists the code at once. The file, not this
            ' field, is what survives a restart and feeds the LastLogin properties.
            _CurrentBillingPeriod = value
            LastLoginPeriodCode = value.PeriodCode
        End Set
    End Property


#Region "MELDATIX CBS Version Update"
    Private Const User_Name As String = "meldatix_update"
    Private Const User_Auth As String = "<UPDATE_PASSWORD>"
    Private Const UpdateFileName As String = "VersionInfo.xml"

    Private _MELDATIXUpdateURL As String

    ''' <summary>
    ''' The base URL is cached after the first read that is not Nothing. If the setting is missing,
    ''' the field stays Nothing and the setting is looked up again on each call.
    ''' </summary>
    Private ReadOnly Property MELDATIXUpdateURL() As String
        Get
            Try
                If _MELDATIXUpdateURL Is Nothing Then
                    _MELDATIXUpdateURL = ConfigurationManager.AppSettings("ZALDEZOUpdateURL")
                End If
                Return _MELDATIXUpdateURL
            Catch ex As Exception
                Throw ex
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Downloads VersionInfo.xml from the update location and returns Current_Version from the
    ''' first row of the first table inferred from it. All errors reach the caller, including a file
    ''' that yields no table or no row.
    ''' </summary>
    Friend Function GetCurrentZALDEZOVersionOnServer() As String
        Try
            'File Must be inside DAV Folder
            Dim MyURL As String = MELDATIXUpdateURL & UpdateFileName

            Dim _Request As System.Net.HttpWebRequest = DirectCast((System.Net.WebRequest.Create((MyURL))), System.Net.HttpWebRequest)
            _Request.Credentials = New System.Net.NetworkCredential(User_Name, User_Auth)
            ' With Proxy set to Nothing, the request goes out directly and ignores any system
            ' proxy.
            _Request.Proxy = Nothing

            Dim _Response As System.Net.HttpWebResponse = DirectCast(_Request.GetResponse(), System.Net.HttpWebResponse)
            'Grab data
            Dim length As Integer
            ' The body is decoded as UTF-8 unless a byte order mark says otherwise. Any charset in
            ' the response headers is not consulted.
            Dim stream As System.IO.StreamReader = New System.IO.StreamReader(_Response.GetResponseStream, System.Text.Encoding.GetEncoding("utf-8"))
            ' A VB array bound of 10240 gives 10241 elements. Reads of at most 10240
            ' characters are repeated until the stream ends.
            Dim buffer(10240) As Char
            Dim sb As New System.Text.StringBuilder
            length = stream.Read(buffer, 0, 10240)
            ' Read returns 0 only at the end of the stream, so a short read in the middle does not
            ' end the loop early.
            Do While length > 0
                sb.Append(buffer, 0, length)
                length = stream.Read(buffer, 0, 10240)
            Loop
            Dim TextString As String = sb.ToString()

            'Close everything, we are done. 
            length = stream.Read(buffer, 0, 10240)
            stream.Close()
            _Response.Close()

            Dim ds As New DataSet
            Dim reader As New XmlTextReader(New System.IO.StringReader(TextString))
            ' Without a resolver, external resources referenced by the document are not fetched
            ' while it is parsed.
            reader.XmlResolver = Nothing
            ' InferSchema builds tables and columns from the elements it finds, so the first table
            ' inferred must contain a Current_Version column, or the lookup below throws.
            ds.ReadXml(reader, XmlReadMode.InferSchema)

            Return ds.Tables(0).Rows(0).Item("Current_Version").ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

    Friend Const ISOCountryCode_WorldWide As String = "00"

#Region "Markup and Discount Percentages"

    ''' <summary>
    ''' Turns a markup fraction into a price multiplier: 0.25 becomes 1.25.
    ''' DecimalToMarkupPercentage undoes this, turning 1.25 back into 0.25.
    ''' </summary>
    Public Function MarkupPercentageToDecimal(ByVal num As Decimal) As Decimal
        Return 1 + num
    End Function

    Public Function DecimalToMarkupPercentage(ByVal num As Decimal) As Decimal
        Return num - 1
    End Function


    ''' <summary>
    ''' Turns a discount fraction into the share that is paid: 0.1 becomes 0.9. The reverse function
    ''' below uses the same formula because 1 - (1 - x) = x, so 0.9 goes back to 0.1.
    ''' </summary>
    Public Function DiscountPercentageToDecimal(ByVal num As Decimal) As Decimal
        Return 1 - num
    End Function
    Public Function DeciamlToDiscountPercentage(ByVal num As Decimal) As Decimal
        Return 1 - num
    End Function

#End Region

#Region "Login Info"

    Private Const LOGININFOFILENAME As String = "LoginInfo.xml"
    Private Const tbl_UserInfo As String = "tbl_UserInfo"
    Private Const col_LastUsername As String = "LastUsername"
    Private Const col_LastLoginLocationCode As String = "LastLoginLocationCode"
    Private Const col_LastLoginPeriodCode As String = "LastLoginPeriodCode"
    Private Const ProfileAppDataPATH As String = "\Application Data\Obretro\O.T.I.I.S CBS"
    Friend Const PROFILEDIR As String = "\PROFILE\"
    ''' <summary>
    ''' Returns the full path of the login file and first writes a default file if none exists, so
    ''' every getter and setter below can assume the file is present.
    ''' </summary>
    Private ReadOnly Property LoginInfoFile() As String
        Get
            If Not IO.File.Exists(LoginProfileDir & LOGININFOFILENAME) Then
                CreateLogInInfoXML()
            End If

            Return LoginProfileDir & LOGININFOFILENAME
        End Get
    End Property

    Private ReadOnly Property LoginProfileDir() As String
        Get
            If Not IO.Directory.Exists(UserAppDataDirectory & PROFILEDIR) Then
                IO.Directory.CreateDirectory(UserAppDataDirectory & PROFILEDIR)
            End If

            Return UserAppDataDirectory & PROFILEDIR

        End Get
    End Property

    ''' <summary>
    ''' Writes a one-row table holding an empty user name and the default location and period codes.
    ''' It is written without an inline schema, while the setters below write one.
    ''' </summary>
    Private Sub CreateLogInInfoXML()
        Dim ds As New DataSet("LogInInfo")

        Dim userinfoTable As New DataTable(tbl_UserInfo)
        userinfoTable.Columns.Add(New DataColumn(col_LastUsername))
        userinfoTable.Columns.Add(New DataColumn(col_LastLoginLocationCode))
        userinfoTable.Columns.Add(New DataColumn(col_LastLoginPeriodCode))
        ds.Tables.Add(userinfoTable)

        Dim rw As DataRow
        rw = userinfoTable.NewRow
        rw.Item(col_LastUsername) = ""
        rw.Item(col_LastLoginLocationCode) = "NSM"
        rw.Item(col_LastLoginPeriodCode) = "201001"

        userinfoTable.Rows.Add(rw)


        ds.WriteXml(LoginProfileDir & LOGININFOFILENAME)
    End Sub

    Private ReadOnly Property UserAppDataDirectory() As String
        Get
            If Not IO.Directory.Exists(Environment.GetEnvironmentVariable("USERPROFILE") & ProfileAppDataPATH) Then
                IO.Directory.CreateDirectory(Environment.GetEnvironmentVariable("USERPROFILE") & ProfileAppDataPATH)
            End If

            Return Environment.GetEnvironmentVariable("USERPROFILE") & ProfileAppDataPATH
        End Get
    End Property

    ''' <summary>
    ''' The whole file is read on each access. Any failure, including a missing table, no rows, or a
    ''' DBNull value that CStr cannot convert, yields an empty string.
    ''' </summary>
    Friend Property LastLoginUserName() As String
        Get
            Try
                Dim ds As New DataSet
                ds.ReadXml(LoginInfoFile)
                Return CStr(ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastUsername))
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal value As String)
            Dim ds As New DataSet
            Try
                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastUsername) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)
            Catch err As XmlException
                If IO.File.Exists(LoginInfoFile) Then
                    IO.File.Delete(LoginInfoFile)
                End If
                CreateLogInInfoXML()
                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastUsername) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' On any read failure the getter returns "MLV", while a newly created file holds "NSM". Which
    ''' value a caller sees depends on whether the file could be read.
    ''' </summary>
    Friend Property LastLoginLocationCode() As String
        Get
            Try
                Dim ds As New DataSet
                ds.ReadXml(LoginInfoFile)
                Return CStr(ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginLocationCode))
            Catch ex As Exception
                Return "MLV"
            End Try
        End Get
        Set(ByVal value As String)
            Dim ds As New DataSet
            Try
                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginLocationCode) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)
            Catch err As XmlException
                If IO.File.Exists(LoginInfoFile) Then
                    IO.File.Delete(LoginInfoFile)
                End If
                CreateLogInInfoXML()

                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginLocationCode) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)

            End Try
        End Set
    End Property

    Friend Property LastLoginPeriodCode() As String
        Get
            Try
                Dim ds As New DataSet
                ds.ReadXml(LoginInfoFile)
                Return CStr(ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginPeriodCode))
            Catch ex As Exception
                ' The fallback matches the default that CreateLogInInfoXML writes, so a read
                ' failure and a fresh file give the same period.
                Return "201001"
            End Try
        End Get
        Set(ByVal value As String)
            Dim ds As New DataSet
            Try
                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginPeriodCode) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)
            Catch err As XmlException
                If IO.File.Exists(LoginInfoFile) Then
                    IO.File.Delete(LoginInfoFile)
                End If
                CreateLogInInfoXML()

                ds.ReadXml(LoginInfoFile)
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastLoginPeriodCode) = value
                ds.WriteXml(LoginInfoFile, XmlWriteMode.WriteSchema)
            End Try
        End Set
    End Property
#End Region

End Module
