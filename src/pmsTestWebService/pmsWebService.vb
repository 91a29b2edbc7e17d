' Client proxy for a second SOAP service exposing AS_GetProductList and
' asGetConnectionSTringAccordingToLicNo, each callable either blocking or through an async method
' plus a Completed event. Blocking calls go through Invoke and cast element zero of the reply, and
' async calls register a lazily created callback that raises the matching event. The endpoint
' comes from its own application setting, and the local-endpoint credential switching works as in
' the other proxy, through a shared flag between the Url and UseDefaultCredentials properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace pmsTestWebService
    
    ''' <summary>
    ''' Inherits serialization, HTTP transport, Invoke, InvokeAsync and CancelAsync from
    ''' SoapHttpClientProtocol.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="pmsWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback field is filled on the first async call of its operation and reused
        ''' afterwards.
        ''' </summary>
        Private AS_GetProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private asGetConnectionSTringAccordingToLicNoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While False, moving Url from a local to a non-local endpoint also clears default
        ''' credentials; either property setter or the constructor can make it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The base Url is still empty here, so the check inside the setter finds no local
            ' endpoint and changes nothing.
            Me.Url = My.MySettings.Default.pmsUtility_pmsTestWebService_pmsWebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Clears the flag that the UseDefaultCredentials setter has just raised, marking
                ' the credentials as automatic.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL was local, credentials were never
                ' set explicitly, and the new URL is not local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this, even to its current value, pins the choice so that later Url changes no
        ''' longer touch credentials.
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
        ''' Each event fires from its completion callback and only when a handler is attached.
        ''' </summary>
        Public Event AS_GetProductListCompleted As AS_GetProductListCompletedEventHandler
        
        Public Event asGetConnectionSTringAccordingToLicNoCompleted As asGetConnectionSTringAccordingToLicNoCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AS_GetProductList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AS_GetProductList(ByVal prefixText As String) As String()
            Dim results() As Object = Me.Invoke("AS_GetProductList", New Object() {prefixText})
            ' The service's string-array response is cast straight to String(), so a missing
            ' element gives Nothing rather than an empty array.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub AS_GetProductListAsync(ByVal prefixText As String)
            Me.AS_GetProductListAsync(prefixText, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to InvokeAsync and comes back in the event args, letting callers
        ''' match completions to requests or cancel a specific one.
        ''' </summary>
        Public Overloads Sub AS_GetProductListAsync(ByVal prefixText As String, ByVal userState As Object)
            If (Me.AS_GetProductListOperationCompleted Is Nothing) Then
                Me.AS_GetProductListOperationCompleted = AddressOf Me.OnAS_GetProductListOperationCompleted
            End If
            Me.InvokeAsync("AS_GetProductList", New Object() {prefixText}, Me.AS_GetProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAS_GetProductListOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the completion data is discarded without building an event args
            ' object.
            If (Not (Me.AS_GetProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AS_GetProductListCompleted(Me, New AS_GetProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetConnectionSTringAccordingToLicNo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asGetConnectionSTringAccordingToLicNo(ByVal LicNo As String) As String
            ' LicNo is sent as the single request argument, and the reply's first element is cast
            ' to String.
            Dim results() As Object = Me.Invoke("asGetConnectionSTringAccordingToLicNo", New Object() {LicNo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asGetConnectionSTringAccordingToLicNoAsync(ByVal LicNo As String)
            Me.asGetConnectionSTringAccordingToLicNoAsync(LicNo, Nothing)
        End Sub
        
        Public Overloads Sub asGetConnectionSTringAccordingToLicNoAsync(ByVal LicNo As String, ByVal userState As Object)
            If (Me.asGetConnectionSTringAccordingToLicNoOperationCompleted Is Nothing) Then
                Me.asGetConnectionSTringAccordingToLicNoOperationCompleted = AddressOf Me.OnasGetConnectionSTringAccordingToLicNoOperationCompleted
            End If
            Me.InvokeAsync("asGetConnectionSTringAccordingToLicNo", New Object() {LicNo}, Me.asGetConnectionSTringAccordingToLicNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnasGetConnectionSTringAccordingToLicNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.asGetConnectionSTringAccordingToLicNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asGetConnectionSTringAccordingToLicNoCompleted(Me, New asGetConnectionSTringAccordingToLicNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call whose userState matches the argument.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Gives True only when the URI host is localhost, in any letter case, and the port is at
        ''' least 1024; for example, localhost on port 80 gives False. Nothing or an empty string
        ''' gives False, and a relative or malformed string makes the Uri constructor throw.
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
    
    ''' <summary>
    ''' Handler signatures for the two Completed events; sender is the proxy that ran the call.
    ''' </summary>
    Public Delegate Sub AS_GetProductListCompletedEventHandler(ByVal sender As Object, ByVal e As AS_GetProductListCompletedEventArgs)
    
    Public Delegate Sub asGetConnectionSTringAccordingToLicNoCompletedEventHandler(ByVal sender As Object, ByVal e As asGetConnectionSTringAccordingToLicNoCompletedEventArgs)
    
    ''' <summary>
    ''' Passes the error, cancel flag and user state to AsyncCompletedEventArgs, whose
    ''' RaiseExceptionIfNecessary reports a failed or cancelled call.
    ''' </summary>
    Public Class AS_GetProductListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetConnectionSTringAccordingToLicNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
End Namespace
