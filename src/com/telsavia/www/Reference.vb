Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia.www
    
    ''' <summary>
    ''' SOAP client for the SMS web service, holding the operations the tray and the details form call.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="pmsWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each new instance reads the endpoint once from the application settings. A later change
        ''' to that setting reaches only clients built afterwards. An existing instance keeps the
        ''' Url it was given here unless code assigns Url again.
        ''' </summary>
        Public Sub New()
            ' Visual Basic requires the base call to come first. It gives the protocol its
            ' standard defaults, including a Timeout of 100 seconds that bounds how long each
            ' synchronous call below may block the calling thread.
            MyBase.New
            ' All six operations share this one Url. To point the client at another server, change
            ' this setting, or assign Url on the instance before the first call.
            Me.Url = My.MySettings.Default.pmsUtility4_com_telsavia_www_pmsWebService
        End Sub
        
        ''' <summary>
        ''' This is the document/literal, wrapped form. The request body is one element named after
        ''' the operation in RequestNamespace, with one child element per parameter named exactly as
        ''' the parameter. The first argument is sent as the SOAPAction header. Renaming asPartyReg
        ''' therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSGetRemainingSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSGetRemainingSMS(ByVal asPartyReg As String) As String
            ' Invoke looks up a method of this class by the string it is given and reads that
            ' method's SOAP attributes, so the string must match the method name exactly. The call
            ' then blocks until a reply arrives, the timeout passes, or a SOAP fault comes back as
            ' a SoapException.
            Dim results() As Object = Me.Invoke("asWSGetRemainingSMS", New Object() {asPartyReg})
            ' The response is unpacked into an array holding the return value at index 0. If the
            ' reply element carries no result, that element is Nothing and the caller gets
            ' Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' asServiceType is sent as an integer element and asCheckRegistrationValidity as a boolean
        ''' element, but asCurrentDate is plain text. The client applies no date format, so the
        ''' server sees whatever string the caller built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSCheckServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSCheckServices(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
            ' Invoke maps array positions onto the method's parameters in declared order. The
            ' array must list all four values in the order of the signature, or a value would be
            ' sent under another parameter's element name.
            Dim results() As Object = Me.Invoke("asWSCheckServices", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity})
            ' The reply is handed back as raw text. Any structure inside it is left for the caller
            ' to parse.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' All four parameters are strings, so the compiler cannot catch two of them swapped at a
        ''' call site. The element names on the wire follow the parameter names declared here, not
        ''' the names of the caller's variables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMS(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            ' The mobile number and message are sent as given. This client does no trimming and no
            ' length check, and applies no encoding beyond the XML escaping of characters such as
            ' & and <.
            Dim results() As Object = Me.Invoke("asWSSendClientSMS", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            ' The reply text is returned without being inspected. A send the server rejected still
            ' returns normally here unless the server raised a SOAP fault.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This call has the same four string parameters and the same reply shape as
        ''' asWSSendClientSMS. Only the operation name and the SOAPAction differ, so the choice of
        ''' method alone decides which server operation handles the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMSPROMOTIONAL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMSPROMOTIONAL(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            ' The operation name string must match this method's own name. If this body were
            ' copied from asWSSendClientSMS without changing the string, Invoke would find that
            ' method, read its attributes and send the non-promotional action.
            Dim results() As Object = Me.Invoke("asWSSendClientSMSPROMOTIONAL", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the response carries no return value. The request still uses the
        ''' wrapped literal form, with six child elements named after RegNo through OperatorName in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSaveSMSHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub asSaveSMSHistory(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String)
            ' The array Invoke returns is ignored. The call still waits for the server's response,
            ' and a fault or network failure still throws, so a caller learns of a failed save
            ' only through that exception.
            Me.Invoke("asSaveSMSHistory", New Object() {RegNo, MobileNo, SMSText, SMSFrom, FromComputer, OperatorName})
        End Sub
        
        ''' <summary>
        ''' The parameter types are mixed. NoOfSMSHistory goes as a 64-bit integer, asReturnType and
        ''' asOrderBy as 32-bit integers, and FromDate and ToDate as dateTime elements that include
        ''' a time of day.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetClientsSMSDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asGetClientsSMSDetails(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As System.Data.DataTable
            ' A Date that holds only a day still carries the time 00:00:00, and that time is what
            ' gets sent for each bound. For example, the first of a month is sent as midnight at
            ' the start of that day.
            Dim results() As Object = Me.Invoke("asGetClientsSMSDetails", New Object() {id, asReturnType, NoOfSMSHistory, asOrderBy, FromDate, ToDate})
            ' The DataTable is rebuilt on this side from the schema and rows in the reply. If the
            ' result element is missing, the cast yields Nothing, so callers should test for
            ' Nothing before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
    ''' <summary>
    ''' Completion arguments for the asynchronous stock table details call. Every class below has
    ''' the same shape: one string result, read only through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsStockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' These are the raw response values. Each call has a single return value, so only element
        ''' 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build these arguments.
        ''' Handlers in other assemblies can receive them but cannot construct them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancel flag and the caller's state object,
            ' and exposes them as Error, Cancelled and UserState. After a successful call, Error
            ' is Nothing and Cancelled is False.
            MyBase.New(exception, cancelled, userState)
            ' This keeps a reference to the caller's array, not a copy. The same array object is
            ' read on every access to Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the check and the conversion, and nothing is cached. Reading Result
        ''' twice after a failure therefore throws twice.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning when the call failed (a TargetInvocationException
                ' wrapping Error) or was cancelled (InvalidOperationException). Handlers that must
                ' not throw should test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off lets this conversion happen at run time. A Nothing element
                ' comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Party table details completion. As for stock, reading Result after a failed or cancelled
    ''' call throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsPartyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The constructor sets this field once, and only Result reads it. No other member touches
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' After results, the arguments follow the base constructor's order: exception, then
        ''' cancelled, then userState. A Nothing array is accepted here without complaint; it only
        ''' causes trouble when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' If both an exception and cancelled True are supplied, the exception takes precedence
            ' later, because RaiseExceptionIfNecessary checks Error before Cancelled.
            MyBase.New(exception, cancelled, userState)
            ' The array's length is not checked here, so an empty array is stored just as readily
            ' as a full one.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is read-only and typed as String. A handler that needs a number or a flag must
        ''' parse the text itself.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary is Protected in the base class. This property is
                ' therefore the only public member of the type that applies the error and
                ' cancellation checks.
                Me.RaiseExceptionIfNecessary
                ' With a Nothing array this line throws NullReferenceException, and with an empty
                ' array it throws IndexOutOfRangeException, rather than returning Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Product table details completion. Result is the service's string reply, unparsed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the raw reply array for the product call, assigned once in the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction only stores values. No request is made and no check runs until Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' If cancelled is True and exception is Nothing, Result later throws
            ' InvalidOperationException, because there is no error to wrap.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' There is no separate success flag on this type. Outcome is judged from Error and
        ''' Cancelled, or from the exception that Result throws.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed value that is not a string is converted by the runtime instead of
                ' failing. A boxed Integer 5 becomes the text "5", and a Boolean True becomes
                ' "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Operator table details completion, with the same throw-on-failure Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsOperatorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the reply array for the operator call. Nothing on this type interprets its
        ''' contents.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The userState object comes back unchanged through UserState. When several calls are
            ' in flight, a handler can use it to match this completion to the request that started
            ' it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is typed as String, so a handler needs no cast. The reply is still only text, and
        ''' any table it describes must be parsed by the handler.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' When Error is set, the thrown TargetInvocationException carries the original
                ' failure in InnerException. Handlers that catch it should look there for the SOAP
                ' or network exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of the move-after-download call. The outcome arrives only as the returned string,
    ''' so a handler learns the result from that text or from Error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpMoveFileToProcessAfterDownloadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the reply array of the move call. Element 0 is the text that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This constructor is built like every other completion constructor in the file. The
        ''' exception and cancel flag passed here decide whether Result later throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result in a handler without first testing Cancelled turns a cancelled
                ' move into an InvalidOperationException raised from inside the handler itself.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Admin permission check completion. A cancelled or failed check throws from Result, so it
    ''' cannot be read as a denial without first testing Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpGetAdminAppPermissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the reply array of the permission check exactly as it was received.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The cancel flag set here is what later makes Result throw InvalidOperationException
        ''' instead of returning text.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result is text, so any granted or refused meaning has to be decided by comparing
        ''' that text in the handler. Nothing here turns it into a Boolean.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Error is tested before Cancelled. A failed check is therefore reported as
                ' TargetInvocationException even when it was also flagged as cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of the XML order upload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadOrderToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the reply array of the XML upload.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This Friend constructor is identical to the others, so both upload completions are built
        ''' the same way and differ only in type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler sees one of two outcomes: the upload's reply text, or an exception thrown by
        ''' this getter.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the upload's reply. Any further elements in the array are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of the database order upload. It is a separate type from the XML upload
    ''' arguments, though the shape is the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadOrderToDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the raw reply of the database upload. A handler written for the XML upload
        ''' arguments cannot receive this type, because neither type derives from the other.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing a non-Nothing exception here makes every later read of Result throw.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This follows the same contract as the XML upload's Result: text on success, and an
        ''' exception on failure or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion for mpConstr. Result is the single string the call returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpConstrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the reply array for mpConstr.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is stored. If the creator later replaced element 0 in that same
            ' array, Result would return the new value.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The order inside the getter matters. The check runs before the array is touched,
                ' so a failed call never reaches the index on a possibly empty array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This type adds no members to AsyncCompletedEventArgs. A handler sees only Error, Cancelled
    ''' and UserState, and there is no Result property to read a reply from.
    ''' </summary>
    Public Class AutoUpdaterCredentialjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The results argument is accepted but not stored. After construction, no member of this
        ''' type can reach it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Only the three base values are kept. Success shows as Error being Nothing and
            ' Cancelled being False.
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' As with the other memberless completions below, a handler can tell only whether the call
    ''' failed, was cancelled or succeeded, not what it returned.
    ''' </summary>
    Public Class CheckCompanyNameEcomOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The constructor is Friend, so other assemblies cannot create an instance. They only
        ''' receive one from code inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler can treat this call as completed without fault only when Error is Nothing and
    ''' Cancelled is False.
    ''' </summary>
    Public Class DeleteFileOnServerjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class DeletedDownloadedOnlineReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' On success, exception is Nothing. A non-Nothing exception passed here is what Error
        ''' later returns, as the same object and without any wrapping.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' No Result exists, so calling code cannot read a reply through this type, even though the
    ''' constructor receives the reply array.
    ''' </summary>
    Public Class GetEcomOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class GetNoReplyCredentialsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class GetOnlineReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The class is not NotInheritable, but its only constructor is Friend, so only a class in this
    ''' assembly can derive from it.
    ''' </summary>
    Public Class Get_ProductjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor takes exception, cancelled and userState in the same order as
            ' the parameters here.
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type has no members of its own. The inherited Error, Cancelled and UserState are its
    ''' whole surface.
    ''' </summary>
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class JK_ReadCloudInfoDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler typed for this class cannot take any other completion type in this file. Each of
    ''' them derives directly from AsyncCompletedEventArgs, and none derives from another.
    ''' </summary>
    Public Class JK_SendCustomMailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class JK_WSChangepmsdrivePwdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class JK_WSCheckpmsdriveServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class JK_WSPasswordProtectionUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' UserState hands back the very object that was passed as userState. A handler can use it to
    ''' match this completion to the write that started it.
    ''' </summary>
    Public Class JK_WriteCloudInfoDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class JK_pmsGetInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is one of three completion types that share this name stem. They are unrelated types
    ''' with identical members, so each needs its own handler signature.
    ''' </summary>
    Public Class SafexPaymentFromOtherLoacation_DataWithTextOnlyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' userState may be Nothing. The base class stores it as given, and UserState then returns
        ''' Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClear_EndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendMailAdminRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Cancelled only records the flag passed in. This type does nothing to stop work itself.
    ''' </summary>
    Public Class SendMailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' An instance cannot change after construction. The base exposes read-only properties, and
        ''' this type adds nothing that can be set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendMailElectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendMailForSMSUtlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendMailWithAtt_CentralizedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendMailWithMultiAttachmentjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendSMSAdminCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class SendSMSAdminRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Only the error and cancel state come through, so the outcome of a status update is known
    ''' only as failed, cancelled or completed.
    ''' </summary>
    Public Class UpdateDownloadStatusEcomOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class UpdateMoneyWithDownloadStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' AsyncCompletedEventArgs derives from EventArgs, so this object can serve as the e argument
    ''' of a standard event handler.
    ''' </summary>
    Public Class UploadFileOnServerjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class ValidateSmsActivationServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asCheckAndCreateDatabaseForOrderAppCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a separate type from asCheckAndCreateDatabaseForOrderAppCompletedEventArgs, with the
    ''' same members. Code that handles both must accept them separately, or take them as
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    Public Class asCheckAndCreateDatabaseForOrderApp_G060521CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The base class does not forbid passing an exception together with cancelled True. Both
        ''' values are then stored and reported as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asCheckBillOnCloudActivationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asCompareAndCreateNewFieldsInTablesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The synchronous asGetClientsSMSDetails on pmsWebService returns a DataTable directly. This
    ''' type has no member that carries one, only the outcome values.
    ''' </summary>
    Public Class asGetClientsSMSDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Any DataTable inside results is not kept, because the array is not stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetEcommDataUploadPathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpWriteToTextFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpAdminNotificationToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type is distinct from mpAdminNotificationToXMLCompletedEventArgs, despite having
    ''' identical members.
    ''' </summary>
    Public Class mpOrderNotificationToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUploadMoneyreciptToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is another separate type beside mpUploadMoneyreciptToXMLCompletedEventArgs. It holds
    ''' the same three inherited values and nothing more.
    ''' </summary>
    Public Class mpUploadMoneyreciptToXML_051116CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike mpMoveFileToProcessAfterDownloadCompletedEventArgs above, this type has no Result, so
    ''' its reply text is not available to handlers.
    ''' </summary>
    Public Class mpMoveFileToProcessAfterDlndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the Stock, Party, Product and Operator table-details arguments, this one has no
    ''' Result. A handler moved to it from one of those loses access to the reply string.
    ''' </summary>
    Public Class mpReturnTableDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsGroupOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsPartyOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsProductOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsStockOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The AutoRefresh1 and AutoRefresh transaction completions are unrelated types with the same
    ''' members. A handler written for one will not accept the other.
    ''' </summary>
    Public Class mpReturnTableDetailsTransactionAutoRefresh1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsTransactionAutoRefreshCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsMoneyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsPurchaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsFromAllOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsAllOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type does not derive from mpReturnTableDetailsOperatorCompletedEventArgs, so it lacks
    ''' that type's Result even though the names overlap.
    ''' </summary>
    Public Class mpReturnTableDetailsSalesOperatorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsTransferoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsTransferinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsDebitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsOthMasterAutoRefreshCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsMasterAutoRefresh1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is not a subclass of mpUploadOrderToXMLCompletedEventArgs. It has no Result, so the
    ''' upload reply cannot be read from it.
    ''' </summary>
    Public Class mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsFromXMlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTableDetailsFromXMlWithNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Whatever the call answered cannot be reached through this type. Only whether it faulted or
    ''' was cancelled comes through.
    ''' </summary>
    Public Class mpCheckDuplicateLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpCheckDuplicateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUpdateExtraInfoLicCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUpdateExtraInfoEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUpdateExtraInfoMobCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The four UpdateExtraInfo completion types (Lic, Email, Mob and MobEmail) carry the same
    ''' three inherited values and nothing else.
    ''' </summary>
    Public Class mpUpdateExtraInfoMobEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpPerformNewRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnSMSAllotCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpOpActiveStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpOpActiveAndOtpStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class pmsGetLicInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUploadOrderToXMLWithBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This name differs by one letter from
    ''' mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs below. They are separate
    ''' types, so a handler must name the right one.
    ''' </summary>
    Public Class mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asSendSMSFromClientInvoicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asSendMailFromClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadBillsOnCloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReadBillOnCloudLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asValidateGUIDFromSeverWithClientEndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The synchronous asWSCheckServices returns the reply string to its caller. This completion
    ''' type has no member that holds that string.
    ''' </summary>
    Public Class asWSCheckServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' asWSSendClientSMS returns its reply text directly. Here, only Error tells whether sending
    ''' failed with an exception.
    ''' </summary>
    Public Class asWSSendClientSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Error returns the exception passed here as it is. Wrapping in TargetInvocationException
        ''' happens only in RaiseExceptionIfNecessary, which this type never calls.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asWSSendClientSMS_030715CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type is separate from asWSSendClientSMSCompletedEventArgs and from the other suffixed
    ''' send type above, although all three have identical members.
    ''' </summary>
    Public Class asWSSendClientSMS_NEWCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asWSSendClientSMSPROMOTIONALCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asWSCheckServices_G180914CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asWSCheckServices_G290515CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Together with the unsuffixed asWSCheckServicesCompletedEventArgs and its two suffixed
    ''' siblings, this makes four unrelated types with identical members.
    ''' </summary>
    Public Class asWSCheckServices_G05042019CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetOrderDatabaseNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetMaxLimitOFSMSForCPanelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asWSGetOnlineSMSLinkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' asWSGetRemainingSMS on pmsWebService hands back the reply string. This type offers no way to
    ''' read it, only the outcome values.
    ''' </summary>
    Public Class asWSGetRemainingSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadEcommerceFileOnServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadEcommerceProductImagesOnServer_230621CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type is distinct from the suffixed product-images type just above. A handler typed for
    ''' one cannot receive the other.
    ''' </summary>
    Public Class asUploadEcommerceProductImagesOnServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetEcommTableListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUpdateEcommerceDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class pmsGetSizeInformationForCloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadFileOnPMSCLOUDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadPartialFileOnPMSCLOUDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class jkRemoveFileOnPMSCloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadPartialFileOnServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asUploadFileOnServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asGetFileUploadInformationForDesktopCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnValuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnMessageForClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnRegistrationWiseFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnRegistrationAllWiseFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnRegistrationListFromPMSCloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnListOfFileToRestoreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asReturnListOfFileToRestore_MultiRegCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTotalNoOfSmsUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTotalNoOfSmsConsumedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' None of the four mpReturnTotalNoOfSms types (Used, Consumed, Allocated and Remain) exposes a
    ''' count. Each carries only the three inherited values.
    ''' </summary>
    Public Class mpReturnTotalNoOfSmsAllocatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnTotalNoOfSmsRemainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mailCredentialjkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmDownloadBillSettingPmswCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnAllSMSAllotmentDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnCurrentAllowmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnOneSMSAllotmentDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the third move-after-download completion type. Like
    ''' mpMoveFileToProcessAfterDlndCompletedEventArgs, it lacks the Result that
    ''' mpMoveFileToProcessAfterDownloadCompletedEventArgs has.
    ''' </summary>
    Public Class mpMoveFileToProcessAfterDlndOrdappCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReturnEcomWebsiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpCheckLicenceAndReturnPRjTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpSendSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpSendMailAdmin1AllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpSendSMSAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpReadValidSMSGatewayLinkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class mpSendSMSAndMailFromClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This type sits beside mpSendSMSAndMailFromClientCompletedEventArgs as a separate type with
    ''' the same members, so the two are not interchangeable in handler signatures.
    ''' </summary>
    Public Class mpSendSMSAndMailFromClient_OldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmGetBillSetNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmFetchUpdateInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmChangeFlagForDeletedInvoicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmAutoDownloadXmlFileToWndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is separate from dmAutoDownloadXmlFileToWndCompletedEventArgs, even though the members
    ''' match one for one.
    ''' </summary>
    Public Class dmAutoDownloadXmlFileToWnd_MoneyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmSaveStockXmlToDBfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmUploadGSTFileToWebCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmSaveGstr1DataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmSaveGstr2DataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class dmSetUpdateInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply sent back by the call never reaches handlers through this type. Its state ends at
    ''' the three base values.
    ''' </summary>
    Public Class asGetOTPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    Public Class asSaveOTPLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the last of the memberless completions. Like the others, its Friend constructor
    ''' forwards exception, cancelled and userState, and does not keep results.
    ''' </summary>
    Public Class dmUploadXMLFileToWebCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled True here makes Cancelled report True. This type never calls
            ' RaiseExceptionIfNecessary, so nothing in it throws on that flag.
            MyBase.New(exception, cancelled, userState)
        End Sub
    End Class
    
End Namespace
