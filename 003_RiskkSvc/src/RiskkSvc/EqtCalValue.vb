' Computes the accounting figures of an equity position transaction row from the fund's holding,
' and maintains the corporate-event declarations that produce such rows. The figures are units,
' net proceed in settlement currency, cost in settlement and fund currency, income, gains,
' amortisation and FX gain or loss. CalTran picks the currency pair and exchange rate, reads the
' source and entitlement holdings through EqtMst, and normalises fee signs. It then derives the
' figures for each transaction code and hands them to CalTranPara, which writes them into the row
' and, in simulation, rolls the holding row forward. The public fields are shared state: the
' caller sets the ratio, rates, rounding options, basis and source identifiers before CalTran, and
' CalTran writes currencies and source-leg costs back. GenerateCorpEvt runs declared events either
' by date, through ExeDeclaredCorpEvt inside one TransactionScope per event, or by list, through
' ClassEquity and TransactionService.
Imports System.Transactions
Imports ValmeLor.ClassCommonLib
Imports RiskkSvc.DsProEqtBo
Imports RiskkSvc.DsProEqtBoTableAdapters
Imports RiskkSvc.DsProGenBo
Imports RiskkSvc.DsProGenBoTableAdapters
Imports RiskkSvc.dsSDFEquity
Imports RiskkSvc.dsSDFEquityTableAdapters
Imports RiskkSvc.dsSDFSystem
Imports RiskkSvc.dsSDFSystemTableAdapters
Imports RiskkSvc.dsSDFTran
Imports RiskkSvc.dsSDFTranTableAdapters

