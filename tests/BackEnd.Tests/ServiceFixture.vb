Imports System.Configuration
Imports System.IO
Imports System.Net

''' <summary>
''' Starts the web service stand-in on the port of the ZALDEZOWebService setting in app.config,
''' and gives the client a fresh login profile folder (USERPROFILE).
''' </summary>
Public Class ServiceFixture
    Implements IDisposable

    Private ReadOnly _Service As Process

    Public Sub New()
        Dim profile As String = Path.Combine(Path.GetTempPath(), "BackEndTests_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(profile)
        Environment.SetEnvironmentVariable("USERPROFILE", profile)

        ' Under Mono the first SOAP proxy puts System.Web's configuration system in place, which in
        ' the test's AppDomain no longer reads this assembly's config file: the first one is put back.
        Dim configSystem As Reflection.FieldInfo = GetType(ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim url As New Uri(ConfigurationManager.AppSettings("ZALDEZOWebService"))
        If configSystem IsNot Nothing Then
            Dim clientSystem As Object = configSystem.GetValue(Nothing)
            Dim proxy As New BrameVo.ZALDEZOWebService.ZALDEZOWebService
            configSystem.SetValue(Nothing, clientSystem)
        End If
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ZALDEZOWebService.exe")
        Dim start As New ProcessStartInfo("mono", """" & exe & """ " & url.Port)
        If Type.GetType("Mono.Runtime") Is Nothing Then start = New ProcessStartInfo(exe, url.Port.ToString)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        start.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        _Service = Process.Start(start)
        _Service.BeginOutputReadLine()

        Dim deadline As Date = Now.AddSeconds(30)
        Do
            Try
                Using client As New WebClient
                    client.DownloadString(ConfigurationManager.AppSettings("TargetSiteURL"))
                End Using
                Exit Do
            Catch ex As WebException When Now < deadline AndAlso Not _Service.HasExited
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not _Service.HasExited Then _Service.Kill()
    End Sub
End Class

<CollectionDefinition("Service")>
Public Class ServiceCollection
    Implements ICollectionFixture(Of ServiceFixture)
End Class
