Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia.www
    
    ''' <summary>
    ''' Each delegate is the handler signature for one operation's Completed event, and its e
    ''' parameter type belongs to that operation alone. .NET delegate types with the same shape are
    ''' still distinct types, so a handler of one cannot be cast to another. It can only be wrapped
    ''' in a new delegate instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub AutoUpdaterCredentialjkCompletedEventHandler(ByVal sender As Object, ByVal e As AutoUpdaterCredentialjkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub CheckCompanyNameEcomOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCompanyNameEcomOrderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub DeleteFileOnServerjkCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFileOnServerjkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub DeletedDownloadedOnlineReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As DeletedDownloadedOnlineReceiptCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetEcomOrderCompletedEventHandler(ByVal sender As Object, ByVal e As GetEcomOrderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetNoReplyCredentialsCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoReplyCredentialsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetOnlineReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As GetOnlineReceiptCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub Get_ProductjkCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ProductjkCompletedEventArgs)
    
    ''' <summary>
    ''' This HelloWorld belongs to this web service proxy. It is unrelated to the WCF contracts'
    ''' operation of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_ReadCloudInfoDataCompletedEventHandler(ByVal sender As Object, ByVal e As JK_ReadCloudInfoDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_SendCustomMailCompletedEventHandler(ByVal sender As Object, ByVal e As JK_SendCustomMailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_WSChangepmsdrivePwdCompletedEventHandler(ByVal sender As Object, ByVal e As JK_WSChangepmsdrivePwdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_WSCheckpmsdriveServicesCompletedEventHandler(ByVal sender As Object, ByVal e As JK_WSCheckpmsdriveServicesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_WSPasswordProtectionUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As JK_WSPasswordProtectionUpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_WriteCloudInfoDataCompletedEventHandler(ByVal sender As Object, ByVal e As JK_WriteCloudInfoDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub JK_pmsGetInformationCompletedEventHandler(ByVal sender As Object, ByVal e As JK_pmsGetInformationCompletedEventArgs)
    
    ''' <summary>
    ''' These three variants each have their own delegate and event-args type. Subscribe with the
    ''' handler type that matches the exact operation name, or the event hookup will not compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SafexPaymentFromOtherLoacation_DataWithTextOnlyCompletedEventHandler(ByVal sender As Object, ByVal e As SafexPaymentFromOtherLoacation_DataWithTextOnlyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClearCompletedEventHandler(ByVal sender As Object, ByVal e As SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClearCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClear_EndCompletedEventHandler(ByVal sender As Object, ByVal e As SafexPaymentFromOtherLoacation_DataWithTextOnly_RespClear_EndCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailAdminRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailAdminRegistrationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailElectionCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailElectionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailForSMSUtlCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailForSMSUtlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailWithAtt_CentralizedCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailWithAtt_CentralizedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendMailWithMultiAttachmentjkCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailWithMultiAttachmentjkCompletedEventArgs)
    
    ''' <summary>
    ''' SendSMSAdmin and SendSMSAdminRegistration are separate operations with separate handler
    ''' types, despite the shared prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendSMSAdminCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSAdminCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub SendSMSAdminRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSAdminRegistrationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub UpdateDownloadStatusEcomOrderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDownloadStatusEcomOrderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub UpdateMoneyWithDownloadStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMoneyWithDownloadStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub UploadFileOnServerjkCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileOnServerjkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ValidateSmsActivationServiceCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateSmsActivationServiceCompletedEventArgs)
    
    ''' <summary>
    ''' The suffixed variant below has its own handler and args types. Switching the call between
    ''' variants means switching the handler type too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckAndCreateDatabaseForOrderAppCompletedEventHandler(ByVal sender As Object, ByVal e As asCheckAndCreateDatabaseForOrderAppCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckAndCreateDatabaseForOrderApp_G060521CompletedEventHandler(ByVal sender As Object, ByVal e As asCheckAndCreateDatabaseForOrderApp_G060521CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckBillOnCloudActivationCompletedEventHandler(ByVal sender As Object, ByVal e As asCheckBillOnCloudActivationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCompareAndCreateNewFieldsInTablesCompletedEventHandler(ByVal sender As Object, ByVal e As asCompareAndCreateNewFieldsInTablesCompletedEventArgs)
    
    ''' <summary>
    ''' This handler serves only this proxy's asynchronous call. It has no link to the WCF operation
    ''' of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetClientsSMSDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As asGetClientsSMSDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is the object that raised the event. Use e for results, because sender
    ''' carries no operation data of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetDetailsOfFirmByUniqueNoTagCompletedEventHandler(ByVal sender As Object, ByVal e As asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetEcommDataUploadPathCompletedEventHandler(ByVal sender As Object, ByVal e As asGetEcommDataUploadPathCompletedEventArgs)
    
End Namespace
