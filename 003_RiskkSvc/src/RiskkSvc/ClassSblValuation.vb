' Runs the end-of-day SBL equity valuation. EodSblValuation checks prices, exchange rates and zero
' prices for the chosen cycle, date, fund and stock. If those checks allow it, one table adapter
' runs the valuation and a second one counts its records. Results come back as a status string
' that starts with "Process Aborted!" or is "Process OK", plus ByRef progress and warning strings
' that are appended to rather than reset. EodSblValuationSvr turns an aborted status into an
' exception, and SBLRevaluation repeats the valuation over a date range, each run in its own
' serializable TransactionScope. The exchange-rate check flag decides whether missing prices or
' rates abort the run or only add warnings.
Imports System.Transactions
Imports ValmeLor.ClassCommonLib

Namespace RiskkSvc
    Public Class ClassSblValuation
        Inherits ClassValuation

        ''' <summary>
        ''' Returns True for any status that is not an abort. An aborted status is thrown as an
        ''' exception carrying the full message, so callers never receive False.
        ''' </summary>
        Public Function EodSblValuationSvr(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean
            Dim strMessage As String

            strMessage = EodSblValuation(v_intCycle, v_intValuationType, v_dtmHstDate, r_strMesg, r_strErrMesg, r_strWarningMsg, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)
            ' Left(…, 16) is exactly the length of "Process Aborted!", so an abort text with
            ' details appended still matches the first case; "Process OK" is shorter and Left
            ' returns it whole.
            Select Case Left(strMessage, 16)
                Case "Process Aborted!"
                    EodSblValuationSvr = False
                    Throw New Exception(strMessage)
                Case "Process OK"
                    EodSblValuationSvr = True
                Case Else
                    EodSblValuationSvr = True
            End Select
        End Function

        ''' <summary>
        ''' Returns the status string. r_strWarningMsg gains one CRLF-separated block for each check
        ''' that reports problems, r_strMesg becomes "100% Completed" on success, and r_strErrMesg
        ''' is not written. A nonzero v_iOvrValExchCheck replaces the configured check method.
        ''' </summary>
        Public Function EodSblValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = 0) As String
            Dim strMsg As String = "Process Aborted!"
            Dim strTempMsg As Object
            Dim dtmHstDate As Date
            Dim intHistorical As Integer
            ' Both flags start from the same company setting, and the exchange-rate flag then
            ' decides the price flag further down.
            Dim intPriceCheckFlag As Integer = FendarenUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod")
            Dim blnNoPrice As Boolean = False
            Dim intNoPriceCounter As Integer = 0
            Dim blnNoExchRate As Boolean = False
            Dim intNoExchRateCounter As Integer = 0
            Dim intExchRateCheckFlag As Integer = FendarenUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod")
            ' Type 1 is the historical run: the date argument is ignored and the cycle's business
            ' date (offset 0) is used instead. Any other type values the given date with the
            ' historical flag set to 0.
            If v_intValuationType = 1 Then
                intHistorical = 1
                dtmHstDate = FendarenUtility.GetBoBizDate(v_intCycle, 0)

            Else
                intHistorical = 0
                dtmHstDate = v_dtmHstDate
            End If


            ' Empty codes become "%%" before they reach any query, so every adapter call below
            ' receives the same fund and stock filter.
            If o_strFundCode = "" Then o_strFundCode = "%%"
            If o_strStockCode = "" Then o_strStockCode = "%%"

            ' Each adapter gets its own new connection from FendarenCommon.GetConnection, built
            ' from the shared connection string.
            Dim adpEodPriceCheck As New DsProGenBoTableAdapters.sp_EodPriceCheckTableAdapter
            Dim dtEodPriceCheck As New DsProGenBo.sp_EodPriceCheckDataTable
            adpEodPriceCheck.Connection = FendarenCommon.GetConnection()

            Dim adpEodExchRateCheck As New DsProGenBoTableAdapters.sp_EodExchangeCheckTableAdapter
            Dim dtEodExchRateCheck As New DsProGenBo.sp_EodExchangeCheckDataTable
            adpEodExchRateCheck.Connection = FendarenCommon.GetConnection()
            ' The exchange-rate rows are fetched once, before the flag override is applied, and
            ' both branches reuse them. The raw override value goes to the procedure.
            dtEodExchRateCheck = adpEodExchRateCheck.GetData(v_intCycle, dtmHstDate, "EQT", intHistorical, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)


            If v_iOvrValExchCheck <> 0 Then
                intExchRateCheckFlag = v_iOvrValExchCheck
            End If

            ' Flag 1 maps to price-check mode 3 and flag 2 to mode 2. Any other value leaves the
            ' price flag at the setting value for the zero-price check and the valuation.
            If intExchRateCheckFlag = 1 Then
                intPriceCheckFlag = 3
            End If
            If intExchRateCheckFlag = 2 Then
                intPriceCheckFlag = 2
            End If

            ' Blocking mode: any row with PassFlag 0 in the price or exchange-rate check aborts
            ' the run before any valuation is done.
            If intExchRateCheckFlag = 1 Then

                dtEodPriceCheck = adpEodPriceCheck.GetData(v_intCycle, dtmHstDate, intHistorical, 3, "EQT", o_strFundCode, o_strStockCode)

                ' With no price-check rows at all, the method reports Process OK and returns at
                ' once. It skips the exchange-rate check, the zero-price check and the valuation
                ' call.
                If dtEodPriceCheck.Rows.Count > 0 Then
                    strTempMsg = ""
                    For i = 0 To dtEodPriceCheck.Rows.Count - 1
                        If dtEodPriceCheck.Item(i).PassFlag = 0 Then
                            blnNoPrice = True
                            ' Up to ten failures are listed one per line. At the eleventh, the
                            ' list is replaced by one summary built from that row's message, and
                            ' later failures are only counted.
                            If intNoPriceCounter < 10 Then
                                If strTempMsg.Length > 0 Then strTempMsg = strTempMsg & vbCrLf
                                strTempMsg = strTempMsg & dtEodPriceCheck.Item(i).qStockCode & " - " & dtEodPriceCheck.Item(i).Message & " " & dtmHstDate.ToShortDateString
                            ElseIf intNoPriceCounter = 10 Then
                                strTempMsg = " - " + dtEodPriceCheck.Item(i).Message + " " + dtmHstDate.ToShortDateString
                            End If
                            intNoPriceCounter = intNoPriceCounter + 1
                        End If
                    Next


                    If blnNoPrice = True Then
                        ' Worked example: 12 failures give "12 Equity Securities - <message>
                        ' <date>", which goes into the warnings and the abort status. With 1 to 10
                        ' failures, only the generic abort text is returned and the per-stock list
                        ' stays out of the warnings.
                        If intNoPriceCounter > 10 Then
                            strTempMsg = CStr(intNoPriceCounter) + " Equity Securities" & strTempMsg
                            If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbCrLf
                            r_strWarningMsg = r_strWarningMsg & strTempMsg
                            strMsg = "Process Aborted!" & strTempMsg
                        Else
                            strMsg = "Process Aborted! Unable to Get Price on " + dtmHstDate.ToShortDateString
                        End If
                        GoTo Done
                    End If


                    'check all FX
                    strTempMsg = ""
                    ' No exchange-rate rows means there is nothing to check, so control jumps
                    ' straight to the zero-price check.
                    If dtEodExchRateCheck.Rows.Count > 0 Then
                        For i = 0 To dtEodExchRateCheck.Rows.Count - 1
                            If dtEodExchRateCheck.Item(i).PassFlag = 0 Then
                                blnNoExchRate = True
                                If intNoExchRateCounter < 10 Then
                                    If strTempMsg.Length > 0 Then strTempMsg = strTempMsg & vbCrLf
                                    strTempMsg = strTempMsg & dtEodExchRateCheck.Item(i).FundCurrency & "-" & dtEodExchRateCheck.Item(i).StockCurrency & ", Source " & dtEodExchRateCheck.Item(i).FXSource & " - Exchange Rate Not Found on " & dtmHstDate.ToShortDateString
                                ElseIf intNoExchRateCounter = 10 Then
                                    strTempMsg = " - Exchange Rate Not Found on " + dtmHstDate.ToShortDateString
                                End If
                                intNoExchRateCounter = intNoExchRateCounter + 1
                            End If
                        Next
                    Else
                        GoTo TestPass
                    End If

                    If blnNoExchRate = True Then
                        If intNoExchRateCounter > 10 Then
                            ' Here the count is prefixed with no noun; for example, 15 failures
                            ' give "15 - Exchange Rate Not Found on <date>".
                            strTempMsg = intNoExchRateCounter & strTempMsg
                            If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbCrLf
                            r_strWarningMsg = r_strWarningMsg & strTempMsg
                            strMsg = "Process Aborted!" & strTempMsg
                        Else
                            strMsg = "Process Aborted! Exchange Rate Not Found on " + dtmHstDate.ToShortDateString
                        End If
                        GoTo Done
                    End If
                Else
                    r_strMesg = "100% Completed"
                    strMsg = "Process OK"
                    GoTo Done
                End If
            Else
                ' Non-blocking mode uses price-check mode 2. A row counts as a problem when its
                ' Message is non-empty, and problems become warnings that the last available price
                ' or rate is used; nothing aborts.
                dtEodPriceCheck = adpEodPriceCheck.GetData(v_intCycle, dtmHstDate, intHistorical, 2, "EQT", o_strFundCode, o_strStockCode)

                If dtEodPriceCheck.Rows.Count > 0 Then
                    strTempMsg = ""
                    intNoPriceCounter = 0
                    For i = 0 To dtEodPriceCheck.Rows.Count - 1
                        If dtEodPriceCheck.Item(i).Message <> "" Then
                            If intNoPriceCounter < 10 Then
                                If strTempMsg.Length > 0 Then strTempMsg = strTempMsg & vbCrLf
                                strTempMsg = strTempMsg & dtEodPriceCheck.Item(i).qStockCode & " has No Price on " & dtmHstDate.ToShortDateString & ", " & dtEodPriceCheck.Item(i).Message
                            ElseIf intNoPriceCounter = 10 Then
                                ' Same ten-item cap: from the eleventh problem on, the list
                                ' collapses into one summary, later prefixed with the count, e.g.
                                ' "11 Equity Securities has No Price on <date>, use Last Available
                                ' Price".
                                strTempMsg = " Equity Securities has No Price on " + dtmHstDate.ToShortDateString + ", use Last Available Price"
                            End If
                            intNoPriceCounter = intNoPriceCounter + 1
                        End If
                    Next

                    If intNoPriceCounter > 10 Then strTempMsg = intNoPriceCounter & strTempMsg
                Else
                    ' As in blocking mode, an empty price-check result ends the run as Process OK
                    ' without the later checks or the valuation.
                    r_strMesg = "100% Completed"
                    strMsg = "Process OK"
                    GoTo Done
                End If

                ' Warnings are appended and never replaced, so text the caller already put in
                ' r_strWarningMsg is kept ahead of a CRLF.
                If strTempMsg.Length > 0 Then
                    If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbCrLf
                    r_strWarningMsg = r_strWarningMsg & strTempMsg
                End If


                'check all FX
                strTempMsg = ""
                ' In this mode an empty exchange-rate result adds nothing. The same ten-line cap
                ' and count prefix apply to the rows that are returned.
                If dtEodExchRateCheck.Rows.Count > 0 Then
                    intNoExchRateCounter = 0
                    For i = 0 To dtEodExchRateCheck.Rows.Count - 1
                        If dtEodExchRateCheck.Item(i).Message <> "" Then
                            If intNoExchRateCounter < 10 Then
                                If strTempMsg.Length > 0 Then strTempMsg = strTempMsg & vbCrLf
                                strTempMsg = strTempMsg & dtEodExchRateCheck.Item(i).FundCurrency & "-" & dtEodExchRateCheck.Item(i).StockCurrency & ", Source " & dtEodExchRateCheck.Item(i).FXSource & " - Exchange Rate Not Found on " & dtmHstDate.ToShortDateString & ", use Last Available Exchange Rate"
                            ElseIf intNoExchRateCounter = 10 Then
                                strTempMsg = " Exchange Rate Not Found on " + dtmHstDate.ToShortDateString + ", use Last Available Exchange Rate"
                            End If
                            intNoExchRateCounter = intNoExchRateCounter + 1
                        End If
                    Next

                    If intNoExchRateCounter > 10 Then strTempMsg = intNoExchRateCounter & strTempMsg
                End If

                If strTempMsg.Length > 0 Then
                    If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbCrLf
                    r_strWarningMsg = r_strWarningMsg & strTempMsg
                End If
            End If

' Both modes reach this point: blocking mode once its checks pass, non-blocking mode once its
' warnings are recorded.
TestPass:
            'Check for zero and none price and exchange codes
            Dim adpMetaDataTestResultZeroPriceCheck As New DsProGenBoTableAdapters.sp_EodZeroPriceCheckPDTTableAdapter
            Dim dtMetaDataTestResultZeroPriceCheck As New DsProGenBo.sp_EodZeroPriceCheckPDTDataTable
            adpMetaDataTestResultZeroPriceCheck.Connection = FendarenCommon.GetConnection()
            ' Uses the price flag derived above. Every returned row's TestMessage is added to the
            ' warnings with no cap, and this check never stops the run.
            dtMetaDataTestResultZeroPriceCheck = adpMetaDataTestResultZeroPriceCheck.GetData(v_intCycle, dtmHstDate, intHistorical, intPriceCheckFlag, "EQT", o_strFundCode, o_strStockCode)

            strTempMsg = ""
            If dtMetaDataTestResultZeroPriceCheck.Rows.Count > 0 Then
                For i = 0 To dtMetaDataTestResultZeroPriceCheck.Rows.Count - 1
                    If strTempMsg.Length > 0 Then strTempMsg = strTempMsg & vbCrLf
                    strTempMsg = strTempMsg & dtMetaDataTestResultZeroPriceCheck.Item(i).TestMessage
                Next
            End If

            If strTempMsg.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbCrLf
                r_strWarningMsg = r_strWarningMsg & strTempMsg
            End If


            Dim intRecordCount As Integer

            Dim adpFundMetaDataRules As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectTableAdapter
            adpFundMetaDataRules.Connection = FendarenCommon.GetConnection()
            ' The valuation procedure gets a 300-second command timeout; none of the other
            ' adapters here set one.
            adpFundMetaDataRules.CommandTimeout = 300
            ' This call performs the valuation itself, passing the company, the current primary
            ' identity and both check flags.
            adpFundMetaDataRules.EodSblValuation(v_intCycle, dtmHstDate, intHistorical, o_strFundCode, o_strStockCode, g_CompanyID, FendarenUtility.GetPrimaryIdentity(), intPriceCheckFlag, v_iOvrValExchCheck)
            Dim adpFundMetaDataRulesCount As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectTableAdapter
            adpFundMetaDataRulesCount.Connection = FendarenCommon.GetConnection()
            ' A second adapter counts records for the same filters, with an empty string where the
            ' valuation call passed the identity.
            intRecordCount = adpFundMetaDataRulesCount.EodSblValuationTotalRecordCount(v_intCycle, dtmHstDate, intHistorical, o_strFundCode, o_strStockCode, g_CompanyID, "", intPriceCheckFlag, v_iOvrValExchCheck)
            r_strMesg = intRecordCount & " Records processed during SBL Equity Valuation"
            r_strMesg = "100% Completed"

            strMsg = "Process OK"
' Every path, abort or success, ends here with strMsg holding the status.
Done:
            Return strMsg
        End Function


        ''' <summary>
        ''' Returns True when every run succeeds; an aborted run is thrown as an exception, so the
        ''' Boolean never signals failure. Each run's progress and error text goes to locals, and
        ''' only warnings reach the caller.
        ''' </summary>
        Public Function SBLRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean
            Dim strError As String = ""
            Dim strWarning As String = ""
            Dim dtmTempDate As Date

            ' Type 1 does a single historical run. EodSblValuation then takes its date from the
            ' business date, not from v_dtStartDate.
            If v_intValuationType = 1 Then
                dtmTempDate = v_dtStartDate
                Dim strMesg As String = ""
                Dim strErrMesg As String = ""

                ' Each run gets a serializable scope with a ten-minute timeout. Required joins an
                ' ambient transaction if one already exists.
                Dim t_ops As TransactionOptions = New TransactionOptions
                Dim t_span As TimeSpan = New TimeSpan(0, 10, 0)
                t_ops.IsolationLevel = Transactions.IsolationLevel.Serializable
                t_ops.Timeout = t_span

                Using Tx As TransactionScope = New TransactionScope(TransactionScopeOption.Required, t_ops)
                    strMesg = EodSblValuation(v_intCycle, 1, dtmTempDate, strError, strWarning, r_strWarningMsg, o_strFundCode, o_strStockCode, 0)
                    strErrMesg = Left(strMesg, 16)
                    If strErrMesg = "Process Aborted!" Then
                        ' Disposing without Complete rolls the scope back, so the aborted run's
                        ' changes are discarded before the exception propagates.
                        Tx.Dispose()
                        Throw New Exception(strMesg)
                    End If

                    Tx.Complete()

                End Using
            Else
                ' The first date is GetWeekDay applied to the day after the start with offset -1.
                ' The start date is kept when the two match and the computed date is used
                ' otherwise; both cases continue into the loop.
                dtmTempDate = FendarenUtility.GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
                If dtmTempDate = v_dtStartDate Then
                    dtmTempDate = v_dtStartDate
                Else
                    GoTo NonPost
                End If


NonPost:
                ' One transaction per date, so a failure on a later date leaves earlier dates
                ' committed. Dates advance through GetWeekDay with offset 1 until they pass the
                ' end date.
                While dtmTempDate <= v_dtEndDate
                    Dim strMesg As String = ""
                    Dim strErrMesg As String = ""

                    Dim t_ops As TransactionOptions = New TransactionOptions
                    Dim t_span As TimeSpan = New TimeSpan(0, 10, 0)
                    t_ops.IsolationLevel = Transactions.IsolationLevel.Serializable
                    t_ops.Timeout = t_span

                    Using Tx As TransactionScope = New TransactionScope(TransactionScopeOption.Required, t_ops)
                        strMesg = EodSblValuation(v_intCycle, v_intValuationType, dtmTempDate, strError, strWarning, r_strWarningMsg, o_strFundCode, o_strStockCode, 0)
                        strErrMesg = Left(strMesg, 16)
                        If strErrMesg = "Process Aborted!" Then
                            Tx.Dispose()
                            Throw New Exception(strMesg)
                        End If

                        Tx.Complete()
                    End Using

                    dtmTempDate = FendarenUtility.GetWeekDay(dtmTempDate, 1)
                End While
                ' A final type-1 run follows the range. Because type 1 makes EodSblValuation use
                ' the cycle's business date, this 1-Jan-3000 value is not the date it values.
                dtmTempDate = ConvertStrToDate("1-Jan-3000")

                Dim strMsgForever As String = ""
                Dim strErrMesgForever As String = ""

                Dim t_opsForever As TransactionOptions = New TransactionOptions
                Dim t_spanForever As TimeSpan = New TimeSpan(0, 10, 0)
                t_opsForever.IsolationLevel = Transactions.IsolationLevel.Serializable
                t_opsForever.Timeout = t_spanForever

                ' Same commit-or-throw pattern as the per-date runs.
                Using Tx As TransactionScope = New TransactionScope(TransactionScopeOption.Required, t_opsForever)
                    strMsgForever = EodSblValuation(v_intCycle, 1, dtmTempDate, strError, strWarning, r_strWarningMsg, o_strFundCode, o_strStockCode, 0)
                    strErrMesgForever = Left(strMsgForever, 16)
                    If strErrMesgForever = "Process Aborted!" Then
                        Tx.Dispose()
                        Throw New Exception(strMsgForever)
                    End If

                    Tx.Complete()
                End Using
            End If

            Return True
        End Function

    End Class
End Namespace
