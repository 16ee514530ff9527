' Exposes the processing service contract and turns each incoming call into work done by helper
' classes: cash, bond, valuation, the SODEOD batch class, accounting, agency and others. Almost
' every method creates a new helper for that call alone, forwards its arguments, sometimes fills
' in fixed values such as False, 0, "" or "%%", and returns the helper's result or ByRef outputs.
' The class keeps no fields, so calls share no state at this level, and none has to follow
' another. Only a few methods work on data themselves: the settlement bank-account update, the
' derivative deal upload loop and the two agency recalculations. Errors are handled in three ways:
' log and rethrow, log and report through a ByRef message or a False result, or no handler so the
' helper's exception reaches the caller.
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Imports RiskkSvc
Imports Renci.SshNet.Sftp

Namespace RiskkSvc
''' <summary>
''' Helpers are created per call and thrown away, so nothing set by one request can leak into the
''' next. Any state that persists lives in the database reached through FendarenCommon.GetConnection
''' or inside the helpers themselves.
''' </summary>
Public Class ProcessingService
    Implements IProcessingService

    ''' <summary>
    ''' The constructor does nothing, so no method depends on setup done at construction time.
    ''' </summary>
    Public Sub New()

    End Sub

#Region "ADMIN"
    ''' <summary>
    ''' Copies a configured bank account onto matching settlement transactions. The method reads
    ''' every omnibus exception setting row. For each one it loads the settlement transactions that
    ''' match that row's fund, currency and CP code on the date from FendarenUtility.GetBoBizDate(0,
    ''' 0), overwrites SettleBankAcc with the row's qBankAccNo and saves. There is no handler, so an
    ''' exception reaches the caller. By then, rows for earlier settings have already been written,
    ''' because each setting is saved by its own Update call.
    ''' </summary>
    Public Sub UpdateSettleBankAcc() Implements IProcessingService.UpdateSettleBankAcc
        ' The settlement adapter is kept outside the loop and reused for every setting's query and
        ' save.
        Dim daSettleBankAccUpdate As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        daSettleBankAccUpdate.Connection = FendarenCommon.GetConnection

        Dim daOmniSetting As New DsProGenBoTableAdapters.aaDORDAVIOBankAccountOmnibusGrpExceptionSdfTableAdapter
        daOmniSetting.Connection = FendarenCommon.GetConnection
        Dim dtOmniSetting As New DsProGenBo.aaDORDAVIOBankAccountOmnibusGrpExceptionSdfDataTable

        dtOmniSetting = daOmniSetting.GetData

        ' With no setting rows, nothing is read or written.
        If dtOmniSetting.Rows.Count > 0 Then
            For iOmnsetting As Integer = 0 To dtOmniSetting.Rows.Count - 1
                Dim dtSett As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
                ' All four keys must match. The date is computed again for each setting row, not
                ' once for the whole run.
                dtSett = daSettleBankAccUpdate.GetDataByFundnCurrencynCPnAccDate(dtOmniSetting(iOmnsetting).qFundCode, dtOmniSetting(iOmnsetting).qCurrencyCode, dtOmniSetting(iOmnsetting).qCPCode, FendarenUtility.GetBoBizDate(0, 0))
                If dtSett.Rows.Count > 0 Then
                    ' Every loaded row gets the same account. Settings are handled in GetData
                    ' order. If two setting rows share fund, currency and CP code, the second
                    ' loads the same transactions and its qBankAccNo overwrites the first, so the
                    ' last such row wins.
                    For iSettUpd As Integer = 0 To dtSett.Rows.Count - 1
                        dtSett(iSettUpd).SettleBankAcc = dtOmniSetting(iOmnsetting).qBankAccNo
                    Next
                    ' The save happens only when at least one transaction matched. It writes back
                    ' the rows whose values changed in this loop.
                    daSettleBankAccUpdate.Update(dtSett)
                End If
            Next
        End If

    End Sub
#End Region

