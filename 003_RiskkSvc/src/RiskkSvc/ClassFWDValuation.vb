' Runs the end-of-day valuation of "FWD" positions, plus a wrapper that repeats it over a range of
' dates. EodFWDValuation settles the valuation date and the effective exchange-rate method. It
' then runs price, exchange-rate and forward-curve checks through typed table adapters, and either
' aborts with error text or calls EodValMethod_Main to value the positions. FWDRevaluation calls
' EodFWDValuation once per date inside serializable transaction scopes and turns a False result
' into an exception, so that scope is never completed. The ByRef warning string is shared: each
' check appends to it, and it keeps growing across all dates of one revaluation.
Namespace RiskkSvc
Friend Class ClassFWDValuation
    Inherits ClassValuation
    ''' <summary>
    ''' Returns True when EodValMethod_Main has run, and also early when a price check returns no
    ''' rows. It returns False, with r_strErrMesg set, when a blocking check fails. Warnings are
    ''' only ever appended to r_strWarningMsg, joined with CRLF, so text the caller passes in is
    ''' kept.
    ''' </summary>
    Public Function EodFWDValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal intRowBar As Integer = -1, Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean
        Dim v_blnVBALProcess As Boolean = False
        Dim v_dtmValuationDate As Date
        Dim v_intValDate As Integer
        ' This is the configured company method code. It is replaced below only when the effective
        ' override is single or double. The zero-price check and EodValMethod_Main receive the
        ' resulting value.
        Dim v_intValuationPriceERateMethodTemp As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod"))
        Dim v_blnPricePass As Boolean = False
        Dim v_intPriceCnt As Integer = 0
        Dim v_blnCurvePass As Boolean = False
        Dim v_intCurveCnt As Integer = 0
        Dim v_blnExchPass As Boolean = False
        Dim v_intExchCnt As Integer = 0
        ' This is the starting value of the effective override. Any argument other than NoOverride
        ' replaces it.
        Dim v_iOvrValExchCheckTemp As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod"))

        ' A current valuation ignores v_dtmHstDate and takes the cycle's business date from
        ' GetBoBizDate. Any other type values at the date passed in.
        If v_intValuationType = EnuValuationType.CurrentValuation Then
            v_intValDate = EnuValDateType.CurrentDate
            v_dtmValuationDate = GetBoBizDate(v_intCycle, 0)
        Else
            v_intValDate = EnuValDateType.HistoricalDate
            v_dtmValuationDate = v_dtmHstDate
        End If
        ' An unspecified fund or stock code is replaced with "%%" before it reaches any
        ' stored-procedure call below.
        If o_strFundCode = "" Then o_strFundCode = "%%"
        If o_strStockCode = "" Then o_strStockCode = "%%"
        Dim v_stMessage As String

        Dim v_taPriceCheck As New DsProGenBoTableAdapters.sp_EodPriceCheckDCFTableAdapter
        Dim v_dtPriceCheck As New DsProGenBo.sp_EodPriceCheckDCFDataTable
        v_taPriceCheck.Connection = GetConnection()

        Dim v_taCurveCheck As New DsProGenBoTableAdapters.sp_EodCurveCheckDCFTableAdapter
        Dim v_dtCurveCheck As New DsProGenBo.sp_EodCurveCheckDCFDataTable
        v_taCurveCheck.Connection = GetConnection()

        Dim v_taExchCheck As New DsProGenBoTableAdapters.sp_EodExchangeCheckTableAdapter
        Dim v_dtExchCheck As New DsProGenBo.sp_EodExchangeCheckDataTable
        v_taExchCheck.Connection = GetConnection()

        ' The exchange table is fetched once, before the branch, using the raw override argument.
        ' Both branches read this same table.
        v_dtExchCheck = v_taExchCheck.GetData(v_intCycle, v_dtmValuationDate, "FWD", v_intValDate, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)
        ' Override Valuation Exchange Rate Method
        If v_iOvrValExchCheck <> EnuOverrideValuationExchangeMethod.NoOverride Then
            v_iOvrValExchCheckTemp = v_iOvrValExchCheck
        End If

        ' Single Exchange Rate
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.SingleExchangeRate Then
            ' Single maps to method code 3 and double to 2. Any other effective override leaves
            ' the configured code as it is.
            v_intValuationPriceERateMethodTemp = 3
        End If

        ' Double Exchange Rate
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.DoubleExchangeRate Then
            v_intValuationPriceERateMethodTemp = 2
        End If

        ' On the single-rate path a missing price, exchange rate or curve is an error. The checks
        ' run in that order, each reached only if the one before found no failure. A row with
        ' PassFlag 0 is a failure.
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.SingleExchangeRate Then
            v_dtPriceCheck = v_taPriceCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGenerateError, "FWD", o_strFundCode, o_strStockCode)
            If v_dtPriceCheck.Rows.Count > 0 Then
                v_stMessage = ""
                For v_intCnt = 0 To v_dtPriceCheck.Rows.Count - 1
                    If v_dtPriceCheck.Item(v_intCnt).PassFlag = 0 Then
                        v_blnPricePass = True

                        ' Up to ten failures are listed, one per line. The eleventh failure
                        ' replaces the whole list with one summary line built from its own
                        ' message, and later failures are only counted. For example, 12 failures
                        ' end as "12 Equity Securities - <11th message> <date>".
                        If v_intPriceCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            v_stMessage = v_stMessage & v_dtPriceCheck.Item(v_intCnt).qStockCode & " - " & v_dtPriceCheck.Item(v_intCnt).Message & " " & v_dtmValuationDate.ToShortDateString
                        ElseIf v_intPriceCnt = 10 Then
                            v_stMessage = " - " & v_dtPriceCheck.Item(v_intCnt).Message & " " & v_dtmValuationDate.ToShortDateString
                        End If
                        v_intPriceCnt = v_intPriceCnt + 1
                    End If
                Next v_intCnt

                If v_blnPricePass Then
                    If v_intPriceCnt > 10 Then
                        v_stMessage = v_intPriceCnt & " Equity Securities" & v_stMessage
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        r_strErrMesg = "Process Aborted!. " & v_stMessage
                        EodFWDValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Unable to Get Price on " & v_dtmValuationDate.ToShortDateString
                        ' With 10 or fewer failures the listed lines are appended to any earlier
                        ' warning text.
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        EodFWDValuation = False
                    End If
                    Exit Function
                End If
            Else

                ' If the price check returns no rows at all, the run ends here as complete and
                ' successful. The exchange and curve checks, the zero-price check and
                ' EodValMethod_Main are all skipped.
                r_strMesg = "100% Completed"
                EodFWDValuation = True
                Exit Function
            End If

            If v_dtExchCheck.Rows.Count > 0 Then
                v_stMessage = ""
                For v_intCnt = 0 To v_dtExchCheck.Rows.Count - 1
                    If v_dtExchCheck.Item(v_intCnt).PassFlag = 0 Then
                        v_blnExchPass = True

                        If v_intExchCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            v_stMessage = v_stMessage & v_dtExchCheck.Item(v_intCnt).FundCurrency & "-" & v_dtExchCheck.Item(v_intCnt).StockCurrency & ", Source " & CInt(v_dtExchCheck.Item(v_intCnt).FXSource) & " - Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString
                        ElseIf v_intExchCnt = 10 Then
                            v_stMessage = " - Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString
                        End If
                        v_intExchCnt = v_intExchCnt + 1
                    End If
                Next v_intCnt

                If v_blnExchPass Then
                    ' Above ten failures the count is prefixed, so 12 gives "12 - Exchange Rate
                    ' Not Found on <date>", and that text goes to both the warnings and the error.
                    ' With ten or fewer, only the generic error is set and the listed currency
                    ' pairs are not added to the warnings.
                    If v_intExchCnt > 10 Then
                        v_stMessage = v_intExchCnt & v_stMessage
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        r_strErrMesg = "Process Aborted!" & v_stMessage
                        EodFWDValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString
                        EodFWDValuation = False
                    End If
                    Exit Function
                End If
            End If

            ' The curve check uses the same error decision and the same ten-line listing. When it
            ' finds no failure, processing continues to the zero-price check.
            v_dtCurveCheck = v_taCurveCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGenerateError, "FWD", o_strFundCode, o_strStockCode)
            If v_dtCurveCheck.Rows.Count > 0 Then
                v_stMessage = ""
                v_intCurveCnt = 0
                For v_intCnt = 0 To v_dtCurveCheck.Rows.Count - 1
                    If v_dtCurveCheck.Item(v_intCnt).PassFlag = 0 Then
                        v_blnCurvePass = True

                        If v_intCurveCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            v_stMessage = v_stMessage & v_dtCurveCheck.Item(v_intCnt).qStockCode & ", " & v_dtCurveCheck.Item(v_intCnt).Message & " " & v_dtmValuationDate
                        ElseIf v_intCurveCnt = 10 Then
                            v_stMessage = " - Price Curve Not Found on " & v_dtmValuationDate.ToShortDateString
                        End If
                        v_intCurveCnt = v_intCurveCnt + 1
                    End If
                Next v_intCnt

                If v_blnCurvePass Then
                    If v_intCurveCnt > 10 Then
                        v_stMessage = v_intCurveCnt & v_stMessage
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        r_strErrMesg = "Process Aborted!" & v_stMessage
                        EodFWDValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Price Curve Not Found on " & v_dtmValuationDate.ToShortDateString
                        EodFWDValuation = False
                    End If
                    Exit Function
                End If
            Else
                ' With no curve rows the run is not stopped: it goes on to the zero-price check
                ' and the valuation, where r_strMesg is set again.
                r_strMesg = "100% Completed"
            End If
            ' End Of Single Exchange Rate
        Else
            ' Double & Spot Exchange Rate
            v_dtPriceCheck = v_taPriceCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGiveWarning, "FWD", o_strFundCode, o_strStockCode)
            ' On the double and spot path, price and exchange rows with a non-empty Message only
            ' become warnings, because the decision passed is GiveWarning. Only the curve check on
            ' this path can abort. As on the single path, an empty price table returns True at
            ' once.
            If v_dtPriceCheck.Rows.Count > 0 Then
                v_stMessage = ""

                v_intPriceCnt = 0
                For v_intCnt = 0 To v_dtPriceCheck.Rows.Count - 1
                    If v_dtPriceCheck.Item(v_intCnt).Message <> "" Then
                        If v_intPriceCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            v_stMessage = v_stMessage & v_dtPriceCheck.Item(v_intCnt).qStockCode & " has No Price on " & v_dtmValuationDate.ToShortDateString & ", " & v_dtPriceCheck.Item(v_intCnt).Message
                        ElseIf v_intPriceCnt = 10 Then
                            v_stMessage = " Currency Forward Securities has No Price on " & v_dtmValuationDate.ToShortDateString & ", use Last Available Price"
                        End If

                        v_intPriceCnt = v_intPriceCnt + 1
                    End If
                Next v_intCnt

                ' Above 10 the count is prefixed, so 14 rows give "14 Currency Forward
                ' Securities has No Price on ...".
                If v_intPriceCnt > 10 Then
                    v_stMessage = v_intPriceCnt & v_stMessage
                End If
            Else
                r_strMesg = "100% Completed"
                EodFWDValuation = True
                Exit Function
            End If

            ' Price warnings are appended before the exchange check starts. v_stMessage can then
            ' be cleared and reused for the exchange listing.
            If v_stMessage.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then
                    r_strWarningMsg = r_strWarningMsg & vbCrLf
                End If
                r_strWarningMsg = r_strWarningMsg & v_stMessage
            End If

            ' The buffer is cleared here so that an empty exchange table adds no warning text.
            v_stMessage = ""
            If v_dtExchCheck.Rows.Count > 0 Then
                v_stMessage = ""

                v_intExchCnt = 0
                For v_intCnt = 0 To v_dtExchCheck.Rows.Count - 1
                    If v_dtExchCheck.Item(v_intCnt).Message <> "" Then
                        If v_intExchCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            v_stMessage = v_stMessage & v_dtExchCheck.Item(v_intCnt).FundCurrency & "-" & v_dtExchCheck.Item(v_intCnt).StockCurrency & ", Source " & CInt(v_dtExchCheck.Item(v_intCnt).FXSource) & " - Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString & ", use Last Available Exchange Rate"
                        ElseIf v_intExchCnt = 10 Then
                            v_stMessage = " Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString & ", use Last Available Exchange Rate"
                        End If

                        v_intExchCnt = v_intExchCnt + 1
                    End If
                Next v_intCnt

                ' Above 10 the count is prefixed onto the summary line.
                If v_intExchCnt > 10 Then
                    v_stMessage = v_intExchCnt & v_stMessage
                End If
            End If

            If v_stMessage.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then
                    r_strWarningMsg = r_strWarningMsg & vbCrLf
                End If
                r_strWarningMsg = r_strWarningMsg & v_stMessage
            End If

            v_dtCurveCheck = v_taCurveCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGiveWarning, "FWD", o_strFundCode, o_strStockCode)
            v_stMessage = ""
            If v_dtCurveCheck.Rows.Count > 0 Then
                v_stMessage = ""
                v_intCurveCnt = 0
                For v_intCnt = 0 To v_dtCurveCheck.Rows.Count - 1
                    If v_dtCurveCheck.Item(v_intCnt).Message <> "" Then
                        If v_intCurveCnt < 10 Then
                            If v_stMessage.Length > 0 Then
                                v_stMessage = v_stMessage & vbCrLf
                            End If
                            ' A curve row aborts the run only when its Message starts with this
                            ' 52-character text. The test runs only while fewer than ten rows have
                            ' been counted, so a matching row after the tenth does not set the
                            ' flag. A matched line keeps the last eight characters of the message.
                            If Strings.Left(v_dtCurveCheck.Item(v_intCnt).Message, 52) = "Unable to Get Fwd Curve on SpecifyDate or Last Avail" Then
                                v_blnCurvePass = True
                                v_stMessage = v_stMessage & v_dtCurveCheck.Item(v_intCnt).qStockCode & "  has No Current Fwd Curve, and also no Last Avail Fwd Curve" & Strings.Right(v_dtCurveCheck.Item(v_intCnt).Message, 8)
                            Else
                                v_stMessage = v_stMessage & v_dtCurveCheck.Item(v_intCnt).qStockCode & "  has No Current Fwd Curve," & v_dtCurveCheck.Item(v_intCnt).Message
                            End If
                        ElseIf v_intCurveCnt = 10 Then
                            v_stMessage = " - Price Curve Not Found on " & v_dtmValuationDate.ToShortDateString
                        End If
                        v_intCurveCnt = v_intCurveCnt + 1
                    End If
                Next v_intCnt

                If v_blnCurvePass Then
                    ' Above 10 rows the text becomes, for 11, "11 Price Curve Not Found -
                    ' Price Curve Not Found on <date>".
                    If v_intCurveCnt > 10 Then
                        v_stMessage = v_intCurveCnt & " Price Curve Not Found" & v_stMessage
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        r_strErrMesg = "Process Aborted!. " & v_stMessage
                        EodFWDValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Unable to Get Curve on " & v_dtmValuationDate.ToShortDateString
                        ' With 10 or fewer rows the curve lines are appended to any earlier
                        ' warning text.
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        EodFWDValuation = False
                    End If
                    Exit Function
                End If
            Else
                ' r_strMesg is overwritten again once the valuation succeeds. Processing carries
                ' on either way.
                r_strMesg = "100% Completed"
            End If
            ' End Of Double & Spot Exchange Rate

            If v_stMessage.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then
                    r_strWarningMsg = r_strWarningMsg & vbCrLf
                End If
                r_strWarningMsg = r_strWarningMsg & v_stMessage
            End If
        End If

        ' The zero-price check runs on both paths with the effective method code. Every
        ' TestMessage returned is listed, with no ten-line cap, and only as a warning.
        Dim v_taZeroPriceCheckPDT As New DsProGenBoTableAdapters.sp_EodZeroPriceCheckPDTTableAdapter
        Dim v_dtZeroPriceCheckPDT As New DsProGenBo.sp_EodZeroPriceCheckPDTDataTable
        v_taZeroPriceCheckPDT.Connection = GetConnection()
        v_dtZeroPriceCheckPDT = v_taZeroPriceCheckPDT.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, v_intValuationPriceERateMethodTemp, "FWD", o_strFundCode, o_strStockCode)
        v_stMessage = ""
        If v_dtZeroPriceCheckPDT.Rows.Count > 0 Then
            v_stMessage = ""
            For v_intCnt = 0 To v_dtZeroPriceCheckPDT.Rows.Count - 1
                If v_stMessage.Length > 0 Then
                    v_stMessage = v_stMessage & vbCrLf
                End If
                v_stMessage = v_stMessage & v_dtZeroPriceCheckPDT.Item(v_intCnt).TestMessage
            Next
        End If

        If v_stMessage.Length > 0 Then
            If r_strWarningMsg.Length > 0 Then
                r_strWarningMsg = r_strWarningMsg & vbCrLf
            End If
            r_strWarningMsg = r_strWarningMsg & v_stMessage
        End If

        Dim v_taValMethod_Main As New DsProGenBoTableAdapters.sp_EodValMethod_MainTableAdapter
        v_taValMethod_Main.Connection = GetConnection()
        ' This call performs the valuation itself. It gets the effective method code, but the raw
        ' override argument rather than the effective override.
        v_taValMethod_Main.EodValMethod_Main(v_intCycle, v_dtmValuationDate, v_intValDate, o_strFundCode, o_strStockCode, g_CompanyID, GetPrimaryIdentity(), 0, v_intValuationPriceERateMethodTemp, 0, "FWD", v_iOvrValExchCheck)

        r_strMesg = "100% Completed"
        v_blnVBALProcess = True
        EodFWDValuation = v_blnVBALProcess
    End Function

    ''' <summary>
    ''' Returns True or throws, and never returns False, because every failure path throws first. A
    ''' current valuation is a single run. Otherwise each date from the start date to the end date
    ''' is valued, and the run finishes with one current valuation.
    ''' </summary>
    Public Function FWDRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean
        Dim v_strMessage As String = ""
        Dim v_strErrMsg As String = ""
        Dim v_dtProcessDate As Date

        FWDRevaluation = False

        If v_intValuationType = EnuValuationType.CurrentValuation Then
            v_dtProcessDate = v_dtStartDate
            Dim v_TranOpts As New System.Transactions.TransactionOptions()
            ' Each scope uses a ten-minute timeout and serializable isolation. The Required option
            ' joins an ambient transaction if the caller already has one.
            Dim v_TranTimeOut As TimeSpan = New TimeSpan(0, 10, 0)
            v_TranOpts.IsolationLevel = Transactions.IsolationLevel.Serializable
            v_TranOpts.Timeout = v_TranTimeOut
            Dim v_scopeTrans As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts)
            Using (v_scopeTrans)
                ' The start date is passed only as the historical date, which a current valuation
                ' ignores in favour of the business date.
                Dim v_blnSuccess As Boolean = EodFWDValuation(v_intCycle, EnuValuationType.CurrentValuation, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, -1, EnuOverrideValuationExchangeMethod.NoOverride)
                If v_blnSuccess Then
                    v_scopeTrans.Complete()
                Else
                    ' Disposing the scope without calling Complete rolls back its work, and the
                    ' error text is then raised as an exception.
                    v_scopeTrans.Dispose()
                    Throw New Exception(v_strErrMsg)
                End If
            End Using
            FWDRevaluation = True
            Exit Function
        End If

        ' The first date comes from GetWeekDay applied to the day after the start date, with -1.
        ' Each later date comes from GetWeekDay with +1, and the loop stops once the date passes
        ' v_dtEndDate.
        v_dtProcessDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)

        If v_dtProcessDate = v_dtStartDate Then
            v_dtProcessDate = v_dtStartDate
        End If

        ' Each date gets its own scope, so a failing date throws and stops the loop there.
        ' Warnings from every date before it stay in r_strWarningMsg.
        Do While v_dtProcessDate <= v_dtEndDate
            Dim v_TranOpts As New System.Transactions.TransactionOptions()
            Dim v_TranTimeOut As TimeSpan = New TimeSpan(0, 10, 0)
            v_TranOpts.IsolationLevel = Transactions.IsolationLevel.Serializable
            v_TranOpts.Timeout = v_TranTimeOut
            Dim v_scopeTrans As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts)
            Using (v_scopeTrans)
                Dim v_blnSuccess As Boolean = EodFWDValuation(v_intCycle, v_intValuationType, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, -1, EnuOverrideValuationExchangeMethod.NoOverride)
                If v_blnSuccess Then
                    v_scopeTrans.Complete()
                Else
                    v_scopeTrans.Dispose()
                    Throw New Exception(v_strErrMsg)
                End If
            End Using
            v_dtProcessDate = GetWeekDay(v_dtProcessDate, 1)
        Loop

        ' The closing call is a current valuation, so EodFWDValuation ignores this date and values
        ' at the business date from GetBoBizDate.
        v_dtProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")

        Dim v_TranOpts1 As New System.Transactions.TransactionOptions()
        Dim v_TranTimeOut1 As TimeSpan = New TimeSpan(0, 10, 0)
        v_TranOpts1.IsolationLevel = Transactions.IsolationLevel.Serializable
        v_TranOpts1.Timeout = v_TranTimeOut1
        Dim v_scopeTrans1 As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts1)
        Using (v_scopeTrans1)
            Dim v_blnSuccess As Boolean = EodFWDValuation(v_intCycle, EnuValuationType.CurrentValuation, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, -1, EnuOverrideValuationExchangeMethod.NoOverride)
            If v_blnSuccess Then
                v_scopeTrans1.Complete()
            Else
                v_scopeTrans1.Dispose()
                Throw New Exception(v_strErrMsg)
            End If
        End Using

        FWDRevaluation = True
    End Function
End Class
End Namespace
