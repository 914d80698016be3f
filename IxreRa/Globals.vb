' Runs the client's startup and holds state and helpers shared across the application.
' StartCBSClient exits early if another copy of the same executable is running; otherwise it
' prunes the log directory, shows the login dialog, and runs the main form only when login returns
' OK. The log writer and the system diagnostic object are created on first use and reused after
' that. theSystem stays Nothing until InitialiseSystem is called, so CurrentUser depends on that
' order. The remaining functions wrap environment checks, throwing WebException on connection
' failures, and provide input validation and percentage conversions.
Imports System.Text.RegularExpressions
Imports System.Net
Imports System.Configuration
Imports ObretroLib

Module Globals
    'All Constants imported from BrameVo must be here.

    'Internal Constants---------------------------------------------------------|
    Friend Const MinMemoryMB As Integer = 420
    Friend Const MinDiskSpaceMB As Integer = 200
    Friend Const MinWidth As Integer = 1024
    Friend Const MinHeight As Integer = 768
    Friend Const UseDirectDBAccess As Boolean = False
    Friend Const CheckAppVersion As Boolean = True
    Friend Const CheckOSVersion As Boolean = True
    '---------------------------------------------------------Internal Constants||

    'Private Constants---------------------------------------------------------|
    Private Const MSG_ERR_PREVINSTANCE As String = "Instance of C.B.S Win Client has been detected." & vbNewLine _
        & "You cannot run more than one instance of C.B.S Win Client simultaneously"

    ''' <summary>
    ''' Passed as the hours argument to the log writer's CleanUpLogDirectory on every startup.
    ''' </summary>
    Private Const CleanUpDurationByHours As Integer = 72
    ''' <summary>
    ''' Given to the WinLogWriter constructor together with APPNAME when the writer is first
    ''' created.
    ''' </summary>
    Private Const LOGDIRNAME As String = "O.T.I.I.S\CBS\LOG"
    Private Const APPNAME As String = "CBS"
    '---------------------------------------------------------Private Constants||

    'Private Variables---------------------------------------------------------|
    Private _MyLogWriter As Logger.WinLogWriter
    Private _theSystem As BrameVo.ZALDEZOSystem
    Private _TargetSiteURL As String
    Private _SystemDiagnostic As Utils.SystemDiagnostic
    '---------------------------------------------------------Private Variables||

    'Public Subs and Functions------------------------------------------------|
    Public Sub StartCBSClient()
        ' This check runs first, so a second copy exits without touching the log directory or
        ' showing the login dialog.
        If Not GetPrevInstance() Is Nothing Then
            CBSMessageBox.Show(MSG_ERR_PREVINSTANCE, "C.B.S Client Already running", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' This is the first use of MyLogWriter in a normal start, so the writer is created here,
        ' before any error is logged.
        CleanUpLogDirectory()
        Dim frmLogin As New frmLogin
        Try
            frmLogin.ShowLogin()
            ' Application.Run blocks until the main form closes; any other dialog result ends the
            ' sub without running the main form.
            If frmLogin.DialogResult = Windows.Forms.DialogResult.OK Then
                Application.Run(New frmMain)
            End If
            frmLogin.Dispose()
        Catch ex As Exception
            ' Errors from the login dialog or from the main form's message loop arrive here; the
            ' user sees only the message, while ex.ToString sends the full text and stack trace to
            ' the log.
            MessageBox.Show(ex.Message)
            LogErr(ex.ToString)
        Finally
            frmLogin.Dispose()
        End Try

    End Sub
    '-------------------------------------------------------------------------|

    'Private Subs and Functions---------------------------------------------------------|

    Private Function GetPrevInstance() As System.Diagnostics.Process
        ' Return another running instance of Me, if any.

        ' Get list of processes with same name as Me.
        Dim currentProcess As Process = Process.GetCurrentProcess
        ' Matching by name alone could catch an unrelated program with the same process name, so
        ' the loop below also compares executable paths.
        Dim otherProcesses() As Process _
            = System.Diagnostics.Process.GetProcessesByName _
                (currentProcess.ProcessName)

        Dim theProcess As Process
        For Each theProcess In otherProcesses
            ' Ignore this process.
            Try
                ' The Id test skips this process; the first other process with the same main
                ' module path is returned. Reading MainModule can throw Win32Exception for
                ' processes this one cannot inspect, and only that exception is caught.
                If theProcess.Id <> currentProcess.Id AndAlso _
                    theProcess.MainModule.FileName = currentProcess.MainModule.FileName Then
                    Return theProcess
                End If
            Catch ex As System.ComponentModel.Win32Exception
                ' A process whose module cannot be read is not counted as an instance.
            End Try
        Next

        Return Nothing
    End Function
    '---------------------------------------------------------Private Subs and Functions||

    'Friend Props------------------------------------------------------------------|

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Returns the Current User
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Friend ReadOnly Property CurrentUser() As BrameVo.CBSUser
        Get
            Return theSystem.CurrentUser
        End Get
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Returns and create a new Instance of <see cref="ObretroLib.Logger.WinLogWriter">ObretroLib.Logger.WinLogWriter</see>
    ''' </summary>
    ''' <remarks>
    ''' The log will be written to the O.T.I.I.S\CBS\LOG Directory
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private ReadOnly Property MyLogWriter() As Logger.WinLogWriter
        Get
            ' Created on first access and then reused by both CleanUpLogDirectory and LogErr.
            If _MyLogWriter Is Nothing Then _MyLogWriter = New Logger.WinLogWriter(LOGDIRNAME, APPNAME)
            Return _MyLogWriter
        End Get
    End Property

    Private Sub CleanUpLogDirectory()
        MyLogWriter.CleanUpLogDirectory(CleanUpDurationByHours)
    End Sub

    Friend Sub LogErr(ByVal err As String)
        MyLogWriter.ErrLog(err)
    End Sub


    '---------------------------------------------------------Public Functions||

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Returns the current instance of the system
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Friend ReadOnly Property theSystem() As BrameVo.ZALDEZOSystem
        Get
            Return _theSystem
        End Get
    End Property

    Friend Sub InitialiseSystem(ByVal LogInUsername As String)
        ' Replaces any earlier system object; until this runs, theSystem is Nothing and
        ' CurrentUser throws NullReferenceException.
        _theSystem = New BrameVo.ZALDEZOSystem(LogInUsername)
    End Sub

    '----------------------------------------------------------Public Functions||
