' Derives the amounts of a cash-position transaction row from its transaction code, its FX rate
' and the matching master-history row. CalTran looks up currencies and basis, fills in the
' fund/stock FX rate when the row has none, then runs the branch for the row's qTrnCode to set
' signs, proceeds, cost, income and FX gain or loss. Each branch ends by passing the row's fields
' to CalTranPara, which writes them back and rederives TranProceed and TranSCControl. CalTranPara
' also applies the HM overrides and currency controls, and for RJ, RK, FJ and FK calls
' CalTranTransferInOut. The public Vars fields hold the lookups and messages of the latest call.
Namespace RiskkSvc
Public Class ClassCshCalValue

    Public CshTrn As New ClassCshTransaction
    Public CshMst As ClassMaster

    Dim DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
    Public VarsFundCurr As String
    Public VarsStockCurr As String
    Public VarsMesg As String
    Public VarsErrMesg As String
    ''' <summary>
    ''' Reset on every CalTran call; VardBasis is the day-count divisor of the interest formula, so
    ''' a zero basis makes that Double division infinite.
    ''' </summary>
    Public VardBasis As Double
    Public VariCloseCycle As Integer

    ''' <summary>
    ''' Results are written straight into r_DRTran. v_dIntReceive is used only for keyed-in deals
    ''' and for RW/FW. A code outside all four lists gets no amounts, though its FX rate may still
    ''' be filled in.
    ''' </summary>
    Public Sub CalTran(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByVal v_dIntReceive As Double, ByVal v_bBOKeyInDeal As Boolean)

        VarsFundCurr = RiskkUtility.GetFundCurrency(r_DRTran.qFundCode)
        VarsStockCurr = RiskkUtility.GetStockCurrency(r_DRTran.qStockCode)
        VardBasis = RiskkUtility.GetDesc("Basis", "v_aaCshSecPdf", "qStockCode", r_DRTran.qStockCode, "")

        '---------- Get FX rate SF and below ------------
        If r_DRTran.ExchgRateSF = 0 Then
            ' A nonzero rate already on the row is kept. Only a zero rate is looked up, by
            ' accounting date and the fund's FX source. A non-blank error message from the lookup
            ' stops the whole calculation with an exception.
            VarsMesg = ""
            VarsErrMesg = ""
            r_DRTran.ExchgRateSF = RiskkUtility.GetExchgRate(r_DRTran.AccDate, VarsFundCurr, VarsStockCurr, 1, "T", 3, VarsMesg, VarsErrMesg, RiskkUtility.GetFundFxSource(r_DRTran.qFundCode))
            If Trim(VarsErrMesg) <> "" Then
                Throw New Exception(VarsErrMesg)
            End If
        End If
        '-----------------------------------------------
        If r_DRTran.qTrnCode = "RP" Or r_DRTran.qTrnCode = "FP" _
            Or r_DRTran.qTrnCode = "RR" Or r_DRTran.qTrnCode = "FR" _
            Or r_DRTran.qTrnCode = "RE" Or r_DRTran.qTrnCode = "RD" Or r_DRTran.qTrnCode = "RG" _
            Or r_DRTran.qTrnCode = "RJ" Or r_DRTran.qTrnCode = "FJ" Then

            ' This code group sets face value positive, proceeds negative and cost positive, with
            ' no income or FX result. Buy capital equals the fund-currency cost.
            r_DRTran.UnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
            r_DRTran.SCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
            r_DRTran.SCGrossProceed = -Math.Abs(r_DRTran.SCNetProceed)

            r_DRTran.CostSC = Math.Abs(r_DRTran.CostSC)
            ' For example, CostSC 1,000,000 at ExchgRateSF 4 gives CostFC 250,000.
            r_DRTran.CostFC = Math.Abs(r_DRTran.CostSC / r_DRTran.ExchgRateSF)  ' required for unit cost price in MasterGrid
            r_DRTran.TranIncome = 0
            r_DRTran.TranBuyCapital = Math.Abs(r_DRTran.CostFC)
            r_DRTran.TranFXGnL = 0

            If r_DRTran.qTrnCode = "RE" Or r_DRTran.qTrnCode = "RD" Then
                ' RE and RD reverse every sign set just above, so they book the opposite direction
                ' to the rest of this group.
                r_DRTran.UnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
                r_DRTran.SCNetProceed = Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.SCGrossProceed = Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.CostSC = -Math.Abs(r_DRTran.CostSC)
                r_DRTran.CostFC = -Math.Abs(r_DRTran.CostSC / r_DRTran.ExchgRateSF)
                r_DRTran.TranBuyCapital = -Math.Abs(r_DRTran.CostFC)
            End If
            ' This group takes its purchase date from the trade date; the other branches copy it
            ' from the master-history row.
            r_DRTran.PurchaseDate = r_DRTran.TradeDate
            ' CalTranPara receives the row's own fields by value and writes them back, so these
            ' values pass through except where it recomputes them.
            CalTranPara(r_DRTran, r_DRMstHst, r_DRTran.UnitFaceValue, r_DRTran.SCNetProceed, r_DRTran.CostSC, r_DRTran.CostFC, r_DRTran.SCGrossProceed, r_DRTran.TranBuyCapital, r_DRTran.TranIncome, r_DRTran.TranFXGnL, r_DRTran.TranExpenses)
        End If

        If r_DRTran.qTrnCode = "RM" Or r_DRTran.qTrnCode = "FM" _
            Or r_DRTran.qTrnCode = "RF" Or r_DRTran.qTrnCode = "RT" _
            Or r_DRTran.qTrnCode = "RH" Or r_DRTran.qTrnCode = "RK" Or r_DRTran.qTrnCode = "FK" _
            Or r_DRTran.qTrnCode = "HM" Then

            ' These codes close the position at MaturityDate. Face value is negative, and cost
            ' comes from the master-history row with a negative sign.
            r_DRTran.UnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
            Dim dWitHoldingTax As Double = 0

            ' The withholding rate multiplies both interest (net proceeds) and income (expenses)
            ' below.
            dWitHoldingTax = RiskkUtility.GetDesc("WithHoldingTax", "aaCshSecurityPdf", "qCshLink", r_DRTran.qStockCode, "")
            Dim dInterest As Double = 0
            Dim dIntFC As Double = 0

            '---------Interest should be calculated based on last Mst/Cst record's PP
            If v_bBOKeyInDeal = False Then

                ' Interest accrues from the master-history purchase date to maturity. For example,
                ' face 1,000,000, YTM 0.05, 73 days and basis 365 give interest 10,000 and gross
                ' 1,010,000. Interest is positive for RF/RT and negative for the other codes.
                If r_DRTran.qTrnCode = "RF" Or r_DRTran.qTrnCode = "RT" Then
                    r_DRTran.SCGrossProceed = RiskkUtility.CurrencyRound(Math.Abs(CDbl(r_DRTran.UnitFaceValue) * r_DRTran.TranYTM * DateDiff("d", r_DRMstHst.PurchaseDate, r_DRTran.MaturityDate) / VardBasis + Math.Abs(r_DRTran.UnitFaceValue)), r_DRTran.SettCurrency)
                    dInterest = Math.Abs(CDec(CDbl(r_DRTran.UnitFaceValue) * r_DRTran.TranYTM * DateDiff("d", r_DRMstHst.PurchaseDate, r_DRTran.MaturityDate) / VardBasis))
                Else
                    ' Face is already negative here, so |-10,000 + -1,000,000| yields the same
                    ' 1,010,000 gross as the RF/RT line.
                    r_DRTran.SCGrossProceed = RiskkUtility.CurrencyRound(Math.Abs(CDbl(r_DRTran.UnitFaceValue) * r_DRTran.TranYTM * DateDiff("d", r_DRMstHst.PurchaseDate, r_DRTran.MaturityDate) / VardBasis + r_DRTran.UnitFaceValue), r_DRTran.SettCurrency)
                    dInterest = -1 * Math.Abs(CDec(CDbl(r_DRTran.UnitFaceValue) * r_DRTran.TranYTM * DateDiff("d", r_DRMstHst.PurchaseDate, r_DRTran.MaturityDate) / VardBasis))
                End If

            Else
                '----- Base on keyed in profit/loss
                If r_DRTran.qTrnCode = "RF" Or r_DRTran.qTrnCode = "RT" Then
                    ' Keyed-in deals replace the YTM accrual with the magnitude of v_dIntReceive.
                    ' Gross is |face| + |interest| either way; only the interest sign differs by
                    ' code.
                    r_DRTran.SCGrossProceed = RiskkUtility.CurrencyRound(Math.Abs(r_DRTran.UnitFaceValue) + Math.Abs(v_dIntReceive), r_DRTran.SettCurrency)
                    dInterest = Math.Abs(v_dIntReceive)
                Else
                    r_DRTran.SCGrossProceed = RiskkUtility.CurrencyRound(Math.Abs(r_DRTran.UnitFaceValue) + Math.Abs(v_dIntReceive), r_DRTran.SettCurrency)
                    dInterest = -1 * Math.Abs(v_dIntReceive)
                End If
            End If
            ' Income is interest in fund currency, rounded to 2 places. For example, -10,000 at
            ' rate 2 gives -5,000.
            dIntFC = dInterest / r_DRTran.ExchgRateSF
            r_DRTran.TranIncome = Math.Round(dIntFC, 2, MidpointRounding.AwayFromZero)

            ' Expenses are always nonnegative, whatever the income sign.
            r_DRTran.TranExpenses = Math.Abs(dWitHoldingTax * r_DRTran.TranIncome)

            ' Net adds withholding times signed interest. With rate 0.1 and interest -10,000,
            ' 1,010,000 becomes 1,009,000; positive RF/RT interest raises net instead.
            r_DRTran.SCNetProceed = RiskkUtility.CurrencyRound(r_DRTran.SCGrossProceed + CDec(dWitHoldingTax * dInterest), r_DRTran.SettCurrency)
            r_DRTran.CostSC = System.Math.Abs(r_DRMstHst.CostSC) * -1
            r_DRTran.CostFC = System.Math.Abs(r_DRMstHst.CostFC) * -1
            r_DRTran.TranBuyCapital = System.Math.Abs(r_DRMstHst.CostFC) * -1
            ' The FX result is the master-history cost at today's rate minus its booked fund cost.
            ' For example, CostSC -1,000,000 / 2 + 480,000 gives -20,000.
            r_DRTran.TranFXGnL = Math.Round(CDec(r_DRTran.CostSC / r_DRTran.ExchgRateSF + Math.Abs(r_DRTran.CostFC)), 2, MidpointRounding.AwayFromZero)
            ' Continuing the example: -(-480,000 - 5,000 - 20,000) = 505,000.
            r_DRTran.TranProceed = ((r_DRTran.TranBuyCapital + r_DRTran.TranIncome + r_DRTran.TranFXGnL) * -1)
            r_DRTran.ValueDate = r_DRTran.MaturityDate
            r_DRTran.CshRollOverFlag = r_DRMstHst.CheckValReturn

            If r_DRTran.qTrnCode = "RF" Or r_DRTran.qTrnCode = "RT" Then
                ' Required for calculating the record in Detail by this time of Transfer Out
                r_DRTran.UnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                ' Income, expenses and FX result keep the values computed above. Only face,
                ' proceeds, cost and buy capital flip to the transfer-out signs.
                r_DRTran.SCNetProceed = -Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.SCGrossProceed = -Math.Abs(r_DRTran.SCGrossProceed)

                r_DRTran.CostSC = Math.Abs(r_DRMstHst.CostSC)
                r_DRTran.CostFC = Math.Abs(r_DRMstHst.CostFC)
                r_DRTran.TranBuyCapital = Math.Abs(r_DRMstHst.CostFC)

            End If

            ' Purchase date comes from the position being closed, not the trade date.
            r_DRTran.PurchaseDate = r_DRMstHst.PurchaseDate
            CalTranPara(r_DRTran, r_DRMstHst, r_DRTran.UnitFaceValue, r_DRTran.SCNetProceed, r_DRTran.CostSC, r_DRTran.CostFC, r_DRTran.SCGrossProceed, r_DRTran.TranBuyCapital, r_DRTran.TranIncome, r_DRTran.TranFXGnL, r_DRTran.TranExpenses)
        End If

        'FP->CV and RP->CV should be assume same cost calculation with RM->CV
        'unit cost price is equal to proceed
        If r_DRTran.qTrnCode = "RW" Or r_DRTran.qTrnCode = "FW" Then

            ' RW/FW overwrite any looked-up rate with the master-history rate.
            r_DRTran.UnitFaceValue = -Math.Abs(r_DRTran.UnitFaceValue)
            r_DRTran.ExchgRateSF = r_DRMstHst.ExchgRate
            ' For example, v_dIntReceive 2,000 and face 100,000 give net 102,000; -2,000 would
            ' give 98,000.
            r_DRTran.SCNetProceed = RiskkUtility.CurrencyRound(Math.Abs(v_dIntReceive + Math.Abs(r_DRTran.UnitFaceValue)), r_DRTran.SettCurrency)
            r_DRTran.SCGrossProceed = RiskkUtility.CurrencyRound(Math.Abs(r_DRTran.SCNetProceed), r_DRTran.SettCurrency)

            ' CostSC keeps the row's own magnitude, while CostFC comes from the master-history
            ' row.
            r_DRTran.CostSC = Math.Abs(r_DRTran.CostSC) * -1
            r_DRTran.CostFC = Math.Abs(r_DRMstHst.CostFC) * -1
            ' Income is always zero or negative here, and the FX result below is not rounded.
            r_DRTran.TranIncome = Math.Round(Math.Abs(v_dIntReceive) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero) * -1
            r_DRTran.TranBuyCapital = System.Math.Abs(r_DRTran.CostFC) * -1
            r_DRTran.TranFXGnL = CDec(r_DRTran.CostSC / r_DRTran.ExchgRateSF + Math.Abs(r_DRTran.CostFC))
            r_DRTran.TranProceed = ((r_DRTran.TranBuyCapital + r_DRTran.TranIncome + r_DRTran.TranFXGnL) * -1)

            r_DRTran.PurchaseDate = r_DRMstHst.PurchaseDate
            CalTranPara(r_DRTran, r_DRMstHst, r_DRTran.UnitFaceValue, r_DRTran.SCNetProceed, r_DRTran.CostSC, r_DRTran.CostFC, r_DRTran.SCGrossProceed, r_DRTran.TranBuyCapital, r_DRTran.TranIncome, r_DRTran.TranFXGnL, r_DRTran.TranExpenses)
        End If

        If r_DRTran.qTrnCode = "RX" Or r_DRTran.qTrnCode = "FX" Then
            ' Every amount field becomes |face|. For example, face -50,000 sets proceeds, costs,
            ' income, capital, FX and cumulative fields all to 50,000.
            r_DRTran.UnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
            r_DRTran.ExchgRateSF = r_DRTran.ExchgRateSF
            r_DRTran.SCNetProceed = r_DRTran.UnitFaceValue
            r_DRTran.SCGrossProceed = r_DRTran.UnitFaceValue
            r_DRTran.CostSC = r_DRTran.UnitFaceValue
            r_DRTran.CostFC = r_DRTran.UnitFaceValue
            r_DRTran.TranIncome = r_DRTran.UnitFaceValue
            r_DRTran.TranBuyCapital = r_DRTran.UnitFaceValue
            r_DRTran.TranFXGnL = r_DRTran.UnitFaceValue
            r_DRTran.TranProceed = r_DRTran.UnitFaceValue
            ' update mst hst data
            r_DRTran.PurchaseDate = r_DRTran.TradeDate
            r_DRTran.CummFV = r_DRTran.UnitFaceValue
            r_DRTran.BaseMasterUnits = r_DRTran.UnitFaceValue
            r_DRTran.CummCost = r_DRTran.UnitFaceValue
            CalTranPara(r_DRTran, r_DRMstHst, r_DRTran.UnitFaceValue, r_DRTran.SCNetProceed, r_DRTran.CostSC, r_DRTran.CostFC, r_DRTran.SCGrossProceed, r_DRTran.TranBuyCapital, r_DRTran.TranIncome, r_DRTran.TranFXGnL, r_DRTran.TranExpenses)
        End If

    End Sub

    ''' <summary>
    ''' Writes the passed amounts onto the row, then applies code-specific overrides, currency
    ''' controls and transfer conversion, in that order.
    ''' </summary>
    Private Sub CalTranPara(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByVal v_dUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dSCGrossProceed As Double, ByVal v_dTranBuyCapital As Double, ByVal v_dIncome As Double, ByVal v_dTranFXGnL As Double, ByVal v_dTranExpenses As Double)

        r_DRTran.UnitFaceValue = v_dUnitFaceValue
        r_DRTran.SCNetProceed = v_dSCNetProceed
        r_DRTran.SCGrossProceed = v_dSCGrossProceed
        r_DRTran.TranBuyCapital = v_dTranBuyCapital
        r_DRTran.TranIncome = v_dIncome
        ' TranProceed is always recomputed from the passed capital, income and FX, and
        ' TranSCControl mirrors net proceeds with the opposite sign.
        r_DRTran.TranProceed = (v_dTranBuyCapital + v_dIncome + v_dTranFXGnL) * -1
        r_DRTran.TranSCControl = -r_DRTran.SCNetProceed
        r_DRTran.TranFXGnL = v_dTranFXGnL
        r_DRTran.CostSC = v_dCostSC
        r_DRTran.CostFC = v_dCostFC
        r_DRTran.TranIncome = v_dIncome
        r_DRTran.TranGains = 0
        r_DRTran.TranAmortAccre = 0
        r_DRTran.TranExpenses = v_dTranExpenses

        ' HM takes its values from face and cost instead. For example, face -1,000,000, capital
        ' -480,000 and CostFC -480,000 give income -520,000, proceed 1,000,000 and capital
        ' 480,000.
        If r_DRTran.qTrnCode = "HM" Then
            r_DRTran.TranProceed = v_dUnitFaceValue * -1
            r_DRTran.TranIncome = (CDec(v_dTranBuyCapital) - CDec(v_dUnitFaceValue)) * -1
            r_DRTran.SCNetProceed = v_dUnitFaceValue * -1
            r_DRTran.SCGrossProceed = v_dUnitFaceValue * -1
            r_DRTran.TranBuyCapital = v_dCostFC * -1
            r_DRTran.TranSCControl = -v_dUnitFaceValue
        End If
        Dim cUtil As New ClassTransaction
        'should be same as currency of fxconv amount
        cUtil.SetTranCurCtrl(r_DRTran.SettCurrency, RiskkUtility.GetFundCurrency(r_DRTran.qFundCode), r_DRTran)

        ' Calculate Tran record which code is RJ, RK, FJ and FK
        If r_DRTran.qTrnCode = "RJ" Or r_DRTran.qTrnCode = "RK" Or r_DRTran.qTrnCode = "FJ" Or r_DRTran.qTrnCode = "FK" Then
            CalTranTransferInOut(r_DRTran)
        End If

    End Sub

    ''' <summary>
    ''' The conversion applies only when settlement currency differs from fund currency. RK/FK
    ''' additionally take buy capital from the position's purchase record.
    ''' </summary>
    Private Sub CalTranTransferInOut(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        If r_DRTran.SettCurrency <> RiskkUtility.GetFundCurrency(r_DRTran.qFundCode) Then
            ' Convert to FC for Transfer In record
            r_DRTran.SCNetProceed = CDec(r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF)
            r_DRTran.TranProceed = 0
            r_DRTran.TranSCControl = 0
            r_DRTran.CostFC = CDec(r_DRTran.CostSC / r_DRTran.ExchgRateSF)
        End If
        If r_DRTran.qTrnCode = "RK" Or r_DRTran.qTrnCode = "FK" Then
            ' Reads CostFC of the transaction under the same qMasterID whose code ends in P, so
            ' the FX result compares against the original purchase cost.
            Dim DecCostFC As Decimal = RiskkUtility.GetDesc("CostFC", "BoDORDAVIOPositionTrn", "qMasterID", r_DRTran.qMasterID, "AND qTrnCode like '%P'")
            r_DRTran.TranBuyCapital = DecCostFC
            r_DRTran.TranFXGnL = Math.Round(CDec(r_DRTran.CostSC / r_DRTran.ExchgRateSF + Math.Abs(DecCostFC)), 2, MidpointRounding.AwayFromZero)
        End If
    End Sub

End Class
End Namespace
