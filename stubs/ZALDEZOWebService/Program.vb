' Stands in for the web server (IIS) that hosted the billing web service ZALDEZOWebService.asmx
' and the update folder beside it: an HttpListener on the loopback address that hands SOAP posts
' to SoapEndpoint and answers GET requests from the static files in the www folder.
Imports System.Configuration

Public Module Program

    Public Const ServicePath As String = "/ZALDEZOWebService.asmx"
    Private Const DefaultPort As Integer = 8731

    ''' <summary>
    ''' Port from the first argument, else appSetting Port, else 8731. Seed data comes from the data
    ''' folder beside the program, and static files from the www folder. Runs until stopped.
    ''' </summary>
    Public Function Main(ByVal args() As String) As Integer
        Dim port As Integer = DefaultPort
        Dim setting As String = If(args.Length > 0, args(0), ConfigurationManager.AppSettings("Port"))
        If Not String.IsNullOrEmpty(setting) AndAlso Not Integer.TryParse(setting, port) Then
            Console.Error.WriteLine("Invalid port: " & setting)
            Return 2
        End If

        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim store As ZALDEZOStore
        Try
            store = New ZALDEZOStore(Path.Combine(baseDir, "data"))
        Catch ex As Exception
            Console.Error.WriteLine("Could not load the seed data: " & ex.ToString)
            Return 3
        End Try
        Dim endpoint As New SoapEndpoint(store)
        Dim files As New StaticFiles(Path.Combine(baseDir, "www"))

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        Try
            listener.Start()
        Catch ex As Exception
            Console.Error.WriteLine("Could not listen on port " & port & ": " & ex.Message)
            Return 4
        End Try
        Console.WriteLine("ZALDEZOWebService stand-in listening on http://127.0.0.1:" & port & ServicePath)

        ' One request at a time: each is answered before the next is taken.
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As HttpListenerException
                Exit While
            End Try
            Try
                Serve(context, endpoint, files)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString)
            Finally
                Try
                    context.Response.Close()
                Catch
                End Try
            End Try
        End While
        Return 0
    End Function

    Private Sub Serve(ByVal context As HttpListenerContext, ByVal endpoint As SoapEndpoint, ByVal files As StaticFiles)
        Dim request As HttpListenerRequest = context.Request
        Dim path As String = request.Url.AbsolutePath
        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & request.HttpMethod & " " & path)
        If request.HttpMethod = "POST" AndAlso String.Equals(path, ServicePath, StringComparison.OrdinalIgnoreCase) Then
            endpoint.Handle(context)
        ElseIf request.HttpMethod = "GET" OrElse request.HttpMethod = "HEAD" Then
            files.Handle(context)
        Else
            context.Response.StatusCode = 405
        End If
    End Sub

End Module
