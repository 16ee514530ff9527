' Reconciles a table of cash maturity rows against stored position transactions, one row at a
' time. For each row it looks up a transaction matching fund, CP code, trade and maturity dates,
' rounded unit face value, rounded rate and currency. A matched row flagged CXL is reversed, and
' any other matched row is settled; an unmatched non-CXL row gets a newly created cash event, and
' an unmatched CXL row fails. Each row's Process column records the outcome, numDone counts
' successes and v_sErrMsg gathers messages. Funds touched by a reversal or a creation are rolled
' for trial balance and NAV after the loop, from the earliest trade date among those rows.
Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    ''' <summary>
    ''' All three parameters are updated in place: each row gets a Process value, numDone is
    ''' increased from whatever the caller passed, and messages are appended to v_sErrMsg.
    ''' </summary>
    Public Sub NorrotorCashMaturityProcessing(ByRef v_sDT As DataTable, ByRef v_sErrMsg As String, ByRef numDone As Integer)
        Dim sEventID As Object
        Dim sMATCode As String, sRPCode As String
        Dim StartDate As Date, MaturityDate As Date
        Dim v_dtCshMaturity As DsProGenBo.BoDORDAVIOPositionTrnDataTable
        ' Starts as a far-future sentinel so the first reversed or created trade date replaces it.
        ' If no row is reversed or created, the fund list stays empty and this value is never
        ' used.
        Dim resetDate As Date = "1-1-3000"
        Dim v_sFundList() As String
        ' Holds fund codes, each with a leading comma, such as ",F1,F2". The leading comma lets
        ' membership be tested against ",code,".
        Dim tmpFundList As String = ""

        For Each dr In v_sDT.Rows

            ' DDT is database-dependent particularly for datediff function.
            ' Make sure the backflag and settFlag will follow the primary key below.
            ' PRIMARY KEY (qEventTrxID,qCPCode,TradeDate,MaturityDate,UnitFaceValue,FromCashFlag,InterestAmount)
            Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            da.Connection = RiskkCommon.GetConnection()
            Dim s As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

            ' Unit face value is rounded to 2 decimals and the rate to 6 before matching, so
            ' 1000.004 is looked up as 1000.00. Only the first returned row is used below.
            v_dtCshMaturity = da.GetCshMaturityByFundCPUFVRateTradeMaturityDate(dr("qCPCode"), dr("qFundCode"), dr("TradeDate"), dr("MaturityDate"), Math.Round(dr("UnitFaceValue"), 2), Math.Round(dr("InterestRate"), 6), dr("qCurrencyCode"))

            If v_dtCshMaturity.Rows.Count > 0 Then
                If dr("Flag") = "CXL" Then
                    ' A cancellation proceeds only if the matched transaction is still in normal
                    ' status. Otherwise it is reported as already reversed and skipped.
                    If v_dtCshMaturity(0).ReversalFlag = ReversalStatus.Normal Then

                        Dim da1 As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                        da1.Connection = RiskkCommon.GetConnection()
                        Dim s1 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        ' Reloads by the matched row's qMasterID. The reversal, the fund list and
                        ' the roll date all use this master record rather than the matched row.
                        s1 = da1.GetDataByEventID(v_dtCshMaturity(0).qMasterID)

                        Dim oReverse As New ClassReverse
                        oReverse.ReverseCashMultipleEvent(s1(0).qEventTrxID, True, True)

                        'fund list
                        If (tmpFundList + ",").Contains("," + s1(0).qFundCode + ",") = False Then
                            tmpFundList = tmpFundList + "," + s1(0).qFundCode
                        End If

                        'find rolldate
                        If resetDate > s1(0).TradeDate Then
                            resetDate = s1(0).TradeDate
                        End If

                        dr("Process") = "Reversed"
                        numDone = numDone + 1
                    Else
                        dr("Process") = "Failed"
                        ' The first message has no leading line break; each later one is joined
                        ' with vbCrLf.
                        If v_sErrMsg = "" Then
                            v_sErrMsg = "Transaction reversed before. System auto skip : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                        Else
                            v_sErrMsg = v_sErrMsg & vbCrLf & "Transaction reversed before. System auto skip : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                        End If
                    End If
                Else
                    ' Settlement is applied only while the transaction is unsettled; an already
                    ' settled one is reported and skipped.
                    If v_dtCshMaturity(0).SettFlag = SettlementStatus.Unsettle Then

                        Dim sUpdMaster(1) As String

                        ' No need to recreate Interest Payment event because it is not matured yet 
                        ' For principal payment, SGD only; update SettFlag Only
                        sUpdMaster(0) = v_dtCshMaturity(0).qEventTrxID + "," + _
                                        CStr(CDbl(Math.Round(dr("UnitFaceValue") + dr("InterestAmount"), 2))) + "," + _
                                        CStr(0) + "," + _
                                        "DF" + "," + _
                                        "CSH"
                        ' The record is comma-separated: the event ID, then the amount
                        ' UnitFaceValue + InterestAmount rounded to 2 decimals, then 0, "DF" and
                        ' "CSH". For example, 1000 + 12.3456 gives "1012.35". CStr drops trailing
                        ' zeros, so 1012.50 becomes "1012.5". Only element 0 of the two-element
                        ' array is filled.
                        Dim v_cSS As New ClassSimSettlement

                        ' Settles as of the row's maturity date with source "DDT" and the row's
                        ' remarks.
                        v_cSS.UpdateSimSettle(sUpdMaster, False, _
                                                dr("MaturityDate"), "DDT", "", _
                                                dr("Remarks"), True, 0, 0)


                        dr("Process") = "Settled"
                        numDone = numDone + 1
                    Else
                        dr("Process") = "Failed"
                        If v_sErrMsg = "" Then
                            v_sErrMsg = "Transaction settled before. System auto skip : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                        Else
                            v_sErrMsg = v_sErrMsg & vbCrLf & "Transaction settled before. System auto skip : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                        End If
                    End If
                End If
            Else
                ' There is no existing transaction, so a non-CXL row is created from scratch.
                If dr("Flag") <> "CXL" Then

                    'if Institutional Funds/Fund of fund (Portfolio Valuation)
                    'Portfolio
                    sRPCode = "RP"
                    Dim sFundCode As String = dr("qFundCode")
                    ' For example, currency SGD and CP code ABC123 give the portfolio name
                    ' "RPF*SGD*ABC123".
                    Dim sPortfolioName As String = "RPF" & "*" & dr("qCurrencyCode") & "*" & dr("qCPCode")

                    StartDate = CDate(dr("TradeDate"))
                    MaturityDate = CDate(dr("MaturityDate"))
                    sMATCode = CStr(dr("qCPCode"))
                    Dim qCurrencyCode As String = dr("qCurrencyCode")
                    Dim InterestRateRate As Double = Math.Round(dr("InterestRate"), 6)
                    Dim UnitFaceValue As Double = Math.Round(dr("UnitFaceValue"), 2)
                    Dim stkDesc As String = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", dr("qFundCode"), "")
                    Dim InstrumentNameWCFFlag As String = "DF"
                    Dim Remarks As String = dr("Remarks")
                    Dim bInitCreateFlag As Boolean = True
                    Dim dAmount As Double

                    ' The row's interest amount is passed to the new event as its amount.
                    dAmount = dr("InterestAmount")

                    Dim nbValueDateCutOffAppliedFlag As Integer = 1

                    ' Runs before RecreateCashEvent, using the same CP code and currency.
                    AutoGenerateCpCodeStockCode(sMATCode, qCurrencyCode)
                    ' The user name comes from the current WCF ServiceSecurityContext, so this
                    ' needs a secured service call. StartDate and MaturityDate are each passed
                    ' twice. sEventID is not read again in this method.
                    RecreateCashEvent(sRPCode, sFundCode, sPortfolioName, _
                      StartDate, MaturityDate, sMATCode, _
                      qCurrencyCode, InterestRateRate, UnitFaceValue, _
                      stkDesc, InstrumentNameWCFFlag, Remarks, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, _
                      RiskkUtility.G_dtSysNow(), sEventID, True, StartDate, True, MaturityDate, bInitCreateFlag, _
                      dAmount, "", nbValueDateCutOffAppliedFlag)

                    If (tmpFundList + ",").Contains("," + sFundCode + ",") = False Then
                        tmpFundList = tmpFundList + "," + sFundCode
                    End If

                    'find rolldate
                    If resetDate > StartDate Then
                        resetDate = StartDate
                    End If

                    ' Counted as done, but it is also logged in v_sErrMsg so the generated
                    ' transaction is reported.
                    dr("Process") = "AutoGen"
                    numDone = numDone + 1

                    If v_sErrMsg = "" Then
                        v_sErrMsg = "Auto Generated Missing Transaction : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                    Else
                        v_sErrMsg = v_sErrMsg & vbCrLf & "Auto Generated Missing Transaction : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                    End If

                Else
                    ' A cancellation with nothing to cancel fails.
                    dr("Process") = "Failed"
                    If v_sErrMsg = "" Then
                        v_sErrMsg = "Cannot find transaction (CXL) : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                    Else
                        v_sErrMsg = v_sErrMsg & vbCrLf & "Cannot find transaction (CXL) : FundCode=" & dr("qFundCode") & " - CPCode=" & dr("qCPCode") & " - TradeDate=" & dr("TradeDate") & " - MatureDate=" & dr("MaturityDate") & " - UFV=" & dr("UnitFaceValue") & " - Rate=" & dr("InterestRate") & " - Currency=" & dr("qCurrencyCode")
                    End If
                End If
            End If

        Next ' next row

        'post trial balance
        v_sFundList = tmpFundList.Split(",")
        ' Splitting ",F1,F2" gives "", "F1" and "F2"; the empty leading entry is skipped below.
        If v_sFundList.Length > 0 Then
            For i = 0 To v_sFundList.Length - 1
                If v_sFundList(i) <> "" Then
                    Dim oAcc As New ClassAccounting
                    ' For each fund, the trial balance is rolled first and then NAV is rolled with
                    ' 0 and with 1. All of these start from the single earliest date, so a fund
                    ' may be rolled from before its own earliest change.
                    oAcc.RollTB(resetDate, v_sFundList(i), 0)
                    Dim ocl As New ClassSODEOD
                    ocl.RollNav(0, resetDate, v_sFundList(i), v_sErrMsg, "", 0)
                    ocl.RollNav(1, resetDate, v_sFundList(i), v_sErrMsg, "", 0)
                End If
            Next
        End If

    End Sub


End Class
End Namespace
