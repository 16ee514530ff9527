' Works out per-fund order limits for one stock by filling columns of the given DataTable in place
' and returning that same table. When a stock code is given, each fund row first gets its fund
' value, current holding, frozen units and current percentage from helper lookups. If the price is
' positive, flagged rows are checked once more through VetoChecking_Nonstandard. Rows that pass
' then get a limit from RiskkLimitEngine.GetLimit. That limit is turned into a whole number of
' units through the price and the row's ERate, and for sells it is capped at the holding.
Namespace RiskkSvc
Partial Public Class ClassRadarStock

    Public Shared Function GetLatestLimitEngine(ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_dPrice As Double _
                                                      , ByVal v_strStockCode As String, ByVal v_DT As DataTable _
                                                      , Optional ByVal v_bSaveCheck As Boolean = False, Optional ByVal v_bAmendment As Boolean = False) As DataTable

        Dim dResult As Double
        Dim dLimitPercent As Double
        Dim bIsVeto As Boolean

        ' An empty table is returned unchanged.
        If v_DT.Rows.Count > 0 Then
            ' With an empty stock code only CurrentHolding is reset, and the price-based limit
            ' pass below still runs with that empty code.
            If v_strStockCode = "" Then
                For z As Integer = 0 To v_DT.Rows.Count - 1
                    v_DT(z)("CurrentHolding") = 0
                Next
            Else
                For z As Integer = 0 To v_DT.Rows.Count - 1
                    v_DT(z)("FundValue") = GetNAVByFundByStock(v_DT(z)("qFundCode").ToString(), v_strStockCode)
                    v_DT(z)("CurrentHolding") = GetCurrentHolding(v_DT(z)("qFundCode").ToString(), v_strStockCode, True)
                    ' Frozen units are looked up with a key made of the fund code and stock code
                    ' joined by "*", for example "F1*0005".
                    v_DT(z)("FreezeHolding") = GetTotalFreezeUnitByMasterID(v_DT(z)("qFundCode").ToString & "*" & v_strStockCode)
                    If CDbl(v_DT(z)("CurrentHolding")) > 0 Then
                        ' Example: holding 1000, frozen 200, price 50, ERate 2 gives a unit price
                        ' of 25.0000; 1200 × 25 = 30000 against a fund value of 600000 gives
                        ' 5.0000 percent.
                        v_DT(z)("CPercent") = Math.Round(((CDbl(v_DT(z)("CurrentHolding")) + CDbl(v_DT(z)("FreezeHolding"))) * Math.Round(v_dPrice / CDbl(v_DT(z)("ERate")), 4, MidpointRounding.AwayFromZero) / CDbl(v_DT(z)("FundValue"))) * 100, 4, MidpointRounding.AwayFromZero)
                    Else
                        v_DT(z)("CPercent") = 0
                    End If

                    If v_strOrderAllo = "O" And Not v_bAmendment Then
                        ' TPercent is overwritten only when the five broker values sum to at most
                        ' 1; otherwise the incoming value is kept.
                        If Not (CDbl(v_DT(z)("Broker1")) + CDbl(v_DT(z)("Broker2")) + CDbl(v_DT(z)("Broker3")) + CDbl(v_DT(z)("Broker4")) + CDbl(v_DT(z)("Broker5")) > 1) Then
                            v_DT(z)("TPercent") = CDbl(v_DT(z)("CPercent").ToString)
                        End If
                    End If
                Next

            End If

            ' A non-positive price zeroes RuleMax only; Threshold keeps whatever value it came in
            ' with.
            If v_dPrice <= 0 Then

                For z As Integer = 0 To v_DT.Rows.Count - 1
                    v_DT(z)("RuleMax") = 0
                Next
            Else

                dLimitPercent = 0
                dResult = 0
                ' The settle-day count comes from the exchange looked up for the stock and is
                ' computed once for all rows.
                Dim iNoOfSettleDay As Integer = GetNoOfSettleDays(RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode, ""))

                ' This pass has to finish before the next loop, because that loop reads the
                ' rewritten Veto value. Only rows holding "True" are re-evaluated.
                For e As Integer = 0 To v_DT.Rows.Count - 1
                    If CStr(v_DT(e)("Veto")) = "True" Then
                        v_DT(e)("Veto") = RiskkLimitEngine.VetoChecking_Nonstandard(v_DT(e)("qFundCode").ToString(), RiskkUtility.GetBoBizDate(0, 0), v_strStockCode, v_dPrice, CStr(v_DT(e)("Veto")), v_strTranMode, CDbl(v_DT(e)("CurrentHolding")))
                    End If
                Next

                For e As Integer = 0 To v_DT.Rows.Count - 1
                    ' Allocation mode "A" lets every row through whatever its Veto value.
                    If CStr(v_DT(e)("Veto")) = "True" Or v_strOrderAllo = "A" Then
                        If Not v_bSaveCheck Then
                            ' bIsVeto and dLimitPercent are declared once outside the loop and are
                            ' not reset per row, and both are read right after this call.
                            dResult = RiskkLimitEngine.GetLimit(bIsVeto, v_DT(e)("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, iNoOfSettleDay, 1, dLimitPercent, Nothing, "", "", v_dPrice)
                            ' For a sell where bIsVeto is false, both limits are simply the
                            ' current holding.
                            If Not bIsVeto And v_strTranMode = "S" Then
                                v_DT(e)("RuleMax") = CDbl(v_DT(e)("CurrentHolding"))
                                v_DT(e)("Threshold") = CDbl(v_DT(e)("CurrentHolding"))
                            Else
                                ' The limit is divided by the unit price rounded to 4 places.
                                ' Example: 100000 / (50 / 2 = 25) = 4000 units, and 4000.9 would
                                ' truncate to 4000.
                                Dim dResult1 As Double = dResult / Math.Round(v_dPrice / CDbl(v_DT(e)("ERate")), 4, MidpointRounding.AwayFromZero)
                                Dim dLimitPercent1 As Double = dLimitPercent / Math.Round(v_dPrice / CDbl(v_DT(e)("ERate")), 4, MidpointRounding.AwayFromZero)
                                ' Negative results are clamped to zero before truncation.
                                If dResult1 < 0 Then dResult1 = 0
                                If dLimitPercent1 < 0 Then dLimitPercent1 = 0

                                v_DT(e)("RuleMax") = Math.Truncate(dResult1)
                                v_DT(e)("Threshold") = Math.Truncate(dLimitPercent1)
                                ' For sells, a zero holding forces both limits to zero. Otherwise
                                ' each limit is capped at the holding, so a RuleMax of 4000 with a
                                ' holding of 3000 becomes 3000.
                                If v_strTranMode = "S" Then
                                    If CDbl(v_DT(e)("CurrentHolding")) = 0 Then
                                        v_DT(e)("RuleMax") = 0
                                        v_DT(e)("Threshold") = 0
                                    Else
                                        If CDbl(v_DT(e)("RuleMax")) > CDbl(v_DT(e)("CurrentHolding")) Then
                                            v_DT(e)("RuleMax") = CDbl(v_DT(e)("CurrentHolding"))
                                        End If
                                        If CDbl(v_DT(e)("Threshold")) > CDbl(v_DT(e)("CurrentHolding")) Then
                                            v_DT(e)("Threshold") = CDbl(v_DT(e)("CurrentHolding"))
                                        End If
                                    End If
                                End If
                            End If

                        Else

                            ' In save-check mode the limit is computed only for rows whose broker
                            ' values sum to more than zero. The conversion and caps that follow
                            ' match the non-save-check branch.
                            If CDbl(v_DT(e)("Broker1")) + CDbl(v_DT(e)("Broker2")) + CDbl(v_DT(e)("Broker3")) + CDbl(v_DT(e)("Broker4")) + CDbl(v_DT(e)("Broker5")) > 0 Then
                                dResult = RiskkLimitEngine.GetLimit(bIsVeto, v_DT(e)("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, iNoOfSettleDay, 1, dLimitPercent, Nothing, "", "", v_dPrice)
                                If Not bIsVeto And v_strTranMode = "S" Then
                                    v_DT(e)("RuleMax") = CDbl(v_DT(e)("CurrentHolding"))
                                    v_DT(e)("Threshold") = CDbl(v_DT(e)("CurrentHolding"))
                                Else
                                    Dim dResult1 As Double = dResult / Math.Round(v_dPrice / CDbl(v_DT(e)("ERate")), 4, MidpointRounding.AwayFromZero)
                                    Dim dLimitPercent1 As Double = dLimitPercent / Math.Round(v_dPrice / CDbl(v_DT(e)("ERate")), 4, MidpointRounding.AwayFromZero)
                                    If dResult1 < 0 Then dResult1 = 0
                                    If dLimitPercent1 < 0 Then dLimitPercent1 = 0

                                    v_DT(e)("RuleMax") = Math.Truncate(dResult1)
                                    v_DT(e)("Threshold") = Math.Truncate(dLimitPercent1)
                                    If v_strTranMode = "S" Then
                                        If CDbl(v_DT(e)("CurrentHolding")) = 0 Then
                                            v_DT(e)("RuleMax") = 0
                                            v_DT(e)("Threshold") = 0
                                        Else
                                            If CDbl(v_DT(e)("RuleMax")) > CDbl(v_DT(e)("CurrentHolding")) Then
                                                v_DT(e)("RuleMax") = CDbl(v_DT(e)("CurrentHolding"))
                                            End If
                                            If CDbl(v_DT(e)("Threshold")) > CDbl(v_DT(e)("CurrentHolding")) Then
                                                v_DT(e)("Threshold") = CDbl(v_DT(e)("CurrentHolding"))
                                            End If
                                        End If
                                    End If
                                End If
                            Else
                                ' Rows with no broker values get zero limits in save-check mode.
                                v_DT(e)("RuleMax") = 0
                                v_DT(e)("Threshold") = 0
                            End If
                        End If
                    Else
                        ' Rows still not flagged "True" in a non-"A" mode get zero limits.
                        v_DT(e)("RuleMax") = 0
                        v_DT(e)("Threshold") = 0
                    End If
                Next

            End If



        End If

        ' The caller's table instance is returned with its rows changed in place.
        Return v_DT
    End Function
End Class
End Namespace
