' Runs end-of-day equity valuation after price and exchange-rate checks, and replays it over a
' range of dates. EodEqtValuation reports its outcome as a string that either starts with "Process
' Aborted!" or equals "Process OK". EodEqtValuationSvr and EQTRevaluation compare its first 16
' characters and turn an abort into an exception. The effective exchange-check override chooses
' between two paths: a strict one that aborts on any failed price or rate, and a lenient one that
' turns missing data into warnings. A zero-price check then adds more warnings before the main
' valuation procedure runs. EQTRevaluation values each date in its own serializable transaction
' and ends with a valuation-type-1 run on the business date, optionally tolerating an abort on the
' last day.
Imports System.Transactions
Imports ValmeLor.ClassCommonLib
Imports RiskkSvc.DsProGenBo
Imports RiskkSvc.DsProGenBoTableAdapters

Namespace RiskkSvc
Public Class ClassEqtValuation
    Inherits ClassValuation

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Gives callers a Boolean: an abort becomes an exception carrying the full text, and any other
    ''' result returns True.
    ''' </summary>
    Public Function EodEqtValuationSvr(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date,
                                       ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMesg As String,
                                       Optional o_strFundCode As String = "", Optional o_strStockCode As String = "",
                                       Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean

        Dim strMsg As String
        strMsg = EodEqtValuation(v_intCycle, v_intValuationType, v_dtmHstDate, r_strMesg, r_strErrMesg, r_strWarningMesg, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)

        ' "Process Aborted!" is exactly 16 characters, so Left isolates the prefix; shorter
        ' results such as "Process OK" come back whole.
        Select Case Left(strMsg, 16)
            Case "Process Aborted!"
                Throw New Exception(strMsg)
            Case "Process OK"
                Return True
            Case Else

        End Select
        Return True
    End Function


    ''' ====================================================================
    ''' Name: EodEqtValuation
    ''' Purpose: to perform daily end of day equity valuation
    ''' ====================================================================
    Public Function EodEqtValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date,
                                    ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String,
                                    Optional o_strFundCode As String = "", Optional o_strStockCode As String = "",
                                    Optional ByVal v_iOvrValExchCheck As Integer = 0) As String

        ' The outcome is returned as text rather than a Boolean, and callers match on its prefix.
        Dim strTDRMesg As String = "Process Aborted! "
        Dim dtmHstDate As Date
        Dim iValType As Integer
        ' Both this and iOvrValExchCheck start from the same setting. iOvrValExchCheck chooses the
        ' branch, and iPriceEqERateMethod is the method code sent to the zero-price check and the
        ' valuation procedure.
        Dim iPriceEqERateMethod As Integer = GetSetting(g_CompanyID, "ValuationPriceERateMethod")
        Dim bCorpEventsOnThisDate As Boolean = False
        Dim iCorpEventCount As Integer = 0
        Dim bExchangeRateNotFound As Boolean = False
        Dim iExchangeRateNotFoundCount As Integer = 0
        Dim iOvrValExchCheck As Integer = GetSetting(g_CompanyID, "ValuationPriceERateMethod")
        Dim sCorpEventStr As String = ""

        ' Valuation type 1 ignores v_dtmHstDate and uses the cycle's current business date; any
        ' other type is treated as 0 with the given date.
        If v_intValuationType = 1 Then
            iValType = 1
            dtmHstDate = GetBoBizDate(v_intCycle, 0)
        Else
            iValType = 0
            dtmHstDate = v_dtmHstDate
        End If

        ' Empty filters become the "%%" pattern for both fund and stock.
        If o_strFundCode = "" Then
            o_strFundCode = "%%"
        End If
        If o_strStockCode = "" Then
            o_strStockCode = "%%"
        End If

        Dim _adptEdtPrcChk As New sp_EodPriceCheckTableAdapter
        Dim _dtEdtPrcChk As New sp_EodPriceCheckDataTable
        _adptEdtPrcChk.Connection = GetConnection()

        Dim _adptEdtExRChk As New sp_EodExchangeCheckTableAdapter
        Dim _dtEdtExRChk As New sp_EodExchangeCheckDataTable
        _adptEdtExRChk.Connection = GetConnection()
        ' The exchange check receives the raw override argument, before it replaces the setting
        ' below. With the default 0 it therefore gets 0 even when the setting is 1 or 2.
        _dtEdtExRChk = _adptEdtExRChk.GetData(v_intCycle, dtmHstDate, "EQT", iValType, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)
        If v_iOvrValExchCheck <> 0 Then
            iOvrValExchCheck = v_iOvrValExchCheck
        End If

        ' Method codes are remapped: an effective value of 1 sends method 3, and 2 sends method 2.
        ' Any other value leaves the setting as the method.
        If iOvrValExchCheck = 1 Then
            iPriceEqERateMethod = 3
        End If
        If iOvrValExchCheck = 2 Then
            iPriceEqERateMethod = 2
        End If

        '// Price and Exchange tobe Same      - "PERr"
        '// Exchange rate only                - "ERr"
        '// Exchange Rate at Price No Quote   - "NPrice"
        If iOvrValExchCheck = 1 Then    '"PERr"

            '// ----------------------
            '// Price Check
            _dtEdtPrcChk = _adptEdtPrcChk.GetData(v_intCycle, dtmHstDate, iValType, 3, "EQT", o_strFundCode, o_strStockCode)
            ' Strict path. When the price check returns no rows this block is skipped, and the
            ' method reports success below without running the zero-price check or the valuation
            ' procedure.
            If _dtEdtPrcChk.Rows.Count > 0 Then
                sCorpEventStr = ""
                For xrow As Integer = 0 To _dtEdtPrcChk.Rows.Count - 1
                    ' Only PassFlag 0 counts as a failure here, with the same ten-line cap and
                    ' count prefix as the rate check.
                    If _dtEdtPrcChk.Item(xrow).PassFlag = 0 Then
                        bCorpEventsOnThisDate = True
                        If iCorpEventCount < 10 Then
                            If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr + vbNewLine
                            sCorpEventStr = sCorpEventStr & _dtEdtPrcChk.Item(xrow).qStockCode & " - " & _dtEdtPrcChk.Item(xrow).Message & " " & dtmHstDate.ToShortDateString
                        ElseIf iCorpEventCount = 10 Then
                            sCorpEventStr = " - " & _dtEdtPrcChk.Item(xrow).Message & " " & dtmHstDate.ToShortDateString
                        End If
                        iCorpEventCount += 1
                    End If
                Next

                If bCorpEventsOnThisDate Then
                    ' Price and rate failures both use 11 or more as the cut-off. For example,
                    ' 12 price failures give "12 Equity Securities -
                    ' <message of the 11th> <date>".
                    If iCorpEventCount > 10 Then
                        sCorpEventStr = iCorpEventCount & " Equity Securities" & sCorpEventStr
                        If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbNewLine
                        r_strWarningMsg = r_strWarningMsg & sCorpEventStr
                        strTDRMesg = "Process Aborted!" & sCorpEventStr
                        Return strTDRMesg
                    Else
                        ' Ten or fewer failures return only the generic text and leave
                        ' r_strWarningMsg untouched.
                        strTDRMesg = "Process Aborted! Unable to Get Price on " & dtmHstDate.ToShortDateString
                        Return strTDRMesg
                    End If
                End If

                '// ----------------------------
                '// Exchange Rate Check
                sCorpEventStr = ""
                ' Once prices pass, an empty rate result or one with no failed rows jumps to the
                ' zero-price check and valuation; any failed rate aborts.
                If _dtEdtExRChk.Rows.Count <= 0 Then
                    GoTo ProcessExErChk
                Else
                    For xrow As Integer = 0 To _dtEdtExRChk.Rows.Count - 1
                        If _dtEdtExRChk.Item(xrow).PassFlag = 0 Then
                            bExchangeRateNotFound = True
                            If iExchangeRateNotFoundCount < 10 Then
                                If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                                sCorpEventStr = sCorpEventStr & _dtEdtExRChk.Item(xrow).FundCurrency & "-" & _dtEdtExRChk.Item(xrow).StockCurrency & ", Source " & _dtEdtExRChk.Item(xrow).FXSource & " - Exchange Rate Not Found on " & dtmHstDate.ToShortDateString
                            ElseIf iExchangeRateNotFoundCount = 10 Then
                                sCorpEventStr = " - Exchange Rate Not Found on " & dtmHstDate.ToShortDateString
                            End If
                            iExchangeRateNotFoundCount += 1
                        End If
                    Next

                    If Not bExchangeRateNotFound Then GoTo ProcessExErChk
                    ' For example, 11 rate failures put "11 - Exchange Rate Not Found on <date>"
                    ' in the warnings and return "Process Aborted!11 - ...". One to ten failures
                    ' return only the generic text and leave the warnings unchanged.
                    If iExchangeRateNotFoundCount > 10 Then
                        sCorpEventStr = iExchangeRateNotFoundCount & sCorpEventStr
                        If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                        r_strWarningMsg = r_strWarningMsg & sCorpEventStr
                        strTDRMesg = "Process Aborted!" & sCorpEventStr
                        Return strTDRMesg
                    Else
                        strTDRMesg = "Process Aborted! Exchange Rate Not Found on " & dtmHstDate.ToShortDateString
                        Return strTDRMesg
                    End If

                End If
            End If
            r_strMesg = "100% Completed"
            Return "Process OK"
        Else
            '// ----------------------
            '// Price Check
            _dtEdtPrcChk = _adptEdtPrcChk.GetData(v_intCycle, dtmHstDate, iValType, 2, "EQT", o_strFundCode, o_strStockCode)
            ' Lenient path. No price rows returns success at once, skipping the rate warnings, the
            ' zero-price check and the valuation.
            If _dtEdtPrcChk.Rows.Count > 0 Then
                sCorpEventStr = ""
                iCorpEventCount = 0
                For xrow As Integer = 0 To _dtEdtPrcChk.Rows.Count - 1
                    ' A non-empty Message is only a warning; for example, 12 such rows end as "12
                    ' Equity Securities has No Price on <date>, use Last Available Price".
                    If _dtEdtPrcChk.Item(xrow).Message <> "" Then
                        If iCorpEventCount < 10 Then
                            If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                            sCorpEventStr = sCorpEventStr & _dtEdtPrcChk.Item(xrow).qStockCode & " has No Price on " & dtmHstDate.ToShortDateString & ", " & _dtEdtPrcChk.Item(xrow).Message
                        ElseIf iCorpEventCount = 10 Then
                            sCorpEventStr = " Equity Securities has No Price on " & dtmHstDate.ToShortDateString & ", use Last Available Price"
                        End If
                        iCorpEventCount += 1
                    End If
                    ' Even on this path a row with PassFlag 0 aborts immediately, naming that
                    ' stock. Price warnings gathered so far are lost, since they have not yet been
                    ' appended to r_strWarningMsg.
                    If _dtEdtPrcChk.Item(xrow).PassFlag = 0 Then
                        strTDRMesg = "Process Aborted! Unable to Get Price on " & dtmHstDate.ToShortDateString & " StockCode " & _dtEdtPrcChk.Item(xrow).qStockCode
                        Return strTDRMesg
                    End If
                Next
                If iCorpEventCount > 10 Then
                    sCorpEventStr = iCorpEventCount & sCorpEventStr
                End If
            Else
                r_strMesg = "100% Completed"
                Return "Process OK"
            End If
            ' Price warnings are added to r_strWarningMsg only once every price row has been
            ' checked without an abort.
            If sCorpEventStr.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                r_strWarningMsg = r_strWarningMsg & sCorpEventStr
            End If

            '// ----------------------------
            '// Exchange Rate Check
            sCorpEventStr = ""
            If _dtEdtExRChk.Rows.Count > 0 Then
                iExchangeRateNotFoundCount = 0
                For xrow As Integer = 0 To _dtEdtExRChk.Rows.Count - 1
                    ' Rate rows only warn here: PassFlag is ignored, and valuation goes ahead with
                    ' the last available rate.
                    If _dtEdtExRChk.Item(xrow).Message <> "" Then
                        If iExchangeRateNotFoundCount < 10 Then
                            If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                            sCorpEventStr = sCorpEventStr & _dtEdtExRChk.Item(xrow).FundCurrency & "-" & _dtEdtExRChk.Item(xrow).StockCurrency & ", Source " & _dtEdtExRChk.Item(xrow).FXSource & " - Exchange Rate Not Found on " & dtmHstDate.ToShortDateString & ", use Last Available Exchange Rate"
                        ElseIf iExchangeRateNotFoundCount = 10 Then
                            sCorpEventStr = " Exchange Rate Not Found on " & dtmHstDate.ToShortDateString & ", use Last Available Exchange Rate"
                        End If
                        iExchangeRateNotFoundCount += 1
                    End If
                Next

                If iExchangeRateNotFoundCount > 10 Then
                    sCorpEventStr = iExchangeRateNotFoundCount & sCorpEventStr
                End If
            End If
            If sCorpEventStr.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                r_strWarningMsg = r_strWarningMsg & sCorpEventStr
            End If
        End If

