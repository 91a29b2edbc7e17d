' Calls a remote SOAP web service over HTTP for three operations: HelloWorld, asWSGetRemainingSMS
' and asWSSendClientSMS. Each operation has a blocking form and an event-based async form.
' Blocking calls pass an ordered argument array to Invoke and unwrap the first element of the
' reply. Async calls hand InvokeAsync a cached per-operation callback, which repackages the base
' class's completion data into an operation-specific event args object before raising the matching
' Completed event. The Url and UseDefaultCredentials properties share a flag, so default
' credentials switched on automatically for a local endpoint are switched off again once the
' endpoint moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    ''' <summary>
    ''' SoapHttpClientProtocol does the XML serialization and HTTP transport, while the binding
    ''' attribute supplies the binding name and namespace that the SOAP actions below belong to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="pmsWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks, one per operation, stay Nothing until that operation's first async
        ''' call and are then reused for every later call.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private asWSGetRemainingSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private asWSSendClientSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen credentials, or when the endpoint was not local at
        ''' construction; only while it is False may the Url setter turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint is read from application settings and assigned through the shadowing Url
        ''' setter; the base Url is still empty then, so that setter leaves credentials untouched.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.pmsUtility_localhost1_pmsWebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above, because the shadowing UseDefaultCredentials
                ' setter has just set the flag to True; resetting it marks the credentials as
                ' automatic rather than chosen.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set so that later Url changes never alter
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Example: constructed with a localhost endpoint on port 8080, default credentials are on
        ''' and the flag is False; setting Url to a remote host then turns them off, while setting
        ''' it to another localhost port leaves them on.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False and the
                    ' credentials still count as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment here, even of the current value, counts as an explicit choice and stops
        ''' the Url setter from changing credentials afterwards.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from the completion callbacks below only when at least one handler is attached;
        ''' otherwise the async result is dropped.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event asWSGetRemainingSMSCompleted As asWSGetRemainingSMSCompletedEventHandler
        
        Public Event asWSSendClientSMSCompleted As asWSSendClientSMSCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' HelloWorld takes no parameters, so an empty argument array is sent; the wrapped
            ' response carries the return value as element zero.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; a non-Nothing state identifies the call, and it is the
        ''' value CancelAsync expects.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The delegate is built once and kept in the field, so repeated async calls share one
            ' callback.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' Checks the event's hidden backing field, so the event args object is built only when
            ' someone is listening.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' The base class calls this callback with an InvokeCompletedEventArgs holding the
                ' results array, any error, the cancel flag and the caller's user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return is declared as a nullable Object, so callers receive whatever the serializer
        ''' produced, possibly Nothing, and must test or cast it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSGetRemainingSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSGetRemainingSMS(ByVal asPartyReg As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> Object
            Dim results() As Object = Me.Invoke("asWSGetRemainingSMS", New Object() {asPartyReg})
            Return results(0)
        End Function
        
        Public Overloads Sub asWSGetRemainingSMSAsync(ByVal asPartyReg As String)
            Me.asWSGetRemainingSMSAsync(asPartyReg, Nothing)
        End Sub
        
        Public Overloads Sub asWSGetRemainingSMSAsync(ByVal asPartyReg As String, ByVal userState As Object)
            If (Me.asWSGetRemainingSMSOperationCompleted Is Nothing) Then
                Me.asWSGetRemainingSMSOperationCompleted = AddressOf Me.OnasWSGetRemainingSMSOperationCompleted
            End If
            Me.InvokeAsync("asWSGetRemainingSMS", New Object() {asPartyReg}, Me.asWSGetRemainingSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnasWSGetRemainingSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSGetRemainingSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSGetRemainingSMSCompleted(Me, New asWSGetRemainingSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMS(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String) As String
            ' The argument order must match the service's parameter order, because Invoke maps the
            ' array positionally onto the request elements.
            Dim results() As Object = Me.Invoke("asWSSendClientSMS", New Object() {asPartyReg, asMobileNo, asMessageToSend})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSSendClientSMSAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String)
            Me.asWSSendClientSMSAsync(asPartyReg, asMobileNo, asMessageToSend, Nothing)
        End Sub
        
        Public Overloads Sub asWSSendClientSMSAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal userState As Object)
            If (Me.asWSSendClientSMSOperationCompleted Is Nothing) Then
                Me.asWSSendClientSMSOperationCompleted = AddressOf Me.OnasWSSendClientSMSOperationCompleted
            End If
            Me.InvokeAsync("asWSSendClientSMS", New Object() {asPartyReg, asMobileNo, asMessageToSend}, Me.asWSSendClientSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnasWSSendClientSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSSendClientSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSSendClientSMSCompleted(Me, New asWSSendClientSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending async call started with the same
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a non-empty absolute URI whose host equals localhost, compared
        ''' case-insensitively, on port 1024 or above. A LOCALHOST host on port 8080 gives True,
        ''' while localhost on port 80 or any numeric loopback address gives False. A string that is
        ''' not an absolute URI makes the Uri constructor throw, and that exception reaches the
        ''' constructor or the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    Public Delegate Sub asWSGetRemainingSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSGetRemainingSMSCompletedEventArgs)
    
    Public Delegate Sub asWSSendClientSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMSCompletedEventArgs)
    
    ''' <summary>
    ''' Stores the raw results array so that Result can unwrap it later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Per AsyncCompletedEventArgs, this throws if the call failed or was cancelled, so
                ' Result is readable only after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class asWSGetRemainingSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as Object to match the synchronous method; the value can be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class asWSSendClientSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
