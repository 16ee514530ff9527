' Implements pre-trade and end-of-day compliance checks for funds and securities: veto rules,
' numeric limit headroom, breach reporting and a few supporting lookups. Veto checks read fund and
' stock veto rows and build a semicolon-separated string of "True,<veto>" or "False,<veto>"
' segments, which VetoChecking reduces to one Boolean and the first failing veto name. Most limit
' checks call the sp_LimitEngine table adapter for one fund and stock, then adjust each row's
' Available_Limit in memory for pending orders, rating rules or exchange rates before comparing it
' with an order amount. Breach tables built by GetBreachDetails_Transaction feed
' SaveGenBreachDetail and CreateBreachAppTrn, while GenerateRadarAudit runs both veto and limit
' checks over a day's positions and writes the breaches to the audit table. Adapters open on
' RiskkCommon.GetConnection, and most calls pass the caller's identity name from
' ServiceSecurityContext.Current, which must therefore be set.
Imports System.ServiceModel

Namespace RiskkSvc
Public Class RiskkLimitEngine

#Region "VETO Checking"

    ''' <summary>
    ''' Evaluates every veto rule linked to the fund and stock and returns one segment per evaluated
    ''' rule, "True,&lt;veto&gt;;" or "False,&lt;veto&gt;;", in row order; rows with a rule type not
    ''' listed below add nothing. Veto is set to the failing veto's name by the equality, flag,
    ''' comparison and list rules (types 6 to 19 reach these by jumping), so after several failures
    ''' it holds the last one; a type 5 pass clears it, and types 20 and 21 never touch it.
    ''' Non-numeric values reaching types 3 or 4 make CDbl throw.
    ''' </summary>
    Public Shared Function VetoCheckingDet(VetoFund As String, VetoStock As String, ByRef Veto As String, v_bShortSell As Boolean, v_sProductType As String) As String
        Dim PVSTA As New DsProRskMoTableAdapters.pv_VetoFund_VetoStockSelectByFundCodeStockCodeTableAdapter
        Dim dt As New DsProRskMo.pv_VetoFund_VetoStockByFundCodeStockCodeDataTable
        Dim sVeto() As String
        Dim i As Integer
        Dim Result As String = ""
        ' Outcome of the list match in rule type 5; every pass through that loop rewrites it, so
        ' its starting value matters only before the first type 5 row.
        Dim v_bVeto As Boolean = True

        PVSTA.Connection = RiskkCommon.GetConnection

        ' Each row pairs a rule value VF_Value with the stock's VS_Value, which may be null, under
        ' the veto name VF_Veto and the rule type Ve_VetoType.
        dt = PVSTA.GetDataByFundandStock(VetoFund, VetoStock)

        If dt.Count > 0 Then

            For i = 0 To dt.Count - 1
                ' Ve_VetoType selects the comparison. Types 6 to 19 apply only when v_sProductType
                ' matches their product code and otherwise pass; on a match they jump into the
                ' equality body (Sector) or the flag body (MoreLessChecking) for the same row.
                ' When a jumped-to body finishes, control reaches the next Case and leaves the
                ' Select, so only that one body runs.
                Select Case dt(i).Ve_VetoType
                    Case 1  'Equal
Sector:
                        ' A ShortSell veto adds no segment at all unless v_bShortSell is set, so
                        ' only short positions are checked against it; this skip also applies when
                        ' types 6 to 8 or 12 to 15 jump here.
                        If dt(i).VF_Veto = "ShortSell" And v_bShortSell = False Then 'skip the different checking since short sell stock allow negative units 
                        Else

                            ' A stock with no value for this veto fails an equality rule, as does
                            ' any stock value that differs from the rule's VF_Value; only an exact
                            ' string match passes.
                            If dt.Item(i).IsVS_ValueNull Then
                                Veto = dt(i).VF_Veto
                                Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            ElseIf dt(i).VS_Value <> dt(i).VF_Value Then
                                Veto = dt(i).VF_Veto
                                Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            Else
                                Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                            End If
                        End If
                    Case 2  ' Different
