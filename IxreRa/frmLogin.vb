' Collects a username and password, runs a chain of local and network checks, and only then
' attempts a login, writing each step to a status box while a progress bar advances. ShowLogin
' prepares the controls and opens the form modally. Pressing OK validates the entry, shows the
' status box, and runs ValidateEnvironment, which checks the OS, then runs the diagnostics, then
' checks the client version, before calling ZALDEZOSystem.Login. Success sets DialogResult to OK
' and ends the dialog, while any failure calls ResetLoginForm so the user can retry.
Option Strict Off
Option Explicit On 

Imports BrameVo
Imports System.Net

Public Class frmLogin

    Friend Sub ShowLogin()
        'set local default
        LoginScreenSetting(False)
        ' The last username is prefilled, but the password always starts empty.
        txtUsername.Text = ZALDEZOSystem.LastLoginUserName
        txtPassword.Text = String.Empty
        rtxtStatus.Clear()
        LoadProgressBar()

        txtUsername.SelectAll()
        txtUsername.Focus()
        ' ShowDialog blocks until DialogResult is set or the form closes, so the next two lines
        ' run only after the dialog has returned.
        Me.ShowDialog()
        txtUsername.SelectAll()
        txtUsername.Focus()
    End Sub

    Private Sub LoadProgressBar()
        ProgressBar1.Visible = True
        ProgressBar1.Value = 1
        ' Value is set to 1 before Minimum is raised to 1; 1 already lies inside the default 0 to
        ' 100 range, so this order does not throw.
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = 100
        ProgressBar1.Step = 1
    End Sub

    Private Sub ResetLoginForm()
        'reset button and labels
        ProgressBar1.Value = 1
        gbLogin.Visible = True
        gbLogin.Enabled = True
        LoginScreenSetting(False)
        txtUsername.SelectAll()
        txtUsername.Focus()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The status box is visible only while checks and login are running.
    ''' </summary>
    Private Sub LoginScreenSetting(ByVal EnableStatusBox As Boolean)
        If EnableStatusBox = True Then
            'running diagnostics
            rtxtStatus.Visible = True
        Else
            rtxtStatus.Visible = False
        End If
    End Sub

    Private Sub LoadTextLine(ByVal msg As String)
        rtxtStatus.AppendText(" - " & msg & ControlChars.NewLine)
        rtxtStatus.Refresh()
        rtxtStatus.ScrollToCaret()
        ' The bar moves by 6 only while Value + 6.5 stays below 100. Starting from 1, sixteen
        ' lines bring it to 97, and after that it stops, so it never passes Maximum.
        If (ProgressBar1.Value + 6.5 < 100) Then
            ProgressBar1.Value += 6
        End If
    End Sub

    Private Function ValidateEnvironment() As Boolean
        ' OrElse skips the diagnostics once the OS check fails. Neither this failure path nor Exit
        ' Function sets a return value, so both return False by default.
        If CheckOS() = False OrElse CheckEnvironment() = False Then
            ResetLoginForm()
        Else
            If True Then
                If CheckVersion() = False Then
                    ResetLoginForm()
                    Exit Function
                End If
            End If
            Return True
        End If
    End Function

    Private Function CheckOS() As Boolean
        Try
            LoadTextLine("Checking Operating System version...")
            ' Failure is signalled only by an exception, and any exception here is reported as an
            ' unsupported OS.
            LoadTextLine(Globals.CheckOS)
        Catch ex As Exception
            LoadTextLine(ex.Message)
            CBSMessageBox.Show(ex.Message, "OS Not Supported", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try
        Return True
    End Function

    Private Function CheckVersion() As Boolean
        Dim getResult As String
        Try
            LoadTextLine("Checking Call Billing Client Version...")
            ' Any exception from the version check is taken to mean a newer client exists.
            getResult = ZALDEZOSystem.CheckVersion(Application.StartupPath)
            LoadTextLine(getResult)

        Catch ex As Exception
            Dim result As DialogResult = CBSMessageBox.Show("Newer version of O.T.I.I.S Call Billing Client is now available" & vbCrLf & "Do you want to install it now?", "Newer version Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Yes Then
                ' The updater is started from the application's base directory, and the form is
                ' then closed with a Cancel result.
                Dim path As String = AppDomain.CurrentDomain.BaseDirectory
                System.Diagnostics.Process.Start(path & "MELDATIXUpdate.exe", String.Empty, New System.Security.SecureString, String.Empty)
                Me.Hide()
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Else
                ' If the user declines the update, the error is logged and the form is reset. Both
                ' branches return False, so the login in btnOK_Click does not proceed.
                LoadTextLine(ex.Message)
                ResetLoginForm()
            End If
            Return False
        End Try
        Return True
    End Function

    Private Sub DoDiagnostics()
        ' The returned strings are only logged and never tested, so a check fails only if it
        ' throws. The numbers passed are the thresholds for the memory, disk and resolution
        ' checks.
        rtxtStatus.Focus()
        LoadTextLine("Checking Minimum Requirements on Local Settings...")
        LoadTextLine("Checking Internet Connection...")
        LoadTextLine(Globals.CheckInternetConnection)
        LoadTextLine("Checking Connection to O.T.I.I.S Call Billing Web Service")
        LoadTextLine(Globals.CheckZALDEZOWebService)
        LoadTextLine("Checking Total Memory...")
        LoadTextLine(Globals.CheckMemory(420))
        LoadTextLine("Checking Available Disk Space...")
        LoadTextLine(Globals.CheckFreeDiskSpace(200))
        LoadTextLine("Checking Resolution Size...")
        LoadTextLine(Globals.CheckResolution(1024, 768))
        LoadTextLine("Checking Local Settings -Successfully Completed-")
    End Sub

    Private Function CheckEnvironment() As Boolean
        Try
            DoDiagnostics()
        Catch CbsException As WebException
            CBSMessageBox.Show(CbsException.Message, "Network Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        Catch ex As Exception
            LoadTextLine("Checking Environment -Failed-")
            CBSMessageBox.Show(ex.Message, "Error in initialising O.T.I.I.S Client", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        End Try
        Return True
    End Function
#Region "Form Events"
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim about As New frmAbout
        about.ShowAboutOnly()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The Cancel result tells the code waiting in ShowDialog that no login happened.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then
            Exit Sub
        End If
        ' On the environment-failure exits, ResetLoginForm restores the cursor; the Finally below
        ' covers only the login attempt.
        Me.Cursor = Cursors.WaitCursor
        LoginScreenSetting(True)
        If ValidateEnvironment() = False Then
            Exit Sub
        End If

        LoadTextLine("Login to Obretro Call Billing System...")
        Try

            ' The entries are trimmed the same way ValidateEntry checked them, so whitespace-only
            ' input never reaches Login.
            If ZALDEZOSystem.Login(txtUsername.Text.Trim, txtPassword.Text.Trim) = True Then
                LoadTextLine("Login to Obretro CBS - OK -")
                gbLogin.Enabled = False
                ' The system is initialised with the trimmed username before the dialog result is
                ' set.
                Globals.InitialiseSystem(txtUsername.Text.Trim)

                LoginScreenSetting(False)
                gbLogin.Enabled = False

                ' Setting DialogResult on a modal form closes it, and ShowDialog returns OK to the
                ' caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                LoadTextLine("Login to Obretro CBS - Failed -")
                CBSMessageBox.Show("Invalid username or password. Failed to login to CBS" & vbCrLf & _
                    "Please verify username and password or contact your local support team", _
                    "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            End If
        Catch cex As Exception
            LoadTextLine("Login to Obretro CBS - Failed -")
            ' The full exception text goes to the log, while the user sees only a generic message.
            Globals.LogErr(cex.ToString)
            CBSMessageBox.Show("An error occured during the login process." & vbCrLf & _
                "Please contact your local support team for more details", _
                "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Exit Sub
        Finally
            ' Finally also runs when Exit Sub leaves the Try block, so the cursor is restored on
            ' every path through it.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Each empty field gets its own message and takes the focus, and the username is checked
        ' first.
        If txtUsername.Text.Trim.Length = 0 Then
            CBSMessageBox.Show("Please enter your Username", "Username required", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtUsername.Focus()
            Return False
        End If
        If txtPassword.Text.Trim.Length = 0 Then
            CBSMessageBox.Show("Please enter your Password", "Password required", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtPassword.Focus()
            Return False
        End If
        Return True
    End Function


#End Region

End Class
