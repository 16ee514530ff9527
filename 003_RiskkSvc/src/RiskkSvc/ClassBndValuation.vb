' Runs end-of-day and historical bond valuation and bond diminution: it works out a date, a
' history flag, a valuation method and fund/stock filters, then hands them to typed table adapters
' over stored procedures. EodBndValuation first runs a checking procedure whose server messages go
' through con_InfoMessage into the shared fields Val_sErrMsg and Val_sWarningMsg, and it aborts if
' the last message contains "Process Aborted". If the check passes, it runs the main "BND"
' valuation. EodBndDiminution does its work only when the CshBndDimAgencyRating setting is true.
' The Svr wrappers and the BondRevaluation/BondReDiminution loops call these methods and turn a
' result starting with "Process Aborted!" into an exception.
Imports System.Transactions
Imports RiskkCommon
Imports System.Data.SqlClient

Namespace RiskkSvc
Public Class ClassBndValuation
    Inherits ClassValuation

    ''' <summary>
    ''' Text of the last server message seen by con_InfoMessage; it is cleared before each checking
    ''' run so that a message from an earlier run cannot abort a later one.
    ''' </summary>
    Private Val_sErrMsg As String
    Private Val_sSODEOD As String
    ''' <summary>
    ''' Newline-joined text of every non-empty server message. Only EodBndValuationSvr resets it, so
    ''' repeated EodBndValuation calls keep appending, and it stays Nothing until a message arrives
    ''' or it is reset.
    ''' </summary>
    Private Val_sWarningMsg As String

#Region "Revaluation ( SrcMod_Val.bas -> LocalEodRevaluation() )"
    ''' <summary>
    ''' Runs EodBndValuation with row-bar 0, which selects SODEOD mode, and with recalculation True.
    ''' Any result not starting with "Process Aborted!" reports "100% Completed" and returns True;
    ''' an abort becomes an exception carrying the full text.
    ''' </summary>
    Public Function EodBndValuationSvr(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                                ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarning As String, Optional ByVal o_strFundCode As String = "", _
                                Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False, _
                                Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean
        Dim p_sQryStr As String
        Dim l_sMessage As String
        Dim l_bReturn As Boolean = False
        ' Clears warnings left by earlier runs on this instance, so r_strWarning carries only this
        ' call's messages.
        Val_sWarningMsg = ""
        p_sQryStr = EodBndValuation(v_intCycle, v_intValuationType, v_dtmHstDate, _
                                     r_strMesg, r_strErrMesg, r_strWarning, o_strFundCode, o_strStockCode, True, 0, v_iOvrValExchCheck)
        ' "Process Aborted!" is exactly 16 characters long, so 16 characters are enough to match
        ' the abort prefix; "Process OK" and any other text both count as success.
        l_sMessage = Left(p_sQryStr, 16)
        Select Case l_sMessage
            Case "Process Aborted!"
                l_bReturn = False
                Throw New Exception(p_sQryStr)
            Case "Process OK"
                r_strMesg = "100% Completed"
                l_bReturn = True
            Case Else
                r_strMesg = "100% Completed"
                l_bReturn = True
        End Select
        Return l_bReturn
    End Function

    ''' <summary>
    ''' Same wrapper pattern for diminution, except that r_strMesg is left as EodBndDiminution set
    ''' it, so the caller sees the processed record count.
    ''' </summary>
    Public Function EodBndDiminutionSvr(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
    ByRef r_strMesg As String, ByRef r_strErrMesg As String, Optional ByVal o_strFundCode As String = "", _
    Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False, _
    Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean
        Dim p_sQryStr As String
        Dim l_sMessage As String
        Dim l_bReturn As Boolean = False
        p_sQryStr = EodBndDiminution(v_intCycle, v_intValuationType, v_dtmHstDate, _
                                     r_strMesg, r_strErrMesg, o_strFundCode, o_strStockCode, True, v_iOvrValExchCheck)
        l_sMessage = Left(p_sQryStr, 16)
        Select Case l_sMessage
            Case "Process Aborted!"
                l_bReturn = False
                Throw New Exception(p_sQryStr)
            Case "Process OK"
                l_bReturn = True
            Case Else
                l_bReturn = True
        End Select
        Return l_bReturn
    End Function

    ''' <summary>
    ''' Returns a status string; failures from the checking procedure are thrown as exceptions.
    ''' Valuation type 1 uses the cycle's business date with history flag 1, and any other type uses
    ''' v_dtmHstDate with flag 0.
    ''' </summary>
    Public Function EodBndValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                                    ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarning As String, Optional ByVal o_strFundCode As String = "", _
                                    Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False, _
                                    Optional ByVal intRowBar As Integer = -1, Optional ByVal v_iOvrValExchCheck As Integer = 0) As String
        Dim p_strMesg As String = "Process OK"
        Dim l_dtmValDate As Date
        Dim l_intHstFlag As Integer
        Dim l_intCycle As Integer
        Dim l_iValMethod As Integer
        Dim l_iAmortMethod As Integer
        Dim l_iOvrValPriceERate As Integer

        l_iValMethod = RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod")
        l_iAmortMethod = RiskkUtility.GetSetting(g_CompanyID, "AmortizationMethod")

        ' The same company setting is read twice: l_iValMethod keeps it as the default method,
        ' while l_iOvrValPriceERate may be replaced by the caller's override below.
        l_iOvrValPriceERate = CInt(RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod"))

        If v_intValuationType = 1 Then
            l_intHstFlag = 1
            l_dtmValDate = RiskkUtility.GetBoBizDate(v_intCycle, 0)
        Else
            l_intHstFlag = 0
            l_dtmValDate = v_dtmHstDate
        End If

        ' A non-zero override replaces the setting, and the values 1 and 2 map to methods 3 and 2;
        ' any other value keeps the setting's method. Example: setting 2 with override 0 gives
        ' method 2, while override 1 gives method 3.
        If v_iOvrValExchCheck <> 0 Then
            l_iOvrValPriceERate = v_iOvrValExchCheck
        End If

        If l_iOvrValPriceERate = 1 Then
            l_iValMethod = 3
        End If

        If l_iOvrValPriceERate = 2 Then
            l_iValMethod = 2
        End If

        ' An empty filter is replaced with "%%", so the procedures never receive an empty fund or
        ' stock code.
        If o_strFundCode = "" Then o_strFundCode = "%%"
        If o_strStockCode = "" Then o_strStockCode = "%%"

        ' EodBndValuationSvr passes 0 here and so sets SODEOD; the revaluation loops leave the
        ' default -1 and so set ROLLTRAN.
        If intRowBar = -1 Then
            Val_sSODEOD = "ROLLTRAN"
        Else
            Val_sSODEOD = "SODEOD"
        End If

        Dim instance As New DsProBndBoTableAdapters.sp_EodBndValuationCheckingTableAdapter
        Dim moreErrorInfo As String
        instance.Connection = RiskkCommon.GetConnection
        ' With this flag, SQL errors of severity 16 or lower arrive as InfoMessage events instead
        ' of a SqlException, so con_InfoMessage collects them and execution reaches the test
        ' below.
        instance.Connection.FireInfoMessageEventOnUserErrors = True
        AddHandler instance.Connection.InfoMessage, AddressOf con_InfoMessage
        Val_sErrMsg = Nothing
        instance.BndValuationChecking(v_intCycle, l_dtmValDate, l_intHstFlag, o_strFundCode, o_strStockCode, l_iValMethod, v_iOvrValExchCheck)
        ' Only the last message received is tested, because con_InfoMessage overwrites Val_sErrMsg
        ' for each message; the earlier messages end up only in the warnings.
        If Not IsNothing(Val_sErrMsg) Then

            If Val_sErrMsg.Contains("Process Aborted") Then
                Throw New Exception(Val_sErrMsg)
            End If
        End If

        Dim pv_rcomoms As New DsProGenBoTableAdapters.sp_EodValMethod_MainTableAdapter
        pv_rcomoms.Connection = RiskkCommon.GetConnection
        pv_rcomoms.CommandTimeout = 300
        pv_rcomoms.EodValMethod_Main(v_intCycle, l_dtmValDate, l_intHstFlag, o_strFundCode, o_strStockCode, g_CompanyID, RiskkUtility.GetPrimaryIdentity, 0, l_iValMethod, l_iAmortMethod, "BND", v_iOvrValExchCheck)
        ' After the handler is detached, r_strWarning receives everything gathered since the last
        ' reset, not only this call's messages.
        RemoveHandler instance.Connection.InfoMessage, AddressOf con_InfoMessage
        r_strWarning = Val_sWarningMsg

        Return p_strMesg

    End Function

    ''' <summary>
    ''' Does its work only when CshBndDimAgencyRating converts to True; otherwise it reports 0
    ''' records. In both cases it returns "Process OK" and describes the outcome in r_strMesg.
    ''' </summary>
    Public Function EodBndDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                                    ByRef r_strMesg As String, ByRef r_strErrMesg As String, Optional ByVal o_strFundCode As String = "", _
                                    Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False, _
                                    Optional ByVal v_iOvrValExchCheck As Integer = 0) As String
        Dim p_strMesg As String = "Process OK"
        Dim l_dtmValDate As Date
        Dim l_intHstFlag As Integer
        Dim l_intCycle As Integer
        Dim l_bBondDimByAgency As Boolean
        Dim l_iValMethod As Integer
        Dim l_iAmortMethod As Integer
        Dim l_iOvrValPriceERate As Integer

        l_bBondDimByAgency = CBool(RiskkUtility.GetSetting(g_CompanyID, "CshBndDimAgencyRating"))

        l_iValMethod = RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod")
        l_iAmortMethod = RiskkUtility.GetSetting(g_CompanyID, "AmortizationMethod")

        l_iOvrValPriceERate = CInt(RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod"))

        If l_bBondDimByAgency = True Then
            If v_intValuationType = 1 Then
                l_intHstFlag = 1
                l_dtmValDate = RiskkUtility.GetBoBizDate(v_intCycle, 0)
            Else
                l_intHstFlag = 0
                l_dtmValDate = v_dtmHstDate
            End If

            If v_iOvrValExchCheck <> 0 Then
                l_iOvrValPriceERate = v_iOvrValExchCheck
            End If

            If l_iOvrValPriceERate = 1 Then
                l_iValMethod = 3
            End If

            If l_iOvrValPriceERate = 2 Then
                l_iValMethod = 2
            End If

            If o_strFundCode = "" Then o_strFundCode = "%%"
            If o_strStockCode = "" Then o_strStockCode = "%%"

            Dim pv_rcomv As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBndHoldingSelectTableAdapter
            pv_rcomv.Connection = RiskkCommon.GetConnection
            pv_rcomv.CommandTimeout = 300
            ' Diminution runs with a 300-second timeout and the caller's identity. The count below
            ' uses a separate adapter with the default timeout and passes an empty string in the
            ' identity position.
            pv_rcomv.EodBndDiminution(v_intCycle, l_dtmValDate, l_intHstFlag, o_strFundCode, o_strStockCode, g_CompanyID, RiskkUtility.GetPrimaryIdentity, l_iValMethod, l_iAmortMethod, v_iOvrValExchCheck)

            Dim pv_rcomvCount As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBndHoldingSelectTableAdapter
            pv_rcomvCount.Connection = RiskkCommon.GetConnection
            Dim l_iItemCount As Integer = pv_rcomvCount.EodBndValuationTotalRecordCount(v_intCycle, l_dtmValDate, l_intHstFlag, o_strFundCode, o_strStockCode, g_CompanyID, "", l_iValMethod, l_iAmortMethod)

            ' Example: a count of 42 gives "100% Completed - 42 Records processed during Bond
            ' Diminution".
            r_strMesg = "100% Completed - " & l_iItemCount & " Records processed during Bond Diminution"
        Else
            r_strMesg = "100% Completed - 0 Records processed during Bond Diminution"
        End If

        Return p_strMesg
    End Function

    ''' <summary>
    ''' Handles the messages in order. Val_sErrMsg ends as the last message's text, and each
    ''' non-empty text is appended to Val_sWarningMsg with a CRLF separator. Example: messages "A"
    ''' then "B" leave Val_sErrMsg = "B" and add "A", CRLF, "B" to the warnings.
    ''' </summary>
    Private Sub con_InfoMessage(sender As Object, e As SqlInfoMessageEventArgs)
        Dim err As SqlError

        Dim intRow As Integer = 100
        For iCtr As Integer = 0 To e.Errors.Count - 1
            Val_sErrMsg = e.Errors.Item(iCtr).Message
            Dim p_sMessageCode As String = e.Errors.Item(iCtr).Message
            Dim l_sMsg As String = e.Errors.Item(iCtr).Message
            ' Val_sWarningMsg starts as Nothing on a new instance, so it is set to empty before
            ' its Length is read.
            If IsNothing(Val_sWarningMsg) Then
                Val_sWarningMsg = ""
            End If

            If l_sMsg.Length > 0 Then
                If Val_sWarningMsg.Length > 0 Then Val_sWarningMsg = Val_sWarningMsg & vbCrLf
                Val_sWarningMsg = Val_sWarningMsg & Val_sErrMsg
            End If
        Next

    End Sub

#End Region

#Region "BOND REVALUATION"
    ''' <summary>
    ''' Runs one end-of-day revaluation or a range of dates, each run in its own serializable scope
    ''' with a ten-minute timeout. It returns True when it finishes; an abort throws after the
    ''' current scope rolls back. Because Val_sWarningMsg is never reset here, r_sWarningMsg ends up
    ''' holding the warnings from every date.
    ''' </summary>
    Public Function BondRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, _
                                ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False) As Boolean
        Dim r_strMesg As String = "", r_strErrMesg As String = ""
        Dim l_dtDate As Date

        If v_intValuationType = 1 Then ' if EOD bond revaluation
            Dim l_sSQLStr As String = ""
            Dim l_sMsg As String = ""
            ' TransactionScopeOption.Required joins the caller's ambient transaction if there is
            ' one; otherwise this scope commits or rolls back on its own.
            Dim l_options As New Transactions.TransactionOptions()
            Dim l_span As New TimeSpan(0, 10, 0)
            l_options.IsolationLevel = Transactions.IsolationLevel.Serializable
            l_options.Timeout = l_span
                Using tranRevaluation = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options)

                    ' With type 1, EodBndValuation takes the cycle's business date, so this start
                    ' date does not affect the run.
                    l_dtDate = v_dtStartDate
                    l_sMsg = EodBndValuation(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode, o_bReCalcInt)

                    l_sSQLStr = Left(l_sMsg, 16)
                    If l_sSQLStr = "Process Aborted!" Then
                        tranRevaluation.Dispose()
                        Throw New Exception(l_sMsg)
                    End If

                tranRevaluation.Complete()
                End Using
        Else 'if not EOD, do historical bond revaluation

            ' The first date is RiskkUtility.GetWeekDay applied with -1 to the day after the start
            ' date; later dates come from GetWeekDay with 1, while the date is not past the end
            ' date.
            l_dtDate = RiskkUtility.GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
            If l_dtDate = v_dtStartDate Then
                l_dtDate = v_dtStartDate
            End If
            While l_dtDate <= v_dtEndDate
                Dim l_sSQLStr As String = ""
                Dim l_sMsg As String = ""
                Dim l_options As New Transactions.TransactionOptions()
                Dim l_span As New TimeSpan(0, 10, 0)
                l_options.IsolationLevel = Transactions.IsolationLevel.Serializable
                l_options.Timeout = l_span

                ' Without an ambient transaction, each date commits on its own, so an abort on a
                ' later date leaves the earlier dates committed.
                Using tranRevaluation = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options)
                    l_sMsg = EodBndValuation(v_intCycle, v_intValuationType, l_dtDate, r_strMesg, r_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode, o_bReCalcInt)

                    l_sSQLStr = Left(l_sMsg, 16)
                    If l_sSQLStr = "Process Aborted!" Then
                        tranRevaluation.Dispose()
                        Throw New Exception(l_sMsg)
                    End If
                    tranRevaluation.Complete()
                End Using
                l_dtDate = RiskkUtility.GetWeekDay(l_dtDate, 1)
            End While

            ' The closing pass uses type 1, so this far-future date is ignored and the valuation
            ' runs on the cycle's business date after all historical dates.
            l_dtDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")

            Dim l_sSQLStr1 As String = ""
            Dim l_sMsg1 As String = ""
            Dim l_options1 As New Transactions.TransactionOptions()
            Dim l_span1 As New TimeSpan(0, 10, 0)
            l_options1.IsolationLevel = Transactions.IsolationLevel.Serializable
            l_options1.Timeout = l_span1


            Using tranRevaluation = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options1)
                l_sMsg1 = EodBndValuation(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, r_sWarningMsg, o_strFundCode, o_strStockCode, o_bReCalcInt)

                l_sSQLStr1 = Left(l_sMsg1, 16)
                If l_sSQLStr1 = "Process Aborted!" Then
                    tranRevaluation.Dispose()
                    Throw New Exception(l_sMsg1)
                End If
                tranRevaluation.Complete()
            End Using
        End If
        Return True
    End Function
