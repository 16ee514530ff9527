' Values holdings filtered by the LNK code at end of day. EodDCIValuation first runs three check
' queries, for general exchange rates, DCI rates and prices, then examines their results in price,
' rate, DCI-rate order. Under strict checking any failure ends the run with False and an error
' text; otherwise messages are appended to the caller's warning text. Only when no check aborts
' does it call EodValMethod_Main with the same cycle, date, price type, filters and method.
' DCIRevaluation wraps each valuation in its own serializable TransactionScope and repeats it
' across a date range before a final daily run.
Namespace RiskkSvc
Friend Class ClassDCIValuation
    Inherits ClassValuation


    ''' <summary>
    ''' Returns False with r_strErrMesg set when strict checking finds a failed price or rate,
    ''' otherwise True with r_strMesg set. r_sWarningMsg is only ever appended to, so one variable
    ''' can gather text across several runs; it must not be Nothing, as its Length is read before
    ''' appending.
    ''' </summary>
    Public Function EodDCIValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                         ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_sWarningMsg As String, _
                         Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean

        Const PROCEDURE_NAME As String = "EodDCIValuation()"

        ' Two copies of the setting are kept: v_iPriceERateMethod takes any override and is
        ' compared with the override enum, while v_intPriceERateMethod is translated into the
        ' price method passed to the price check and to EodValMethod_Main.
        Dim v_dtmCurrDate As Date, v_intPriceType As Integer, v_intPriceERateMethod As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod"))
        Dim v_bExchgRateNotFound As Boolean = False, v_iExchgRateNotFoundCount As Integer = 0
        Dim v_bPriceNotFound As Boolean = False, v_iErrPriceNotFoundCount As Integer = 0
        Dim v_iPriceERateMethod As Integer = CInt(GetSetting(g_CompanyID, "ValuationPriceERateMethod")), v_sErrMessage As String = ""

        ' v_iOvrValExchCheck
        ' 0 - Use System Settings
        ' 1 - Force Strict checking
        ' 2 - Value with last available exchange rate and warn

        If v_intValuationType = enmValuationType.VT_Daily Then
            ' Daily runs use closing prices at the cycle's current business date and ignore
            ' v_dtmHstDate; other types use history prices at v_dtmHstDate.
            v_intPriceType = enmPriceType.PT_Closing
            v_dtmCurrDate = GetBoBizDate(v_intCycle, 0)
        Else
            v_intPriceType = enmPriceType.PT_History
            v_dtmCurrDate = v_dtmHstDate
        End If

        ' Empty filters are sent to every query and to EodValMethod_Main as the pattern %% instead
        ' of an empty string.
        If o_strFundCode = "" Then o_strFundCode = "%%"
        If o_strStockCode = "" Then o_strStockCode = "%%"

        ' Any override other than NoOverride replaces the setting before translation, so one run
        ' can be forced strict or latest-available regardless of configuration.
        If v_iOvrValExchCheck <> EnuOverrideValuationExchangeMethod.NoOverride Then v_iPriceERateMethod = v_iOvrValExchCheck

        ' If neither value matches, v_intPriceERateMethod keeps the raw setting.
        If v_iPriceERateMethod = enmOvrValuationPriceERateMethod.VP_Strict Then v_intPriceERateMethod = enmPriceERateMethod.PEM_Strict
        If v_iPriceERateMethod = enmOvrValuationPriceERateMethod.VP_Lastest_Date_Available Then v_intPriceERateMethod = enmPriceERateMethod.PEM_Latest_Date_Available

        ' try EXCH
        Dim v_PriceCheckTableAdapter As New DsProGenBoTableAdapters.sp_EodExchangeCheckTableAdapter
        v_PriceCheckTableAdapter.Connection = FendarenCommon.GetConnection()
        Dim v_PriceCheckTable As New DsProGenBo.sp_EodExchangeCheckDataTable
        ' All three queries run before any result is examined; the two rate checks receive the raw
        ' override flag, while the price check receives the translated method.
        v_PriceCheckTable = v_PriceCheckTableAdapter.GetData(v_intCycle, v_dtmCurrDate, "LNK", v_intPriceType, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)

        Dim v_DCIPriceCheckTableAdapter As New DsProGenBoTableAdapters.sp_EodExchangeCheckDCITableAdapter
        v_DCIPriceCheckTableAdapter.Connection = FendarenCommon.GetConnection()
        Dim v_DCIPriceCheckTable As New DsProGenBo.sp_EodExchangeCheckDCIDataTable
        v_DCIPriceCheckTable = v_DCIPriceCheckTableAdapter.GetData(v_intCycle, v_dtmCurrDate, "LNK", v_intPriceType, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)

        Dim v_EodPriceCheckTableAdapter As New DsProGenBoTableAdapters.sp_EodPriceCheckDLNTableAdapter
        v_EodPriceCheckTableAdapter.Connection = FendarenCommon.GetConnection()
        Dim v_EodPriceCheckTable As New DsProGenBo.sp_EodPriceCheckDLNDataTable
        v_EodPriceCheckTable = v_EodPriceCheckTableAdapter.GetData(v_intCycle, v_dtmCurrDate, v_intPriceType, v_intPriceERateMethod, "LNK", _
                                                                   o_strFundCode, o_strStockCode)

        ' Prices are examined first, so a price failure under strict checking aborts before any
        ' rate failure is reported.
        If v_EodPriceCheckTable.Rows.Count > 0 Then
            v_sErrMessage = ""
            ' 31-03-2013 cater 3 Rate
            If v_iPriceERateMethod = enmOvrValuationPriceERateMethod.VP_Strict Then
                ' Only the first ten failures are listed line by line; the eleventh replaces the
                ' list with its own message and the date, and later ones are only counted. Twelve
                ' failures thus yield "12 DCI Securities - " plus the eleventh row's message and
                ' the date, while three failures keep all three lines.
                For v_intRecNo As Integer = 0 To v_EodPriceCheckTable.Rows.Count - 1
                    If v_EodPriceCheckTable(v_intRecNo).PassFlag = 0 Then
                        v_bPriceNotFound = True
                        If v_iErrPriceNotFoundCount < 10 Then
                            If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                            v_sErrMessage = v_sErrMessage & v_EodPriceCheckTable(v_intRecNo).qStockCode & " - " & v_EodPriceCheckTable(v_intRecNo).Message & " " & v_dtmCurrDate.ToShortDateString
                        ElseIf v_iErrPriceNotFoundCount = 10 Then
                            v_sErrMessage = " - " & v_EodPriceCheckTable(v_intRecNo).Message & " " & v_dtmCurrDate.ToShortDateString
                        End If
                        v_iErrPriceNotFoundCount = v_iErrPriceNotFoundCount + 1
                    End If
                Next

                ' Both branches return False before the warning pass and before valuation; only
                ' the over-ten branch puts the summary into r_strErrMesg, while the other gives a
                ' fixed text with the date.
                If v_bPriceNotFound Then
                    ' no strict price, alway error
                    If v_iErrPriceNotFoundCount > 10 Then
                        v_sErrMessage = v_iErrPriceNotFoundCount & " DCI Securities" & v_sErrMessage
                        If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                        r_sWarningMsg = r_sWarningMsg & v_sErrMessage

                        r_strErrMesg = "Process Aborted!" & v_sErrMessage
                        EodDCIValuation = False
                        Exit Function
                    Else
                        r_strErrMesg = "Process Aborted! Unable to Get Price on " & v_dtmCurrDate.ToShortDateString
                        ' With ten or fewer failures, the listed rows are appended to any
                        ' earlier warning text.
                        If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                        r_sWarningMsg = r_sWarningMsg & v_sErrMessage
                        EodDCIValuation = False
                        Exit Function
                    End If
                End If
            End If
            ' all price is good or no strict, display warning
            v_sErrMessage = ""
            ' Each listed line reads stock code, "Unable to Get Price on", the date and the row's
            ' own message; rows with an empty message are left out.
            For v_intRecNo As Integer = 0 To v_EodPriceCheckTable.Rows.Count - 1
                If v_EodPriceCheckTable(v_intRecNo).Message <> "" Then
                    If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                    v_sErrMessage = v_sErrMessage & v_EodPriceCheckTable(v_intRecNo).qStockCode & " Unable to Get Price on " & v_dtmCurrDate.ToShortDateString & ", " & v_EodPriceCheckTable(v_intRecNo).Message
                End If
            Next

            If v_sErrMessage.Length > 0 Then
                If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                r_sWarningMsg = r_sWarningMsg & v_sErrMessage
            End If
        End If

        ' Rate checks follow the price pattern with the same ten-row cap, but the over-ten summary
        ' is prefixed by the bare count, and with ten or fewer failures only the fixed text in
        ' r_strErrMesg is returned while the listed rows are not added to r_sWarningMsg.
        If v_PriceCheckTable.Rows.Count > 0 Then
            v_sErrMessage = ""
            If v_iPriceERateMethod = enmOvrValuationPriceERateMethod.VP_Strict Then
                For v_intRecNo As Integer = 0 To v_PriceCheckTable.Rows.Count - 1
                    If v_PriceCheckTable(v_intRecNo).PassFlag = 0 Then
                        ' The flag and counter are shared with the DCI rate check; they reach it
                        ' still False and zero, because any strict failure here returns first.
                        v_bExchgRateNotFound = True
                        If v_iExchgRateNotFoundCount < 10 Then
                            If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                            ' FXSource is converted with CInt so the source shows as a number.
                            v_sErrMessage = v_sErrMessage & v_PriceCheckTable(v_intRecNo).FundCurrency & "-" & v_PriceCheckTable(v_intRecNo).StockCurrency & ", Source " & CInt(v_PriceCheckTable(v_intRecNo).FXSource) & " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString

                        ElseIf v_iExchgRateNotFoundCount = 10 Then
                            v_sErrMessage = " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                        End If
                        v_iExchgRateNotFoundCount = v_iExchgRateNotFoundCount + 1
                    End If
                Next

                If v_bExchgRateNotFound Then
                    If v_iExchgRateNotFoundCount > 10 Then
                        v_sErrMessage = v_iExchgRateNotFoundCount & v_sErrMessage
                        If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                        r_sWarningMsg = r_sWarningMsg & v_sErrMessage

                        r_strErrMesg = "Process Aborted!" & v_sErrMessage
                        EodDCIValuation = False
                        Exit Function
                    Else
                        r_strErrMesg = "Process Aborted! Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                        EodDCIValuation = False
                        Exit Function
                    End If
                End If
            End If

            v_sErrMessage = ""
            ' Warnings list every row with a message, using the same line shape as the strict
            ' listing.
            For v_intRecNo As Integer = 0 To v_PriceCheckTable.Rows.Count - 1
                If v_PriceCheckTable(v_intRecNo).Message <> "" Then
                    If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                    v_sErrMessage = v_sErrMessage & v_PriceCheckTable(v_intRecNo).FundCurrency & "-" & v_PriceCheckTable(v_intRecNo).StockCurrency & ", Source " & CInt(v_PriceCheckTable(v_intRecNo).FXSource) & " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                End If
            Next

            If v_sErrMessage.Length > 0 Then
                If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                r_sWarningMsg = r_sWarningMsg & v_sErrMessage
            End If
        End If

        ' DCI rates are checked by stock currency and currency pair under the same rules and
        ' message shapes as the general rate check.
        If v_DCIPriceCheckTable.Rows.Count > 0 Then
            v_sErrMessage = ""
            If v_iPriceERateMethod = enmOvrValuationPriceERateMethod.VP_Strict Then
                For v_intRecNo As Integer = 0 To v_DCIPriceCheckTable.Rows.Count - 1
                    If v_DCIPriceCheckTable(v_intRecNo).PassFlag = 0 Then
                        v_bExchgRateNotFound = True
                        If v_iExchgRateNotFoundCount < 10 Then
                            If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                            v_sErrMessage = v_sErrMessage & v_DCIPriceCheckTable(v_intRecNo).StockCurrency & "-" & v_DCIPriceCheckTable(v_intRecNo).CurrencyPair & ", Source " & CInt(v_DCIPriceCheckTable(v_intRecNo).FXSource) & " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString

                        ElseIf v_iExchgRateNotFoundCount = 10 Then
                            v_sErrMessage = " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                        End If
                        v_iExchgRateNotFoundCount = v_iExchgRateNotFoundCount + 1
                    End If
                Next

                If v_bExchgRateNotFound Then
                    If v_iExchgRateNotFoundCount > 10 Then
                        v_sErrMessage = v_iExchgRateNotFoundCount & v_sErrMessage
                        If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                        r_sWarningMsg = r_sWarningMsg & v_sErrMessage

                        r_strErrMesg = "Process Aborted!" & v_sErrMessage
                        EodDCIValuation = False
                        Exit Function
                    Else
                        r_strErrMesg = "Process Aborted! Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                        EodDCIValuation = False
                        Exit Function
                    End If
                End If
            End If

            v_sErrMessage = ""
            For v_intRecNo As Integer = 0 To v_DCIPriceCheckTable.Rows.Count - 1
                If v_DCIPriceCheckTable(v_intRecNo).Message <> "" Then
                    If v_sErrMessage.Length > 0 Then v_sErrMessage = v_sErrMessage & vbCrLf
                    v_sErrMessage = v_sErrMessage & v_DCIPriceCheckTable(v_intRecNo).StockCurrency & "-" & v_DCIPriceCheckTable(v_intRecNo).CurrencyPair & ", Source " & CInt(v_DCIPriceCheckTable(v_intRecNo).FXSource) & " - Exchange Rate Not Found on " & v_dtmCurrDate.ToShortDateString
                End If

            Next

            If v_sErrMessage.Length > 0 Then
                If r_sWarningMsg.Length > 0 Then r_sWarningMsg = r_sWarningMsg & vbCrLf
                r_sWarningMsg = r_sWarningMsg & v_sErrMessage
            End If
        End If

        ' Reaching this call means no strict check failed; warnings gathered so far stay in
        ' r_sWarningMsg. It receives the translated method, the LNK code and the raw override
        ' flag.
        Dim v_eodValMainTableAdapter As New DsProGenBoTableAdapters.sp_EodValMethod_MainTableAdapter
        v_eodValMainTableAdapter.Connection = FendarenCommon.GetConnection()
        v_eodValMainTableAdapter.EodValMethod_Main(v_intCycle, v_dtmCurrDate, v_intPriceType, o_strFundCode, o_strStockCode, g_CompanyID, _
                                                   GetPrimaryIdentity(), 0, v_intPriceERateMethod, 0, "LNK", v_iOvrValExchCheck)
        ' The completion text is fixed and reports no row count.
        r_strMesg = "100% Completed"

        EodDCIValuation = True
    End Function

    ''' <summary>
    ''' Returns True or throws with the failing run's error text; it never returns False. The daily
    ''' type runs once and returns. Other types run each date from the start point through
    ''' v_dtEndDate, then a final daily run, each call in its own serializable TransactionScope with
    ''' a ten-minute timeout that is completed only on success. The override argument is left at its
    ''' default.
    ''' </summary>
    Public Function DCIRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, _
                                   ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, _
                                   ByRef r_sWarningMsg As String, _
                                   Optional ByVal o_strFundCode As String = "", _
                                   Optional ByVal o_strStockCode As String = "") As Boolean

        Dim v_strMesg As String = "", v_strErrMesg As String = ""
        Dim v_bReturn As Boolean = False
        Dim v_dtRunDate As Date

        If v_intValuationType = enmValuationType.VT_Daily Then ' Recalculate Daily Valuation
            v_dtRunDate = v_dtStartDate
            ' Required joins an ambient transaction if one is open, otherwise it starts a new one;
            ' Complete marks it for commit, and leaving the Using block without it rolls back.
            Using _TransactionScope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New Transactions.TransactionOptions() With {.IsolationLevel = Transactions.IsolationLevel.Serializable, .Timeout = New TimeSpan(0, 10, 0)})
                If EodDCIValuation(v_intCycle, enmValuationType.VT_Daily, v_dtRunDate, v_strMesg, v_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode) Then
                    _TransactionScope.Complete()
                Else
                    _TransactionScope.Dispose()
                    ' The exception message is r_strErrMesg from EodDCIValuation, such as "Process
                    ' Aborted! Exchange Rate Not Found on" followed by the date.
                    Throw New Exception(v_strErrMesg)
                End If
            End Using
            Return True
        End If

        ' Re-compute historical EOD valuation, loop through each Weekday
        ' If Im Saturday, go back 1 day or Friday, else go to monthened Fri.
        v_dtRunDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
        If v_dtRunDate = v_dtStartDate Then
            v_dtRunDate = v_dtStartDate

        End If

        ' The end date is included, and r_sWarningMsg keeps growing across dates because
        ' EodDCIValuation only appends to it.
        While v_dtRunDate <= v_dtEndDate
            Using _TransactionScope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New Transactions.TransactionOptions() With {.IsolationLevel = Transactions.IsolationLevel.Serializable, .Timeout = New TimeSpan(0, 10, 0)})
                ' Passes v_intValuationType, so these runs use history prices at v_dtRunDate.
                If EodDCIValuation(v_intCycle, v_intValuationType, v_dtRunDate, v_strMesg, v_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode) Then
                    _TransactionScope.Complete()
                Else
                    _TransactionScope.Dispose()
                    Throw New Exception(v_strErrMesg)
                End If
            End Using
            ' Move to next week day, if friday, get next monday
            v_dtRunDate = GetWeekDay(v_dtRunDate, 1)
        End While

        ' Revaluate Daily
        v_dtRunDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
        ' The closing daily run is handed a far-future date that EodDCIValuation does not use for
        ' the daily type, since it reads the current business date from the cycle.
        Using _TransactionScope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New Transactions.TransactionOptions() With {.IsolationLevel = Transactions.IsolationLevel.Serializable, .Timeout = New TimeSpan(0, 10, 0)})
            If EodDCIValuation(v_intCycle, enmValuationType.VT_Daily, v_dtRunDate, v_strMesg, v_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode) Then
                _TransactionScope.Complete()
            Else
                _TransactionScope.Dispose()
                Throw New Exception(v_strErrMesg)
            End If
        End Using

        v_bReturn = True

        Return v_bReturn

    End Function

End Class
End Namespace