#Region "Hardware/Software Checks"

    Private ReadOnly Property TargetSiteURL() As String
        Get
            ' Read from the app config on every access; a missing key gives Nothing, and New
            ' Uri(Nothing) then throws inside CheckInternetConnection's Try.
            Return ConfigurationManager.AppSettings("TargetSiteURL")
        End Get
    End Property

    Private ReadOnly Property MySystemDiagnostic() As Utils.SystemDiagnostic
        Get
            If _SystemDiagnostic Is Nothing Then _SystemDiagnostic = New Utils.SystemDiagnostic
            Return _SystemDiagnostic
        End Get
    End Property

    Friend Function CheckInternetConnection() As String
        Dim res As WebResponse = Nothing
        Dim req As WebRequest = Nothing
        Try
            ' Any response counts as a connection. For an http URL, error status codes make
            ' GetResponse throw, so they fall into the Catch.
            req = WebRequest.Create(New Uri(TargetSiteURL))
            res = req.GetResponse()
            res.Close()
            Return "Internet Connection has been found-"
        Catch ex As Exception
            ' Logs through Logger.LogWriter directly rather than through the module's MyLogWriter.
            Logger.LogWriter.ErrLog(ex.ToString)
            ' Callers get the message plus support text with status ConnectFailure; the full
            ' exception detail goes only to the log.
            Throw New WebException(ex.Message & vbNewLine & "Please contact your local support team.", WebExceptionStatus.ConnectFailure)
        Finally
            res = Nothing
            req = Nothing
        End Try
    End Function

    Friend Function CheckZALDEZOWebService() As String
        Try
            ' The success text embeds whatever CheckCallBillingWebService returns.
            Return "Connecting to (" & BrameVo.ZALDEZOSystem.CheckCallBillingWebService() & ") - Successfully completed - "

        Catch ex As Exception
            Logger.LogWriter.ErrLog(ex.ToString)
            ' Unlike CheckInternetConnection, this keeps the original exception as InnerException.
            Throw New WebException("Could not Connect to O.T.I.I.S Web Service." & vbNewLine _
                & "Network issues are preventing your connection to communicate with the Server." & _
                " Please try again later. " & vbNewLine _
                & "If the problem continues to occur, contact your local support team" _
                , ex, WebExceptionStatus.ConnectFailure, Nothing)

        End Try

    End Function

    Friend Function CheckOS() As String
        Try
            ' InStr is 1-based and returns 0 when the text is not found, so > 1 needs the name
            ' after the first character: "Microsoft Windows XP Professional" gives 11 and passes,
            ' while a name starting with "Windows XP" gives 1 and is rejected.
            If InStr(MySystemDiagnostic.OsName, "Windows XP") > 1 OrElse _
             InStr(MySystemDiagnostic.OsName, "Windows Vista") > 1 Then
                Return "OS Version: " & MySystemDiagnostic.OsName
            Else
                ' Every other OS name ends up here as a plain Exception carrying that name.
                Throw New Exception(MySystemDiagnostic.OsName & " is not supported by O.T.I.I.S Call Billing")
            End If

        Catch objex As InvalidOperationException
            Throw objex
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This and the next two functions forward to the shared SystemDiagnostic; their result strings
    ''' and threshold rules come from that class.
    ''' </summary>
    Friend Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
        Return MySystemDiagnostic.CheckResolution(Width, Height)
    End Function

    Friend Function CheckMemory(ByVal RequiredMB As Decimal) As String
        Return MySystemDiagnostic.CheckMemory(RequiredMB)
    End Function

    Friend Function CheckFreeDiskSpace(ByVal RequiredSpace As Decimal) As String
        Return MySystemDiagnostic.CheckFreeDiskSpace(RequiredSpace)
    End Function
