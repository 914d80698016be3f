Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ZALDEZOWebService
    
    ''' <summary>
    ''' SOAP client for the billing web service. Each operation has a blocking call plus an Async
    ''' pair that reports through a Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ZALDEZOWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class ZALDEZOWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback is created on the first async call and reused for later ones.
        ''' </summary>
        Private LoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the six below each hold a delegate to one On...OperationCompleted method.
        ''' Each async method passes its own field to InvokeAsync, so pairing a field with the wrong
        ''' method would raise the wrong event with mismatched args.
        ''' </summary>
        Private GetCBSDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCBSCallDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCCMCallDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCBSDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCallDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TestWebServiceAccessOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials came from the constructor's localhost rule. Once
        ''' false, changing Url no longer resets the credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings. A URL that the Uri class cannot parse
        ''' makes the constructor throw.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so MyBase.Url already holds the base default when
            ' the Url setter below reads it for its local-to-remote test.
            MyBase.New
            ' Assigned through the shadowed setter rather than MyBase.Url, so the credential test
            ' runs. The flag field still holds its Boolean default of False at this point.
            Me.Url = My.MySettings.Default.BrameVo_ZALDEZOWebService_ZALDEZOWebService
            ' Local endpoints use the Windows identity by default, but the setting is not marked
            ' explicit, so moving Url to a remote host switches it off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting this through the shadowed property also sets the flag to True. The next
                ' line must follow it to put the flag back to False; without it, a later move to a
                ' remote host would keep the Windows identity.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint keeps the base default for UseDefaultCredentials. The True
                ' flag makes every later Url change leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: only calls through a reference typed as this class run the
        ''' credential check. A reference typed as SoapHttpClientProtocol sets the base Url directly
        ''' and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' This must test the old MyBase.Url before the new value is assigned. Example:
                ' moving from localhost:8080 to a remote host clears default credentials unless a
                ' caller set them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the flag stays False. The rule only clears and
                    ' never restores. Going from localhost:8080 to a remote host and back to
                    ' localhost:8080 ends with UseDefaultCredentials False, because on the way
                    ' back the old Url fails the first test.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored whether or not credentials changed. Because AndAlso short-circuits, value
                ' is parsed as a Uri only when the old Url was local and the flag is False. In
                ' that case a malformed value throws before this line, and Url keeps its old
                ' value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, marks the choice as explicit so that later
        ''' Url changes keep it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Apart from the constructor's local branch, no member sets the flag back to
                ' False. One assignment through this property therefore fixes the credential
                ' choice for the life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only from its matching On...OperationCompleted method. That method
        ''' tests the backing field, such as LoginCompletedEvent, when the call finishes, so a
        ''' handler attached after the call started but before it completed still receives the
        ''' result.
        ''' </summary>
        Public Event LoginCompleted As LoginCompletedEventHandler
        
        Public Event GetCBSDataSetCompleted As GetCBSDataSetCompletedEventHandler
        
        Public Event GetCBSCallDataCompleted As GetCBSCallDataCompletedEventHandler
        
        Public Event GetCCMCallDataCompleted As GetCCMCallDataCompletedEventHandler
        
        Public Event SaveCBSDataCompleted As SaveCBSDataCompletedEventHandler
        
        Public Event SaveCallDataCompleted As SaveCallDataCompletedEventHandler
        
        Public Event TestWebServiceAccessCompleted As TestWebServiceAccessCompletedEventHandler
        
        ''' <summary>
        ''' Blocks until the server replies. A SOAP fault or network failure is thrown here as an
        ''' exception rather than returned as False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Login", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login(ByVal Username As String, ByVal Password As String) As Boolean
            ' Invoke finds the SOAP metadata of the calling method by the name given, so the
            ' string must equal this method's name. The array elements go into the request in the
            ' order of the method's parameters.
            Dim results() As Object = Me.Invoke("Login", New Object() {Username, Password})
            ' Wrapped literal style returns the single result as element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so every handler sees UserState as Nothing and cannot tell
        ''' overlapping Login calls apart. Use the three-argument overload to tag a call or to
        ''' cancel one.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal Username As String, ByVal Password As String)
            Me.LoginAsync(Username, Password, Nothing)
        End Sub
        
        Public Overloads Sub LoginAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' Checked and set without a lock. If two threads race here, both create a delegate to
            ' the same method, and either one works.
            If (Me.LoginOperationCompleted Is Nothing) Then
                Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
            End If
            ' Completion is posted through the SynchronizationContext captured at this call. In
            ' Windows Forms that is the UI thread when the call starts there.
            Me.InvokeAsync("Login", New Object() {Username, Password}, Me.LoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when a Login call ends, with arg holding that call's
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnLoginOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error of the call are dropped without
            ' notice.
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                ' Error and Cancelled are passed on rather than thrown. They surface only when a
                ' handler reads Result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is stored unread. A failed call therefore still produces the
                ' event, and index 0 is read only later, after Result's error check.
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet sent by the server for one location. This can be Nothing if the
        ''' server sends none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCBSDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCBSDataSet(ByVal LocationCode As String) As System.Data.DataSet
            ' Sends one LocationCode element. An empty or Nothing code is passed to Invoke as is,
            ' with no check on this side.
            Dim results() As Object = Me.Invoke("GetCBSDataSet", New Object() {LocationCode})
            ' CType on a Nothing result yields Nothing for a DataSet, so callers must test for it
            ' before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetCBSDataSetAsync(ByVal LocationCode As String)
            Me.GetCBSDataSetAsync(LocationCode, Nothing)
        End Sub
        
        Public Overloads Sub GetCBSDataSetAsync(ByVal LocationCode As String, ByVal userState As Object)
            If (Me.GetCBSDataSetOperationCompleted Is Nothing) Then
                Me.GetCBSDataSetOperationCompleted = AddressOf Me.OnGetCBSDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetCBSDataSet", New Object() {LocationCode}, Me.GetCBSDataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the Login handler: with no handler attached, the DataSet and any error
        ''' are discarded.
        ''' </summary>
        Private Sub OnGetCBSDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCBSDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A single args object is passed to every attached handler, so all of them receive
                ' the same DataSet instance from Result.
                RaiseEvent GetCBSDataSetCompleted(Me, New GetCBSDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Argument order here is period first, then location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCBSCallData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCBSCallData(ByVal PeriodCode As String, ByVal LocationCode As String) As System.Data.DataSet
            ' The array must follow the parameter order PeriodCode, LocationCode. Request element
            ' names come from the parameter names, so renaming a parameter changes what the server
            ' receives.
            Dim results() As Object = Me.Invoke("GetCBSCallData", New Object() {PeriodCode, LocationCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCBSCallDataAsync(ByVal PeriodCode As String, ByVal LocationCode As String)
            Me.GetCBSCallDataAsync(PeriodCode, LocationCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs both codes in the same order as the blocking call, so the server sees the same
        ''' request either way.
        ''' </summary>
        Public Overloads Sub GetCBSCallDataAsync(ByVal PeriodCode As String, ByVal LocationCode As String, ByVal userState As Object)
            If (Me.GetCBSCallDataOperationCompleted Is Nothing) Then
                Me.GetCBSCallDataOperationCompleted = AddressOf Me.OnGetCBSCallDataOperationCompleted
            End If
            Me.InvokeAsync("GetCBSCallData", New Object() {PeriodCode, LocationCode}, Me.GetCBSCallDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCBSCallDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCBSCallDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the Results, Error, Cancelled and UserState that the base class
                ' reported, without change.
                RaiseEvent GetCBSCallDataCompleted(Me, New GetCBSCallDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and argument order as GetCBSCallData, but a different SOAP action, so the
        ''' server routes it to a separate operation. Swapping the two calls still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCCMCallData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCCMCallData(ByVal PeriodCode As String, ByVal LocationCode As String) As System.Data.DataSet
            ' PeriodCode first, then LocationCode, matching the parameter list.
            Dim results() As Object = Me.Invoke("GetCCMCallData", New Object() {PeriodCode, LocationCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCCMCallDataAsync(ByVal PeriodCode As String, ByVal LocationCode As String)
            Me.GetCCMCallDataAsync(PeriodCode, LocationCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached callback and raises GetCCMCallDataCompleted, not
        ''' GetCBSCallDataCompleted, so handlers must attach to the matching event.
        ''' </summary>
        Public Overloads Sub GetCCMCallDataAsync(ByVal PeriodCode As String, ByVal LocationCode As String, ByVal userState As Object)
            If (Me.GetCCMCallDataOperationCompleted Is Nothing) Then
                Me.GetCCMCallDataOperationCompleted = AddressOf Me.OnGetCCMCallDataOperationCompleted
            End If
            Me.InvokeAsync("GetCCMCallData", New Object() {PeriodCode, LocationCode}, Me.GetCCMCallDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCCMCallDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCCMCallDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per finished GetCCMCallData async call, whether it succeeded, failed
                ' or was cancelled, provided a handler is attached at that moment.
                RaiseEvent GetCCMCallDataCompleted(Me, New GetCCMCallDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole DataSet is serialized into the request, so its size sets the payload size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveCBSData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCBSData(ByVal baseDS As System.Data.DataSet) As Boolean
            ' The server's reply supplies the Boolean. Transport failures and SOAP faults throw
            ' from Invoke instead.
            Dim results() As Object = Me.Invoke("SaveCBSData", New Object() {baseDS})
            ' CType turns a Nothing result into False, so False means either the server answered
            ' False or it sent no value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveCBSDataAsync(ByVal baseDS As System.Data.DataSet)
            ' Same as the two-argument overload with Nothing as userState.
            Me.SaveCBSDataAsync(baseDS, Nothing)
        End Sub
        
        Public Overloads Sub SaveCBSDataAsync(ByVal baseDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveCBSDataOperationCompleted Is Nothing) Then
                Me.SaveCBSDataOperationCompleted = AddressOf Me.OnSaveCBSDataOperationCompleted
            End If
            Me.InvokeAsync("SaveCBSData", New Object() {baseDS}, Me.SaveCBSDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCBSDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCBSDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler reading Result gets the server's Boolean. A failed save appears as an
                ' exception from Result, not as False.
                RaiseEvent SaveCBSDataCompleted(Me, New SaveCBSDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Argument order here is location first, then period, the reverse of the two Get calls.
        ''' Both are strings, so a swap still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveCallData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCallData(ByVal baseDS As System.Data.DataSet, ByVal LocationCode As String, ByVal PeriodCode As String) As Boolean
            ' Example: SaveCallData(ds, "L1", "P1") sends L1 as LocationCode and P1 as PeriodCode,
            ' whereas GetCBSCallData("P1", "L1") takes the same two values the other way round.
            Dim results() As Object = Me.Invoke("SaveCallData", New Object() {baseDS, LocationCode, PeriodCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveCallDataAsync(ByVal baseDS As System.Data.DataSet, ByVal LocationCode As String, ByVal PeriodCode As String)
            Me.SaveCallDataAsync(baseDS, LocationCode, PeriodCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCallDataAsync(ByVal baseDS As System.Data.DataSet, ByVal LocationCode As String, ByVal PeriodCode As String, ByVal userState As Object)
            If (Me.SaveCallDataOperationCompleted Is Nothing) Then
                Me.SaveCallDataOperationCompleted = AddressOf Me.OnSaveCallDataOperationCompleted
            End If
            ' Same argument order as the blocking SaveCallData: the DataSet, then location, then
            ' period.
            Me.InvokeAsync("SaveCallData", New Object() {baseDS, LocationCode, PeriodCode}, Me.SaveCallDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCallDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCallDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One args object is shared by all attached handlers for this completion.
                RaiseEvent SaveCallDataCompleted(Me, New SaveCallDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestWebServiceAccess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestWebServiceAccess() As String
            ' An array of length zero, because this operation has no parameters.
            Dim results() As Object = Me.Invoke("TestWebServiceAccess", New Object(-1) {})
            ' The result may be Nothing if the reply carries no value. CType leaves Nothing as
            ' Nothing for a String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub TestWebServiceAccessAsync()
            Me.TestWebServiceAccessAsync(Nothing)
        End Sub
        
        Public Overloads Sub TestWebServiceAccessAsync(ByVal userState As Object)
            If (Me.TestWebServiceAccessOperationCompleted Is Nothing) Then
                Me.TestWebServiceAccessOperationCompleted = AddressOf Me.OnTestWebServiceAccessOperationCompleted
            End If
            ' An empty array is passed for the same reason as in the blocking call.
            Me.InvokeAsync("TestWebServiceAccess", New Object(-1) {}, Me.TestWebServiceAccessOperationCompleted, userState)
        End Sub
        
        Private Sub OnTestWebServiceAccessOperationCompleted(ByVal arg As Object)
            If (Not (Me.TestWebServiceAccessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler can read Error or Cancelled to see whether the service was reachable
                ' without triggering the exception that Result raises.
                RaiseEvent TestWebServiceAccessCompleted(Me, New TestWebServiceAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the outstanding async call started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Only forwards to the base method, so a call through a base-typed reference reaches
            ' the same code. Pass the same object that was given to the Async call. The matching
            ' handler then sees Cancelled set, and Result throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Used only for the credential default. A URL counts as local only when the host is
        ''' "localhost" in any case and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before the Uri constructor can throw on it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Both a Nothing and an empty URL count as not local, so these never switch
                ' credentials on.
                Return false
            End If
            ' With no explicit port, Port takes the scheme default, such as 80 for http, which
            ' fails the 1024 test. A plain localhost address on port 80 is therefore not treated
            ' as local. A relative or malformed string throws UriFormatException here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Only the host name is compared, ordinally and ignoring case. A loopback IP address
            ' or the machine's own name does not match.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Reached for any parsed URL whose port is below 1024 or whose host is not localhost.
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' One delegate and one args class per operation. Each Result property is typed to match that
    ''' operation's return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)
    
    ''' <summary>
    ''' Holds one Login completion. The base class keeps Error, Cancelled and UserState, and this
    ''' class adds the raw results array for Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array that the base client took from the reply. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only the client in this assembly builds these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores a reference to the array, not a copy.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws if the call failed or was cancelled, so reading Result never yields a
                ' value from a failed call. Read Error or Cancelled first to avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' Reached only after the error and cancel checks pass. A Nothing element would
                ' convert to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetCBSDataSetCompleted. The sender is the client instance that raised
    ''' the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetCBSDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetCBSDataSetCompletedEventArgs)
    
    ''' <summary>
    ''' Same shape as LoginCompletedEventArgs, but with a DataSet result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCBSDataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. Index 0 is read only after both
                ' checks pass.
                Me.RaiseExceptionIfNecessary
                ' May be Nothing if the server sent no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetCBSCallDataCompleted. The sender is the client that started the
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetCBSCallDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetCBSCallDataCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetCBSCallData. Result is a DataSet and follows the same error rules as
    ''' the other args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCBSCallDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read returns the same DataSet object, so edits made by one handler are
                ' visible to handlers that run later.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetCCMCallDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetCCMCallDataCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetCCMCallData. Its shape is the same as GetCBSCallData's, but it is a
    ''' distinct type, so the handlers are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCCMCallDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same checks as the other Result getters: an error or cancellation throws before
                ' the array is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SaveCBSDataCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCBSDataCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SaveCBSData, with a Boolean result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveCBSDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled or failed save throws above, so a value read here came from a call
                ' that completed without error. That value is False if the element was Nothing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SaveCallDataCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCallDataCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SaveCallData, with a Boolean result and the same rules as SaveCBSData's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveCallDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the server's Boolean reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub TestWebServiceAccessCompletedEventHandler(ByVal sender As Object, ByVal e As TestWebServiceAccessCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for TestWebServiceAccess, with a String result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TestWebServiceAccessCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element passes through CType unchanged, so handlers may receive
                ' Nothing even on success.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
