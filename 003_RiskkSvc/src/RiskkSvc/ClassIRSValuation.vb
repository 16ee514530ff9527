' Runs the end-of-day valuation of "IRS" positions, plus a wrapper that repeats it over a range of
' dates. EodIRSValuation settles the valuation date and the effective exchange-rate method. It
' then runs a price check and an exchange-rate check through typed table adapters, and calls
' EodValMethod_Main unless a blocking check failed. IRSRevaluation wraps each call in a
' serializable transaction scope and converts a False result into an exception. Warning text is
' appended to one ByRef string shared by every check and every date.
Namespace RiskkSvc
Friend Class ClassIRSValuation
    Inherits ClassValuation
    ''' <summary>
    ''' Returns False with r_strErrMesg set when a single-rate check fails. Otherwise it returns
    ''' True, either after EodValMethod_Main or early when the price check returns no rows. Warnings
    ''' are only appended to r_strWarningMsg, separated by CRLF.
    ''' </summary>
    Public Function EodIRSValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean
        Dim v_blnVBALProcess As Boolean = False
        Dim v_dtmValuationDate As Date
        Dim v_intValDate As Integer
        ' The configured method code is kept unless the effective override is single (becomes 3)
        ' or double (becomes 2). The result is what EodValMethod_Main receives.
        Dim v_intValuationPriceERateMethodTemp As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod"))
        Dim v_blnPricePass As Boolean = False
        Dim v_intPriceCnt As Integer = 0
        Dim v_blnExchPass As Boolean = False
        Dim v_intExchCnt As Integer = 0
        Dim v_iOvrValExchCheckTemp As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod"))

        ' A current valuation uses GetBoBizDate for the cycle and ignores v_dtmHstDate. Any other
        ' type uses v_dtmHstDate.
        If v_intValuationType = EnuValuationType.CurrentValuation Then
            v_intValDate = EnuValDateType.CurrentDate
            v_dtmValuationDate = GetBoBizDate(v_intCycle, 0)
        Else
            v_intValDate = EnuValDateType.HistoricalDate
            v_dtmValuationDate = v_dtmHstDate
        End If
        ' A missing fund or stock code becomes "%%" before any stored-procedure call.
        If o_strFundCode = "" Then o_strFundCode = "%%"
        If o_strStockCode = "" Then o_strStockCode = "%%"
        Dim v_stMessage As String

        Dim v_taPriceCheck As New DsProGenBoTableAdapters.sp_EodPriceCheckIRSTableAdapter
        Dim v_dtPriceCheck As New DsProGenBo.sp_EodPriceCheckIRSDataTable
        v_taPriceCheck.Connection = GetConnection()

        Dim v_taExchCheck As New DsProGenBoTableAdapters.sp_EodExchangeCheckTableAdapter
        Dim v_dtExchCheck As New DsProGenBo.sp_EodExchangeCheckDataTable
        v_taExchCheck.Connection = GetConnection()

        ' The exchange rows are read once with the raw override argument, and both branches below
        ' use them.
        v_dtExchCheck = v_taExchCheck.GetData(v_intCycle, v_dtmValuationDate, "IRS", v_intValDate, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)
        ' Override Valuation Exchange Rate Method
        If v_iOvrValExchCheck <> EnuOverrideValuationExchangeMethod.NoOverride Then
            v_iOvrValExchCheckTemp = v_iOvrValExchCheck
        End If

        ' Single Exchange Rate
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.SingleExchangeRate Then
            v_intValuationPriceERateMethodTemp = 3
        End If

        ' Double Exchange Rate
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.DoubleExchangeRate Then
            v_intValuationPriceERateMethodTemp = 2
        End If

        ' On the single-rate path, failed prices (PassFlag 0) abort the run, and the exchange
        ' check runs only after every price row has passed.
        If v_iOvrValExchCheckTemp = EnuOverrideValuationExchangeMethod.SingleExchangeRate Then
            v_dtPriceCheck = v_taPriceCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGenerateError, "IRS", o_strFundCode, o_strStockCode)
            If v_dtPriceCheck.Rows.Count > 0 Then
                v_stMessage = ""
                For v_intCnt = 0 To v_dtPriceCheck.Rows.Count - 1
                    If v_dtPriceCheck.Item(v_intCnt).PassFlag = 0 Then
                        v_blnPricePass = True

                        ' At most ten failing rows are itemised. The eleventh failure replaces the
                        ' list with one line built from its own message, and later failures only
                        ' raise the count. For example, 15 failures give "15 Equity Securities -
                        ' <11th message> <date>".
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
                        EodIRSValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Unable to Get Price on " & v_dtmValuationDate.ToShortDateString
                        ' With 10 or fewer failures the listed lines are appended to any earlier
                        ' warning text.
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        EodIRSValuation = False
                    End If
                    Exit Function
                End If
            Else

                ' An empty price table ends the run as a success without the exchange check or
                ' EodValMethod_Main.
                r_strMesg = "100% Completed"
                EodIRSValuation = True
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
                    ' Above ten failures the count is prefixed, for example "11 - Exchange Rate
                    ' Not Found on <date>", and the text goes to both the warnings and the error.
                    ' With ten or fewer, only the generic error is set.
                    If v_intExchCnt > 10 Then
                        v_stMessage = v_intExchCnt & v_stMessage
                        If r_strWarningMsg.Length > 0 Then
                            r_strWarningMsg = r_strWarningMsg & vbCrLf
                        End If
                        r_strWarningMsg = r_strWarningMsg & v_stMessage
                        r_strErrMesg = "Process Aborted!" & v_stMessage
                        EodIRSValuation = False
                    Else
                        r_strErrMesg = "Process Aborted! Exchange Rate Not Found on " & v_dtmValuationDate.ToShortDateString
                        EodIRSValuation = False
                    End If
                    Exit Function
                End If
            End If
        Else
            ' On the other path, price and exchange rows with a non-empty Message produce warnings
            ' only, so the run always continues to the valuation unless the price table is empty.
            v_dtPriceCheck = v_taPriceCheck.GetData(v_intCycle, v_dtmValuationDate, v_intValDate, EnuSecurityValuationDecision.UseLastAvailablePriceGiveWarning, "IRS", o_strFundCode, o_strStockCode)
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
                            v_stMessage = " IRS Securities has No Price on " & v_dtmValuationDate.ToShortDateString & ", use Last Available Price"
                        End If

                        v_intPriceCnt = v_intPriceCnt + 1
                    End If
                Next v_intCnt

                ' Above 10 the count is prefixed, so 14 rows give "14 IRS Securities has No
                ' Price on ...".
                If v_intPriceCnt > 10 Then
                    v_stMessage = v_intPriceCnt & v_stMessage
                End If
            Else
                r_strMesg = "100% Completed"
                EodIRSValuation = True
                Exit Function
            End If

            ' Price warnings are flushed into r_strWarningMsg before the buffer is reused for the
            ' exchange check.
            If v_stMessage.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then
                    r_strWarningMsg = r_strWarningMsg & vbCrLf
                End If
                r_strWarningMsg = r_strWarningMsg & v_stMessage
            End If

            ' The buffer is cleared so an empty exchange table adds nothing.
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

                ' Above ten, the count is prefixed: 13 rows give "13 Exchange Rate Not Found on
                ' <date>, use Last Available Exchange Rate".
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
        End If


        ' This call performs the valuation. It receives the effective method code but the raw
        ' override argument.
        Dim v_taValMethod_Main As New DsProGenBoTableAdapters.sp_EodValMethod_MainTableAdapter
        v_taValMethod_Main.Connection = GetConnection()
        v_taValMethod_Main.EodValMethod_Main(v_intCycle, v_dtmValuationDate, v_intValDate, o_strFundCode, o_strStockCode, g_CompanyID, GetPrimaryIdentity(), 0, v_intValuationPriceERateMethodTemp, 0, "IRS", v_iOvrValExchCheck)

        r_strMesg = "100% Completed"

        v_blnVBALProcess = True
        EodIRSValuation = v_blnVBALProcess
    End Function

    ''' <summary>
    ''' Returns True or throws. False is never returned, since each failure path throws first. A
    ''' current valuation runs once; otherwise every date in the range is valued and a current
    ''' valuation closes the run.
    ''' </summary>
    Public Function IRSRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean
        Dim v_strMessage As String = ""
        Dim v_strErrMsg As String = ""
        Dim v_dtProcessDate As Date

        IRSRevaluation = False

        If v_intValuationType = EnuValuationType.CurrentValuation Then
            v_dtProcessDate = v_dtStartDate
            Dim v_TranOpts As New System.Transactions.TransactionOptions()
            Dim v_TranTimeOut As TimeSpan = New TimeSpan(0, 10, 0)
            v_TranOpts.IsolationLevel = Transactions.IsolationLevel.Serializable
            v_TranOpts.Timeout = v_TranTimeOut
            ' The scope is serializable with a ten-minute timeout, and the Required option joins
            ' any ambient transaction. If the call fails, the scope is disposed without Complete,
            ' which rolls it back, and the error text is thrown.
            Dim v_scopeTrans As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts)
            Using (v_scopeTrans)
                Dim v_blnSuccess As Boolean = EodIRSValuation(v_intCycle, EnuValuationType.CurrentValuation, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, EnuOverrideValuationExchangeMethod.NoOverride)
                If v_blnSuccess Then
                    v_scopeTrans.Complete()
                Else
                    v_scopeTrans.Dispose()
                    Throw New Exception(v_strErrMsg)
                End If
            End Using
            IRSRevaluation = True
            Exit Function
        End If

        ' The starting date is GetWeekDay of the day after v_dtStartDate with -1. Steps of
        ' GetWeekDay +1 follow until the date exceeds v_dtEndDate.
        v_dtProcessDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)

        If v_dtProcessDate = v_dtStartDate Then
            v_dtProcessDate = v_dtStartDate
        End If

        ' Each date runs in a fresh scope, so a failure stops the loop at that date. Warnings from
        ' every date collect in r_strWarningMsg.
        Do While v_dtProcessDate <= v_dtEndDate
            Dim v_TranOpts As New System.Transactions.TransactionOptions()
            Dim v_TranTimeOut As TimeSpan = New TimeSpan(0, 10, 0)
            v_TranOpts.IsolationLevel = Transactions.IsolationLevel.Serializable
            v_TranOpts.Timeout = v_TranTimeOut
            Dim v_scopeTrans As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts)
            Using (v_scopeTrans)
                Dim v_blnSuccess As Boolean = EodIRSValuation(v_intCycle, v_intValuationType, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, EnuOverrideValuationExchangeMethod.NoOverride)
                If v_blnSuccess Then
                    v_scopeTrans.Complete()
                Else
                    v_scopeTrans.Dispose()
                    Throw New Exception(v_strErrMsg)
                End If
            End Using
            v_dtProcessDate = GetWeekDay(v_dtProcessDate, 1)
        Loop

        ' The final call is a current valuation, so this date is ignored and the business date
        ' from GetBoBizDate is used.
        v_dtProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")

        Dim v_TranOpts1 As New System.Transactions.TransactionOptions()
        Dim v_TranTimeOut1 As TimeSpan = New TimeSpan(0, 10, 0)
        v_TranOpts1.IsolationLevel = Transactions.IsolationLevel.Serializable
        v_TranOpts1.Timeout = v_TranTimeOut1
        Dim v_scopeTrans1 As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, v_TranOpts1)
        Using (v_scopeTrans1)
            Dim v_blnSuccess As Boolean = EodIRSValuation(v_intCycle, EnuValuationType.CurrentValuation, v_dtProcessDate, v_strMessage, v_strErrMsg, r_strWarningMsg, o_strFundCode, o_strStockCode, EnuOverrideValuationExchangeMethod.NoOverride)
            If v_blnSuccess Then
                v_scopeTrans1.Complete()
            Else
                v_scopeTrans1.Dispose()
                Throw New Exception(v_strErrMsg)
            End If
        End Using

        IRSRevaluation = True
    End Function
End Class
End Namespace