#End Region


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Checks if the input string is Entirely Alphabetic
    ''' </summary>
    ''' <param name="InputString">The String to check</param>
    ''' -----------------------------------------------------------------------------
    Public Function CheckAlphabetic(ByVal InputString As String) As Boolean
        ' The pattern needs at least one ASCII letter, so "" returns False, as do accented
        ' letters, digits and spaces; a null input makes IsMatch throw ArgumentNullException.
        Dim theExpr As New Regex("^[a-zA-Z][a-zA-Z]*$")
        If theExpr.IsMatch(InputString) Then
            Return True
        End If
        Return False
    End Function
    Public Function CheckPrefix(ByVal inputString As String) As Boolean
        Dim tmpStr As String = String.Empty
        ' Every "#" and "*" is removed before the numeric test, so "*12#" becomes "12" and passes,
        ' while "1a" fails.
        tmpStr = inputString.Replace("#", "")
        tmpStr = tmpStr.Replace("*", "")
        If tmpStr.Trim.Length > 0 Then
            Return IsNumeric(tmpStr)
        End If
        ' Empty input, whitespace, or input made only of "#" and "*" counts as a valid prefix.
        Return True
    End Function

    Public Function FitsInteger(ByVal Value As String) As Boolean
        ' A whole number that passes IsNumeric, such as "3000000000", can still be too big for
        ' CInt; it returns False here instead of throwing OverflowException when it is saved.
        Try
            ' CInt rounds fractions, so "2.5" passes; non-numeric text raises
            ' InvalidCastException, which is not caught here.
            Dim Converted As Integer = CInt(Value)
            Return True
        Catch ex As OverflowException
            Return False
        End Try
    End Function

    Public Function CheckNumeric(ByVal inputString As String) As Boolean
        Dim tmpStr As String = String.Empty
        ' Every "-" is stripped, not just a leading one, so "1-2-3" becomes "123" and passes;
        ' empty or blank input returns True.
        tmpStr = inputString.Replace("-", "")
        If tmpStr.Trim.Length > 0 Then
            Return IsNumeric(tmpStr)
        End If
        Return True
    End Function
    Public Function MarkupPercentageToDecimal(ByVal num As Decimal) As Decimal
        ' Turns a markup rate into a multiplier: 0.15 gives 1.15; DecimalToMarkupPercentage
        ' reverses it.
        Return Decimal.Add(1, num)
    End Function

    Public Function DecimalToMarkupPercentage(ByVal num As Decimal) As Decimal
        Return Decimal.Subtract(num, 1)
    End Function

    Public Function DiscountPercentageToDecimal(ByVal num As Decimal) As Decimal
        ' Turns a discount rate into a multiplier: 0.2 gives 0.8.
        Return Decimal.Subtract(1, num)
    End Function

    Public Function DeciamlToDiscountPercentage(ByVal num As Decimal) As Decimal
        ' Uses the same 1 - x formula as DiscountPercentageToDecimal, which undoes itself: 0.8
        ' gives back 0.2.
        Return Decimal.Subtract(1, num)
    End Function

End Module
