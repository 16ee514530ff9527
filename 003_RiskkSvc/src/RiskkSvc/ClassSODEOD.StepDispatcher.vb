' Runs one named start-of-day, end-of-day or transaction-processing step for a cycle and reports
' its outcome through a Boolean result and by-reference message, error and warning strings.
' ExecFunction opens a serializable transaction scope, optionally checks the step against the
' cycle's update sequence, dispatches on the upper-cased step name to a helper routine or
' valuation, accounting, capital or integration class, and then records the step in the sequence.
' Most steps commit through the scope. The bulk transaction-processing steps dispose it first and
' run outside it. Any exception is turned into an error message and a False result.
Imports ValmeLor.FendarenCommon
Imports ValmeLor.FendarenUtility
Imports ValmeLor.Struct
Imports System.Data.SqlClient
Imports System.Data
Imports System.Math
Imports System.Transactions
Imports System.Net.Mail
Imports ValmeLor.FendarenAudit
Imports CrystalDecisions.CrystalReports.Engine
Imports ValmeLor
Imports ValmeLor.ClassReportBuilder
Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Returns True only when the dispatched step reports success. r_sRtnErr is by reference, and
    ''' its incoming value counts: a non-empty value on entry blocks the sequence update after the
    ''' step, just as an error set by the step does. An unrecognised name matches no case, so the
    ''' result stays False and no message is set.
    ''' </summary>
    Public Function ExecFunction(ByVal v_sFunctionName As String, ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByVal bSkip As Boolean, Optional ByVal v_bCheckUpdSeq As Boolean = True, Optional ByVal v_iAdHocSODEODFlag As Integer = 0, Optional ByRef r_sSODEODExp As String = "") As Boolean
        Try
            Dim blnSODOK As Boolean = False
            Dim bValueChecking As Object
            Dim oEOMMsg As Object
            ' A serializable isolation level with a ten-minute timeout applies to everything run
            ' inside the scope. TransactionScopeOption.Required joins a caller's ambient
            ' transaction if there is one, otherwise it starts a new one. Steps that can outlast
            ' the timeout dispose the scope rather than run under it.
            Dim transOptions As New TransactionOptions()
            Dim t As TimeSpan = New TimeSpan(0, 10, 0)
            transOptions.IsolationLevel = Transactions.IsolationLevel.Serializable
            transOptions.Timeout = t
            Using transScope As New TransactionScope(TransactionScopeOption.Required, transOptions)
                ' 3 is the value used when no sequence check is requested, and it is the only
                ' value that leads to the sequence update after the step.
                Dim iChk As Integer = 3

                If v_bCheckUpdSeq Then
                    ' Reject if it is a lower or invalid Seq. No.
                    iChk = ChkUpdCycleSeq(v_iCycle, v_sFunctionName, False, r_sRtnMesg, False)
                End If

                ' Codes 0 and 2 end the call with the check's message copied into the error. The
                ' early Return leaves the scope without Complete, so anything done inside it is
                ' rolled back when the Using block disposes it.
                If iChk = 0 Or iChk = 2 Then
                    r_sRtnErr = r_sRtnMesg
                    Return False
                End If

                ' If Changing Cycle, but data NOT yet set for the Incoming Cycle (i.e., first-time EOD), then use Cycle 1 (which has valid data).
                If iChk = 1 Then
                    ' Replacing the name with "1" routes the call to the no-op case below. Because
                    ' iChk is 1 and not 3, the sequence is not updated afterwards.
                    v_sFunctionName = "1"
                End If

                ' Step names match regardless of case. Each step name is handled by exactly one
                ' case.
                Select Case UCase(v_sFunctionName)

                    '------------------------------------------------------
                    '---------------------- SOD ---------------------------
                    '------------------------------------------------------
                    Case "1"
                        r_sRtnMesg = "100% Completed"
                        blnSODOK = True

                    Case "SODCHECKFRONTALLPOS"
                        ' bSkip is passed through so the check can be bypassed by the caller's
                        ' choice.
                        blnSODOK = CheckFrontAllPos(v_iCycle, bSkip, r_sRtnMesg, r_sRtnErr)

                    Case "SODCHNGBIZDAY"
                        blnSODOK = SodChangeBizDay(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        ' VB's And does not short-circuit, so UpdateFinYr runs even when the
                        ' business-day change fails. Its message overwrites the one from
                        ' SodChangeBizDay.
                        blnSODOK = blnSODOK And UpdateFinYr(r_sRtnMesg, r_sRtnErr)

                    Case "SODCLEANUPGENCSH"
                        ' The cleanup runs first and its outcome is not checked. Only
                        ' SodGenTranCsh decides the step's result.
                        SodCleanUpFoPosTrn(v_iCycle)
                        blnSODOK = SodGenTranCsh(v_iCycle, r_sRtnMesg)

                    Case "EODALLPRICEUPLOAD"
                        ' The fixed date and "Yes" are passed through unchanged on every run.
                        blnSODOK = AllPriceUpload(v_iCycle, r_sRtnMesg, r_sRtnErr, CDate("1-Jan-1900"), "Yes")

                    Case "EODACCTB", "EODACCTB2", "SODACCTB"
                        Dim ClassAccounting As New ClassAccounting
                        ' The trial balance is rolled for the cycle's current business date, with
                        ' offset 0, across "ALL".
                        Dim tb_date As Date = GetBoBizDate(v_iCycle, 0)

                        ' Allow new Periods to be added to TB Table
                        ' ROLL & NEW
                        blnSODOK = ClassAccounting.RollTB(tb_date, "ALL", 0)
                        ' On failure, Exit Select skips the completion message, so r_sRtnMesg
                        ' keeps whatever it held before.
                        If Not blnSODOK Then
                            Exit Select
                        End If

                        r_sRtnMesg = "100% Completed"

                    Case "EODARCHVALUATION"
                        blnSODOK = EodArchValuation(v_iCycle, "%%", "%%", r_sRtnMesg, r_sRtnErr)

                    Case "SODARCHFOEQTPOSTRN"
                        'IF NO DATA, TREAT AS OK
                        blnSODOK = SodArchFoEqtPosTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        ' Every archive call runs even after an earlier one fails, because And
                        ' evaluates both sides. The result is True only if all seven succeed, and
                        ' r_sRtnMesg ends with the last call's message.
                        blnSODOK = blnSODOK And SodArchFoBndPosTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodArchFoCshPosTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodArchFoUTFPosTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodArchFoCurOrderTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodArchFoLnkPosTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodArchFoDORDAVIOTransactionTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)

                    Case "SODARCHFOINSTRUCTIONTRN"
                        blnSODOK = SodArchFoInstructionTrn(v_iCycle, r_sRtnMesg, r_sRtnErr)

                    Case "SODGENLCDNCD"
                        blnSODOK = SodGenLCDNCD(v_iCycle, r_sRtnMesg, r_sRtnErr)

                    Case "SODBNDCOUPON"
                        blnSODOK = SodBndCoupon(v_iCycle, r_sRtnMesg, r_sRtnErr, True, Date.MinValue, Nothing, Nothing, "SODEOD")

                    Case "SODBNDMATURITY"
                        blnSODOK = SodBndMaturity(v_iCycle, r_sRtnMesg, r_sRtnErr, True, Date.MinValue, Nothing, Nothing)

                    Case "SODBNDSPMATURITY"
                        r_sRtnMesg = "100% Completed"
                        blnSODOK = True

                    Case "SODCSHMATURITY"
                        blnSODOK = SodCshMaturity(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        ' The same non-short-circuit chaining as the archive step applies: cash,
                        ' linked-note, IRS fixing and forward maturities all run, and any failure
                        ' makes the result False.
                        blnSODOK = blnSODOK And SodLNKMaturity(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodIRSFixing(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        blnSODOK = blnSODOK And SodFWDMaturity(v_iCycle, r_sRtnMesg, r_sRtnErr)

                    Case "PDCCORPEVTEX"
                        blnSODOK = ExecuteDecPost(v_iCycle, r_sRtnMesg, r_sRtnErr, Nothing)

                        '------------------------------------------------------
                        '-------------- O/N RUNNING FUNC ----------------------
                        '------------------------------------------------------
                    Case "EODEQTVALUATION"
                        Dim ClassEqtValuation As New ClassEqtValuation
                        blnSODOK = ClassEqtValuation.EodEqtValuationSvr(v_iCycle, 1, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODBNDVALUATION"
                        Dim ClassBndValuation As New ClassBndValuation
                        blnSODOK = ClassBndValuation.EodBndValuationSvr(v_iCycle, 1, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", False, v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODCSHVALUATION"
                        'IF NO DATA, TREAT AS OK
                        Dim ClassCshValuation As New ClassCshValuation
                        ' Unlike the other valuation steps, which receive g_dtDefaultDate, cash
                        ' valuation and cash diminution receive the cycle's business date
                        ' directly.
                        blnSODOK = ClassCshValuation.EodCshValuation(v_iCycle, 1, GetBoBizDate(v_iCycle, 0), r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", v_iAdHocSODEODFlag)

                    Case "EODDEVVALUATION"
                        blnSODOK = True
                        Dim ClassDevValuation As New ClassDevValuation
                        blnSODOK = ClassDevValuation.EodDevValuation(v_iCycle, 1, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "", "", 0, v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODDCIVALUATION"
                        Dim ClassDCIValuation As New ClassDCIValuation
                        blnSODOK = ClassDCIValuation.EodDCIValuation(v_iCycle, enmValuationType.VT_Daily, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODFWDVALUATION"
                        Dim ClassFwdValuation As New ClassFWDValuation
                        blnSODOK = ClassFwdValuation.EodFWDValuation(v_iCycle, EnuValuationType.CurrentValuation, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", 0, v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODIRSVALUATION"
                        Dim ClassIRSValuation As New ClassIRSValuation
                        blnSODOK = ClassIRSValuation.EodIRSValuation(v_iCycle, EnuValuationType.CurrentValuation, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODSBLVALUATION"
                        Dim ClassSblValuation As New ClassSblValuation
                        blnSODOK = ClassSblValuation.EodSblValuationSvr(v_iCycle, 1, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, r_sRtnWarning, "%%", "%%", v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODCSHDIMINUTION"
                        Dim ClassCshValuation As New ClassCshValuation
                        blnSODOK = ClassCshValuation.EodCshDiminution(v_iCycle, 1, GetBoBizDate(v_iCycle, 0), r_sRtnMesg, r_sRtnErr, "%%", v_iAdHocSODEODFlag)

                    Case "EODBNDDIMINUTION"
                        Dim ClassBndDiminution As New ClassBndValuation
                        blnSODOK = ClassBndDiminution.EodBndDiminutionSvr(v_iCycle, 1, g_dtDefaultDate, r_sRtnMesg, r_sRtnErr, "%%", "%%", False, v_iAdHocSODEODFlag) 'run on cycle 1 only

                    Case "EODNAVTWRR", "SODNAVTWRR"
                        ' The NAV roll's Boolean is kept as the result, but the message is
                        ' replaced with a completion text even when the roll fails, so callers
                        ' must read the return value.
                        blnSODOK = RollNav(v_iCycle, GetBoBizDate(v_iCycle, 0), "%%", r_sRtnMesg, r_sRtnErr, 0)
                        'The Final Rate-of-Return (On Client Que, use Group 2 for SOD to save client wait time.)
                        r_sRtnMesg = "100% Completed"

                    Case "EODAUTOCAPBETFUND"
                        ' The capital transfer between funds runs only on cycle 0. Every other
                        ' cycle reports success without doing anything.
                        If v_iCycle = 0 Then
                            Dim ClassCapital As New ClassCapital
                            blnSODOK = ClassCapital.EodAutoCapitalBetweenFund(v_iCycle, GetBoBizDate(v_iCycle, 0), r_sRtnMesg, r_sRtnErr)
                        Else
                            blnSODOK = True
                        End If
                        r_sRtnMesg = "100% Completed"

                    Case "SODCHKMSTVALUE"
                        Dim ClassMaster As New ClassMaster
                        ' The completion message below is set whether or not ChkPosMstValue
                        ' succeeds.
                        blnSODOK = ClassMaster.ChkPosMstValue(v_iCycle)
                        r_sRtnMesg = "100% Completed"

                    Case "EODGETEVTDEC"
                        If bValueChecking = False Then
                            blnSODOK = GetEventDeclaration(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        Else
                            blnSODOK = True
                        End If

                        r_sRtnMesg = "100% Completed"

                    Case "SODCHKUNDECEVT"
                        ' The un-declared-event check decides the result. The limit reset that
                        ' follows runs regardless of that result.
                        blnSODOK = CheckUnDecEvt(r_sRtnMesg, r_sRtnErr, bSkip)
                        'AUDIT
                        Dim dtEom As New dsSDFCompliance._Limit_TransactionLimitSdfDataTable
                        Dim taEom As New Global.RiskkSvc.dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
                        taEom.Connection = FendarenCommon.GetConnection
                        dtEom = taEom.GetData
                        ' Every row's AdditionalLimit is set to 0, so each start of day begins
                        ' with no extra transaction limit on any row.
                        For i As Integer = 0 To dtEom.Rows.Count - 1
                            dtEom(i).AdditionalLimit = 0
                        Next
                        ' The audit entry is written before Update, while the rows still carry
                        ' their pending changes. Update accepts the changes afterwards, so the
                        ' order cannot be swapped without losing what the audit can see.
                        ClassAudit.AuditLog(ClassAudit.Category.Wizard, taEom, "", dtEom, Nothing)
                        taEom.Update(dtEom)

                    Case "EODCHKUNUPDEVT"
                        blnSODOK = CheckUnUploadEvent(v_iCycle, r_sRtnMesg, r_sRtnErr, 0)

                    Case "SODUPDATEFINYR"
                        blnSODOK = UpdateFinYr(r_sRtnMesg, r_sRtnErr)
                        ' The message is set to the fixed text whatever UpdateFinYr returns.
                        r_sRtnMesg = "100% Completed" + " - Unit Trust Funds Financial Year End Updated"

                    Case "PDCCSHTRNPROC"
                        ' Disposing the scope ends its transaction before the long processing
                        ' starts, so the work below runs outside it and cannot be rolled back by
                        ' it. These cases are listed in the check before Complete because a
                        ' disposed scope cannot be completed.
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error

                        ' Various Trn Cash Alloc

                        If UCase(bAutoCapInjWith) = "TRUE" Then
                            If v_iCycle = 0 Then
                                BatchAutoCapTrnForFoCshBankDetail(v_iCycle, 0, 0, 0, "")
                            End If
                        End If

                        ' iCount starts at 0, and the message reports whatever value CSHTrnProcess
                        ' leaves in it. The same pattern applies to each transaction-processing
                        ' step below.
                        Dim iCount As Integer = 0
                        blnSODOK = CSHTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Money Market Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "PDCEQTTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        blnSODOK = EQTTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Equity Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "PDCBNDTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        blnSODOK = BNDTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Bond Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "SODUPDSOD"
                        ' UpdSod's outcome is not checked, and the step always reports success.
                        UpdSod("SOD", v_iCycle)
                        r_sRtnMesg = "100% Completed"
                        blnSODOK = True

                    Case "EODROLLVALGAINS"
                        ' The same business date is passed as both range bounds, so gains are
                        ' rolled for a single day. The message is then fixed to completion
                        ' regardless of the result.
                        blnSODOK = RollGains(GetBoBizDate(v_iCycle, 0), GetBoBizDate(v_iCycle, 0), r_sRtnErr, "%%", "%%")
                        r_sRtnMesg = "100% Completed"

                    Case "SODLNKMATURITY"
                        ' Linked-note maturity is reported as successful here without work. The
                        ' maturity itself is run inside the SODCSHMATURITY step.
                        blnSODOK = True
                    Case "PDCLNKTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        blnSODOK = LNKTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Equity-Linked Note Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "PDCFRXTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        ' The product codes "FRX" and "FWD" select which currency transactions the
                        ' shared-style processors handle.
                        blnSODOK = FRXTrnProcess(v_iCycle, "FRX", 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Forex Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "PDCFWDTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        blnSODOK = FWDTrnProcess(v_iCycle, "FWD", 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Currency Forward Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "PDCUTFTRNPROC"
                        transScope.Dispose() 'To avoid timeout when run all transaction - Transaction Manager timeout error
                        Dim iCount As Integer = 0
                        blnSODOK = UTFTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Unit Trust Fund Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "EODROLLEXCHGC2"
                        blnSODOK = EodRollExchgCycle2(GetBoBizDate(v_iCycle, 0), GetBoBizDate(v_iCycle, 0), "%%", r_sRtnMesg, r_sRtnErr, True)

                    Case "EODCSHFXAVGCOST"
                        'DAY1
                        Dim ClassAccounting As New ClassAccounting
                        ' The average-cost generation receives two business dates for the cycle,
                        ' with offsets 0 and -1, for all funds.
                        blnSODOK = ClassAccounting.EODGenCashFXAvgCost("ALL", GetBoBizDate(v_iCycle, 0), GetBoBizDate(v_iCycle, -1))
                        r_sRtnMesg = "100% Completed"

                    Case "EODGENACCRUALFEE"
                        Dim r_lRptId As Long
                        ' Only the exact strings "False" or "0" choose the ordinary accrual path.
                        ' Any other value, including an empty or missing setting or "false" in
                        ' lower case, takes the month-end branch.
                        Dim bSpecial As String = FendarenUtility.GetSetting(g_CompanyID, "PMFeeGenSpecialEOMFee")
                        Dim ClassAccounting As New ClassAccounting
                        If bSpecial = "False" Or bSpecial = "0" Then
                            ' Accrual fees are calculated and posted for all funds with the
                            ' business date as both start and end, and the report id is returned
                            ' in r_lRptId.
                            blnSODOK = ClassAccounting.CalcNPostAccrualFee("%%", GetBoBizDate(v_iCycle, 0), GetBoBizDate(v_iCycle, 0), -1, v_iCycle, -1, True, "%%", r_lRptId, True)
                            r_sRtnMesg = "100% Completed - Acrrual Fee Journal Posted!"

                        Else
                            Dim dtAsNow As Date = GetBoBizDate(v_iCycle, 0)
                            Dim sFundGrp As String = FendarenUtility.GetSetting(g_CompanyID, "PMAutoGenFeeFundGrp")

                            ' The step does its work only when the business date equals the date
                            ' CheckEOMDate returns. For example, if that date is the 30th and the
                            ' business date is the 15th, the step succeeds with "Month End
                            ' Process!" and posts nothing.
                            Dim dtEOM As Date = CheckEOMDate(dtAsNow, LastDayOfMonth(dtAsNow), oEOMMsg)
                            If dtAsNow <> dtEOM Then
                                blnSODOK = True
                                r_sRtnMesg = "Month End Process!"
                            Else
                                ' The fixed date and flags are passed through unchanged. The fund
                                ' group comes from the PMAutoGenFeeFundGrp setting.
                                blnSODOK = ClassAccounting.GenPMEOMFeeAccrual(sFundGrp, dtAsNow, 1, "N", CDate("01-JAN-3000"), 0)
                                r_sRtnMesg = "100% Completed - Acrrual Fee Journal Posted!"
                            End If

                        End If
                    Case "EODTRANSFERFXGAINS"
                        Dim ClassAccounting As New ClassAccounting
                        Dim dtAsNow As Date = GetBoBizDate(v_iCycle, 0)
                        Dim sFXFreq As String = FendarenUtility.GetSetting(g_CompanyID, "TransferFXRealGnLFreq")

                        Dim dtEOM As Date = CheckEOMDate(dtAsNow, LastDayOfMonth(dtAsNow), oEOMMsg)
                        ' The transfer is skipped only when both conditions hold: the day is not
                        ' the month-end date, and the frequency is "Monthly" or "0". Any other
                        ' frequency value makes the transfer run every day. On month end it runs
                        ' whatever the frequency.
                        If dtAsNow <> dtEOM And (sFXFreq = "Monthly" Or sFXFreq = "0") Then
                            blnSODOK = True
                            r_sRtnMesg = "Month End Process!"
                        Else
                            blnSODOK = ClassAccounting.TransferRealFX("%%", dtAsNow, r_sRtnMesg, r_sRtnWarning, "EOD")
                            ' The completion text overwrites any message TransferRealFX set,
                            ' though its warning output is kept.
                            r_sRtnMesg = "100% Completed!"
                        End If

                    Case "EODPRICEMATCHSTALEPRICE"
                        blnSODOK = EODPriceMatchStalePriceCheck(v_iCycle, r_sRtnMesg, r_sRtnErr)

                    Case "EODGENRADARAUDIT"
                        blnSODOK = FendarenLimitEngine.GenerateRadarAudit(GetBoBizDate(v_iCycle, 0), True)
                        r_sRtnMesg = "100% Completed"

                    Case "EODCHECK"
                        ' Withdrawal statuses are updated before the exception check runs, and the
                        ' update's outcome is not checked.
                        EodUpdateWithdrawalStatus(GetBoBizDate(v_iCycle, 0), v_iCycle)
                        Dim iWarn, iCri, iCnt, iTotValID As Integer
                        blnSODOK = GenSODEODExcp(iWarn, iCri, iCnt, iTotValID, v_iCycle)
                        ' The four counters start at 0 and are printed as whatever GenSODEODExcp
                        ' leaves in them. This summary goes to the separate r_sSODEODExp output,
                        ' not to the main message.
                        r_sSODEODExp = vbCrLf & "Please refer to Reasonable Check below" & vbCrLf & "Warning : " & iWarn & vbCrLf & "Critical : " & iCri & vbCrLf & "Incomplete Valuation : " & iCnt & vbCrLf & "Last Available Valuation : " & iTotValID
                        r_sRtnMesg = "100% Completed"


                    Case "PDCAAATRNPROC"
                        ' As with the other processing steps, the scope is disposed so the copy
                        ' and processing below run outside its transaction and timeout.
                        transScope.Dispose()

                        Dim iCount As Integer = 0
                        Dim DsEqtTA As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
                        DsEqtTA.Connection = FendarenCommon.GetConnection()
                        ' Equity transactions must be copied into the common transaction table
                        ' before DORDAVIOTrnProcess runs. If this order is reversed, the copied rows
                        ' are not processed on this run.
                        DsEqtTA.FoEqtToFoDORDAVIOTransactionTrn(v_iCycle)

                        blnSODOK = DORDAVIOTrnProcess(v_iCycle, 0, iCount, 0, "")
                        r_sRtnMesg = "100% Completed" + " - Common Transaction Processing Completed. " + CStr(iCount) + " Transaction(s)."

                    Case "EODSECURITYLOSSMONITORING"
                        ' The percentage setting is used only in the warning text, not in the
                        ' query.
                        Dim bSetting As String = FendarenUtility.GetSetting(g_CompanyID, "SecurityLossMonitoringPct")
                        Dim Ds As New DsProRskMo.sp_RptSecurityLossMonitoringDataTable
                        Dim Ta As New Global.RiskkSvc.DsProRskMoTableAdapters.sp_RptSecurityLossMonitoringTableAdapter
                        Ta.Connection = FendarenCommon.GetConnection
                        Ds = Ta.GetData(GetBoBizDate(v_iCycle, 0), "%%", v_iCycle)
                        ' Holdings found produce a warning rather than a failure. For example, 3
                        ' rows with the setting "10" give "3 Holding(s) with Unrealized Loss >
                        ' 10%" as both message and warning, and the step still returns True.
                        If Ds.Rows.Count > 0 Then
                            r_sRtnMesg = Ds.Rows.Count.ToString & " Holding(s) with Unrealized Loss > " & bSetting.ToString() & "%"
                            r_sRtnWarning = r_sRtnMesg

                        Else
                            r_sRtnMesg = "100% Completed"
                        End If
                        blnSODOK = True

                    Case "EODGENMBBCUSTTRADEFILE"
                        ' The trade file is generated for the cycle's business date, and its
                        ' success decides the step's result.
                        blnSODOK = Global.RiskkSvc.ClassIntegration.GenerateMaybankCustodyTradeFile(GetBoBizDate(v_iCycle, 0), r_sRtnMesg)

                End Select

                ' NOT YET VALIDATED OR CHECKING 
                If iChk = 3 And Len(r_sRtnErr) = 0 And v_bCheckUpdSeq Then
                    ' The True flag records that this step has run for the cycle. It is skipped
                    ' when any error text is present, so a failed step can be re-run. A step that
                    ' returns False without setting an error is still recorded.
                    ChkUpdCycleSeq(v_iCycle, v_sFunctionName, True, r_sRtnMesg, False)
                End If
                ' Complete is withheld for the eight processing steps that disposed the scope.
                ' Completing a disposed scope would throw, and their work already ran outside the
                ' transaction.
                If Not (UCase(v_sFunctionName) = "PDCCSHTRNPROC" Or UCase(v_sFunctionName) = "PDCEQTTRNPROC" Or UCase(v_sFunctionName) = "PDCBNDTRNPROC" Or UCase(v_sFunctionName) = "PDCLNKTRNPROC" Or UCase(v_sFunctionName) = "PDCFRXTRNPROC" Or UCase(v_sFunctionName) = "PDCFWDTRNPROC" Or UCase(v_sFunctionName) = "PDCUTFTRNPROC" Or UCase(v_sFunctionName) = "PDCAAATRNPROC") Then
                    transScope.Complete()
                End If
                Return blnSODOK
            End Using

        Catch ex As Exception
            ' Any exception, including one from a helper, ends the call with its message as the
            ' error and a False result. The Using block disposes the uncompleted scope on the way
            ' out, which rolls back work done inside it.
            r_sRtnErr = ex.Message
            ExecFunction = False
        End Try
    End Function

End Class
End Namespace