#End Region

#Region "BOND REDIMINUTION"
    ''' <summary>
    ''' Same structure as BondRevaluation but calls EodBndDiminution; it returns no warnings and
    ''' discards each call's r_strMesg text.
    ''' </summary>
    Public Function BondReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, _
                                     ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", _
                                     Optional ByVal o_bReCalcInt As Boolean = False) As Boolean
        Dim r_strMesg As String = "", r_strErrMesg As String = ""
        Dim l_dtDate As Date

        If v_intValuationType = 1 Then ' if EOD Bond Redeminution
            Dim l_sSQLStr As String = ""
            Dim l_sMsg As String = ""
            Dim l_options As New Transactions.TransactionOptions()
            Dim l_span As New TimeSpan(0, 10, 0)
            l_options.IsolationLevel = Transactions.IsolationLevel.Serializable
            l_options.Timeout = l_span
            Using trandimin = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options)
                l_dtDate = v_dtStartDate
                l_sMsg = EodBndDiminution(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, o_strFundCode, o_strStockCode, o_bReCalcInt)
                l_sSQLStr = Left(l_sMsg, 16)
                If l_sSQLStr = "Process Aborted!" Then
                    trandimin.Dispose()
                    Throw New Exception(l_sMsg)
                End If
                trandimin.Complete()
            End Using
        Else ' if not eod historical bond Redeminution

            ' Date stepping and the closing type-1 pass follow the same rules as in
            ' BondRevaluation.
            l_dtDate = RiskkUtility.GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
            If l_dtDate = v_dtStartDate Then
                l_dtDate = v_dtStartDate
            End If
            While l_dtDate <= v_dtEndDate
                Dim l_sSQLStr As String = ""
                Dim l_sMsg As String = ""
                Dim l_options As New Transactions.TransactionOptions()
                Dim l_span As New TimeSpan(0, 10, 0)
                l_options.IsolationLevel = Transactions.IsolationLevel.Serializable
                l_options.Timeout = l_span
                Using trandimin = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options)
                    l_sMsg = EodBndDiminution(v_intCycle, v_intValuationType, l_dtDate, r_strMesg, r_strErrMesg, o_strFundCode, o_strStockCode, o_bReCalcInt)

                    l_sSQLStr = Left(l_sMsg, 16)
                    If l_sSQLStr = "Process Aborted!" Then
                        trandimin.Dispose()
                        Throw New Exception(l_sMsg)
                    End If
                    trandimin.Complete()
                End Using

                l_dtDate = RiskkUtility.GetWeekDay(l_dtDate, 1)
            End While

            l_dtDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")

            Dim l_sSQLStr1 As String = ""
            Dim l_sMsg1 As String = ""
            Dim l_options1 As New Transactions.TransactionOptions()
            Dim l_span1 As New TimeSpan(0, 10, 0)
            l_options1.IsolationLevel = Transactions.IsolationLevel.Serializable
            l_options1.Timeout = l_span1
            Using trandimin = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, l_options1)
                l_sMsg1 = EodBndDiminution(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, o_strFundCode, o_strStockCode, o_bReCalcInt)

                l_sSQLStr1 = Left(l_sMsg1, 16)
                If l_sSQLStr1 = "Process Aborted!" Then
                    trandimin.Dispose()
                    Throw New Exception(l_sMsg1)
                End If
                trandimin.Complete()
            End Using
        End If
        Return True
    End Function
#End Region

End Class
End Namespace
