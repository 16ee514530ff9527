' Computes per-transaction trading charges (sales tax, clearing fee, stamp duty and brokerage)
' from settlement-code rate rows, and builds small result tables for broker exposure shares and
' stock details. Each fee method resolves a settlement code from the counterparty and the stock's
' exchange, loads that code's row through a table adapter on RiskkCommon.GetConnection, and picks
' a tiered rate. In BLOCK mode it charges the whole block total and gives this transaction a
' pro-rata share; in SEPARATE mode it charges the transaction on its own. Amounts are held in
' Decimal, passed through CheckMaxMin with the row's limits, and rounded with RndMoney and, when a
' settlement currency is given, CurrencyRound. All members are Shared and keep no state between
' calls.
Imports System.ServiceModel
Imports WeknowUdont
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassRadarStock

    ''' <summary>
    ''' Returns the sales tax for one transaction. The method string is trimmed and upper-cased, so
    ''' " block " behaves like "BLOCK"; any value other than BLOCK or SEPARATE returns 0.
    ''' </summary>
    Public Shared Function CalcSalesTax(v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double
        Dim sSettCodeId As String, dRate As Decimal, dMax As Decimal, dMin As Decimal, dSalesTax As Decimal = 0

        ' A settlement code of "N/A" means no sales tax applies, so the method returns before any
        ' table lookup. No other fee method in this class has this early exit.
        sSettCodeId = GetCodeSalesTaxByPKeys(v_sCPCode, GetExchangeByEqtLink(v_sStockCode))
        If sSettCodeId = "N/A" Then
            dSalesTax = 0
            Return 0
        End If
        Dim adtSettlement As New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
        adtSettlement.Connection = RiskkCommon.GetConnection

        Dim dtSettlement As New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        ' Only the first row is read, so the code must return at least one row; on an empty table,
        ' dtSettlement(0) throws.
        dtSettlement = adtSettlement.GetDataBySettleCode(sSettCodeId)
        dMax = dtSettlement(0).Maximum
        dMin = dtSettlement(0).Minimum

        Select Case Trim(v_sMethod.ToUpper())
            ' Tiers are tested on the block total. Amt1 = 0 means a flat Rate1; otherwise Amt2,
            ' Amt3 and Amt4 are tried in that order, and the first threshold the total exceeds
            ' wins. If none is exceeded, dRate keeps its default of zero and the tax is zero.
            Case "BLOCK"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                ' The rate and the CheckMaxMin limits apply to the whole block, so the cap or
                ' floor is met once per block rather than once per allocation.
                dSalesTax = CDec(v_dTotTranAmt) * (dRate)
                dSalesTax = CheckMaxMin("ST", dSalesTax, dMax, dMin)

                ' In VB a Nothing string compares equal to "", so both tests are true for a
                ' missing currency; Or evaluates both sides without error.
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then

                    ' A zero block total would make the share ratio divide by zero, so the whole
                    ' amount is kept. Otherwise the block tax is scaled by this transaction's
                    ' share: a block tax of 30 with 4000 of a 10000 total gives 30 × 4000 / 10000
                    ' = 12, then rounded.
                    If CDec(v_dTotTranAmt) = 0 Then
                        dSalesTax = ClassCommonLib.RndMoney(dSalesTax)
                    Else
                        dSalesTax = ClassCommonLib.RndMoney(dSalesTax * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                    End If

                Else

                    If CDec(v_dTotTranAmt) = 0 Then
                        dSalesTax = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dSalesTax), v_sSettCur)
                    Else
                        dSalesTax = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dSalesTax * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                    End If

                End If

            ' Same tier rules as BLOCK, but tested against this transaction's own amount, with no
            ' pro-rating.
            Case "SEPARATE"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                dSalesTax = CDec(v_dTranAmt) * dRate

                ' With a settlement currency, the currency is also passed to CheckMaxMin and the
                ' bounded result is rounded to that currency. Without one, the bounded value is
                ' returned unrounded.
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then
                    dSalesTax = CheckMaxMin("ST", dSalesTax, dMax, dMin)

                Else
                    dSalesTax = RiskkUtility.CurrencyRound(CheckMaxMin("ST", dSalesTax, dMax, dMin, v_sSettCur), v_sSettCur)
                End If

            Case Else
                dSalesTax = 0
        End Select
        Return dSalesTax
    End Function

    ''' <summary>
    ''' Returns the clearing fee. It follows the same BLOCK and SEPARATE flow as CalcSalesTax, but
    ''' with no "N/A" shortcut: the looked-up settlement row must exist. Its limits also depend on
    ''' the stock's asset account type.
    ''' </summary>
    Public Shared Function CalcClearingFee(v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double
        Dim sSettCodeId As String, dRate As Decimal, dMax As Decimal, dMin As Decimal, dClearingFee As Decimal, adtSettlement As New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
        adtSettlement.Connection = RiskkCommon.GetConnection

        Dim dtSettlement As New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        sSettCodeId = GetCodeClearingFeeByPKeys(v_sCPCode, GetExchangeByEqtLink(v_sStockCode))
        dtSettlement = adtSettlement.GetDataBySettleCode(sSettCodeId)
        Dim sStockClass As String = GetAssetAccType(v_sStockCode)
        ' Asset account type "150" takes its limits from the MaximumLS and MinimumLS columns;
        ' every other type uses Maximum and Minimum.
        If sStockClass = "150" Then
            dMax = dtSettlement(0).MaximumLS
            dMin = dtSettlement(0).MinimumLS
        Else
            dMax = dtSettlement(0).Maximum
            dMin = dtSettlement(0).Minimum
        End If

        Select Case Trim(v_sMethod.ToUpper())
            Case "BLOCK"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                ' Block fee on the total, bounded once, then pro-rated below by TranAmt /
                ' TotTranAmt unless the total is zero.
                dClearingFee = CDec(v_dTotTranAmt) * (dRate)
                dClearingFee = CheckMaxMin("CF", dClearingFee, dMax, dMin)
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then

                    If CDec(v_dTotTranAmt) = 0 Then
                        dClearingFee = ClassCommonLib.RndMoney(dClearingFee)
                    Else
                        dClearingFee = ClassCommonLib.RndMoney(dClearingFee * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                    End If

                Else

                    If CDec(v_dTotTranAmt) = 0 Then
                        dClearingFee = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dClearingFee), v_sSettCur)
                    Else
                        dClearingFee = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dClearingFee * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                    End If
                End If
            Case "SEPARATE"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                ' SEPARATE charges the transaction amount alone, and the limits apply to this
                ' single transaction.
                dClearingFee = CDec(v_dTranAmt) * dRate
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then

                    dClearingFee = CheckMaxMin("CF", dClearingFee, dMax, dMin)
                Else
                    dClearingFee = RiskkUtility.CurrencyRound(CheckMaxMin("CF", dClearingFee, dMax, dMin, v_sSettCur), v_sSettCur)
                End If
            Case Else
                dClearingFee = 0
        End Select
        Return dClearingFee
    End Function

    ''' <summary>
    ''' Returns the stamp duty. An optional company-level exemption is checked first. After that,
    ''' the flow matches the other fee methods, except that a nonzero Fix1 turns the rate base into
    ''' a rounded-up multiple of Fix1.
    ''' </summary>
    Public Shared Function CalcStampDuty(v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, v_dExchgRate As Double, Optional v_sSettCur As String = Nothing) As Double
        ' When the company setting StampDutyExemption is on and the stock carries a
        ' StampDutyExemption attribute row, the duty is 0 and no settlement lookup happens. With
        ' the setting off, the attribute is ignored.
        If CBool(RiskkUtility.GetSetting(MdlGlobalVariable.g_CompanyID, "StampDutyExemption")) = True Then
            Dim dtAttribute As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
            Dim adtAttribute As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
            adtAttribute.Connection = RiskkCommon.GetConnection
            dtAttribute = adtAttribute.GetDataByStock_Attri_StkCode("StampDutyExemption", v_sStockCode)
            If dtAttribute.Rows.Count > 0 Then
                Return 0
            End If
        End If

        Dim sSettCodeId As String, dRate As Decimal, dMax As Decimal, dMin As Decimal, dStampDuty As Decimal, adtSettlement As New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
        Dim dtSettlement As New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        adtSettlement.Connection = RiskkCommon.GetConnection

        sSettCodeId = GetCodeStampDutyByPKeys(v_sCPCode, GetExchangeByEqtLink(v_sStockCode))
        dtSettlement = adtSettlement.GetDataBySettleCode(sSettCodeId)
        Dim sStockClass As String = GetAssetAccType(v_sStockCode)
        ' As in the clearing fee, type "150" stocks use the LS limit columns.
        If sStockClass = "150" Then
            dMax = dtSettlement(0).MaximumLS
            dMin = dtSettlement(0).MinimumLS
        Else
            dMax = dtSettlement(0).Maximum
            dMin = dtSettlement(0).Minimum
        End If

        Select Case Trim(v_sMethod.ToUpper())
            Case "BLOCK"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTotTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                ' With Fix1 = 0, the duty is simply rate × total, and the currency goes to
                ' CheckMaxMin. With Fix1 set, the total is rounded up to whole Fix1 units: a total
                ' of 2500 with Fix1 1000 gives Ceiling(2.5) = 3, so 3000 × rate. That path calls
                ' CheckMaxMin without the currency.
                If dtSettlement(0).Fix1 = 0 Then
                    dStampDuty = v_dTotTranAmt * (dRate)

                    dStampDuty = CheckMaxMin("SD", dStampDuty, dMax, dMin, v_sSettCur)
                Else
                    dStampDuty = Math.Ceiling(v_dTotTranAmt / dtSettlement(0).Fix1) * dtSettlement(0).Fix1 * dRate
                    dStampDuty = CheckMaxMin("SD", dStampDuty, dMax, dMin)
                End If

                ' The bounded block duty is pro-rated to this transaction's share, unless the
                ' total is zero, in which case the full amount is kept.
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then

                    If CDec(v_dTotTranAmt) = 0 Then
                        dStampDuty = ClassCommonLib.RndMoney(dStampDuty)
                    Else
                        dStampDuty = ClassCommonLib.RndMoney(dStampDuty * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                    End If

                Else

                    If CDec(v_dTotTranAmt) = 0 Then
                        dStampDuty = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dStampDuty), v_sSettCur)
                    Else
                        dStampDuty = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dStampDuty * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                    End If

                End If
            Case "SEPARATE"
                If dtSettlement(0).Amt1 = 0 Then
                    dRate = dtSettlement(0).Rate1
                ElseIf v_dTranAmt > dtSettlement(0).Amt2 Then
                    dRate = dtSettlement(0).Rate2
                ElseIf v_dTranAmt > dtSettlement(0).Amt3 Then
                    dRate = dtSettlement(0).Rate3
                ElseIf v_dTranAmt > dtSettlement(0).Amt4 Then
                    dRate = dtSettlement(0).Rate4
                End If

                ' The same Fix1 unit rounding is applied to the single transaction amount, for
                ' example 1200 with Fix1 1000 charges on 2000.
                If dtSettlement(0).Fix1 <> 0 Then
                    dStampDuty = Math.Ceiling(v_dTranAmt / dtSettlement(0).Fix1) * dtSettlement(0).Fix1 * dRate
                Else
                    dStampDuty = CDec(v_dTranAmt) * dRate
                End If

                ' When Fix1 is nonzero, the duty is bounded but never currency-rounded, even if a
                ' settlement currency is given. Only the plain-rate path with a currency gets
                ' CurrencyRound.
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Or dtSettlement(0).Fix1 <> 0 Then
                    dStampDuty = CheckMaxMin("SD", dStampDuty, dMax, dMin)

                Else
                    dStampDuty = RiskkUtility.CurrencyRound(CheckMaxMin("SD", dStampDuty, dMax, dMin, v_sSettCur), v_sSettCur)

                End If
            Case Else
                dStampDuty = 0
        End Select
        Return dStampDuty
    End Function

    ''' <summary>
    ''' Returns the brokerage fee. Its settlement code comes from the fund, the counterparty and the
    ''' stock's exchange. A value basis ("V") charges on amount, with tiers, fixed add-ons,
    ''' married-deal rates and block pro-rating; every other basis charges per unit at Rate1.
    ''' </summary>
    Public Shared Function CalcBrokerageFee(v_sMethod As String, v_sFundCode As String, v_sStockCode As String, v_sCPCode As String, v_sMarriedDeal As String, v_dMarriedBroRate As Double, v_dTranAmt As Double, v_dTotTranAmt As Double, v_dUnit As Double, Optional v_sSettCur As String = Nothing) As Double

        Dim dRate As Decimal, dFix As Decimal
        Dim dMax As Decimal, dMin As Decimal, dTranAmt As Decimal, dBrokerage As Decimal
        Dim adtSettlement As New dsSDFAccountingTableAdapters.aaDORDAVIOSettlementCodeSdfTableAdapter
        adtSettlement.Connection = RiskkCommon.GetConnection

        Dim dtSettlement As New dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        dtSettlement = adtSettlement.GetDataBySettleCode(GetCodeVetoValuesByPKeys(v_sFundCode, v_sCPCode, GetExchangeByEqtLink(v_sStockCode)))
        ' BrokerageBasis "V" selects the amount-based calculation; any other value falls to the
        ' per-unit branch at the end.
        If dtSettlement(0).BrokerageBasis = "V" Then

            Dim sStockClass As String = GetAssetAccType(v_sStockCode)
            If sStockClass = "150" Then
                dMax = dtSettlement(0).MaximumLS
                dMin = dtSettlement(0).MinimumLS
            Else
                dMax = dtSettlement(0).Maximum
                dMin = dtSettlement(0).Minimum
            End If

            ' dTranAmt is the base amount: the block total for BLOCK, or the transaction amount
            ' for SEPARATE. For any other method it stays 0, so the amount-based charge reduces to
            ' the fixed part.
            If Trim(v_sMethod.ToUpper()) = "BLOCK" Then
                dTranAmt = v_dTotTranAmt
            ElseIf Trim(v_sMethod.ToUpper()) = "SEPARATE" Then
                dTranAmt = v_dTranAmt
            End If

            ' Only the exact string "YES" marks a married deal. It is charged at the caller's
            ' married rate on the base amount, with no tier lookup, no fixed add-on and no
            ' CheckMaxMin. It is still pro-rated below in BLOCK mode.
            If v_sMarriedDeal = "YES" Then
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then
                    dBrokerage = CDec(v_dMarriedBroRate) * dTranAmt
                Else
                    dBrokerage = RiskkUtility.CurrencyRound(CDec(v_dMarriedBroRate) * dTranAmt, v_sSettCur)
                End If
            Else
                ' Tiers are checked from the highest down. Amt4, Amt3 and Amt2 only count when
                ' greater than zero, and the first threshold the amount exceeds supplies both rate
                ' and fixed fee. For example, with Amt2 = 50000 and Amt3 = 0, an amount of 80000
                ' takes Rate2 and Fix2. An amount not above Amt1 leaves both at zero.
                Dim dTierAmt As Double = If(Trim(v_sMethod.ToUpper()) = "BLOCK", v_dTotTranAmt, v_dTranAmt)
                If dTierAmt > dtSettlement(0).Amt4 And dtSettlement(0).Amt4 > 0 Then
                    dRate = dtSettlement(0).Rate4
                    dFix = dtSettlement(0).Fix4
                ElseIf dTierAmt > dtSettlement(0).Amt3 And dtSettlement(0).Amt3 > 0 Then
                    dRate = dtSettlement(0).Rate3
                    dFix = dtSettlement(0).Fix3
                ElseIf dTierAmt > dtSettlement(0).Amt2 And dtSettlement(0).Amt2 > 0 Then
                    dRate = dtSettlement(0).Rate2
                    dFix = dtSettlement(0).Fix2
                ElseIf dTierAmt > dtSettlement(0).Amt1 Then
                    dRate = dtSettlement(0).Rate1
                    dFix = dtSettlement(0).Fix1
                End If

                ' Percentage charge plus the tier's flat add-on, bounded per call by the
                ' type-dependent limits.
                dBrokerage = (dTranAmt * (dRate)) + (dFix)

                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then
                    dBrokerage = CheckMaxMin("BF", dBrokerage, dMax, dMin)
                Else
                    dBrokerage = RiskkUtility.CurrencyRound(CheckMaxMin("BF", dBrokerage, dMax, dMin, v_sSettCur), v_sSettCur)
                End If

            End If

            ' In BLOCK mode, the bounded block brokerage (or the married-deal amount) is then
            ' scaled by TranAmt / TotTranAmt. A zero total keeps the full amount, to avoid
            ' dividing by zero.
            If Trim(v_sMethod.ToUpper()) = "BLOCK" Then
                If IsNothing(v_sSettCur) Or v_sSettCur = "" Then
                    If CDec(v_dTotTranAmt) = 0 Then
                        dBrokerage = ClassCommonLib.RndMoney(dBrokerage)
                    Else
                        dBrokerage = ClassCommonLib.RndMoney(dBrokerage * CDec(v_dTranAmt) / CDec(v_dTotTranAmt))
                    End If

                Else

                    If CDec(v_dTotTranAmt) = 0 Then
                        dBrokerage = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dBrokerage), v_sSettCur)
                    Else
                        dBrokerage = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(dBrokerage * CDec(v_dTranAmt) / CDec(v_dTotTranAmt)), v_sSettCur)
                    End If
                End If
            End If
        Else
            ' Per-unit basis: the charge is units × Rate1 against the plain Maximum and Minimum
            ' columns, whatever the asset type. Method, amounts and the married-deal flag play no
            ' part.
            dRate = dtSettlement(0).Rate1
            dMax = dtSettlement(0).Maximum
            dMin = dtSettlement(0).Minimum

            If IsNothing(v_sSettCur) Or v_sSettCur = "" Then

                dBrokerage = ClassCommonLib.RndMoney(v_dUnit * dRate)
                dBrokerage = CheckMaxMin("BF", dBrokerage, dMax, dMin)
            Else

                ' With a currency, the product is currency-rounded before CheckMaxMin, and
                ' CheckMaxMin gets no currency. The bounded value is returned as is.
                dBrokerage = RiskkUtility.CurrencyRound(ClassCommonLib.RndMoney(v_dUnit * dRate), v_sSettCur)
                dBrokerage = CheckMaxMin("BF", dBrokerage, dMax, dMin)
            End If
        End If
        Return dBrokerage

    End Function

    ''' <summary>
    ''' Turns the cumulative broker amounts for a fund, product type and date range into percentage
    ''' shares of the grand total. It returns at most two rows, one for each of the first two query
    ''' rows, and an empty table when the query has none.
    ''' </summary>
    Public Shared Function GetFundBroExp(v_sFundCode As String, v_sProductType As String, ByRef v_dtStartDate As Date, ByRef v_dtEndDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnFundBrokerExpDataTable
        Dim dtpBoDORDAVIOPositionTrnFundBrokerExp As New DsProGenBo.pBoDORDAVIOPositionTrnFundBrokerExpDataTable
        Dim adtpBoDORDAVIOPositionTrnFundBrokerExp As New DsProGenBoTableAdapters.pBoDORDAVIOPositionTrnFundBrokerExpTableAdapter
        Dim dtTemppBoDORDAVIOPositionTrnFundBrokerExp As New DsProGenBo.pBoDORDAVIOPositionTrnFundBrokerExpDataTable
        adtpBoDORDAVIOPositionTrnFundBrokerExp.Connection = RiskkCommon.GetConnection
        Dim dTotal As Double, iRow As Integer, dPercentage As Double
        Dim dPercentageAll As Double
        Dim sQCPCode As String, sQCPCodeAll As String
        dtTemppBoDORDAVIOPositionTrnFundBrokerExp = adtpBoDORDAVIOPositionTrnFundBrokerExp.GetFundBrokerExp(v_sFundCode, v_sProductType, v_dtStartDate, v_dtEndDate)
        If dtTemppBoDORDAVIOPositionTrnFundBrokerExp.Rows.Count > 0 Then
            dTotal = 0
            ' The total sums every returned row, even though only the first two are reported, so
            ' their shares can add up to less than 100.
            For iRow = 0 To dtTemppBoDORDAVIOPositionTrnFundBrokerExp.Rows.Count - 1
                dTotal = dtTemppBoDORDAVIOPositionTrnFundBrokerExp(iRow).CummAmount + dTotal
            Next

            sQCPCode = dtTemppBoDORDAVIOPositionTrnFundBrokerExp(0).qCPCode

            ' A zero or negative total gives a share of 0 instead of dividing.
            If dTotal <= 0 Then
                dPercentage = 0
            Else
                ' Example: amounts 300, 100 and 100 give a total of 500, so the first row's share
                ' is 300 / 500 × 100 = 60.
                dPercentage = ((CType(dtTemppBoDORDAVIOPositionTrnFundBrokerExp(0).CummAmount, Double)) / dTotal) * 100
            End If

            Dim drrow As DataRow
            drrow = dtpBoDORDAVIOPositionTrnFundBrokerExp.NewRow()
            ' The CummAmount column of the result holds the percentage, rounded to two decimals
            ' with midpoint away from zero, for example 33.335 → 33.34.
            drrow("CummAmount") = (Math.Round(dPercentage, 2, MidpointRounding.AwayFromZero))
            drrow("qCPCode") = sQCPCode
            dtpBoDORDAVIOPositionTrnFundBrokerExp.Rows.Add(drrow)

            ' A second row is added only when the query returned at least two rows, using the same
            ' total and the same rounding.
            If dtTemppBoDORDAVIOPositionTrnFundBrokerExp.Rows.Count > 1 Then
                sQCPCodeAll = dtTemppBoDORDAVIOPositionTrnFundBrokerExp(1).qCPCode

                If dTotal <= 0 Then
                    dPercentageAll = 0
                Else
                    dPercentageAll = ((CType(dtTemppBoDORDAVIOPositionTrnFundBrokerExp(1).CummAmount, Double)) / dTotal) * 100
                End If

                Dim drrowAll As DataRow
                drrowAll = dtpBoDORDAVIOPositionTrnFundBrokerExp.NewRow()
                drrowAll("CummAmount") = (Math.Round(dPercentageAll, 2, MidpointRounding.AwayFromZero))
                drrowAll("qCPCode") = sQCPCodeAll
                dtpBoDORDAVIOPositionTrnFundBrokerExp.Rows.Add(drrowAll)
            End If
        End If
        Return dtpBoDORDAVIOPositionTrnFundBrokerExp
    End Function

    ''' <summary>
    ''' Company-level counterpart of GetFundBroExp. It reports the percentage share of the first two
    ''' rows against the sum of all rows, without the two-decimal rounding.
    ''' </summary>
    Public Shared Function GetComBroExp(v_sCompanyID As String, v_sProductType As String, v_dtStartDate As Date, v_dtEndDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnComBrokerExpDataTable
        Dim dtpBoDORDAVIOPositionTrnComBrokerExp As New DsProGenBo.pBoDORDAVIOPositionTrnComBrokerExpDataTable
        Dim adtpBoDORDAVIOPositionTrnComBrokerExp As New DsProGenBoTableAdapters.pBoDORDAVIOPositionTrnComBrokerExpTableAdapter
        Dim dtTemppBoDORDAVIOPositionTrnComBrokerExp As New DsProGenBo.pBoDORDAVIOPositionTrnComBrokerExpDataTable
        adtpBoDORDAVIOPositionTrnComBrokerExp.Connection = RiskkCommon.GetConnection
        Dim dTotal As Double, iRow As Integer, dPercentage As Double, dPercentageAll As Double
        Dim sQCPCode As String, sQCPCodeAll As String
        dtTemppBoDORDAVIOPositionTrnComBrokerExp = adtpBoDORDAVIOPositionTrnComBrokerExp.GetComBrokerExp(v_sCompanyID, v_sProductType, v_dtStartDate, v_dtEndDate)
        If dtTemppBoDORDAVIOPositionTrnComBrokerExp.Rows.Count > 0 Then
            dPercentage = 0

            ' dTotal starts at its default of zero and accumulates every row's CummAmount.
            For iRow = 0 To dtTemppBoDORDAVIOPositionTrnComBrokerExp.Rows.Count - 1
                dTotal = dtTemppBoDORDAVIOPositionTrnComBrokerExp(iRow).CummAmount + dTotal
            Next

            sQCPCode = dtTemppBoDORDAVIOPositionTrnComBrokerExp(0).qCPCode

            ' The division runs in Double before the zero check, so a zero total yields NaN or
            ' Infinity rather than an exception. The dTotal = 0 test below then stores 0 instead.
            dPercentage = ((CType(dtTemppBoDORDAVIOPositionTrnComBrokerExp(0).CummAmount, Double)) / dTotal) * 100

            Dim drRow As DataRow
            drRow = dtpBoDORDAVIOPositionTrnComBrokerExp.NewRow
            If dTotal = 0 Then
                drRow.Item("CummAmount") = 0
            Else
                ' The share is stored unrounded, converted to Decimal.
                drRow.Item("CummAmount") = CType(dPercentage, Decimal)
            End If
            drRow.Item("qCPCode") = sQCPCode
            dtpBoDORDAVIOPositionTrnComBrokerExp.Rows.Add(drRow)

            ' As in the fund version, the second row is emitted only when the query returned more
            ' than one row.
            If dtTemppBoDORDAVIOPositionTrnComBrokerExp.Rows.Count > 1 Then
                sQCPCodeAll = dtTemppBoDORDAVIOPositionTrnComBrokerExp(1).qCPCode

                dPercentageAll = ((CType(dtTemppBoDORDAVIOPositionTrnComBrokerExp(1).CummAmount, Double)) / dTotal) * 100

                Dim drRowAll As DataRow
                drRowAll = dtpBoDORDAVIOPositionTrnComBrokerExp.NewRow
                If dTotal = 0 Then
                    drRowAll.Item("CummAmount") = 0
                Else
                    drRowAll.Item("CummAmount") = CType(dPercentageAll, Decimal)
                End If
                drRowAll.Item("qCPCode") = sQCPCodeAll
                dtpBoDORDAVIOPositionTrnComBrokerExp.Rows.Add(drRowAll)
            End If
            Return dtpBoDORDAVIOPositionTrnComBrokerExp
        Else
            Return dtpBoDORDAVIOPositionTrnComBrokerExp
        End If
    End Function

    ''' <summary>
    ''' Builds a one-row table describing a stock: identity, sector and issuer-group lookups, a
    ''' closing price, business and settlement dates, and currency. An unknown stock code returns
    ''' the table with its columns but no rows.
    ''' </summary>
    Public Shared Function GetStockDetails(v_strStockCode As String, v_strTranMode As String) As DataTable
        Dim dtTemp As New DataTable("StockDetailTable")

        ' These column names and types define the table's shape for callers, and the row
        ' assignments below must match them.
        dtTemp.Columns.Add(New DataColumn("qStockCode", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("StockName", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("qIssuerCode", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("qKLSESector", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("SectorName", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("qIssuerGrpCode", GetType(String)))
        dtTemp.Columns.Add(New DataColumn("PriceClose", GetType(Double)))
        dtTemp.Columns.Add(New DataColumn("ERate", GetType(Double)))
        dtTemp.Columns.Add(New DataColumn("StockBizDate", GetType(Date)))
        dtTemp.Columns.Add(New DataColumn("SettleDate", GetType(Date)))
        dtTemp.Columns.Add(New DataColumn("Currency", GetType(String)))

        Dim dtpDORDAVIOSecuritySdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim adtpDORDAVIOSecuritySdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        adtpDORDAVIOSecuritySdf.Connection = RiskkCommon.GetConnection
        dtpDORDAVIOSecuritySdf = adtpDORDAVIOSecuritySdf.GetDataByStockCode(v_strStockCode)

        If dtpDORDAVIOSecuritySdf.Rows.Count > 0 Then
            Dim dtPriceSDF As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim adtPriceSDF As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
            adtPriceSDF.Connection = RiskkCommon.GetConnection
            ' The price is taken for business date offset -1 of the stock's cycle, while
            ' StockBizDate below uses offset 0. If no price row exists, PriceClose is 0.
            dtPriceSDF = adtPriceSDF.GetDataByDateCodeTopSource(RiskkUtility.GetBoBizDate(dtpDORDAVIOSecuritySdf(0).StockCycle, -1), v_strStockCode)

            Dim drRow As DataRow
            drRow = dtTemp.NewRow()
            drRow("qStockCode") = dtpDORDAVIOSecuritySdf(0).qStockCode
            drRow("StockName") = dtpDORDAVIOSecuritySdf(0).StockName
            drRow("qIssuerCode") = dtpDORDAVIOSecuritySdf(0).qIssuerCode
            drRow("qKLSESector") = dtpDORDAVIOSecuritySdf(0).qKLSESector
            ' Sector name and issuer group are resolved by GetDesc lookups keyed on the security
            ' row's sector and issuer codes.
            drRow("SectorName") = RiskkUtility.GetDesc("SectorName", "aaDORDAVIOSectorKLSESdf", "qKLSESector", dtpDORDAVIOSecuritySdf(0).qKLSESector.ToString(), "")
            drRow("qIssuerGrpCode") = RiskkUtility.GetDesc("qIssuerGrpCode", "aaDORDAVIOIssuerSdf", "qIssuerCode", dtpDORDAVIOSecuritySdf(0).qIssuerCode)
            If dtPriceSDF.Rows.Count > 0 Then
                drRow("PriceClose") = dtPriceSDF(0).Price
            Else
                drRow("PriceClose") = 0.0
            End If
            drRow("StockBizDate") = RiskkUtility.GetBoBizDate(dtpDORDAVIOSecuritySdf(0).StockCycle, 0)
            ' The settlement date is found by moving from StockBizDate by the settle days for the
            ' stock's exchange, using the exchange's country. It is formatted as a short date
            ' string, which the Date column converts back on assignment.
            drRow("SettleDate") = RiskkUtility.WorkDay(drRow("StockBizDate"), RiskkUtility.GetNoOfSettleDays(RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode), v_strStockCode), RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOExchangeSdf", "qExchgCode", RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode))).ToShortDateString
            drRow("Currency") = dtpDORDAVIOSecuritySdf(0).StockCurrency
            dtTemp.Rows.Add(drRow)
        End If
        Return dtTemp
    End Function
End Class
End Namespace