Namespace RiskkSvc
Public Class EqtCalValue
    ''' <summary>
    ''' EqtMst is declared without New, so it stays Nothing until a caller assigns it, and CalTran
    ''' reads every holding table through it.
    ''' </summary>
    Public EqtTrn As New ClassEqtTransaction, EqtMst As ClassMaster
    ''' <summary>
    ''' In a VB declaration list, a name without its own As takes the type of the next As. So
    ''' VardExercisePrice is Double, and VarsFundCurr, VarsStockCurr and VarsMesg are String.
    ''' VarsSourceStockCode and VarsSourceMasterID name the entitlement holding. VardCalRatio with
    ''' VariRoundDecPoint and VariRoundOpt scales held units. VariTBasis = 1 selects trade-date
    ''' basis. VarbSourceStock tells the SO/SM source leg from the other leg.
    ''' </summary>
    Public VardCalRatio As Decimal, VarsSourceStockCode As String, VarsSourceMasterID As String, VarsEntStockCode As String, _
    VarsEntStockName As String, VarsEntStockDesc As String, VardExercisePrice, VardTaxDividendRate As Double, VardTEDividendRate As Double, _
    VardDividendOtherFeeRate As Double, VardTaxRate As Double, VarbSourceStock As Boolean, VardSourceUFV As Double, VariRoundDecPoint As Integer, _
    VariRoundOpt As Integer, VariTBasis As Integer, VarsFundCurr, VarsStockCurr, VarsMesg, VarsErrMesg As String, VardAvgCostSC As Double, _
    VardAvgCostFC As Double, VariCloseCycle As Integer, VarSourceCostSC As Double, VarSourceCostFC As Double, varDividendRate As Double, _
    varReinvestPrice As Double, varLive As String

    ''' <summary>
    ''' Updates r_DRTran in place. When a holding row is found, r_DTMstHst and r_DRMstHst are
    ''' replaced by that table and its first row, and bNewRec is set False. When none is found,
    ''' bNewRec is set True and the passed holding row is left as it was. v_bManualCal uses the
    ''' units and proceeds already typed on the row instead of deriving them from the ratio and the
    ''' held units. v_iByGrossProceed only affects the SI other-fee rule.
    ''' </summary>
    Public Sub CalTran(ByRef r_DRTran As BoDORDAVIOPositionTrnRow, ByRef r_DRMstHst As BoDORDAVIOPositionMstHstRow, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, ByRef bNewRec As Boolean, Optional ByVal v_bSimulation As Boolean = False, Optional ByVal v_bManualCal As Boolean = False, Optional ByVal v_iByGrossProceed As Integer = 0)

        Dim dUnitFaceValue As Double, dSCExpenses As Double, dVatF As Double, dSCNetProceed As Double, dCostSC As Double
        Dim dCostFC As Double, dSCGrossProceed As Double, dIncome As Double, dGains As Double, dAmortAccre As Double
        Dim SourceMstDT As New BoDORDAVIOPositionMstHstDataTable
        Dim EntMstDT As New BoDORDAVIOPositionMstHstDataTable
        Dim SourceDate As Date, dCalVAT As Double, dCalVATF As Double, dSCAmortAccre As Double, dVAT As Double
        Dim dDividendRate As Double, dTEDividendRate As Double, dTax As Double, dImpurePurifyRatio As Double
        Dim dImpure As Double, dPreAcq As Double, dStockControl As Double
        Dim dDividendOtherFee As Decimal, iTotalConsider As Integer

        ' For SI and SD the row's settlement currency is used because the payout currency is
        ' chosen per event. A security that is not on file falls back to the fund currency, so
        ' both sides are in one currency.
        VarsFundCurr = GetFundCurrency(r_DRTran.qFundCode)
        If CheckSecExist(r_DRTran.qStockCode) Then
            If r_DRTran.qTrnCode = "SI" Or r_DRTran.qTrnCode = "SD" Then
                VarsStockCurr = r_DRTran.SettCurrency
            Else
                VarsStockCurr = GetStockCurrency(r_DRTran.qStockCode)
            End If
        Else
            VarsStockCurr = VarsFundCurr
        End If

        ' A rate already on the row is kept; only a zero rate is looked up. The message fields are
        ' cleared first so that stale text from an earlier call cannot trigger the throw.
        If r_DRTran.ExchgRateSF = 0 Then
            VarsMesg = ""
            VarsErrMesg = ""
            r_DRTran.ExchgRateSF = GetExchgRate(r_DRTran.AccDate, VarsFundCurr, VarsStockCurr, 1, "T", 3, VarsMesg, VarsErrMesg, GetFundFxSource(r_DRTran.qFundCode))
            If Trim(VarsErrMesg) <> "" Then
                Throw New Exception(VarsErrMesg)
            End If
        End If

        ' For SS, when the fund's EQTProcess setting is 0, the holding is looked up with an empty
        ' master ID instead of the row's qMasterID. The same rule recurs for the entitlement
        ' lookups below.
        If r_DRTran.qTrnCode = "SS" And CInt(GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", r_DRTran.qFundCode, "")) = 0 Then
            SourceMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, r_DRTran.qStockCode, "")
        Else
            SourceMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qMasterID)
        End If

        ' Both identifiers must be set by the caller before CalTran, because every entitlement
        ' lookup below keys on them.
        If VarsSourceStockCode = String.Empty Then Throw New Exception("Source Stock Code is Null")

        If VarsSourceMasterID = String.Empty Then Throw New Exception("Source Master ID is Null")

        ' For non-corporate codes, a trade dated on the cycle-0 business date reads the current
        ' holding, and SX reads history as of the trade date. Any other back-dated trade reads
        ' history as of the accounting date.
        If Not CorpCheck(r_DRTran.qTrnCode) Then
            'Cater For Normal Trn Date = Bobizdate
            If r_DRTran.TradeDate = GetBoBizDate(0, 0) Then
                If r_DRTran.qTrnCode = "SS" And CInt(GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", r_DRTran.qFundCode, "")) = 0 Then
                    EntMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, VarsSourceStockCode, "")
                Else
                    EntMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID)
                End If
            ElseIf r_DRTran.qTrnCode = "SX" Then
                EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, GetWeekDay(r_DRTran.TradeDate, 0))
            Else
                If r_DRTran.qTrnCode = "SS" And CInt(GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", r_DRTran.qFundCode, "")) = 0 Then
                    EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, "", GetWeekDay(r_DRTran.AccDate, 0))
                Else
                    EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, GetWeekDay(r_DRTran.AccDate, 0))
                End If
            End If
        Else
            ' In the SM simulation of the source leg, SourceMstDT is cleared and reloaded from the
            ' same date as the entitlement table, so both tables describe one snapshot. On
            ' trade-date basis, a trade before the fund cycle's business date uses history at the
            ' trade date, otherwise the current holding. Any other basis reads the date GetWeekDay
            ' returns for offset -1 from the trade date.
            If r_DRTran.qTrnCode = "SM" And VarbSourceStock = True And v_bSimulation Then
                SourceMstDT.Rows.Clear()
                If VariTBasis = 1 Then
                    If r_DRTran.TradeDate < GetBoBizDate(GetFundCycle(r_DRTran.qFundCode), 0) Then
                        SourceDate = GetWeekDay(r_DRTran.TradeDate, 0)
                        EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, SourceDate)
                        SourceMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qMasterID, SourceDate)
                    Else
                        EntMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID)
                        SourceMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qMasterID)
                    End If
                Else
                    SourceDate = GetWeekDay(r_DRTran.TradeDate, -1)
                    EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, SourceDate)
                    SourceMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qMasterID, SourceDate)
                End If
            Else
                'Corporate Action, Trade Date must > BoaaDate
                If VariTBasis = 1 Then
                    ' Unlike the SM simulation path, only the entitlement table is re-read here.
                    ' SourceMstDT keeps the lookup made with the row's own stock code and master
                    ' ID.
                    If r_DRTran.TradeDate < GetBoBizDate(GetFundCycle(r_DRTran.qFundCode), 0) Then
                        SourceDate = GetWeekDay(r_DRTran.TradeDate, 0)
                        EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, SourceDate)
                    Else
                        EntMstDT = EqtMst.GetCurrenctHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID)
                    End If
                Else
                    SourceDate = GetWeekDay(r_DRTran.TradeDate, -1)
                    EntMstDT = EqtMst.GetHistoryHolding(r_DRTran.qFundCode, VarsSourceStockCode, VarsSourceMasterID, SourceDate)
                End If
            End If
        End If

        ' The entitlement holding feeds r_DRMstHst only when simulating the non-source leg; every
        ' other case uses the source holding. Only row 0 of the chosen table is handed back.
        If v_bSimulation And VarbSourceStock = False Then
            If EntMstDT.Rows.Count > 0 Then
                bNewRec = False
                r_DTMstHst = EntMstDT
                r_DRMstHst = r_DTMstHst(0)
            Else
                bNewRec = True
            End If
        Else
            If SourceMstDT.Rows.Count > 0 Then
                bNewRec = False
                r_DTMstHst = SourceMstDT
                r_DRMstHst = r_DTMstHst(0)
            Else
                bNewRec = True
            End If
        End If

        ' These codes take their units or costs from the entitlement holding through EntMstDT(0)
        ' when not entered manually. Failing here keeps them from working on an empty table; other
        ' codes carry on with zero entitled figures.
        If EntMstDT.Rows.Count <= 0 Then
            If r_DRTran.qTrnCode = "SB" Or r_DRTran.qTrnCode = "SL" Or r_DRTran.qTrnCode = "SU" Or r_DRTran.qTrnCode = "SD" Or r_DRTran.qTrnCode = "SI" Or r_DRTran.qTrnCode = "SR" Or r_DRTran.qTrnCode = "SM" Or r_DRTran.qTrnCode = "SO" Or r_DRTran.qTrnCode = "SK" Or r_DRTran.qTrnCode = "SQ" Then Throw New Exception("Unable to Issue, there is no Holding in Master File : " & VarsSourceMasterID)
        End If

        dVatF = 0
        dVAT = 0

        ' Fees are forced non-negative so the sums below add magnitudes whatever sign the caller
        ' entered.
        r_DRTran.BrokerageFee = Math.Abs(r_DRTran.BrokerageFee)
        r_DRTran.ClearingFee = Math.Abs(r_DRTran.ClearingFee)
        r_DRTran.StampDuty = Math.Abs(r_DRTran.StampDuty)
        r_DRTran.OtherFee = Math.Abs(r_DRTran.OtherFee)
        r_DRTran.VAT = Math.Abs(r_DRTran.VAT)
        r_DRTran.VATF = Math.Abs(r_DRTran.VATF)
        r_DRTran.SalesTax = Math.Abs(r_DRTran.SalesTax)
        r_DRTran.TransactionLevy = Math.Abs(r_DRTran.TransactionLevy)
        r_DRTran.GSTRevCharge = Math.Abs(r_DRTran.GSTRevCharge)
        ' With the expense flag on, dSCExpenses sums every fee except VAT (VATF is included), and
        ' VAT is kept apart as dVAT. Dividing by ExchgRateSF gives the fund-currency figures. For
        ' example, VAT 10 at rate 2 gives dVatF 5.
        If GetExpFlag(r_DRTran.qFundCode) Then
            dSCExpenses = r_DRTran.BrokerageFee + r_DRTran.ClearingFee + _
                                        r_DRTran.StampDuty + r_DRTran.OtherFee + r_DRTran.VATF + _
                                        r_DRTran.SalesTax + r_DRTran.TransactionLevy

            dVAT = r_DRTran.VAT
            dVatF = (r_DRTran.VAT) / r_DRTran.ExchgRateSF
            dCalVATF = dSCExpenses / r_DRTran.ExchgRateSF

        ElseIf GetGSTExpFlag(r_DRTran.qFundCode) Then
            ' With only the GST flag on, VAT is still carried, but the fee total and its
            ' fund-currency copy are zero, so fees stay out of cost.
            dSCExpenses = 0
            dCalVATF = 0
            dVAT = r_DRTran.VAT
            dVatF = (r_DRTran.VAT) / r_DRTran.ExchgRateSF
        Else
            ' With neither flag on, dVAT and dVatF keep the zero set just above, so neither fees
            ' nor VAT reach the figures.
            dSCExpenses = 0
            dCalVATF = 0
        End If

        ' Working figures start at zero on every call. Branches that set only some of them pass
        ' zeros for the rest.
        dSCNetProceed = 0
        dCostSC = 0
        dCostFC = 0
        dSCGrossProceed = 0
        dIncome = 0
        dGains = 0
        dAmortAccre = 0
        dSCAmortAccre = 0
        dDividendRate = 0
        dTEDividendRate = 0
        dTax = 0
        dImpure = 0
        dStockControl = 0
        dImpurePurifyRatio = 0
        dDividendOtherFee = 0.0
        iTotalConsider = 0

        ' CalTranPara's slots are, in order: units, net proceed, CostSC, CostFC, SCGrossProceed,
        ' SCExpenses, Income, Gains, AmortAccre, IncPurification. The local names do not match the
        ' slots. For example, dSCAmortAccre and dAmortAccre go to CostSC and CostFC, and the local
        ' dIncome usually lands in SCGrossProceed.
        Select Case r_DRTran.qTrnCode
            ' A purchase has positive units and negative cash. Cost in settlement currency is the
            ' cash paid less expenses and VAT. For example, net 1000, expenses 20, VAT 5 and rate
            ' 4 give cost SC 975 and cost FC 243.75. Units times price, rounded to 2 and negated,
            ' fills the gross-proceed slot.
            Case "SP", "UP", "CP"
                dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                dSCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
                dSCAmortAccre = CDec(-dSCNetProceed - dSCExpenses - dVAT)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)
                dCostFC = -Math.Round(r_DRTran.UnitFaceValue * r_DRTran.TranPrice, 2)
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dCostFC, dSCExpenses, _
                             dIncome, dGains, dVatF, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, dVAT)

            Case "SD"

                ' Both branches apply the same signs: units positive and cash negative.
                If varLive Like "LIV*" Then
                    dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                    dSCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
                Else
                    dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                    dSCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
                End If

                ' A dividend reinvestment costs exactly the cash amount. No expenses are deducted,
                ' and the gross and amortisation slots get zero.
                dSCAmortAccre = CDec(-dSCNetProceed)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, 0, _
                            dSCExpenses, dIncome, dGains, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            ' A sale has negative units and keeps the entered proceed's sign. Cost leaves in
            ' proportion to the units sold. For example, selling 100 of 400 held units with held
            ' CostSC 8000 gives dSCAmortAccre -2000. dIncome adds every fee back to the net
            ' proceed, giving the gross figure.
            Case "US", "CS"

                dUnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                dSCNetProceed = r_DRTran.SCNetProceed
                If EntMstDT.Rows.Count > 0 Then
                    dSCAmortAccre = CDec(dUnitFaceValue / EntMstDT(0).UnitFaceValue * EntMstDT(0).CostSC)
                    dAmortAccre = CDec(dUnitFaceValue / EntMstDT(0).UnitFaceValue * EntMstDT(0).CostFC)
                End If
                dIncome = dSCNetProceed + Math.Abs(r_DRTran.BrokerageFee + r_DRTran.ClearingFee + _
                                                    r_DRTran.StampDuty + r_DRTran.OtherFee + r_DRTran.VAT + r_DRTran.VATF + _
                                                    r_DRTran.SalesTax + r_DRTran.TransactionLevy)
                ' The gain is the negated sum of the proceed, the cost and the fees, all in fund
                ' currency. For US, CalTranPara recomputes cost and gain from the holding's
                ' average cost anyway.
                dGains = CDec(-(dSCNetProceed / r_DRTran.ExchgRateSF + dAmortAccre + dCalVATF))
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                            dSCExpenses, 0, dGains, dVatF, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, dVAT)

            Case "SS"

                dUnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                dSCNetProceed = r_DRTran.SCNetProceed
                ' Assigning Nothing to a Double gives 0. The cost and gain of SS are left for
                ' CalTranPara, which derives them from r_DRMstHst's average cost.
                dSCAmortAccre = Nothing
                dAmortAccre = Nothing
                dIncome = dSCNetProceed + Math.Abs(r_DRTran.BrokerageFee + r_DRTran.ClearingFee + _
                                                    r_DRTran.StampDuty + r_DRTran.OtherFee + r_DRTran.VAT + r_DRTran.VATF + _
                                                    r_DRTran.SalesTax + r_DRTran.TransactionLevy)
                dGains = Nothing
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                            dSCExpenses, 0, dGains, dVatF, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, dVAT)

            ' Cost SC is cash paid less expenses, and income is its negative. For example, net
            ' 1000, no expenses and rate 1 give cost 1000, income -1000 and gains -1000 + 1000 =
            ' 0. CalTranPara later converts the SJ net proceed into fund currency.
            Case "SJ"
                dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                dSCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
                dSCAmortAccre = CDec(-dSCNetProceed - dSCExpenses)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)
                dIncome = -dSCAmortAccre
                dGains = dSCNetProceed / r_DRTran.ExchgRateSF + dAmortAccre

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                            dSCExpenses, 0, dGains, dVatF, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, dVAT)

            ' Units go out and cash comes in, so cost is the negative of proceed plus expenses.
            ' For example, proceed 1000, expenses 20 and rate 1 give cost -1020, and gains -(1000
            ' - 1020 + 20) = 0.
            Case "SK"
                dUnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                dSCNetProceed = Math.Abs(r_DRTran.SCNetProceed)
                dSCAmortAccre = CDec(-dSCNetProceed - dSCExpenses)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)
                dGains = CDec(-(dSCNetProceed / r_DRTran.ExchgRateSF + dAmortAccre + dCalVATF))
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                            dSCExpenses, 0, dGains, dVatF, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, dVAT)

            ' Only units change, and every money slot is zero. The derived units are the ratio
            ' times the entitled units, rounded by CustomRound and forced positive. For example,
            ' ratio 0.5 on 1000 held units gives 500.
            Case "SB", "SL", "SR"

                If v_bManualCal Then
                    dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                Else
                    dUnitFaceValue = Math.Abs(CDec(CustomRound(VardCalRatio * EntMstDT(0).UnitFaceValue, VariRoundDecPoint, VariRoundOpt)))
                End If

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, 0, 0, 0, 0, 0, 0, 0, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            ' The same as the previous case, but the sign is not forced. A negative ratio or a
            ' negative manual entry therefore reduces the holding.
            Case "SQ"

                If v_bManualCal Then
                    dUnitFaceValue = (r_DRTran.UnitFaceValue)
                Else
                    dUnitFaceValue = CDec(CustomRound(VardCalRatio * EntMstDT(0).UnitFaceValue, VariRoundDecPoint, VariRoundOpt))
                End If

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, 0, 0, 0, 0, 0, 0, 0, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            ' In manual mode the rate fields are read as ready-made amounts. Otherwise the taxable
            ' and tax-exempt dividends are held units times each rate, and tax is taxable dividend
            ' times the tax rate. For example, 1000 units at 0.05 and 0.01 with tax 0.24 give 50,
            ' 10 and 12.
            Case "SI"

                If v_bManualCal Then
                    dDividendRate = VardTaxDividendRate
                    dTEDividendRate = VardTEDividendRate
                    dTax = VardTaxRate
                    dDividendOtherFee = -VardDividendOtherFeeRate

                Else
                    dDividendRate = EntMstDT(0).UnitFaceValue * VardTaxDividendRate
                    dTEDividendRate = EntMstDT(0).UnitFaceValue * VardTEDividendRate
                    dTax = dDividendRate * VardTaxRate


                    ' Mode 0 takes the charge chart on the gross dividend, which GetEqtOthCharges
                    ' returns as a negative total, less held units times the fee rate, and negates
                    ' the result. Any other mode takes gross times the fee rate; for example, 60
                    ' at 0.01 gives 0.6.
                    If v_iByGrossProceed = 0 Then
                        dDividendOtherFee = -(GetEqtOthCharges(r_DRTran.qFundCode, dDividendRate + dTEDividendRate, r_DRTran.qStockCode) - EntMstDT(0).UnitFaceValue * VardDividendOtherFeeRate)
                    Else
                        dDividendOtherFee = (dDividendRate + dTEDividendRate) * VardDividendOtherFeeRate
                    End If

                End If

                ' The net proceed is the gross dividend less fee and tax; for example, 60 - (0.6 +
                ' 12) = 47.4. Through the slot order, tax becomes the expense, the negated taxable
                ' part becomes TranIncome, the tax-exempt part becomes gains, and the fee becomes
                ' TranAmortAccre.
                dIncome = CDec(dDividendRate + dTEDividendRate)
                dSCNetProceed = CDec(dDividendRate + dTEDividendRate - (dDividendOtherFee + dTax))
                dAmortAccre = CDec(-(dDividendRate / r_DRTran.ExchgRateSF))
                dGains = CDec(-(dTEDividendRate / r_DRTran.ExchgRateSF))
                dVatF = CDec(dDividendOtherFee / r_DRTran.ExchgRateSF)
                dVAT = CDec(dTax)

                ' The impure amount is a configured fraction of the net proceed, and the ratio
                ' itself is kept in TranYTM. CalTranPara passes the amount on to TranBuyCapital.
                If GetFundImpureIncFlag(r_DRTran.qFundCode) And r_DRTran.qTrnCode = "SI" Then
                    dImpurePurifyRatio = GetImpureRatio(r_DRTran.qStockCode, r_DRTran.qFundCode)
                    dImpure = dImpurePurifyRatio * dSCNetProceed
                    r_DRTran.TranYTM = dImpurePurifyRatio
                End If

                ' Units are passed as Nothing, which is 0, so a dividend never changes the
                ' holding's unit count.
                CalTranPara(r_DRTran, r_DRMstHst, Nothing, dSCNetProceed, 0, 0, dIncome, dVAT, _
                            dAmortAccre, dGains, dVatF, dImpure, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

                ' These values are set after CalTranPara, so they replace the cumulative figures
                ' it wrote in simulation with the entitlement holding's units and fund-currency
                ' cost.
                r_DRTran.CummFV = EntMstDT(0).UnitFaceValue
                r_DRTran.CummCost = EntMstDT(0).CostFC

                '24 Jan 2020 Round SCD 
                r_DRTran.BrokerageFee = FendarenUtility.CurrencyRound(CDec(dDividendRate), r_DRTran.SettCurrency)
                ' Together with the statement before it, the fee columns are reused for the
                ' dividend breakdown, rounded to the settlement currency. Brokerage holds the
                ' taxable dividend, clearing the tax-exempt dividend, stamp duty the other fee,
                ' other fee the tax and VAT the impure amount.
                r_DRTran.ClearingFee = FendarenUtility.CurrencyRound(CDec(dTEDividendRate), r_DRTran.SettCurrency)
                r_DRTran.StampDuty = FendarenUtility.CurrencyRound(dDividendOtherFee, r_DRTran.SettCurrency)
                r_DRTran.OtherFee = FendarenUtility.CurrencyRound(CDec(dTax), r_DRTran.SettCurrency)
                r_DRTran.VAT = FendarenUtility.CurrencyRound(CDec(dImpure), r_DRTran.SettCurrency)

            ' Units go out and cash comes in. Derived units are the ratio times the held units,
            ' and income is the held units times the dividend-rate field.
            Case "SU"
                If v_bManualCal Then
                    dUnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                    dIncome = Math.Abs(r_DRTran.SCNetProceed)
                Else
                    dUnitFaceValue = -Math.Abs(CDec(CustomRound(VardCalRatio * EntMstDT(0).UnitFaceValue, VariRoundDecPoint, VariRoundOpt)))
                    dIncome = Math.Abs(CDec(EntMstDT(0).UnitFaceValue * VardTaxDividendRate))
                End If

                '20140523, cause of rounding
                If (dUnitFaceValue < 0) Then
                    dUnitFaceValue = dUnitFaceValue
                Else
                    ' This forces the unit figure to zero or negative even when rounding or the
                    ' entered value produced a positive number.
                    dUnitFaceValue = -dUnitFaceValue
                End If


                ' The cash received lowers cost, less expenses. For example, 1000 units at 0.2
                ' give income 200, and with no expenses cost SC is -200 and cost FC is -200
                ' divided by the rate.
                dSCNetProceed = dIncome
                dSCAmortAccre = CDec(-dSCNetProceed - dSCExpenses)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                                dSCExpenses, 0, 0, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            Case "SC"

                ' This mirrors SU: units come in and cash goes out. For example, a 200 payment
                ' with 20 expenses gives cost SC 200 - 20 = 180.
                If v_bManualCal Then
                    dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                    dIncome = -Math.Abs(r_DRTran.SCNetProceed)
                Else
                    dUnitFaceValue = Math.Abs(CDec(CustomRound(VardCalRatio * EntMstDT(0).UnitFaceValue, VariRoundDecPoint, VariRoundOpt)))
                    dIncome = -Math.Abs(CDec(EntMstDT(0).UnitFaceValue * VardTaxDividendRate))
                End If

                dSCNetProceed = dIncome
                dSCAmortAccre = CDec(-dSCNetProceed - dSCExpenses)
                dAmortAccre = CDec(dSCAmortAccre / r_DRTran.ExchgRateSF)

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, _
                            dSCExpenses, 0, 0, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            Case "SO", "SM"

                ' On the source leg with manual entry, the sign of the entered units sets the
                ' direction: positive units pair with cash paid, negative units with cash
                ' received.
                If VarbSourceStock Then
                    If v_bManualCal Then
                        If r_DRTran.UnitFaceValue > 0 Then
                            dUnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                            dIncome = -Math.Abs(r_DRTran.SCNetProceed)

                        Else
                            dUnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                            dIncome = Math.Abs(r_DRTran.SCNetProceed)
                        End If

                    Else

                        ' The exercise amount is the exercise price times the derived units,
                        ' rounded to 2 away from zero. For example, 1000 units at 1.5 give 1500.
                        dUnitFaceValue = Math.Abs(CDec(CustomRound(VardCalRatio * EntMstDT(0).UnitFaceValue, VariRoundDecPoint, VariRoundOpt)))
                        dCalVAT = Math.Abs(CDec(Math.Round(VardExercisePrice * dUnitFaceValue, 2, MidpointRounding.AwayFromZero)))
                        dIncome = -Math.Abs(dSCAmortAccre)
                        dSCNetProceed = dIncome
                    End If

                    dSCNetProceed = dIncome

                    If v_bManualCal Then
                        If r_DRTran.UnitFaceValue > 0 Then
                            dSCAmortAccre = Math.Abs(dSCNetProceed)
                            ' Manual cost FC is (net - held cost SC + exercise amount) / rate,
                            ' rounded, plus held cost FC. For example, net 6500, held 5000, rate 4
                            ' and held FC 1250 give 375 + 1250 = 1625. In manual mode the exercise
                            ' amount is zero, because it is only set on the derived path.
                            dAmortAccre = Math.Round(CDec((Math.Abs(dSCNetProceed) - EntMstDT(0).CostSC + dCalVAT) / r_DRTran.ExchgRateSF), 2, MidpointRounding.AwayFromZero) + EntMstDT(0).CostFC
                        Else
                            dSCAmortAccre = -Math.Abs(dSCNetProceed)
                            dAmortAccre = -1 * (Math.Round(CDec((Math.Abs(dSCNetProceed) - EntMstDT(0).CostSC + dCalVAT) / r_DRTran.ExchgRateSF), 2, MidpointRounding.AwayFromZero) + EntMstDT(0).CostFC)
                        End If
                    Else
                        ' On the derived path the net proceed is still zero here, so cost SC is
                        ' the held cost plus the exercise amount. For example, 5000 + 1500 = 6500,
                        ' and cost FC is 1500 / 4 + 1250 = 1625. The net proceed then becomes
                        ' -6500.
                        dSCAmortAccre = CDec(Math.Abs(dSCNetProceed) + EntMstDT(0).CostSC + dCalVAT)
                        dAmortAccre = Math.Round(CDec(dCalVAT) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero) + EntMstDT(0).CostFC
                        dIncome = -Math.Abs(dSCAmortAccre)
                        dSCNetProceed = dIncome

                    End If
                Else
                    ' The other leg removes the whole entitled holding: its units and costs leave,
                    ' and the held cost SC is recorded as proceeds. The removed units and costs
                    ' stay in the public fields after the call.
                    VardSourceUFV = EntMstDT(0).UnitFaceValue
                    dUnitFaceValue = -Math.Abs(EntMstDT(0).UnitFaceValue)
                    dIncome = Math.Abs(-EntMstDT(0).CostSC)
                    dSCNetProceed = dIncome
                    dSCAmortAccre = -EntMstDT(0).CostSC
                    dAmortAccre = -EntMstDT(0).CostFC
                    VarSourceCostFC = -dAmortAccre
                    VarSourceCostSC = -dSCAmortAccre
                End If

                ' Expenses are passed as zero here. For SM, CalTranPara takes TranProceed from the
                ' negated cost FC rather than from the net proceed.
                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, dIncome, 0, 0, _
                            0, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            ' The cost FC adjustment is the market value in fund currency minus the held cost FC,
            ' and the gain is its negative. For example, 1000 units at 2.5 with rate 2 give 1250,
            ' so held FC 1000 gives 250 and a gain of -250. Units are passed as 0, so the holding
            ' size does not change.
            Case "SX" 'Uplift
                dSCAmortAccre = r_DRTran.SCNetProceed
                dAmortAccre = Math.Round(EntMstDT(0).UnitFaceValue * r_DRTran.TranPrice / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero) - EntMstDT(0).CostFC
                dGains = -dAmortAccre
                CalTranPara(r_DRTran, r_DRMstHst, 0, 0, dSCAmortAccre, dAmortAccre, 0, 0, 0, dGains, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

            ' The rate fields are used as amounts: the two dividend rates are scaled by 100, and
            ' the tax field is taken as is. Cost SC is their total less the net proceed. For
            ' example, 1 and 0.5 scaled give 100 and 50, plus tax 3, less net 150, giving 3. The
            ' expense slot gets the tax back in settlement currency.
            Case "SZ"
                dUnitFaceValue = r_DRTran.UnitFaceValue
                dSCNetProceed = r_DRTran.SCNetProceed
                dVatF = -VardTaxRate / r_DRTran.ExchgRateSF
                dIncome = (-Me.VardTEDividendRate * 100) / r_DRTran.ExchgRateSF
                dGains = (-Me.VardTaxDividendRate * 100) / r_DRTran.ExchgRateSF
                dSCAmortAccre = (Me.VardTaxDividendRate * 100) + (Me.VardTEDividendRate * 100) + (Me.VardTaxRate) - (r_DRTran.SCNetProceed)
                dAmortAccre = dSCAmortAccre / r_DRTran.ExchgRateSF

                CalTranPara(r_DRTran, r_DRMstHst, dUnitFaceValue, dSCNetProceed, dSCAmortAccre, dAmortAccre, 0, dVatF * r_DRTran.ExchgRateSF, dIncome, _
                            dGains, 0, 0, VarsFundCurr, VarsStockCurr, v_bSimulation, 0)

        End Select

    End Sub

    ''' <summary>
    ''' Writes the derived figures onto the row in a fixed order. Proceed and control come from the
    ''' net proceed first, short-sell status reads the holding before any simulated update, and
    ''' SS/US cost is recomputed from average holding cost. Simulation then rolls the holding row
    ''' forward, and currency controls are set last.
    ''' </summary>
    Private Sub CalTranPara(ByRef r_DRTran As BoDORDAVIOPositionTrnRow, ByRef r_DRMstHst As BoDORDAVIOPositionMstHstRow, _
    ByVal v_dUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_dCostSC As Double, _
    ByVal v_dCostFC As Double, ByVal v_dSCGrossProceed As Double, ByVal v_dSCExpenses As Double, ByVal v_dIncome As Double, _
    ByVal v_dGains As Double, ByVal v_dAmortAccre As Double, ByVal v_dIncPurification As Double, ByVal v_sFundCurr As String, _
    ByVal v_sStockCurr As String, ByVal v_bSimulation As Boolean, ByVal v_dSCAmortAccre As Double)

        r_DRTran.UnitFaceValue = v_dUnitFaceValue
        r_DRTran.SCNetProceed = v_dSCNetProceed
        ' The control amount always mirrors the net proceed with the opposite sign.
        r_DRTran.TranSCControl = -(r_DRTran.SCNetProceed)

        If r_DRTran.qTrnCode = "SM" Then
            r_DRTran.TranProceed = -1 * v_dCostFC
        Else
            r_DRTran.TranProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
        End If

        r_DRTran.TranIncome = v_dIncome
        r_DRTran.TranAmortAccre = v_dAmortAccre
        r_DRTran.TranExpenses = v_dSCExpenses / r_DRTran.ExchgRateSF
        ' Gross proceed is rounded to the settlement currency's precision. Proceed, income and
        ' expenses are stored unrounded.
        r_DRTran.SCGrossProceed = FendarenUtility.CurrencyRound(CDec(v_dSCGrossProceed), r_DRTran.SettCurrency)

        ' Status 1 means nothing was held to sell, status 2 means the sale exceeds the holding and
        ' status 0 means it is covered. For example, with held 0 and a sale of -100 the clamped
        ' minimum is 0, giving 1. Held 50 gives 2, and held 200 gives 0.
        If r_DRTran.qTrnCode = "SS" Or r_DRTran.qTrnCode = "US" Then
            If Math.Max(Math.Min(r_DRMstHst.UnitFaceValue, -r_DRTran.UnitFaceValue), 0) = 0 Then
                r_DRTran.ShortSellStatus = 1
            ElseIf Math.Abs(r_DRTran.UnitFaceValue) > r_DRMstHst.UnitFaceValue Then
                r_DRTran.ShortSellStatus = 2
            Else
                r_DRTran.ShortSellStatus = 0
            End If
        End If

        ' For buys, status 0 means no short position existed. Status 2 means the buy exceeds the
        ' short and goes long, and status 3 means it only covers part or all of the short. For
        ' example, held -100 and a buy of 50 give 3, and a buy of 150 gives 2. CP is not checked
        ' here.
        If r_DRTran.qTrnCode = "SP" Or r_DRTran.qTrnCode = "UP" Then
            If -Math.Max(Math.Min(-r_DRMstHst.UnitFaceValue, r_DRTran.UnitFaceValue), 0) = 0 Then
                r_DRTran.ShortSellStatus = 0
            ElseIf Math.Abs(r_DRTran.UnitFaceValue) > Math.Abs(r_DRMstHst.UnitFaceValue) Then
                r_DRTran.ShortSellStatus = 2
            Else
                r_DRTran.ShortSellStatus = 3
            End If
        End If

        If r_DRTran.qTrnCode = "SS" Or r_DRTran.qTrnCode = "US" Then
            Dim SSAveCost As Double = (-(r_DRTran.TranProceed + r_DRTran.TranExpenses + r_DRTran.TranAmortAccre)) / r_DRTran.UnitFaceValue
            Dim dSSAveCostSC As Double
            Dim dSSAveCostFC As Double
            ' A zero held unit count gives a zero average, so the trade carries no cost.
            If r_DRMstHst.UnitFaceValue = 0 Then
                dSSAveCostSC = 0
                dSSAveCostFC = 0
            Else
                dSSAveCostSC = r_DRMstHst.CostSC / r_DRMstHst.UnitFaceValue
                dSSAveCostFC = r_DRMstHst.CostFC / r_DRMstHst.UnitFaceValue
            End If
            ' The cost removed is the units sold times the average cost, rounded away from zero.
            ' For example, 100 of 400 units with CostSC 8000 and CostFC 2000 give -2000 and -500.
            ' At rate 4 the FX gain or loss is -2000 / 4 - (-500) = 0.
            r_DRTran.CostFC = Math.Round(-CDec(dSSAveCostFC * -r_DRTran.UnitFaceValue), 2, MidpointRounding.AwayFromZero)
            r_DRTran.CostSC = Math.Round(-CDec(-(r_DRTran.UnitFaceValue) * dSSAveCostSC), 2, MidpointRounding.AwayFromZero)
            r_DRTran.TranFXGnL = Math.Round(CDec(r_DRTran.CostSC / (r_DRTran.ExchgRateSF) - r_DRTran.CostFC), 2, MidpointRounding.AwayFromZero)
            ' At rate 1 the net proceed and the fund-currency proceed are the same amount, so
            ' either gives the gain.
            If r_DRTran.ExchgRateSF = 1 Then
                r_DRTran.TranGains = (r_DRTran.SCNetProceed + r_DRTran.CostFC + r_DRTran.TranFXGnL + r_DRTran.TranExpenses + r_DRTran.TranAmortAccre) * -1
            Else
                r_DRTran.TranGains = (r_DRTran.TranProceed + r_DRTran.CostFC + r_DRTran.TranFXGnL + r_DRTran.TranExpenses + r_DRTran.TranAmortAccre) * -1
            End If

            r_DRTran.TranBuyCapital = r_DRTran.CostFC
        Else
            ' The FX gain or loss is the settlement cost converted at the trade rate, less the
            ' fund-currency cost. Gains exclude it. For example, cost SC 975, rate 4 and cost FC
            ' 243.75 give 0, so the gain passes through unchanged.
            r_DRTran.TranFXGnL = (v_dCostSC / (r_DRTran.ExchgRateSF)) - v_dCostFC
            r_DRTran.TranGains = v_dGains - r_DRTran.TranFXGnL
            r_DRTran.CostSC = FendarenUtility.CurrencyRound(CDec(v_dCostSC), r_DRTran.SettCurrency)
            r_DRTran.CostFC = v_dCostFC
            r_DRTran.TranBuyCapital = r_DRTran.CostFC
        End If

        ' This runs after proceed and gains are computed, so only the stored net proceed and the
        ' currency passed to SetTranCurCtrl switch to fund currency.
        If r_DRTran.qTrnCode = "SJ" Or r_DRTran.qTrnCode = "SK" Then
            r_DRTran.SCNetProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
            v_sStockCurr = v_sFundCurr
        End If

        r_DRTran.TranPreAcq = 0

        'Impure
        If r_DRTran.qTrnCode = "SI" Then
            ' For SI the buy-capital field carries the impure amount in fund currency, and
            ' pre-acquisition holds its negative. Every other code leaves pre-acquisition at zero.
            r_DRTran.TranBuyCapital = v_dIncPurification / r_DRTran.ExchgRateSF
            r_DRTran.TranPreAcq = -(r_DRTran.TranBuyCapital)
        End If

        ' The holding row is rolled forward by this trade. Because r_DRMstHst is the row handed
        ' back by CalTran, repeated simulated calls on the same row accumulate. Cost FC grows by
        ' TranBuyCapital, which for SI is the impure amount rather than cost.
        If v_bSimulation Then
            r_DRMstHst.UnitFaceValue = r_DRMstHst.UnitFaceValue + r_DRTran.UnitFaceValue
            r_DRMstHst.CostSC = r_DRMstHst.CostSC + r_DRTran.CostSC
            r_DRMstHst.CostFC = r_DRMstHst.CostFC + r_DRTran.TranBuyCapital
            r_DRTran.CummFV = r_DRMstHst.UnitFaceValue
            r_DRTran.CummCost = r_DRMstHst.CostSC
        End If

        ' Runs last, with the stock currency possibly switched to the fund currency for SJ and SK.
        Dim c As New ClassTransaction
        c.SetTranCurCtrl(v_sStockCurr, v_sFundCurr, r_DRTran)

    End Sub

  
    ''' <summary>
    ''' Codes listed here take CalTran's corporate-action path for the holding lookup, which reads
    ''' by business date and basis rather than by trade or accounting date. CS and CP are included
    ''' even though they share the sale and purchase formulas.
    ''' </summary>
    Public Function CorpCheck(ByVal v_sTrnCode As String) As Boolean
        Select Case v_sTrnCode
            Case "SR", "SO", "SM", "SL", "SI", "SU", "SB", "CS", "CP", "SC", "SD", "SZ", "SQ"
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary>
    ''' Returns the charges as a negative total, or 0 for a security flagged as foreign. Each charge
    ''' type in the fund's chart expands to its codes. Each code is a percentage of the absolute
    ''' gross or a flat amount, raised to its minimum. For example, 0.1% of 60000 is 60, and a flat
    ''' 5 with minimum 10 is 10, giving -70.
    ''' </summary>
    Public Function GetEqtOthCharges(ByVal v_sFundCode As String, ByVal v_dSCGrossProceed As Double, ByVal v_sStockCode As String) As Double

        Dim TdChargesChart As New BoDORDAVIOChargesChartTableAdapter
        Dim DtChargesChart As BoDORDAVIOChargesChartDataTable

        Dim TdChargesCode As New BoDORDAVIOChargesCodeTableAdapter
        Dim DTChargesCode As BoDORDAVIOChargesCodeDataTable

        Dim iChargesChartRow As Integer
        Dim iChargesCodeRow As Integer
        Dim iChartCount As Integer
        Dim iCodeCount As Integer

        If CInt(GetDesc("ForeignStock", "aaEqtSecurityPdf", "qEqtLink", v_sStockCode, "")) = 1 Then
            Return 0
        End If
        Dim dWrkOthCharges As Double
        Dim dAmount As Double
        iChargesChartRow = 0
        iChargesCodeRow = 0
        iChartCount = 0
        iCodeCount = 0
        dWrkOthCharges = 0
        dAmount = 0

        v_dSCGrossProceed = Math.Abs(v_dSCGrossProceed)
        TdChargesChart.Connection = GetConnection()
        DtChargesChart = TdChargesChart.GetDataByFundCode(v_sFundCode)
        iChartCount = DtChargesChart.Rows.Count

        ' An integer condition in VB is true for any nonzero count, so an empty chart returns 0.
        If iChartCount Then
            For iChargesChartRow = 0 To iChartCount - 1
                TdChargesCode.Connection = GetConnection()
                DTChargesCode = TdChargesCode.GetDataByChargesType(DtChargesChart(iChargesChartRow).qChargesType)
                iCodeCount = DTChargesCode.Rows.Count

                If iCodeCount Then
                    For iChargesCodeRow = 0 To iCodeCount - 1
                        Select Case DTChargesCode(iChargesCodeRow).Method
                            Case 0 '0-Percent
                                dAmount = v_dSCGrossProceed * DTChargesCode(iChargesCodeRow).Rate
                            Case 1 '1-Flat Amount
                                dAmount = DTChargesCode(iChargesCodeRow).FixAmount
                        End Select


                        If dAmount < DTChargesCode(iChargesCodeRow).minValue Then
                            dAmount = DTChargesCode(iChargesCodeRow).minValue
                        End If

                        dWrkOthCharges = dWrkOthCharges - dAmount
                    Next
                End If
            Next
        End If
        Return dWrkOthCharges
    End Function

    Public Function GetCDSAcc(ByVal v_sFundCode As String, ByVal v_sCPCode As String) As String
        Dim MCDFlag As Boolean
        ' With the MCD setting on, the CDS account belongs to the fund itself. Otherwise it
        ' belongs to the counterparty and fund pair, and the counterparty "N/A" passes through
        ' unchanged.
        If FendarenUtility.GetSetting(g_CompanyID, "MCDFlag") Then
            MCDFlag = True
        Else
            MCDFlag = False
        End If
        If MCDFlag Then
            Dim TdFund As New aaDORDAVIOFundSdfTableAdapter
            Dim DtFund As New aaDORDAVIOFundSdfDataTable

            TdFund.Connection = GetConnection()
            DtFund = TdFund.GetDataByCode(v_sFundCode)

            If DtFund.Count > 0 Then
                GetCDSAcc = DtFund(0).qCDSAcc
            Else
                Throw New Exception("Unable to Get CDS Account for Fund : " & v_sFundCode & ", aaDORDAVIOFundSDf")
            End If
        Else
            Dim TdCDsBroker As New aaAAACDSBrokerSdfTableAdapter
            Dim sAccCDSKey As New Object
            If v_sCPCode = "N/A" Then
                GetCDSAcc = "N/A"
            Else
                TdCDsBroker.Connection = GetConnection()
                sAccCDSKey = TdCDsBroker.GetCDSAccByCPByFund(v_sCPCode, v_sFundCode)
                ' A missing broker record comes back as Nothing and becomes an exception, so
                ' callers never receive an empty account.
                If sAccCDSKey Is Nothing Then
                    Throw New Exception("Unable to Get CDS Account for Couter Party Code/Fund : " & v_sCPCode & "/" & v_sFundCode & ", aaAAACDSBrokerSdf")
                Else
                    GetCDSAcc = sAccCDSKey
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns the first configured ratio for the fund and stock, or 0 when none exists, so
    ''' unconfigured stocks produce no impure amount.
    ''' </summary>
    Public Function GetImpureRatio(ByVal v_sStockCode As String, ByVal v_sFundCode As String) As Double

        Try
            Dim TdImpure As New aaDORDAVIOImpureRatioPdfTableAdapter
            Dim DtImpure As aaDORDAVIOImpureRatioPdfDataTable

            TdImpure.Connection = GetConnection()
            DtImpure = TdImpure.GetDataByFundStock(v_sFundCode, v_sStockCode)

            If DtImpure.Rows.Count Then
                Return DtImpure(0).ImpureRatio
            Else
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function CreateVouTran(ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As String
        ' Builds the key from the stock code, an asterisk and the trade date as eight digits in
        ' day, month, year order.
        Return v_sStockCode & "*" & Format(v_dtTradeDate, "ddMMyyyy")
    End Function

    ''' <summary>
    ''' Returns the trading board of the first matching security, or "N/A" when the code is unknown.
    ''' </summary>
    Public Function GetEqtSecTradBoard(ByVal v_sStockCode As String) As String

        Dim tdaaEqtSecurityPdf As New aaEqtSecurityPdfTableAdapter
        Dim dtaaEqtSecurityPdf As aaEqtSecurityPdfDataTable

        tdaaEqtSecurityPdf.Connection = GetConnection()
        dtaaEqtSecurityPdf = tdaaEqtSecurityPdf.GetDataByEqtLink(v_sStockCode)

        If dtaaEqtSecurityPdf.Rows.Count Then
            GetEqtSecTradBoard = dtaaEqtSecurityPdf(0).Board
        Else
            GetEqtSecTradBoard = "N/A"
        End If

    End Function

    ''' <summary>
    ''' Creates the entitlement stock by cloning the source stock's rows in the PDF security table
    ''' and in the security table. Key, name, description, maturity and key-in columns are
    ''' overridden. An entitlement code that already exists is left untouched, and a missing source
    ''' row throws.
    ''' </summary>
    Public Sub CreateEqtSecurity(ByVal v_sSourceStockCode As String, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, _
                                 ByVal v_sEntStockDesc As String, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date)

        Dim tdaaEqtSecurityPdf As New aaEqtSecurityPdfTableAdapter
        Dim dtaaEqtSecurityPdf As aaEqtSecurityPdfDataTable

        Dim dtaaEqtSecurityPdf1 As aaEqtSecurityPdfDataTable
        Dim dtaaEqtSecurityPdfNew As aaEqtSecurityPdfRow

        Dim tdaaDORDAVIOSecuritySdfTableAdapter As aaDORDAVIOSecuritySdfTableAdapter
        Dim dtaaDORDAVIOSecuritySdfDataTable As aaDORDAVIOSecuritySdfDataTable
        Dim dtaaDORDAVIOSecuritySdfRowNew As aaDORDAVIOSecuritySdfRow

        tdaaEqtSecurityPdf.Connection = GetConnection()
        dtaaEqtSecurityPdf = tdaaEqtSecurityPdf.GetDataByEqtLink(v_sSourceStockCode)

        If dtaaEqtSecurityPdf.Rows.Count Then
            dtaaEqtSecurityPdf1 = tdaaEqtSecurityPdf.GetDataByEqtLink(v_sEntStockCode)

            ' The new row is made before the existence check but is only added when the
            ' entitlement code has no row.
            dtaaEqtSecurityPdfNew = dtaaEqtSecurityPdf1.NewaaEqtSecurityPdfRow

            If dtaaEqtSecurityPdf1.Rows.Count = 0 Then
                For i As Integer = 0 To dtaaEqtSecurityPdf.Columns.Count - 1
                    Select Case dtaaEqtSecurityPdf.Columns(i).ColumnName
                        Case "qEqtLink"
                            dtaaEqtSecurityPdfNew.qEqtLink = v_sEntStockCode
                        Case "MaturityDate"
                            dtaaEqtSecurityPdfNew.MaturityDate = v_dtMaturityDate
                        Case Else
                            ' Columns are copied by index. This works because both tables come
                            ' from the same adapter and share one schema.
                            dtaaEqtSecurityPdfNew(i) = dtaaEqtSecurityPdf(0).Item(i)
                    End Select
                Next
                dtaaEqtSecurityPdf1.Rows.Add(dtaaEqtSecurityPdfNew)
                tdaaEqtSecurityPdf.Update(dtaaEqtSecurityPdf1)
            End If

        Else
            Throw New Exception("PDF Eqt Link, Source Stock Code : " & v_sSourceStockCode & " is not Available")
        End If

        tdaaDORDAVIOSecuritySdfTableAdapter = New aaDORDAVIOSecuritySdfTableAdapter
        tdaaDORDAVIOSecuritySdfTableAdapter.Connection = GetConnection()
        dtaaDORDAVIOSecuritySdfDataTable = tdaaDORDAVIOSecuritySdfTableAdapter.GetDataByStockCode(v_sSourceStockCode)

        If dtaaDORDAVIOSecuritySdfDataTable.Rows.Count Then
            Dim dtSecurity As aaDORDAVIOSecuritySdfDataTable = tdaaDORDAVIOSecuritySdfTableAdapter.GetDataByStockCode(v_sEntStockCode)
            dtaaDORDAVIOSecuritySdfRowNew = dtSecurity.NewaaDORDAVIOSecuritySdfRow

            If dtSecurity.Rows.Count = 0 Then
                For i As Integer = 0 To dtaaDORDAVIOSecuritySdfDataTable.Columns.Count - 1

                    Select Case dtaaDORDAVIOSecuritySdfDataTable.Columns(i).ColumnName
                        Case "qStockCode"
                            dtaaDORDAVIOSecuritySdfRowNew.qStockCode = v_sEntStockCode
                        Case "qEqtLink"
                            dtaaDORDAVIOSecuritySdfRowNew.qEqtLink = v_sEntStockCode
                        Case "StockName"
                            dtaaDORDAVIOSecuritySdfRowNew.StockName = v_sEntStockName
                        Case "Description"
                            dtaaDORDAVIOSecuritySdfRowNew.Description = v_sEntStockDesc
                        Case "KeyInDate"
                            dtaaDORDAVIOSecuritySdfRowNew.KeyInDate = G_dtSysNow()
                        Case "KeyInBy"
                            ' The user name comes from the current WCF service security context.
                            dtaaDORDAVIOSecuritySdfRowNew.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        Case Else
                            dtaaDORDAVIOSecuritySdfRowNew.Item(i) = dtaaDORDAVIOSecuritySdfDataTable(0).Item(i)
                    End Select
                Next

                dtSecurity.Rows.Add(dtaaDORDAVIOSecuritySdfRowNew)
                tdaaDORDAVIOSecuritySdfTableAdapter.Update(dtSecurity)
            End If

        Else
            Throw New Exception("Security Sdf, Source Stock Code : " & v_sSourceStockCode & " is not Available")
        End If

    End Sub


    ''' <summary>
    ''' Type 1 derives the ratio from a total: (total - old) / old, so 1250 total on 1000 old gives
    ''' 0.25. Every other type divides new units by old units, so 1 new per 4 old gives 0.25. Any
    ''' zero operand returns 0 rather than dividing.
    ''' </summary>
    Public Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, _
                             ByVal v_dTotalUnit As Decimal) As Decimal

        Dim dRatio As Decimal = 0

        Select Case v_iRatioType
            Case 0
                If v_dOldUnit1 = 0 Then
                    Return dRatio
                ElseIf v_dNewBonusUnit = 0 Then
                    Return dRatio
                Else
                    dRatio = v_dNewBonusUnit / v_dOldUnit1
                    Return dRatio
                End If

            Case 1
                If v_dTotalUnit - v_dOldUnit2 = 0 Then
                    Return dRatio
                ElseIf v_dOldUnit2 = 0 Then
                    Return dRatio
                Else
                    dRatio = (v_dTotalUnit - v_dOldUnit2) / v_dOldUnit2
                    Return dRatio
                End If

            Case Else
                If v_dOldUnit1 = 0 Then
                    Return dRatio
                ElseIf v_dNewBonusUnit = 0 Then
                    Return dRatio
                Else
                    dRatio = v_dNewBonusUnit / v_dOldUnit1
                    Return dRatio
                End If
        End Select

    End Function

    ''' <summary>
    ''' Stamps fixed defaults and the key-in user on every row. New records get a run number from
    ''' the LIV series when the ID holds the placeholder "L", and from the DSC series otherwise.
    ''' Returns the IDs joined by commas, the format DeleteDeclareCorpEvt splits on. The transaction
    ''' code of row 0 decides the SD step, so the table needs at least one row.
    ''' </summary>
    Public Function UpdateEqtCorpEvt(ByVal v_DTEqtCorpEvt As BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean) As String

        Dim tdBoEqtEvtDeclareTrn As New BoEqtEvtDeclareTrnTableAdapter
        Dim sEvtDecID As String = String.Empty
        Dim sTrnCode As String
        Dim iLastRow As Integer

        tdBoEqtEvtDeclareTrn.Connection = GetConnection()
        sTrnCode = v_DTEqtCorpEvt(0).qTrnCode
        iLastRow = v_DTEqtCorpEvt.Rows.Count - 1

        For iCount As Integer = 0 To iLastRow
            v_DTEqtCorpEvt(iCount).qProductType = "EQT"
            v_DTEqtCorpEvt(iCount).qTranMethod = 1
            v_DTEqtCorpEvt(iCount).Uploaded = "F"
            v_DTEqtCorpEvt(iCount).CustodianFeeCC = 0
            v_DTEqtCorpEvt(iCount).CustodianCode = "DUMMY"
            v_DTEqtCorpEvt(iCount).CloseCycle = 0
            v_DTEqtCorpEvt(iCount).ErrDesc = ""
            v_DTEqtCorpEvt(iCount).KeyInDate = G_dtSysNow()
            v_DTEqtCorpEvt(iCount).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            If v_bNewRecFlag Then
                If v_DTEqtCorpEvt(iCount).qEvtDeclareID.ToString = "L" Then
                    v_DTEqtCorpEvt(iCount).qEvtDeclareID = RiskkRunNo(g_CompanyID, "LIV")
                Else
                    v_DTEqtCorpEvt(iCount).qEvtDeclareID = RiskkRunNo(g_CompanyID, "DSC")
                End If
            End If
            If sEvtDecID = String.Empty Then
                sEvtDecID = v_DTEqtCorpEvt(iCount).qEvtDeclareID
            Else
                sEvtDecID = sEvtDecID & "," & v_DTEqtCorpEvt(iCount).qEvtDeclareID
            End If
        Next

        tdBoEqtEvtDeclareTrn.Update(v_DTEqtCorpEvt)

        ' Each row's reinvestment price is written against the full comma-joined ID list rather
        ' than its own ID.
        If sTrnCode = "SD" Then
            For itime As Integer = 0 To iLastRow
                tdBoEqtEvtDeclareTrn.UpdateReinvestPrice(v_DTEqtCorpEvt(itime).ReinvestmentPrice, sEvtDecID)
            Next
        End If

        Return sEvtDecID
    End Function

    ''' <summary>
    ''' Returns every pending, undeclared event row with no filter.
    ''' </summary>
    Public Function GetUnDeclareCorpEvt() As DsProEqtBo.BoEqtEvtDecTmpDataTable

        Dim tdEvtDecTmp As New BoEqtEvtDecTmpTableAdapter
        Dim dtEvtDecTmp As BoEqtEvtDecTmpDataTable

        tdEvtDecTmp.Connection = GetConnection()
        dtEvtDecTmp = tdEvtDecTmp.GetData

        Return dtEvtDecTmp
    End Function

    ''' <summary>
    ''' IDs are separated by "|". For each ID the whole pending table is reloaded, the matching rows
    ''' are deleted and the change is saved before the next ID.
    ''' </summary>
    Public Sub DeleteUnDeclareCorpEvt(ByVal v_sEvtID As String)

        Dim sArEvtID() As String
        Dim iCount As Integer

        sArEvtID = v_sEvtID.Split("|"c)

        Dim tdEvtDecTmp As New BoEqtEvtDecTmpTableAdapter
        Dim dtEvtDecTmp As New BoEqtEvtDecTmpDataTable

        For iCount = 0 To sArEvtID.Count - 1
            tdEvtDecTmp.Connection = GetConnection()
            dtEvtDecTmp = tdEvtDecTmp.GetData
            For Each drEvtDecTmp As BoEqtEvtDecTmpRow In dtEvtDecTmp
                If drEvtDecTmp.qEvtID = sArEvtID(iCount) Then
                    drEvtDecTmp.Delete()
                End If
            Next
            tdEvtDecTmp.Update(dtEvtDecTmp)
        Next
    End Sub

    ''' <summary>
    ''' IDs are separated by commas, matching the list UpdateEqtCorpEvt returns. Each ID is fetched,
    ''' deleted and saved on its own.
    ''' </summary>
    Public Sub DeleteDeclareCorpEvt(ByVal v_sEvtID As String)
        Dim sArEvtID() As String
        Dim iCount As Integer

        sArEvtID = v_sEvtID.Split(","c)

        Dim tdBoEqtEvtDeclareTrn As New BoEqtEvtDeclareTrnTableAdapter
        Dim dtBoEqtEvtDeclareTrn As New BoEqtEvtDeclareTrnDataTable

        For iCount = 0 To sArEvtID.Count - 1
            tdBoEqtEvtDeclareTrn.Connection = GetConnection()
            dtBoEqtEvtDeclareTrn = tdBoEqtEvtDeclareTrn.GetDataByID(sArEvtID(iCount))

            For Each drBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnRow In dtBoEqtEvtDeclareTrn
                If drBoEqtEvtDeclareTrn.qEvtDeclareID = sArEvtID(iCount) Then
                    drBoEqtEvtDeclareTrn.Delete()
                End If
            Next
            tdBoEqtEvtDeclareTrn.Update(dtBoEqtEvtDeclareTrn)
        Next

    End Sub

    ''' <summary>
    ''' In date mode, every event not yet uploaded for that date and cycle is run. In list mode,
    ''' only the listed events are run, and each one generated without error is marked as uploaded.
    ''' </summary>
    Public Sub GenerateCorpEvt(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, _
                                ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByVal v_sSettleCurr As String)

        Dim tdSelNewEvtStatus As New pBoEqtEvtDeclareTrnSelectStatusTableAdapter
        Dim dtSelNewEvtStatus As pBoEqtEvtDeclareTrnSelectStatusDataTable

        Dim iResult As Integer = 0
        Dim iResultSum As Integer = 0
        Dim sErrMsg As String = ""

        tdSelNewEvtStatus.Connection = GetConnection()

        ' In date mode each event's count is added to the total. ExeDeclaredCorpEvt returns 0 and
        ' fills sErrMsg when an event fails.
        If v_bExeDate Then
            dtSelNewEvtStatus = tdSelNewEvtStatus.GetData(v_dtExeDate, v_iCycle, "", "F", g_CompanyID)

            For i As Integer = 0 To dtSelNewEvtStatus.Rows.Count - 1
                iResult = 0
                iResult = ExeDeclaredCorpEvt(dtSelNewEvtStatus(i), v_dtExeDate, v_iCycle, v_sSettleCurr, sErrMsg)
                iResultSum = iResultSum + iResult
            Next

        Else
            Dim sEvtID As String
            ' GetParam is indexed from 1 here, pairing the i-th event with the i-th settlement
            ' currency in the comma list.
            For i As Long = 1 To GetParamCnt(v_sEvtDecList, ",")
                Dim currencyID As String
                sEvtID = GetParam(v_sEvtDecList, ",", i)
                currencyID = GetParam(v_sSettleCurr, ",", i)
                dtSelNewEvtStatus = tdSelNewEvtStatus.GetData(v_dtExeDate, v_iCycle, sEvtID, "F", g_CompanyID)

                iResult = 0

                If dtSelNewEvtStatus.Rows.Count Then
                    Dim classEquity As New ClassEquity
                    Dim iTotalConsider As Integer
                    Dim dtNew As DataTable
                    Dim dBoBitDate As Date
                    ' Only SI passes its RIGHTSDESC through as the total-consideration flag; other
                    ' codes pass 0.
                    If dtSelNewEvtStatus(0).qTrnCode = "SI" Then
                        iTotalConsider = dtSelNewEvtStatus(0).RIGHTSDESC
                    Else
                        iTotalConsider = 0
                    End If
                    dBoBitDate = GetBoBizDate(v_iCycle, 0)
                    ' The post-event list is computed without simulation and then posted through
                    ' TransferGridViewTable. The rate posted is both dividend rates converted from
                    ' percent and summed.
                    dtNew = classEquity.GetAfterCorpEvtList(dtSelNewEvtStatus(0).qStockCode, dtSelNewEvtStatus(0).RIGHTSCODE, dtSelNewEvtStatus(0).qTrnCode, dtSelNewEvtStatus(0).ExecuteDate, dtSelNewEvtStatus(0).ExercisePrice, _
                                                            dtSelNewEvtStatus(0).Ratio, dtSelNewEvtStatus(0).DivRate, dtSelNewEvtStatus(0).TEDivRate, dtSelNewEvtStatus(0).TaxRate, dtSelNewEvtStatus(0).RoundDecPoint, dtSelNewEvtStatus(0).RoundOption, dtSelNewEvtStatus(0).TBasis, False, dtSelNewEvtStatus(0).OthDivFeeRate, dtSelNewEvtStatus(0).ReinvestmentPrice, dtSelNewEvtStatus(0).MaturityDate, dBoBitDate, dtSelNewEvtStatus(0).SettleCurr, iTotalConsider)

                    Dim transactionService As New TransactionService
                    Dim sTranErrMsg As String = ""
                    iResult = transactionService.TransferGridViewTable(dtNew, dtSelNewEvtStatus(0).qTrnCode, dtSelNewEvtStatus(0).qStockCode, dtSelNewEvtStatus(0).ExecuteDate, dtSelNewEvtStatus(0).SettleDate, (dtSelNewEvtStatus(0).DivRate / 100) + (dtSelNewEvtStatus(0).TEDivRate / 100), dtSelNewEvtStatus(0).Remarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, dBoBitDate, _
                                                                      dtSelNewEvtStatus(0).RIGHTSCODE, dtSelNewEvtStatus(0).RIGHTSNAME, dtSelNewEvtStatus(0).RIGHTSDESC, dtSelNewEvtStatus(0).ExercisePrice, dtSelNewEvtStatus(0).MaturityDate, dtSelNewEvtStatus(0).TBasis, dtSelNewEvtStatus(0).ReinvestmentPrice, dtSelNewEvtStatus(0).MaturityDate, dtSelNewEvtStatus(0).SettleCurr, sEvtID, iTotalConsider, sTranErrMsg)
                    iResultSum = iResultSum + iResult
                    ' Only the latest error text is kept. Any error replaces the success count in
                    ' the final message.
                    If sTranErrMsg <> "" Then sErrMsg = sTranErrMsg

                    Dim classdtBoEqtEvtDeclareTrn As New BoEqtEvtDeclareTrnTableAdapter
                    classdtBoEqtEvtDeclareTrn.Connection = GetConnection()
                    Dim dtBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable = classdtBoEqtEvtDeclareTrn.GetDataByID(sEvtID)
                    ' The event is marked uploaded only when the posting returned no error, so a
                    ' failed event stays selectable next time.
                    If dtBoEqtEvtDeclareTrn.Count > 0 And sTranErrMsg = "" Then
                        dtBoEqtEvtDeclareTrn(0).Uploaded = "T"
                        classdtBoEqtEvtDeclareTrn.Update(dtBoEqtEvtDeclareTrn)
                    End If
                End If
            Next
        End If

        If sErrMsg <> "" Then
            r_sMesg = sErrMsg
        Else
            r_sMesg = iResultSum & " of Corporate Event Transaction Generate"
        End If

    End Sub

    ''' <summary>
    ''' Inside one TransactionScope, runs the declared event for every fund holding of the stock,
    ''' returning the holding count on success. On any failure the scope is disposed without
    ''' Complete, so every fund's posting rolls back, the message goes to s_ErrMsg and the function
    ''' returns 0.
    ''' </summary>
    Private Function ExeDeclaredCorpEvt(ByVal v_drDeclare As pBoEqtEvtDeclareTrnSelectStatusRow, ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer, ByVal v_sSettleCurr As String, Optional ByRef s_ErrMsg As String = "") As Integer
        Dim tdBoDORDAVIOPositionMstHst As New BoDORDAVIOPositionMstHstTableAdapter
        Dim dtBoDORDAVIOPositionMstHst As BoDORDAVIOPositionMstHstDataTable
        Dim bTBasis As Integer
        Dim dSourceDate As Date
        Dim sCorpStockCode As String
        Dim dCashDist As Double
        Dim dRatio As Double
        Dim otherCost As Double
        Dim iTotalConsider As Integer

        tdBoDORDAVIOPositionMstHst.Connection = GetConnection()
        Using scope As New TransactionScope
            Try
                ' When trade-date basis applies and the run date is the cycle's business date, the
                ' holding query gets the far-future date with flag 1. Otherwise it gets the date
                ' before execution with flag 0.
                If v_drDeclare.TBasis = 1 Then
                    If v_dtExeDate = GetBoBizDate(v_iCycle, 0) Then
                        dSourceDate = CDate("1-Jan-3000")
                        bTBasis = 1
                    Else
                        dSourceDate = GetWeekDay(v_drDeclare.ExecuteDate, -1)
                        bTBasis = 0
                    End If
                Else
                    dSourceDate = GetWeekDay(v_drDeclare.ExecuteDate, -1)
                    bTBasis = 0
                End If

                ' For SM the holdings searched are those of the rights stock, not the underlying.
                If v_drDeclare.qTrnCode = "SM" Then
                    sCorpStockCode = v_drDeclare.RIGHTSCODE
                Else
                    sCorpStockCode = v_drDeclare.qStockCode
                End If

                dtBoDORDAVIOPositionMstHst = tdBoDORDAVIOPositionMstHst.GetDataByCorpHoldingByStock(dSourceDate, sCorpStockCode, v_iCycle, bTBasis)
                For Each drMst As BoDORDAVIOPositionMstHstRow In dtBoDORDAVIOPositionMstHst.Rows
                    Dim dFXRate As Double
                    Dim streserved As String = "", sErrMsg As String = "", sFundCurr As String, sStockCurr As String

                    sFundCurr = GetFundCurrency(drMst.qFundCode)

                    If v_drDeclare.qTrnCode = "SI" Or v_drDeclare.qTrnCode = "SD" Then
                        sStockCurr = v_sSettleCurr
                    Else
                        sStockCurr = FendarenUtility.GetStockCurrency(v_drDeclare.qStockCode)
                    End If
                    ' Each fund gets its own rate, because the fund currency and FX source are per
                    ' fund.
                    dFXRate = GetExchgRate(v_dtExeDate, sFundCurr, sStockCurr, 1, "T", 3, streserved, sErrMsg, GetFundFxSource(drMst.qFundCode))

                    If Trim(sErrMsg) <> "" Then
                        Throw New Exception(sErrMsg)
                    End If
                    Dim dSettleDate As Date = v_drDeclare.SettleDate
                    Dim dCSDSettleDate As Date = GetBoBizDate(GetCloseCycle(drMst.qFundCode, v_drDeclare.qStockCode), 0)
                    Dim classEqt As New ClassEquity
                    If v_drDeclare.qTrnCode = "SD" Then
                        ' SD converts the net cash per unit into reinvested units, with the rates
                        ' given in percent. For example, dividend 5, TE 1, fee 0.1, tax 0.24 and
                        ' price 2 give (0.05 + 0.01 - 0.001 - 0.012) / 2 = 0.0235.
                        dRatio = ((((v_drDeclare.DivRate / 100) + (v_drDeclare.TEDivRate / 100)) - (v_drDeclare.OthDivFeeRate / 100) - ((v_drDeclare.DivRate / 100) * v_drDeclare.TaxRate)) / v_drDeclare.ReinvestmentPrice)
                    Else
                        dRatio = 0
                        dCashDist = 0
                        otherCost = 0
                    End If

                    If v_drDeclare.qTrnCode = "SI" Then
                        ' Like with no wildcard characters matches only the exact text "1".
                        If v_drDeclare.RIGHTSDESC Like "1" Then
                            iTotalConsider = 1
                        Else
                            iTotalConsider = 0
                        End If
                    End If
                    classEqt.ExecuteEqtTran("", v_drDeclare.qTrnCode, drMst.qFundCode, v_drDeclare.qStockCode, v_dtExeDate, dFXRate, dRatio, dCashDist, "N/A", 0, 0, 0, 0, 0, "N/A", 0, dSettleDate, "NO", otherCost, v_drDeclare.Remarks, G_dtSysNow(), ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, True, dCSDSettleDate, v_drDeclare.Ratio, v_drDeclare.RIGHTSCODE, v_drDeclare.RIGHTSNAME, v_drDeclare.RIGHTSDESC, v_drDeclare.ExercisePrice, v_drDeclare.DivRate, v_drDeclare.TEDivRate, v_drDeclare.TaxRate, v_drDeclare.DECLAREID, v_drDeclare.MaturityDate, v_drDeclare.RoundDecPoint, v_drDeclare.RoundOption, v_drDeclare.TBasis, False, 0, 0, 0, 0, 0, 0, 0, v_drDeclare.OthDivFeeRate, v_drDeclare.ReinvestmentPrice, v_drDeclare.MaturityDate, v_sSettleCurr, iTotalConsider, v_drDeclare.qStockCode)

                Next

                ' Complete is reached only after every holding has been posted, so the event
                ' commits as a whole.
                scope.Complete()
                ExeDeclaredCorpEvt = dtBoDORDAVIOPositionMstHst.Rows.Count

            Catch ex As Exception
                scope.Dispose()
                s_ErrMsg = ex.Message
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Applies only to non-contra SS, SK and US trades on a non-zero holding, returning False
    ''' otherwise. Cost is the held average times the trade units. Gains subtract proceed, cost, FX,
    ''' expenses and amortisation. GL accounts are filled only where the row left them blank.
    ''' </summary>
    Private Function CalAvgCost(ByRef r_TrnRow As BoDORDAVIOPositionTrnRow, ByRef r_DRMst As BoDORDAVIOPositionMstHstRow) As Boolean

        Dim dAveCostSC As Double = 0, dAveCostFC As Double = 0, dExchgRate As Double = 0

        CalAvgCost = False

        If (r_TrnRow.qTrnCode = "SS" Or r_TrnRow.qTrnCode = "SK" Or r_TrnRow.qTrnCode = "US") And _
           r_TrnRow.ContraTrade = 0 Then

            If r_DRMst.UnitFaceValue = 0 Then
                Exit Function
            End If

            Dim sFundCurr As String = FendarenUtility.GetFundCurrency(r_TrnRow.qFundCode)
            Dim sStockCurr As String = FendarenUtility.GetStockCurrency(r_TrnRow.qStockCode)

            dAveCostSC = r_DRMst.CostSC / r_DRMst.UnitFaceValue
            dAveCostFC = r_DRMst.CostFC / r_DRMst.UnitFaceValue
            dExchgRate = r_TrnRow.ExchgRateSF

            If r_TrnRow.ContraTrade = 0 Then
                r_TrnRow.CostSC = FendarenUtility.CurrencyRound(CDec(RndMoney(dAveCostSC * r_TrnRow.UnitFaceValue)), r_TrnRow.SettCurrency)
                r_TrnRow.CostFC = RndMoney(dAveCostFC * r_TrnRow.UnitFaceValue)
            End If

            r_TrnRow.TranBuyCapital = RndMoney(r_TrnRow.CostFC)
            r_TrnRow.TranFXGnL = RndMoney(r_TrnRow.CostSC / dExchgRate - r_TrnRow.CostFC)

            ' SK and single-rate trades use the net proceed directly, and the others use the
            ' fund-currency proceed.
            If dExchgRate = 1 Or r_TrnRow.qTrnCode = "SK" Then
                r_TrnRow.TranGains = -(r_TrnRow.SCNetProceed + r_TrnRow.CostFC + r_TrnRow.TranFXGnL + r_TrnRow.TranExpenses + r_TrnRow.TranAmortAccre)
            Else
                r_TrnRow.TranGains = -(r_TrnRow.TranProceed + r_TrnRow.CostFC + r_TrnRow.TranFXGnL + r_TrnRow.TranExpenses + r_TrnRow.TranAmortAccre)
            End If


            Dim ClassAccounting As New ClassAccounting

            With ClassAccounting
                .GetTranAccGLCode(r_TrnRow.SCNetProceed, r_TrnRow.TranAmortAccre, r_TrnRow.qFundCode, r_TrnRow.qStockCode, _
                                  r_TrnRow.qTrnCode, r_TrnRow.qInvType, Nothing, Nothing, r_TrnRow.qAssetAccType)

                If r_TrnRow.AccCapital = "" Then
                    r_TrnRow.AccCapital = .AccTranCapital
                End If

                If r_TrnRow.AccGain = "" Then
                    r_TrnRow.AccGain = .AccTranGain
                End If

                If r_TrnRow.AccFXGnL = "" Then
                    r_TrnRow.AccFXGnL = .AccTranFXGnL
                End If
            End With

            CalAvgCost = True
        End If

    End Function

    ''' <summary>
    ''' The margin is in basis points. For example, 25 on 1000 units at 4.00 gives 10.00. Math.Round
    ''' without a mode rounds midpoints to even.
    ''' </summary>
    Public Function CalWSProfit(ByVal v_dBasisMargin As Double, ByVal v_dUnit As Double, ByVal v_dPrice As Double) As Double
        CalWSProfit = Math.Round((v_dBasisMargin / 10000) * v_dUnit * v_dPrice, 2)
    End Function

    ''' <summary>
    ''' Rolls the equity positions forward from the start date's weekday. Unless skipped, it then
    ''' revalues twice up to the business date, once with each first-argument value 0 and 1.
    ''' </summary>
    Public Sub RollEQT(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, ByVal v_dWithCostChange As Boolean, Optional ByVal ov_bSkipVal As Boolean = False, Optional ByVal ov_iSkipExceptionForCorpEvent As Integer = 0)

        Dim sProduct As String = g_CompanyID
        Dim dtNextDate As Date = GetWeekDay(v_dtStartDate, 0)
        Dim dtBoBizDate As Date = GetWeekDay(GetBoBizDate(0, 0), 0)

        Dim classGenRoll As New ClassGenRoll
        With classGenRoll
            .Roll(dtNextDate, "EQT", v_sFundCode, v_sStockCode, "%%")
            If ov_bSkipVal = False Then
                Dim classEqtValuation As New ClassEqtValuation
                classEqtValuation.EQTRevaluation(0, 2, dtNextDate, dtBoBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode, ov_iSkipExceptionForCorpEvent)
                classEqtValuation.EQTRevaluation(1, 2, dtNextDate, dtBoBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode, ov_iSkipExceptionForCorpEvent)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Inside one TransactionScope, it walks each date from start to end and restates expenses,
    ''' amortisation and cost of SP, SS, SJ and SK trades. The two flags act as 0 or 1 multipliers.
    ''' An exception on any date leaves the scope uncompleted, so no date is saved.
    ''' </summary>
    Public Sub RollEQTExpenses(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iExpFlag As Integer, ByVal v_iGSTExpFlag As Integer)

        Dim iContinue As Boolean
        Dim dStartDate As Date
        Dim dEndDate As Date
        Dim dNextDate As Date
        Dim iTotalDays As Integer
        Dim iRemainDays As Integer
        Dim iRemainPercent As Integer

        Dim td As New BoDORDAVIOPositionTrnTableAdapter
        Dim dt As New BoDORDAVIOPositionTrnDataTable
        Dim dtr As BoDORDAVIOPositionTrnRow
        Dim dTotalComm As Decimal = 0, dTotalOthers As Decimal = 0, dSCGrossProceed As Decimal = 0


        Using scope As New TransactionScope

            dStartDate = GetWeekDay(v_dtStartDate, 0)
            dEndDate = GetWeekDay(v_dtEndDate, 0)
            iContinue = False

            dNextDate = dStartDate
            iTotalDays = DateDiff("d", dStartDate, dEndDate)

            ' A same-day range is counted as one day, so the percentage below never divides by
            ' zero.
            If iTotalDays = 0 Then
                iTotalDays = 1
                iContinue = False
            End If

            Do While dNextDate <= dEndDate

                iRemainDays = DateDiff("d", dNextDate, dEndDate)
                iRemainPercent = (iTotalDays - iRemainDays) * 100 / iTotalDays

                'percentage
                td.Connection = GetConnection()
                dt = td.GetDataByFundNStockNAccDTNProdNTrnCode(g_CompanyID, v_sFundCode, v_sStockCode, dNextDate, "EQT", "SP|SS|SJ|SK")

                If dt.Rows.Count Then
                    For i As Integer = 0 To dt.Rows.Count - 1

                        Dim decExpense As Decimal = _
                        dt.Item(i).BrokerageFee + dt.Item(i).ClearingFee + dt.Item(i).StampDuty + dt.Item(i).OtherFee + dt.Item(i).VATF + dt.Item(i).SalesTax + dt.Item(i).TransactionLevy

                        Dim decVATExp As Decimal = dt.Item(i).VAT
                        ' When the fund currency equals the settlement currency, the settlement
                        ' net proceed is used. Otherwise the fund-currency proceed is used; either
                        ' is negated to a positive cash-paid figure.
                        Dim decSC As Decimal = IIf(GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", dt(i).qFundCode, "") = dt(i).SettCurrency, -1 * dt(i).SCNetProceed, -1 * dt(i).TranProceed)

                        ' For example, fees 20, VAT 5, rate 4 and both flags 1 give expenses 5 and
                        ' amortisation 1.25. Net proceed -1000 then gives cost SC 1000 - 20 - 5 =
                        ' 975.
                        dt(i).TranExpenses = Math.Round(decExpense * v_iExpFlag / dt(i).ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                        dt(i).TranAmortAccre = Math.Round(decVATExp * v_iGSTExpFlag / dt(i).ExchgRateSF, 2, MidpointRounding.AwayFromZero)

                        dt(i).CostSC = Math.Round(((-1 * dt(i).SCNetProceed) - (decExpense * v_iExpFlag) - (decVATExp * v_iGSTExpFlag)), 2, MidpointRounding.AwayFromZero)
                        ' Buy capital is the cash paid less the restated expenses, amortisation,
                        ' income and gains, and cost FC is set equal to it.
                        dt(i).TranBuyCapital = Math.Round(decSC - dt(i).TranExpenses - dt(i).TranAmortAccre - dt(i).TranIncome - dt(i).TranGains, 2, MidpointRounding.AwayFromZero)
                        dt(i).CostFC = dt(i).TranBuyCapital
                        dt(i).KeyInDate = G_dtSysNow()

                        dt(i).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                        Dim accEqt As New ClassAccounting
                        dt(i).qAssetAccType = accEqt.GetTranAccGLCode(dt(i).SCNetProceed, dt(i).TranAmortAccre, dt(i).qFundCode, dt(i).qStockCode, dt(i).qTrnCode, dt(i).qInvType, Nothing, Nothing, Nothing)
                        dt(i).AccAmortAccre = accEqt.AccTranAmortAccre
                        dt(i).AccExpenses = accEqt.AccTranExpenses

                        ' A zero amount gets a blank GL account, so no zero-value posting line is
                        ' created.
                        If dt(i).TranAmortAccre = 0 Then
                            dt(i).AccAmortAccre = ""
                        End If

                        If dt(i).TranExpenses = 0 Then
                            dt(i).AccExpenses = ""
                        End If

                    Next
                    td.Update(dt)
                End If
                ' The walk steps by GetWeekDay with offset 1, so only the dates it returns are
                ' processed.
                dNextDate = GetWeekDay(dNextDate, 1)
            Loop ' RollExpenses
            scope.Complete()
        End Using
    End Sub

End Class
End Namespace