MoreLessChecking:
                        ' Flag rule: fails only when the stock's value is exactly "1"; a null or
                        ' any other value passes. Types 9 to 11 and 16 to 19 reuse this body via
                        ' GoTo.
                        If Not dt.Item(i).IsVS_ValueNull Then
                            If dt(i).VS_Value = "1" Then
                                Veto = dt(i).VF_Veto
                                Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            Else
                                Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                            End If
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    ' Fails when the rule's value, as a number, is greater than the stock's; e.g.
                    ' VF_Value "5" with VS_Value "3" fails, "3" with "5" passes, and equal values
                    ' pass. A null stock value passes.
                    Case 3  ' >
                        If Not dt.Item(i).IsVS_ValueNull Then
                            If CDbl(dt(i).VF_Value) > CDbl(dt(i).VS_Value) Then
                                Veto = dt(i).VF_Veto
                                Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            Else
                                Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                            End If
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If


                    ' Mirror of type 3: fails when the rule's number is below the stock's, e.g.
                    ' "2" against "7"; equal values and a null stock value pass.
                    Case 4  ' <
                        If Not dt.Item(i).IsVS_ValueNull Then
                            If CDbl(dt(i).VF_Value) < CDbl(dt(i).VS_Value) Then
                                Veto = dt(i).VF_Veto
                                Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            Else
                                Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                            End If
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    ' List rule: a null stock value fails at once, and Exit Select leaves without
                    ' scanning the list.
                    Case 5
                        If dt.Item(i).IsVS_ValueNull Then
                            Veto = dt(i).VF_Veto
                            Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                            Exit Select
                        End If
                        ' VF_Value is a comma-separated list of allowed values compared exactly,
                        ' with no trimming, so "A, B" holds " B" and does not match "B". Split
                        ' always yields at least one element, so the loop below always sets
                        ' v_bVeto.
                        sVeto = dt(i).VF_Value.ToString.Split(",")
                        ' On a match, Veto is cleared and one True segment is written; on no
                        ' match, each miss overwrites Veto, so it ends as "<veto>-<last list
                        ' item>". Example: VF_Value "A,B" and VS_Value "C" for veto X give Veto
                        ' "X-B" and the segment "False,X-B;".
                        For j As Integer = 0 To sVeto.Count - 1
                            If dt(i).VS_Value = sVeto(j) Then
                                Veto = ""
                                v_bVeto = True
                                Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                                Exit For
                            Else
                                v_bVeto = False
                                Veto = dt(i).VF_Veto & "-" & sVeto(j)
                            End If
                        Next

                        If Not v_bVeto Then
                            Result = Result & "False" & "," & Veto & ";"
                        End If

                    ' Types 6, 7, 8, 12, 13, 14 and 15 apply the equality rule only to EQT, BND,
                    ' CSH, FWD, LNK, DEV and IRS products respectively; any other product type
                    ' passes the row.
                    Case 6
                        If v_sProductType = "EQT" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 7
                        If v_sProductType = "BND" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 8
                        If v_sProductType = "CSH" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    ' Types 9, 10, 11, 16, 17, 18 and 19 apply the flag rule only to EQT, BND,
                    ' CSH, FWD, LNK, DEV and IRS products respectively; other product types pass.
                    Case 9

                        If v_sProductType = "EQT" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 10
                        If v_sProductType = "BND" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 11

                        If v_sProductType = "CSH" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 12
                        If v_sProductType = "FWD" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 13
                        If v_sProductType = "LNK" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 14
                        If v_sProductType = "DEV" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 15
                        If v_sProductType = "IRS" Then
                            GoTo Sector
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 16

                        If v_sProductType = "FWD" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 17

                        If v_sProductType = "LNK" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 18

                        If v_sProductType = "DEV" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    Case 19

                        If v_sProductType = "IRS" Then
                            GoTo MoreLessChecking
                        Else
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        End If

                    ' Product-type allow rule: passes only when the rule's value equals
                    ' v_sProductType. Veto is left as it was, so VetoChecking takes the name from
                    ' this segment instead.
                    Case 20
                        If dt(i).VF_Value = v_sProductType Then
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        Else
                            Result = Result & "False" & "," & dt(i).VF_Veto & ";"
                        End If

                    ' Product-type deny rule: fails only when the rule's value equals
                    ' v_sProductType; Veto is left unchanged here too.
                    Case 21
                        If dt(i).VF_Value <> v_sProductType Then
                            Result = Result & "True" & "," & dt(i).VF_Veto & ";"
                        Else
                            Result = Result & "False" & "," & dt(i).VF_Veto & ";"

                        End If

                End Select
            Next
        Else
            ' With no veto rows for this fund and stock, the result is the single segment
            ' "True,Nil" with no trailing separator, which VetoChecking reads as a pass.
            Result = "True" & "," & "Nil"
        End If

        Return Result

    End Function

    ''' <summary>
    ''' Reduces VetoCheckingDet to pass or fail: False with Veto set to the first failing veto's
    ''' name, or True with Veto cleared. With ov_bCrossTrade set, a fund-level CrossTrade veto is
    ''' checked first, and a hit returns False at once, leaving Veto with "CrossTrade" appended to
    ''' whatever the caller passed in.
    ''' </summary>
    Public Shared Function VetoChecking(VetoFund As String, VetoStock As String, ByRef Veto As String, v_sProductType As String, Optional ov_bShortSell As Boolean = False, Optional ov_bCrossTrade As Boolean = False) As Boolean
        Dim Result() As String
        Dim i As Integer

        If ov_bCrossTrade = True Then
            Dim bCrossTrade As Boolean
            ' VetoFundCheck returns False when the fund has a CrossTrade veto row with value "1".
            bCrossTrade = VetoFundCheck(VetoFund, "CrossTrade", "1", Veto)

            If bCrossTrade = False Then
                VetoChecking = bCrossTrade
                Exit Function
            End If
        End If


        ' Splitting on ";" leaves an empty last element after the trailing separator; it does not
        ' start with "False", so it can only count as a pass, and an empty result, when every row
        ' was skipped, also returns True.
        Result = VetoCheckingDet(VetoFund, VetoStock, Veto, ov_bShortSell, v_sProductType).ToString.Split(";")

        ' Stops at the first False segment and keeps the text after its first comma as Veto.
        ' Example: "True,Sector;False,Rating;" returns False with Veto "Rating". The Veto value
        ' written inside VetoCheckingDet is always replaced here.
        For i = 0 To Result.Count - 1
            If Result(i).StartsWith("False") Then
                VetoChecking = False
                Veto = Result(i).ToString.Substring(Result(i).IndexOf(",") + 1)
                Exit For

            Else
                Veto = ""
                VetoChecking = True
            End If

        Next
    End Function

    ''' <summary>
    ''' Fund-only veto lookup: returns False when any veto row exists for the fund, type and value,
    ''' and then appends the type name to v_sVeto rather than replacing it; with no row it returns
    ''' True and leaves v_sVeto as passed.
    ''' </summary>
    Public Shared Function VetoFundCheck(v_sFund As String, v_sVetoType As String, v_sValue As String, ByRef v_sVeto As String) As Boolean

        Dim dtVetoFund As New dsSDFCompliance._VetoFundDataTable
        Dim staVetoFund As New dsSDFComplianceTableAdapters._VetoFundTableAdapter
        staVetoFund.Connection = RiskkCommon.GetConnection

        dtVetoFund = staVetoFund.GetDataByFundVetoValue(v_sFund, v_sVetoType, v_sValue)

        If dtVetoFund.Rows.Count > 0 Then
            v_sVeto = v_sVeto & v_sVetoType
            VetoFundCheck = False
        Else
            VetoFundCheck = True
        End If

    End Function

#End Region

#Region "Limit functions"

#Region "Get Limit From Database"
    ''' <summary>
    ''' Returns the tightest remaining headroom for one fund and stock: the smallest Available_Limit
    ''' across the limit engine's rows after pending orders in v_DT are taken off. It also sets
    ''' r_dThreshold to the smallest Limit_Threshold, which may come from a different row.
    ''' r_bLimitFlag tells whether any limit row exists; with none the result is 0 and r_dThreshold
    ''' keeps the caller's value. Example: rows (500, 50) and (300, 80) return 300 with threshold
    ''' 50.
    ''' </summary>
    Public Shared Function GetLimit(ByRef r_bLimitFlag As Boolean, v_strFundCode As String, v_strStockCode As String, v_strTranMode As String, v_strOrderAllo As String, iSettleLeg As Integer, Optional iCashLimit As Integer = 1, Optional ByRef r_dThreshold As Double = 0, Optional v_DT As DataTable = Nothing, Optional ByVal v_sBuySell As String = "", Optional ByVal v_sTempTranID As String = "", Optional ByVal v_dTranPrice As Double = 0) As Double
        ' Converted value of the BUY rows in v_DT. It is taken off Cash limits in full and off
        ' rating limits either in full or halved; SELL rows never reduce it.
        Dim dTranNetProceed As Double = 0.0
        'For checking same fund and different stocks.
        Dim dtSameFund As New DataTable
        ' Accumulator keyed by LimitType and Attribute. TotalAmount is a string column, so each
        ' addition parses it back with CDbl and stores the new sum as text again.
        Dim LimitType As New DataColumn("LimitType", GetType(System.String))
        dtSameFund.Columns.Add(LimitType)
        Dim Attribute As New DataColumn("Attribute", GetType(System.String))
        dtSameFund.Columns.Add(Attribute)
        Dim TotalAmount As New DataColumn("TotalAmount", GetType(System.String))
        dtSameFund.Columns.Add(TotalAmount)

        '----------------------------
        If Not IsNothing(v_DT) Then
            ' Each pending order row needs OrderQty, BuySell, Price, ERate and qStockCode; rows
            ' whose OrderQty is zero or less are ignored entirely.
            For i = 0 To v_DT.Rows.Count - 1
                Dim dBuy As Double = 0.0
                Dim dSell As Double = 0.0

                If CDbl(v_DT(i).Item("OrderQty")) > 0 Then
                    If v_DT(i).Item("BuySell").ToString = "BUY" Then
                        ' Order value in the limit currency is quantity times price divided by the
                        ' exchange rate; e.g. 1000 units at 2.00 with ERate 4 gives 500.
                        dBuy = CDbl(v_DT(i).Item("OrderQty")) * CDbl(v_DT(i).Item("Price")) / CDbl(v_DT(i).Item("ERate"))
                        'Consolidate same fund same group as per OA decision.
                        dTranNetProceed = dTranNetProceed + dBuy
                    ElseIf v_DT(i).Item("BuySell").ToString = "SELL" Then
                        ' A SELL row's value is negative and only counts toward attribute totals
                        ' when the caller's own side v_sBuySell is "SELL".
                        dSell = CDbl(v_DT(i).Item("OrderQty")) * CDbl(v_DT(i).Item("Price")) / CDbl(v_DT(i).Item("ERate")) * -1
                    End If

                    ' loop the stock attribute based on stock code and group to check other non cash limits
                    ' sum the transaction and store it in the new datatable
                    If v_sBuySell = "SELL" Then
                        ' For a BUY row dSell is 0 and dBuy stays positive; for a SELL row dBuy
                        ' was 0 and becomes the negative sell value, e.g. -500. When v_sBuySell is
                        ' not "SELL", SELL rows add 0 to every attribute total.
                        dBuy = dBuy + dSell
                    End If

                    Dim dt_StockAttribute As New dsSDFCompliance._Limit_StockAttributeDataTable
                    Dim sta_StockAttribute As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    sta_StockAttribute.Connection = RiskkCommon.GetConnection

                    ' Every LimitType and Attribute pair the stock belongs to receives this
                    ' order's amount, so one order can reduce several non-cash limits.
                    dt_StockAttribute = sta_StockAttribute.GetDataByStockCode(v_DT(i).Item("qStockCode").ToString)

                    For j = 0 To dt_StockAttribute.Rows.Count - 1
                        If dtSameFund.Rows.Count > 0 Then
                            Dim bNewtransaction As Boolean = False
                            ' Adds to the first matching accumulator row or appends a new one,
                            ' keeping one row per pair; the empty-table branch below appends the
                            ' same way.
                            For h = 0 To dtSameFund.Rows.Count - 1
                                If dt_StockAttribute(j).LimitType = dtSameFund(h)("LimitType").ToString And dt_StockAttribute(j).Attribute = dtSameFund(h)("Attribute").ToString Then
                                    dtSameFund(h)("TotalAmount") = CDbl(dtSameFund(h)("TotalAmount")) + dBuy

                                    bNewtransaction = True
                                    Exit For
                                End If
                            Next

                            If Not bNewtransaction Then
                                Dim drLimitAttribute As DataRow
                                drLimitAttribute = dtSameFund.NewRow
                                drLimitAttribute("LimitType") = dt_StockAttribute(j).LimitType
                                drLimitAttribute("Attribute") = dt_StockAttribute(j).Attribute
                                drLimitAttribute("TotalAmount") = dBuy
                                dtSameFund.Rows.Add(drLimitAttribute)
                            End If

                        Else
                            Dim drLimitAttribute As DataRow
                            drLimitAttribute = dtSameFund.NewRow
                            drLimitAttribute("LimitType") = dt_StockAttribute(j).LimitType
                            drLimitAttribute("Attribute") = dt_StockAttribute(j).Attribute
                            drLimitAttribute("TotalAmount") = dBuy
                            dtSameFund.Rows.Add(drLimitAttribute)
                        End If
                    Next
                End If
            Next
        End If
        '------------------------------------------
        GetLimit = 0
        Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
        Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

        staLimit.Connection = RiskkCommon.GetConnection

        Dim iCloseCycle As Integer = 0

        ' Close cycle stays 0 for company "NM"; otherwise it comes from the fund and stock, and
        ' together with the offset -1 it picks the business date passed to the limit engine.
        If g_CompanyID <> "NM" Then
            iCloseCycle = RiskkUtility.GetCloseCycle(v_strFundCode, v_strStockCode)
        End If

        ' Tran mode and order allocation are upper-cased before the call, and the caller's
        ' identity name and v_sTempTranID go to the engine together with iCashLimit and
        ' v_dTranPrice.
        dtLimit = staLimit.GetData(GetBoBizDate(iCloseCycle, -1), v_strFundCode, v_strStockCode, v_strTranMode.ToUpper, v_strOrderAllo.ToUpper, iSettleLeg, g_CompanyID, v_sTempTranID, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, iCashLimit, v_dTranPrice)  ' As per OA suggestion, Cash Limit here should use purchase price;

        ' The flag reports only whether limit rules exist, not whether any of them is breached.
        If dtLimit.Rows.Count > 0 Then
            r_bLimitFlag = True
        Else
            r_bLimitFlag = False
        End If

        ' These adjustments change the rows of this in-memory table only; nothing is written back
        ' to the database.
        For i = 0 To dtLimit.Rows.Count - 1
            ' Cash limits lose the BUY value of the pending orders, e.g. 1000 available minus 300
            ' pending leaves 700.
            If dtLimit(i).LimitType = "Cash" Then
                dtLimit(i).Available_Limit = dtLimit(i).Available_Limit - dTranNetProceed
            ElseIf dtLimit(i).LimitType = "RateGPAA" Or dtLimit(i).LimitType = "RateGPA" Or dtLimit(i).LimitType = "RateGPBBB" Then
                Dim sProdType As String = RiskkUtility.GetDesc("qProductType", "aaDORDAVIOSecuritySdf", "qStockCode", v_strStockCode)

                If sProdType = "CSH" Then
                    dtLimit(i).Available_Limit = dtLimit(i).Available_Limit * 2 - dTranNetProceed / 2
                ElseIf sProdType = "BND" Then
                    Dim dtMaturity As Date, dtCurrentDate As Date
                    dtMaturity = RiskkUtility.GetDesc("EffectiveMaturity", "aaBndSecurityPdf", "qBndLink", v_strStockCode)
                    dtCurrentDate = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_strFundCode, v_strStockCode))
                    ' DateDiff counts whole days from the current business date to effective
                    ' maturity; 365 or fewer, including negative counts for past maturities, take
                    ' the doubled rule.
                    If DateDiff(DateInterval.Day, dtCurrentDate, dtMaturity) < 366 Then
                        dtLimit(i).Available_Limit = dtLimit(i).Available_Limit * 2 - dTranNetProceed / 2
                    Else
                        dtLimit(i).Available_Limit = dtLimit(i).Available_Limit - dTranNetProceed
                    End If
                End If
            Else
                ' Any other limit type loses the accumulated order total for the same LimitType
                ' and Attribute, e.g. a row with 800 available and a 250 total for its pair leaves
                ' 550; pairs absent from dtSameFund stay unchanged.
                For j = 0 To dtSameFund.Rows.Count - 1
                    If dtLimit(i).LimitType = dtSameFund(j)("LimitType").ToString And dtLimit(i).Attribute = dtSameFund(j)("Attribute").ToString Then
                        dtLimit(i).Available_Limit = dtLimit(i).Available_Limit - CDbl(dtSameFund(j)("TotalAmount"))
                        Exit For
                    End If
                Next
            End If
        Next

        ' Each minimum is taken separately, starting from the first row's values.
        If dtLimit.Rows.Count > 0 Then
            For i = 0 To dtLimit.Rows.Count - 1
                If i = 0 Then
                    GetLimit = dtLimit(i).Available_Limit
                    r_dThreshold = dtLimit(i).Limit_Threshold
                Else
                    If dtLimit(i).Available_Limit < GetLimit Then
                        GetLimit = dtLimit(i).Available_Limit
                    End If

                    If dtLimit(i).Limit_Threshold < r_dThreshold Then
                        r_dThreshold = dtLimit(i).Limit_Threshold
                    End If
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Returns the limit engine's raw rows for one fund and stock with no pending-order or rating
    ''' adjustment. Unlike GetLimit it always derives the close cycle, whatever g_CompanyID is, and
    ''' passes an empty temp transaction ID.
    ''' </summary>
    Public Shared Function GetLimitDetails(v_sFundCode As String, v_sStockCode As String, v_sTranMode As String, v_sOrderAllo As String, v_iSettleLeg As Integer, Optional v_iCashLimit As Integer = 1, Optional v_dTranPrice As Double = 0) As DsProRskMo.sp_LimitEngineDataTable
        Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
        staLimit.Connection = RiskkCommon.GetConnection

        Return staLimit.GetData(GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), -1), v_sFundCode, v_sStockCode, v_sTranMode.ToUpper, v_sOrderAllo.ToUpper, v_iSettleLeg, g_CompanyID, "", ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_iCashLimit, v_dTranPrice)
    End Function

