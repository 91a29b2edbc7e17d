' Declares a second WCF client contract with the same operations, parameter lists and SOAP actions
' as the contract in ServiceReference1. It differs only in its ConfigurationName, so the client
' endpoint configuration selects it separately. Each call becomes one SOAP request-reply exchange,
' with XmlSerializer writing arguments and reading results as XML. The Imports brings
' ServiceReference1 into scope so its types can be named here without qualification, which is how
' the upload operations can name their request and response classes.
Imports pmsUtility4.ServiceReference1

Namespace ServiceReference2
    
    ''' <summary>
    ''' An endpoint must give this ConfigurationName string, not the ServiceReference1 one, as its
    ''' contract. The two contracts are therefore configured and addressed independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference2.pmsWebServiceSoap")>  _
    Public Interface pmsWebServiceSoap
        
        ''' <summary>
        ''' The request's SOAP action must equal what the server dispatches on. ReplyAction "*"
        ''' accepts a reply with any action. SupportFaults sends fault details through XmlSerializer
        ''' as well. This operation takes nothing and returns a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HelloWorld", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HelloWorld() As String
        
        ''' <summary>
        ''' The string result has to be parsed by a caller that needs a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSGetRemainingSMS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSGetRemainingSMS(ByVal asPartyReg As String) As String
        
        ''' <summary>
        ''' This operation and the next two differ from each other only in their action string. The
        ''' same four arguments reach three different server routines depending on which method is
        ''' called. The date is sent as text in whatever format the caller builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices_G290515", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices_G290515(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' Element names on the wire come from the parameter names, so renaming them here changes
        ''' the request the server sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' The last of the three check variants, with a string result the caller interprets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSCheckServices_G180914", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSCheckServices_G180914(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
        
        ''' <summary>
        ''' This operation, the next one and asWSSendClientSMS_NEW share the same four strings and
        ''' string result. The action alone decides which server routine runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS_030715", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS_030715(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' Identical signature to the operation above, so switching between them changes only the
        ''' server action used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' Takes no arguments and returns one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSGetOnlineSMSLink", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSGetOnlineSMSLink() As String
        
        ''' <summary>
        ''' The DataTable is serialized with its own schema and rows, so the caller receives a
        ''' freshly built table.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnMessageForClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnMessageForClient(ByVal asProductId As String, ByVal asDate As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The file name is sent as text for the server to interpret on its side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReadValidSMSGatewayLink", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReadValidSMSGatewayLink(ByVal filename As String) As String
        
        ''' <summary>
        ''' sendSMS is an Integer, and the server defines what each value means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpSendSMSAndMailFromClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpSendSMSAndMailFromClient(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer) As String
        
        ''' <summary>
        ''' Declared with a string result, unlike the Object results of the next operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnOneSMSAllotmentDetail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnOneSMSAllotmentDetail(ByVal id As String) As String
        
        ''' <summary>
        ''' An Object result means the runtime type is whatever the serializer produces from the
        ''' reply. Callers must check or convert it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnAllSMSAllotmentDetail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnAllSMSAllotmentDetail(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, needing the same conversion as above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsRemain", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsRemain(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, converted before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsUsed", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsUsed(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, converted before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsAllocated", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsAllocated(ByVal id As String) As Object
        
        ''' <summary>
        ''' Object result, converted before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnTotalNoOfSmsConsumed", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnTotalNoOfSmsConsumed(ByVal id As String) As Object
        
        ''' <summary>
        ''' Parameterless, with a string result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetFileUploadInformationForDesktop", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetFileUploadInformationForDesktop() As String
        
        ''' <summary>
        ''' Four named string parameters and an Object result that needs a type check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSendMailFromClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asSendMailFromClient(ByVal Subject As String, ByVal Matter As String, ByVal ClientEmailId As String, ByVal PartyName As String) As Object
        
        ''' <summary>
        ''' Uses one request object and one response object. The message body shape is therefore
        ''' governed by those classes rather than by this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadFileOnServer", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadFileOnServer(ByVal request As asUploadFileOnServerRequest) As asUploadFileOnServerResponse
        
        ''' <summary>
        ''' Two strings in, one string back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSendSMSFromClientInvoices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asSendSMSFromClientInvoices(ByVal mobile As String, ByVal smstext As String) As String
        
        ''' <summary>
        ''' The reply must contain a valid integer, or deserialization fails on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetMaxLimitOFSMSForCPanel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetMaxLimitOFSMSForCPanel() As Integer
        
        ''' <summary>
        ''' A Sub without IsOneWay, so the client still waits for the reply and can receive faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSaveSMSHistory", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub asSaveSMSHistory(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String)
        
        ''' <summary>
        ''' The check result is returned as a string, not a Boolean, so the caller compares it
        ''' against the server's text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpCheckDuplicateLicence", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpCheckDuplicateLicence(ByVal licenno As String) As String
        
        ''' <summary>
        ''' Follows the same string-result pattern as the licence check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpCheckDuplicateUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpCheckDuplicateUser(ByVal userid As String) As String
        
        ''' <summary>
        ''' The Date parameters are written as XML dateTime, time-of-day included. The Long and
        ''' Integer values travel as XML numbers, and the reply is rebuilt as a new DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asGetClientsSMSDetails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asGetClientsSMSDetails(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' One string argument and one string result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/mpReturnCurrentAllowment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function mpReturnCurrentAllowment(ByVal clientsno As String) As String
        
        ''' <summary>
        ''' A request-reply Sub, so the call blocks until the server answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asSaveSMSDataIfSMSSent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub asSaveSMSDataIfSMSSent(ByVal asPartyReg As String)
        
        ''' <summary>
        ''' The third send operation sharing the four-string signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asWSSendClientSMS_NEW", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asWSSendClientSMS_NEW(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
        
        ''' <summary>
        ''' A message-object pair, so the request and response classes define the body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadFileOnPMSCLOUD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadFileOnPMSCLOUD(ByVal request As asUploadFileOnPMSCLOUDRequest) As asUploadFileOnPMSCLOUDResponse
        
        ''' <summary>
        ''' No arguments, and the reply is a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationListFromPMSCloud", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationListFromPMSCloud() As System.Data.DataTable
        
        ''' <summary>
        ''' Filtered by the registration number, with the rows returned as a new DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationWiseFiles", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationWiseFiles(ByVal asRegNo As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Parameterless DataTable result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnRegistrationAllWiseFiles", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnRegistrationAllWiseFiles() As System.Data.DataTable
        
        ''' <summary>
        ''' Carries one request object per call. Sending several parts means several calls made by
        ''' the code that fills the requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asUploadPartialFileOnPMSCLOUD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asUploadPartialFileOnPMSCLOUD(ByVal request As asUploadPartialFileOnPMSCLOUDRequest) As asUploadPartialFileOnPMSCLOUDResponse
        
        ''' <summary>
        ''' The list is returned as a single string for the caller to parse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asReturnListOfFileToRestore", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asReturnListOfFileToRestore(ByVal asRegNo As String, ByVal asFilePrefix As String) As String
        
        ''' <summary>
        ''' Returns a Boolean read straight from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/asValidateGUIDFromSeverWithClientEnd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function asValidateGUIDFromSeverWithClientEnd(ByVal asLicNo As String, ByVal asGUID As String) As Boolean
        
    End Interface
    
End Namespace
