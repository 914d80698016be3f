' Stands in for the ASP.NET web service runtime (the .asmx handler) of ZALDEZOWebService: it reads
' SOAP 1.1 document/literal wrapped requests in namespace http://tempuri.org/, hands the
' parameters to ZALDEZOStore and writes the result back, both through XmlSerializer as the
' client proxy (BrameVo ZALDEZOWebService/Reference.vb) does. What it can't serve gets a SOAP
' fault.
Public Class SoapEndpoint

    Public Const ServiceNamespace As String = "http://tempuri.org/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>
    ''' One web method: its parameters, its result type, and what it does with the values.
    ''' </summary>
    Private Class Operation
        Public Name As String
        Public RequestSerializer As XmlSerializer
        Public ResponseSerializer As XmlSerializer
        Public Invoke As Func(Of Object(), Object)
    End Class

    Private ReadOnly _Store As ZALDEZOStore
    Private ReadOnly _Operations As New Dictionary(Of String, Operation)(StringComparer.Ordinal)

    Public Sub New(ByVal store As ZALDEZOStore)
        _Store = store
        Add("Login", {"Username", "Password"}, {GetType(String), GetType(String)}, GetType(Boolean),
            Function(p) _Store.Login(p(0), p(1)))
        Add("GetCBSDataSet", {"LocationCode"}, {GetType(String)}, GetType(DataSet),
            Function(p) _Store.GetBaseCBSDataSet(p(0)))
        Add("GetCBSCallData", {"PeriodCode", "LocationCode"}, {GetType(String), GetType(String)}, GetType(DataSet),
            Function(p) _Store.GetCBSCallData(p(0), p(1)))
        Add("GetCCMCallData", {"PeriodCode", "LocationCode"}, {GetType(String), GetType(String)}, GetType(DataSet),
            Function(p) _Store.GetCCMCallDetail(p(0), p(1)))
        Add("SaveCBSData", {"baseDS"}, {GetType(DataSet)}, GetType(Boolean),
            Function(p) _Store.SaveCBSData(p(0)))
        Add("SaveCallData", {"baseDS", "LocationCode", "PeriodCode"}, {GetType(DataSet), GetType(String), GetType(String)}, GetType(Boolean),
            Function(p) _Store.SaveCallData(p(0), p(1), p(2)))
        Add("TestWebServiceAccess", New String() {}, New Type() {}, GetType(String),
            Function(p) _Store.TestWebServiceAccess())
    End Sub

    Private Sub Add(ByVal name As String, ByVal paramNames() As String, ByVal paramTypes() As Type, ByVal resultType As Type, ByVal invoke As Func(Of Object(), Object))
        Dim members(paramNames.Length - 1) As XmlReflectionMember
        For i As Integer = 0 To paramNames.Length - 1
            members(i) = New XmlReflectionMember With {.MemberName = paramNames(i), .MemberType = paramTypes(i)}
        Next
        Dim result As New XmlReflectionMember With {.MemberName = name & "Result", .MemberType = resultType}
        Dim importer As New XmlReflectionImporter
        Dim mappings() As XmlMapping = {
            importer.ImportMembersMapping(name, ServiceNamespace, members, True),
            importer.ImportMembersMapping(name & "Response", ServiceNamespace, {result}, True)}
        Dim serializers() As XmlSerializer = XmlSerializer.FromMappings(mappings)
        _Operations.Add(name, New Operation With {.Name = name, .RequestSerializer = serializers(0), .ResponseSerializer = serializers(1), .Invoke = invoke})
    End Sub

    ''' <summary>
    ''' Answers one POST to the service path.
    ''' </summary>
    Public Sub Handle(ByVal context As HttpListenerContext)
        Dim op As Operation = Nothing
        Dim args() As Object
        Try
            Using reader As XmlReader = XmlReader.Create(context.Request.InputStream, New XmlReaderSettings With {.IgnoreComments = True, .DtdProcessing = DtdProcessing.Prohibit})
                op = ReadOperation(reader, context.Request.Headers("SOAPAction"))
                args = CType(op.RequestSerializer.Deserialize(reader), Object())
            End Using
        Catch ex As Exception
            WriteFault(context.Response, "soap:Client", "Request could not be read: " & ex.Message)
            Return
        End Try

        Dim result As Object
        Try
            ' One request at a time works on the in-memory data.
            SyncLock _Store
                result = op.Invoke(args)
            End SyncLock
        Catch ex As Exception
            Console.Error.WriteLine(op.Name & " failed: " & ex.ToString)
            WriteFault(context.Response, "soap:Server", "Server was unable to process request. ---> " & ex.Message)
            Return
        End Try

        Dim body As New MemoryStream
        Using writer As XmlWriter = StartEnvelope(body)
            op.ResponseSerializer.Serialize(writer, New Object() {result})
            EndEnvelope(writer)
        End Using
        Send(context.Response, 200, body)
    End Sub

    ''' <summary>
    ''' Moves the reader from the envelope to the operation element in the body and returns that
    ''' operation. A SOAPAction header, when sent, must name the same operation.
    ''' </summary>
    Private Function ReadOperation(ByVal reader As XmlReader, ByVal soapAction As String) As Operation
        reader.MoveToContent()
        If reader.LocalName <> "Envelope" OrElse reader.NamespaceURI <> SoapNamespace Then
            Throw New InvalidOperationException("not a SOAP 1.1 envelope")
        End If
        reader.ReadStartElement()
        reader.MoveToContent()
        If reader.LocalName = "Header" AndAlso reader.NamespaceURI = SoapNamespace Then
            reader.Skip()
            reader.MoveToContent()
        End If
        If reader.LocalName <> "Body" OrElse reader.NamespaceURI <> SoapNamespace Then
            Throw New InvalidOperationException("the envelope has no Body")
        End If
        reader.ReadStartElement()
        reader.MoveToContent()
        If reader.NodeType <> XmlNodeType.Element Then Throw New InvalidOperationException("the Body is empty")

        Dim op As Operation = Nothing
        ' Unlike the ASP.NET .asmx handler, this stub picks the operation from the body's first
        ' element and accepts a missing or empty SOAPAction header. The ASP.NET handler by default
        ' routes on the SOAPAction header and rejects a request whose header names no known
        ' method.
        If reader.NamespaceURI <> ServiceNamespace OrElse Not _Operations.TryGetValue(reader.LocalName, op) Then
            Throw New InvalidOperationException("unknown operation {" & reader.NamespaceURI & "}" & reader.LocalName)
        End If
        If soapAction IsNot Nothing Then
            Dim action As String = soapAction.Trim().Trim(""""c)
            If action.Length > 0 AndAlso action <> ServiceNamespace & op.Name Then
                Throw New InvalidOperationException("SOAPAction " & soapAction & " does not match operation " & op.Name)
            End If
        End If
        Return op
    End Function

    Private Shared Function StartEnvelope(ByVal body As Stream) As XmlWriter
        Dim writer As XmlWriter = XmlWriter.Create(body, New XmlWriterSettings With {.Encoding = New System.Text.UTF8Encoding(False)})
        writer.WriteStartDocument()
        writer.WriteStartElement("soap", "Envelope", SoapNamespace)
        writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
        writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
        writer.WriteStartElement("soap", "Body", SoapNamespace)
        Return writer
    End Function

    Private Shared Sub EndEnvelope(ByVal writer As XmlWriter)
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.WriteEndDocument()
    End Sub

    ''' <summary>
    ''' SOAP 1.1 fault: HTTP 500 with soap:Fault holding faultcode and faultstring.
    ''' </summary>
    Private Shared Sub WriteFault(ByVal response As HttpListenerResponse, ByVal code As String, ByVal message As String)
        Dim body As New MemoryStream
        Using writer As XmlWriter = StartEnvelope(body)
            writer.WriteStartElement("soap", "Fault", SoapNamespace)
            writer.WriteElementString("faultcode", code)
            writer.WriteElementString("faultstring", message)
            writer.WriteEndElement()
            EndEnvelope(writer)
        End Using
        Send(response, 500, body)
    End Sub

    Private Shared Sub Send(ByVal response As HttpListenerResponse, ByVal status As Integer, ByVal body As MemoryStream)
        response.StatusCode = status
        response.ContentType = "text/xml; charset=utf-8"
        response.ContentLength64 = body.Length
        body.Position = 0
        body.CopyTo(response.OutputStream)
    End Sub

End Class