#End Region


#Region "Get LimitBreaches for Free Entities ,Bulk, Maintenance Transaction"

    ''' <summary>
    ''' Lists each limit rule whose remaining Available_Limit is below v_dTranAmount, one row per
    ''' rule with the fund's name, threshold and rule maximum. An amount equal to the limit is not a
    ''' breach; e.g. 1000 available against 1200 gives RuleMax 1000 and OrderAmount 1200. With an
    ''' empty fund code, or no limit rows, the table comes back empty but with its columns. Tran
    ''' mode and allocation are passed as given, not upper-cased.
    ''' </summary>
    Public Shared Function GetBreachDetails_Transaction(v_strFundCode As String, v_strStockCode As String, v_dTranAmount As Double, v_strTranMode As String, v_strOrderAllo As String, iSettleLeg As Integer, v_iCashFlag As Integer, v_sTempTranID As String, Optional v_dTranPrice As Double = 0) As DataTable

        ' SaveGenBreachDetail and CreateBreachAppTrn read this table's LimitType, Attribute,
        ' RuleMax and OrderAmount columns by name.
        Dim dtBreach As New DataTable("LimitBreaches")
        Dim colCode As New DataColumn("Code", GetType(System.String))
        dtBreach.Columns.Add(colCode)
        Dim colName As New DataColumn("Name", GetType(System.String))
        dtBreach.Columns.Add(colName)
        Dim colLimitType As New DataColumn("LimitType", GetType(System.String))
        dtBreach.Columns.Add(colLimitType)
        Dim colLimitAttribute As New DataColumn("Attribute", GetType(System.String))
        dtBreach.Columns.Add(colLimitAttribute)
        Dim colThreshold As New DataColumn("Threshold", GetType(System.Double))
        dtBreach.Columns.Add(colThreshold)
        Dim colRuleMax As New DataColumn("RuleMax", GetType(System.Double))
        dtBreach.Columns.Add(colRuleMax)
        Dim colUsed As New DataColumn("OrderAmount", GetType(System.Double))
        dtBreach.Columns.Add(colUsed)

        If v_strFundCode <> "" Then
            Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
            Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

            staLimit.Connection = RiskkCommon.GetConnection

            dtLimit = staLimit.GetData(GetBoBizDate(GetCloseCycle(v_strFundCode, v_strStockCode), -1), v_strFundCode, v_strStockCode, v_strTranMode, v_strOrderAllo, iSettleLeg, g_CompanyID, v_sTempTranID, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_iCashFlag, v_dTranPrice)
            If dtLimit.Rows.Count > 0 Then
                For i = 0 To dtLimit.Rows.Count - 1
                    If v_dTranAmount > dtLimit(i).Available_Limit Then
                        Dim nr As DataRow = dtBreach.NewRow
                        nr("Code") = v_strFundCode
                        nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_strFundCode)
                        nr("LimitType") = dtLimit(i).LimitType
                        nr("Attribute") = dtLimit(i).Attribute
                        nr("Threshold") = dtLimit(i).Limit_Threshold
                        ' Values are rounded to 2 places with halves away from zero only when
                        ' stored in the breach row; the comparison above uses the unrounded
                        ' amounts.
                        nr("RuleMax") = Math.Round(CDbl(dtLimit(i).Available_Limit), 2, MidpointRounding.AwayFromZero)
                        nr("OrderAmount") = Math.Round(v_dTranAmount, 2, MidpointRounding.AwayFromZero)
                        dtBreach.Rows.Add(nr)
                    End If
                Next
            End If
        End If

        Return dtBreach

    End Function

#End Region

#Region "Get LimitBreaches for FoEqtPrtZeroPrice"

    ''' <summary>
    ''' Checks a grid of order rows against limits and returns breach rows in the same LimitBreaches
    ''' layout. For CSH, only rows with Selection set are checked: first against their precomputed
    ''' LimitRuleMax and LimitThreshold columns, as GetLimit_Batch_Cash fills them, then against
    ''' live engine rows converted by ExchgRateSF, plus a tenor check. For other products every
    ''' row's Proceed is checked against MaxLimitAdj or Threshold, with v_strStockCode used for
    ''' every row. Engine limits are divided by the row's rate before comparing, so comparisons are
    ''' in the row's currency.
    ''' </summary>
    Public Shared Function GetBreachDetails_DataTable(v_DT As DataTable, v_strStockCode As String, v_strTranMode As String, v_strOrderAllo As String, iSettleLeg As Integer, v_sProductType As String) As DataTable

        Dim i As Object
        Dim dtBreach As New DataTable("LimitBreaches")
        Dim colCode As New DataColumn("Code", GetType(System.String))
        dtBreach.Columns.Add(colCode)
        Dim colName As New DataColumn("Name", GetType(System.String))
        dtBreach.Columns.Add(colName)
        Dim colLimitType As New DataColumn("LimitType", GetType(System.String))
        dtBreach.Columns.Add(colLimitType)
        Dim colLimitAttribute As New DataColumn("Attribute", GetType(System.String))
        dtBreach.Columns.Add(colLimitAttribute)
        Dim colRuleMax As New DataColumn("RuleMax", GetType(System.Double))
        dtBreach.Columns.Add(colRuleMax)
        Dim colThreshold As New DataColumn("Threshold", GetType(System.Double))
        dtBreach.Columns.Add(colThreshold)
        Dim colUsed As New DataColumn("OrderAmount", GetType(System.Double))
        dtBreach.Columns.Add(colUsed)

        Dim iCloseCycle As Integer = 0

        ' The CSH branch returns an empty table when v_DT is Nothing.
        If v_sProductType = "CSH" Then

            If Not IsNothing(v_DT) Then
                For i = 0 To v_DT.Rows.Count - 1
                    If v_DT(i).Item("Selection") Then

                        ' Close cycle per row uses the row's own qStockCode when v_strStockCode is
                        ' empty and the parameter otherwise; company "NM" keeps 0.
                        If g_CompanyID <> "NM" Then
                            If v_strStockCode = "" Then
                                iCloseCycle = RiskkUtility.GetCloseCycle(v_DT(i)("qFundCode").ToString, v_DT(i)("qStockCode").ToString)
                            Else
                                iCloseCycle = RiskkUtility.GetCloseCycle(v_DT(i)("qFundCode").ToString, v_strStockCode)
                            End If
                        End If

                        Dim dbPrice As Double = 0

                        ' Rows above their precomputed rule maximum are checked against
                        ' Available_Limit, rows only above the threshold are checked against
                        ' Limit_Threshold in the Else branch, and rows under both skip the engine
                        ' call.
                        If CDbl(v_DT(i)("Total")) > CDbl(v_DT(i)("LimitRuleMax")) Then
                            Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
                            Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                            staLimit.Connection = RiskkCommon.GetConnection

                            ' OrderPrice is optional in the grid; without that column, price 0
                            ' goes to the engine.
                            If v_DT.Columns.Contains("OrderPrice") Then
                                dbPrice = v_DT(i).Item("OrderPrice")
                            End If

                            ' Queried as a buy with allocation "A", settle leg 0 and cash flag 0,
                            ' using the row's own fund, stock and TempTranID.
                            dtLimit = staLimit.GetData(GetBoBizDate(iCloseCycle, -1), v_DT(i)("qFundCode").ToString, v_DT(i)("qStockCode").ToString, "B", "A", 0, g_CompanyID, v_DT(i)("TempTranID").ToString, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 0, dbPrice)

                            If dtLimit.Rows.Count > 0 Then
                                For j As Integer = 0 To dtLimit.Rows.Count - 1
                                    ' Limits come in the engine's currency and Total is in the
                                    ' row's; dividing by ExchgRateSF converts, e.g. 10000
                                    ' available at rate 4 is 2500, so a Total of 3000 breaches and
                                    ' 2500 does not.
                                    If CDbl(v_DT(i)("Total")) > dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchgRateSF")) Then
                                        Dim nr As DataRow = dtBreach.NewRow
                                        nr("Code") = v_DT(i)("qFundCode").ToString
                                        nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode").ToString)
                                        nr("LimitType") = dtLimit(j).LimitType
                                        nr("Attribute") = dtLimit(j).Attribute
                                        nr("RuleMax") = Math.Round(dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchgRateSF")), 2, MidpointRounding.AwayFromZero)
                                        nr("Threshold") = Math.Round(dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchgRateSF")), 2, MidpointRounding.AwayFromZero)
                                        nr("OrderAmount") = Math.Round(CDbl(v_DT(i).Item("Total")), 2, MidpointRounding.AwayFromZero)
                                        dtBreach.Rows.Add(nr)
                                    End If
                                Next
                            End If
                        Else
                            If CDbl(v_DT(i)("Total")) > CDbl(v_DT(i)("LimitThreshold")) Then
                                Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
                                Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                                staLimit.Connection = RiskkCommon.GetConnection

                                If v_DT.Columns.Contains("OrderPrice") Then
                                    dbPrice = v_DT(i).Item("OrderPrice")
                                End If

                                dtLimit = staLimit.GetData(GetBoBizDate(iCloseCycle, -1), v_DT(i)("qFundCode").ToString, v_DT(i)("qStockCode").ToString, "B", "A", 0, g_CompanyID, v_DT(i)("TempTranID").ToString, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 0, dbPrice)

                                If dtLimit.Rows.Count > 0 Then
                                    For j As Integer = 0 To dtLimit.Rows.Count - 1
                                        ' Threshold pass: a breach is raised when Total exceeds
                                        ' Limit_Threshold converted the same way, while RuleMax
                                        ' still reports the converted Available_Limit.
                                        If CDbl(v_DT(i)("Total")) > dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchgRateSF")) Then
                                            Dim nr As DataRow = dtBreach.NewRow
                                            nr("Code") = v_DT(i)("qFundCode").ToString
                                            nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode").ToString)
                                            nr("LimitType") = dtLimit(j).LimitType
                                            nr("Attribute") = dtLimit(j).Attribute
                                            nr("RuleMax") = Math.Round(dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchgRateSF")), 2, MidpointRounding.AwayFromZero)
                                            nr("Threshold") = Math.Round(dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchgRateSF")), 2, MidpointRounding.AwayFromZero)
                                            nr("OrderAmount") = Math.Round(CDbl(v_DT(i).Item("Total")), 2, MidpointRounding.AwayFromZero)
                                            dtBreach.Rows.Add(nr)
                                        End If
                                    Next

                                End If
                            End If
                        End If


                        ' tenor limit validation 
                        If CDbl(v_DT(i)("Tenure")) > CDbl(v_DT(i)("LimitTenor")) And CDbl(v_DT(i)("LimitTenor")) <> 0 Then
                            ' Tenor breach: Tenure above LimitTenor, where a LimitTenor of 0 means
                            ' no tenor rule (GetTenorLimit returns 0 for a missing or inactive
                            ' one). It is checked for every selected CSH row whatever the amount
                            ' checks found; e.g. Tenure 120 with LimitTenor 90 gives RuleMax 90
                            ' and OrderAmount 120.
                            Dim nr As DataRow = dtBreach.NewRow
                            nr("Code") = v_DT(i)("qFundCode").ToString
                            nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode").ToString)
                            nr("LimitType") = "Tenor Limit (D)"
                            nr("Attribute") = "Tenor Limit (D)"
                            nr("Threshold") = 0
                            nr("RuleMax") = CDbl(v_DT(i)("LimitTenor"))
                            nr("OrderAmount") = CDbl(v_DT(i)("Tenure"))
                            dtBreach.Rows.Add(nr)
                        End If
                    End If


                Next
            End If
        Else

            ' Non-CSH branch: every row is checked, with no Selection filter, and v_strStockCode
            ' is the stock for the maturity lookup and the engine call on every row.
            For i = 0 To v_DT.Rows.Count - 1

                If g_CompanyID <> "NM" Then
                    If v_strStockCode = "" Then
                        iCloseCycle = RiskkUtility.GetCloseCycle(v_DT(i)("qFundCode").ToString, v_DT(i)("qStockCode").ToString)
                    Else
                        iCloseCycle = RiskkUtility.GetCloseCycle(v_DT(i)("qFundCode").ToString, v_strStockCode)
                    End If
                End If

                Dim dTranPrice As Double = 0 'OrderPrice 
                ' Maturity and the current business date are read for every row, even when no
                ' rating limit applies; the date here uses offset 0, unlike the -1 passed to the
                ' engine.
                Dim dtMaturity As Date = GetDesc("EffectiveMaturity", "aaBndSecurityPdf", "qBndLink", v_strStockCode)
                Dim dtCurrentDate As Date = RiskkUtility.GetBoBizDate(iCloseCycle, 0)

                ' Rows whose Proceed exceeds MaxLimitAdj are checked against Available_Limit;
                ' otherwise rows above Threshold are checked against Limit_Threshold, and the rest
                ' skip the engine call.
                If CDbl(v_DT(i)("Proceed")) > CDbl(v_DT(i)("MaxLimitAdj")) Then

                    Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
                    Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                    staLimit.Connection = RiskkCommon.GetConnection

                    If v_DT.Columns.Contains("OrderPrice") Then
                        dTranPrice = v_DT(i).Item("OrderPrice")
                    End If

                    ' The caller's identity name fills the temp transaction ID slot as well as the
                    ' user slot, and the cash flag is 1.
                    dtLimit = staLimit.GetData(GetBoBizDate(iCloseCycle, -1), v_DT(i)("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, iSettleLeg, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, dTranPrice) 'GTSettlement'

                    For j As Integer = 0 To dtLimit.Rows.Count - 1
                        ' Rating-group headroom is doubled when the stock matures within 365 days
                        ' of the current business date, like the short-bond rule in GetLimit but
                        ' with no pending orders taken off and no product-type test.
                        If dtLimit(j).LimitType = "RateGPAA" Or dtLimit(j).LimitType = "RateGPA" Or dtLimit(j).LimitType = "RateGPBBB" Then
                            If DateDiff(DateInterval.Day, dtCurrentDate, dtMaturity) < 366 Then
                                dtLimit(j).Available_Limit = dtLimit(j).Available_Limit * 2
                            End If
                        End If
                    Next

                    If dtLimit.Rows.Count > 0 Then
                        For j As Integer = 0 To dtLimit.Rows.Count - 1
                            ' Limit divided by the row's ExchangeRate, e.g. 9000 at rate 3 gives
                            ' 3000, so a Proceed of 3000.01 breaches and 3000 does not.
                            If CDbl(v_DT(i)("Proceed")) > dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchangeRate")) Then
                                Dim nr As DataRow = dtBreach.NewRow
                                nr("Code") = v_DT(i)("qFundCode").ToString
                                nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode").ToString)
                                nr("LimitType") = dtLimit(j).LimitType
                                nr("Attribute") = dtLimit(j).Attribute
                                nr("RuleMax") = Math.Round(dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchangeRate")), 2, MidpointRounding.AwayFromZero)
                                nr("Threshold") = Math.Round(dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchangeRate")), 2, MidpointRounding.AwayFromZero)
                                nr("OrderAmount") = Math.Round(CDbl(v_DT(i)("Proceed")), 2, MidpointRounding.AwayFromZero)
                                dtBreach.Rows.Add(nr)
                            End If
                        Next
                    End If

                Else
                    If CDbl(v_DT(i)("Proceed")) > CDbl(v_DT(i)("Threshold")) Then
                        Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
                        Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                        staLimit.Connection = RiskkCommon.GetConnection

                        If v_DT.Columns.Contains("OrderPrice") Then
                            dTranPrice = v_DT(i).Item("OrderPrice")
                        End If

                        dtLimit = staLimit.GetData(GetBoBizDate(iCloseCycle, -1), v_DT(i)("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, iSettleLeg, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, dTranPrice) 'GTSettlement'

                        For j As Integer = 0 To dtLimit.Rows.Count - 1
                            If dtLimit(j).LimitType = "RateGPAA" Or dtLimit(j).LimitType = "RateGPA" Or dtLimit(j).LimitType = "RateGPBBB" Then
                                If DateDiff(DateInterval.Day, dtCurrentDate, dtMaturity) < 366 Then
                                    dtLimit(j).Available_Limit = dtLimit(j).Available_Limit * 2
                                End If
                            End If
                        Next

                        If dtLimit.Rows.Count > 0 Then
                            For j As Integer = 0 To dtLimit.Rows.Count - 1
                                ' Threshold pass compares Proceed with Limit_Threshold converted
                                ' by ExchangeRate and reports both converted values.
                                If CDbl(v_DT(i)("Proceed")) > dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchangeRate")) Then
                                    Dim nr As DataRow = dtBreach.NewRow
                                    nr("Code") = v_DT(i)("qFundCode").ToString
                                    nr("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode").ToString)
                                    nr("LimitType") = dtLimit(j).LimitType
                                    nr("Attribute") = dtLimit(j).Attribute
                                    nr("RuleMax") = Math.Round(dtLimit(j).Available_Limit / CDbl(v_DT(i)("ExchangeRate")), 2, MidpointRounding.AwayFromZero)
                                    nr("Threshold") = Math.Round(dtLimit(j).Limit_Threshold / CDbl(v_DT(i)("ExchangeRate")), 2, MidpointRounding.AwayFromZero)
                                    nr("OrderAmount") = Math.Round(CDbl(v_DT(i)("Proceed")), 2, MidpointRounding.AwayFromZero)
                                    dtBreach.Rows.Add(nr)
                                End If
                            Next
                        End If
                    End If
                End If
            Next
        End If


        Return dtBreach

    End Function

#End Region

    ''' <summary>
    ''' Recomputes breaches with GetBreachDetails_Transaction (cash flag 1, no temp ID) and stores
    ''' one breach detail row per breached rule under v_sBreachID. DR ends as the last row stored,
    ''' or keeps the caller's row when nothing breaches. Returns True whenever it does not throw.
    ''' </summary>
    Public Shared Function SaveGenBreachDetail(ByRef DR As DsProRskMo._FoDORDAVIOBreachDetailTrnRow, v_sBreachID As String, v_sFundCode As String, v_sStockCode As String, _
                                               v_dAmt As Double, v_sTrnMode As String, v_sOrderAllo As String, iSettleLeg As Integer) As Boolean
        'Genereate breach Detail - three default fund group  Bank Limit,Crediting Rating, GPA for FX and Cash
        Dim dtBreach As New DataTable
        Dim dtBreachDetail As New DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        Dim staBreachDetail As New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter
        staBreachDetail.Connection = RiskkCommon.GetConnection

        dtBreach = GetBreachDetails_Transaction(v_sFundCode, v_sStockCode, v_dAmt, v_sTrnMode, v_sOrderAllo, iSettleLeg, 1, "")

        For iprec As Integer = 0 To dtBreach.Rows.Count - 1
            ' SaveBreachDetail already writes each row through its own adapter, because its
            ' ov_bUpdate defaults to True; the row comes back attached to a table, so the Detached
            ' branch below does not fire for it and the second Update only sends changes still
            ' pending on it.
            DR = SaveBreachDetail(v_sBreachID, dtBreach(iprec)("LimitType"), dtBreach(iprec)("Attribute"), v_sFundCode, v_sStockCode, dtBreach(iprec)("RuleMax"), dtBreach(iprec)("OrderAmount"))

            If DR.RowState = DataRowState.Detached Then
                DR.Table.Rows.Add(DR)
            End If
            staBreachDetail.Update(DR)

        Next

        Return True

    End Function

    ''' <summary>
    ''' Builds one breach detail row stamped with the current system time and the caller's identity,
    ''' and inserts it when ov_bUpdate is True. With ov_bUpdate False the row is returned detached
    ''' and unsaved, so the caller must add it to its table and update.
    ''' </summary>
    Public Shared Function SaveBreachDetail(v_sBreachID As String, v_sLimitType As String, v_sAttributes As String, v_sFundCode As String, v_sStockCode As String, _
                                v_dRuleMax As Double, v_dOrderUsed As Double, Optional ov_bUpdate As Boolean = True) As DsProRskMo._FoDORDAVIOBreachDetailTrnRow
        'Genereate breach Detail - three default fund group  Bank Limit,Crediting Rating, GPA for FX and Cash
        Dim dtBreachDetail As New DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        Dim DR_BreachDetail As DsProRskMo._FoDORDAVIOBreachDetailTrnRow

        ' The new row's Table is this local table even while detached, which lets callers attach
        ' it later through DR.Table.Rows.Add.
        DR_BreachDetail = dtBreachDetail.New_FoDORDAVIOBreachDetailTrnRow

        DR_BreachDetail.qBreachID = v_sBreachID
        DR_BreachDetail.LimitType = v_sLimitType
        DR_BreachDetail.Attribute = v_sAttributes
        DR_BreachDetail.qFundCode = v_sFundCode
        DR_BreachDetail.qStockCode = v_sStockCode
        DR_BreachDetail.RuleMax = v_dRuleMax
        DR_BreachDetail.OrderUsed = v_dOrderUsed
        DR_BreachDetail.KeyInDate = G_dtSysNow()
        DR_BreachDetail.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

        If ov_bUpdate Then
            Dim staBreachDetail As New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter
            staBreachDetail.Connection = RiskkCommon.GetConnection

            If DR_BreachDetail.RowState = DataRowState.Detached Then
                DR_BreachDetail.Table.Rows.Add(DR_BreachDetail)
            End If
            staBreachDetail.Update(DR_BreachDetail)
        End If

        Return DR_BreachDetail


    End Function

    ' Break checking If it has Breach  
    Public Function CreateBreachAppTrn(ByRef DR_APP As DsProRskMo._FoDORDAVIOBreachAprTrnRow, ByRef DR_BreachDet As DsProRskMo._FoDORDAVIOBreachDetailTrnRow, v_dtTradeDate As Date, v_sFundCode As String, _
                                    v_sStockCode As String, v_sProdType As String, v_sBreachType As String, v_dcPrice As Double, v_dExchangeRate As Double, v_dFaceValue As Decimal, v_sRemark As String, _
                                    v_dAmt As Double, v_sTrnMode As String, v_iSettleLeg As Integer, Optional ov_sOrderAllo As String = "A", Optional ov_sApprovalFlag As String = "P") As String
        'individual transaction 


        Dim sBreachID As String = RiskkRunNo(ServiceSecurityContext.Current.PrimaryIdentity.Name, "BRT")

        ' CreateBreachAppTrn fills the caller's approval row under a new "BRT" run number and
        ' leaves it pending ("P" by default) with ApprovedBy "N/A". Neither row is saved here; the
        ' caller persists them and uses the returned breach ID.
        With DR_APP
            .TradeDate = v_dtTradeDate
            .qBreachID = sBreachID
            .qFundCode = v_sFundCode
            .qStockCode = v_sStockCode
            .qProductType = v_sProdType
            .BreachType = v_sBreachType
            .Price = v_dcPrice
            .ExchangeRate = v_dExchangeRate
            .FaceValue = v_dFaceValue
            .ApprovalFlag = ov_sApprovalFlag
            ' An empty remark is stored as "N/A".
            .Remarks = IIf(Len(v_sRemark) = 0, "N/A", v_sRemark)
            .ApprovedTime = g_dtDefaultDate
            .ApprovedBy = "N/A"
            .KeyInDate = G_dtSysNow()
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With

        'breach detail

        Dim dt As New DataTable

        ' Only the first breach row is copied into DR_BreachDet; further breached rules for the
        ' same order are not recorded by this method.
        dt = GetBreachDetails_Transaction(v_sFundCode, v_sStockCode, v_dAmt, v_sTrnMode, ov_sOrderAllo, v_iSettleLeg, 1, "")

        ' only for fund code found to breach limit
        If dt.Rows.Count >= 1 Then
            With DR_BreachDet
                .qBreachID = sBreachID
                .LimitType = dt(0)("LimitType")
                .Attribute = dt(0)("Attribute")
                .qFundCode = v_sFundCode
                .qStockCode = v_sStockCode
                .RuleMax = dt(0)("RuleMax")
                .OrderUsed = dt(0)("OrderAmount")
                .KeyInDate = G_dtSysNow()
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            End With
        Else
            ' No breach found: DR_BreachDet still gets a row, with LimitType "No Limit", RuleMax
            ' 100 and the full amount as OrderUsed.
            With DR_BreachDet
                .qBreachID = sBreachID
                .LimitType = "No Limit"
                .Attribute = "N/A"
                .qFundCode = v_sFundCode
                .qStockCode = v_sStockCode
                .RuleMax = 100
                .OrderUsed = v_dAmt
                .KeyInDate = G_dtSysNow()
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            End With
        End If

        Return sBreachID

    End Function

    ''' <summary>
    ''' Returns True only when v_dtDate is the current business date for the fund and stock and the
    ''' tightest limit from GetLimit is below the absolute amount; any other date returns False
    ''' without checking. GetLimit returns 0 when no rules exist, so any non-zero amount then counts
    ''' as a breach. Example: limit 500 and v_dAmt -600 give 600 &gt; 500, a breach. v_iNoOfDay is
    ''' passed as the settlement leg.
    ''' </summary>
    Public Shared Function isBreach(v_dtDate As DateTime, v_sFundCode As String, v_sStockCode As String, v_dAmt As Double, v_sTrn As String, v_iNoOfDay As Integer, Optional v_sCheckType As String = "A") As Boolean
        'for dca and Unit Trust Sdf
        isBreach = False
        Dim bLimitFlag As Boolean

        If v_dtDate = RiskkUtility.GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode)) Then
            ' Maps transaction codes to the engine's side: SP, DO and BP become buys and SS, DC
            ' and BS sells; other codes pass unchanged, and GetLimit upper-cases them.
            Select Case UCase(v_sTrn)
                Case "SP", "DO", "BP"
                    v_sTrn = "B"
                Case "SS", "DC", "BS"
                    v_sTrn = "S"
            End Select

            ' No pending orders are passed, so Cash limits come back unchanged, while CSH and
            ' short-dated bond rating limits are still doubled inside GetLimit.
            If GetLimit(bLimitFlag, v_sFundCode, v_sStockCode, v_sTrn, v_sCheckType, v_iNoOfDay) < Math.Abs(v_dAmt) Then
                isBreach = True
            End If
        End If
    End Function

#End Region

#Region "Generate Radar Audit"
    ''' <summary>
    ''' End-of-day audit for ValueDate. For each position in the day's history it runs the veto
    ''' rules and three limit engine queries, and keeps failed vetoes and rows with negative
    ''' Available_Limit. These go through RiskkUtility.DTSelectDistinct over all nine fields and are
    ''' inserted into the audit table with Co_ID and ValueDate, after which the audit history is
    ''' updated. bClearFlag deletes this company's existing audit rows first. Any failure is
    ''' rethrown as a plain Exception carrying only the original message.
    ''' </summary>
    Public Shared Function GenerateRadarAudit(ValueDate As Date, bClearFlag As Boolean) As Boolean

        Try
            Dim staPositionHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter()
            Dim dtPositionHstrDT As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Dim dtRAuditTrnISQ As New DsProGenBo._RadarAuditTrnDataTable
            Dim staRAuditTrn As New DsProGenBoTableAdapters._RadarAuditTrnTableAdapter
            Dim staLimitEngine As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
            Dim dtResult As New DsProRskMo.sp_LimitEngineDataTable
            Dim dtResultBreached As New DsProRskMo.sp_LimitEngineDataTable
            Dim dtRaderAuditTrnHst As New DsProRskMoTableAdapters.sp_EODRadarAuditTrnHstTableAdapter
            Dim strFundName As String = ""
            Dim strAttributeDesc As String = ""
            Dim vN As Integer = 0
            Dim dtEntitySDF As New DataTable
            Dim sVeto As String = ""
            Dim staVeto As New DsProRskMoTableAdapters.pv_VetoFund_VetoStockSelectByFundCodeStockCodeTableAdapter
            Dim bShortSell As Boolean
            Dim dtValueDate As Date = ValueDate

            GenerateRadarAudit = False

            staPositionHst.Connection = RiskkCommon.GetConnection

            staRAuditTrn.Connection = RiskkCommon.GetConnection
            staRAuditTrn.CommandTimeout = 300
            staLimitEngine.Connection = RiskkCommon.GetConnection
            staVeto.Connection = RiskkCommon.GetConnection

            ' Veto failures and limit breaches share this nine-column layout; dtBreached below is
            ' built from the same spec so the two tables merge column for column.
            RiskkUtility.QuickDTColumn(dtEntitySDF, "FundName|Attribute|nvType|LimitType|mnTestValue,Decimal,0|mnDeno,Decimal,0|fMandate,Double,0|qFundCode|qStockCode")

            If bClearFlag Then
                staRAuditTrn.DeleteByCo_ID(g_CompanyID)
            End If

            ' Broker exposure for all funds is generated before any position is read.
            staRAuditTrn.GenAuditBrokerExposure(ValueDate, "ALLFUNDS", g_CompanyID)

            dtPositionHstrDT = staPositionHst.GetDataByHistoryDate(g_CompanyID, ValueDate)
            vN = dtPositionHstrDT.Rows.Count

            For i = 0 To dtPositionHstrDT.Rows.Count - 1
                ' A negative UnitFaceValue marks a short position, which turns on the ShortSell
                ' veto inside VetoCheckingDet.
                If dtPositionHstrDT(i).UnitFaceValue < 0 Then
                    bShortSell = True
                Else
                    bShortSell = False
                End If

                ' CSH positions whose stock code starts with "CAP" get neither veto nor limit
                ' checks.
                If dtPositionHstrDT(i).qStockCode Like "CAP*" And dtPositionHstrDT(i).qProductType = "CSH" Then
                    '-- SKIPPING ON SOME OF THE CASH TRANSACTIONS
                Else

                    'Veto Checking
                    Dim Result() As String
                    Dim iX As Integer

                    ' Reset for each position, since VetoCheckingDet only writes sVeto when an
                    ' equality, flag, comparison or list rule fails or a list rule passes.
                    sVeto = ""
                    Result = VetoCheckingDet(dtPositionHstrDT(i).qFundCode, dtPositionHstrDT(i).qStockCode, sVeto, bShortSell, dtPositionHstrDT(i).qProductType).ToString.Split(";")

                    'value veto exception account 
                    For iX = 0 To Result.Count - 1
                        If Result(iX).StartsWith("False") Then
                            ' A failed "Sector" veto on a security whose product type is CSH is
                            ' not reported; every other failed segment becomes one audit row.
                            If (Result(iX).ToString.Substring(Result(iX).IndexOf(",") + 1) = "Sector") And _
                                (RiskkUtility.GetDesc("qProductType", "aaDORDAVIOSecuritySDF", "qStockCode", dtPositionHstrDT(i).qStockCode) = "CSH") Then
                            Else
                                Dim drEntitySDF As DataRow
                                drEntitySDF = dtEntitySDF.NewRow
                                drEntitySDF("FundName") = Left(RiskkUtility.GetDesc("FundName", "aaDORDAVIOFundSDF", "qFundCode", dtPositionHstrDT(i).qFundCode), 150)
                                drEntitySDF("Attribute") = Left(RiskkUtility.GetDesc("Description", "aaDORDAVIOSecuritySdf", "qStockCode", dtPositionHstrDT(i).qStockCode), 150)
                                drEntitySDF("nvType") = ""
                                ' LimitType text is "Veto - <veto name> <sVeto>", where sVeto is
                                ' the last name VetoCheckingDet stored, so every failure of one
                                ' position carries the same suffix.
                                drEntitySDF("LimitType") = "Veto - " & Result(iX).ToString.Substring(Result(iX).IndexOf(",") + 1) & " " & sVeto
                                drEntitySDF("mnTestValue") = 0
                                drEntitySDF("mnDeno") = 0
                                drEntitySDF("fMandate") = 0
                                drEntitySDF("qFundCode") = dtPositionHstrDT(i).qFundCode
                                drEntitySDF("qStockCode") = dtPositionHstrDT(i).qStockCode
                                dtEntitySDF.Rows.Add(drEntitySDF)
                            End If
                        End If
                    Next

                    'Limit Engine
                    dtResult = staLimitEngine.GetData(ValueDate, dtPositionHstrDT(i).qFundCode, dtPositionHstrDT(i).qStockCode, "B", "A", 3, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, 1, 0)
                    ' Each checked position is queried three times as of ValueDate itself, not an
                    ' earlier business date: buy with cash flag 1, sell with cash flag 1 and buy
                    ' with cash flag 0, all with settle leg 3, and the results accumulate in
                    ' dtResultBreached.
                    dtResultBreached.Merge(dtResult)

                    dtResult = staLimitEngine.GetData(ValueDate, dtPositionHstrDT(i).qFundCode, dtPositionHstrDT(i).qStockCode, "S", "A", 3, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, 1, 0)
                    dtResultBreached.Merge(dtResult)

                    dtResult = staLimitEngine.GetData(ValueDate, dtPositionHstrDT(i).qFundCode, dtPositionHstrDT(i).qStockCode, "B", "A", 3, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, 0, 0)
                    dtResultBreached.Merge(dtResult)
                End If

            Next

            Dim dtDISTINCTValue As DataTable

            ''Limit Engine
            Dim dtBreached As New DataTable
            RiskkUtility.QuickDTColumn(dtBreached, "FundName|Attribute|nvType|LimitType|mnTestValue,Decimal,0|mnDeno,Decimal,0|fMandate,Double,0|qFundCode|qStockCode")

            ' Only rows with negative Available_Limit are kept; zero headroom is not reported.
            For Each drResult As DsProRskMo.sp_LimitEngineRow In dtResultBreached
                If drResult.Available_Limit < 0 Then

                    strFundName = Left(RiskkUtility.GetDesc("FundName", "aaDORDAVIOFundSDF", "qFundCode", drResult.qFundCode), 150)

                    ' A fund name of "0" from GetDesc makes the code be looked up again as a
                    ' fund-group code in the group table.
                    If strFundName = "0" Then
                        strFundName = Left(RiskkUtility.GetDesc("FundGrpName", "_Limit_FundGrpSdf", "qFundGrpCode", drResult.qFundCode), 150)
                    End If

                    strAttributeDesc = Left(RiskkUtility.GetDesc("AttributeDescription", "_LimitAttributeSdf", "qLimitAttribute", drResult.Attribute), 150)
                    ' Values are added by position, so the ninth column, qStockCode, receives the
                    ' limit's Attribute code rather than a stock code.
                    dtBreached.Rows.Add(strFundName, strAttributeDesc, drResult.nvType, drResult.LimitType, drResult.mnTestValue, drResult.mnDeno, drResult.fMandate, drResult.qFundCode, drResult.Attribute)

                End If
            Next

            dtBreached.Merge(dtEntitySDF)

            dtDISTINCTValue = New DataTable
            ' Retrieve DISTINCT values
            Dim strFields() As String
            strFields = New String() {"FundName", "Attribute", "nvType", "LimitType", "mnTestValue", "mnDeno", "fMandate", "qFundCode", "qStockCode"}
            dtDISTINCTValue = RiskkUtility.DTSelectDistinct(dtBreached, strFields)

            ' Adding a column with a DefaultValue fills that value into rows already in the table,
            ' so every audit row gets this company and ValueDate.
            Dim dcCompany As New DataColumn("Co_ID")
            dcCompany.DataType = System.Type.GetType("System.String")
            dcCompany.DefaultValue = g_CompanyID
            dtDISTINCTValue.Columns.Add(dcCompany)

            Dim dcValueDate As New DataColumn("ValueDate")
            dcValueDate.DataType = System.Type.GetType("System.DateTime")
            dcValueDate.DefaultValue = ValueDate
            dtDISTINCTValue.Columns.Add(dcValueDate)

            ''Insert Into History Table
            dtRAuditTrnISQ.Merge(dtDISTINCTValue)
            ' Merge matches columns by name into the typed audit table, and Update writes its
            ' pending rows through the adapter whose CommandTimeout was raised above.
            staRAuditTrn.Update(dtRAuditTrnISQ)

            dtResultBreached.Clear()
            dtResult.Clear()
            dtDISTINCTValue.Clear()
            dtPositionHstrDT.Clear()

            dtRaderAuditTrnHst.Connection = RiskkCommon.GetConnection

            ' History is updated for the original ValueDate after the inserts, under the caller's
            ' identity.
            dtRaderAuditTrnHst.UpdateAuditHst(dtValueDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            GenerateRadarAudit = True

        Catch ex As Exception
            ' Only the message survives; the original exception type and stack trace are not
            ' passed on.
            Throw New Exception(ex.Message)
        End Try

    End Function
#End Region


#Region "Get Remaining Limit"
    ''' <summary>
    ''' Builds limit rows for every fund and stock in the pending equity batch. Each stock's rows
    ''' come from the engine with the batch row's Mode and the settlement days of its exchange.
    ''' Rules that match a batch LimitType and Attribute total then have that sum added to
    ''' Available_Limit, gross for allocation "O" and net otherwise. All stocks' rows are merged
    ''' into one table.
    ''' </summary>
    Public Shared Function GetLimit_Batch(v_OrderAllo As String, v_dTotalProceed As Double) As DsProRskMo.sp_LimitEngineDataTable

        Dim dt As New DsProEqtFo.pFoEqtBatchTrnSelectSumStockDataTable
        Dim dtLimit As New DsProRskMo.sp_LimitEngineDataTable
        Dim sta As New DsProEqtFoTableAdapters.pFoEqtBatchTrnSelectSumStockTableAdapter
        sta.Connection = RiskkCommon.GetConnection

        dt = sta.GetData
        If dt.Rows.Count > 0 Then
            For irec As Integer = 0 To dt.Rows.Count - 1
                Dim strFundCode As String = dt(0).qFundCode
                ' Settlement days come from the stock's exchange; an exchange without a row gives
                ' 0.
                Dim iNoofSettleDays As Integer = GetNoOfSettleDays(RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", dt(irec).qStockCode))
                Dim dtLimitStock As New DsProRskMo.sp_LimitEngineDataTable
                Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
                staLimit.Connection = RiskkCommon.GetConnection
                dtLimitStock = staLimit.GetData(GetBoBizDate(GetCloseCycle(dt(irec).qFundCode, dt(irec).qStockCode), -1), dt(irec).qFundCode, dt(irec).qStockCode, dt(irec).Mode, v_OrderAllo.ToUpper, iNoofSettleDays, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, 1, 0)

                'SUM THE Net Gross Proceed for all and Deduct The limit Accordingly
                Dim dtBatchCashLimit As New DsProEqtFo.pFoEqtBatchTrnSelectLimitTypeAttributeDataTable
                Dim staBatchCashLimit As New DsProEqtFoTableAdapters.pFoEqtBatchTrnSelectLimitTypeAttributeTableAdapter
                staBatchCashLimit.Connection = RiskkCommon.GetConnection
                ' The batch totals are fetched again for every batch row, with the same
                ' parameterless query.
                dtBatchCashLimit = staBatchCashLimit.GetData

                'Reduce every other limits rules for stock if not CSH
                For i As Integer = 0 To dtLimitStock.Rows.Count - 1
                    For j As Integer = 0 To dtBatchCashLimit.Rows.Count - 1
                        If dtLimitStock(i).LimitType = dtBatchCashLimit(j).LimitType And dtLimitStock(i).Attribute = dtBatchCashLimit(j).Attribute Then
                            ' This test uses v_OrderAllo as given while the engine received it
                            ' upper-cased, so "o" takes the net sum here.
                            If v_OrderAllo = "O" Then
                                ' Example: Available_Limit -200 with a SumGrossProceed of 500
                                ' becomes 300.
                                dtLimitStock(i).Available_Limit = dtLimitStock(i).Available_Limit + CDec(dtBatchCashLimit(j).SumGrossProceed)
                            Else
                                dtLimitStock(i).Available_Limit = dtLimitStock(i).Available_Limit + CDec(dtBatchCashLimit(j).SumNetProceed)
                            End If
                            Exit For
                        End If
                    Next
                Next

                dtLimit.Merge(dtLimitStock)
            Next
        End If
        Return dtLimit
    End Function


    ''' <summary>
    ''' Fills the Veto, LimitTenor, LimitThreshold, LimitRuleMax and Breach columns of a cash order
    ''' grid in place, row by row; GetBreachDetails_DataTable later reads these columns. Rows whose
    ''' fund or stock code is not found in the master tables get Veto False, tenor 1, zero limits
    ''' and no breach.
    ''' </summary>
    Public Shared Sub GetLimit_Batch_Cash(ByRef v_DataTable As DataTable)

        For i As Integer = 0 To v_DataTable.Rows.Count - 1
            Dim bCashChecking As Boolean = False
            Dim sVeto As String
            Dim dLimit As Double

            ' A fund and stock count as known when GetDesc looks each code up and returns that
            ' same code.
            If RiskkUtility.GetDesc("qFundCode", "aaDORDAVIOFundSdf", "qFundCode", v_DataTable(i)("qFundCode").ToString) = v_DataTable(i)("qFundCode").ToString And RiskkUtility.GetDesc("qStockCode", "aaDORDAVIOSecuritySdf", "qStockCode", v_DataTable(i)("qStockCode").ToString) = v_DataTable(i)("qStockCode").ToString Then
                bCashChecking = True
            End If

            If bCashChecking Then
                v_DataTable(i)("LimitTenor") = GetTenorLimit(v_DataTable(i)("qFundCode").ToString, "CSH")
                Dim sDescription As String = ""
                ' Veto holds VetoChecking's Boolean; when a description comes back it becomes text
                ' such as "False - Rating". Only an exact "True" reaches the limit lookup below.
                v_DataTable(i)("Veto") = VetoChecking(v_DataTable(i)("qFundCode").ToString, v_DataTable(i)("qStockCode").ToString, sDescription, "CSH")

                If sDescription <> "" Then
                    v_DataTable(i)("Veto") = String.Format("{0} - {1}", v_DataTable(i)("Veto"), sDescription)
                End If

                If v_DataTable(i)("Veto").ToString = "True" Then

                    Dim Threshold As Double = 0
                    Dim RuleMax As Double = 0

                    ' A literal False is passed for the ByRef flag, so the rule-existence result
                    ' is discarded. The lookup is a buy with allocation "A", settle leg 0, cash
                    ' limit flag 0 and the row's TempTranID.
                    RuleMax = GetLimit(False, v_DataTable(i)("qFundCode").ToString, v_DataTable(i)("qStockCode").ToString, "B", "A", 0, 0, Threshold, , , v_DataTable(i)("TempTranID").ToString)
                    v_DataTable(i)("LimitThreshold") = Threshold
                    v_DataTable(i)("LimitRuleMax") = RuleMax
                Else
                    v_DataTable(i)("LimitThreshold") = 0
                    v_DataTable(i)("LimitRuleMax") = 0
                End If

                ' A RuleMax of 0 never marks a breach, whether it comes from a veto, from no limit
                ' rows or from a limit with exactly zero headroom; e.g. Total 1200 against RuleMax
                ' 1000 does breach.
                If CDbl(v_DataTable(i)("Total")) > CDbl(v_DataTable(i)("LimitRuleMax")) And CDbl(v_DataTable(i)("LimitRuleMax")) <> 0 Then
                    v_DataTable(i)("Breach") = True
                Else
                    v_DataTable(i)("Breach") = False
                End If
            Else
                v_DataTable(i)("Veto") = False
                v_DataTable(i)("LimitTenor") = 1
                v_DataTable(i)("LimitThreshold") = 0
                v_DataTable(i)("LimitRuleMax") = 0
                v_DataTable(i)("Breach") = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Single-order form of GetLimit_Batch_Cash that returns the veto text, tenor, threshold and
    ''' rule maximum through ByRef parameters. It does not decide a breach; the caller compares its
    ''' amount with v_dLimitRuleMax.
    ''' </summary>
    Public Shared Sub GetLimit_Cash(v_sFundCode As String, v_sStockCode As String, ByRef v_sVeto As String, ByRef v_iLimitTenor As Integer, ByRef v_dLimitThreshold As Double, ByRef v_dLimitRuleMax As Double, v_sTempTranID As String)

        Dim bCashChecking As Boolean = False
        Dim sVeto As String

        If RiskkUtility.GetDesc("qFundCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode) = v_sFundCode And RiskkUtility.GetDesc("qStockCode", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode) = v_sStockCode Then
            bCashChecking = True
        End If

        If bCashChecking Then
            v_iLimitTenor = GetTenorLimit(v_sFundCode, "CSH")
            Dim sDescription As String = ""
            ' VetoChecking's Boolean becomes "True" or "False" text, with " - <description>"
            ' appended when a veto name came back.
            v_sVeto = VetoChecking(v_sFundCode, v_sStockCode, sDescription, "CSH").ToString
            If sDescription <> "" Then
                v_sVeto = String.Format("{0} - {1}", v_sVeto, sDescription)
            End If
            If v_sVeto = "True" Then
                Dim Threshold As Double = 0
                Dim RuleMax As Double = 0
                RuleMax = GetLimit(False, v_sFundCode, v_sStockCode, "B", "A", 0, 0, Threshold, , , v_sTempTranID)
                v_dLimitThreshold = Threshold
                v_dLimitRuleMax = RuleMax
            Else
                v_dLimitThreshold = 0
                v_dLimitRuleMax = 0
            End If

        Else
            v_sVeto = "False"
            ' Unknown fund or stock: tenor 1, zero limits and v_sVeto "False".
            v_iLimitTenor = 1
            v_dLimitThreshold = 0
            v_dLimitRuleMax = 0
        End If


    End Sub
#End Region

#Region "All Local Functions"
    ''' <summary>
    ''' Returns the SettlementLeg of the first matching exchange row; with no row the function's
    ''' default value 0 is returned.
    ''' </summary>
    Private Shared Function GetNoOfSettleDays(ByVal v_strExchange As String) As Integer
        Dim dtExchange As New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        Dim staExchange As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        staExchange.Connection = RiskkCommon.GetConnection
        dtExchange = staExchange.GetDataByExchgCode(v_strExchange)

        If dtExchange.Rows.Count > 0 Then
            GetNoOfSettleDays = dtExchange(0).SettlementLeg
        End If
    End Function

    ''' <summary>
    ''' Returns the Tenor of the first tenor-limit row for the fund and product type when its
    ''' ActiveFlag is set, and 0 when that row is inactive or missing; GetBreachDetails_DataTable
    ''' treats 0 as no tenor rule.
    ''' </summary>
    Public Shared Function GetTenorLimit(v_sFundCode As String, v_sProductType As String) As Integer

        Dim dtSDFTenorLimit As New dsSDFCompliance._Limit_TenorLimitSdfDataTable
        Dim staSDFTenorLimit As New dsSDFComplianceTableAdapters._Limit_TenorLimitSdfTableAdapter

        staSDFTenorLimit.Connection = RiskkCommon.GetConnection

        dtSDFTenorLimit = staSDFTenorLimit.GetDataByFund_ProductType(v_sFundCode, v_sProductType)

        If dtSDFTenorLimit.Rows.Count > 0 Then
            If dtSDFTenorLimit(0).ActiveFlag = True Then
                GetTenorLimit = dtSDFTenorLimit(0).Tenor
            Else
                GetTenorLimit = 0
            End If
        Else
            GetTenorLimit = 0
        End If

    End Function

    ''' <summary>
    ''' Totals, over all active equity position rows for the trade date, each row's amount divided
    ''' by its ExchgRateSF and rounded to 2 places before adding. The company setting
    ''' DailyThresholdAlertLevel picks the measure: "ORDER", in any case, adds OrderCost for SP rows
    ''' and subtracts it for others; any other value subtracts NetProceed for rows with non-zero
    ''' AlloQty. Returns 0 when there are no rows.
    ''' </summary>
    Public Shared Function GetCurrentPurchaseLevel(v_dtTradeDate As Date) As Double

        GetCurrentPurchaseLevel = 0

        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim staFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter

        staFoEqtPositionTrn.Connection = RiskkCommon.GetConnection

        dtFoEqtPositionTrn = staFoEqtPositionTrn.GetDataByAllActive_Date(v_dtTradeDate)

        If dtFoEqtPositionTrn.Rows.Count > 0 Then
            For iPrec As Integer = 0 To dtFoEqtPositionTrn.Rows.Count - 1

                ' The setting is read again on every row.
                If RiskkUtility.GetSetting(g_CompanyID, "DailyThresholdAlertLevel").ToUpper = "ORDER" Then
                    ' Example: an SP row with OrderCost 1000 at ExchgRateSF 4 adds 250, and any
                    ' other code subtracts 250; Math.Round without a mode rounds halves to even.
                    GetCurrentPurchaseLevel = GetCurrentPurchaseLevel + Math.Round(CDbl(IIf(dtFoEqtPositionTrn(iPrec).qTrnCode = "SP", CDbl(dtFoEqtPositionTrn(iPrec).OrderCost), CDbl(dtFoEqtPositionTrn(iPrec).OrderCost) * -1)) / dtFoEqtPositionTrn(iPrec).ExchgRateSF, 2)
                Else
                    ' Rows with AlloQty 0 add nothing; others subtract NetProceed, so a row with
                    ' NetProceed -1000 at rate 4 raises the level by 250.
                    GetCurrentPurchaseLevel = GetCurrentPurchaseLevel - Math.Round(CDbl(IIf(CDbl(dtFoEqtPositionTrn(iPrec).AlloQty) = 0, 0, CDbl(dtFoEqtPositionTrn(iPrec).NetProceed))) / dtFoEqtPositionTrn(iPrec).ExchgRateSF, 2)
                End If
            Next iPrec
        End If

    End Function

    ''' <summary>
    ''' Returns the current tier amount while the active, not-triggered query returns any row;
    ''' otherwise it returns the maximum tier amount, or 0 when that query yields Nothing.
    ''' </summary>
    Public Shared Function GetCurrentThresholdTierAmt() As Double

        Dim dtThresholdTier As New dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable
        Dim staThresholdTier As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter

        staThresholdTier.Connection = RiskkCommon.GetConnection
        If staThresholdTier.GetDataByActive_NoTrigger.Rows.Count > 0 Then
            GetCurrentThresholdTierAmt = staThresholdTier.GetDataByCurrentTierAmt
        Else
            ' GetDataByMaxAmount runs once for this Nothing test and again to read its value.
            If IsNothing(staThresholdTier.GetDataByMaxAmount) Then
                GetCurrentThresholdTierAmt = 0
            Else
                GetCurrentThresholdTierAmt = CDbl(staThresholdTier.GetDataByMaxAmount.Value)
            End If
        End If

    End Function

#End Region
#Region "Non Standard Transaction"


    ''' <summary>
    ''' Reads the fund's non-standard veto rows by fund code; the returned description starts from
    ''' v_sOriState.
    ''' </summary>
    Public Shared Function VetoChecking_Nonstandard(v_sFundCode As String, v_dtTradeDate As DateTime, v_sStockCode As String, v_dPrice As Double, v_sOriState As String, v_sTrnCode As String, v_dCurrentHolding As Double) As String

        Dim dtSDFVetoFund As New dsSDFCompliance._VetoFundDataTable
        Dim staSDFVetoFund As New dsSDFComplianceTableAdapters._VetoFundTableAdapter

        staSDFVetoFund.Connection = RiskkCommon.GetConnection
        dtSDFVetoFund = staSDFVetoFund.GetDataByFundCode_Nonstandard(v_sFundCode)

        Dim v_sDescription As String = v_sOriState
        Dim iVetoclass As Integer

        If dtSDFVetoFund.Rows.Count > 0 Then
            For iPrec As Integer = 0 To dtSDFVetoFund.Rows.Count - 1
                Dim ssQuery As String = dtSDFVetoFund(iPrec).VF_Veto.ToUpper


            Next
        End If

        Return v_sDescription
    End Function
#End Region

#Region "Dealer Borrowing Limit"

    ''' <summary>
    ''' Returns the dealer's remaining unit capacity for a stock and counterparty: the smaller of
    ''' the unit headroom and the value headroom converted to units at the previous business day's
    ''' top-source price. A value of 1000000000000 in AvailableUnit or AvailableValue selects its
    ''' own branch below, and no dealer limit row returns 0.
    ''' </summary>
    Public Shared Function GetDealerLimit_SBL(v_dtTradeDate As Date, v_sDealer As String, v_sStockCode As String, v_sCPCode As String) As Double
        Dim staLimit As New DsProRskMoTableAdapters.sp_LimitEngine_DealerLimit_SBLTableAdapter
        staLimit.Connection = RiskkCommon.GetConnection
        Dim dtLimit As New DsProRskMo.sp_LimitEngine_DealerLimit_SBLDataTable

        dtLimit = staLimit.GetData(v_sDealer, v_dtTradeDate, v_sStockCode, v_sCPCode)
        Dim dtSDFSecurity As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim staSDFSecurity As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        staSDFSecurity.Connection = RiskkCommon.GetConnection()

        ' The first security row's StockCycle is read before the limit row count is checked, so
        ' the stock must exist in the security table even when no dealer limit is found.
        dtSDFSecurity = staSDFSecurity.GetDataByStockCode(v_sStockCode)

        Dim dtSDFPrice As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim staSDFPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        staSDFPrice.Connection = RiskkCommon.GetConnection

        ' The price date comes from the stock's own cycle with offset -1; the price row is read
        ' only in the branches that convert value to units.
        dtSDFPrice = staSDFPrice.GetDataByDateCodeTopSource(GetBoBizDate(dtSDFSecurity(0).StockCycle, -1), v_sStockCode)

        If dtLimit.Rows.Count > 0 Then
            ' When both headroom fields hold 1000000000000, that figure is returned unchanged.
            If dtLimit(0).AvailableUnit = 1000000000000D And dtLimit(0).AvailableValue = 1000000000000D Then
                GetDealerLimit_SBL = 1000000000000 ' no limit
            ElseIf dtLimit(0).AvailableUnit = 1000000000000D Then
                GetDealerLimit_SBL = Math.Round(CDbl(dtLimit(0).AvailableValue) / dtSDFPrice(0).Price, 0) 'PRICE here is previous day closing price , round without any decimal
            ElseIf dtLimit(0).AvailableValue = 1000000000000D Then
                GetDealerLimit_SBL = CDbl(dtLimit(0).AvailableUnit)
            Else
                ' Both fields hold ordinary figures, so the smaller wins: value 50000 at price
                ' 2.50 gives 20000 units against an AvailableUnit of 15000, returning 15000.
                Dim dAvailUnits As Double = 0
                dAvailUnits = Math.Round(CDbl(dtLimit(0).AvailableValue) / dtSDFPrice(0).Price, 0)
                If dAvailUnits < CDbl(dtLimit(0).AvailableUnit) Then
                    GetDealerLimit_SBL = dAvailUnits
                Else
                    GetDealerLimit_SBL = CDbl(dtLimit(0).AvailableUnit)
                End If
            End If
        Else
            GetDealerLimit_SBL = 0
        End If


    End Function

#End Region

End Class
End Namespace