#Region "ADMIN EOD"
    ''' <summary>
    ''' Hands the import table to ClassReport. On success it returns the r_sMsg text set by the
    ''' helper, which the caller also receives through the ByRef argument. On an exception the
    ''' message goes into r_sMsg and the function ends without a Return, so the return value is
    ''' Nothing. Callers should read r_sMsg rather than the return value.
    ''' </summary>
    Public Function ImportMarketCapNYield(ByVal v_dtImport As System.Data.DataTable, ByRef r_sMsg As String) As String Implements IProcessingService.ImportMarketCapNYield
        Dim objReport As New ClassReport
        Try
            objReport.ImportMarketCapNYield(v_dtImport, r_sMsg)
            Return r_sMsg
        Catch ex As Exception
            r_sMsg = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Pure pass-through to ClassSODEOD.ExecFunction, giving its Boolean result unchanged. The
    ''' optional arguments keep their defaults here: update-sequence check True, ad hoc flag 0,
    ''' empty expression text. There is no handler, so helper exceptions reach the caller.
    ''' </summary>
    Public Function ExecFunction(ByVal v_sFunctionName As String, ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByVal bSkip As Boolean, Optional ByVal v_bCheckUpdSeq As Boolean = True, Optional ByVal v_iAdHocSODEODFlag As Integer = 0, Optional ByRef r_sSODEODExp As String = "") As Boolean Implements IProcessingService.ExecFunction
        Dim objSODEOD As New ClassSODEOD
        Return objSODEOD.ExecFunction(v_sFunctionName, v_iCycle, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, bSkip, v_bCheckUpdSeq, v_iAdHocSODEODFlag, r_sSODEODExp)
    End Function

    ''' <summary>
    ''' Logs under the tag "UpdateSODEOD" before rethrowing. The bare Throw keeps the original stack
    ''' trace, and the log entry exists even if the caller later swallows the exception.
    ''' </summary>
    Public Sub UpdateSODEOD(ByVal strFunction As String, ByVal iCycle As Integer) Implements IProcessingService.UpdateSODEOD
        Dim objSODEOD As New ClassSODEOD
        Try
            objSODEOD.UpdSod(strFunction, iCycle)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "UpdateSODEOD")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the cycle, message outputs and price date in the same order. Messages and errors
    ''' come back only through the two ByRef strings.
    ''' </summary>
    Public Sub AdhocPriceUpload(v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, v_dtPriceDate As Date) Implements IProcessingService.AdhocPriceUpload
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.AdhocPriceUpload(v_iCycle, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
    End Sub

    ''' <summary>
    ''' Forwards straight to the SODEOD helper. The result comes back only through the two ByRef
    ''' message strings.
    ''' </summary>
    Public Sub AdhocUploadIndex(ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.AdhocUploadIndex
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.AdhocUploadIndex(r_sMesg, r_sErrMesg)
    End Sub
    ''' <summary>
    ''' The import path is not passed in by the caller. It is looked up through
    ''' FendarenUtility.GetDesc under the function name "BULKVCSCBP". The cycle is fixed at 1, and
    ''' the fixed 0 and Nothing are passed as the helper's other arguments.
    ''' </summary>
    Public Sub UploadPriceSCBVCAMTranProc(ByVal dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMsg As String) Implements IProcessingService.UploadPriceSCBVCAMTranProc
        Dim objSODEOD As New ClassSODEOD
        Dim sPath As String = FendarenUtility.GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "BULKVCSCBP")
        objSODEOD.ImportPriceBulkTorvatorSCBPriceTranProc(1, dtProcessDate, sPath, 0, r_sMesg, r_sErrMsg, Nothing)
    End Sub
    ''' <summary>
    ''' Same lookup pattern as the method above, but under "BULKPRICEDP". This one passes the
    ''' caller's cycle rather than a fixed 1, and the price date comes last in the helper call.
    ''' </summary>
    Public Sub UploadPriceDP(ByVal v_iCycle As Integer, ByVal dtPriceDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.UploadPriceDP
        Dim objSODEOD As New ClassSODEOD
        Dim sPath As String = FendarenUtility.GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "BULKPRICEDP")
        objSODEOD.ImportPriceBulkDP(v_iCycle, sPath, 0, r_sMesg, r_sErrMesg, dtPriceDate)
    End Sub

    ''' <summary>
    ''' Looks up its path under "xlsCCYVCSCB" and calls the currency import with cycle 1 and the
    ''' fixed 0. The process date is passed last.
    ''' </summary>
    Public Sub UploadCcySCBVCAMTranProc(dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.UploadCcySCBVCAMTranProc
        Dim objSODEOD As New ClassSODEOD
        Dim sPath As String = FendarenUtility.GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "xlsCCYVCSCB")
        objSODEOD.ImportCcyXlsVCAM(1, sPath, 0, r_sMesg, r_sErrMesg, dtProcessDate)
    End Sub
    ''' <summary>
    ''' Takes no input besides the ByRef messages. Everything the helper needs comes from its own
    ''' sources.
    ''' </summary>
    Public Sub UpdateBetaXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.UpdateBetaXls
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.UpdateBetaXls(r_sMesg, r_sErrMesg)
    End Sub

    ''' <summary>
    ''' Calls the bond-web rating import with a fixed 0 and an empty string for its first two
    ''' arguments. Only the message outputs come from the caller.
    ''' </summary>
    Public Sub UpdateRatingBondWeb(ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.UpdateRatingBondWeb
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.ImportRatingBulkBondWeb(0, "", r_sMesg, r_sErrMesg)
    End Sub

    ''' <summary>
    ''' Plain pass-through. Messages flow back through the ByRef strings.
    ''' </summary>
    Public Sub UpdateIssuerSizeXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String) Implements IProcessingService.UpdateIssuerSizeXls
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.UpdateIssuerSizeXls(r_sMesg, r_sErrMesg)
    End Sub


#End Region

#Region "EQUITY"

#End Region


#Region "CASH"

    ''' <summary>
    ''' Failures do not propagate. The exception text is put into r_sErrMsg first and then logged
    ''' under this method's name, so the caller learns of the error only by checking r_sErrMsg.
    ''' </summary>
    Public Sub ImportBndSecFrmBloombergTxt(v_sPath As String, ByRef r_sErrMsg As String, ByRef r_sMsg As String) Implements IProcessingService.ImportBndSecFrmBloombergTxt
        Dim objRadar As New ClassRadarBond
        Try
            objRadar.ImportBndSecFrmBloombergTxt(v_sPath, r_sErrMsg, r_sMsg)
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportBndSecFrmBloombergTxt")
        End Try
    End Sub

    ''' <summary>
    ''' Forwards all eighteen arguments in the same order. On failure it logs under "CreateMargin"
    ''' and rethrows, so the caller both sees the exception and leaves a log entry.
    ''' </summary>
    Public Sub CreateMargin(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sFacilityID As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal LastColValue As Double) Implements IProcessingService.CreateMargin
        Dim objCash As New ClassCash
        Try
            objCash.CreateMargin(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sFacilityID, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_bBackAccDatePlace, v_bBackAccDateMature, v_bAutoSettleMaturity, LastColValue)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "CreateMargin")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions are caught, stored in r_sErrMsg and logged, never thrown. On success r_sErrMsg
    ''' keeps whatever the caller passed in, so callers should clear it before the call if they test
    ''' it afterwards.
    ''' </summary>
    Public Sub GenerateSpecialIndex(ByVal v_DT As System.Data.DataTable, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sErrMsg As String) Implements IProcessingService.GenerateSpecialIndex
        Dim objIndex As New ClassIndex
        Try
            objIndex.GenSpecialIndex(v_DT, v_dtStartDate, v_dtEndDate)
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenerateSpecialIndex")
        End Try
    End Sub


#End Region

#Region "GST"

    ''' <summary>
    ''' Log-and-rethrow wrapper around ClassGST.SaveGSTPmt. The table, new-record flag, flag value
    ''' and status string are forwarded unchanged.
    ''' </summary>
    Public Sub SaveGSTPmt(ByVal v_DT As System.Data.DataTable, ByVal v_bNew As Boolean, ByVal v_iUPFlag As Integer, ByVal v_sAppStat As String) Implements IProcessingService.SaveGSTPmt
        Dim objGST As New ClassGST
        Try
            objGST.SaveGSTPmt(v_DT, v_bNew, v_iUPFlag, v_sAppStat)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "SaveGSTPmt")
            Throw
        End Try
    End Sub

    Public Sub SplitServNGSTFee(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_sPmtType As String, ByVal v_dtPayDate As Date, ByVal v_bPayment As Boolean, ByVal v_iUTFlag As Integer, ByRef iRec As Integer) Implements IProcessingService.SplitServNGSTFee
        Dim objGST As New ClassGST
        ' Reset to zero before the call, so the count starts clean. If the helper throws before
        ' assigning it, the caller sees 0 rather than whatever value it passed in.
        iRec = 0
        Try
            objGST.SplitServNGSTFee(v_sFundCode, v_dtAccDate, v_sPmtType, v_dtPayDate, v_bPayment, v_iUTFlag, iRec)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "SplitServNGSTFee")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Both SQL strings are passed through as given and are not inspected here. Errors are logged
    ''' under "GenerateGAFTrn" and rethrown.
    ''' </summary>
    Public Sub GenerateGAFTrn(ByVal v_SQL As String, ByVal v_dtEnd As Date, ByVal v_GSTSQL As String) Implements IProcessingService.GenerateGAFTrn
        Dim objGST As New ClassGST
        Try
            objGST.GenerateGAFTrn(v_SQL, v_dtEnd, v_GSTSQL)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenerateGAFTrn")
            Throw
        End Try
    End Sub


#End Region

#Region "ADHOC SERVICE"
    ''' <summary>
    ''' Calls the shared method on ClassIntegration directly, without an instance. On an exception
    ''' it logs and reaches End Function without a Return, so the Boolean result is False.
    ''' </summary>
    Public Function GenerateBloombergIntegrationUnits(ByVal v_dtHistDate As Date, ByRef r_sRemark As String) As Boolean Implements IProcessingService.GenerateBloombergIntegrationUnits
        Try
            Return ClassIntegration.GenerateBloombergIntegrationUFV(v_dtHistDate, r_sRemark)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenerateBloombergIntegrationUnits")
        End Try
    End Function
#End Region

