' Implements the SDF general WCF service. Most operations create a typed table adapter, point it
' at FendarenCommon.GetConnection(), and either return a filtered DataTable or push a
' client-edited table back with Update, several of them handing the table to ClassAudit.AuditLog
' first. The email operations run on a background Task: they build one Crystal Reports PDF per
' recipient row, optionally password-protect it with PdfSharp, and send it over SMTP or through
' the SendGrid API depending on the configured host. Every send attempt is written to the email
' notification table as P, S or F. SendGrid message IDs are later resolved to final statuses
' through a web API, either five minutes after a batch or on demand via Email_RefreshEmailStatus.
Imports System.Web.Hosting
Imports DevExpress.Xpo.Helpers
Imports System.Transactions
Imports System.Net.Mail
Imports DevExpress.Spreadsheet
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.ComponentModel.Composition.Hosting
Imports System.Security
Imports System.Web
Imports System.Security.Principal
Imports System.ServiceModel

Imports System.IO.Compression
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO
Imports PdfSharp.Pdf.Security
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading
Imports Newtonsoft.Json


Namespace RiskkSvc
Public Class SDFGeneralService
    Implements ISDFGeneralService

    ''' <summary>
    ''' Single instance kept for the life of this service object and used only to look up fund rows
    ''' by code: the fund description for mail text, and the fund row whose LastMailDate is stamped
    ''' after a send.
    ''' </summary>
    Dim _SDFTranService As SDFTranService = New SDFTranService

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Saves all pending inserts, updates and deletes in the widget table supplied by the client;
    ''' rows whose state is Unchanged are passed over by the adapter's Update.
    ''' </summary>
    Public Sub Update_RptWidget(v_DT As dsSDFGeneral._RptWidgetDataTable) Implements ISDFGeneralService.Update_RptWidget
        Dim _Adp As New dsSDFGeneralTableAdapters._RptWidgetTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()

        ' The audit call runs before Update because Update accepts the row changes once it has
        ' written them, leaving no pending state to compare. Each audited update in this service
        ' keeps the same order.
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, _Adp, "", v_DT)

        _Adp.Update(v_DT)
    End Sub


    ''' <summary>
    ''' Returns the widget rows selected by the adapter's user-ID query; an unknown user yields an
    ''' empty table rather than an error.
    ''' </summary>
    Public Function Get_RptWidgetByUserID(v_UserID As String) As dsSDFGeneral._RptWidgetDataTable Implements ISDFGeneralService.Get_RptWidgetByUserID
        Dim _Adp As New dsSDFGeneralTableAdapters._RptWidgetTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByUserID(v_UserID)
    End Function

    ''' <summary>
    ''' Same pattern as Update_RptWidget for the per-user widget table: audit under the Enquiry
    ''' category, then persist pending changes.
    ''' </summary>
    Public Sub Update_RptWidgetUser(v_DT As dsSDFGeneral._RptWidgetUserDataTable) Implements ISDFGeneralService.Update_RptWidgetUser
        Dim _Adp As New dsSDFGeneralTableAdapters._RptWidgetUserTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()

        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, _Adp, "", v_DT)

        _Adp.Update(v_DT)
    End Sub

    Public Function Get_RptWidgetUserByUserID(v_UserID As String) As dsSDFGeneral._RptWidgetUserDataTable Implements ISDFGeneralService.Get_RptWidgetUserByUserID
        Dim _Adp As New dsSDFGeneralTableAdapters._RptWidgetUserTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByUserID(v_UserID)
    End Function

    ''' <summary>
    ''' Fills a freshly created table instead of calling GetData, so each call hands the caller a
    ''' new instance holding the rows the adapter's default query selects.
    ''' </summary>
    Public Function GetGroupValidation() As dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable Implements ISDFGeneralService.GetGroupValidation
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGrpValidationSdfTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Dim _DT As New dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable

        _Adp.Fill(_DT)

        Return _DT
    End Function

    ''' <summary>
    ''' Field-name variant of GetGroupValidation; the name goes to the adapter's FillByFieldName
    ''' query as a parameter value.
    ''' </summary>
    Public Function GetGroupValidationByFieldName(ByVal v_sFieldName As String) As dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable Implements ISDFGeneralService.GetGroupValidationByFieldName
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGrpValidationSdfTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Dim _DT As New dsSDFGeneral.aaDORDAVIOGrpValidationSdfDataTable

        _Adp.FillByFieldName(_DT, v_sFieldName)

        Return _DT
    End Function

    ''' <summary>
    ''' Returns what the adapter's active-manager query selects, whereas
    ''' GetaaDORDAVIOManagerSdfByIntExt filters on the integer flag instead.
    ''' </summary>
    Public Function GetaaDORDAVIOManagerSdf() As dsSDFGeneral.aaDORDAVIOMngSdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOManagerSdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByActiveMng
    End Function

    Public Function GetaaDORDAVIOManagerSdfByIntExt(ByVal v_iIntExt As Integer) As dsSDFGeneral.aaDORDAVIOMngSdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOManagerSdfByIntExt
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByIntExt(v_iIntExt)
    End Function

    ''' <summary>
    ''' The four readers of this mapping table differ only in which adapter query they call: all
    ''' rows, by stock code, by external manager CP code, or by both codes together.
    ''' </summary>
    Public Function GetaaDORDAVIOMngExtMapCashCPPdf() As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngExtMapCashCPPdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetData
    End Function

    Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal v_sStockCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngExtMapCashCPPdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByStockCode(v_sStockCode)
    End Function

    Public Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal v_sExtMgrCPCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngExtMapCashCPPdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByExtMgrCPCode(v_sExtMgrCPCode)
    End Function

    Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String) As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngExtMapCashCPPdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByStockCodeExtMgrCPCode(v_sStockCode, v_sExtMgrCPCode)
    End Function

    ''' <summary>
    ''' Mapping changes are audited under the Setting category, while the widget and budget tables
    ''' use Enquiry.
    ''' </summary>
    Public Sub Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal v_DT As dsSDFGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable) Implements ISDFGeneralService.Update_aaDORDAVIOMngExtMapCashCPPdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOMngExtMapCashCPPdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()

        ClassAudit.AuditLog(ClassAudit.Category.Setting, _Adp, "", v_DT)

        _Adp.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Builds a single event-log row in memory and writes it through the adapter's Update, which
    ''' issues an insert because the row is in the Added state.
    ''' </summary>
    Public Function AddEventLog(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, v_sPCName As String) As Boolean Implements ISDFGeneralService.AddEventLog
        Dim blnRet As Boolean = False
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOEventLogTableAdapter
        Dim _DT As New dsSDFGeneral.aaDORDAVIOEventLogDataTable
        Dim _DR As dsSDFGeneral.aaDORDAVIOEventLogRow = _DT.NewaaDORDAVIOEventLogRow

        ' Event IDs come from the running-number generator for the global company ID and the EVT
        ' series; the timestamp comes from the system-time helper rather than the local clock.
        _DR.qEventId = FendarenUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "EVT")
        _DR.EventDateTime = FendarenUtility.G_dtSysNow()
        _DR.qEventType = v_sEvtType
        _DR.EventSource = v_sEvtSource
        With _DR
            ' EventMethod is filled with the business date as text, not a method name, so readers
            ' of the log must interpret that column accordingly.
            .EventMethod = FendarenUtility.GetBoBizDate().ToString()
            .EventNum = v_iEventNo.ToString()
            .EventDesc = v_sEvtDesc
            ' The user is taken from the WCF security context of the current call, so this method
            ' needs to run inside a service operation rather than on a background thread.
            .EventUserID = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .EventComputer = v_sPCName
        End With
        _DT.Rows.Add(_DR)

        ' The connection is attached only after the row is built; nothing reaches the database
        ' until Update.
        _Adp.Connection = FendarenCommon.GetConnection()
        _Adp.Update(_DT)
        Return blnRet
    End Function

    ''' <summary>
    ''' An empty table skips both auditing and saving; otherwise the report-wizard attribute changes
    ''' are audited under the Wizard category and then saved.
    ''' </summary>
    Public Sub UpdateRptAttributeSdf(ByVal DT As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable) Implements ISDFGeneralService.UpdateRptAttributeSdf
        If DT.Rows.Count > 0 Then
            Dim RptAttributeAdp As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter()
            RptAttributeAdp.Connection = FendarenCommon.GetConnection()

            ClassAudit.AuditLog(ClassAudit.Category.Wizard, RptAttributeAdp, "", DT)

            RptAttributeAdp.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' One of four lookups on the report-attribute table, each a single adapter query: by fund
    ''' attribute, by stock attribute, by stock code, or by attribute group plus attribute.
    ''' </summary>
    Public Function GetFundRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable Implements ISDFGeneralService.GetFundRptAttributeByAttribute
        Dim RptAttributeAdp As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter()
        RptAttributeAdp.Connection = FendarenCommon.GetConnection()
        Return RptAttributeAdp.GetDataByFund_Attribute(v_strAttribute)
    End Function

    Public Function GetStockRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable Implements ISDFGeneralService.GetStockRptAttributeByAttribute
        Dim RptAttributeAdp As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter()
        RptAttributeAdp.Connection = FendarenCommon.GetConnection()
        Return RptAttributeAdp.GetDataByStock_Attribute(v_strAttribute)
    End Function

    Public Function GetReportAttributeByStockCode(ByVal v_strStockCode As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable Implements ISDFGeneralService.GetReportAttributeByStockCode
        Dim RptAttributeAdp As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter()
        RptAttributeAdp.Connection = FendarenCommon.GetConnection()
        Return RptAttributeAdp.GetDataByStockCode(v_strStockCode)
    End Function

    Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable Implements ISDFGeneralService.GetReportAttributeByRptAttGrpNAttribute
        Dim RptAttributeAdp As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter()
        RptAttributeAdp.Connection = FendarenCommon.GetConnection()
        Return RptAttributeAdp.GetDataByRptAttGrpNAttribute(v_strRptAttGrp, v_strAttribute)
    End Function

    ' 20180920 - PriceChangeLimit
    Public Function UpdateaaDORDAVIOPriceChangeLimitSdf(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double) As Boolean Implements ISDFGeneralService.UpdateaaDORDAVIOPriceChangeLimitSdf
        ' Updates one existing limit. The row for the given limit type and corporate event is read
        ' and overwritten with the new percentage plus the caller's identity and time. It is then
        ' audited and saved.
        Dim blnRet As Boolean = False
        Dim _sdfTA = New dsSDFGeneralTableAdapters.aaDORDAVIOPriceChangeLimitSdfTableAdapter
        Dim _sdfDT = New dsSDFGeneral.aaDORDAVIOPriceChangeLimitSdfDataTable
        _sdfTA.Connection = FendarenCommon.GetConnection()

        ' Precondition: a row for this limit type and corporate event must already exist; with
        ' none, Item(0) throws and nothing is saved. When several rows match, only the first is
        ' changed.
        _sdfDT = _sdfTA.GetDataByLimitTypeNCorpEvt(sLimitType, sCorpEvt)
        With _sdfDT.Item(0)
            .LimitType = sLimitType
            .ABFCorpEvent = sCorpEvt
            .LimitPercentage = LimitPercentage
            .KeyInDate = FendarenUtility.G_dtSysNow()
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With

        'If data is changed, it will be logged into the audit trail.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, _sdfTA, "", _sdfDT)
        ' Update writes back only the first row, the one modified above; any other rows returned
        ' by the query are still Unchanged.
        _sdfTA.Update(_sdfDT)
        Return blnRet
    End Function

    ''' <summary>
    ''' The fourth query argument is the current business date as text, so callers cannot ask for
    ''' quotations on another date through this method.
    ''' </summary>
    Public Function GetDataByStockcodeProductTypeCPcode(ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String) As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable Implements ISDFGeneralService.GetDataByStockcodeProductTypeCPcode
        Dim _Adp As New dsSDFGeneralTableAdapters.FoDORDAVIOQuotationTrnTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByStockcodeProductTypeCPcode(qStockCode, qProductType, qCPCode, FendarenUtility.GetBoBizDate().ToString)
    End Function

    ''' <summary>
    ''' Looks up quotations by quotation ID and returns an empty table when none match.
    ''' </summary>
    Public Function GetDataByqQuotationID(ByVal qQuotationID As String) As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable Implements ISDFGeneralService.GetDataByqQuotationID
        Dim _Adp As New dsSDFGeneralTableAdapters.FoDORDAVIOQuotationTrnTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByqQuotationID(qQuotationID)
    End Function

    ''' <summary>
    ''' Persists quotation changes directly; unlike the settings tables, no audit entry is written
    ''' first.
    ''' </summary>
    Public Sub UpdateFoDORDAVIOQuotationTrn(ByVal v_dtTable As dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable) Implements ISDFGeneralService.UpdateFoDORDAVIOQuotationTrn
        Dim _Adp As New dsSDFGeneralTableAdapters.FoDORDAVIOQuotationTrnTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        _Adp.Update(v_dtTable)
    End Sub

    ''' <summary>
    ''' Queues EmailNoticeNreceipt on the thread pool and returns at once, so the WCF caller does
    ''' not wait for report generation, sending, or the five-minute SendGrid status wait.
    ''' </summary>
    Public Sub SendMailListWithNoticeAndReceipt(ByVal sTempTrnID As String) Implements ISDFGeneralService.SendMailListWithNoticeAndReceipt
        Try
            Task.Run(Sub()
                         EmailNoticeNreceipt(sTempTrnID)
                     End Sub)
        Catch ex As Exception
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("Error in GeneralService.EmailNoticeAndReceipt : " & ex.Message, EventLogEntryType.Error)
            End Using
        End Try
    End Sub
    ''' <summary>
    ''' For one temporary transaction ID, loads each matching transaction row with its fund and
    ''' agent and renders the receipt report per row. It mails the receipt to the fund email, with
    ''' the agent and configured addresses in CC, and logs each attempt under one shared group ID.
    ''' </summary>
    Public Sub EmailNoticeNreceipt(ByVal sTempTrnID As String) Implements ISDFGeneralService.EmailNoticeNreceipt
        Try
            Dim aaDORDAVIOTrnTypeSdfDT As New DataTable
            Dim dsQueryResult As New dsSDFTran.aaDORDAVIOFundSdfDataTable
            Dim _DT As New DataTable

            Dim _AdpReport As New dsSDFGeneralTableAdapters.GeneralLookUpTableAdapter()
            _AdpReport.Connection = FendarenCommon.GetConnection()
            Dim _ReportPath As String = ""
            Dim by As String = "Admin"
            Dim _DS As New DataSet
            ' Left joins keep a transaction even when the fund or agent row is missing, in which
            ' case the email and agent columns come back empty. The ID is embedded as a literal
            ' with each single quote doubled so it stays inside the quotes.
            Dim _sql As String = "select Trn.*,fund.FundDesc,fund.Address,fund.Email ,ag.AgentName,ag.qAgentCode,ag.Email as AgentEmail
                                       from FoDORDAVIOTransactionTrn Trn with (nolock)
                                       left  outer join aaDORDAVIOFundSdf fund with (nolock) on fund.qFundCode=trn.qFundCode
									   left outer join _AgentSdf ag with (nolock) on ag.qAgentCode=fund.AgentCode
                                        where qTempTrnID='" & Replace(sTempTrnID, "'", "''") & "'"
            _DS.Tables.Clear()
            ' The query returns one row per transaction line. With zero rows the loop sends
            ' nothing, though a SendGrid host still triggers the status wait below.
            _DT = FendarenUtility.RunQuery(_sql).Tables(0)

            Dim dsSDFLookupAdp As New dsClSettingTableAdapters._SettingTableAdapter
            dsSDFLookupAdp.Connection = FendarenCommon.GetConnection()
            Dim dtSDFLookup As New dsClSetting._SettingDataTable

            _AdpReport.Connection = FendarenCommon.GetConnection()

            ' The report folder comes from the CrystalReportPath setting. When the setting is
            ' absent the folder stays empty and the receipt file name is resolved relative to the
            ' process working directory.
            dtSDFLookup = dsSDFLookupAdp.GetDataBySettingName("CrystalReportPath")
            If dtSDFLookup.Count > 0 Then
                _ReportPath = dtSDFLookup.Item(0).S_Value
            End If
            ' One GUID for the whole run, stamped on each log row written below so the batch can
            ' be queried together.
            Dim GroupID As Guid = Guid.NewGuid()
            Dim datenow As DateTime = DateTime.Now
            Dim rptService As New RadarReportService

            Dim mailTo As String
            Dim subject As String
            Dim FundDesc As String
            Dim body As String
            Dim mailCc As String
            Dim Attachment2 As String
            Dim Attachment As String
            Dim AttachPassword As String
            Dim param As String()
            Dim value As String()
            Dim FundCode As String
            Dim TrnID As String
            Dim password As String
            Dim ClientEmail As String
            Dim AgentEmail As String
            Dim AgentName As String

            ' Rebuilds Crystal logon details from the report service's connection entries. Each
            ' non-empty key=value entry is matched case-insensitively: for example, Data
            ' Source=SRV1 sets ServerName to SRV1, and either Initial Catalog or Database sets
            ' DatabaseName. Other keys are ignored.
            Dim cnStrings As String() = rptService.GetConnectionInfo()
            Dim myConnectionInfo As New ConnectionInfo
            myConnectionInfo.IntegratedSecurity = False
            Dim keyString As String
            Dim valueString As String
            For Indx As Integer = 0 To cnStrings.Length - 1
                If Len(cnStrings(Indx)) > 0 Then
                    Dim cn As String() = Split(cnStrings(Indx), "=")
                    keyString = cn(0)
                    valueString = cn(1)
                    Select Case UCase(keyString)
                        Case "DATA SOURCE"
                            myConnectionInfo.ServerName = valueString
                        Case "INITIAL CATALOG", "DATABASE"
                            myConnectionInfo.DatabaseName = valueString
                        Case "USER ID"
                            myConnectionInfo.UserID = valueString
                        Case "PASSWORD"
                            myConnectionInfo.Password = valueString
                    End Select
                End If
            Next


            ' Message IDs returned by SendGrid during this run; only these are polled after the
            ' batch.
            Dim emailMsgId As List(Of String) = New List(Of String)
            Dim daEmailLog As New dsSDFGeneralTableAdapters._EmailNotificationTableAdapter
            daEmailLog.Connection = FendarenCommon.GetConnection()

            Dim drEmailSetting As dsSDFGeneral._EmailSettingRow
            Dim dsEmailSetting As dsSDFGeneral._EmailSettingDataTable
            ' Uses the WPAY email-setting row. If that row is missing, indexing row 0 throws and
            ' the outer handler logs it before any mail is attempted.
            dsEmailSetting = Me.GetEmailSettingbyID("WPAY")
            drEmailSetting = dsEmailSetting(0)

            Dim _usrName As String = drEmailSetting.EmailAddress
            ' _port holds the EmailUser value; it serves both as the SMTP user name and as the key
            ' that decrypts the stored password.
            Dim _port As String = drEmailSetting.EmailUser 'e.g. domain\username
            Dim _passwd As String = drEmailSetting.EmailPassword
            Dim _smtpHost As String = drEmailSetting.EmailHost
            Dim _smtpPort As String = drEmailSetting.EmailPort
            ' A password that fails to decrypt comes back as an empty string rather than an
            ' exception, so sending proceeds with that empty credential.
            Dim _passwdDecrypted As String = DecryptString(_passwd, _port)

            ' One ReportDocument serves every row and is disposed once after the loop.
            Using _ReportDoc As New ReportDocument
                Dim pdfByte As Byte()
                For j As Integer = 0 To _DT.Rows.Count - 1
                    ' The receipt template is loaded again for each row, so each recipient starts
                    ' from the template file. The setting value must end with a directory
                    ' separator because the file name is appended to it directly.
                    _ReportDoc.Load(_ReportPath & "crAccReceipt.rpt")

                    FundCode = _DT(j)("qFundCode").ToString
                    TrnID = _DT(j)("qTempTrnID").ToString
                    FundDesc = _DT(j)("FundDesc").ToString
                    mailTo = _DT(j)("Email").ToString
                    ' AgentName is rendered as name followed by code in parentheses, e.g. Alpha
                    ' (A01); this text replaces {Agent} in the body.
                    AgentName = _DT(j)("AgentName").ToString & " (" & _DT(j)("qAgentCode").ToString & ")"
                    ' Per-row values are reset so nothing carries over from the previous
                    ' transaction.
                    param = Nothing
                    value = Nothing
                    ' Attachment names follow the pattern [FundCode] FundDesc - Receipt.pdf, e.g.
                    ' [F001] Growth Fund - Receipt.pdf.
                    Attachment = "[" & FundCode & "] " & FundDesc & " - Receipt.pdf"
                    body = ""
                    mailCc = _DT(j)("AgentEmail").ToString
                    subject = ""
                    password = ""

                    'Email Parameter
                    ReDim Preserve param(0)
                    param(0) = "@TrnID"

                    ReDim Preserve value(0)
                    value(0) = TrnID

                    ' CC is the agent email plus the configured CC list, joined by a semicolon,
                    ' e.g. A and B give A;B. When the agent email is empty the result starts with
                    ' a semicolon, and the senders' split drops that empty entry.
                    mailCc = mailCc & ";" & drEmailSetting.EmailCc.ToString

                    subject = drEmailSetting.EmailSubject
                    ' The body is the five configured lines joined with CR LF. Only {qFundCode}
                    ' and {Agent} are substituted below; any other placeholder stays literal.
                    body = drEmailSetting.EmailLine1 & vbCrLf _
                                     & drEmailSetting.EmailLine2 & vbCrLf _
                                     & drEmailSetting.EmailLine3 & vbCrLf _
                                     & drEmailSetting.EmailLine4 & vbCrLf _
                                     & drEmailSetting.EmailLine5

                    body = body.Replace("{qFundCode}", FundCode).Replace("{Agent}", AgentName)


                    ' A detached row from a throwaway table acts only as a holder for the values
                    ' passed to InsertQuery; it is never added to a table or saved through Update.
                    Dim nrEmail As dsSDFGeneral._EmailNotificationRow = New dsSDFGeneral._EmailNotificationDataTable().NewRow
                    nrEmail.GroupIdentifier = GroupID
                    nrEmail.EmailTo = mailTo
                    nrEmail.EmailCc = mailCc
                    nrEmail.EmailSubject = subject
                    nrEmail.EmailBody = body
                    ' The status starts as P and is set to S or F, or left at P, by the send
                    ' outcome below.
                    nrEmail.Status = "P"
                    nrEmail.StatusReason = ""
                    nrEmail.LastKeyInDate = DateTime.Now
                    nrEmail.LastKeyInBy = by
                    nrEmail.ReportType = "Receipt"
                    Try
                        ' The single @TrnID parameter is applied to the report before export.
                        For i As Integer = 0 To param.Count - 1
                            _ReportDoc.SetParameterValue(param(i), value(i))
                        Next
                        ' Subreports get their logon first, then the main report's tables, so the
                        ' export reads with the parsed connection details.
                        SetDBLogonForSubreports(myConnectionInfo, _ReportDoc)
                        SetDBLogonForReport(myConnectionInfo, _ReportDoc)
                        Dim s As Stream = _ReportDoc.ExportToStream(ExportFormatType.PortableDocFormat)
                        Dim pdfMS As New MemoryStream()

                        ' With no password the exported PDF is copied as is. Otherwise PdfSharp
                        ' reopens it and saves it with a user password that allows printing, form
                        ' filling, copying and modification but not assembly.
                        If password = "" Or password.Length = 0 Then
                            s.CopyTo(pdfMS)
                        Else
                            Dim doc As PdfDocument = PdfReader.Open(s)
                            Dim secSetting As PdfSecuritySettings = doc.SecuritySettings
                            secSetting.UserPassword = password
                            secSetting.PermitAnnotations = True
                            secSetting.PermitAssembleDocument = False
                            secSetting.PermitExtractContent = True
                            secSetting.PermitFormsFill = True
                            secSetting.PermitFullQualityPrint = True
                            secSetting.PermitModifyDocument = True
                            secSetting.PermitPrint = True
                            doc.Save(pdfMS)
                        End If
                        pdfByte = pdfMS.ToArray()
                        ' The host comparison is exact and case-sensitive: only the literal
                        ' SendGrid host string selects the SendGrid API, and any other value goes
                        ' through SmtpClient.
                        If Not _smtpHost.Equals("smtp.sendgrid.net") Then
                            Dim pdfSteam As New MemoryStream(pdfByte)
                            ' An SMTP send counts as final success (S) once
                            ' SendMailWithAttachments returns; a thrown error lands in the Catch
                            ' and marks the row F. The string port converts to the Integer
                            ' parameter here, and a non-numeric value throws in the same way.
                            SendMailWithAttachments(_smtpHost, _port, _passwdDecrypted, _usrName, _smtpPort, mailTo, mailCc, subject, body, pdfSteam, Attachment)
                            nrEmail.Status = "S"
                        Else
                            ' The decrypted password is used as the SendGrid API key and the
                            ' configured address as sender. A non-success response makes the
                            ' helper throw, so failures reach the Catch with the response text as
                            ' the reason.
                            Dim rslt As SendGrid.Response = SendMailWithAttachments_SendGridAPI(_passwdDecrypted, _usrName, mailTo, mailCc, subject, body, pdfByte, Attachment)
                            Dim listMsgId() As String = Nothing
                            Dim msgId As String = String.Empty
                            If rslt.IsSuccessStatusCode Then
                                ' The message ID header is what later links the log row to
                                ' SendGrid's delivery events. Without it the row keeps an empty
                                ' MsgId, and Email_RefreshEmailStatus skips it.
                                If rslt.Headers.TryGetValues("X-Message-Id", listMsgId) Then
                                    msgId = listMsgId.First()
                                End If
                                nrEmail.MsgId = msgId
                                emailMsgId.Add(msgId)
                                nrEmail.Status = "P" 'After send email, set as "Pending", this will be update later when calling Email_RefreshEmailStatus
                            Else
                                nrEmail.Status = "F"
                            End If

                        End If


                    Catch ex As Exception
                        ' Any failure in parameters, export, encryption or sending marks only this
                        ' recipient as failed, with the exception message as reason; the loop then
                        ' continues with the next row.
                        nrEmail.Status = "F"
                        nrEmail.StatusReason = ex.Message
                        Using _eventLog As New EventLog("Application")
                            _eventLog.Source = "OnePortFolioService"
                            _eventLog.WriteEntry("Error in GeneralService.EmailNoticeAndReceipt : " & mailTo & ", FundCode:" & FundCode & ", Error: " & ex.Message, EventLogEntryType.Error)
                        End Using
                    Finally
                        ' Runs whatever the send outcome, so each processed row gets a log record.
                        ' A failure in this insert escapes the loop to the outer handler and stops
                        ' the remaining rows.
                        daEmailLog.InsertQuery(nrEmail.GroupIdentifier, nrEmail.EmailTo, nrEmail.EmailCc, nrEmail.EmailSubject, nrEmail.EmailBody, nrEmail.Status, nrEmail.LastKeyInDate, nrEmail.LastKeyInBy, nrEmail.MsgId, nrEmail.StatusReason, nrEmail.ReportType, FundCode)
                    End Try
                Next
            End Using

            ' Status polling happens only for SendGrid runs; SMTP rows were already logged as S or
            ' F.
            If _smtpHost.Equals("smtp.sendgrid.net") Then
                'Wait 5 minutes for sendgrid update the email status
                Thread.Sleep(5 * 60 * 1000)
                'Call the SendGrid REST API for get status and reason
                Dim jwtToken As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-JwtToken")
                Dim strUrl As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-Url")

                ' Each collected ID is queried on the web API with the bearer token from app
                ' settings, and the mapped event replaces the log status and reason for that
                ' message ID. A non-success response or an empty event leaves the row at P for a
                ' later Email_RefreshEmailStatus.
                For Each item As String In emailMsgId
                    Using client As New HttpClient
                        client.BaseAddress = New Uri(strUrl)
                        Dim token As String = jwtToken

                        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                        client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", token)

                        ' .Result blocks this background thread until the response arrives. The
                        ' request path is Email/SendGridWebHook_GetStatus/ followed by the message
                        ' ID, relative to the configured base URL.
                        Dim response = client.GetAsync("Email/SendGridWebHook_GetStatus/" & item).Result
                        If response.IsSuccessStatusCode Then
                            Dim result As SendGridStatus = JsonConvert.DeserializeObject(Of SendGridStatus)(response.Content.ReadAsStringAsync.Result)
                            result._event = EmailReplaceStatus(result._event)
                            'Status=processed|dropped|deferred|delivered|open|bounce 
                            If Not String.IsNullOrEmpty(result._event) Then
                                daEmailLog.UpdateStatusWithMsgId(result._event, result.reason, item)
                            End If
                        End If
                    End Using
                Next

            End If
        Catch ex As Exception
            ' Catches setup failures, such as a missing setting or a query error, and anything
            ' escaping the per-row Finally. Rows already processed stay logged.
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("Error in GeneralService.EmailNoticeAndReceipt : " & ex.Message, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
        End Try
    End Sub

    ''' <summary>
    ''' Same fire-and-forget pattern as SendMailListWithNoticeAndReceipt: report generation and
    ''' mailing run on a pool thread, and this call returns immediately.
    ''' </summary>
    Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As DataTable, Optional ByVal ov_sOthAttachmentFiles As Byte() = Nothing, Optional ByVal ov_sOthAttachmentFiles2 As Byte() = Nothing) Implements ISDFGeneralService.SendMailListWithGenerateCrystalReport
        Try
            Task.Run(Sub()
                         GenerateReportAttachmentAndSendMailInBackground(reportPath, reportName, dtInfo, ov_sOthAttachmentFiles, ov_sOthAttachmentFiles2)
                     End Sub)
        Catch ex As Exception
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("Error in GeneralService.EmailNoticeAndReceipt : " & ex.Message, EventLogEntryType.Error)
            End Using
        End Try
    End Sub

#Region "No check_EmailNotification"
    ''' <summary>
    ''' Renders one report per dtInfo row with that row's parameters and mails it with up to two
    ''' extra attachments shared by all rows. dtInfo must carry the columns EmailSubject, EmailBody,
    ''' EmailCC, qFundCode, Email, UserID, Attachment, Attachment2, AttachPassword, Param and Value.
    ''' The STT01 email setting supplies the server and credentials.
    ''' </summary>
    Public Sub GenerateReportAttachmentAndSendMailInBackground(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As DataTable, Optional ByVal ov_sOthAttachmentFiles As Byte() = Nothing, Optional ByVal ov_sOthAttachmentFiles2 As Byte() = Nothing) Implements ISDFGeneralService.GenerateReportAttachmentAndSendMailInBackground
        ' These stay Nothing when no extra attachment bytes were supplied, and
        ' SendMailWithAttachments then skips them.
        Dim memStream As MemoryStream
        Dim memStream2 As MemoryStream
        Dim msgId As String
        Dim dsQueryResult As Object
        Try
            ' Net count of rows that finished without an exception: a failure subtracts one in the
            ' Catch, and each row adds one after the Try.
            Dim emailCnt = 0
            Dim GroupID As Guid = Guid.NewGuid()
            Dim datenow As DateTime = DateTime.Now

            Dim rptService As New RadarReportService
            Dim mailTo As String
            Dim subject As String
            Dim FundName As String
            Dim body As String
            Dim mailCc As String
            Dim Attachment2 As String
            Dim Attachment As String
            Dim AttachPassword As String
            Dim UserID As String
            Dim param As String()
            Dim value As String()
            Dim FundCode As String


            Dim cnStrings As String() = rptService.GetConnectionInfo()
            Dim myConnectionInfo As New ConnectionInfo
            myConnectionInfo.IntegratedSecurity = False
            Dim keyString As String
            Dim valueString As String
            For Indx As Integer = 0 To cnStrings.Length - 1
                If Len(cnStrings(Indx)) > 0 Then
                    Dim cn As String() = Split(cnStrings(Indx), "=")
                    keyString = cn(0)
                    valueString = cn(1)
                    Select Case UCase(keyString)
                        Case "DATA SOURCE"
                            myConnectionInfo.ServerName = valueString
                        Case "INITIAL CATALOG", "DATABASE"
                            myConnectionInfo.DatabaseName = valueString
                        Case "USER ID"
                            myConnectionInfo.UserID = valueString
                        Case "PASSWORD"
                            myConnectionInfo.Password = valueString
                    End Select
                End If
            Next

            Dim drEmailSetting As dsSDFGeneral._EmailSettingRow

            Dim dsEmailSetting As dsSDFGeneral._EmailSettingDataTable
            ' Uses the STT01 email-setting row. If that row is missing, indexing row 0 throws and
            ' nothing is sent.
            dsEmailSetting = Me.GetEmailSettingbyID("STT01")
            drEmailSetting = dsEmailSetting(0)
            Dim _usrName As String = drEmailSetting.EmailAddress
            Dim _port As String = drEmailSetting.EmailUser 'e.g. domain\username
            Dim _passwd As String = drEmailSetting.EmailPassword
            Dim _smtpHost As String = drEmailSetting.EmailHost
            Dim _smtpPort As String = drEmailSetting.EmailPort
            Dim _passwdDecrypted As String = DecryptString(_passwd, _port)

            Dim emailMsgId As List(Of String) = New List(Of String)

            Dim daEmailLog As New dsSDFGeneralTableAdapters._EmailNotificationTableAdapter
            daEmailLog.Connection = FendarenCommon.GetConnection()


            ' The template is loaded once for the whole batch; only parameter values and logon
            ' details are reapplied per row. ResolveReportPath throws for a path that escapes the
            ' configured report folder, and the outer handler then ends the batch.
            Using _ReportDoc As New ReportDocument
                _ReportDoc.Load(ResolveReportPath(reportPath))

                For i As Integer = 0 To dtInfo.Rows.Count - 1
                    ' New streams are made for each row because the SMTP path disposes its
                    ' attachments after sending, and with them the streams they wrap. The byte
                    ' arrays themselves are reused.
                    If Not ov_sOthAttachmentFiles Is Nothing Then
                        memStream = New MemoryStream(ov_sOthAttachmentFiles)
                    End If

                    If Not ov_sOthAttachmentFiles2 Is Nothing Then
                        memStream2 = New MemoryStream(ov_sOthAttachmentFiles2)
                    End If

                    param = Nothing
                    value = Nothing
                    mailTo = ""
                    FundName = ""
                    subject = ""
                    body = ""
                    mailCc = ""
                    FundCode = ""

                    subject = dtInfo.Rows(i)("EmailSubject").ToString
                    body = dtInfo.Rows(i)("EmailBody").ToString
                    mailCc = dtInfo.Rows(i)("EmailCC").ToString
                    FundCode = dtInfo.Rows(i)("qFundCode").ToString
                    mailTo = dtInfo.Rows(i)("Email").ToString
                    UserID = dtInfo.Rows(i)("UserID").ToString
                    Attachment = dtInfo.Rows(i)("Attachment").ToString
                    Attachment2 = dtInfo.Rows(i)("Attachment2").ToString
                    AttachPassword = dtInfo.Rows(i)("AttachPassword").ToString
                    ' Param and Value are pipe-separated lists matched by position. For example,
                    ' Param @Fund|@Period with Value F001|P12 sets @Fund to F001 and @Period to
                    ' P12. Value needs at least as many entries as Param.
                    param = dtInfo.Rows(i)("Param").Split("|"c)
                    value = dtInfo.Rows(i)("Value").Split("|"c)

                    ' The fund description is looked up per row, outside the per-row Try. An
                    ' unknown fund code leaves no row 0, which throws to the outer handler and
                    ' ends the batch without a log record for this row.
                    FundName = _SDFTranService.GetFundByCode(FundCode)(0).Item("FundDesc")

                    ' {FundName} in the subject is filled with the fund code, while
                    ' {ContactPerson} in the body receives the fund description and {Report}
                    ' receives the report name.
                    subject = Replace(subject, "{FundName}", FundCode)
                    body = Replace(body, "{ContactPerson}", FundName)
                    body = Replace(body, "{Report}", reportName)

                    ' Detached holder row for the log insert. LastKeyInBy is the UserID from the
                    ' input row, and ReportType is fixed to MonthlyStatement.
                    Dim nrEmail As dsSDFGeneral._EmailNotificationRow = New dsSDFGeneral._EmailNotificationDataTable().NewRow
                    nrEmail.GroupIdentifier = GroupID
                    nrEmail.EmailTo = mailTo
                    nrEmail.EmailCc = mailCc
                    nrEmail.EmailSubject = subject
                    nrEmail.EmailBody = body
                    nrEmail.Status = "P"
                    nrEmail.StatusReason = ""
                    nrEmail.LastKeyInDate = DateTime.Now
                    nrEmail.LastKeyInBy = UserID
                    nrEmail.ReportType = "MonthlyStatement"

                    ' The main attachment name is the report name, a dash and the fund code, e.g.
                    ' Statement - F001.pdf.
                    Dim att1Nm As String = reportName & " - " & FundCode & ".pdf"
                    Try
                        ' Parameters are overwritten on the shared document for each row, pairing
                        ' Param(j) with Value(j).
                        For j As Integer = 0 To param.Count - 1
                            _ReportDoc.SetParameterValue(param(j), value(j))
                        Next

                        SetDBLogonForSubreports(myConnectionInfo, _ReportDoc)
                        SetDBLogonForReport(myConnectionInfo, _ReportDoc)

                        Dim pdfByte As Byte()
                        Dim s As Stream = _ReportDoc.ExportToStream(ExportFormatType.PortableDocFormat)
                        Dim pdfMS As New MemoryStream()
                        ' AttachPassword comes from the input row. Empty means the PDF is sent as
                        ' exported; otherwise it is reopened and saved with that user password and
                        ' the same permissions as the receipt path.
                        If AttachPassword = "" Or AttachPassword.Length = 0 Then
                            s.CopyTo(pdfMS)
                        Else
                            Dim doc As PdfDocument = PdfReader.Open(s)
                            Dim secSetting As PdfSecuritySettings = doc.SecuritySettings
                            secSetting.UserPassword = AttachPassword
                            secSetting.PermitAnnotations = True
                            secSetting.PermitAssembleDocument = False
                            secSetting.PermitExtractContent = True
                            secSetting.PermitFormsFill = True
                            secSetting.PermitFullQualityPrint = True
                            secSetting.PermitModifyDocument = True
                            secSetting.PermitPrint = True
                            doc.Save(pdfMS)
                        End If

                        pdfByte = pdfMS.ToArray()
                        ' Same host switch as the receipt path: the SMTP call gets fresh streams
                        ' for the PDF and both extras, while the SendGrid call takes the raw byte
                        ' arrays.
                        If Not _smtpHost.Equals("smtp.sendgrid.net") Then
                            Dim pdfSteam As New MemoryStream(pdfByte)
                            SendMailWithAttachments(_smtpHost, _port, _passwdDecrypted, _usrName, _smtpPort, mailTo, mailCc, subject, body, pdfSteam, att1Nm, memStream, Attachment, memStream2, Attachment2)
                            nrEmail.Status = "S"
                        Else
                            Dim rslt As SendGrid.Response = SendMailWithAttachments_SendGridAPI(_passwdDecrypted, _usrName, mailTo, mailCc, subject, body, pdfByte, reportName & " - " & FundCode & ".pdf", ov_sOthAttachmentFiles, Attachment, ov_sOthAttachmentFiles2, Attachment2)
                            Dim listMsgId() As String = Nothing
                            If rslt.IsSuccessStatusCode Then
                                If rslt.Headers.TryGetValues("X-Message-Id", listMsgId) Then
                                    msgId = listMsgId.First()
                                End If
                                emailMsgId.Add(msgId)
                                nrEmail.MsgId = msgId
                                nrEmail.Status = "P" 'After send email, set as "Pending", this will be update later when calling Email_RefreshEmailStatus
                            Else
                                nrEmail.Status = "F"
                            End If
                        End If

                    Catch ex As Exception
                        nrEmail.Status = "F"
                        nrEmail.StatusReason = ex.Message
                        Using _eventLog As New EventLog("Application")
                            _eventLog.Source = "OnePortFolioService"
                            _eventLog.WriteEntry("Error in GeneralService.GenerateReportAttachmentAndSendMailInBackground.LoopClient : " & mailTo & ", FundCode:" & FundCode & ", Error: " & ex.Message, EventLogEntryType.Error)
                        End Using
                        emailCnt = emailCnt - 1
                    Finally

                        ' Logged whatever the send outcome, one record per processed input row
                        ' under the batch's group ID.
                        daEmailLog.InsertQuery(nrEmail.GroupIdentifier, nrEmail.EmailTo, nrEmail.EmailCc, nrEmail.EmailSubject, nrEmail.EmailBody, nrEmail.Status, nrEmail.LastKeyInDate, nrEmail.LastKeyInBy, nrEmail.MsgId, nrEmail.StatusReason, nrEmail.ReportType, FundCode)

                        ' Only rows left at S or P stamp the fund's LastMailDate: the fund row is
                        ' re-read, set to now, and written back through a separate fund adapter. A
                        ' failure here escapes the Finally and ends the batch.
                        If nrEmail.Status = "S" OrElse nrEmail.Status = "P" Then
                            Dim sAdp As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
                            sAdp.Connection = FendarenCommon.GetConnection()

                            dsQueryResult = _SDFTranService.GetFundByCode(FundCode)
                            CType(dsQueryResult(0), dsSDFTran.aaDORDAVIOFundSdfRow).LastMailDate = DateTime.Now
                            sAdp.Update(dsQueryResult)
                        End If
                    End Try
                    emailCnt += 1
                Next
            End Using

            ' After the batch, a SendGrid run resolves each collected message ID on this
            ' background thread, in the same way as EmailNoticeNreceipt.
            If _smtpHost.Equals("smtp.sendgrid.net") Then
                'Wait 5 minutes for sendgrid update the email status
                Thread.Sleep(5 * 60 * 1000)
                'Call the SendGrid REST API for get status and reason
                Dim jwtToken As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-JwtToken")
                Dim strUrl As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-Url")

                For Each item As String In emailMsgId
                    Using client As New HttpClient
                        client.BaseAddress = New Uri(strUrl)
                        Dim token As String = jwtToken

                        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                        client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", token)

                        Dim response = client.GetAsync("Email/SendGridWebHook_GetStatus/" & item).Result
                        If response.IsSuccessStatusCode Then
                            Dim result As SendGridStatus = JsonConvert.DeserializeObject(Of SendGridStatus)(response.Content.ReadAsStringAsync.Result)
                            result._event = EmailReplaceStatus(result._event)
                            'Status=processed|dropped|deferred|delivered|open|bounce 
                            If Not String.IsNullOrEmpty(result._event) Then
                                daEmailLog.UpdateStatusWithMsgId(result._event, result.reason, item)
                            End If
                        End If
                    End Using
                Next
            End If
        Catch ex As Exception
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("Error in GeneralService.GenerateReportAttachmentAndSendMailInBackground : " & ex.Message, EventLogEntryType.Error)
            End Using
            ' Both background senders record their exceptions locally with the same tag that
            ' Email_RefreshEmailStatus uses.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a report path supplied by the caller into a full path under the CrystalReportPath
    ''' folder, and throws for anything that resolves elsewhere.
    ''' </summary>
    Private Function ResolveReportPath(ByVal reportPath As String) As String
        Dim _settingAdp As New dsClSettingTableAdapters._SettingTableAdapter
        _settingAdp.Connection = FendarenCommon.GetConnection()
        Dim _settingDT As dsClSetting._SettingDataTable = _settingAdp.GetDataBySettingName("CrystalReportPath")
        Dim baseDir As String = ""
        ' With no setting, the base folder is the current directory.
        If _settingDT.Count > 0 Then
            baseDir = _settingDT.Item(0).S_Value
        End If
        Dim baseFull As String = Path.GetFullPath(If(String.IsNullOrEmpty(baseDir), ".", baseDir))
        ' The trailing separator makes the prefix check exact: without it, a base of C:\Reports
        ' would also accept C:\Reports2\x.rpt.
        If Not baseFull.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            baseFull &= Path.DirectorySeparatorChar
        End If
        ' GetFullPath collapses .. segments before the check. For example, base C:\Reports\ with
        ' Monthly\a.rpt gives C:\Reports\Monthly\a.rpt and passes, while ..\x.rpt gives C:\x.rpt
        ' and throws. A rooted reportPath replaces the base in Path.Combine and is rejected unless
        ' it already lies inside the folder.
        Dim fullPath As String = Path.GetFullPath(Path.Combine(baseFull, reportPath))
        ' The prefix comparison ignores case, in line with Windows path matching.
        If Not fullPath.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) Then
            Throw New UnauthorizedAccessException("Report path is outside the report folder.")
        End If
        Return fullPath
    End Function

    ''' <summary>
    ''' Maps a SendGrid event name to the log status letters: delivered and open become S, bounce
    ''' and dropped become F, deferred and processed become P. Replacement works by substring, so
    ''' any other event text passes through unchanged and is written as the status.
    ''' </summary>
    Private Function EmailReplaceStatus(ByVal emailStatus As String)
        Return emailStatus.Replace("delivered", "S").Replace("bounce", "F").Replace("dropped", "F").Replace("open", "S").Replace("deferred", "P").Replace("processed", "P")
    End Function

    ''' <summary>
    ''' Decrypts Base64 Rijndael ciphertext in ECB mode, using a key derived from the MD5 digest of
    ''' the key text. Any failure, such as bad Base64, a wrong key or bad padding, is swallowed and
    ''' the result is an empty string.
    ''' </summary>
    Private Function DecryptString(ByVal input As String, ByVal key As String) As String
        Dim AES As New RijndaelManaged
        Dim Hash_AES As New MD5CryptoServiceProvider
        Dim decrypted As String = ""
        Try
            ' The 16-byte digest is copied into a 32-byte buffer to form the key, so the stored
            ' ciphertext must have been produced with the same derivation.
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(ASCIIEncoding.ASCII.GetBytes(key))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = CipherMode.ECB
            Dim DESDecrypter As ICryptoTransform = AES.CreateDecryptor
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            ' The decrypted bytes are read as ASCII, so characters outside ASCII do not
            ' round-trip.
            decrypted = ASCIIEncoding.ASCII.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception

        End Try
        Return decrypted
    End Function

    ''' <summary>
    ''' Points each table of one report document at the parsed connection; the logon info is
    ''' fetched, changed and reapplied table by table.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
        Next
    End Sub

    ''' <summary>
    ''' Walks each section's report objects and, for each subreport found, opens its document and
    ''' applies the same logon to its tables. Subreports nested inside a subreport are not visited
    ''' by this loop.
    ''' </summary>
    Private Sub SetDBLogonForSubreports(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim mySections As Sections = myReportDocument.ReportDefinition.Sections
        For Each mySection As CrystalDecisions.CrystalReports.Engine.Section In mySections
            Dim myReportObjects As ReportObjects = mySection.ReportObjects
            For Each myReportObject As CrystalDecisions.CrystalReports.Engine.ReportObject In myReportObjects
                If myReportObject.Kind = ReportObjectKind.SubreportObject Then
                    Dim mySubreportObject As SubreportObject = CType(myReportObject, SubreportObject)
                    Dim mySubreportDocument As ReportDocument = mySubreportObject.OpenSubreport(mySubreportObject.SubreportName)
                    SetDBLogonForReport(myConnectionInfo, mySubreportDocument)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Sends one message over SMTP with SSL, a plain and an HTML alternative view, high priority,
    ''' and up to three attachments. Errors are written to the event log and the local exception
    ''' log, then rethrown so the caller can mark its row failed.
    ''' </summary>
    Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, Optional ByVal ov_sAttachmentFiles As MemoryStream = Nothing, Optional ByVal AttachmentFileName As String = "report.pdf", Optional ByVal sOthAttachment As MemoryStream = Nothing, Optional ByVal sOthName As String = "report.pdf", Optional ByVal sOthAttachment2 As MemoryStream = Nothing, Optional ByVal sOthName2 As String = "report.pdf") Implements ISDFGeneralService.SendMailWithAttachments
        Try
            ' The HTML view wraps the body in <br> tags, and the plain view also gets the trailing
            ' <br><br> text.
            Dim htmlbody As String = "<br>" & body & "<br><br>"
            body = body & "<br><br>"
            Dim Avhtml As AlternateView = AlternateView.CreateAlternateViewFromString(htmlbody, Nothing, Net.Mime.MediaTypeNames.Text.Html)
            Dim Avplain As AlternateView = AlternateView.CreateAlternateViewFromString(body, Nothing, Net.Mime.MediaTypeNames.Text.Plain)
            Dim client As New SmtpClient
            client.UseDefaultCredentials = False
            client.Credentials = New System.Net.NetworkCredential(Username, Password)

            client.Host = Host
            client.Port = Port
            client.EnableSsl = True

            Dim mailMsg As New MailMessage

            mailMsg = New MailMessage()

            mailMsg.From = New MailAddress(MailFrom)

            ' To and CC accept semicolon-separated lists. Empty entries are dropped and each
            ' address is trimmed, e.g. A; ;B gives A and B.
            For Each title As String In MailTo.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                mailMsg.To.Add(title.Trim())
            Next

            ' Unlike the SendGrid path, a CC address that also appears in To is kept here.
            For Each title As String In MailCc.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                'Skip cc entries marked "N/A"
                If Not title.Trim().Equals("N/A") Then
                    mailMsg.CC.Add(title.Trim())
                End If
            Next

            mailMsg.Subject = Subject
            mailMsg.BodyEncoding = System.Text.Encoding.UTF8
            mailMsg.Priority = System.Net.Mail.MailPriority.High

            mailMsg.AlternateViews.Add(Avplain)
            mailMsg.AlternateViews.Add(Avhtml)

            ' The extras are attached only when the main attachment is present and non-empty. With
            ' no main attachment the message goes out with no attachments, even if extras were
            ' passed.
            If Not ov_sAttachmentFiles Is Nothing AndAlso ov_sAttachmentFiles.Length > 0 Then

                ' Nested Using blocks keep each attachment, and the stream it wraps, open until
                ' Send returns in the innermost branch. Disposing them afterwards also disposes
                ' the streams the caller passed in.
                Using arAttach As New Attachment(ov_sAttachmentFiles, AttachmentFileName)
                    mailMsg.Attachments.Add(arAttach)

                    If Not sOthAttachment Is Nothing AndAlso sOthAttachment.Length > 0 Then
                        Using arAttach2 As New Attachment(sOthAttachment, sOthName)
                            mailMsg.Attachments.Add(arAttach2)
                            If Not sOthAttachment2 Is Nothing AndAlso sOthAttachment2.Length > 0 Then
                                Using arAttach3 As New Attachment(sOthAttachment2, sOthName2)
                                    mailMsg.Attachments.Add(arAttach3)
                                    client.Send(mailMsg)
                                End Using
                            Else
                                client.Send(mailMsg)
                            End If
                        End Using

                    Else
                        ' This branch handles the second extra without the first: it is attached
                        ' alongside the main file.
                        If Not sOthAttachment2 Is Nothing AndAlso sOthAttachment2.Length > 0 Then
                            Using arAttach3 As New Attachment(sOthAttachment2, sOthName2)
                                mailMsg.Attachments.Add(arAttach3)
                                client.Send(mailMsg)
                            End Using
                        Else
                            client.Send(mailMsg)
                        End If

                    End If
                End Using
            Else
                client.Send(mailMsg)
            End If

        Catch ex As Exception
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("GeneralService.SendMailWithAttachments: MailTo:" & MailTo & ", Subject: " & Subject & ", Error: " & ex.Message, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
            ' Rethrowing lets the background senders mark the recipient F with this message as the
            ' reason.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' SendGrid counterpart of SendMailWithAttachments. The password argument is the API key,
    ''' attachments are Base64 encoded and added independently, and the call blocks on the async
    ''' send. A non-success status throws with the status code and response body; errors are logged
    ''' and rethrown.
    ''' </summary>
    Private Function SendMailWithAttachments_SendGridAPI(ByVal Password As String, ByVal MailFrom As String, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, Optional ByVal ov_sAttachmentFiles As Byte() = Nothing, Optional ByVal AttachmentFileName As String = "report.pdf", Optional ByVal sOthAttachment As Byte() = Nothing, Optional ByVal sOthName As String = "report.pdf", Optional ByVal sOthAttachment2 As Byte() = Nothing, Optional ByVal sOthName2 As String = "report.pdf") As SendGrid.Response
        Try
            Dim htmlbody As String = "<br>" & body & "<br><br>"
            body = body & "<br><br>"

            Dim client As SendGrid.SendGridClient = New SendGrid.SendGridClient(Password)

            Dim mailMsg As New SendGrid.Helpers.Mail.SendGridMessage

            ' The sender address is trimmed, and To entries are remembered so that CC can skip
            ' duplicates.
            mailMsg.SetFrom(MailFrom.Trim())

            Dim listMailTo As List(Of String) = New List(Of String)
            For Each title As String In MailTo.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                mailMsg.AddTo(title.Trim())
                listMailTo.Add(title.Trim())
            Next

            For Each title As String In MailCc.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                ' A CC entry is dropped when it is marked N/A or when the exact trimmed address is
                ' already in To; that comparison is case-sensitive.
                If Not title.Trim().Equals("N/A") AndAlso Not listMailTo.Contains(title.Trim()) Then
                    mailMsg.AddCc(title.Trim())
                End If
            Next

            mailMsg.Subject = Subject
            ' An Importance: high header matches the high priority set on the SMTP path.
            mailMsg.Headers = New Dictionary(Of String, String)
            mailMsg.Headers.Add("Importance", "high")

            mailMsg.PlainTextContent = body
            mailMsg.HtmlContent = htmlbody

            ' Unlike the SMTP path, each attachment has its own check, so extras are sent even
            ' when the main attachment is missing.
            If Not ov_sAttachmentFiles Is Nothing AndAlso ov_sAttachmentFiles.Length > 0 Then
                mailMsg.AddAttachment(AttachmentFileName,
                                      Convert.ToBase64String(ov_sAttachmentFiles.ToArray))
            End If

            If Not sOthAttachment Is Nothing AndAlso sOthAttachment.Length > 0 Then
                mailMsg.AddAttachment(sOthName,
                                      Convert.ToBase64String(sOthAttachment.ToArray))
            End If

            If Not sOthAttachment2 Is Nothing AndAlso sOthAttachment2.Length > 0 Then
                mailMsg.AddAttachment(sOthName2,
                                      Convert.ToBase64String(sOthAttachment2.ToArray))
            End If

            ' .Result blocks the calling thread until SendGrid answers; the callers in this
            ' service already run on a background task.
            Dim response As SendGrid.Response = client.SendEmailAsync(mailMsg).Result
            If response.IsSuccessStatusCode Then
                Return response
            Else
                Throw New Exception("Error sending email: StatusCode:" & response.StatusCode & " - " & response.Body.ReadAsStringAsync().Result)
            End If

        Catch ex As Exception
            Using _eventLog As New EventLog("Application")
                _eventLog.Source = "OnePortFolioService"
                _eventLog.WriteEntry("GeneralService.SendMailWithAttachments_SendGridAPI: MailTo:" & MailTo & ", Subject: " & Subject & ", Error: " & ex.Message, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
            Throw
        End Try
    End Function


    ''' <summary>
    ''' Returns log rows filtered by date range, fund, report type and status through the adapter
    ''' query. Exceptions are written to the local exception log and rethrown.
    ''' </summary>
    Public Function Email_GetLog(ByVal StartDate As DateTime, ByVal EndDate As DateTime, ByVal qFundCode As String, ByVal ReportType As String, ByVal Status As String) As dsSDFGeneral._EmailNotificationDataTable Implements ISDFGeneralService.Email_GetLog
        Try
            Dim daEmailLog As New dsSDFGeneralTableAdapters._EmailNotificationTableAdapter
            daEmailLog.Connection = FendarenCommon.GetConnection()

            Return daEmailLog.Email_GetLog(StartDate, EndDate, qFundCode, ReportType, Status)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
            Throw
        End Try
    End Function
    ''' <summary>
    ''' On-demand counterpart of the five-minute check. It reads the P rows for the fund, report
    ''' type and date range, and for each row with a message ID asks the web API for its SendGrid
    ''' event. The event is mapped with EmailReplaceStatus, and status and reason are written back
    ''' by message ID.
    ''' </summary>
    Public Sub Email_RefreshEmailStatus(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As DateTime, ByVal EndDate As DateTime) Implements ISDFGeneralService.Email_RefreshEmailStatus
        Try


            Dim jwtToken As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-JwtToken")
            Dim strUrl As String = System.Configuration.ConfigurationManager.AppSettings("PRILEDORFendarenWebApi-Url")

            Dim emailMsgId As List(Of String) = New List(Of String)

            Dim dtEmailLog As dsSDFGeneral._EmailNotificationDataTable = Email_GetLog(StartDate, EndDate, qFundCode, ReportType, "P")
            Dim daEmailLog As New dsSDFGeneralTableAdapters._EmailNotificationTableAdapter
            daEmailLog.Connection = FendarenCommon.GetConnection()
            For Each drEmail As dsSDFGeneral._EmailNotificationRow In dtEmailLog
                ' Rows without a message ID are skipped and remain P.
                If Not String.IsNullOrEmpty(drEmail.MsgId) Then
                    Using client As New HttpClient
                        client.BaseAddress = New Uri(strUrl)
                        Dim token As String = jwtToken

                        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                        client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", token)

                        ' A new HttpClient is created per row, with JSON accept and bearer token
                        ' headers; a non-success response leaves that row untouched.
                        Dim response = client.GetAsync("Email/SendGridWebHook_GetStatus/" & drEmail.MsgId).Result
                        If response.IsSuccessStatusCode Then
                            Dim result As SendGridStatus = JsonConvert.DeserializeObject(Of SendGridStatus)(response.Content.ReadAsStringAsync.Result)
                            result._event = EmailReplaceStatus(result._event)
                            'Status=processed|dropped|deferred|delivered|open|bounce 
                            If Not String.IsNullOrEmpty(result._event) Then
                                ' The update is keyed by message ID, so all log rows sharing that
                                ' ID change together.
                                daEmailLog.UpdateStatusWithMsgId(result._event, result.reason, drEmail.MsgId)
                            End If
                        End If
                    End Using
                End If
            Next

        Catch ex As Exception
            ' Errors are recorded locally and rethrown to the WCF caller, whereas the background
            ' senders only log them.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:")
            Throw
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Returns the email-setting rows for one setting ID; the senders above take row 0 of this
    ''' result.
    ''' </summary>
    Public Function GetEmailSettingbyID(ByVal v_settleID As String) As dsSDFGeneral._EmailSettingDataTable Implements ISDFGeneralService.GetEmailSettingbyID
        Dim _Adp As New dsSDFGeneralTableAdapters._EmailSettingTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataBySettID(v_settleID)
    End Function

    ''' <summary>
    ''' Registers a table/column pair with its flag set to True, then asks ClassSDF to create the
    ''' basic data for it. If the insert throws, CreateBasicData is not reached.
    ''' </summary>
    Public Sub AddGeneralStaticSdf(ByVal v_qTable As String, ByVal v_qColumn As String) Implements ISDFGeneralService.AddGeneralStaticSdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        _Adp.Insert(v_qTable, v_qColumn, True)
        Dim _ClassSDF As New ClassSDF()
        _ClassSDF.CreateBasicData(v_qTable, v_qColumn)
    End Sub

    ''' <summary>
    ''' Saves edits to the registry table without an audit entry.
    ''' </summary>
    Public Sub UpdateGeneralStaticSdf(ByVal v_qDT As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable) Implements ISDFGeneralService.UpdateGeneralStaticSdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        _Adp.Update(v_qDT)
    End Sub
    ''' <summary>
    ''' Returns all registry rows from the adapter's default query.
    ''' </summary>
    Public Function GetaaDORDAVIOGeneralStaticSdfData() As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfData
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetData
    End Function

    ''' <summary>
    ''' Rows for one table/column pair; GetaaDORDAVIOGeneralStaticSdfDatabyqTablenqColumn reuses the
    ''' same query as an existence test.
    ''' </summary>
    Public Function GetaaDORDAVIOGeneralStaticSdfOneRowData(ByVal v_qTable As String, ByVal v_qColumn As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfOneRowData
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByqTablenqColumn(v_qTable, v_qColumn)
    End Function

    ''' <summary>
    ''' Registry rows for one table, across all of its columns.
    ''' </summary>
    Public Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal v_qTable As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfbyqTable
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByqTable(v_qTable)
    End Function

    ''' <summary>
    ''' Existence check: returns True when at least one registry row matches the table and column
    ''' pair.
    ''' </summary>
    Public Function GetaaDORDAVIOGeneralStaticSdfDatabyqTablenqColumn(ByVal v_qTable As String, ByVal v_qColumn As String) As Boolean Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfDatabyqTablenqColumn
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticSdfTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Dim _DT As New dsSDFGeneral.aaDORDAVIOGeneralStaticSdfDataTable
        _DT = _Adp.GetDataByqTablenqColumn(v_qTable, v_qColumn)
        If _DT.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' History rows for a table/field pair;
    ''' GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode narrows this to one ID code
    ''' and date.
    ''' </summary>
    Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal v_Table As String, ByVal v_FieldName As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticHstTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetDataByTableNamenFieldName(v_Table, v_FieldName)
    End Function

    Public Sub UpdateGeneralStaticSdHst(ByVal v_DT As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable) Implements ISDFGeneralService.UpdateGeneralStaticSdHst
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticHstTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        _Adp.Update(v_DT)
    End Sub

    Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal v_Table As String, ByVal v_FieldName As String, ByVal v_Date As Date, ByVal v_IDCode As String) As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable Implements ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticHstTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        ' The argument order differs from the method's own: date and ID code come first in the
        ' adapter query.
        Return _Adp.GetDataByDatenIDnTablenField(v_Date, v_IDCode, v_Table, v_FieldName)
    End Function

    ''' <summary>
    ''' Inserts each row of the table one at a time whatever its RowState, so unchanged or modified
    ''' rows are added as new records; an empty table does nothing.
    ''' </summary>
    Public Sub InsertGeneralStaticSdHst(ByVal v_DT As dsSDFGeneral.aaDORDAVIOGeneralStaticHstDataTable) Implements ISDFGeneralService.InsertGeneralStaticSdHst
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOGeneralStaticHstTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        If v_DT.Rows.Count > 0 Then
            For i As Integer = 0 To v_DT.Rows.Count - 1
                _Adp.Insert(v_DT(i).EffectiveDate, v_DT(i).IDCode, v_DT(i).TableName, v_DT(i).FieldName, v_DT(i).Value, v_DT(i).KeyInDate, v_DT(i).KeyInBy)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Budget changes are audited under Enquiry before the save.
    ''' </summary>
    Public Sub Update_Budget(v_DT As dsSDFGeneral._BudgetDataTable) Implements ISDFGeneralService.Update_Budget
        Dim _Adp As New dsSDFGeneralTableAdapters._BudgetTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()

        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, _Adp, "", v_DT)

        _Adp.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Budget lookup by code, year, group title, currency and asset class, passed straight through
    ''' to the adapter query.
    ''' </summary>
    Public Function Get_BudgetDataByID(v_qBudgetCode As String, v_Year As String, v_GroupTitle As String, v_Currency As String, v_qAssetClass As String) As dsSDFGeneral._BudgetDataTable Implements ISDFGeneralService.Get_BudgetDataByID
        Dim _Adp As New dsSDFGeneralTableAdapters._BudgetTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetBudgetDataByID(v_qBudgetCode, v_Year, v_GroupTitle, v_Currency, v_qAssetClass)
    End Function

    ''' <summary>
    ''' Returns all budget rows from the adapter's default query.
    ''' </summary>
    Public Function GetBudget() As dsSDFGeneral._BudgetDataTable Implements ISDFGeneralService.GetBudget
        Dim _Adp As New dsSDFGeneralTableAdapters._BudgetTableAdapter
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetData
    End Function

    ''' <summary>
    ''' Same lookup as GetEmailSettingbyID, exposed under another contract name.
    ''' </summary>
    Public Function GetEmailSetting(sEmailID As String) As dsSDFGeneral._EmailSettingDataTable Implements ISDFGeneralService.GetEmailSetting
        Dim _adp = New dsSDFGeneralTableAdapters._EmailSettingTableAdapter
        _adp.Connection = FendarenCommon.GetConnection()
        _adp.Connection = FendarenCommon.GetConnection()
        Return _adp.GetDataBySettID(sEmailID)
    End Function
    ''' <summary>
    ''' Returns all file-upload option rows from the adapter's default query.
    ''' </summary>
    Public Function GetFileUploadOptionSdf() As dsSDFGeneral.aaDORDAVIOFileUploadOptionSdfDataTable Implements ISDFGeneralService.GetFileUploadOptionSdf
        Dim _Adp As New dsSDFGeneralTableAdapters.aaDORDAVIOFileUploadOptionSdfTableAdapter()
        _Adp.Connection = FendarenCommon.GetConnection()
        Return _Adp.GetData
    End Function


End Class
End Namespace
