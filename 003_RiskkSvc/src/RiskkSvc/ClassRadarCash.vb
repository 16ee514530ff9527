' Records proposed cash deals, computes available cash limits, uploads cash placements and cash
' flows, and emails a placement slip rendered with Crystal Reports. Each method creates its own
' typed table adapter and points it at FendarenCommon.GetConnection, so calls share no connection
' state; the company ID comes from MdlGlobalVariable.g_CompanyID. Saving and deleting proposed
' deals run inside a TransactionScope and, for each row linked to a master ID, call the two update
' helpers so the position master history and transaction rows are flagged in the same scope. The
' email path loads the email settings, writes the caller's subject and body lines back into them,
' exports the report to a byte array and passes it to SendMailWithAttachments.
Imports System.ServiceModel
Imports System.Transactions
Imports ValmeLor
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports System.ServiceModel.Description
Imports System.Linq
Imports Newtonsoft.Json
Imports System.IO.Compression
Imports System.Net
Imports System.Drawing
Imports System.Net.Mail
Imports System.Data.OleDb


Namespace RiskkSvc

Public Class ClassRadarCash

#Region "ProposeDeal"
    ''' <summary>
    ''' Pushes every pending insert, change and delete in the table through the adapter, then sets
    ''' flag value 9 on the master history and transaction rows of each row whose qMasterID is not
    ''' "N/A". Returns True whenever no exception escapes; any failure propagates to the caller.
    ''' </summary>
    Public Function SaveProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
        Dim DA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        DA.Connection = FendarenCommon.GetConnection

        Using ts As New TransactionScope
            DA.Update(r_DTProposeTrn)

            ' This loop runs after Update, so it walks the rows as Update left them.
            For idx As Integer = 0 To r_DTProposeTrn.Rows.Count - 1
                If r_DTProposeTrn(idx).qMasterID <> "N/A" Then
                    UpdateMstHstRatioForProposeDeal(r_DTProposeTrn(idx).qMasterID, 9)
                    UpdateTrnqTrnMethodForProposeDeal(r_DTProposeTrn(idx).qMasterID, 9)
                End If
            Next

            ' Without Complete, disposing the scope rolls back both the adapter update and the
            ' flag updates.
            ts.Complete()
        End Using

        Return True
    End Function

    ''' <summary>
    ''' Marks every row deleted and sends the deletions, restoring flag value 1 on the linked
    ''' positions first. qMasterID is read before Delete because reading a field of a deleted
    ''' DataRow throws.
    ''' </summary>
    Public Function DeleteFoCshProposeDeal(ByRef DTFoCshPropose As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
        Dim DA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        DA.Connection = FendarenCommon.GetConnection
        Using ts As New TransactionScope

            ' For an empty table nothing is deleted, but the scope still completes and the method
            ' returns True.
            If DTFoCshPropose.Rows.Count > 0 Then
                For idx As Integer = 0 To DTFoCshPropose.Rows.Count - 1
                    If DTFoCshPropose(idx).qMasterID <> "N/A" Then
                        UpdateMstHstRatioForProposeDeal(DTFoCshPropose(idx).qMasterID, 1)
                        UpdateTrnqTrnMethodForProposeDeal(DTFoCshPropose(idx).qMasterID, 1)
                    End If

                    DTFoCshPropose(idx).Delete()
                Next

                DA.Update(DTFoCshPropose)
            End If


            ts.Complete()
        End Using

        Return True
    End Function

    ''' <summary>
    ''' Runs the adapter's UpdateRatioFlagForProposeDeal query for one master ID. The propose-deal
    ''' methods call it inside their TransactionScope.
    ''' </summary>
    Public Sub UpdateMstHstRatioForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
        Dim DA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        DA.Connection = FendarenCommon.GetConnection
        DA.UpdateRatioFlagForProposeDeal(v_sMasterID, v_iRatio)
    End Sub

    Public Sub UpdateTrnqTrnMethodForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
        Dim DA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        DA.Connection = FendarenCommon.GetConnection
        ' The query takes a 16-bit value, so the ratio goes through Convert.ToInt16, which throws
        ' OverflowException outside the Int16 range. The value comes first and the master ID
        ' second, the reverse of the sub's own parameters.
        DA.UpdateqTranMethodForProposeDeal(Convert.ToInt16(v_iRatio), v_sMasterID)
    End Sub

    Public Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date) As DsProCshFo.sp_GenRCSODCashAvailableDataTable
        Dim DA As New DsProCshFoTableAdapters.sp_GenRCSODCashAvailableTableAdapter
        Dim DT As New DsProCshFo.sp_GenRCSODCashAvailableDataTable
        DA.Connection = FendarenCommon.GetConnection

        ' Returns the stored procedure's rows for the current company, counterparty, FO include
        ' flag and business date.
        Return DA.GetData(MdlGlobalVariable.g_CompanyID, v_sCPCode, v_iFOIncludeFlag, v_dtBizDate)
    End Function

    ''' <summary>
    ''' For each breach row, runs the limit engine for its fund and stock and copies every result
    ''' row into a plain table named BreachDT. With v_Edit set, existing position face values and
    ''' today's proposed face values for the same fund and stock are added back. For example, an
    ''' available limit of 1,000,000 with a 200,000 position and a 50,000 proposal on that stock
    ''' becomes 1,250,000.
    ''' </summary>
    Public Shared Function GetCashLimitEngine(ByVal v_DT As DsProCshFo.BreachDTDataTable, Optional ByVal v_Edit As Boolean = False) As DataTable
        Dim DTLimit As New DsProRskMo.sp_LimitEngineDataTable
        Dim DTLimitFinal As New DataTable
        Dim DARskLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
        DARskLimit.Connection = FendarenCommon.GetConnection
        DTLimitFinal.TableName = "BreachDT"
        DTLimitFinal.Columns.Add(New DataColumn("qFundCode", GetType(String)))
        DTLimitFinal.Columns.Add(New DataColumn("LimitType", GetType(String)))
        DTLimitFinal.Columns.Add(New DataColumn("Attribute", GetType(String)))
        DTLimitFinal.Columns.Add(New DataColumn("AvailableLimit", GetType(Decimal)))
        ' The mnDemo column is filled from the engine row's mnDeno field.
        DTLimitFinal.Columns.Add(New DataColumn("mnDemo", GetType(Decimal)))
        DTLimitFinal.Columns.Add(New DataColumn("fMandate", GetType(Decimal)))
        DTLimitFinal.Columns.Add(New DataColumn("mnTestValue", GetType(Decimal)))
        DTLimitFinal.Columns.Add(New DataColumn("nvType", GetType(String)))
        DTLimitFinal.Columns.Add(New DataColumn("qStockCode", GetType(String)))

        If v_DT.Rows.Count > 0 Then
            For idx As Integer = 0 To v_DT.Rows.Count - 1
                DTLimit.Rows.Clear()

                ' Uses GetBoBizDate(0, -1) as the date, the literals "B" and "A", and the caller's
                ' identity for both user arguments. ServiceSecurityContext.Current must be
                ' non-null, so this works only inside a service call that has a security context.
                DTLimit = DARskLimit.GetData(FendarenUtility.GetBoBizDate(0, -1), v_DT(idx)("qFundCode").ToString, v_DT(idx)("qStockCode").ToString, "B", "A", 0, MdlGlobalVariable.g_CompanyID, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 0, 0)

                For Each drv As DsProRskMo.sp_LimitEngineRow In DTLimit.Rows
                    Dim dr As DataRow = DTLimitFinal.NewRow
                    dr("qFundCode") = drv.qFundCode
                    ' The stock code comes from the input row, not the engine result, so the edit
                    ' pass below matches on the stock that was requested.
                    dr("qStockCode") = v_DT(idx)("qStockCode").ToString
                    dr("LimitType") = drv.LimitType
                    dr("Attribute") = drv.Attribute
                    dr("AvailableLimit") = drv.Available_Limit
                    dr("mnDemo") = drv.mnDeno
                    dr("fMandate") = drv.fMandate
                    dr("mnTestValue") = drv.mnTestValue
                    dr("nvType") = drv.nvType
                    DTLimitFinal.Rows.Add(dr)

                Next
            Next

            'if v_edit = true add current cash placement value into available limit 
            If v_Edit = True Then
                If DTLimitFinal.Rows.Count > 0 Then
                    For Each dr As DataRow In DTLimitFinal.Rows
                        Dim DACshPosition As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                        Dim DTCshPosition As New DsProCshFo.FoCshPositionTrnDataTable
                        DACshPosition.Connection = FendarenCommon.GetConnection
                        ' One position query runs per output row, keyed by that row's fund and
                        ' stock.
                        DTCshPosition = DACshPosition.GetDataByFundNStockCode(dr("qFundCode"), dr("qStockCode"))

                        If DTCshPosition.Rows.Count > 0 Then
                            For Each drv As DsProCshFo.FoCshPositionTrnRow In DTCshPosition.Rows
                                dr("AvailableLimit") += drv.FaceValue
                            Next
                        End If

                        Dim DACshPropose As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
                        Dim DTCshPropose As New DsProCshFo.FoCshProposeTrnDataTable
                        DACshPropose.Connection = FendarenCommon.GetConnection
                        ' Proposals are fetched by fund, company and GetBoBizDate(0, 0), then
                        ' filtered by stock code in memory.
                        DTCshPropose = DACshPropose.GetDataByFundAndValueDate(dr("qFundCode"), MdlGlobalVariable.g_CompanyID, FendarenUtility.GetBoBizDate(0, 0))
                        If DTCshPropose.Rows.Count > 0 Then
                            For Each drv As DsProCshFo.FoCshProposeTrnRow In DTCshPropose.Rows
                                If drv.qStockCode = dr("qStockCode") Then
                                    dr("AvailableLimit") += drv.FaceValue
                                End If
                            Next
                        End If
                    Next
                End If
            End If

        End If
        ' With no input rows, the result has all nine columns and no rows.
        Return DTLimitFinal
    End Function

#End Region

#Region "Upload"
    ''' <summary>
    ''' Inserts each row through the adapter one at a time, with no transaction, passing Rate as a
    ''' string. The return value reflects only the count from the last Insert, and an empty table
    ''' returns False.
    ''' </summary>
    Public Shared Function UploadCashPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
        Dim RowsAffected As Integer = 0

        Dim DACshTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        DACshTrn.Connection = FendarenCommon.GetConnection
        For Each dr As DsProCshFo.FoCshPositionTrnRow In DT.Rows
            RowsAffected = DACshTrn.Insert(dr.qCshTrnID, dr.SettleGroup, dr.qStockCode, dr.qTrnCode, dr.qTranMethod,
                                 dr.qFundCode, dr.Rate.ToString, dr.MaturityPrinciple, dr.FaceValue, dr.Cost,
                                 dr.SettCurrency, dr.LiquidityProceed, dr.Proceed, dr.TradeDate,
                                 dr.ValueDate, dr.PayDate, dr.MaturityDate, dr.qCshType, dr.qCPCode, dr.SourceBankAccNo,
                                 dr.ExchgRateSF, dr.CustodianCode, dr.CustodianFee, dr.Uploaded, dr.OmgeoFlag,
                                 dr.ErrDesc, dr.qOrderBreachID, dr.RolloverFlag, dr.Tenor, dr.FIDealer, dr.InterestRM,
                                 dr.Remarks, dr.FoCshAccruedValuation, dr.DealerKeyInDate, dr.DealerKeyInBy,
                                 dr.KeyInDate, dr.KeyInBy)

        Next
        If RowsAffected > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Empties the bank detail and cash flow tables, then inserts one cash flow per input row. The
    ''' input needs qFundCode, qCurrencyCode, ValueDate, UnitFaceValue and Details columns. An empty
    ''' table deletes nothing and returns False.
    ''' </summary>
    Public Function UploadNorrotorCashFlow(ByVal v_sDT As DataTable) As Boolean
        Dim bRet As Boolean = False
        If v_sDT.Rows.Count > 0 Then
            Dim DA_Row As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTableAdapter
            DA_Row.Connection = FendarenCommon.GetConnection

            Dim DACshFlow As New Global.RiskkSvc.DsProCshBoTableAdapters.aaDORDAVIOCashFlowTrnTableAdapter
            DACshFlow.Connection = FendarenCommon.GetConnection

            Dim DACshBankTrn As New Global.RiskkSvc.DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
            DACshBankTrn.Connection = FendarenCommon.GetConnection

            ' The deletes and inserts are not in a TransactionScope, so an exception during the
            ' inserts leaves the tables cleared and only partly refilled.
            DACshBankTrn.DeleteAllFoCshBankDetail()

            DACshFlow.DeleteAllCashFlow()

            For idx As Integer = 0 To v_sDT.Rows.Count - 1
                ' ValueDate fills both date parameters and UnitFaceValue fills both amount
                ' parameters; every other column gets a fixed literal.
                DACshFlow.Insert(v_sDT(idx)("qFundCode"), v_sDT(idx)("qCurrencyCode"), CDate(v_sDT(idx)("ValueDate")),
                                 CDate(v_sDT(idx)("ValueDate")), CDbl(v_sDT(idx)("UnitFaceValue")), CDbl(v_sDT(idx)("UnitFaceValue")),
                                 "Xenos", 0, "M", 0, "TB", 0, "N/A", v_sDT(idx)("Details"))

            Next

            bRet = True

        End If

        Return bRet
    End Function


#End Region
#Region "Email"
    ''' <summary>
    ''' Returns "DONE" on success, the exception text if the report fails, or a prompt if no
    ''' settings exist. Any v_sMode other than "PDF" exports Excel.
    ''' </summary>
    Public Function EmailPlacementSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, Optional ByVal v_sMode As String = "PDF") As String


        Dim v_sVariable() As String
        Dim v_sValue() As String

        Dim TDAEmailSetting As New dsSDFGeneralTableAdapters._EmailSettingTableAdapter
        TDAEmailSetting.Connection = FendarenCommon.GetConnection
        Dim TDTEmailSetting As New dsSDFGeneral._EmailSettingDataTable

        Dim DR_EmailSetting As dsSDFGeneral._EmailSettingRow


        ' Every settings row under ID "CSHEMAIL" is overwritten with the caller's values and saved
        ' at the Update below. Sending uses only the first row's host, port and credentials.
        TDTEmailSetting = TDAEmailSetting.GetDataBySettID("CSHEMAIL")

        If TDTEmailSetting.Rows.Count > 0 Then
            For idx As Integer = 0 To TDTEmailSetting.Rows.Count - 1
                TDTEmailSetting(idx).EmailSubject = v_sSubject
                TDTEmailSetting(idx).EmailAddress = v_sSendTo
                TDTEmailSetting(idx).EmailCc = v_sCC
                TDTEmailSetting(idx).EmailLine1 = v_sLine1
                TDTEmailSetting(idx).EmailLine2 = v_sLine2
                TDTEmailSetting(idx).EmailLine3 = v_sLine3
                TDTEmailSetting(idx).EmailLine4 = v_sLine4
                TDTEmailSetting(idx).EmailLine5 = v_sLine5

            Next
        Else
            Return "Please add email setting."
        End If


        TDAEmailSetting.Update(TDTEmailSetting)

        Dim TDAGeneralLookUp As New dsSDFGeneralTableAdapters.GeneralLookUpTableAdapter
        TDAGeneralLookUp.Connection = FendarenCommon.GetConnection
        Dim CRFilePath As String = ""

        Dim DA As New dsClSettingTableAdapters._SettingTableAdapter
        DA.Connection = FendarenCommon.GetConnection
        Dim TDT As New dsClSetting._SettingDataTable
        TDAGeneralLookUp.Connection = FendarenCommon.GetConnection
        ' If the setting is missing, CRFilePath stays empty and the report is loaded from the bare
        ' file name.
        TDT = DA.GetDataBySettingName("CrystalReportPath")
        If TDT.Count > 0 Then
            CRFilePath = TDT(0).S_Value
        End If

        Dim id As Guid = Guid.NewGuid()

        Dim v_dtCreateDate As DateTime = DateTime.Now

        ' The parallel name and value arrays hold one report parameter, the fund group code, which
        ' the loop before export applies.
        ReDim Preserve v_sVariable(0)
        v_sVariable(0) = "@qFundFrpCode"
        ReDim Preserve v_sValue(0)
        v_sValue(0) = v_sFundGrpCode

        Dim LSname() As String

        Dim v_sResult() As String


        Dim RadarReport As New RadarReportService
        Dim myConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo()
        With myConnectionInfo
            .IntegratedSecurity = False

        End With
        ' GetConnectionInfo returns "key=value" strings. Each is split on "=" and only the first
        ' two parts are used, so a value containing "=" is cut short and an entry without "="
        ' throws. Keys match case-insensitively, and unknown keys are ignored.
        LSname = RadarReport.GetConnectionInfo

        Dim v_sName As String
        Dim v_sValue1 As String
        For i1 As Integer = 0 To LSname.Length() - 1
            If Len(LSname(i1)) > 0 Then
                v_sResult = Split(LSname(i1), "=")
                v_sName = v_sResult(0)
                v_sValue1 = v_sResult(1)
                Select Case UCase(v_sName)
                    Case "DATA SOURCE"
                        myConnectionInfo.ServerName = v_sValue1
                    Case "INITIAL CATALOG", "DATABASE"
                        myConnectionInfo.DatabaseName = v_sValue1
                    Case "USER ID"
                        myConnectionInfo.UserID = v_sValue1
                    Case "PASSWORD"
                        myConnectionInfo.Password = v_sValue1

                End Select
            End If

        Next

        Using myReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim v_bytePDFData() As Byte

            Dim v_Subject As String
            Dim v_SendTo As String

            Dim v_Body As String


            Dim v_sCRExportFileName1 As String


            Try
                myReportDocument.Load(CRFilePath & "PlacementListing.rpt")

                v_Subject = v_sSubject
                v_SendTo = v_sSendTo
                ' The five caller lines are joined with HTML breaks, and this text also becomes
                ' the plain-text view.
                v_Body = v_sLine1 & "<br>" & v_sLine2 & "<br>" & v_sLine3 & "<br>" & v_sLine4 & "<br>" & v_sLine5 & "<br><br><br>"
                For idx As Integer = 0 To v_sVariable.Count - 1
                    myReportDocument.SetParameterValue(v_sVariable(idx), v_sValue(idx))
                Next

                ' Logon has to be applied after Load and before export, or the report connects
                ' with whatever is stored in the .rpt file.
                SetDBLogonForReport(myConnectionInfo, myReportDocument)

                If v_sMode = "PDF" Then
                    v_sCRExportFileName1 = "Placement Slip.pdf"
                    Using s1 As Stream = myReportDocument.ExportToStream(ExportFormatType.PortableDocFormat)
                    Dim ms1 As New MemoryStream
                    s1.CopyTo(ms1)
                    v_bytePDFData = ms1.ToArray()
                    End Using
                Else

                    v_sCRExportFileName1 = "Placement Slip.xls"
                    Using s1 As Stream = myReportDocument.ExportToStream(ExportFormatType.Excel)
                    Dim ms1 As New MemoryStream
                    s1.CopyTo(ms1)
                    v_bytePDFData = ms1.ToArray()
                    End Using
                End If

            Catch ex As Exception
                ' Load and export failures are returned as text rather than thrown.
                Return ex.ToString
            End Try

            ' Sending retries through the label. Failures 1 to 10 jump back, and the 11th returns
            ' the error, so there are at most 11 attempts.
            Dim c_Flag As Integer = 0
Label1:
            Try

                ' A new MemoryStream is built from the byte array on each attempt, so every retry
                ' reads the attachment from position 0.
                Dim ms As New MemoryStream(v_bytePDFData)
                ' The From address is the configured EmailUser, and CC is the caller's v_sCC.
                SendMailWithAttachments(TDTEmailSetting(0).EmailHost, TDTEmailSetting(0).EmailUser, TDTEmailSetting(0).EmailPassword, TDTEmailSetting(0).EmailUser, TDTEmailSetting(0).EmailPort, v_SendTo, v_sCC, v_Subject, v_Body, ms, v_sCRExportFileName1)

            Catch ex As Exception
                c_Flag += 1

                If c_Flag > 10 Then
                    Return ex.ToString
                Else
                    GoTo Label1
                End If

            End Try
        End Using

        Return "DONE"
    End Function

    ''' <summary>
    ''' Gives every table in the loaded report's Database.Tables the same ConnectionInfo.
    ''' </summary>
    Private Sub SetDBLogonForReport(myConnectionInfo As CrystalDecisions.Shared.ConnectionInfo, myReportDocument As ReportDocument)
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
        Next
    End Sub

    ''' <summary>
    ''' Builds a message with plain and HTML alternate views and up to three in-memory attachments.
    ''' The second and third are added only when the first is present and non-empty; otherwise the
    ''' mail is sent with no attachments at all.
    ''' </summary>
    Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String,
                                       ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String,
                                       ByVal MailCc As String, ByVal Subject As String, ByVal body As String,
                                       Optional ByVal ov_sAttachmentFiles As MemoryStream = Nothing, Optional ByVal AttachmentFileName As String = "report.pdf",
                                       Optional ByVal sOthAttachment As MemoryStream = Nothing, Optional sOthName As String = "report.pdf",
                                       Optional ByVal sOthAttachment2 As MemoryStream = Nothing, Optional sOthName2 As String = "report.pdf")
        Dim vTaskID As Object
        Try
            Dim strHTML As String
            ' The HTML view gets leading and trailing breaks, while the plain view only gets
            ' breaks appended.
            strHTML = "<br>" + body + "<br><br>"

            body += "<br><br>"

            ' TLS 1.2 is OR-ed into the process-wide protocol setting, which keeps any protocols
            ' already enabled and affects every connection in the process.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or System.Net.SecurityProtocolType.Tls12
            System.Net.ServicePointManager.Expect100Continue = False

            Dim _AlternateViewHTML = AlternateView.CreateAlternateViewFromString(strHTML, Nothing, "text/html")
            Dim _AlternateView = AlternateView.CreateAlternateViewFromString(body, Nothing, "text/plain")
            Using smtp1 As New SmtpClient
            Using mail1 As New MailMessage

            smtp1.UseDefaultCredentials = False
            smtp1.Credentials = New NetworkCredential(Username, Password)

            smtp1.Host = Host
            smtp1.Port = Port
            ' Port 25 sends without SSL, and any other port turns SSL on.
            If smtp1.Port = 25 Then
                smtp1.EnableSsl = False
            Else
                smtp1.EnableSsl = True
            End If
            smtp1.DeliveryMethod = SmtpDeliveryMethod.Network

            Using m1 As New MailMessage
            m1.From = New MailAddress(MailFrom)

            ' Recipients are split on ";", with empty entries dropped and each address trimmed.
            Dim v_ToAddress() As String = MailTo.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
            For Each str As String In v_ToAddress
                m1.To.Add(str.Trim())
            Next

            Dim v_CCAddress() As String = MailCc.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
            For Each s As String In v_CCAddress
                ' A CC entry of "N/A" is skipped, so a list of one address followed by "; N/A"
                ' copies only that address.
                If Not s.Trim().Equals("N/A") Then
                    m1.CC.Add(s.Trim())
                End If
            Next

            m1.Subject = Subject
            m1.BodyEncoding = System.Text.Encoding.UTF8
            m1.Priority = MailPriority.High
            m1.AlternateViews.Add(_AlternateView)
            m1.AlternateViews.Add(_AlternateViewHTML)


            ' The nested Using blocks keep each attachment open until Send has returned.
            If Not ov_sAttachmentFiles Is Nothing AndAlso ov_sAttachmentFiles.Length > 0 Then
                Using data As New Attachment(ov_sAttachmentFiles, AttachmentFileName)
                    m1.Attachments.Add(data)
                    If Not sOthAttachment Is Nothing AndAlso sOthAttachment.Length > 0 Then
                        Using dataO As New Attachment(sOthAttachment, sOthName)
                            m1.Attachments.Add(dataO)
                            If Not sOthAttachment2 Is Nothing AndAlso sOthAttachment2.Length > 0 Then
                                Using dataO2 As New Attachment(sOthAttachment2, sOthName2)
                                    m1.Attachments.Add(dataO2)
                                    smtp1.Send(m1)
                                End Using
                            Else
                                smtp1.Send(m1)
                            End If
                        End Using
                    Else
                        If Not sOthAttachment2 Is Nothing AndAlso sOthAttachment2.Length > 0 Then
                            Using dataO2 As New Attachment(sOthAttachment2, sOthName2)
                                m1.Attachments.Add(dataO2)
                                smtp1.Send(m1)
                            End Using
                        Else
                            smtp1.Send(m1)
                        End If
                    End If
                End Using
            Else
                smtp1.Send(m1)
            End If
            End Using
            End Using
            End Using
        Catch ex As Exception
            ' A failure is written to the Application event log and to the local database, then
            ' rethrown.
            Using EventLog1 As New System.Diagnostics.EventLog("Application")
                EventLog1.Source = "OnePortFolioService"
                EventLog1.WriteEntry("GeneralService.SendMailWithAttachments: MailTo:" & MailTo & ", Subject: " & Subject & ", Error: " & ex.Message, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Email_RefreshEmailStatus:" & vTaskID)
            ' A bare Throw keeps the original stack trace, and EmailPlacementSlip catches it to
            ' retry.
            Throw
        End Try
    End Sub

#End Region

End Class
End Namespace
