' Declares the WCF service contract through which clients read and save general data (report
' widgets, email settings and logs, group validation, manager mappings, report attributes,
' budgets, quotations, general static data and its history) and ask the service to send mail. Most
' data operations pass typed data tables, so a table returned by a Get can be edited and handed
' back to the Update that takes the same table type. Every operation declares ServiceFault as its
' fault detail, and ExceptionShielding passes exceptions that escape the implementation through
' the Enterprise Library exception policy before they reach the client.
Imports System.Data
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.ServiceModel
Imports System.IO
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports ValmeLor

Namespace RiskkSvc
''' <summary>
''' WCF names each operation after its method, and names must be unique within the contract, so an
''' overload added here would need an explicit Name in its OperationContract attribute.
''' </summary>
<ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFGeneralService

    ''' <summary>
    ''' Takes the same table type that Get_RptWidgetByUserID returns, so rows fetched for one user
    ''' can be edited and sent back in a single call.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_RptWidget(ByVal v_DT As dsSDFGeneral._RptWidgetDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function Get_RptWidgetByUserID(ByVal v_UserID As String) As dsSDFGeneral._RptWidgetDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetEmailSetting(ByVal sEmailID As String) As dsSDFGeneral._EmailSettingDataTable

    ''' <summary>
    ''' Pairs with Get_RptWidgetUserByUserID through the shared _RptWidgetUserDataTable type, in the
    ''' same way as the widget operations above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_RptWidgetUser(ByVal v_DT As dsSDFGeneral._RptWidgetUserDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function Get_RptWidgetUserByUserID(ByVal v_UserID As String) As dsSDFGeneral._RptWidgetUserDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGroupValidation() As dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable

    ''' <summary>
    ''' GetGroupValidation takes no argument and returns this same table type, so callers can handle
    ''' both results with the same code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGroupValidationByFieldName(ByVal v_sFieldName As String) As dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOManagerSdf() As dsSDFGeneral.aaDORDAVIOMngSdfDataTable

    ''' <summary>
    ''' The selector is a plain Integer, so the contract itself does not limit which values a caller
    ''' may send.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOManagerSdfByIntExt(ByVal v_iIntExt As Integer) As dsSDFGeneral.aaDORDAVIOMngSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOMngExtMapCashCPPdf() As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal v_sStockCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal v_sExtMgrCPCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable

    ''' <summary>
    ''' The three getters before this one and Update_aaDORDAVIOMngExtMapCashCPPdf all use this table
    ''' type, so any of their results can be edited and passed back.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal v_DT As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)

    ''' <summary>
    ''' Reports its outcome as a Boolean, so a caller can get a False result without any fault being
    ''' raised.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function AddEventLog(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, ByVal v_sPCName As String) As Boolean

    ''' <summary>
    ''' Uses the dsClReportWizard table type shared with the three report-attribute getters below,
    ''' not a dsSDFGeneral type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateRptAttributeSdf(ByVal DT As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetStockRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportAttributeByStockCode(ByVal v_strStockCode As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportAttributeByRptAttGrpNAttribute(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

    ''' <summary>
    ''' Takes three scalar values instead of a table and returns a Boolean result.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function UpdateaaDORDAVIOPriceChangeLimitSdf(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double) As Boolean

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_Budget(ByVal v_DT As dsSDFGeneral._BudgetDataTable)

    ''' <summary>
    ''' All five keys are strings, and this includes the year, so callers pass it as text.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function Get_BudgetDataByID(ByVal v_qBudgetCode As String, ByVal v_Year As String, ByVal v_GroupTitle As String, ByVal v_Currency As String, ByVal v_qAssetClass As String) As dsSDFGeneral._BudgetDataTable

    ''' <summary>
    ''' This getter, GetDataByqQuotationID and UpdateFoDORDAVIOQuotationTrn all use
    ''' FoDORDAVIOQuotationTrnDataTable.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDataByStockcodeProductTypeCPcode(ByVal qStockCode As String,
                                ByVal qProductType As String,
                                ByVal qCPCode As String) As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDataByqQuotationID(ByVal qQuotationID As String) As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoDORDAVIOQuotationTrn(ByVal v_dtTable As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable)

    ''' <summary>
    ''' The SMTP host, credentials and port come in with each call. There are three optional
    ''' attachment streams, and each has its own name, which defaults to "report.pdf", so two
    ''' attachments left with default names share one file name. Optional defaults are compiled into
    ''' callers that use this interface directly. A proxy generated from service metadata does not
    ''' carry them, so its callers must pass every argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, Optional ByVal ov_sAttachmentFiles As MemoryStream = Nothing, Optional ByVal AttachmentFileName As String = "report.pdf", Optional ByVal sOthAttachment As MemoryStream = Nothing, Optional ByVal sOthName As String = "report.pdf", Optional ByVal sOthAttachment2 As MemoryStream = Nothing, Optional ByVal sOthName2 As String = "report.pdf")

    ''' <summary>
    ''' Even though the name says background, the operation does not set IsOneWay, so the client
    ''' waits until it returns and receives any fault. dtInfo is an untyped DataTable, and it must
    ''' have a TableName or WCF cannot serialize it. The extra attachments arrive as byte arrays,
    ''' not as MemoryStream.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub GenerateReportAttachmentAndSendMailInBackground(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As DataTable, Optional ByVal ov_sOthAttachmentFiles As Byte() = Nothing, Optional ByVal ov_sOthAttachmentFiles2 As Byte() = Nothing)

    ''' <summary>
    ''' Takes only a temporary transaction ID, as SendMailListWithNoticeAndReceipt does.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub EmailNoticeNreceipt(ByVal sTempTrnID As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SendMailListWithNoticeAndReceipt(ByVal sTempTrnID As String)

    ''' <summary>
    ''' Has the same parameter list as GenerateReportAttachmentAndSendMailInBackground, so the
    ''' TableName rule for dtInfo applies here too.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SendMailListWithGenerateCrystalReport(reportPath As String, reportName As String, dtInfo As DataTable, Optional ByVal ov_sOthAttachmentFiles As Byte() = Nothing, Optional ByVal ov_sOthAttachmentFiles2 As Byte() = Nothing)

    ''' <summary>
    ''' The dates come first here, but they come after the fund code and report type in
    ''' Email_RefreshEmailStatus, so callers that pass arguments by position must watch the order.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qFundCode As String,
                                    ByVal ReportType As String, ByVal Status As String) As dsSDFGeneral._EmailNotificationDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Email_RefreshEmailStatus(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)

    ''' <summary>
    ''' Takes only the table and column names, unlike UpdateGeneralStaticSdf, which takes a whole
    ''' table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub AddGeneralStaticSdf(ByVal v_qTable As String, ByVal v_qColumn As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateGeneralStaticSdf(ByVal v_qDT As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticSdfData() As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticSdfOneRowData(ByVal v_qTable As String, ByVal v_qColumn As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal v_qTable As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable

    ''' <summary>
    ''' Uses the same two keys as GetaaDORDAVIOGeneralStaticSdfOneRowData but returns only a Boolean
    ''' instead of rows.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticSdfDatabyqTablenqColumn(ByVal v_qTable As String, ByVal v_qColumn As String) As Boolean

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal v_Table As String,
                                    ByVal v_FieldName As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateGeneralStaticSdHst(ByVal v_qDT As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal v_Table As String,
                            ByVal v_FieldName As String,
                            ByVal v_Date As Date, v_IDCode As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable

    ''' <summary>
    ''' UpdateGeneralStaticSdHst and this operation take the same history table type but are
    ''' separate operations, so the caller chooses which one to use.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertGeneralStaticSdHst(ByVal v_qDT As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBudget() As dsSDFGeneral._BudgetDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFileUploadOptionSdf() As dsSDFGeneral.aaDORDAVIOFileUploadOptionSdfDataTable

    ''' <summary>
    ''' Returns the same table type as GetEmailSetting, and both take a single string key.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetEmailSettingbyID(ByVal v_settleID As String) As dsSDFGeneral._EmailSettingDataTable

End Interface

End Namespace