#Region "ACCOUNTING"
    ''' <summary>
    ''' Returns True once the helper finishes without throwing, whatever r_sRemark says. On an
    ''' exception it sets r_sErrMsg, logs, and returns False. r_sErrMsg is written only on failure.
    ''' </summary>
    Public Function GenerateDistributionEqualisationtoMJ(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundGrpCode As String, ByRef r_sRemark As String, ByRef r_sErrMsg As String) As Boolean Implements IProcessingService.GenerateDistributionEqualisationtoMJ
        Dim objAcct As New ClassAccounting
        Try
            objAcct.GenerateDistributionEqualisationinMJ(v_dtStartDate, v_dtEndDate, v_sFundGrpCode, r_sRemark)
            Return True
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenerateDistributionEqualisationtoMJ")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Passes through the helper's own Boolean. An exception is logged, its message goes to
    ''' r_sErrMsg, and the function ends with its default result of False.
    ''' </summary>
    Public Function TransferRealFX(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean Implements IProcessingService.TransferRealFX
        Dim objAcct As New ClassAccounting
        Try
            Return objAcct.TransferRealFX(v_sFundCode, v_dtAccDate, r_sMsg, r_sErrMsg)
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ClassSystem.WriteExceptionLogToLocalDB(ex, "TransferRealFX")
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Pass-through with no handler. The stock cycle and message go to the SODEOD helper unchanged.
    ''' </summary>
    Public Sub SodGenTranCsh(ByVal v_iStkCycle As Integer, ByRef r_sMesg As String) Implements IProcessingService.SodGenTranCsh
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.SodGenTranCsh(v_iStkCycle, r_sMesg)
    End Sub

#Region "UTF"
    ''' <summary>
    ''' Forwards all twenty-nine arguments to ClassUTF in the same order and returns its Boolean.
    ''' v_sErrMsg is ByRef despite its prefix, so any text the helper sets reaches the caller. There
    ''' is no handler.
    ''' </summary>
    Public Function SaveUTFPositionTrn(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String,
                                       ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double,
                                       ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double,
                                       ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double,
                                       ByVal v_Status As String, ByRef v_sErrMsg As String) As Boolean Implements IProcessingService.SaveUTFPositionTrn
        Dim objUTF As New ClassUTF
        Return objUTF.SaveUTFPositionTrn(v_Delete, v_qTrnCode, v_qEventTrxID, v_qFundCode, v_qStockCode, v_qCPCode, v_CustodianCode, v_UnitFaceValue, v_TranPrice, v_WSPrice, v_WSProfit, v_WSSettledValue, v_SCGrossProceed, v_SCNetProceed, v_MarriedDeal, v_TradeDate, v_PayDate, v_AccDate, v_BrokerageFee, v_ClearingFee, v_StampDuty, v_OtherFee, v_VAT, v_GSTRevCharge, v_CustodianFeeCC, v_SettCurrency, v_ExchgRateSF, v_Status, v_sErrMsg)
    End Function
#End Region

#Region "EOD SERVICE"
    ''' <summary>
    ''' Both this method and RollExchange call EodRollExchgCycle2 with an empty fourth argument.
    ''' This one passes the caller's r_sErrMsg, relies on the helper's default for any further
    ''' argument, and turns exceptions into a message plus a log entry.
    ''' </summary>
    Public Sub RollExchangeRate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByRef r_sErrMsg As String) Implements IProcessingService.RollExchangeRate
        Dim objSODEOD As New ClassSODEOD
        Try
            objSODEOD.EodRollExchgCycle2(v_dtStartDate, v_dtEndDate, v_sFundCode, "", r_sErrMsg)
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ClassSystem.WriteExceptionLogToLocalDB(ex, "RollExchangeRate")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike RollExchangeRate, it passes a literal empty string for the message slot and an
    ''' explicit False, and has no handler. Exceptions therefore reach the caller and no message is
    ''' returned.
    ''' </summary>
    Public Sub RollExchange(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String) Implements IProcessingService.RollExchange
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.EodRollExchgCycle2(v_dtStartDate, v_dtEndDate, v_sFundCode, "", "", False)
    End Sub

    ''' <summary>
    ''' Forwards to ClassSBL.SBLBillingEvent with the arguments in the same order.
    ''' </summary>
    Public Sub GenerateSBLBillingArchiveMst(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dtBillDate As Date, ByVal v_sRemarks As String) Implements IProcessingService.GenerateSBLBillingArchiveMst
        Dim objSBL As New ClassSBL
        objSBL.SBLBillingEvent(v_sStockcode, v_sAgentCode, v_dtAccDate, v_dtSettDate, v_dtBillDate, v_sRemarks)
    End Sub

    ''' <summary>
    ''' Pass-through to ClassEquity. Both flag integers are forwarded unchanged.
    ''' </summary>
    Public Sub RollEQTExpenses(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iExpFlag As Integer, ByVal v_iGSTExpFlag As Integer) Implements IProcessingService.RollEQTExpenses
        Dim objEquity As New ClassEquity
        objEquity.RollEQTExpenses(v_dtStartDate, v_dtEndDate, v_sFundCode, v_sStockCode, v_iExpFlag, v_iGSTExpFlag)
    End Sub

    ''' <summary>
    ''' Calls the shared FendarenLimitEngine method directly. No helper instance is created.
    ''' </summary>
    Public Sub GenerateRadarAudit(ByVal ValueDate As Date, ByVal bClearFlag As Boolean) Implements IProcessingService.GenerateRadarAudit
        FendarenLimitEngine.GenerateRadarAudit(ValueDate, bClearFlag)
    End Sub

    ''' <summary>
    ''' Calls SodBndCoupon with False as its fourth argument and an empty string last. ov_sFund is
    ''' forwarded as given, so an omitted fund arrives as Nothing, not "%%".
    ''' </summary>
    Public Sub GenerateBndCoupon(ByVal v_iCycle As Integer, ByRef r_sMsg As String, ByRef r_sErrMsg As String, ByVal v_dtNCDDate As Date, ByVal v_sStock As String, Optional ByVal ov_sFund As String = Nothing) Implements IProcessingService.GenerateBndCoupon
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.SodBndCoupon(v_iCycle, r_sMsg, r_sErrMsg, False, v_dtNCDDate, v_sStock, ov_sFund, "")
    End Sub

    ''' <summary>
    ''' Handles a single FX event described by scalar arguments. The table and all thirteen values
    ''' go to ClassFX.FRXEvent unchanged.
    ''' </summary>
    Public Sub FRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sBuyCurrCode As String, ByVal v_sSellCurrCode As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_dWSExchangeRate As Double, ByVal v_sStockCode As String, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean) Implements IProcessingService.FRXEvent
        Dim objFX As New ClassFX
        objFX.FRXEvent(v_DT, v_sTrnCode, v_dtTradeDate, v_dtSettleDate, v_sCurrencyPair, v_sBuyCurrCode, v_sSellCurrCode, v_sSettleCurr, v_sFI, v_dWSExchangeRate, v_sStockCode, v_bAutoSettle, v_bEdit)
    End Sub

    ''' <summary>
    ''' The batch form. All events come in the one table and are handled by FRXMultipleEvents with
    ''' the shared auto-settle and edit flags.
    ''' </summary>
    Public Sub FRXBatchUpload(ByVal v_DT As System.Data.DataTable, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean) Implements IProcessingService.FRXBatchUpload
        Dim objFX As New ClassFX
        objFX.FRXMultipleEvents(v_DT, v_bAutoSettle, v_bEdit)
    End Sub

    ''' <summary>
    ''' Optional fund and stock codes default to empty strings and are forwarded as they are.
    ''' </summary>
    Public Sub CSHReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.CSHReDiminution
        Dim objCshVal As New ClassCshValuation
        objCshVal.CSHReDiminution(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Forwards everything, including the interest recalculation flag, which defaults to False.
    ''' </summary>
    Public Sub BondReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False) Implements IProcessingService.BondReDiminution
        Dim objBndVal As New ClassBndValuation
        Dim dtEnd As Object
        objBndVal.BondReDiminution(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, o_strFundCode, o_strStockCode, o_bReCalcInt)
    End Sub

    ''' <summary>
    ''' Pass-through to ClassBidValuation with empty-string defaults for the fund and stock filters.
    ''' </summary>
    Public Sub BidRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.BidRevaluation
        Dim objBidVal As New ClassBidValuation
        objBidVal.BidRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Passes a fixed False between the remarks and the two counters. The settled and failed totals
    ''' come back only through the ByRef integers.
    ''' </summary>
    Public Sub UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String, ByRef r_iSettTotal As Integer, ByRef r_iFailedTotal As Integer) Implements IProcessingService.UpdateSettlementTrnbyTrnID
        Dim objSimSettle As New ClassSimSettlement
        objSimSettle.UpdateSimSettle(v_sTrnArr, v_bBackDated, v_dtAccDate, v_sPayMode, v_sPayRef, v_sRemarks, False, r_iSettTotal, r_iFailedTotal)
    End Sub

    ''' <summary>
    ''' The helper always receives False as its last argument. Warnings come back through
    ''' r_sWarningMsg.
    ''' </summary>
    Public Sub RollSBL(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_bShowMsg As Boolean, ByRef r_sWarningMsg As String) Implements IProcessingService.RollSBL
        Dim objSBL As New ClassSBL
        objSBL.RollSBL(v_dtStartDate, v_sFundCode, v_sStockCode, r_sWarningMsg, False)
    End Sub

    ''' <summary>
    ''' Forwards the upload table and placement case string to ClassCash unchanged.
    ''' </summary>
    Public Sub UploadAllTypeCashBatchUpload(ByVal v_DT As System.Data.DataTable, ByVal casePlacement As String) Implements IProcessingService.UploadAllTypeCashBatchUpload
        Dim objCash As New ClassCash
        objCash.UploadCashBatchUpload_AllType(v_DT, casePlacement)
    End Sub

    ''' <summary>
    ''' Every argument is declared ByRef here, including the three tables, so that assignments made
    ''' during processing can flow back to the caller along with the error text and the three
    ''' done-counts.
    ''' </summary>
    Public Sub NorrotorCashPlacementProcessing(ByRef v_DT As System.Data.DataTable, ByRef v_sDTSettle As System.Data.DataTable, ByRef v_sDTForeign As System.Data.DataTable, ByRef v_sErrMsg As String, ByRef numDonePlacement As Integer, ByRef numDoneSettle As Integer, ByRef numDoneForeign As Integer) Implements IProcessingService.NorrotorCashPlacementProcessing
        Dim objCash As New ClassCash
        objCash.NorrotorCashPlacementProcessing(v_DT, v_sDTSettle, v_sDTForeign, v_sErrMsg, numDonePlacement, numDoneSettle, numDoneForeign)
    End Sub

    ''' <summary>
    ''' The maturity counterpart of the placement method. It takes one table, an error string and a
    ''' single done-count.
    ''' </summary>
    Public Sub NorrotorCashMaturityProcessing(ByRef v_DT As System.Data.DataTable, ByRef v_sErrMsg As String, ByRef numDone As Integer) Implements IProcessingService.NorrotorCashMaturityProcessing
        Dim objCash As New ClassCash
        objCash.NorrotorCashMaturityProcessing(v_DT, v_sErrMsg, numDone)
    End Sub

    ''' <summary>
    ''' Forwards all twenty-seven uplift values to ClassCash.UpliftMM in the same order, with no
    ''' handler.
    ''' </summary>
    Public Sub UpliftMM(ByVal v_sUpliftCshID As String, ByVal v_dbRate As Double, ByVal v_sTransfer As Boolean, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dIntReceive As Double, ByVal v_sParcelID As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sKeyInBy As String) Implements IProcessingService.UpliftMM
        Dim objCash As New ClassCash
        objCash.UpliftMM(v_sUpliftCshID, v_dbRate, v_sTransfer, v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtValueDate, v_dtPayDate, v_dtMaturityDate, v_dtAccDate, v_sCPCode, v_sSettCurrency, v_dExchangeRateSF, v_dFaceValue, v_dCostSC, v_dCostFC, v_dGrossProceed, v_dNetProceed, v_sCustodianCode, v_sSourceBankAccNo, v_dMstCostFC, v_sRemarks, v_dIntReceive, v_sParcelID, v_dtDealerKeyInDate, v_sKeyInBy)
    End Sub

    ''' <summary>
    ''' Forwards to ClassBond.UpdateInvestmentTypeTrn for one master ID on the given accounting
    ''' date.
    ''' </summary>
    Public Sub UpdateInvestmentType(ByVal v_sMasterID As String, ByVal v_dtAccDate As Date, ByVal v_sInvType As String) Implements IProcessingService.UpdateInvestmentType
        Dim objBond As New ClassBond
        objBond.UpdateInvestmentTypeTrn(v_sMasterID, v_dtAccDate, v_sInvType)
    End Sub

    ''' <summary>
    ''' Forwards to the bond coupon-edit process with both changed dates, the reversal and
    ''' back-dated dates, and the reverse flag.
    ''' </summary>
    Public Sub UpdateBndLCDNCD(ByVal v_sStock As String, ByVal v_dtChgLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_dtRevDate As Date, ByVal v_dtBackDated As Date, ByVal v_bReverseFlag As Boolean) Implements IProcessingService.UpdateBndLCDNCD
        Dim objBond As New ClassBond
        objBond.BndEditCouponProcess(v_sStock, v_dtChgLCD, v_dtChgNCD, v_dtRevDate, v_dtBackDated, v_bReverseFlag)
    End Sub

    ''' <summary>
    ''' Warnings come back through r_strWarningMsg. The fund and stock filters default to empty
    ''' strings.
    ''' </summary>
    Public Sub SblRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.SblRevaluation
        Dim objSblVal As New ClassSblValuation
        objSblVal.SBLRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_strWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Appends a fixed False after the optional event ID, which defaults to an empty string. All
    ''' other arguments keep their order.
    ''' </summary>
    Public Sub SaveIRSTrn(ByVal v_DT As System.Data.DataTable, ByVal v_sIRSType As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_dWSCoupon As Double, ByVal v_iExcelBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sFloatIndex As String, ByVal v_dFloatRate As Double, ByVal v_dLCDFloatRate As Double, ByVal v_sRemarks As String, ByVal v_sValCode As String, ByVal v_dCCoRate As Double, ByVal v_dCSwapRate As Double, ByVal v_dCLCDCoRate As Double, ByVal v_dCLCDSwapRate As Double, ByVal v_sCCoFloatIndex As String, ByVal v_sCSwapFloatIndex As String, ByVal v_bIntInAdv As Boolean, Optional ByVal ov_sEventTrxID As String = "") Implements IProcessingService.SaveIRSTrn
        Dim objIRS As New ClassIRS
        objIRS.SaveIRSTrn(v_DT, v_sIRSType, v_sStockCode, v_sTrnCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtPayDate, v_dtMaturityDate, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_sCPCode, v_sSettCurr, v_dWSCoupon, v_iExcelBasis, v_iFrequency, v_sFloatIndex, v_dFloatRate, v_dLCDFloatRate, v_sRemarks, v_sValCode, v_dCCoRate, v_dCSwapRate, v_dCLCDCoRate, v_dCLCDSwapRate, v_sCCoFloatIndex, v_sCSwapFloatIndex, v_bIntInAdv, ov_sEventTrxID, False)
    End Sub

    ''' <summary>
    ''' Passes the transfer table straight to ClassCash.
    ''' </summary>
    Public Sub SaveCashTransfer(ByVal v_DT As System.Data.DataTable) Implements IProcessingService.SaveCashTransfer
        Dim objCash As New ClassCash
        objCash.SaveCashTransfer(v_DT)
    End Sub

    ''' <summary>
    ''' The helper's argument order differs from this method's. The filters come before the warning
    ''' message, and a fixed False is added at the end. Omitted filters reach it as Nothing.
    ''' </summary>
    Public Sub RollIRS(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing, Optional ByVal ov_sMasterID As String = Nothing) Implements IProcessingService.RollIRS
        Dim objIRS As New ClassIRS
        objIRS.RollIRS(v_dtDate, ov_sFundCode, ov_sStockCode, ov_sMasterID, r_sWarningMsg, False)
    End Sub

    ''' <summary>
    ''' Adds "%%" as the first argument, the same value RollDerivative uses in place of "ALL". The
    ''' rest are reordered: warning, fund, stock, then date, followed by False.
    ''' </summary>
    Public Sub RollLNK(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String) Implements IProcessingService.RollLNK
        Dim objLNK As New ClassLNK
        objLNK.RollLNK("%%", r_sWarningMsg, v_sFundCode, v_sStockCode, v_dtStartDate, False)
    End Sub

    ''' <summary>
    ''' The helper takes the master ID first, then fund, stock, date and warning. Omitted filters
    ''' pass through as Nothing, and the final argument is False.
    ''' </summary>
    Public Sub RollFWD(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing, Optional ByVal ov_sMasterID As String = Nothing) Implements IProcessingService.RollFWD
        Dim objFWD As New ClassFWD
        objFWD.RollFWD(ov_sMasterID, ov_sFundCode, ov_sStockCode, v_dtDate, r_sWarningMsg, False)
    End Sub

    ''' <summary>
    ''' Uses EqtCalValue rather than an equity class. It passes the cost-change flag, then False and
    ''' 0.
    ''' </summary>
    Public Sub RollEQT(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dWithCostChange As Boolean, ByRef r_sWarningMsg As String) Implements IProcessingService.RollEQT
        Dim objEqtCal As New EqtCalValue
        objEqtCal.RollEQT(v_dtStartDate, v_sFundCode, v_sStockCode, r_sWarningMsg, v_dWithCostChange, False, 0)
    End Sub

    ''' <summary>
    ''' Maps the word "ALL" to "%%" for the stock and fund filters. For example, fund "ALL" and
    ''' stock "S1" reach the helper as "%%" and "S1". A filter left as Nothing is not equal to
    ''' "ALL", so it stays Nothing. The fourth argument is always "%%".
    ''' </summary>
    Public Sub RollDerivative(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal v_sFundCode As String = Nothing, Optional ByVal v_sStockCode As String = Nothing, Optional ByVal v_sMasterID As String = Nothing) Implements IProcessingService.RollDerivative
        Dim objDev As New ClassDerivative
        If v_sStockCode = "ALL" Then
            v_sStockCode = "%%"
        End If
        If v_sFundCode = "ALL" Then
            v_sFundCode = "%%"
        End If
        objDev.RollDerivative(v_dtDate, v_sFundCode, v_sStockCode, "%%", r_sWarningMsg, False)
    End Sub

    ''' <summary>
    ''' Adds "%%" as the helper's first argument. The skip-valuation flag defaults to False.
    ''' </summary>
    Public Sub RollCSHNew(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, Optional ByVal v_bSkipVal As Boolean = False) Implements IProcessingService.RollCSHNew
        Dim objRollCash As New ClassRollCash
        objRollCash.RollCSHNew("%%", v_sFundCode, v_sStockCode, v_dtStartDate, r_sWarningMsg, v_bSkipVal)
    End Sub

    ''' <summary>
    ''' The start date is a nullable Date, so an omitted value reaches the helper as an empty Date?
    ''' rather than a default date.
    ''' </summary>
    Public Sub RollCashTran(ByVal v_TranID As String, Optional ByVal fundCode As String = Nothing, Optional ByVal startDate As Date? = Nothing) Implements IProcessingService.RollCashTran
        Dim objRollCash As New ClassRollCash
        objRollCash.RollCashTrn(v_TranID, fundCode, startDate)
    End Sub

    ''' <summary>
    ''' Only the master ID is defaulted: Nothing becomes "%%", and any other value, such as "M1", is
    ''' kept. The fund and stock filters are passed as given, even when Nothing.
    ''' </summary>
    Public Sub RollBondService(ByVal v_dtStartDate As Date, ByRef r_sWarningMsg As String, ByVal ov_sFund As String, ByVal ov_sStock As String, ByVal ov_sMstID As String, ByVal ov_bSkipVal As Boolean) Implements IProcessingService.RollBondService
        Dim objBond As New ClassBond
        ov_sMstID = IIf(IsNothing(ov_sMstID), "%%", ov_sMstID).ToString
        objBond.RollBond(v_dtStartDate, r_sWarningMsg, ov_sFund, ov_sStock, ov_sMstID, ov_bSkipVal)
    End Sub

    ''' <summary>
    ''' Forwards the master ID to the reversal process in ClassCash.
    ''' </summary>
    Public Sub ReverseUpliftment(ByVal v_sqMasterID As String) Implements IProcessingService.ReverseUpliftment
        Dim objCash As New ClassCash
        objCash.ReverseUpliftmentProcess(v_sqMasterID)
    End Sub

    ''' <summary>
    ''' Forwards all twenty-three arguments in the same order, including both collateral and margin
    ''' tables.
    ''' </summary>
    Public Sub ReverseRepoToCshEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtPlacementDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_sHairCut As Double, ByVal RR As Boolean, ByVal DTCol As System.Data.DataTable, ByVal DTMargin As System.Data.DataTable) Implements IProcessingService.ReverseRepoToCshEvent
        Dim objCash As New ClassCash
        objCash.ReverseRepoToCshEvent(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtPlacementDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sCustodianCode, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_bBackAccDatePlace, v_bBackAccDateMature, v_bAutoSettleMaturity, v_dbInterestReceived, v_sSettleGroupOmnibus, v_sHairCut, RR, DTCol, DTMargin)
    End Sub

    ''' <summary>
    ''' Forwards thirty-six values in the same order. The exchange rate and both forward points are
    ''' Decimal, not Double, all the way through.
    ''' </summary>
    Public Sub RecreateFWDEvent(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtFixDate As Date, ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, ByVal v_sCPCode As String, ByVal v_dExRate As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_bReverse As Boolean, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, ByVal v_sValCode As String, ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As Date, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double) Implements IProcessingService.RecreateFWDEvent
        Dim objFWD As New ClassFWD
        objFWD.RecreateFWDEvent(v_sTrnID, v_sTrnCloseID, v_sTrnCode, v_sFundCode, v_dtTradeDate, v_dtSettleDate, v_dtMaturityDate, v_dtAccDate, v_dtFixDate, v_dFaceValue, v_dSettledAmt, v_sCPCode, v_dExRate, v_dFwdPointClient, v_dFwdPointBank, v_dWSRefPrice, v_dClientRefPrice, v_dSettledBnkAmt, v_dWSProfit, v_sSettCurrency, v_sStockCode, v_sCustodianCode, v_sRemarks, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sGroupID, v_bBOKeyInDeal, v_bAutoSettleMaturity, v_bReverse, v_sHedgeTagKey, v_sMasterBuyID, v_sValCode, v_sOpenRefNo, v_dtPurchaseDate, v_sRefNo, v_dCloseRefPrice)
    End Sub

    ''' <summary>
    ''' Same order as the interface. Each back-date flag is followed by its own date.
    ''' </summary>
    Public Sub RecreateCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer) Implements IProcessingService.RecreateCashEvent
        Dim objCash As New ClassCash
        objCash.RecreateCashEvent(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sCustodianCode, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_sTranIDPlacement, v_bBackAccDatePlace, v_BackAccDatePlace, v_bBackAccDateMature, v_BackAccDateMature, v_bAutoSettleMaturity, v_dbInterestReceived, v_sSettleGroupOmnibus, v_iCshAccruedValuation)
    End Sub

    ''' <summary>
    ''' Forwards to ClassCash.CreateBAEvent in the same order, ending with the BA code and the paid
    ''' amount.
    ''' </summary>
    Public Sub CreateBAEvent(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sBACode As String, ByVal v_iPaidAmount As Double) Implements IProcessingService.CreateBAEvent
        Dim objCash As New ClassCash
        objCash.CreateBAEvent(v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sCustodianCode, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_sTranIDPlacement, v_bBackAccDatePlace, v_BackAccDatePlace, v_bBackAccDateMature, v_BackAccDateMature, v_bAutoSettleMaturity, v_dbInterestReceived, v_sBACode, v_iPaidAmount)
    End Sub

    ''' <summary>
    ''' Uses ClassRadarLoan. Auto-settle defaults to False when omitted.
    ''' </summary>
    Public Sub LoanEVT(ByVal v_sEventID As String, ByVal v_sMasterID As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtValueDate As Date, ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dSCNetProceed As Decimal, ByVal v_sTrnCode As String, ByVal v_dPrincipalAmt As Decimal, ByVal v_dIntRate As Double, ByVal v_dIntAmt As Decimal, ByVal v_dPenaltyRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dExRate As Double, ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sParcelID As String, Optional ByVal ov_bAutoSettle As Boolean = False) Implements IProcessingService.LoanEVT
        Dim objLoan As New ClassRadarLoan
        objLoan.LoanEVT(v_sEventID, v_sMasterID, v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtValueDate, v_sLoanAccCode, v_sFundCode, v_dSCNetProceed, v_sTrnCode, v_dPrincipalAmt, v_dIntRate, v_dIntAmt, v_dPenaltyRate, v_dPenaltyAmt, v_dExpenses, v_dExRate, v_dtLPD, v_dtNPD, v_sCPCode, v_sRemarks, v_sParcelID, ov_bAutoSettle)
    End Sub

    ''' <summary>
    ''' The helper's order differs in one place: v_dExpRate is moved to the very end, after r_sMesg.
    ''' The other arguments keep their relative order.
    ''' </summary>
    Public Sub LNKEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_sCurrencyPair As String, ByVal v_dYTBank As Double, ByVal v_sRemarks As String, ByVal v_bReplaceMatDate As Boolean, ByVal v_bAutoSettle As Boolean, ByVal v_dStrikeRate As Double, ByVal v_dSpotRate As Double, ByVal v_dtPlaceAccDate As Date, ByVal v_dtMatAccDate As Date, ByVal v_dExpRate As Double, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, ByVal v_dLNPrice As Double, ByRef r_sMesg As String) Implements IProcessingService.LNKEvent
        Dim objLNK As New ClassLNK
        objLNK.LNKEvent(v_DT, v_sParcelID, v_sTrnCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_dtSettleDate, v_dtExpiryDate, v_sCPCode, v_sSettCur, v_sCurrencyPair, v_dYTBank, v_sRemarks, v_bReplaceMatDate, v_bAutoSettle, v_dStrikeRate, v_dSpotRate, v_dtPlaceAccDate, v_dtMatAccDate, v_dPriceMultiple, v_sUnderlyingAsset, v_iExcelBasis, v_sValCode, v_sDerType, v_dLNPrice, r_sMesg, v_dExpRate)
    End Sub

    ''' <summary>
    ''' Pass-through with warnings through r_strWarningMsg and empty-string filter defaults.
    ''' </summary>
    Public Sub IRSRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.IRSRevaluation
        Dim objIRSVal As New ClassIRSValuation
        objIRSVal.IRSRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_strWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' The cycle moves from first to last in the helper call, after the message strings and the
    ''' table.
    ''' </summary>
    Public Sub GenSpecialCshMaturity(ByVal v_iCycle As Integer, ByVal r_sMesg As String, ByVal r_sErrMsg As String, ByVal CShDT As System.Data.DataTable) Implements IProcessingService.GenSpecialCshMaturity
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.GenSpecialCshMaturity(r_sMesg, r_sErrMsg, CShDT, v_iCycle)
    End Sub

    ''' <summary>
    ''' Generates bond maturities and, unless the resulting message starts with "0", rolls the bond
    ''' from the maturity date. For example, a message "0 ..." skips the roll, while "2 ..." or an
    ''' empty message triggers it. Before the roll, a missing fund becomes "%%". The stock is passed
    ''' as given. The master ID is "%%", the warning slot is an empty string, and the last argument
    ''' is False.
    ''' </summary>
    Public Sub GenerateBndMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_dtMaturityDt As Date, ByVal v_sStock As String, ByVal v_sFund As String) Implements IProcessingService.GenerateBndMaturity
        Dim objSODEOD As New ClassSODEOD
        Dim objBond As New ClassBond
        objSODEOD.SodBndMaturity(v_iCycle, r_sMesg, r_sErrMesg, False, v_dtMaturityDt, v_sStock, v_sFund)
        If Left(r_sMesg, 1) <> "0" Then
            If IsNothing(v_sFund) Then
                v_sFund = "%%"
            End If
            objBond.RollBond(v_dtMaturityDt, "", v_sFund, v_sStock, "%%", False)
        End If
    End Sub

    ''' <summary>
    ''' Forwards to ClassFWDValuation with empty-string filter defaults.
    ''' </summary>
    Public Sub FWDRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.FWDRevaluation
        Dim objFWDVal As New ClassFWDValuation
        objFWDVal.FWDRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_strWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Appends a fixed 0 after the filters.
    ''' </summary>
    Public Sub EQTRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.EQTRevaluation
        Dim objEqtVal As New ClassEqtValuation
        objEqtVal.EQTRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_sWarningMsg, o_strFundCode, o_strStockCode, 0)
    End Sub

    ''' <summary>
    ''' Passes an empty string after the two message slots and a fixed 0 last. The optional filters,
    ''' recalc flag and row bar value pass through.
    ''' </summary>
    Public Sub EodBndValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByVal r_strMesg As String, ByVal r_strErrMesg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bRecalcInt As Boolean = False, Optional ByVal intRowBar As Integer = 0) Implements IProcessingService.EodBndValuation
        Dim objBndVal As New ClassBndValuation
        objBndVal.EodBndValuation(v_intCycle, v_intValuationType, v_dtmHstDate, r_strErrMesg, r_strErrMesg, "", o_strFundCode, o_strStockCode, o_bRecalcInt, intRowBar, 0)
    End Sub

    ''' <summary>
    ''' Same argument list and order as RecreateCashEvent, forwarded to the edit/reverse/roll
    ''' routine.
    ''' </summary>
    Public Sub EditReverseRollCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer) Implements IProcessingService.EditReverseRollCashEvent
        Dim objCash As New ClassCash
        objCash.EditReverseRollCashEvent(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sCustodianCode, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_sTranIDPlacement, v_bBackAccDatePlace, v_BackAccDatePlace, v_bBackAccDateMature, v_BackAccDateMature, v_bAutoSettleMaturity, v_dbInterestReceived, v_sSettleGroupOmnibus, v_iCshAccruedValuation)
    End Sub

    ''' <summary>
    ''' Pass-through. The warning message is ByRef even though it has a v_ prefix.
    ''' </summary>
    Public Sub DEVRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef v_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.DEVRevaluation
        Dim objDevVal As New ClassDevValuation
        objDevVal.DEVRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, v_sWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Uploads derivative deals row by row. It builds r_sStatus and r_sTrnID as "|"-joined lists
    ''' with exactly one segment per row, in row order, so callers can split them by position. Row 0
    ''' assigns rather than appends, which discards any values the caller passed in. An empty table
    ''' leaves both strings unchanged and reports 0 uploads. There is no handler, so an exception
    ''' from one row stops the rest.
    ''' </summary>
    Public Sub DevDeal(ByVal v_DT As System.Data.DataTable, ByRef r_sMsg As String, ByRef r_sStatus As String, ByRef r_sTrnID As String) Implements IProcessingService.DevDeal
        Dim objDev As New ClassDerivative
        ' Shared across rows and handed to every ExecDEVTran call. Its final value is the count
        ' reported in r_sMsg.
        Dim iSuccess As Integer = 0
        For iRow As Integer = 0 To v_DT.Rows.Count - 1
            ' A row is not executed when Upload is "Skip" or "Uploaded", or when Status is empty.
            ' DBNull.ToString gives "", so a null Status also counts as empty. Or, not OrElse, is
            ' used, so all three checks run.
            If v_DT.AsEnumerable.ElementAtOrDefault(iRow)("Upload").ToString = "Skip" Or v_DT.AsEnumerable.ElementAtOrDefault(iRow)("Upload").ToString = "Uploaded" Or v_DT.AsEnumerable.ElementAtOrDefault(iRow)("Status").ToString = "" Then
                If iRow = 0 Then
                    ' For a row that is not executed, the segment is the row's own Upload text and
                    ' qEventTrxID.
                    r_sStatus = v_DT.AsEnumerable.ElementAtOrDefault(iRow)("Upload").ToString
                    r_sTrnID = v_DT.AsEnumerable.ElementAtOrDefault(iRow)("qEventTrxID").ToString
                Else
                    r_sStatus = r_sStatus & "|" & v_DT.AsEnumerable.ElementAtOrDefault(iRow)("Upload").ToString
                    r_sTrnID = r_sTrnID & "|" & v_DT.AsEnumerable.ElementAtOrDefault(iRow)("qEventTrxID").ToString
                End If
            Else
                Dim sStatus As String = ""
                Dim sTrnID As String = ""
                ' The helper fills sStatus and sTrnID for this row. They start empty, so a helper
                ' that sets nothing adds an empty segment. For example, rows "Skip"/E1, executed
                ' (giving s2/T2), then "Uploaded"/E3 give "Skip|s2|Uploaded" and "E1|T2|E3".
                objDev.ExecDEVTran(v_DT.AsEnumerable.ElementAtOrDefault(iRow), iSuccess, sStatus, sTrnID)
                If iRow = 0 Then
                    r_sStatus = sStatus
                    r_sTrnID = sTrnID
                Else
                    r_sStatus = r_sStatus & "|" & sStatus
                    r_sTrnID = r_sTrnID & "|" & sTrnID
                End If
            End If
        Next
        ' iSuccess is formatted as is. With three rows where the helper counted one success, the
        ' message is "1 Transaction(s) Successfully Uploaded."
        r_sMsg = CStr(iSuccess) & " Transaction(s) Successfully Uploaded."
    End Sub

    ''' <summary>
    ''' Forwards to ClassDCIValuation with empty-string filter defaults.
    ''' </summary>
    Public Sub DCIRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.DCIRevaluation
        Dim objDCIVal As New ClassDCIValuation
        objDCIVal.DCIRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_sWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Pass-through. Warnings return through r_sWarningMsg.
    ''' </summary>
    Public Sub CSHRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") Implements IProcessingService.CSHRevaluation
        Dim objCshVal As New ClassCshValuation
        objCshVal.CSHRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_sWarningMsg, o_strFundCode, o_strStockCode)
    End Sub

    ''' <summary>
    ''' Forwards the recalc-interest flag, which defaults to False, after the filters.
    ''' </summary>
    Public Sub BondRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False) Implements IProcessingService.BondRevaluation
        Dim objBndVal As New ClassBndValuation
        objBndVal.BondRevaluation(v_intCycle, v_intValuationType, v_dtStartDate, v_dtEndDate, r_sWarningMsg, o_strFundCode, o_strStockCode, o_bReCalcInt)
    End Sub

    ''' <summary>
    ''' The helper takes the WS price and WS yield before the coupon dates, so the call reorders
    ''' them. An empty string and False are added at the end.
    ''' </summary>
    Public Sub BndSaveBackDatedTransactions(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTran As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date) Implements IProcessingService.BndSaveBackDatedTransactions
        Dim objRadar As New ClassRadarBond
        objRadar.SaveBackDatedTrans(v_DT, v_sStockCode, v_sTran, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dYield, v_sCPCode, v_dPrice, v_iCrossTrade, v_iTranMethod, v_sRemarks, v_dWSPrice, v_dWSYield, v_dtLCD, v_dtNCD, v_sInstructionID, v_dtMaturityDate, "", False)
    End Sub

    ''' <summary>
    ''' Shares BndBackDatedTrans with BndBackDatedTran. This variant passes the caller's v_sBNDTrnID
    ''' and True as the last two arguments. The other passes "" and False.
    ''' </summary>
    Public Sub BndBackDatedTranwithUpdateStatus(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBndBuyTrnID As String, ByVal v_dMarketValue As Double, ByVal v_dProceed As Double, ByVal v_dUnit As Double, ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String, ByVal v_sBNDTrnID As String) Implements IProcessingService.BndBackDatedTranwithUpdateStatus
        Dim objRadar As New ClassRadarBond
        objRadar.BndBackDatedTrans(v_sFundCode, v_sStockCode, v_sBndBuyTrnID, v_dMarketValue, v_dProceed, v_dUnit, v_dAccruedInt, v_sTranCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dYield, v_sCPCode, v_dPrice, v_iCrossTrade, v_iTranMethod, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_sParcID, v_dWSPrice, v_dWSProfit, v_dWSYield, v_dWSSettledValue, v_dOtherFees, v_sInstructionID, v_dtMaturityDate, v_sInvtType, v_sBNDTrnID, True)
    End Sub

    ''' <summary>
    ''' Identical to the method above except for the last two arguments: an empty transaction ID and
    ''' False.
    ''' </summary>
    Public Sub BndBackDatedTran(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBndBuyTrnID As String, ByVal v_dMarketValue As Double, ByVal v_dProceed As Double, ByVal v_dUnit As Double, ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String) Implements IProcessingService.BndBackDatedTran
        Dim objRadar As New ClassRadarBond
        objRadar.BndBackDatedTrans(v_sFundCode, v_sStockCode, v_sBndBuyTrnID, v_dMarketValue, v_dProceed, v_dUnit, v_dAccruedInt, v_sTranCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dYield, v_sCPCode, v_dPrice, v_iCrossTrade, v_iTranMethod, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_sParcID, v_dWSPrice, v_dWSProfit, v_dWSYield, v_dWSSettledValue, v_dOtherFees, v_sInstructionID, v_dtMaturityDate, v_sInvtType, "", False)
    End Sub

    ''' <summary>
    ''' Forwards the dates, error string and filters to the SODEOD RollGains routine.
    ''' </summary>
    Public Sub RollGains(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal r_RtnErr As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) Implements IProcessingService.RollGains
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.RollGains(v_dtStartDate, v_dtEndDate, r_RtnErr, v_sFundCode, v_sStockCode)
    End Sub

    ''' <summary>
    ''' The last argument is 0 when v_bFG is False or the fund is "%%", and 1 otherwise. For
    ''' example, v_bFG True with fund "F1" gives 1, and v_bFG True with "%%" gives 0. IIf returns
    ''' Object, hence the CInt.
    ''' </summary>
    Public Sub RollNAV(ByVal v_iCycle As Integer, ByVal v_dtNavDate As Date, ByVal v_sFundCode As String, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal v_bFG As Boolean) Implements IProcessingService.RollNAV
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.RollNav(v_iCycle, v_dtNavDate, v_sFundCode, r_sRtnMesg, r_sRtnErr, CInt(IIf(Not v_bFG Or v_sFundCode = "%%", 0, 1)))
    End Sub

    ''' <summary>
    ''' Same flag rule as RollNAV, but the all-funds value tested here is "ALL", not "%%". For
    ''' example, v_bFG True with fund "ALL" calls RollTB with 0.
    ''' </summary>
    Public Sub RollTrialBalance(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_bFG As Boolean) Implements IProcessingService.RollTrialBalance
        Dim objAcct As New ClassAccounting
        If Not v_bFG Or v_sFundCode = "ALL" Then
            objAcct.RollTB(v_dtStartDate, v_sFundCode, 0)
        Else
            objAcct.RollTB(v_dtStartDate, v_sFundCode, 1)
        End If
    End Sub

    ''' <summary>
    ''' Forwards the product type and filters to ClassGenRoll.Roll.
    ''' </summary>
    Public Sub RollService(ByVal v_dtStartDate As Date, ByVal v_sProdType As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String) Implements IProcessingService.RollService
        Dim objGenRoll As New ClassGenRoll
        objGenRoll.Roll(v_dtStartDate, v_sProdType, v_sFundCode, v_sStockCode, v_sMasterID)
    End Sub

    ''' <summary>
    ''' Pass-through. The two message strings are forwarded to the SODEOD correction routine.
    ''' </summary>
    Public Sub TargetEODCorrection(ByVal v_iCycle As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal r_sMesg As String, ByVal r_sErrMesg As String) Implements IProcessingService.TargetEODCorrection
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.TargetEODCorrection(v_iCycle, v_sFundCode, v_sStockCode, v_sProductType, r_sMesg, r_sErrMesg)
    End Sub

    ''' <summary>
    ''' Runs the sp_UpdateAccType adapter's GetData for its effect on the database. The returned
    ''' table is not kept.
    ''' </summary>
    Public Sub UpdateAssetCode(ByVal v_StockCode As String, ByVal dt_StartDate As Date, ByVal dt_EndDate As Date, ByVal v_FundCode As String, ByVal v_AssetCode As String, ByVal v_KeyInBy As String) Implements IProcessingService.UpdateAssetCode
        Dim daUpdateAccType As New DsProGenBoTableAdapters.sp_UpdateAccTypeTableAdapter
        daUpdateAccType.Connection = FendarenCommon.GetConnection
        daUpdateAccType.GetData(v_StockCode, dt_StartDate, dt_EndDate, v_FundCode, v_AssetCode, v_KeyInBy)
    End Sub

    ''' <summary>
    ''' Forwards the fund and start date to ClassShadowPortfolio.
    ''' </summary>
    Public Sub GenerateCurrencyShadow(ByVal v_FundCode As String, ByVal v_dtStartDate As Date) Implements IProcessingService.GenerateCurrencyShadow
        Dim objShadow As New ClassShadowPortfolio
        objShadow.CreateCurrencyShadowPortfolio(v_FundCode, v_dtStartDate)
    End Sub

    ''' <summary>
    ''' Warnings return through r_sWarningMsg.
    ''' </summary>
    Public Sub RollCashFXAvgCost(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByRef r_sWarningMsg As String) Implements IProcessingService.RollCashFXAvgCost
        Dim objAcct As New ClassAccounting
        objAcct.RollCashFXAvgCost(v_dtStartDate, v_sFundCode, r_sWarningMsg)
    End Sub

    ''' <summary>
    ''' Adds three -1 values, False and "%%" between the dates and the record count. The
    ''' post-journal flag goes last, and r_iRec receives the count.
    ''' </summary>
    Public Sub GenFundAcrrualFee(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_bPostJou As Boolean, ByRef r_iRec As Integer) Implements IProcessingService.GenFundAcrrualFee
        Dim objAcct As New ClassAccounting
        objAcct.CalcNPostAccrualFee(v_sFundGrpCode, v_dtStartDate, v_dtEndDate, -1, -1, -1, False, "%%", r_iRec, v_bPostJou)
    End Sub

    ''' <summary>
    ''' Returns the helper's result. On an exception it logs and falls through to the default False.
    ''' </summary>
    Public Function RollGLCode(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As Boolean Implements IProcessingService.RollGLCode
        Try
            Dim objAcct As New ClassAccounting
            Return objAcct.RollGLCode(v_sFundGrpCode, v_dtStartDate, v_dtEndDate)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "RollGLCode")
        End Try
    End Function

    ''' <summary>
    ''' The pending, done and failed counts and the message come back through the ByRef arguments.
    ''' </summary>
    Public Sub TranProcessing(ByVal v_sProdType As String, ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String) Implements IProcessingService.TranProcessing
        Dim objSODEOD As New ClassSODEOD
        objSODEOD.TranProcessing(v_sProdType, v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
    End Sub

    ''' <summary>
    ''' The valuation date arrives as a String. The flag picks the single-class or the multi-class
    ''' close, and both get the same four inputs plus the message.
    ''' </summary>
    Public Sub CloseUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundCode As String, ByVal v_bIgnoreDeleteManJouWarning As Boolean, ByVal v_sBarRow As String, ByVal v_dtDatePick As Date, ByVal v_bMultiClassUP As Boolean, ByRef v_sMsg As String) Implements IProcessingService.CloseUnitPricing
        Dim objUP As New ClassUnitPricing
        If Not v_bMultiClassUP Then
            objUP.CloseUnitPricing(v_dtValDate, v_sFundCode, v_bIgnoreDeleteManJouWarning, v_sBarRow, v_sMsg)
        Else
            objUP.CloseMCUnitPricing(v_dtValDate, v_sFundCode, v_bIgnoreDeleteManJouWarning, v_sBarRow, v_sMsg)
        End If
    End Sub

    ''' <summary>
    ''' Returns the helper's Boolean with no handler.
    ''' </summary>
    Public Function GenPMEOMFeeAccrual(ByVal v_sFundGrpCode As String, ByVal v_dtValueDate As Date, ByVal v_iPostjournal As Integer, ByVal v_sWDLType As String, ByVal v_dtWDLhNoticeDate As Date, ByVal v_dPartialWDLAmt As Double) As Boolean Implements IProcessingService.GenPMEOMFeeAccrual
        Dim objAcct As New ClassAccounting
        Return objAcct.GenPMEOMFeeAccrual(v_sFundGrpCode, v_dtValueDate, v_iPostjournal, v_sWDLType, v_dtWDLhNoticeDate, v_dPartialWDLAmt)
    End Function

    ''' <summary>
    ''' Pass-through to ClassAgency.MonthEndExecution. Warnings return through r_sWarningMsg.
    ''' </summary>
    Public Sub AgencyMonthEndExecution(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, ByVal v_dtCloseDate As Date, ByVal v_dtLastCloseDate As Date, ByRef r_sWarningMsg As String) Implements IProcessingService.AgencyMonthEndExecution
        Dim objAgency As New ClassAgency
        objAgency.MonthEndExecution(v_sRootScript, v_iSeq, v_dtCloseDate, v_dtLastCloseDate, r_sWarningMsg)
    End Sub

    ''' <summary>
    ''' Loads the agency closing-date history rows that GetDataByDate returns for the start date. It
    ''' then regenerates agent account history once per row, in table order, using that row's
    ''' ClosingDate. Agent comes before fund in the helper call. With no rows, nothing is
    ''' regenerated.
    ''' </summary>
    Public Sub AgencyMonthEndRecalc(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String, ByVal v_bAgentAcc As Boolean, ByVal v_bAgentOvr As Boolean, ByVal v_bAgentTrailer As Boolean, ByVal v_bAgentPmt As Boolean) Implements IProcessingService.AgencyMonthEndRecalc
        Dim objAgency As New ClassAgency
        Dim daClosingDate As New DsProAgyBoTableAdapters._AgencyClosingDateHstTableAdapter
        daClosingDate.Connection = FendarenCommon.GetConnection
        Dim dtClosingDate As New DsProAgyBo._AgencyClosingDateHstDataTable
        dtClosingDate = daClosingDate.GetDataByDate(v_dtStartDate)
        For Each drClosingDate As DsProAgyBo._AgencyClosingDateHstRow In dtClosingDate
            objAgency.GenerateAgentAccountHst(drClosingDate.ClosingDate, v_sAgent, v_sFund, v_bAgentAcc, v_bAgentOvr, v_bAgentTrailer, v_bAgentPmt)
        Next
    End Sub

    ''' <summary>
    ''' The stored-procedure adapter takes fund, agent, start and end, which is a different order
    ''' from this method's parameters. The message uses TotRecords from the first returned row only.
    ''' For example, TotRecords 12 gives "12 Record(s) Processed!", and an empty result gives "0
    ''' Record(s) Processed!".
    ''' </summary>
    Public Sub AgencyRecalcAgentBaseComm(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String) Implements IProcessingService.AgencyRecalcAgentBaseComm
        Dim daReCalc As New DsProAgyBoTableAdapters.spReCalcAgentBaseCommTrnTableAdapter
        daReCalc.Connection = FendarenCommon.GetConnection
        Dim dtReCalc As New DsProAgyBo.spReCalcAgentBaseCommTrnDataTable
        dtReCalc = daReCalc.GetData(v_sFund, v_sAgent, v_dtStartDate, v_dtEndDate)
        If dtReCalc.Rows.Count > 0 Then
            r_sMsg = CStr(dtReCalc(0).TotRecords) & " Record(s) Processed!"
        Else
            r_sMsg = "0 Record(s) Processed!"
        End If
    End Sub

#End Region

End Class

End Namespace
