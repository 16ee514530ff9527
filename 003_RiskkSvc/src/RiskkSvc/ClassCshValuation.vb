' Runs end-of-day cash valuation and cash diminution for one cycle and date through
' stored-procedure table adapters, and replays both over a range of days. EodCshValuation first
' checks exchange rates. Depending on the price/exchange-rate method, it either aborts on missing
' rates or records warnings that the last available rate was used, and then calls the main
' valuation procedure. EodCshDiminution runs only when the agency-rating setting is on, and it
' reports a processed-record count. CSHRevaluation and CSHReDiminution walk from the start date up
' to the current business date, each day in its own serializable transaction, and finish with a
' valuation-type-1 run on the business date. A failed day throws with that day's error text, and
' warnings build up in the by-reference string across every day.
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Transactions
Imports ValmeLor.ClassCommonLib
Imports RiskkSvc.DsProGenBo
Imports RiskkSvc.DsProGenBoTableAdapters

Namespace RiskkSvc
''' ====================================================================
''' Class Name: ClassCshValuation
''' ====================================================================
Public Class ClassCshValuation
    Inherits ClassValuation

    Public Sub New()

    End Sub

    ''' ====================================================================
    ''' Name: EODCshValuation
    ''' Purpose: to perform daily end of day cash valuation to determine accrued interest
    ''' ====================================================================
    <ComponentModel.Description("")>
    Public Function EodCshValuation(ByVal v_iCycle As Integer, ByVal v_iValuationType As Integer, ByVal v_dtmHstDate As Date,
                                    ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByRef r_strWarningMsg As String,
                                    Optional ByVal o_sFundCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = -1) As Boolean
        ' Failure paths return False without throwing, but there is no Try block, so exceptions
        ' from the adapter calls reach the caller.
        EodCshValuation = False
        ' The accrued-valuation setting plays no part in the checks; it is handed unchanged to the
        ' main valuation procedure at the end.
        Dim iIfAccrValuation As Integer = GetSetting(g_CompanyID, "AccruedValuation")

        '// ---------------------------
        '// Exchange Rate Check & Price Check
        Dim iValType As Integer
        Dim bCorpEventsOnThisDate As Boolean = False
        Dim iCorpEventCount As Integer = 0
        Dim sCorpEventStr As String = ""
        Dim iPriceEqERateMethod As Integer = GetSetting(g_CompanyID, "ValuationPriceERateMethod") ' Normal; Price and ExchangeRate not equal Then Exit Sub

        ' Any nonzero argument, the default -1 included, replaces the configured method. Only an
        ' explicit 0, as the revaluation loops pass, keeps the setting, so the strict branch below
        ' runs only when the effective value is 1.
        If v_iOvrValExchCheck <> 0 Then
            iPriceEqERateMethod = v_iOvrValExchCheck
        End If

        ' Any valuation type other than 1 is treated as 0.
        If v_iValuationType = 1 Then
            iValType = 1
        Else
            iValType = 0
        End If

        ' An empty fund code becomes "%%", the same pattern passed for the stock code, so the
        ' procedures always receive a pattern rather than an empty filter.
        If o_sFundCode = "" Then
            o_sFundCode = "%%"
        End If

        Dim _adptClshValExRChk As New sp_EodExchangeCheckTableAdapter
        Dim _dtClshValExRChk As New sp_EodExchangeCheckDataTable
        _adptClshValExRChk.Connection = GetConnection()

        '// Only Check Condition = 2 in Eod Val of Cash
        v_iOvrValExchCheck = 2
        ' The argument was overwritten with 2 just above, after the method was taken from it. So
        ' this check and the main valuation procedure both receive 2, whatever the caller passed.
        _dtClshValExRChk = _adptClshValExRChk.GetData(v_iCycle, v_dtmHstDate, "CSH", iValType, o_sFundCode, "%%", v_iOvrValExchCheck)

        ' Method 1 is strict: any row with PassFlag 0 stops the run before valuation.
        If iPriceEqERateMethod = 1 Then
            sCorpEventStr = ""

            If _dtClshValExRChk.Rows.Count > 0 Then
                ' The first ten failing rows are listed one per line. The eleventh replaces the
                ' whole list with a generic suffix, and later ones are only counted.
                For xrow As Integer = 0 To _dtClshValExRChk.Rows.Count - 1
                    If _dtClshValExRChk.Item(xrow).PassFlag = 0 Then
                        bCorpEventsOnThisDate = True
                        If iCorpEventCount < 10 Then
                            If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                            sCorpEventStr = sCorpEventStr & _dtClshValExRChk.Item(xrow).FundCurrency & "-" & _dtClshValExRChk.Item(xrow).StockCurrency & ", Source " & _dtClshValExRChk.Item(xrow).FXSource & " - Exchange Rate Not Found on " & v_dtmHstDate.ToShortDateString
                        ElseIf iCorpEventCount = 10 Then
                            sCorpEventStr = " - Exchange Rate Not Found on " & v_dtmHstDate.ToShortDateString
                        End If
                        iCorpEventCount += 1
                    End If
                Next

                ' No failed rows means the check passed, and the jump skips the abort handling. An
                ' empty result also reaches DoValuation by falling out of the If.
                If Not bCorpEventsOnThisDate Then GoTo DoValuation

                ' With more than ten failures the count is prefixed to the generic suffix. For
                ' example, 12 failures give "12 - Exchange Rate Not Found on <date>", and the
                ' error becomes "Process Aborted!12 - Exchange Rate Not Found on <date>".
                If iCorpEventCount > 10 Then
                    sCorpEventStr = iCorpEventCount & sCorpEventStr
                    If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                    r_strWarningMsg = r_strWarningMsg & sCorpEventStr

                    r_sErrMesg = "Process Aborted!" & sCorpEventStr
                    EodCshValuation = False
                    Exit Function
                Else
                    ' With one to ten failures the per-currency lines built above are dropped, and
                    ' only this generic text reaches both the error and the warnings.
                    r_sErrMesg = "Process Aborted! Exchange Rate Not Found on " & v_dtmHstDate.ToShortDateString
                    ' This is appended to warnings gathered earlier, including those from
                    ' previous days passed in by CSHRevaluation.
                    If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                    r_strWarningMsg = r_strWarningMsg & r_sErrMesg
                    EodCshValuation = False
                    Exit Function
                End If
            End If

        Else
            '// Condition as at 30 Oct 2015

            sCorpEventStr = ""

            '// Exchange Rate Check
            '-------------------------------------------------------------------------------------------------------------------------
            'Normal Method: check for exchange rate; exchange rate no found, system uses Last Available Exchange Rate. Non-Trading (no price) also compare to Last Available Exch Rate
            If _dtClshValExRChk.Rows.Count > 0 Then
                ' On the lenient path any non-empty Message is a warning, PassFlag is not
                ' consulted, and valuation always continues. The same ten-line cap applies: for
                ' example, 11 messages give "11 Exchange Rate Not Found on <date>, use Last
                ' Available Exchange Rate".
                iCorpEventCount = 0
                For xrow As Integer = 0 To _dtClshValExRChk.Rows.Count - 1
                    If _dtClshValExRChk.Item(xrow).Message <> "" Then
                        If iCorpEventCount < 10 Then
                            If sCorpEventStr.Length > 0 Then sCorpEventStr = sCorpEventStr & vbNewLine
                            sCorpEventStr = sCorpEventStr & _dtClshValExRChk.Item(xrow).FundCurrency & "-" & _dtClshValExRChk.Item(xrow).StockCurrency & ", Source " & _dtClshValExRChk.Item(xrow).FXSource & " - Exchange Rate Not Found on " & v_dtmHstDate.ToShortDateString & ", use Last Available Exchange Rate"
                        ElseIf iCorpEventCount = 10 Then
                            sCorpEventStr = " Exchange Rate Not Found on " & v_dtmHstDate.ToShortDateString & ", use Last Available Exchange Rate"
                        End If
                        iCorpEventCount += 1
                    End If
                Next
                If iCorpEventCount > 10 Then
                    sCorpEventStr = iCorpEventCount & sCorpEventStr
                End If
            End If
            If sCorpEventStr.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbNewLine
                r_strWarningMsg = r_strWarningMsg & sCorpEventStr
            End If
        End If

DoValuation:
        '// Completed The Validations
        '// ------------------
        '// Exchage Rate Check

        Dim _adptEodValMthd As New sp_EodValMethod_MainTableAdapter
        _adptEodValMthd.Connection = GetConnection()
        ' Runs the main procedure for cash ("CSH") across all stocks ("%%"), tagged with the
        ' company and the current identity; any error it raises propagates.
        _adptEodValMthd.EodValMethod_Main(v_iCycle, v_dtmHstDate, iValType, o_sFundCode, "%%", g_CompanyID,
                                          GetPrimaryIdentity, iIfAccrValuation, 0, 0, "CSH", v_iOvrValExchCheck)

        ' Reaching this point is the only way the function returns True.
        r_sMesg = "100% Completed"
        EodCshValuation = True
    End Function

    ''' ====================================================================
    ''' Name: EodCshDiminution
    ''' Purpose: to perform accumulate / diminution as per day cash valuation to determine accrued interest
    ''' ====================================================================
    Public Function EodCshDiminution(ByVal v_iCycle As Integer, ByVal v_iValuationType As Integer, ByVal v_dtmHstDate As Date,
                                     ByRef r_sMesg As String, ByRef r_sErrMesg As String,
                                     Optional ByVal o_sFundCode As String = "", Optional ByVal v_iOvrValExchCheck As Integer = -1) As Boolean
        ' Every exception, database errors included, is caught and turned into False with its
        ' message in r_sErrMesg, unlike EodCshValuation, which lets them propagate.
        Try
            EodCshDiminution = False

            Dim iIfAccrValuation As Integer = GetSetting(g_CompanyID, "AccruedValuation")
            Dim iPriceEqERateMethod As Integer = GetSetting(g_CompanyID, "ValuationPriceERateMethod")  ' Normal; Price and ExchangeRate not equal Then Exit Sub

            ' When this setting is off, diminution is skipped and the day still counts as a
            ' success with zero records, so CSHReDiminution commits empty transactions.
            Dim bCshBndDimAgencyRating As Boolean = GetSetting(g_CompanyID, "CshBndDimAgencyRating")
            If Not bCshBndDimAgencyRating Then
                r_sMesg = "100% Completed - 0 Records processed during Cash Diminution"
                EodCshDiminution = True
                Exit Function
            End If

            Dim iValType As Integer
            If v_iValuationType = 1 Then
                iValType = 1
            Else
                iValType = 0
            End If

            If o_sFundCode = "" Then
                o_sFundCode = "%%"
            End If

            Dim _adptSP As New pvBoDORDAVIOPositionMstHstGetCashHoldingSelectTableAdapter
            _adptSP.Connection = GetConnection()
            ' The diminution procedure gets a 300-second command timeout; the count query below
            ' keeps the adapter default.
            _adptSP.CommandTimeout = 300

            _adptSP.EodCshDiminution(v_iCycle, v_dtmHstDate, iValType, o_sFundCode, g_CompanyID, GetPrimaryIdentity,
                                     iIfAccrValuation, v_iOvrValExchCheck)

            Dim _adptCount As New pvBoDORDAVIOPositionMstHstGetCashHoldingSelectTableAdapter
            _adptCount.Connection = GetConnection()
            ' The reported count comes from a separate count query run after the diminution, with
            ' an empty final argument.
            Dim iCount As Integer = _adptCount.EodCshValuationTotalRecordCount(v_iCycle, v_dtmHstDate, iValType, o_sFundCode, g_CompanyID, "")

            r_sMesg = "100% Completed - " & iCount & " Records processed during Cash Diminution"
            EodCshDiminution = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            EodCshDiminution = False
        End Try
    End Function

    ''' ====================================================================
    ''' Name: CSHRevaluation
    ''' ====================================================================
    Public Function CSHRevaluation(v_intCycle As Integer, v_intValuationType As Integer, v_dtStartDate As Date, v_dtEndDate As Date,
                                   ByRef r_sWarningMsg As String,
                                   Optional o_strFundCode As String = "", Optional o_strStockCode As String = "") As Boolean
        Dim msg As String = ""
        Dim ErrMsg As String = ""

        Dim CurrDate As Date
        ' The first day comes from passing the day after v_dtStartDate to GetWeekDay with -1.
        CurrDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
        ' The caller's end date is discarded, so the range always runs up to the cycle's current
        ' business date.
        v_dtEndDate = GetBoBizDate(v_intCycle, 0)

        Do While CurrDate <= v_dtEndDate
            '// CURRDATE     = START DATE
            '// START DATE  = VALUATION START DATE
            Dim tTrOpt As New TransactionOptions
            ' Each day gets its own serializable transaction with a ten-minute timeout. Because
            ' each scope completes separately, days already valued stay committed when a later day
            ' fails, unless the caller holds an ambient transaction that Required joins.
            tTrOpt.IsolationLevel = IsolationLevel.Serializable
            Dim myTimeSpan As New TimeSpan(0, 10, 0)
            tTrOpt.Timeout = myTimeSpan
            Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOpt)
                ' Override 0 makes EodCshValuation keep the configured exchange-rate method. msg
                ' and ErrMsg are reused every day, and warnings keep accumulating in
                ' r_sWarningMsg.
                If EodCshValuation(v_intCycle, v_intValuationType, CurrDate, msg, ErrMsg, r_sWarningMsg, o_strFundCode, 0) Then
                    TranScope1.Complete()
                Else
                    ' Disposing without Complete rolls back this day's work, and the exception
                    ' then carries the day's error text out; no later day runs.
                    TranScope1.Dispose()
                    Throw New Exception(ErrMsg)
                End If
            End Using

            CurrDate = GetWeekDay(CurrDate, 1)
        Loop

        CurrDate = ConvertStrToDate("1-Jan-3000")

        '// ------------------
        '// Todate Valuation
        Dim tTrOptToDate As New TransactionOptions
        tTrOptToDate.IsolationLevel = IsolationLevel.Serializable
        Dim tsToDate As New TimeSpan(0, 10, 0)
        tTrOptToDate.Timeout = tsToDate
        Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOptToDate)
            ' The final run uses valuation type 1 on the business date, which the loop may already
            ' have valued with the caller's type.
            If EodCshValuation(v_intCycle, 1, v_dtEndDate, msg, ErrMsg, r_sWarningMsg, o_strFundCode, 0) Then
                TranScope1.Complete()
            Else
                TranScope1.Dispose()
                Throw New Exception(ErrMsg)
            End If
        End Using
        ' The function never returns False; every failure surfaces as an exception.
        CSHRevaluation = True
    End Function

    ''' ====================================================================
    ''' Name: CSHReDiminution
    ''' ====================================================================
    Public Function CSHReDiminution(v_intCycle As Integer, v_intValuationType As Integer, v_dtStartDate As Date, v_dtEndDate As Date,
                                    Optional o_strFundCode As String = "", Optional o_strStockCode As String = "") As Boolean
        Dim msg As String = ""
        Dim ErrMsg As String = ""

        Dim CurrDate As Date
        CurrDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
        ' As in CSHRevaluation, the end-date parameter is replaced by the current business date.
        v_dtEndDate = GetBoBizDate(v_intCycle, 0)

        Do While CurrDate <= v_dtEndDate
            '// CURRDATE     = START DATE
            '// START DATE  = VALUATION START DATE
            Dim tTrOpt As New TransactionOptions
            tTrOpt.IsolationLevel = IsolationLevel.Serializable
            Dim myTimeSpan As New TimeSpan(0, 10, 0)
            tTrOpt.Timeout = myTimeSpan
            Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOpt)

                ' EodCshDiminution catches its own exceptions, so a database error arrives here as
                ' False with the exception message in ErrMsg, and it is rethrown as a plain
                ' Exception with that text.
                If EodCshDiminution(v_intCycle, v_intValuationType, CurrDate, msg, ErrMsg, o_strFundCode, 0) Then
                    TranScope1.Complete()
                Else
                    TranScope1.Dispose()
                    Throw New Exception(ErrMsg)
                End If
            End Using

            CurrDate = GetWeekDay(CurrDate, 1)
        Loop

        CurrDate = ConvertStrToDate("1-Jan-3000")

        '// ------------------
        '// Todate Valuation
        Dim tTrOptToDate As New TransactionOptions
        tTrOptToDate.IsolationLevel = IsolationLevel.Serializable
        Dim tsToDate As New TimeSpan(0, 10, 0)
        tTrOptToDate.Timeout = tsToDate
        Using TranScope1 As New TransactionScope(TransactionScopeOption.Required, tTrOptToDate)
            ' A final diminution run with valuation type 1 on the business date, in its own
            ' transaction.
            If EodCshDiminution(v_intCycle, 1, v_dtEndDate, msg, ErrMsg, o_strFundCode, 0) Then
                TranScope1.Complete()
            Else
                TranScope1.Dispose()
                Throw New Exception(ErrMsg)
            End If
        End Using
        CSHReDiminution = True
    End Function

End Class
End Namespace
