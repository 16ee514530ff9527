' Values derivative ("DEV") positions for one date. It checks prices and exchange rates, turns the
' misses into warnings or an abort, lists zero-price findings, and then runs the main valuation
' procedure. When the effective method is 1, missing prices or rates make EodDevValuation return
' False with a "Process Aborted!" error; otherwise they only become warnings. DEVRevaluation
' drives it for one end-of-day run or across a date range, each run in a serializable transaction
' scope, and turns a False result into an exception carrying r_strErrMesg.
Imports System.Transactions
Imports RiskkCommon

Namespace RiskkSvc
Friend Class ClassDevValuation
    Inherits ClassValuation

    ''' <summary>
    ''' Appends to r_strWarningMsg and never clears it; r_strWarningMsg must not be Nothing, because
    ''' its Length is read before appending. If the price check returns no rows, the method reports
    ''' "100% Completed" and returns True at once, skipping the exchange-rate, zero-price and main
    ''' valuation steps.
    ''' </summary>
    Public Function EodDevValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                                    ByRef r_strMesg As String, ByRef r_strErrMesg As String, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", _
                                    Optional ByVal o_strStockCode As String = "", Optional ByVal intRowBar As Integer = -1, _
                                    Optional ByVal v_iOvrValExchCheck As Integer = 0) As Boolean

        Dim l_dtValDate As Date
        Dim l_intHstFlag As Integer
        Dim l_iValMethod As Integer = CInt(RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod"))
        Dim l_bNoPrice As Boolean = False
        Dim l_iPriceCount As Integer = 0
        Dim l_bXRateMiss As Boolean = False
        Dim l_iXRateCount As Integer = 0

        Dim l_iOvrValPriceERate As Integer = CInt(RiskkUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod"))
        Dim l_sWarnMsg As String = ""

        'please take note that ValDate must be a working day
        If v_intValuationType = 1 Then  'end-of-day Price/ERate
            l_intHstFlag = 1    'curr_pos from pv_price_currate
            l_dtValDate = RiskkUtility.GetBoBizDate(v_intCycle, 0)
        Else
            l_intHstFlag = 0    'curr_pos from pv_redeval_price_currate
            l_dtValDate = v_dtmHstDate
        End If

        If o_strFundCode = "" Then o_strFundCode = "%%"
        If o_strStockCode = "" Then o_strStockCode = "%%"

        Dim pv_rcom1 As New DsProGenBoTableAdapters.sp_EodPriceCheckTableAdapter
        Dim pv_rcom1Data As New DsProGenBo.sp_EodPriceCheckDataTable
        pv_rcom1.Connection = RiskkCommon.GetConnection

        Dim pv_rcom11 As New DsProGenBoTableAdapters.sp_EodExchangeCheckTableAdapter
        Dim pv_rcom11Data As New DsProGenBo.sp_EodExchangeCheckDataTable
        pv_rcom11.Connection = RiskkCommon.GetConnection
        ' The exchange-rate check runs before the override is applied and receives the raw
        ' v_iOvrValExchCheck; whichever branch runs below reads its rows.
        pv_rcom11Data = pv_rcom11.GetData(v_intCycle, l_dtValDate, "DEV", l_intHstFlag, o_strFundCode, o_strStockCode, v_iOvrValExchCheck)

        ' Same mapping as for bonds: a non-zero override replaces the setting, 1 selects method 3,
        ' 2 selects method 2, and other values keep the setting's method.
        If v_iOvrValExchCheck <> 0 Then
            l_iOvrValPriceERate = v_iOvrValExchCheck
        End If
        If l_iOvrValPriceERate = 1 Then
            l_iValMethod = 3
        End If

        If l_iOvrValPriceERate = 2 Then
            l_iValMethod = 2
        End If

        Dim pv_rcom22 As Object

'check all position is working day by same valdate, for end of day process
        If l_iOvrValPriceERate = 1 Then

            ' The strict branch asks the price check for method 3 and counts rows with PassFlag 0
            ' as misses.
            pv_rcom1Data = pv_rcom1.GetData(v_intCycle, l_dtValDate, l_intHstFlag, 3, "DEV", o_strFundCode, o_strStockCode)
            If pv_rcom1Data.Rows.Count > 0 Then
                l_sWarnMsg = ""
                For iCtr As Integer = 0 To pv_rcom1Data.Rows.Count - 1
                    If pv_rcom1Data(iCtr).PassFlag = 0 Then
                        l_bNoPrice = True
                        ' Up to ten misses are listed, one per line. On the eleventh miss the list
                        ' is replaced by one generic line, and later misses are only counted.
                        ' Example: 12 misses leave " - <message of the 11th> <date>".
                        If l_iPriceCount < 10 Then
                            If l_sWarnMsg.Length > 0 Then l_sWarnMsg = l_sWarnMsg & vbCrLf
                            l_sWarnMsg = l_sWarnMsg & pv_rcom1Data(iCtr).qStockCode & " - " & pv_rcom1Data(iCtr).Message & " " & l_dtValDate.ToShortDateString
                        ElseIf l_iPriceCount = 10 Then
                            l_sWarnMsg = " - " & pv_rcom1Data(iCtr).Message & " " & l_dtValDate.ToShortDateString
                        End If
                        l_iPriceCount = l_iPriceCount + 1
                    End If
                Next

                If l_bNoPrice Then
                    ' With 1 to 9 misses, the error is short and the misses go to the warnings.
                    If l_iPriceCount >= 10 Then
                        ' With exactly 10 misses, the ten listed lines follow the "10 Derivative
                        ' Securities" prefix directly. With 11 or more, the prefix is followed by
                        ' the single generic line, e.g. "12 Derivative Securities - <message>
                        ' <date>".
                        l_sWarnMsg = l_iPriceCount & " Derivative Securities" & l_sWarnMsg

                        If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
                        r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
                        r_strErrMesg = "Process Aborted!. " & l_sWarnMsg
                        Return False
                    Else
                        r_strErrMesg = "Process Aborted! Unable to Get Price on " & l_dtValDate.ToShortDateString
                        If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
                        r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
                        Return False
                    End If
                End If
            Else
                r_strMesg = "100% Completed"
                Return True
            End If

''''start exchange rate check
            If pv_rcom11Data.Rows.Count > 0 Then
                l_sWarnMsg = ""
                For iCtr As Integer = 0 To pv_rcom11Data.Rows.Count - 1
                    If pv_rcom11Data(iCtr).PassFlag = 0 Then
                        l_bXRateMiss = True
                        If l_iXRateCount < 10 Then
                            If l_sWarnMsg.Length > 0 Then l_sWarnMsg = l_sWarnMsg & vbCrLf
                            l_sWarnMsg = l_sWarnMsg & pv_rcom11Data(iCtr).FundCurrency & "-" & pv_rcom11Data(iCtr).StockCurrency & ", Source " & CInt(pv_rcom11Data(iCtr).FXSource) _
                                    & " - Exchange Rate Not Found on " & l_dtValDate.ToShortDateString
                        ElseIf l_iXRateCount = 10 Then
                            l_sWarnMsg = " - Exchange Rate Not Found on " & l_dtValDate.ToShortDateString
                        End If
                        l_iXRateCount = l_iXRateCount + 1
                    End If
                Next

                If l_bXRateMiss Then
                    ' The threshold here is more than 10: exactly 10 missing rates take the
                    ' short-error branch, and that branch does not add the listed rates to the
                    ' warnings.
                    If l_iXRateCount > 10 Then
                        ' Example: 11 misses give "11 - Exchange Rate Not Found on <date>".
                        l_sWarnMsg = l_iXRateCount & l_sWarnMsg

                        If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
                        r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
                        r_strErrMesg = "Process Aborted!" & l_sWarnMsg
                        Return False
                    Else
                        r_strErrMesg = "Process Aborted! Exchange Rate Not Found on " & l_dtValDate.ToShortDateString
                        Return False
                    End If
                End If
            End If
 ''''end exchange rate check

        Else

            ' The non-strict branch asks for method 2 and counts any row with a non-empty Message
            ' as a miss; these misses produce warnings only and never return False.
            pv_rcom1Data = pv_rcom1.GetData(v_intCycle, l_dtValDate, l_intHstFlag, 2, "DEV", o_strFundCode, o_strStockCode)
            If pv_rcom1Data.Rows.Count > 0 Then
                l_sWarnMsg = ""
                l_iPriceCount = 0
                For iCtr As Integer = 0 To pv_rcom1Data.Rows.Count - 1
                    If pv_rcom1Data(iCtr).Message <> "" Then
                        If l_iPriceCount < 10 Then
                            If l_sWarnMsg.Length > 0 Then l_sWarnMsg = l_sWarnMsg & vbCrLf
                            l_sWarnMsg = l_sWarnMsg & pv_rcom1Data(iCtr).qStockCode & " has No Price on " & l_dtValDate.ToShortDateString & ", " & pv_rcom1Data(iCtr).Message

                        ElseIf l_iPriceCount = 10 Then
                            l_sWarnMsg = " Derivative Securities has No Price on " & l_dtValDate.ToShortDateString & ", use Last Available Price"
                        End If
                        l_iPriceCount = l_iPriceCount + 1
                    End If
                Next

                ' Example: 15 misses give "15 Derivative Securities has No Price on <date>, use
                ' Last Available Price"; with exactly 10, the count is placed before the ten
                ' listed lines.
                If l_iPriceCount >= 10 Then
                    l_sWarnMsg = l_iPriceCount & l_sWarnMsg
                End If

            Else
                r_strMesg = "100% Completed"
                Return True
            End If

            If l_sWarnMsg.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
                r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
            End If

            ''''start exchange rate check
            l_sWarnMsg = ""
            ' Rates follow the same rules as prices here: up to ten are listed, anything beyond
            ' collapses to one counted line, and misses are only warned about.
            If pv_rcom11Data.Rows.Count > 0 Then
                l_sWarnMsg = ""
                l_iXRateCount = 0
                For iCtr As Integer = 0 To pv_rcom11Data.Rows.Count - 1
                    If pv_rcom11Data(iCtr).Message <> "" Then
                        If l_iXRateCount < 10 Then
                            If l_sWarnMsg.Length > 0 Then l_sWarnMsg = l_sWarnMsg & vbCrLf
                            l_sWarnMsg = l_sWarnMsg & pv_rcom11Data(iCtr).FundCurrency & "-" & pv_rcom11Data(iCtr).StockCurrency & ", Source " & CInt(pv_rcom11Data(iCtr).FXSource) _
                                    & " - Exchange Rate Not Found on " & l_dtValDate.ToShortDateString & ", use Last Available Exchange Rate"
                        ElseIf l_iXRateCount = 10 Then
                            l_sWarnMsg = " Exchange Rate Not Found on " & l_dtValDate.ToShortDateString & ", use Last Available Exchange Rate"
                        End If
                        l_iXRateCount = l_iXRateCount + 1
                    End If
                Next

                If l_iXRateCount >= 10 Then
                    l_sWarnMsg = l_iXRateCount & l_sWarnMsg
                End If

            End If

            If l_sWarnMsg.Length > 0 Then
                If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
                r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
            End If
            ''''end exchange rate check

        End If

        Dim pv_rcom2 As New DsProGenBoTableAdapters.sp_EodZeroPriceCheckPDTTableAdapter
        Dim pv_rcom2Data As New DsProGenBo.sp_EodZeroPriceCheckPDTDataTable
        pv_rcom2.Connection = RiskkCommon.GetConnection


        ' The zero-price check uses the effective method, whereas the price check above uses a
        ' fixed 3 or 2 per branch; each TestMessage becomes one warning line.
        pv_rcom2Data = pv_rcom2.GetData(v_intCycle, l_dtValDate, l_intHstFlag, l_iValMethod, "DEV", o_strFundCode, o_strStockCode)
        l_sWarnMsg = ""
        If pv_rcom2Data.Rows.Count > 0 Then
            l_sWarnMsg = ""
            For iCtr As Integer = 0 To pv_rcom2Data.Rows.Count - 1
                If l_sWarnMsg.Length > 0 Then l_sWarnMsg = l_sWarnMsg & vbCrLf
                l_sWarnMsg = l_sWarnMsg & pv_rcom2Data(iCtr).TestMessage
            Next
        End If
        If l_sWarnMsg.Length > 0 Then
            If r_strWarningMsg.Length > 0 Then r_strWarningMsg = r_strWarningMsg & vbCrLf
            r_strWarningMsg = r_strWarningMsg & l_sWarnMsg
        End If

        Dim pv_rcom3 As New DsProGenBoTableAdapters.sp_EodValMethod_MainTableAdapter
        pv_rcom3.Connection = RiskkCommon.GetConnection
        ' Main valuation for "DEV", with the amortization argument fixed at 0 and the adapter's
        ' default command timeout.
        pv_rcom3.EodValMethod_Main(v_intCycle, l_dtValDate, l_intHstFlag, o_strFundCode, o_strStockCode, g_CompanyID, RiskkUtility.GetPrimaryIdentity, 0, l_iValMethod, 0, "DEV", v_iOvrValExchCheck)

        r_strMesg = "100% Completed"

        Return True

    End Function

#Region "DEV REVALUATION"
    ''' <summary>
    ''' Type 1 runs once; any other type runs each date from the computed start to the end date,
    ''' then a final type-1 pass. Each call passes -1 and 0, so the company setting alone picks the
    ''' method. Warnings from every date accumulate in v_sWarningMsg.
    ''' </summary>
    Public Function DEVRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, _
                                   ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef v_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean
        Dim r_strMesg As String = "", r_strErrMesg As String = ""
        Dim l_dtDate As Date
        Dim l_blnReturn As Boolean = False

        If v_intValuationType = 1 Then
            l_dtDate = v_dtStartDate
            Using tran_devReval = New TransactionScope(TransactionScopeOption.Required, New TransactionOptions() With
                {.IsolationLevel = Transactions.IsolationLevel.Serializable,
                .Timeout = New TimeSpan(0, 10, 0)})

                If EodDevValuation(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, v_sWarningMsg, o_strFundCode, o_strStockCode, -1, 0) = True Then
                    tran_devReval.Complete()
                Else
                    ' Disposing without Complete rolls back this scope's work before r_strErrMesg
                    ' is thrown.
                    tran_devReval.Dispose()
                    Throw New Exception(r_strErrMesg)
                End If
            End Using
        Else
            ' Dates advance through RiskkUtility.GetWeekDay. Unless a caller's ambient transaction
            ' is joined, each date commits on its own, so an error on a later date leaves the
            ' earlier dates committed.
            l_dtDate = RiskkUtility.GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
            If l_dtDate = v_dtStartDate Then
                l_dtDate = v_dtStartDate
            End If
            While l_dtDate <= v_dtEndDate
                Using tran_devReval = New TransactionScope(TransactionScopeOption.Required, New TransactionOptions() With
                {.IsolationLevel = Transactions.IsolationLevel.Serializable,
                .Timeout = New TimeSpan(0, 10, 0)})

                    If EodDevValuation(v_intCycle, v_intValuationType, l_dtDate, r_strMesg, r_strErrMesg, v_sWarningMsg, o_strFundCode, o_strStockCode, -1, 0) = True Then
                        tran_devReval.Complete()
                    Else
                        tran_devReval.Dispose()
                        Throw New Exception(r_strErrMesg)
                    End If
                End Using
                l_dtDate = RiskkUtility.GetWeekDay(l_dtDate, 1)
            End While

            ' Type 1 makes EodDevValuation use the cycle's business date, so this far-future date
            ' does not affect the closing pass.
            l_dtDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
            Using tran_devReval = New TransactionScope(TransactionScopeOption.Required, New TransactionOptions() With
                {.IsolationLevel = Transactions.IsolationLevel.Serializable,
                .Timeout = New TimeSpan(0, 10, 0)})

                If EodDevValuation(v_intCycle, 1, l_dtDate, r_strMesg, r_strErrMesg, v_sWarningMsg, o_strFundCode, o_strStockCode, -1, 0) = True Then
                    tran_devReval.Complete()
                Else
                    tran_devReval.Dispose()
                    Throw New Exception(r_strErrMesg)
                End If
            End Using
        End If
        Return True
    End Function

#End Region

End Class
End Namespace