' Both paths arrive here only when nothing has aborted; the strict path gets here only by GoTo.
ProcessExErChk:

        '/// At Here if "NPrice"  - Exchange Rate at Price No Quote
        Dim _adptEdtZPRPDTChk As New sp_EodZeroPriceCheckPDTTableAdapter
        Dim _dtEdtZPRPDTChk As New sp_EodZeroPriceCheckPDTDataTable
        _adptEdtZPRPDTChk.Connection = GetConnection()
        ' The zero-price check uses the remapped method code, and every returned TestMessage joins
        ' the warnings with no ten-row cap.
        _dtEdtZPRPDTChk = _adptEdtZPRPDTChk.GetData(v_intCycle, dtmHstDate, iValType, iPriceEqERateMethod, "EQT", o_strFundCode, o_strStockCode)

        sCorpEventStr = ""
        If _dtEdtZPRPDTChk.Rows.Count > 0 Then
            For xrow As Integer = 0 To _dtEdtZPRPDTChk.Rows.Count - 1
                If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                sCorpEventStr = sCorpEventStr & _dtEdtZPRPDTChk.Item(xrow).TestMessage

            Next
        End If
        If sCorpEventStr.Length > 0 Then
            If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg + vbNewLine
            r_strWarningMsg = r_strWarningMsg & sCorpEventStr
        End If

        Dim _adptValMthd As New sp_EodValMethod_MainTableAdapter
        _adptValMthd.Connection = GetConnection()
        _adptValMthd.CommandTimeout = 300
        ' The main valuation runs with a 300-second timeout. It passes 0 where the cash valuation
        ' passes the accrued-valuation setting, and it receives the raw override argument.
        _adptValMthd.EodValMethod_Main(v_intCycle, dtmHstDate, iValType, o_strFundCode, o_strStockCode, g_CompanyID,
                                       GetPrimaryIdentity, 0, iPriceEqERateMethod, 0, "EQT", v_iOvrValExchCheck)
        r_strMesg = "100% Completed"
        Return "Process OK"
    End Function

    ''' ====================================================================
    ''' Name: EQTRevaluation
    ''' ====================================================================
    Public Function EQTRevaluation(v_intCycle As Integer, v_intValuationType As Integer, v_dtStartDate As Date, v_dtEndDate As Date,
                                   ByRef r_sWarningMsg As String,
                                   Optional o_strFundCode As String = "", Optional o_strStockCode As String = "",
                                   Optional o_iSkipExceptionForCorpEvent As Integer = 0) As Boolean
        Dim msg As String = ""
        Dim ErrMsg As String = ""

        Dim CurrDate As Date
        ' Valuation type 1 makes a single run and ignores the date range, since EodEqtValuation
        ' replaces CurrDate with the business date anyway.
        If v_intValuationType = 1 Then
            CurrDate = v_dtStartDate
            Dim sErr As String = ""
            Dim sRtnValue As String = ""
            Dim tTrOpt As New TransactionOptions
            Dim myTimeSpan As New TimeSpan(0, 10, 0)
            tTrOpt.IsolationLevel = IsolationLevel.Serializable
            tTrOpt.Timeout = myTimeSpan
            Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOpt)
                ' Override 2 forces the lenient path with method 2, so from here only a price row
                ' with PassFlag 0 can abort.
                sRtnValue = EodEqtValuation(v_intCycle, 1, CurrDate, msg, ErrMsg, r_sWarningMsg, o_strFundCode, o_strStockCode, 2)
                sErr = Left(sRtnValue, 16)
                Select Case (sErr)
                    Case "Process Aborted!"
                        ' An abort rolls back and throws the result text; any other result
                        ' commits.
                        TranScope1.Dispose()
                        Throw New Exception(sRtnValue)
                    Case Else
                        TranScope1.Complete()
                End Select
            End Using
        Else
            ' The first day is derived as in the cash loop, but here the caller's end date is kept
            ' as the upper bound.
            CurrDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
            If CurrDate = v_dtStartDate Then
                CurrDate = v_dtStartDate
            End If

            Do While CurrDate <= v_dtEndDate
                '// CURRDATE     = START DATE
                '// START DATE  = VALUATION START DATE

                Dim sErr As String = ""
                Dim sRtnValue As String = ""
                Dim tTrOpt As New TransactionOptions
                Dim myTimeSpan As New TimeSpan(0, 10, 0)
                tTrOpt.IsolationLevel = IsolationLevel.Serializable
                tTrOpt.Timeout = myTimeSpan
                Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOpt)
                    sRtnValue = EodEqtValuation(v_intCycle, v_intValuationType, CurrDate, msg, ErrMsg, r_sWarningMsg, o_strFundCode, o_strStockCode, 2)
                    sErr = Left(sRtnValue, 16)
                    Select Case (sErr)
                        Case "Process Aborted!"
                            TranScope1.Dispose()
                            ' With o_iSkipExceptionForCorpEvent nonzero, an abort on the last day
                            ' leaves the loop without an exception, that day rolled back, and goes
                            ' on to the to-date run. An abort on any earlier day always throws,
                            ' while already completed days stay committed unless an ambient
                            ' transaction exists.
                            If o_iSkipExceptionForCorpEvent <> 0 And v_dtEndDate = CurrDate Then
                                Exit Do
                            Else
                                Throw New Exception(sRtnValue)
                            End If


                        Case Else
                            TranScope1.Complete()
                    End Select
                End Using
                CurrDate = GetWeekDay(CurrDate, 1)
            Loop

            '// ------------------
            '// Todate Valuation

            CurrDate = ConvertStrToDate("1-Jan-3000")
            Dim sErr2 As String = ""
            Dim sRtnValue2 As String = ""
            Dim tTrOptToDate As New TransactionOptions
            Dim tsToDate As New TimeSpan(0, 10, 0)
            tTrOptToDate.IsolationLevel = IsolationLevel.Serializable
            tTrOptToDate.Timeout = tsToDate
            Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOptToDate)
                ' The 1-Jan-3000 date is passed here, but with valuation type 1 EodEqtValuation
                ' values the current business date instead.
                sRtnValue2 = EodEqtValuation(v_intCycle, 1, CurrDate, msg, ErrMsg, r_sWarningMsg, o_strFundCode, o_strStockCode, 2)
                sErr2 = Left(sRtnValue2, 16)
                Select Case (sErr2)
                    Case "Process Aborted!"
                        TranScope1.Dispose()
                        ' With the skip flag set, an aborted to-date run is rolled back silently
                        ' and the method still returns True.
                        If o_iSkipExceptionForCorpEvent = 0 Then
                            Throw New Exception(sRtnValue2)
                        End If
                    Case Else
                        TranScope1.Complete()
                End Select
            End Using
        End If
        ' Returns True whenever no exception was thrown, including runs where the last day or the
        ' to-date run was rolled back.
        Return True
    End Function

End Class
End Namespace
