' Computes per-trade equity fees and maintains trade and order data through typed table adapters,
' each of which gets a fresh connection from GetConnection before it queries. Small lookups turn
' fund, counterparty, exchange and stock keys into fee codes, currencies, countries and NAVs. The
' fee-code lookups return "N/A" when nothing is found. CalcVATF and CalcTransactionLevy feed such
' a code into the settlement-code table, pick a tiered rate, clamp the fee through CheckMaxMin and
' round it by settlement currency. The remaining public methods overwrite a trade's allocation and
' fees and recompute its proceeds, or pass order generation and fund cash queries to database
' procedures keyed by company and current user.
Imports System.Transactions
Imports ValmeLor
Imports ValmeLor.ClassCommonLib
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace RiskkSvc
Partial Public Class ClassRadarStock

    ''' <summary>
    ''' The maximum is applied first and the minimum second, so when a minimum exceeds the maximum
    ''' the minimum wins: fee 6 with max 5 and min 8 becomes 5 and then 8. Callers in this class
    ''' pass the fee types "VAT" and "TL", which match none of the cases below, so for them only the
    ''' clamping applies.
    ''' </summary>
    Private Shared Function CheckMaxMin(v_sFeeType As String, v_dFee As Decimal, v_dMax As Decimal, v_dMin As Decimal, Optional v_sSettCur As String = Nothing) As Decimal

        '--------------------------------------------------------
        ' This function will check the Max and Min value and
        ' adjust it based on respective rule
        '   * Max = 0, mean no Max, n+1 remain as n 
        '   * Min = 0, mean no Min, 0 remain as 0 
        '   * SettCur = Nothing or Blank mean will not adjust decimal
        '--------------------------------------------------------

        If v_dMax <> 0 Then
            If v_dFee > v_dMax Then v_dFee = v_dMax
        End If

        If v_dMin <> 0 Then
            If v_dFee < v_dMin Then v_dFee = v_dMin
        End If

        ' In Visual Basic a String compared with Nothing is treated as empty, so this branch runs
        ' only for a non-empty currency, and both Nothing and "" skip the decimal adjustment.
        If v_sSettCur <> Nothing Then
            Select Case v_sSettCur
                Case "MYR"
                    Select Case v_sFeeType
                        ' Rounds up to two decimals: 10.001 becomes Ceiling(1000.1) / 100 = 1001 /
                        ' 100 = 10.01.
                        Case "CF" : v_dFee = Math.Ceiling(v_dFee * 100) / 100
                        ' Rounds up to a whole unit, so 10.2 becomes 11; HKD stamp duty below uses
                        ' the same rule.
                        Case "SD" : v_dFee = Math.Ceiling(v_dFee)
                    End Select

                Case "HKD"
                    Select Case v_sFeeType
                        Case "SD" : v_dFee = Math.Ceiling(v_dFee)
                    End Select
            End Select
        End If

        Return v_dFee

    End Function

    Private Shared Function GetAssetAccType(v_sStockCode As String) As String
        Dim da As dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter

        da = New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        da.Connection = GetConnection()
        ' The adapter's scalar is returned as it comes, with no default substituted.
        Return da.GetAssetAccTypeByStockCode(v_sStockCode)


    End Function

    Public Shared Function GetExchangeByEqtLink(v_sEqtLink As String) As String

        Dim adExchange As dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter

        adExchange = New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
        adExchange.Connection = GetConnection()

        ' VB string equality treats Nothing and "" alike, so a missing or empty exchange comes
        ' back as ""; otherwise the query is run a second time and that value is returned.
        If adExchange.GetExchangeByEqtLink(v_sEqtLink) = Nothing Then
            Return ""
        Else
            Return adExchange.GetExchangeByEqtLink(v_sEqtLink)
        End If
    End Function

    Private Shared Function GetCodeVetoValuesByPKeys(v_sFundCode As String, v_sCPCode As String, v_sExchange As String) As String

        Dim adVeto As dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter = New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter

        adVeto.Connection = GetConnection()
        ' A null or empty veto value becomes "N/A", the same sentinel the fee-code lookups below
        ' use.
        If adVeto.GetVetoValuesByPKeys(v_sFundCode, v_sCPCode, v_sExchange) = Nothing Then
            Return "N/A"
        Else
            Return adVeto.GetVetoValuesByPKeys(v_sFundCode, v_sCPCode, v_sExchange)
        End If

    End Function

    Private Shared Function GetCodeClearingFeeByPKeys(v_sCPCode As String, v_sExchange As String) As String

        ' If either key is Nothing, "N/A" is returned without touching the database.
        If v_sCPCode Is Nothing = True Or v_sExchange Is Nothing = True Then
            Return "N/A"
        Else

            Dim adBroker As dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter = New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter

            adBroker.Connection = GetConnection()
            ' A null or empty clearing-fee code maps to "N/A".
            If adBroker.GetClearingFeeByPKeys(v_sCPCode, v_sExchange) = Nothing Then
                Return "N/A"
            Else
                Return adBroker.GetClearingFeeByPKeys(v_sCPCode, v_sExchange)
            End If
        End If

    End Function

    Private Shared Function GetCodeSalesTaxByPKeys(v_sCPCode As String, v_sExchange As String) As String

        Dim adBroker As dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter = New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter

        adBroker.Connection = GetConnection()
        ' Unlike the clearing-fee lookup, null keys are not screened here and go straight to the
        ' query.
        If adBroker.GetSalesTaxByPKeys(v_sCPCode, v_sExchange) = Nothing Then
            Return "N/A"
        Else
            Return adBroker.GetSalesTaxByPKeys(v_sCPCode, v_sExchange)
        End If

    End Function

    Private Shared Function GetCodeStampDutyByPKeys(v_sCPCode As String, v_sExchange As String) As String

        Dim adBroker As dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter = New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter

        adBroker.Connection = GetConnection()
        ' Same pattern as the clearing-fee and sales-tax lookups, reading the stamp duty code from
        ' the counterparty-and-exchange fee row.
        If adBroker.GetStampDutyByPKeys(v_sCPCode, v_sExchange) = Nothing Then
            Return "N/A"
        Else
            Return adBroker.GetStampDutyByPKeys(v_sCPCode, v_sExchange)
        End If

    End Function
    Private Shared Function GetCodeVATFByPKeys(v_sCPCode As String, v_sExchange As String) As String

        Dim adBroker As dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter = New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter

        adBroker.Connection = GetConnection()
        ' A null or empty code returns "N/A", which CalcVATF reads as no VATF at all.
        If adBroker.GetVATFByPKeys(v_sCPCode, v_sExchange) = Nothing Then
            Return "N/A"
        Else
            Return adBroker.GetVATFByPKeys(v_sCPCode, v_sExchange)
        End If

    End Function

    Private Shared Function GetNAVByFundByStock(v_strFundCode As String, v_strStockCode As String) As Double
        ' RDM-585 - This function is used to get NAV of a day only if available, otherwise value date is assumed as 0
        ' No need to check versions as RTC screen logic caters for it.
        Dim adProGenBoDORDAVIONavTwrrHst As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        Dim dtProGenBoDORDAVIONavTwrrHst As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        adProGenBoDORDAVIONavTwrrHst.Connection = GetConnection()
        ' The NAV date is GetBoBizDate applied to the close cycle of this fund and stock with an
        ' offset of -1, so the lookup depends on both codes and not on the fund alone.
        dtProGenBoDORDAVIONavTwrrHst = adProGenBoDORDAVIONavTwrrHst.GetDataByFundDate(v_strFundCode, GetBoBizDate(GetCloseCycle(v_strFundCode, v_strStockCode), -1))

        ' Nothing here is the Integer zero, so this tests for at least one row; only the first
        ' row's NAV is used.
        If dtProGenBoDORDAVIONavTwrrHst.Rows.Count > Nothing Then
            Return dtProGenBoDORDAVIONavTwrrHst(0).NAV
        Else
            Return 0
        End If

    End Function

    Private Shared Function GetFinYearStart(v_strFundCode As String, v_ValDate As Date) As Date
        Dim da As DsProGenBoTableAdapters.sp_GetFinYearStartTableAdapter
        Dim dt As DsProGenBo.sp_GetFinYearStartDataTable

        da = New DsProGenBoTableAdapters.sp_GetFinYearStartTableAdapter()
        da.Connection = GetConnection()
        dt = da.GetData(v_strFundCode, v_ValDate)
        ' When no row comes back the function ends without a Return and yields the default Date
        ' value.
        If dt.Rows.Count > Nothing Then
            Return dt(0).YearStart
        End If
    End Function

    Private Shared Function GetSettleCurrency(v_strStockCode As String) As String
        Dim da As dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim dt As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        da = New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        da.Connection = GetConnection()
        dt = da.GetDataByStockCode(v_strStockCode)

        ' Returns the first matching row's StockCurrency, or "" when the stock is not found.
        If dt.Rows.Count > Nothing Then
            Return dt(0).StockCurrency
        Else
            Return ""
        End If
    End Function

    Private Shared Function GetNoOfSettleDays(v_strExchange As String) As Integer
        Dim da As dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        Dim dt As New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        da = New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        da.Connection = GetConnection()
        dt = da.GetDataByExchgCode(v_strExchange)
        ' With no exchange row the function ends without a Return and yields 0, the Integer
        ' default.
        If dt.Rows.Count > Nothing Then
            Return dt(0).SettlementLeg
        End If
    End Function

    Private Shared Function GetExchangeCountry(v_strExchange As String) As String
        Dim da As dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        Dim dt As New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        da = New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        da.Connection = GetConnection()
        dt = da.GetDataByExchgCode(v_strExchange)

        ' Uses the same exchange lookup as GetNoOfSettleDays but returns qCountryID, or "" when
        ' the exchange is absent.
        If dt.Rows.Count > Nothing Then
            Return dt(0).qCountryID
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Loads the position transaction for v_sTradeID, overwrites its allocation and fees with the
    ''' manually entered values and recomputes proceeds. If no row matches, nothing is written. The
    ''' SST amount is stored in the VAT column. TransactionLevy, SalesTax and VATF keep their stored
    ''' values but still count toward net proceeds.
    ''' </summary>
    Public Shared Sub UpdateFoEqtPositionTrnForRTCManualOverwriting(v_sTradeID As String, v_dAlloQty As Double, v_dBrokerage As Double, v_dClearingFee As Double, v_dStampDuty As Double, v_dSST As Double, v_dOtherFee As Double)
        Dim dt As DsProEqtFo.FoEqtPositionTrnDataTable
        Dim da As DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter

        da = New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        da.Connection = GetConnection()
        ' Get Fo Eqt Position Trn
        dt = da.GetDataByqStkTrnID(v_sTradeID)
        ' Update Data
        If dt.Rows.Count > Nothing Then
            ' Quantity is stored as an absolute value, so any sign on the input is dropped and the
            ' side comes from qTrnCode below.
            dt(0).AlloQty = Math.Abs(v_dAlloQty)
            dt(0).BrokerageFee = v_dBrokerage
            dt(0).ClearingFee = v_dClearingFee
            dt(0).StampDuty = v_dStampDuty
            dt(0).OtherFee = v_dOtherFee
            dt(0).VAT = v_dSST
            ' Both branches give the same net. Take qty 1000 at 1.235 with 10 of fees, so gross is
            ' 1235.00. For "SP", gross is stored as -1235 and net as (-1235 + 10) * -1 = 1225.
            ' Otherwise gross is 1235 and net is 1235 - 10 = 1225. Only the sign of GrossProceed
            ' differs.
            If dt(0).qTrnCode = "SP" Then
                ' Gross is rounded twice: first to two decimals away from zero, then by
                ' CurrencyRound for the row's own settlement currency.
                dt(0).GrossProceed = CurrencyRound(Math.Round(dt(0).AlloQty * dt(0).AlloPrice, 2, MidpointRounding.AwayFromZero), dt(0).SettCurrency) * -1
                dt(0).NetProceed = (dt(0).GrossProceed + (dt(0).BrokerageFee + dt(0).ClearingFee +
                            dt(0).StampDuty + dt(0).VAT + dt(0).OtherFee + dt(0).TransactionLevy +
                            dt(0).SalesTax + dt(0).VATF)) * -1
            Else
                dt(0).GrossProceed = CurrencyRound(Math.Round(dt(0).AlloQty * dt(0).AlloPrice, 2, MidpointRounding.AwayFromZero), dt(0).SettCurrency)
                dt(0).NetProceed = dt(0).GrossProceed - (dt(0).BrokerageFee + dt(0).ClearingFee +
                            dt(0).StampDuty + dt(0).VAT + dt(0).OtherFee + dt(0).TransactionLevy +
                            dt(0).SalesTax + dt(0).VATF)
            End If
            ' Stamps the time and user of the manual change before the adapter writes the row
            ' back.
            dt(0).KeyInDate = G_dtSysNow()
            dt(0).KeyInBy = GetPrimaryIdentity()

            da.Update(dt)
        End If
    End Sub

    'Print Generate Order
    Public Shared Function GenerateStrateryOrders() As Boolean
        Dim daGenerate As New DsProEqtFoTableAdapters.GenerateOrdersTableAdapter

        daGenerate.Connection = GetConnection()
        ' The whole job runs in one database procedure call with 0 as its first argument, the
        ' company ID and the current user; True is returned whenever the call does not throw.
        daGenerate.GenerateStrategyOrder(0, g_CompanyID, GetPrimaryIdentity())

        Return True
    End Function

    'Print Generate Order
    Public Shared Function GenerateAdhocSellOrder(v_sStrategyList As String, v_sStock As String, v_dTotalUnit As Double, v_dRatio As Double) As Boolean
        Dim daGenerate As New DsProEqtFoTableAdapters.GenerateOrdersTableAdapter

        daGenerate.Connection = GetConnection()
        ' Strategy list, stock, total units and ratio pass straight to the procedure with no
        ' checking here, and True is returned unless the call throws.
        daGenerate.GenerateAdHocSellOrders(0, g_CompanyID, GetPrimaryIdentity(), v_sStrategyList, v_sStock, v_dTotalUnit, v_dRatio)

        Return True
    End Function

    'Print Full Withdrawal (FW)
    Public Shared Function GenerateFullWithdrawalOrders(v_sFundCode As String) As Boolean
        Dim daGenerate As New DsProEqtFoTableAdapters.GenerateOrdersTableAdapter

        ' Unlike the strategy and partial runs, this procedure receives the fund's own cycle from
        ' GetFundCycle as its first argument, and it runs before the report attribute is written.
        daGenerate.Connection = GetConnection()
        'Fix to on RDM-606
        'Call Procedure to generate contra order first
        daGenerate.GenerateFullWithdrawalOrders(GetFundCycle(v_sFundCode), v_sFundCode, g_CompanyID, GetPrimaryIdentity())

        'Update / Insert Report Attribute
        Dim da As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
        da.Connection = GetConnection()
        Dim dt As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
        ' Fetches the fund's "FundWithdrawal" attribute row so the branch below can decide between
        ' insert and update.
        dt = da.GetDataByFundCode_Attribute(v_sFundCode, "FundWithdrawal")
        ' Count = Nothing means Count = 0. The attribute is inserted when absent, and an existing
        ' row is set to True.
        If dt.Rows.Count = Nothing Then
            Dim dr As dsClReportWizard.aaDORDAVIORptAttributeSdfRow
            dr = dt.NewaaDORDAVIORptAttributeSdfRow
            dr.qRptAttGrp = "FUND"
            ' Fund-level attributes carry "N/A" in place of a stock code.
            dr.qStockCode = "N/A"
            dr.qFundCode = v_sFundCode
            dr.Attribute = "FundWithdrawal"
            dr.Value = True
            dr.KeyInDate = G_dtSysNow()
            dr.KeyInBy = GetPrimaryIdentity()
            dt.Rows.Add(dr)
            ' The new row is added to the fetched table so that Update inserts it.
            da.Update(dt)
        Else
            dt(0).Value = True
            dt(0).KeyInDate = G_dtSysNow()
            dt(0).KeyInBy = GetPrimaryIdentity()
            da.Update(dt)
        End If

        Return True
    End Function

    'Print Partial Withdrawal(PW)
    Public Shared Function GenFundListWithCashAvailable(v_sStrategyList As String, v_sStock As String) As DsProEqtFo.GenFundListWithCashAvailableDataTable
        Dim da As New DsProEqtFoTableAdapters.GenFundListWithCashAvailableTableAdapter
        Dim dt As DsProEqtFo.GenFundListWithCashAvailableDataTable
        da.Connection = GetConnection()

        ' The procedure is called with 1 as its first argument, then the company ID, the current
        ' user, the strategy list and the stock; its rows are returned unchanged.
        dt = da.GetData(1, g_CompanyID, GetPrimaryIdentity(), v_sStrategyList, v_sStock)

        Return dt
    End Function

    Public Shared Function GetFundCashAvailable(v_sFundCode As String, v_sStockCode As String) As Double
        Dim da As New DsProEqtFoTableAdapters.GenFundListWithCashAvailableTableAdapter
        da.Connection = GetConnection()
        Dim result As Double = 0.0
        ' The function returns whatever the adapter call leaves in result, and 0.0 if the call
        ' leaves it unchanged; fund cycle, company, user, fund, stock and "O" are the other
        ' arguments.
        da.GetFundCashAvailable(GetFundCycle(v_sFundCode), g_CompanyID, GetPrimaryIdentity(), v_sFundCode, v_sStockCode, "O", result)

        Return result
    End Function

    Public Shared Function GeneratePartialWithdrawalOrder(v_sFundCode As String, v_sStockCode As String) As Boolean
        Dim daGenerateOrder As New DsProEqtFoTableAdapters.GenerateOrdersTableAdapter

        daGenerateOrder.Connection = GetConnection()
        ' Passes 0 as the first argument along with the fund and stock, and returns True whenever
        ' the call does not throw.
        daGenerateOrder.GeneratePartialWithdrawalOrders(0, v_sFundCode, v_sStockCode, g_CompanyID, GetPrimaryIdentity())

        Return True
    End Function

    Public Shared Function GetDailyThresholdUntriggeredAmount() As Double
        Dim dt As New dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable

        Dim da As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
        da.Connection = GetConnection()

    End Function

    ''' <summary>
    ''' Returns 0 when the counterparty and the stock's exchange have no VATF code. Otherwise it
    ''' reads that code's settlement row, which must exist because dt(0) is read without a count
    ''' check. v_sMethod must not be Nothing, since ToUpper is called on it, and any method other
    ''' than BLOCK or SEPARATE yields 0.
    ''' </summary>
    Public Shared Function CalcVATF(v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double
        Dim dVATF As Decimal = 0
        Dim dVATFRate As Decimal
        Dim dMaxVATF As Decimal
        Dim dMinVATF As Decimal
        Dim sVATF As String

        sVATF = GetCodeVATFByPKeys(v_sCPCode, GetExchangeByEqtLink(v_sStockCode))

        If sVATF = "N/A" Then
            dVATF = 0
        Else
            Dim da As New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
            Dim dt As New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
            da.Connection = GetConnection()
            dt = da.GetDataBySettleCode(sVATF)
            dMaxVATF = dt(0).Maximum
            dMinVATF = dt(0).Minimum
            Select Case Trim(v_sMethod.ToUpper)
                Case "BLOCK"
                    ' When Amt1 equals Nothing (zero for a numeric column), Rate1 applies flat.
                    ' Otherwise Amt2, Amt3 and Amt4 are tested in that order, and the first one
                    ' the block total exceeds sets the rate. If none is exceeded the rate stays 0,
                    ' so the fee becomes the minimum, or 0 when there is none.
                    If dt(0).Amt1 = Nothing Then
                        dVATFRate = dt(0).Rate1
                    ElseIf v_dTotTranAmt > dt(0).Amt2 Then
                        dVATFRate = dt(0).Rate2
                    ElseIf v_dTotTranAmt > dt(0).Amt3 Then
                        dVATFRate = dt(0).Rate3
                    ElseIf v_dTotTranAmt > dt(0).Amt4 Then
                        dVATFRate = dt(0).Rate4
                    End If

                    ' The fee is computed on the whole block and clamped before it is split. A
                    ' total of 100000 at rate 0.0003 gives 30, and a maximum of 20 cuts that to
                    ' 20. A trade of 25000 then gets 20 * 25000 / 100000 = 5.
                    dVATF = CDec(v_dTotTranAmt) * dVATFRate

                    dVATF = CheckMaxMin("VAT", dVATF, dMaxVATF, dMinVATF)

                    If IsNothing(v_sSettCur) = True Or v_sSettCur = "" Then
                        ' A zero block total would divide by zero, so the unsplit fee is kept
                        ' instead.
                        If CDec(v_dTotTranAmt) = 0 Then
                            dVATF = RndMoney(dVATF)
                        Else
                            dVATF = RndMoney(dVATF * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                        End If
                    Else
                        If CDec(v_dTotTranAmt) = 0 Then
                            dVATF = CurrencyRound(RndMoney(dVATF), v_sSettCur)
                        Else
                            dVATF = CurrencyRound(RndMoney(dVATF * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                        End If
                    End If
                ' Uses the same tiers as BLOCK, but tested against this trade's own amount, and
                ' the maximum and minimum apply to this trade alone with no pro-rating.
                Case "SEPARATE"
                    If dt(0).Amt1 = Nothing Then
                        dVATFRate = dt(0).Rate1
                    ElseIf v_dTranAmt > dt(0).Amt2 Then
                        dVATFRate = dt(0).Rate2
                    ElseIf v_dTranAmt > dt(0).Amt3 Then
                        dVATFRate = dt(0).Rate3
                    ElseIf v_dTranAmt > dt(0).Amt4 Then
                        dVATFRate = dt(0).Rate4
                    End If

                    dVATF = CDec(v_dTranAmt) * dVATFRate

                    If IsNothing(v_sSettCur) = True Or v_sSettCur = "" Then
                        dVATF = CheckMaxMin("VAT", dVATF, dMaxVATF, dMinVATF)
                    Else
                        ' With a currency, CheckMaxMin also receives it, but the fee type "VAT"
                        ' matches none of its MYR or HKD cases, so CurrencyRound does the actual
                        ' rounding.
                        dVATF = CurrencyRound(CheckMaxMin("VAT", dVATF, dMaxVATF, dMinVATF, v_sSettCur), v_sSettCur)
                    End If
                Case Else
                    dVATF = 0
            End Select
        End If

        Return dVATF
    End Function


    ''' <summary>
    ''' The levy code and the side it applies to come from the counterparty-and-exchange fee row.
    ''' The levy is 0 when there is no row, no code, or a side that is neither "ALL" nor equal to
    ''' v_sBuySell. Otherwise the settlement-code row supplies the rates and limits, and decides
    ''' whether GST is added on top.
    ''' </summary>
    Public Shared Function CalcTransactionLevy(ByVal v_sBuySell As String, ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, _
                                       ByVal v_dTranAmt As Double, ByVal v_dTotTranAmt As Double, Optional ByVal v_sSettCur As String = Nothing) As Double

        Dim dtCPX As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable
        Dim daCPX As dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter

        Dim dtStleCd As dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        Dim daStleCd As dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter

        Dim sCode As String
        Dim sBuySell As String
        Dim sExchange As String
        Dim dResult As Decimal = 0
        Dim dTranRate As Decimal
        Dim dMaxTL As Decimal
        Dim dMinTL As Decimal
        Dim dGSTRate As Decimal

        sExchange = GetExchangeByEqtLink(v_sStockCode)
        daCPX = New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter
        daCPX.Connection = GetConnection()
        dtCPX = New dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable()
        dtCPX = daCPX.GetDataByCPExchange(v_sCPCode, sExchange)

        If dtCPX.Rows.Count > Nothing Then
            sCode = dtCPX(0).TransactionLevy
            sBuySell = dtCPX(0).TransactionLevyAppliesTo
        Else
            sCode = "N/A"
            sBuySell = "N/A"
        End If

        If sCode = "N/A" Then
            dResult = 0
        Else
            If sBuySell = "N/A" Then
                dResult = 0
            Else
                'initialise code apply to break down to buy/sell/all
                Dim bApply As Boolean = False
                If sBuySell = "ALL" Then
                    bApply = True
                Else
                    ' v_sBuySell must match the stored value exactly for the levy to apply to one
                    ' side only.
                    If sBuySell = v_sBuySell Then
                        bApply = True
                    Else
                        bApply = False
                    End If
                End If

                If bApply = True Then
                    daStleCd = New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
                    daStleCd.Connection = GetConnection()
                    dtStleCd = New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable()
                    dtStleCd = daStleCd.GetDataBySettleCode(sCode)
                    dMaxTL = dtStleCd(0).Maximum
                    dMinTL = dtStleCd(0).Minimum

                    ' A BrokerageBasis of "T" adds GST, taken for the exchange's country at the
                    ' business date from GetBoBizDate(0, 0); any other basis leaves the GST rate
                    ' at 0.
                    If dtStleCd(0).BrokerageBasis = "T" Then
                        Dim daGST As New DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
                        daGST.Connection = GetConnection()
                        dGSTRate = daGST.GetGSTRate(GetCountryByExchange(sExchange), GetBoBizDate(0, 0))
                    Else
                        dGSTRate = 0
                    End If

                    Select Case Trim(v_sMethod.ToUpper)
                        Case "BLOCK"
                            ' Tiers are chosen as in CalcVATF: a flat Rate1 when Amt1 is Nothing,
                            ' else the first of Amt2, Amt3, Amt4 that the block total exceeds,
                            ' with 0 if none is.
                            If dtStleCd(0).Amt1 = Nothing Then
                                dTranRate = dtStleCd(0).Rate1
                            ElseIf v_dTotTranAmt > dtStleCd(0).Amt2 Then
                                dTranRate = dtStleCd(0).Rate2
                            ElseIf v_dTotTranAmt > dtStleCd(0).Amt3 Then
                                dTranRate = dtStleCd(0).Rate3
                            ElseIf v_dTotTranAmt > dtStleCd(0).Amt4 Then
                                dTranRate = dtStleCd(0).Rate4
                            End If

                            ' As with VATF, the block levy is clamped before it is pro-rated to
                            ' this trade's share of the total.
                            dResult = CDec(v_dTotTranAmt) * dTranRate

                            dResult = CheckMaxMin("TL", dResult, dMaxTL, dMinTL)

                            If IsNothing(v_sSettCur) = True Or v_sSettCur = "" Then
                                If CDec(v_dTotTranAmt) = 0 Then
                                    dResult = RndMoney(dResult)
                                Else
                                    dResult = RndMoney(dResult * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                                End If
                            Else
                                If CDec(v_dTotTranAmt) = 0 Then
                                    dResult = CurrencyRound(RndMoney(dResult), v_sSettCur)
                                Else
                                    dResult = CurrencyRound(RndMoney(dResult * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                                End If
                            End If
                        ' SEPARATE tests the tiers against this trade's own amount and clamps its
                        ' levy alone, with no pro-rating.
                        Case "SEPARATE"
                            If dtStleCd(0).Amt1 = Nothing Then
                                dTranRate = dtStleCd(0).Rate1
                            ElseIf v_dTranAmt > dtStleCd(0).Amt2 Then
                                dTranRate = dtStleCd(0).Rate2
                            ElseIf v_dTranAmt > dtStleCd(0).Amt3 Then
                                dTranRate = dtStleCd(0).Rate3
                            ElseIf v_dTranAmt > dtStleCd(0).Amt4 Then
                                dTranRate = dtStleCd(0).Rate4
                            End If

                            dResult = CDec(v_dTranAmt) * dTranRate

                            If IsNothing(v_sSettCur) = True Or v_sSettCur = "" Then
                                dResult = CheckMaxMin("TL", dResult, dMaxTL, dMinTL)
                            Else
                                dResult = CurrencyRound(CheckMaxMin("TL", dResult, dMaxTL, dMinTL, v_sSettCur), v_sSettCur)
                            End If
                        Case Else
                            dResult = 0
                    End Select
                Else
                    dResult = 0
                End If
            End If
        End If

        ' GST is computed on the final levy and currency-rounded on its own, so a levy of 5.00 at
        ' 0.06 adds 0.30 for 5.30. When no levy applies, dGSTRate is still 0, its Decimal default,
        ' so the added term is CurrencyRound of 0.
        Return dResult + CurrencyRound((dResult * dGSTRate), v_sSettCur)


    End Function



End Class
End Namespace
