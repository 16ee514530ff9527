' Runs the start-of-day and end-of-day batch steps for valuation and product transaction
' processing. GetSODEODCycle reads a script's sequence number for a cycle, RevaluationCheck uses
' it to choose which product valuation script to check, and TranProcessing routes each product
' type to its own processor. For cash, the fund-level auto capital batch can run first, inside one
' TransactionScope. The equity processor checks each pending trade against the business date, runs
' it, saves its status row by row, and then writes summary counts to BoDORDAVIOProcessLog.
Imports System.ServiceModel
Imports System.Transactions
Imports ValmeLor
Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Read only by TranProcessing and compared case-insensitively with "TRUE". For the CSH product
    ''' on cycle 0, it decides whether BatchAutoCapTrnForFoCshBankDetail runs before CSHTrnProcess.
    ''' </summary>
    Public bAutoCapInjWith As String


    ''' <summary>
    ''' When True, EQTTrnProcess replaces each trade's ExchgRateSF with a looked-up rate before the
    ''' trade is executed.
    ''' </summary>
    Private bOverwriteExchgRate As Boolean
#Region "Get SOD/EOD Related Function "
    ''' <summary>
    ''' Returns the sequence number of v_sScriptID for the given cycle through r_iSeqNum. Any read
    ''' failure is rethrown with " - GetSODEODCycle " appended to the message, so a True result is
    ''' the only normal outcome.
    ''' </summary>
    Public Function GetSODEODCycle(ByVal v_sScriptID As String, ByVal v_iCycle As Integer, ByRef r_iSeqNum As Integer, ByRef r_sErrMesg As String) As Boolean
        Dim da As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter()
        Dim dt As New dsSDFSODEOD.BoAAASODEODSdfDataTable()

        ' Cycles other than 0 and 1 match neither test below, so the caller gets -1.
        Dim iSeqNum As Integer = -1
        Dim bRc As Boolean = False

        Try
            da.Connection = GetConnection()
            dt = da.GetDataByqScriptID(v_sScriptID)

            ' An unknown script ID returns no rows and is treated as a read failure, so dt(0)
            ' below always has a row to index.
            If dt.Rows.Count = 0 Then Throw New Exception("Unable to Read from BoAAASODEODSdf, please Contact System Administrator")
        Catch ex As Exception
            Throw New Exception(ex.Message & " - GetSODEODCycle ")
        End Try

        ' Cycle 0 reads Sequence1 and cycle 1 reads Sequence2, both from the first row returned
        ' for the script.
        If v_iCycle = 0 Then iSeqNum = dt(0).Sequence1
        If v_iCycle = 1 Then iSeqNum = dt(0).Sequence2

        r_iSeqNum = iSeqNum
        bRc = True
        Return bRc

    End Function

#End Region

#Region "Valuation related function"

    ''' <summary>
    ''' Archives master records for the cycle, fund and stock, and reports the count in r_sMesg.
    ''' With 42 records archived, r_sMesg reads "100% Completed - 42 Records archived during Archive
    ''' Valuation".
    ''' </summary>
    Public Function EodArchValuation(v_iCycle As Integer, v_sFundCode As String, v_sStockCode As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim cMaster As New ClassMaster
        Dim iRecordCount As Integer = 0

        ' A negative count from ArchiveMstRec means failure. Zero still counts as success.
        iRecordCount = cMaster.ArchiveMstRec(v_iCycle, v_sFundCode, v_sStockCode)
        If iRecordCount < 0 Then
            r_sErrMesg = "Archive Master failed"
            Return False
        End If

        r_sMesg = "100% Completed - " & iRecordCount.ToString() & " Records archived during Archive Valuation"
        Return True

    End Function

    ''' <summary>
    ''' Picks the valuation script with the lowest sequence number among the pipe-separated product
    ''' types, then checks or advances it with ChkUpdCycleSeq. A result of 2 raises an error. Any
    ''' value other than 1, 2 or 3 returns True without a second call.
    ''' </summary>
    Public Function RevaluationCheck(ByVal v_iCycle As Integer, ByVal v_sProdType As String) As Boolean

        ' A trailing or doubled pipe produces empty entries, which the loop skips. "EQT|BND|"
        ' gives "EQT", "BND" and "".
        Dim arr_sProdType() As String = v_sProdType.Split("|"c)
        Dim sScriptID As String = ""
        Dim sErrMesg As String = ""

        Dim iSeqNum As Integer = 0
        ' Starts at 100, so a product whose sequence is above 100 can never be chosen. If every
        ' product is above 100, sScriptID stays empty and the exception below is thrown.
        Dim iLastSeq As Integer = 100
        For Each ProdType As String In arr_sProdType
            If Len(ProdType) <= 0 Then Continue For
            GetSODEODCycle("EOD" & ProdType & "Valuation", v_iCycle, iSeqNum, "")
            ' Example: EQT at 5, then BND at 3. iLastSeq goes 100 to 5 (EQT chosen), then 5 to 3
            ' (BND chosen), so the script is "EODBNDValuation". On a tie, the later product wins
            ' because equality reassigns sScriptID.
            iLastSeq = Math.Min(iLastSeq, iSeqNum)
            If iLastSeq = iSeqNum Then
                sScriptID = "EOD" & ProdType & "Valuation"
            End If
        Next
        If Len(sScriptID) = 0 Then
            Throw New Exception("Revaluation failed - Unidentified script - RevaluationCheck()")
        End If

        ' The first call passes False flags and only reads the status. Results 1 and 3 lead to a
        ' second call with both flags True for the same script.
        Select Case ChkUpdCycleSeq(v_iCycle, sScriptID, False, "", False)
            Case 1, 3
                ChkUpdCycleSeq(v_iCycle, sScriptID, True, "", True)
            Case 2
                Throw New Exception("Not in Valuation Sequence - RevaluationCheck()")
        End Select

        Return True
    End Function

#End Region


    ''' <summary>
    ''' Dispatches on the product code, ignoring case. Unknown codes do nothing. The counters and
    ''' r_sMsg are passed through by reference and are not reset here, so the caller's starting
    ''' values carry into the processors.
    ''' </summary>
    Public Sub TranProcessing(ByVal v_sProdType As String, ByVal v_iCycle As Integer,
                             ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String)

        Select Case UCase(v_sProdType)
            Case "EQT"
                EQTTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "BND"
                BNDTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "CSH"
                ' Auto capital runs only on cycle 0, and before CSHTrnProcess, so cash processing
                ' in the same call sees the rows it has just flagged.
                If UCase(bAutoCapInjWith) = "TRUE" Then
                    If v_iCycle = 0 Then
                        BatchAutoCapTrnForFoCshBankDetail(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
                    End If
                End If
                CSHTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "LNK"
                LNKTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "FRX"
                FRXTrnProcess(v_iCycle, v_sProdType, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "FWD"
                FWDTrnProcess(v_iCycle, v_sProdType, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "UTF"
                UTFTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
            Case "DORDAVIO"
                ' The DORDAVIO conversion on the equity adapter runs before DORDAVIOTrnProcess for the same
                ' cycle.
                Dim DsEqtTA As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
                DsEqtTA.Connection = GetConnection()
                DsEqtTA.FoEqtToFoDORDAVIOTransactionTrn(v_iCycle)
                DORDAVIOTrnProcess(v_iCycle, r_iPend, r_iDone, r_iFailed, r_sMsg)
        End Select

    End Sub

#Region "Batch Auto Capital Transaction driver at Fund Level "

    ''' <summary>
    ''' Creates one capital injection per fund bank-detail row that has a non-zero CapitalInOut and
    ''' UploadedFlag "F". Funds flagged as UT are skipped. Each row's flag and key-in fields, plus
    ''' one log row per attempt, are saved under a single TransactionScope.
    ''' </summary>
    Private Sub BatchAutoCapTrnForFoCshBankDetail(ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String)

        Dim sSource As String = ""          ' Object id to be parse to capital and gl

        Dim clCapital As New ClassCapital

        Dim iTrnID As Object       ' Get from capital driver
        Dim iBatchCapTrnID As Integer = 0

        Dim sDescription As String = ""          'Generate for each transaction
        Dim sProcessDescription As String           'sDes for process table

        Dim FoCshBankDetailDataTable As New DsProCshFo._FoCshBankDetailDataTable
        Dim FoCshBankDetailTA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        Dim BoDORDAVIOProcessLogDataTable As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim drBoDORDAVIOProcessLog As dsClSecurity.BoDORDAVIOProcessLogRow


        Dim dCapitalInOut As Double

        Dim dtSystemDate As DateTime


        Dim i As Object
        Dim iLoopLimit As Object

        ' The "%%" arguments to GetDataByFundCode_CurrencyCode load rows for every fund and
        ' currency. Filtering on UploadedFlag is done inside the loop instead.
        FoCshBankDetailTA.Connection = GetConnection()
        'Please don't use getdatabyUploadedFlag()
        FoCshBankDetailDataTable = FoCshBankDetailTA.GetDataByFundCode_CurrencyCode("%%", "%%")

        dtSystemDate = G_dtSysNow()

        ' The bank-detail update and the log update happen inside this scope. If an exception
        ' escapes before Complete, disposing the scope abandons the transaction.
        Using BatchCapTrnTS As New TransactionScope
            iLoopLimit = FoCshBankDetailDataTable.Rows.Count - 1
            ' Done and failed counts restart at zero, but r_iPend is left as the caller passed it.
            r_iDone = 0
            r_iFailed = 0

            For i = 0 To iLoopLimit

                ' Class Row of fobankdetail 
                Dim drFoCshBankDetailRow As DsProCshFo._FoCshBankDetailRow = FoCshBankDetailDataTable(i)
                GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

                ' The extra " AND UTFlag =1" filter makes a non-zero result mean the fund is a UT
                ' fund. Those rows get no capital transaction.
                Dim bUTFlag As Integer = GetDesc("UTFlag", "aaDORDAVIOFundSdf", "qFundCode", drFoCshBankDetailRow.qFundCode, " AND UTFlag =1")

                If bUTFlag = 0 Then

                    ' Only rows still at "F" are processed. They move to "T" or "X" below, so the
                    ' same row is not picked up again on a later run.
                    If drFoCshBankDetailRow.CapitalInOut <> 0 And drFoCshBankDetailRow.UploadedFlag = "F" Then

                        iBatchCapTrnID += 1


                        Dim sCurr As String = GetFundCurrency(FoCshBankDetailDataTable(i).qFundCode)
                        Dim sBank As String = GetFundDefaultedBankForAutoCapitalProcess(GetPaymetEntity(FoCshBankDetailDataTable(i).qFundCode, sCurr), sCurr)
                        Dim dTranAmt As Double

                        Dim sTranType As String


                        ' The sign selects the transaction type. For example, CapitalInOut
                        ' -1234.567 gives "CN" and a dTranAmt of -1234.57, while a positive value
                        ' gives "CR".
                        If FoCshBankDetailDataTable(i).CapitalInOut > 0 Then
                            dTranAmt = Math.Abs(Math.Round(FoCshBankDetailDataTable(i).CapitalInOut, 2))
                            sTranType = "CR"
                        Else
                            dTranAmt = (-1) * Math.Abs(Math.Round(FoCshBankDetailDataTable(i).CapitalInOut, 2))
                            sTranType = "CN"
                        End If

                        Try
                            ' The signed CapitalInOut itself is passed as the amount. All three
                            ' dates are the business date for offset (0, 0).
                            clCapital.CapitalInjectionDriver(FoCshBankDetailDataTable(i).qFundCode,
                                                    "CAP*" & sCurr,
                                                    sBank,
                                                    "DF",
                                                    FoCshBankDetailDataTable(i).CapitalInOut,
                                                    GetBoBizDate(0, 0),
                                                    GetBoBizDate(0, 0),
                                                    GetBoBizDate(0, 0),
                                                    "CAPT",
                                                    sTranType,
                                                    iTrnID,
                                                    sDescription,
                                                    0, "", False)
                            ' A driver failure does not stop the batch. It only marks this row
                            ' "X", counts it as failed and records the message for the log.
                            drFoCshBankDetailRow.UploadedFlag = "T"
                            r_iDone += 1
                            sProcessDescription = "Batch Capital Trn at Fund - " & FoCshBankDetailDataTable(i).qFundCode & " - OK"
                        Catch ex As Exception
                            drFoCshBankDetailRow.UploadedFlag = "X"
                            r_iFailed += 1
                            sProcessDescription = "Batch Capital Trn Error at Fund - " & FoCshBankDetailDataTable(i).qFundCode & "-" & ex.Message
                        End Try

                        ' Key-in date and user are stamped whether or not the injection succeeded.
                        drFoCshBankDetailRow.KeyInDate = dtSystemDate
                        ' ServiceSecurityContext.Current is only set inside a WCF operation with a
                        ' security context. Elsewhere this line throws, and the whole scope is
                        ' abandoned.
                        drFoCshBankDetailRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                        ' One Information log row per attempted fund. All of them are saved
                        ' together after the loop.
                        drBoDORDAVIOProcessLog = BoDORDAVIOProcessLogDataTable.NewBoDORDAVIOProcessLogRow
                        drBoDORDAVIOProcessLog.ProcessDate = dtSystemDate
                        drBoDORDAVIOProcessLog.Source = "UCRPTRANPROCESS"
                        drBoDORDAVIOProcessLog.Type = e_LogType.Information
                        drBoDORDAVIOProcessLog.Description = sProcessDescription
                        drBoDORDAVIOProcessLog.ProcessID = "ExecuteCshProcess"
                        drBoDORDAVIOProcessLog.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        BoDORDAVIOProcessLogDataTable.Rows.Add(drBoDORDAVIOProcessLog)
                    End If

                End If

                drFoCshBankDetailRow = Nothing
                ' Concatenating Nothing in Visual Basic gives an empty string. A line break is
                ' added once the message is non-empty.
                r_sMsg = r_sMsg & sProcessDescription
                If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf


            Next
            ' Writes the changed UploadedFlag, KeyInDate and KeyInBy values for all rows in one
            ' call, inside the same scope as the log insert that follows.
            FoCshBankDetailTA.Update(FoCshBankDetailDataTable)
            If BoDORDAVIOProcessLogDataTable.Rows.Count > 0 Then
                Dim taBoDORDAVIOProcessLog As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
                taBoDORDAVIOProcessLog.Connection = GetConnection()
                taBoDORDAVIOProcessLog.Update(BoDORDAVIOProcessLogDataTable)
            End If
            'complete
            BatchCapTrnTS.Complete()
        End Using
    End Sub

#End Region


    ''' <summary>
    ''' Processes front-office equity trades for the cycle's business date. Each row is re-read by
    ''' its ID, and that single-row table holds its status and error and is saved straight away. So
    ''' rows finished before an exception keep their saved state, with no enclosing transaction.
    ''' </summary>
    Private Function EQTTrnProcess(ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, _
                               ByRef r_iFailed As Integer, ByRef r_sMsg As String) As Boolean

        Dim bRc As Boolean = False

        ' Trades must match this cycle's business date exactly. Earlier and later trade dates are
        ' held back below.
        Dim dtBoBizDate As DateTime = GetBoBizDate(v_iCycle, 0)

        Dim FoEqtPositionTrnDataTable As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim FoEqtPositionTrnTA As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter

        FoEqtPositionTrnTA.Connection = GetConnection()

        Dim dStockCurrRate As Double

        ' Company rounding settings read once and passed to every ExecuteEqtTran call.
        Dim iRoundOption As Integer = GetSetting(g_CompanyID, "RoundOption")
        Dim iRoundDecPoint As Integer = GetSetting(g_CompanyID, "RoundDecPoint")

        Dim dDerivedFxRate As Double

        Dim clEQT As New ClassEquity
        Dim cl As New ClassFX

        ' Loads rows whose Uploaded status is in the pipe list, so rows already marked "X" are
        ' retried on every run.
        FoEqtPositionTrnDataTable = FoEqtPositionTrnTA.GetDataByUploadedNStockCycle("X|F|BF|OK", v_iCycle, dtBoBizDate)

        Dim dtSystemDateTime As DateTime = G_dtSysNow()

        Dim sLog As String

        For idx As Integer = 0 To FoEqtPositionTrnDataTable.Rows.Count - 1
            ' Get Row structure of EquityTrn
            Dim drTrn As DsProEqtFo.FoEqtPositionTrnRow = FoEqtPositionTrnDataTable(idx)
            ' A fresh adapter and connection for each row. Status changes go to this single-row
            ' copy, not to FoEqtPositionTrnDataTable.
            Dim reqDataTable As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim reqDataTableTa As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter

            reqDataTableTa.Connection = GetConnection()


            reqDataTable = reqDataTableTa.GetDataByqStkTrnID(drTrn.qStkTrnID)

            ' check error here
            If bCheckErrFundStock(drTrn.qStockCode, drTrn.qFundCode, False) = True Then

                ' A date mismatch counts as pending, not failed, but still sets Uploaded to "X".
                ' The per-row log below is written only for "X" rows.
                If drTrn.TradeDate <> dtBoBizDate Then
                    If drTrn.TradeDate < dtBoBizDate Then
                        reqDataTable(0).ErrDesc = "Back Dated transaction (" & drTrn.TradeDate & ")"
                    End If
                    If drTrn.TradeDate > dtBoBizDate Then
                        reqDataTable(0).ErrDesc = "Future transaction date (" & drTrn.TradeDate & ")"
                    End If
                    reqDataTable(0).Uploaded = "X"
                    r_iPend += 1
                    sLog = drTrn.qStkTrnID & " - " & reqDataTable(0).ErrDesc
                Else
                    Try
                        If bOverwriteExchgRate = True Then
                            ' The rate is rounded to 12 decimals, away from zero. The direction
                            ' argument is 1 for trade code "SP" and 2 for every other code.
                            drTrn.ExchgRateSF = Math.Round(GetExchgRate(drTrn.TradeDate,
                                                               GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", drTrn.qFundCode, ""),
                                                               GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", drTrn.qStockCode, ""),
                                                               IIf(drTrn.qTrnCode = "SP", 1, 2), "T", 1, sLog, sLog, GetFundFxSource(drTrn.qFundCode)), 12, MidpointRounding.AwayFromZero)
                        End If

                        ' Uses drTrn, which holds the rate just overwritten, so the new rate takes
                        ' effect without the row being saved first.
                        clEQT.ExecuteEqtTran(drTrn.qStkTrnID,
                                             drTrn.qTrnCode,
                                             drTrn.qFundCode,
                                             drTrn.qStockCode,
                                             drTrn.TradeDate,
                                             drTrn.ExchgRateSF,
                                             drTrn.AlloQty,
                                             drTrn.NetProceed,
                                             drTrn.qCPCode,
                                             drTrn.BrokerageFee,
                                             drTrn.ClearingFee,
                                             drTrn.StampDuty,
                                             drTrn.OtherFee,
                                             drTrn.GSTRevCharge,
                                             drTrn.CustodianCode,
                                             0,
                                             drTrn.SettleDate,
                                             drTrn.MarriedDeal,
                                             drTrn.AlloPrice,
                                             "", drTrn.DealerKeyInDate, drTrn.DealerKeyInBy, False, dtBoBizDate,
                                             1,
                                             "", "", "", 0, 0, 0, 0, "", g_dtDefaultDate, iRoundOption, iRoundDecPoint, 0, False, drTrn.WSPrice,
                                             drTrn.WSProfit, drTrn.WSSettledValue, drTrn.VAT, drTrn.VATF, drTrn.SalesTax, drTrn.TransactionLevy,
                                             0, 0, g_dtDefaultDate, "", 0, "")
                        ' Marked "T" right after ExecuteEqtTran, before the optional FX step, so
                        ' an FX failure leaves the trade counted as done.
                        reqDataTable(0).Uploaded = "T"
                        r_iDone = r_iDone + 1
                        sLog = drTrn.qStkTrnID & " - OK"

                        ' r_iDone is already counted at this point, so an exception from
                        ' FOEQTAutoFRXTrn is recorded on the row, which stays "T" because
                        ' ExecuteEqtTran has run.
                        If drTrn.FXRate <> 1 Then
                            Try
                                cl.FOEQTAutoFRXTrn(drTrn.qFundCode, drTrn.TradeDate, drTrn.SettCurrency, drTrn.FXCurrency, drTrn.FXNetProceed, drTrn.NetProceed, drTrn.FXRate, drTrn.qTrnCode)
                                sLog = sLog & Environment.NewLine & "FX Tran created - " & drTrn.FXCurrency
                            Catch fxEx As Exception
                                reqDataTable(0).ErrDesc = fxEx.Message
                                sLog = drTrn.qStkTrnID & " - OK" & Environment.NewLine & "FX Tran failed - " & drTrn.FXCurrency & " - " & fxEx.Message
                            End Try
                        End If

                    Catch ex As Exception
                        ' Failures from the rate lookup or ExecuteEqtTran end up here: the row
                        ' becomes "X" and counts as failed, and the batch moves on to the next
                        ' row.
                        reqDataTable(0).ErrDesc = ex.Message
                        reqDataTable(0).Uploaded = "X"
                        r_iFailed = r_iFailed + 1
                        sLog = drTrn.qStkTrnID & " - " & reqDataTable(0).ErrDesc
                    End Try

                End If

            Else
                ' one Error Occur , Don't proceed.
                reqDataTable(0).Uploaded = "X"
                ' Rows that fail the fund and stock check are never executed and count as failed,
                ' not pending.
                reqDataTable(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed = r_iFailed + 1
                sLog = drTrn.qStkTrnID & " - " & reqDataTable(0).ErrDesc
            End If

            ' send to update 
            reqDataTable(0).KeyInDate = dtSystemDateTime
            ' Stamped on every row, whatever the outcome, just before the single-row update.
            reqDataTable(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name


            'Progress Logging 

            Dim dtProcessLogger As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim taProcessLogger As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

            taProcessLogger.Connection = GetConnection()

            ' Successful rows get no per-row log entry here. They show up only in r_sMsg and in
            ' the summary count.
            If reqDataTable(0).Uploaded = "X" Then
                Dim newProcessRow As dsClSecurity.BoDORDAVIOProcessLogRow
                newProcessRow = dtProcessLogger.NewBoDORDAVIOProcessLogRow
                newProcessRow.ProcessDate = dtSystemDateTime
                newProcessRow.Source = "UCRPTRANPROCESS"
                newProcessRow.Type = e_LogType.Information
                newProcessRow.Description = sLog
                newProcessRow.ProcessID = "ExecuteEqtProcess"
                newProcessRow.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                dtProcessLogger.Rows.Add(newProcessRow)
            End If


            ' Each row is saved as soon as it is processed, so a later exception does not undo the
            ' rows already saved.
            reqDataTableTa.Update(reqDataTable)

            'Process Log 
            If dtProcessLogger.Rows.Count > 0 Then
                taProcessLogger.Update(dtProcessLogger)
            End If

            drTrn = Nothing

            ' One log line per trade is appended to the caller's message, each ending in a line
            ' break.
            r_sMsg = r_sMsg & sLog
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf
        Next

        ' Insert Data '

        ' This insert record to BoDORDAVIOProcessLog so that the information can be captured.

        Dim dtProcessDateTime As DateTime = G_dtSysNow()

        ' Summary log rows written after the loop, from the final counter values.
        Dim dtProcessLog As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim taProcessLog As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

        taProcessLog.Connection = GetConnection()

        ' Builds up to four summary rows: failed, pending, done and total loaded. A row is added
        ' only when its count is above zero.
        For idx As Integer = 1 To 4

            Dim newProcessRow As dsClSecurity.BoDORDAVIOProcessLogRow
            newProcessRow = dtProcessLog.NewBoDORDAVIOProcessLogRow
            Dim bProcess As Boolean = False

            With newProcessRow
                .ProcessDate = dtProcessDateTime
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteEqtProcess"
                .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                ' Because the counters are ByRef and never reset here, the failed, pending and
                ' done figures include any amounts the caller passed in.
                Select Case idx
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed
                        If r_iFailed > 0 Then
                            bProcess = True
                        End If
                    Case 2
                        .Description = "Require Approval       - " & r_iPend
                        If r_iPend > 0 Then
                            bProcess = True
                        End If
                    Case 3
                        .Description = "Successful Record       - " & r_iDone
                        If r_iDone > 0 Then
                            bProcess = True
                        End If
                    Case 4
                        .Description = "Equity Front Office Total       - " & FoEqtPositionTrnDataTable.Rows.Count
                        If FoEqtPositionTrnDataTable.Rows.Count > 0 Then
                            bProcess = True
                        End If
                End Select
            End With
            ' Rows left unadded are discarded, so an empty run writes no summary at all.
            If bProcess Then
                dtProcessLog.Rows.Add(newProcessRow)
            End If
        Next

        If dtProcessLog.Rows.Count > 0 Then
            taProcessLog.Update(dtProcessLog)
        End If

        ' Returns True whenever the loop finishes. Per-trade failures are reported only through
        ' the counters, the messages and the log.
        bRc = True
        EQTTrnProcess = bRc

    End Function

End Class
End Namespace
