' Declares the delegate types that fix the handler signature for completion notifications of web
' service operations. Each delegate pairs one operation with its own arguments type and also
' receives the object that raised the notification. The declarations hold no state and impose no
' call order: they only define what a handler method must look like to be attached with AddressOf,
' AddHandler or Handles. Two delegates use the library's AsyncCompletedEventArgs in place of a
' dedicated arguments type, so their handlers receive no operation-specific data. Option Strict
' Off permits late binding and implicit narrowing conversions throughout the file, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia.www
    
    ''' <summary>
    ''' Every delegate below has the same shape: Sub(sender As Object, e As
    ''' &lt;operation&gt;CompletedEventArgs). A handler method with exactly that parameter list can
    ''' be attached directly. VB's relaxed delegate conversion also accepts a Sub with no parameters
    ''' at all, which is useful when a handler only needs to know that the call ended. The
    ''' GeneratedCodeAttribute stores a tool name and version string as metadata and has no effect
    ''' on how the delegate is invoked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub AutoUpdaterCredentialjkCompletedEventHandler(ByVal sender As Object, ByVal e As AutoUpdaterCredentialjkCompletedEventArgs)
    
    ''' <summary>
    ''' The arguments type is named after the operation, with CompletedEventArgs appended. If an
    ''' operation's arguments type is renamed, the matching delegate here must be renamed in step,
    ''' or this declaration stops compiling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub CheckCompanyNameEcomOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCompanyNameEcomOrderCompletedEventArgs)
    
    ''' <summary>
    ''' These delegates are declared Public at namespace level rather than nested in a class. Code
    ''' in any project that references this assembly can therefore name them directly, qualified
    ''' only by the namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub DeleteFileOnServerjkCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFileOnServerjkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub DeletedDownloadedOnlineReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As DeletedDownloadedOnlineReceiptCompletedEventArgs)
    
    ''' <summary>
    ''' A delegate Sub returns nothing, so a combined multicast handler yields no value. When
    ''' several handlers are attached, they run one after another in the order they were added. An
    ''' exception thrown by one handler stops the handlers after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetEcomOrderCompletedEventHandler(ByVal sender As Object, ByVal e As GetEcomOrderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetNoReplyCredentialsCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoReplyCredentialsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetOnlineReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As GetOnlineReceiptCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub Get_ProductjkCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ProductjkCompletedEventArgs)
    
    ''' <summary>
    ''' Because sender is typed As Object, a handler must cast it before using its members. Under
    ''' Option Strict Off, a late-bound call such as sender.Something compiles without a cast, but
    ''' it fails only at run time if the object lacks that member.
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
    ''' This operation and its suffixed variant on the next delegate have separate arguments types
    ''' and separate delegate types. A handler written for one cannot be attached to the other
    ''' unless its e parameter is a type that both arguments types convert to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckAndCreateDatabaseForOrderAppCompletedEventHandler(ByVal sender As Object, ByVal e As asCheckAndCreateDatabaseForOrderAppCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckAndCreateDatabaseForOrderApp_G060521CompletedEventHandler(ByVal sender As Object, ByVal e As asCheckAndCreateDatabaseForOrderApp_G060521CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCheckBillOnCloudActivationCompletedEventHandler(ByVal sender As Object, ByVal e As asCheckBillOnCloudActivationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asCompareAndCreateNewFieldsInTablesCompletedEventHandler(ByVal sender As Object, ByVal e As asCompareAndCreateNewFieldsInTablesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetClientsSMSDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As asGetClientsSMSDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetDetailsOfFirmByUniqueNoTagCompletedEventHandler(ByVal sender As Object, ByVal e As asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetEcommDataUploadPathCompletedEventHandler(ByVal sender As Object, ByVal e As asGetEcommDataUploadPathCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpWriteToTextFileCompletedEventHandler(ByVal sender As Object, ByVal e As mpWriteToTextFileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpAdminNotificationToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpAdminNotificationToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpOrderNotificationToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpOrderNotificationToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXML_051116CompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXML_051116CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDownloadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDlndCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDlndCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOperatorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductOthCompletedEventArgs)
    
    ''' <summary>
    ''' This line uses the short spelling GeneratedCode, while the lines above use
    ''' GeneratedCodeAttribute. VB resolves an attribute name with or without the Attribute suffix
    ''' to the same class, so both forms produce identical metadata.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefresh1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsMoneyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMoneyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsJournalCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsJournalCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsPurchaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPurchaseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromAllOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsAllOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsSalesOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsSalesOperatorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferoutCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferinCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferinCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsVoucherCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsCreditCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCreditCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsDebitCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsDebitCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsOthMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOthMasterAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefresh1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlWithNameCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlWithNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpCheckDuplicateLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckDuplicateLicenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpCheckDuplicateUserCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckDuplicateUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnCompanyDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnCompanyDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUpdateExtraInfoLicCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoLicCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUpdateExtraInfoEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpPerformNewRequestCompletedEventHandler(ByVal sender As Object, ByVal e As mpPerformNewRequestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnSMSAllotCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnSMSAllotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpOpActiveStatusCompletedEventHandler(ByVal sender As Object, ByVal e As mpOpActiveStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpOpActiveAndOtpStatusCompletedEventHandler(ByVal sender As Object, ByVal e As mpOpActiveAndOtpStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub pmsGetLicInformationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetLicInformationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpConstrCompletedEventHandler(ByVal sender As Object, ByVal e As mpConstrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadOrderToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpUploadOrderToDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToDatabaseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asSendSMSFromClientInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As asSendSMSFromClientInvoicesCompletedEventArgs)
    
    ''' <summary>
    ''' Here e is the base System.ComponentModel.AsyncCompletedEventArgs, so there is no result
    ''' property to read. The handler learns the outcome only from e.Error, which is Nothing when no
    ''' exception was recorded, from e.Cancelled, and from e.UserState, which carries the state
    ''' object supplied when the asynchronous call was started. Every handler in a multicast chain
    ''' receives the same e instance, so changes one handler makes to it are seen by the handlers
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asSaveSMSDataIfSMSSentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asSendMailFromClientCompletedEventHandler(ByVal sender As Object, ByVal e As asSendMailFromClientCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadBillsOnCloudCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadBillsOnCloudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReadBillOnCloudLocationCompletedEventHandler(ByVal sender As Object, ByVal e As asReadBillOnCloudLocationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asValidateGUIDFromSeverWithClientEndCompletedEventHandler(ByVal sender As Object, ByVal e As asValidateGUIDFromSeverWithClientEndCompletedEventArgs)
    
    ''' <summary>
    ''' Each of the suffixed variants of this operation further down gets its own delegate type
    ''' bound to its own arguments type. Moving a caller from one variant to another means changing
    ''' the handler's e parameter type as well as the delegate it is wrapped in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSCheckServicesCompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServicesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSSendClientSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSSendClientSMS_030715CompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMS_030715CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSSendClientSMS_NEWCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMS_NEWCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSSendClientSMSPROMOTIONALCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMSPROMOTIONALCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSCheckServices_G180914CompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServices_G180914CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSCheckServices_G290515CompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServices_G290515CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSCheckServices_G05042019CompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServices_G05042019CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetOrderDatabaseNameCompletedEventHandler(ByVal sender As Object, ByVal e As asGetOrderDatabaseNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetMaxLimitOFSMSForCPanelCompletedEventHandler(ByVal sender As Object, ByVal e As asGetMaxLimitOFSMSForCPanelCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate shares its exact signature with asSaveSMSDataIfSMSSentCompletedEventHandler,
    ''' yet the two remain distinct types. One method can be wrapped by both through AddressOf, but
    ''' a delegate instance of one type cannot be assigned to a variable of the other without
    ''' creating a new delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asSaveSMSHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSGetOnlineSMSLinkCompletedEventHandler(ByVal sender As Object, ByVal e As asWSGetOnlineSMSLinkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asWSGetRemainingSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSGetRemainingSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadEcommerceFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadEcommerceFileOnServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadEcommerceProductImagesOnServer_230621CompletedEventHandler(ByVal sender As Object, ByVal e As asUploadEcommerceProductImagesOnServer_230621CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadEcommerceProductImagesOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadEcommerceProductImagesOnServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetEcommTableListCompletedEventHandler(ByVal sender As Object, ByVal e As asGetEcommTableListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUpdateEcommerceDataCompletedEventHandler(ByVal sender As Object, ByVal e As asUpdateEcommerceDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub pmsGetSizeInformationForCloudCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetSizeInformationForCloudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadFileOnPMSCLOUDCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadFileOnPMSCLOUDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadPartialFileOnPMSCLOUDCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadPartialFileOnPMSCLOUDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub jkRemoveFileOnPMSCloudCompletedEventHandler(ByVal sender As Object, ByVal e As jkRemoveFileOnPMSCloudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadPartialFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadPartialFileOnServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asUploadFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadFileOnServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetFileUploadInformationForDesktopCompletedEventHandler(ByVal sender As Object, ByVal e As asGetFileUploadInformationForDesktopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnValuesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnValuesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnMessageForClientCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnMessageForClientCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnRegistrationWiseFilesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationWiseFilesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnRegistrationAllWiseFilesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationAllWiseFilesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnRegistrationListFromPMSCloudCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationListFromPMSCloudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnListOfFileToRestoreCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnListOfFileToRestoreCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asReturnListOfFileToRestore_MultiRegCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnListOfFileToRestore_MultiRegCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsUsedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsUsedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsConsumedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsConsumedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsAllocatedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsAllocatedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsRemainCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsRemainCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mailCredentialjkCompletedEventHandler(ByVal sender As Object, ByVal e As mailCredentialjkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmDownloadBillSettingPmswCompletedEventHandler(ByVal sender As Object, ByVal e As dmDownloadBillSettingPmswCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnAllSMSAllotmentDetailCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnAllSMSAllotmentDetailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnCurrentAllowmentCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnCurrentAllowmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnOneSMSAllotmentDetailCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnOneSMSAllotmentDetailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDlndOrdappCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDlndOrdappCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReturnEcomWebsiteCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnEcomWebsiteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpCheckLicenceAndReturnPRjTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckLicenceAndReturnPRjTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpGetAdminAppPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As mpGetAdminAppPermissionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpSendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpSendMailAdmin1AllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendMailAdmin1AllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpSendSMSAllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpReadValidSMSGatewayLinkCompletedEventHandler(ByVal sender As Object, ByVal e As mpReadValidSMSGatewayLinkCompletedEventArgs)
    
    ''' <summary>
    ''' The _Old variant on the next delegate keeps a separate arguments type. Handlers for the two
    ''' operations are therefore not interchangeable even though their names differ only by that
    ''' suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClientCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClientCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClient_OldCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClient_OldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmGetBillSetNameCompletedEventHandler(ByVal sender As Object, ByVal e As dmGetBillSetNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmFetchUpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As dmFetchUpdateInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmChangeFlagForDeletedInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As dmChangeFlagForDeletedInvoicesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmAutoDownloadXmlFileToWndCompletedEventHandler(ByVal sender As Object, ByVal e As dmAutoDownloadXmlFileToWndCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmAutoDownloadXmlFileToWnd_MoneyCompletedEventHandler(ByVal sender As Object, ByVal e As dmAutoDownloadXmlFileToWnd_MoneyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmSaveStockXmlToDBfileCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveStockXmlToDBfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmUploadGSTFileToWebCompletedEventHandler(ByVal sender As Object, ByVal e As dmUploadGSTFileToWebCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmSaveGstr1DataCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveGstr1DataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmSaveGstr2DataCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveGstr2DataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmSetUpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As dmSetUpdateInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asGetOTPCompletedEventHandler(ByVal sender As Object, ByVal e As asGetOTPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub asSaveOTPLogCompletedEventHandler(ByVal sender As Object, ByVal e As asSaveOTPLogCompletedEventArgs)
    
    ''' <summary>
    ''' As with every handler type here, passing AddressOf a method whose e parameter is of an
    ''' unrelated type fails at compile time. The mismatch is caught before run time, not when the
    ''' notification arrives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub dmUploadXMLFileToWebCompletedEventHandler(ByVal sender As Object, ByVal e As dmUploadXMLFileToWebCompletedEventArgs)
    
End Namespace
