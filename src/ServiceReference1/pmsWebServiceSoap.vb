' Declares a WCF client contract for a SOAP web service. A WCF channel created for the interface
' turns each call into one SOAP request and waits for one reply. Each operation carries its own
' SOAP action, and the server uses that action to choose the routine that runs. Every operation
' uses XmlSerializer, so arguments and results travel as plain XML elements. Most operations pass
' strings, numbers, dates or flags and return a string, number, Boolean, DataTable or Object. The
' three upload operations instead send one request object and receive one response object.
Namespace ServiceReference1
    
    ''' <summary>
    ''' The contract element of a client endpoint must name this exact ConfigurationName string.
    ''' Changing the string therefore means changing the endpoint configuration with it, while the
    ''' interface name itself can differ. GeneratedCodeAttribute only marks the declaration as tool
    ''' output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.pmsWebServiceSoap")>  _
    Public Interface pmsWebServiceSoap
        
        ''' <summary>
        ''' Action is sent as the request's SOAP action and must match what the server expects, or
        ''' the server will not dispatch to this operation. ReplyAction "*" lets the client accept
        ''' the reply whatever action it carries. SupportFaults makes SOAP faults go through
        ''' XmlSerializer too. This operation takes no arguments and returns a single string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HelloWorld", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HelloWorld() As String
        
        ''' <summary>
        ''' The result arrives as a string, so a caller that needs a count has to parse it and
        ''' handle text that is not numeric.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSGetRemainingSMS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSGetRemainingSMS(ByVal asPartyReg As String) As String
        
        ''' <summary>
        ''' This operation and the next two share one parameter list and differ only in their
        ''' action. The server therefore decides which variant runs, and calling the wrong method
        ''' sends the same arguments to a different routine. The date travels as a string, so its
        ''' format is agreed only between caller and server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices_G290515", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices_G290515(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' Parameter names become the XML element names on the wire. Renaming a parameter here
        ''' changes what the server receives, even though callers compiled against the interface are
        ''' unaffected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' The third variant with the same four parameters. Like the two above, it returns a string
        ''' whose content the caller has to interpret.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices_G180914", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices_G180914(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' This operation, the next one and asWSSendClientSMS_NEW all take the same four strings
        ''' and return a string. Only the action differs, so each reaches a separate server routine.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS_030715", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS_030715(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' Same signature as the variant above. Choosing between the two only changes which server
        ''' action handles the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' With no arguments the request body carries nothing but the wrapper, and the reply is one
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSGetOnlineSMSLink", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSGetOnlineSMSLink() As String
        
        ''' <summary>
        ''' XmlSerializer moves a DataTable as its own schema plus rows. The caller gets a new table
        ''' built from the reply, not a reference to anything on the server. The date is again a
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnMessageForClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnMessageForClient(ByVal asProductId As String, ByVal asDate As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The file name goes to the server as plain text, so it names whatever the server resolves
        ''' it against, not a local file.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReadValidSMSGatewayLink", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReadValidSMSGatewayLink(ByVal filename As String) As String
        
        ''' <summary>
        ''' sendSMS is an Integer rather than a Boolean, so the meaning of each value is fixed by
        ''' the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpSendSMSAndMailFromClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpSendSMSAndMailFromClient(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer) As String
        
        ''' <summary>
        ''' Unlike the similarly named operations that follow, this one is declared with a string
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnOneSMSAllotmentDetail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnOneSMSAllotmentDetail(ByVal id As String) As String
        
        ''' <summary>
        ''' Declared as Object, so the concrete runtime type depends on what the serializer builds
        ''' from the reply. The caller must test or convert the value before use rather than assume
        ''' a type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnAllSMSAllotmentDetail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnAllSMSAllotmentDetail(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, handled the same way as the operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsRemain", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsRemain(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, so it needs the same conversion before any arithmetic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsUsed", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsUsed(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, converted by the caller as with the operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsAllocated", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsAllocated(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, converted by the caller as with the operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsConsumed", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsConsumed(ByVal id As String) As Object
        
        ''' <summary>
        ''' No arguments and a string result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetFileUploadInformationForDesktop", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetFileUploadInformationForDesktop() As String
        
        ''' <summary>
        ''' The four strings map to elements by parameter name. The Object result needs a type check
        ''' before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSendMailFromClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asSendMailFromClient(ByVal Subject As String, ByVal Matter As String, ByVal ClientEmailId As String, ByVal PartyName As String) As Object
        
        ''' <summary>
        ''' This operation takes one request object and returns one response object instead of a
        ''' parameter list. The layout of the message body is therefore defined by those classes'
        ''' members. Adding a field means changing those classes, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadFileOnServer", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadFileOnServer(ByVal request As asUploadFileOnServerRequest) As asUploadFileOnServerResponse
        
        ''' <summary>
        ''' Two strings in, one string out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSendSMSFromClientInvoices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asSendSMSFromClientInvoices(ByVal mobile As String, ByVal smstext As String) As String
        
        ''' <summary>
        ''' The Integer is read from the reply's XML, so a value there that is not a valid integer
        ''' makes deserialization fail on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetMaxLimitOFSMSForCPanel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetMaxLimitOFSMSForCPanel() As Integer
        
        ''' <summary>
        ''' Declared as a Sub, but IsOneWay is not set, so it is still request-reply. The call
        ''' blocks until the server answers, and server faults still reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSaveSMSHistory", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub asSaveSMSHistory(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String)
        
        ''' <summary>
        ''' The check result is returned as a string, not a Boolean, so the caller has to compare it
        ''' against whatever text the server sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpCheckDuplicateLicence", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpCheckDuplicateLicence(ByVal licenno As String) As String
        
        ''' <summary>
        ''' Same string-result pattern as the licence check above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpCheckDuplicateUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpCheckDuplicateUser(ByVal userid As String) As String
        
        ''' <summary>
        ''' Mixes Integer, Long and Date parameters. The Date values are serialized as XML dateTime,
        ''' so any time-of-day part travels along with the date. The reply is rebuilt as a new
        ''' DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetClientsSMSDetails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetClientsSMSDetails(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' One string in and one string out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnCurrentAllowment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnCurrentAllowment(ByVal clientsno As String) As String
        
        ''' <summary>
        ''' A Sub without IsOneWay, so the caller still waits for the server's empty reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSaveSMSDataIfSMSSent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub asSaveSMSDataIfSMSSent(ByVal asPartyReg As String)
        
        ''' <summary>
        ''' The third send operation with the same four-string signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS_NEW", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS_NEW(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' Another request/response message pair, so its body layout comes from those two classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadFileOnPMSCLOUD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadFileOnPMSCLOUD(ByVal request As asUploadFileOnPMSCLOUDRequest) As asUploadFileOnPMSCLOUDResponse
        
        ''' <summary>
        ''' No arguments, and the result is a DataTable rebuilt from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationListFromPMSCloud", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationListFromPMSCloud() As System.Data.DataTable
        
        ''' <summary>
        ''' The registration number is the only filter sent, and the matching rows come back as a
        ''' new DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationWiseFiles", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationWiseFiles(ByVal asRegNo As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Parameterless form that returns a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationAllWiseFiles", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationAllWiseFiles() As System.Data.DataTable
        
        ''' <summary>
        ''' A message-object operation that carries one request per call. Any splitting of a file
        ''' into several parts is up to the code that fills and sends the requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadPartialFileOnPMSCLOUD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadPartialFileOnPMSCLOUD(ByVal request As asUploadPartialFileOnPMSCLOUDRequest) As asUploadPartialFileOnPMSCLOUDResponse
        
        ''' <summary>
        ''' The list comes back as one string, so the caller has to split or parse it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnListOfFileToRestore", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnListOfFileToRestore(ByVal asRegNo As String, ByVal asFilePrefix As String) As String
        
        ''' <summary>
        ''' The only operation with a Boolean result. The reply value is read directly as true or
        ''' false.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asValidateGUIDFromSeverWithClientEnd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asValidateGUIDFromSeverWithClientEnd(ByVal asLicNo As String, ByVal asGUID As String) As Boolean
        
    End Interface
    
End Namespace
