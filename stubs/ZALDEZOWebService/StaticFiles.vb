' Stands in for the update folder and web pages the real server published next to the web
' service: VersionInfo.xml for the client's version check and the page its connection check
' requests. Files are served from one folder; anything outside it is not found.
Public Class StaticFiles

    Private ReadOnly _Root As String

    Public Sub New(ByVal root As String)
        _Root = Path.GetFullPath(root)
    End Sub

    Public Sub Handle(ByVal context As HttpListenerContext)
        Dim response As HttpListenerResponse = context.Response
        Dim name As String = Uri.UnescapeDataString(context.Request.Url.AbsolutePath).TrimStart("/"c)
        If name.Length = 0 Then name = "index.html"
        Dim file As String = Path.GetFullPath(Path.Combine(_Root, name))
        If Not file.StartsWith(_Root & Path.DirectorySeparatorChar, StringComparison.Ordinal) OrElse Not System.IO.File.Exists(file) Then
            response.StatusCode = 404
            Return
        End If
        Dim content() As Byte = System.IO.File.ReadAllBytes(file)
        response.StatusCode = 200
        response.ContentType = ContentTypeOf(file)
        response.ContentLength64 = content.Length
        If context.Request.HttpMethod <> "HEAD" Then response.OutputStream.Write(content, 0, content.Length)
    End Sub

    Private Shared Function ContentTypeOf(ByVal file As String) As String
        Select Case Path.GetExtension(file).ToLowerInvariant()
            Case ".xml" : Return "text/xml; charset=utf-8"
            Case ".html", ".htm" : Return "text/html; charset=utf-8"
            Case ".txt" : Return "text/plain; charset=utf-8"
            Case Else : Return "application/octet-stream"
        End Select
    End Function

End Class
