' Values a single bond position transaction against its master-history row and writes the results
' back into both rows. CalcValue branches on the transaction code (purchase, sale, interest
' receipt, maturity, write-off, interest due, investment-type change). Each branch derives signed
' units, cost, proceeds, expense, gain and yield figures and passes them positionally to
' TrnMstAccounting. TrnMstAccounting stores rounded values on the transaction row and then
' accumulates them into the master row. PurchaseCalcParcel prepares accrued interest, the
' smoothing constant and the yield for parcel-method purchases before accounting runs. Several
' master fields are cleared or overwritten after the accounting call, so the order of steps inside
' each branch matters.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop


Namespace RiskkSvc
Public Class BndCalcValue

    Private clsMaster As New ClassMaster
    ''' <summary>
    ''' Shared valuation helper used for smoothed-yield book values and their constant,
    ''' amortisation/accretion amounts, discounted prices and accrued interest.
    ''' </summary>
    Dim ClsVal As New ClassValuation

    Private gdtMaturityDate As Date
    Private giFreq As Integer
    Private giExcelBasis As Integer
    Private giTerm As Integer
    Private gdCoupon As Double
    Private gbSpValuation As Boolean
    Private giBndType As Integer

    ''' <summary>
    ''' Returns True once the selected branch completes; any exception from a branch propagates
    ''' instead. Both rows are modified in place. Amounts named SC are divided by v_dExchgRate to
    ''' get their FC counterparts. r_bNewChecking is True when no master position exists yet.
    ''' </summary>
    Public Function CalcValue(ByVal v_iCycle As Integer, ByVal v_dExchgRate As Double, ByVal v_dSCAccInterest As Double, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow,
                            ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, _
                            ByVal v_DTBndSec As dsSDFBond.viewaaBNDSecuritySDFDataTable, ByVal v_iBndProcess As Integer, ByRef r_bNewChecking As Boolean, Optional ByVal ov_dtMaturityDate As String = "", Optional ByVal v_bRoll As Boolean = False) As Boolean

        Dim bCalcValue As Boolean = False
        ' Supplies WorksheetFunction.Price and Evaluate of a YIELD formula for the Excel-based
        ' purchase averaging path.
        Dim objExcel As New Excel.Application
        With objExcel
            Dim dBaseUnits As Double
            Dim dTranUnits As Double
            Dim dNetProceed As Double
            Dim dGrossProceed As Double
            Dim dPrice As Double

            Dim dMstAccInt As Double
            Dim dCostSC As Double
            Dim dCostFC As Double
            Dim dOthersExpense As Double
            Dim dTrnAmortAccre As Double
            Dim dMstYTMBook As Double
            Dim dMstYTM As Double
            Dim dTrnGain As Double = 0
            Dim dTrnIncome As Double = 0
            Dim dPreAcqSC1 As Double = 0
            Dim dLastMV As Double = 0
            Dim dExpense1 As Double = 0
            Dim dExpense2 As Double = 0
            Dim dExpense3 As Double = 0
            Dim dTempUnits As Double = 0
            Dim dtBizDate As New Date
            ' Business date for the cycle; it is read only by the special-valuation maturity
            ' lookup.
            dtBizDate = GetBoBizDate(v_iCycle, 0)
            ' Fund-level settings: amortisation method 0 selects the Excel price/yield averaging
            ' on purchases. The skip flag zeroes sale amortisation and moves maturity gain into
            ' income.
            Dim iAmortMethod As Integer = GetFundAmortMethod(r_DRTran.qFundCode)
            Dim iSkipAmortAccre As Boolean = GetSkipAmortAccre(r_DRTran.qFundCode)
            Dim iCHS As Integer = g_CompanyID
            Dim bSpValuation As Boolean
            ' True when the accounting date is before the next coupon date but the value date is
            ' on or after it. Example: AccDate 10 Jun, NCD 15 Jun, ValueDate 17 Jun gives True.
            If r_DRTran.AccDate < r_DRTran.NCD And r_DRTran.ValueDate >= r_DRTran.NCD Then
                bSpValuation = True
            Else
                bSpValuation = False
            End If
            With r_DRTran
                Select Case .qTrnCode
                    ' Purchases: proceeds are forced negative, while units and cost are forced
                    ' positive, whatever signs the row held.
                    Case "BP", "TP", "BJ", "BQ"
                        If .qTrnCode = "BQ" Then
                            ' BQ ignores the accrued interest passed in.
                            v_dSCAccInterest = 0
                        End If
                        ' The SC accrued interest is kept before conversion so it can be booked as
                        ' pre-acquired interest; from the next step on, v_dSCAccInterest holds the
                        ' FC figure.
                        dPreAcqSC1 = v_dSCAccInterest
                        v_dSCAccInterest /= v_dExchgRate
                        .TranProceed = Math.Abs(.TranProceed) * -1
                        dTranUnits = Math.Abs(.UnitFaceValue)
                        dNetProceed = -Math.Abs(.SCNetProceed)
                        .WSSettledValue = -Math.Abs(.WSSettledValue)
                        dGrossProceed = -Math.Abs(.SCGrossProceed)
                        dCostSC = Math.Abs(.CostSC)
                        ' Example: CostSC 1,000,000 at rate 3.75 gives CostFC 266,666.67.
                        dCostFC = Math.Round(dCostSC / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                        dExpense3 = Math.Abs(.VAT + .StampDuty + .ClearingFee + .BrokerageFee)
                        ' With the fund's expense flag set, fees stay a separate FC expense.
                        ' Otherwise they are capitalised into SC cost, FC cost is recomputed from
                        ' the enlarged SC cost, and the separate expense is cleared.
                        If GetExpFlag(r_DRTran.qFundCode) Then
                            dExpense3 = Math.Round(dExpense3 / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                        Else
                            dCostSC = dCostSC + dExpense3
                            dCostFC = Math.Round(dCostSC / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                            dExpense3 = 0
                        End If
                        If .qTrnCode = "BJ" Then
                            dTrnGain = 0
                            .SettFlag = -1
                        End If
                        dExpense1 = 0
                        ' Averaging into an existing position: taken when the bond process is
                        ' non-zero or the transaction method is 5, and a master already exists.
                        ' Otherwise the parcel path below runs.
                        If (v_iBndProcess <> 0 Or .qTranMethod = 5) AndAlso Not r_bNewChecking Then
                            If iAmortMethod = 0 Then
                                ' Clean price per 100 of the existing holding at the accounting
                                ' date, at its original purchase yield, via Excel
                                ' PRICE(settlement, maturity, rate, yield, redemption 100,
                                ' frequency, basis).
                                Dim dCalcPrice As Double = objExcel.WorksheetFunction.Price(.AccDate, r_DRMst.MaturityDate, v_DTBndSec(0).Coupon, r_DRMst.PurchaseYTM, 100, v_DTBndSec(0).Frequency, v_DTBndSec(0).ExcelBasis)
                                ' Unamortised part of master FC cost. Example: CostFC 1,020,000,
                                ' face 1,000,000 and price 101.5 give 1,020,000 − 1,015,000 =
                                ' 5,000.
                                Dim dUnamortised As Double = Math.Round(r_DRMst.CostFC - dCalcPrice * r_DRMst.UnitFaceValue / 100, 2)
                                ' Amortised carrying value of the existing holding plus the new
                                ' cost. Continuing the example with new cost 505,000: 1,015,000 +
                                ' 505,000 = 1,520,000.
                                dPrice = Math.Round(r_DRMst.CostFC - dUnamortised + dCostFC, 2)
                                ' Converts the combined carrying value to a price per 100 of
                                ' combined face. Example: 1,520,000 / 1,500,000 × 100 = 101.3333.
                                Dim dNewPrice As Double = dPrice / (r_DRMst.UnitFaceValue + dTranUnits) * 100
                                ' The blended yield is solved by Excel YIELD from a formula string
                                ' with dates formatted dd-MMM-yyyy. The result becomes the new
                                ' master yield.
                                dMstYTM = CDbl(objExcel.Evaluate("=Yield(""" & Format(.AccDate, "dd-MMM-yyyy").ToString & """,""" & Format(r_DRMst.MaturityDate, "dd-MMM-yyyy").ToString & """," & v_DTBndSec(0).Coupon & "," & dNewPrice & ",100," & v_DTBndSec(0).Frequency & "," & v_DTBndSec(0).ExcelBasis & ")"))
                                dMstAccInt = r_DRMst.AccruedInterest
                                TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, v_dSCAccInterest, bSpValuation, dTrnGain, dExpense1, dMstAccInt, dMstYTM, dExpense2, dOthersExpense, v_dExchgRate, dPreAcqSC1, dExpense3, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                                ' BQ takes its last and next coupon dates from the security data
                                ' after accounting.
                                If .qTrnCode = "BQ" Then
                                    With r_DRMst
                                        .LCD = v_DTBndSec(0).LCD
                                        .NCD = v_DTBndSec(0).NCD
                                    End With
                                End If
                            Else
                                ' Other amortisation methods use a cost-weighted average yield.
                                ' Example: 1,000,000 at 5.0 plus 500,000 at 6.0 gives 8,000,000 /
                                ' 1,500,000 = 5.3333, rounded to 4 places; TP keeps it unrounded.
                                dMstAccInt = r_DRMst.AccruedInterest
                                If .qTrnCode <> "TP" Then
                                    dMstYTM = Math.Round((r_DRMst.CostSC * r_DRMst.PurchaseYTM + dCostSC * .TranYTM) / (r_DRMst.CostSC + dCostSC), 4, MidpointRounding.AwayFromZero)
                                Else
                                    dMstYTM = (r_DRMst.CostSC * r_DRMst.PurchaseYTM + dCostSC * .TranYTM) / (r_DRMst.CostSC + dCostSC)
                                End If
                                ' Amortisation to date of the existing holding is the smoothed
                                ' book value at AccDate minus cost. It must be taken before
                                ' TrnMstAccounting adds the new face and cost to the master.
                                Dim dAmortToDate As Double = ClsVal.GetSmoothYTMBookValue(r_DRMst.UnitFaceValue, r_DRMst.CostSC, r_DRMst.PurchaseYTM, .AccDate, .MaturityDate, r_DRMst.BndCalc_c) - r_DRMst.CostSC
                                TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, v_dSCAccInterest, bSpValuation, dTrnGain, dExpense1, dMstAccInt, dMstYTM, dExpense2, dOthersExpense, v_dExchgRate, dPreAcqSC1, dExpense3, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                                ' Divides by master face after the purchase units were added, so
                                ' the amortisation is spread over the combined holding. The
                                ' constant is then rebuilt from combined face, combined cost and
                                ' the blended yield.
                                Dim dAmortPerUnit As Double = dAmortToDate / r_DRMst.UnitFaceValue
                                r_DRMst.BndCalc_c = ClsVal.GetC_SmoothYTM(r_DRMst.UnitFaceValue, r_DRMst.CostSC, dMstYTM, .AccDate, .MaturityDate, dAmortPerUnit)
                                If .qTrnCode = "BQ" Then
                                    With r_DRMst
                                        .LCD = v_DTBndSec(0).LCD
                                        .NCD = v_DTBndSec(0).NCD
                                    End With
                                End If
                            End If
                        Else
                            ' Parcel path: the master yield starts as the transaction yield.
                            ' PurchaseCalcParcel can then replace cost (TP), set the constant and
                            ' raise the coupon-crossing flag through its ByRef arguments.
                            dMstYTM = .TranYTM
                            PurchaseCalcParcel(r_DRTran, r_DRMst, v_dSCAccInterest, .ValueDate, dCostSC, dTranUnits, v_DTBndSec(0).NCD, dMstAccInt / v_dExchgRate, dMstYTM, bSpValuation)
                            TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, v_dSCAccInterest, bSpValuation, dTrnGain, dExpense1, dMstAccInt, dMstYTM, dExpense2, dOthersExpense, v_dExchgRate, dPreAcqSC1, dExpense3, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                            If .qTrnCode = "BQ" Then
                                With r_DRMst
                                    .LCD = v_DTBndSec(0).LCD
                                    .NCD = v_DTBndSec(0).NCD
                                End With
                            End If
                            ' For BJ, the stored SC net proceed is divided by ExchgRateSF after
                            ' accounting has set it.
                            If .qTrnCode = "BJ" Then
                                r_DRTran.SCNetProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
                            End If
                        End If
                    ' Sales need an existing master and throw when none exists.
                    Case "BS", "TS", "BK"
                        If r_bNewChecking Then
                            Throw New Exception("Cannot Sell a record which doesn't exist in the Master Database.")
                        Else
                            If .qTrnCode = "BK" Then
                                .SettFlag = -1
                            End If
                            ' Master face before the sale, recorded on the transaction as
                            ' BaseMasterUnits.
                            dTempUnits = r_DRMst.UnitFaceValue
                            ' Accrued interest is converted to FC, rounded, and made negative for
                            ' the sale.
                            v_dSCAccInterest = Math.Round(v_dSCAccInterest / v_dExchgRate, 2, MidpointRounding.AwayFromZero) * -1
                            dTranUnits = -1 * Math.Abs(.UnitFaceValue)
                            Dim dRatioUnits As Double
                            ' The pro-rata base is ExFaceValue when non-zero, otherwise the master
                            ' face.
                            If r_DRMst.ExFaceValue = 0 Then
                                dRatioUnits = r_DRMst.UnitFaceValue
                            Else
                                dRatioUnits = r_DRMst.ExFaceValue
                            End If
                            If bSpValuation = False Then
                                ' Releases the sold share of last market value and pre-acquired
                                ' interest as negatives. Example: selling 200,000 of 1,000,000
                                ' with LastMarketValue 10,000 gives −2,000.
                                dLastMV = Math.Round(Math.Abs(dTranUnits / dRatioUnits * r_DRMst.LastMarketValue) * -1, 2, MidpointRounding.AwayFromZero)
                                dPreAcqSC1 = Math.Round(Math.Abs(dTranUnits / dRatioUnits * r_DRMst.PreAcqSC) * -1, 2, MidpointRounding.AwayFromZero)
                            Else
                                dLastMV = 0
                                dPreAcqSC1 = 0
                            End If
                            'earlier only minus now plus minus
                            .WSProfit *= -1
                            ' Cost of the units sold, pro-rata and negative. Example: CostSC
                            ' 1,020,000, face 1,000,000, selling 200,000 gives −204,000.
                            dCostSC = Math.Abs(Math.Round(r_DRMst.CostSC / r_DRMst.UnitFaceValue * dTranUnits, 2, MidpointRounding.AwayFromZero)) * -1
                            dCostFC = Math.Abs(Math.Round(r_DRMst.CostFC / r_DRMst.UnitFaceValue * dTranUnits, 2, MidpointRounding.AwayFromZero)) * -1
                            dExpense3 = Math.Abs(.VAT + .StampDuty + .ClearingFee + .BrokerageFee)
                            ' Same expense-flag rule as purchases. Capitalised fees are positive,
                            ' so they shrink the magnitude of the negative cost.
                            If GetExpFlag(r_DRTran.qFundCode) Then
                                dExpense3 = Math.Round(dExpense3 / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                            Else
                                dCostSC = dCostSC + dExpense3
                                dCostFC = dCostFC + Math.Round(dExpense3 / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                                dExpense3 = 0
                            End If


                            ' Passed in the accrued-interest slot of TrnMstAccounting, so master
                            ' AccruedInterest drops by the sold interest.
                            dTrnAmortAccre = v_dSCAccInterest

                            dNetProceed = Math.Abs(.SCNetProceed)
                            .WSSettledValue = Math.Abs(.WSSettledValue)
                            dGrossProceed = Math.Abs(.SCGrossProceed)
                            ' Negative accrued interest minus the released last market value
                            ' (itself negative); it is booked as transaction income.
                            dExpense1 = -Math.Abs(v_dSCAccInterest) - Math.Round(dLastMV, 2, MidpointRounding.AwayFromZero)
                            ' FX difference between cost converted at today's rate and booked FC
                            ' cost. Example: −204,000 / 3.8 + 54,400 = 715.79.
                            dOthersExpense = dCostSC / v_dExchgRate + Math.Abs(dCostFC)
                            ' TS skips this and computes its amount further down.
                            If .qTrnCode <> "TS" Then
                                If iSkipAmortAccre Then
                                    dExpense2 = 0
                                Else
                                    dExpense2 = ClsVal.GetAmortAccreAmt(iAmortMethod, v_iCycle, .qStockCode, dTranUnits, dCostSC, r_DRMst.PurchaseYTM, .ValueDate, r_DRMst.PurchaseDate, .MaturityDate, r_DRMst.BndCalc_c, v_iBndProcess)
                                End If
                            End If
                            ' Cost per unit of face below 1 keeps only non-positive amounts;
                            ' otherwise only non-negative ones are kept.
                            If Math.Abs(dCostSC) / Math.Abs(dTranUnits) < 1 Then
                                'Selling at premium / discount
                                If dExpense2 > 0 Then
                                    dExpense2 = 0
                                End If
                            Else
                                If dExpense2 < 0 Then
                                    dExpense2 = 0
                                End If
                            End If

                            ' TS: no released value, interest or income. The amount is cost
                            ' premium minus discounted-price premium at purchase yield. Example:
                            ' cost 204,000, units 200,000, price 101.2 gives 4,000 − 2,400 =
                            ' 1,600.
                            If .qTrnCode = "TS" Then
                                dLastMV = 0
                                dTrnAmortAccre = 0
                                dExpense1 = 0
                                Dim dPriceDisc As Double = ClsVal.GetPriceDisc(.ValueDate, .MaturityDate, v_DTBndSec(0).ExcelBasis, r_DRMst.PurchaseYTM)
                                dPrice = Math.Round(dPriceDisc * dTranUnits / 100, 2, MidpointRounding.AwayFromZero)
                                dExpense2 = Math.Round(Math.Abs(dCostSC) - Math.Abs(dTranUnits) - (Math.Abs(dPrice) - Math.Abs(dTranUnits)), 2, MidpointRounding.AwayFromZero)
                            End If

                            dExpense2 = Math.Round(dExpense2 / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                            ' Gain is the negated, rounded sum of proceeds and the signed cost,
                            ' expense, released-value and FX parts. TranProceed is used, or net
                            ' proceeds when TranProceed is zero. dTrnGain starts at 0, so this is
                            ' a plain assignment.
                            dTrnGain += Math.Round(CDbl(IIf(.TranProceed = 0, dNetProceed, .TranProceed)) + dExpense3 + dCostFC + dLastMV + dExpense2 + dExpense1 + dOthersExpense, 2, MidpointRounding.AwayFromZero) * -1
                            ' Master PurchaseYTM is passed back, so the master yield stays the
                            ' same. dLastMV fills the pre-acquired/expense slot, and dPreAcqSC1
                            ' reduces master PreAcqSC.
                            TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, dLastMV, bSpValuation, dTrnGain, dExpense1, dTrnAmortAccre, r_DRMst.PurchaseYTM, dExpense2, dOthersExpense, v_dExchgRate, dPreAcqSC1, dExpense3, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                            If .qTrnCode = "BK" Then
                                r_DRTran.SCNetProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
                            End If
                        End If
                    ' Interest receipt: the base covers face plus ex-coupon face. The transaction
                    ' records that base and reverses the master's ExFaceValue.
                    Case "BI"
                        dBaseUnits = Math.Abs(r_DRMst.UnitFaceValue + r_DRMst.ExFaceValue)
                        r_DRTran.CummFV = dBaseUnits
                        r_DRTran.ExFaceValue = -r_DRMst.ExFaceValue
                        dTempUnits = r_DRMst.UnitFaceValue

                        ' With no interest supplied and a non-zero holding, a full LCD-to-NCD
                        ' coupon per 100 is scaled by the base. Example: 2.5 per 100 on 1,000,000
                        ' gives 25,000.
                        If v_dSCAccInterest = 0 And dBaseUnits <> 0 Then
                            dNetProceed = ClsVal.AccrInt(r_DRMst.NCD, r_DRMst.LCD, r_DRMst.NCD, v_DTBndSec(0).Coupon, v_DTBndSec(0).Frequency, v_DTBndSec(0).ExcelBasis, 0, 0, r_DRMst.MaturityDate, r_DRMst.LCD, v_DTBndSec(0).IssueDate) * dBaseUnits / 100
                        Else
                            dNetProceed = v_dSCAccInterest
                        End If
                        dGrossProceed = dNetProceed

                        ' Bond-specific row for this stock; its coupon is reset below for floating
                        ' types and saved by Update. Other bond types save it unchanged. Row 0
                        ' must exist.
                        Dim rxBoBondSpecificSdfAdapter As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                        Dim rxbondSpecificSdfdt As New dsSDFBond.aaBndSecurityPdfDataTable

                        rxbondSpecificSdfdt = rxBoBondSpecificSdfAdapter.GetDataByBndLink(r_DRTran.qStockCode)
                        Select Case v_DTBndSec(0).qBondType
                            ' Index-linked coupon scaled by index ratio. Example: coupon 2, index
                            ' 120, base 100 gives 2.4; the reset coupon is also written to
                            ' TranPrice.
                            Case "25"
                                Dim rxFreqAdapter As New dsSDFBondTableAdapters.aaBNDInflationIndexTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                                Dim ddFee As Nullable(Of Double)
                                Dim dFee As Double
                                ddFee = rxFreqAdapter.GetIndexValuebyHistoryDateIndexCode(r_DRTran.AccDate, v_DTBndSec(0).qIndexCode)
                                If ddFee Is Nothing Then
                                    Throw New Exception(r_DRTran.qStockCode & " Index Rate not found as at " & r_DRTran.AccDate)
                                End If
                                ddFee = rxFreqAdapter.GetIndexValuebyHistoryDateIndexCode(r_DRTran.AccDate, v_DTBndSec(0).qIndexCode)
                                dFee = CDbl(ddFee)
                                v_DTBndSec(0).Coupon = v_DTBndSec(0).Coupon * (dFee / v_DTBndSec(0).BaseIndexValue)
                                rxbondSpecificSdfdt(0).Coupon = v_DTBndSec(0).Coupon
                                r_DRTran.TranPrice = v_DTBndSec(0).Coupon
                            Case "26"
                                Dim rxFreqAdapter As New dsSDFRateRefTableAdapters.aaDORDAVIORateBenchmarkSdfTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                                Dim ddFee As Nullable(Of Double)
                                Dim dFee As Double
                                ddFee = rxFreqAdapter.GetRatebyDateBenchmarkCode(r_DRTran.AccDate, v_DTBndSec(0).qBenchmarkCode)
                                If ddFee Is Nothing Then
                                    Throw New Exception(r_DRTran.qStockCode & " BenchMark Rate not found as at " & r_DRTran.AccDate)
                                End If
                                ddFee = rxFreqAdapter.GetRatebyDateBenchmarkCode(r_DRTran.AccDate, v_DTBndSec(0).qBenchmarkCode)
                                dFee = CDbl(ddFee)
                                ' STANDARD gives benchmark plus spread, INVERSE gives coupon minus
                                ' benchmark, and other variation types leave the coupon unchanged.
                                If v_DTBndSec(0).CouponVariationType.ToUpper = "STANDARD" Then
                                    v_DTBndSec(0).Coupon = dFee + v_DTBndSec(0).Spread
                                ElseIf v_DTBndSec(0).CouponVariationType.ToUpper = "INVERSE" Then
                                    v_DTBndSec(0).Coupon = v_DTBndSec(0).Coupon - dFee
                                End If
                                rxbondSpecificSdfdt(0).Coupon = v_DTBndSec(0).Coupon
                                r_DRTran.TranPrice = v_DTBndSec(0).Coupon
                            Case "99"
                                Dim rxFreqAdapter As New dsSDFBondTableAdapters.aaBNDVariableRateSdfTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                                Dim ddFee As Nullable(Of Double)
                                ddFee = rxFreqAdapter.GetCashFlowRatebyDateStock(r_DRTran.AccDate, r_DRTran.qStockCode)
                                If ddFee Is Nothing Then
                                    Throw New Exception(r_DRTran.qStockCode & " Cash Flow Rate not found as at " & r_DRTran.AccDate)
                                End If
                                v_DTBndSec(0).Coupon = rxFreqAdapter.GetCashFlowRatebyDateStock(r_DRTran.AccDate, r_DRTran.qStockCode)
                                rxbondSpecificSdfdt(0).Coupon = v_DTBndSec(0).Coupon
                                r_DRTran.TranPrice = v_DTBndSec(0).Coupon
                        End Select
                        rxBoBondSpecificSdfAdapter.Update(rxbondSpecificSdfdt)

                        ' A receipt changes no cost.
                        dCostSC = 0
                        dCostFC = 0
                        ' A fully closed holding with non-negative PreAcqSC has nothing to
                        ' release. Otherwise last market value and pre-acquired interest are
                        ' reversed against this transaction's amounts. ClearingFee is read here
                        ' before TrnMstAccounting overwrites it.
                        If r_DRMst.UnitFaceValue + r_DRMst.ExFaceValue = 0 And r_DRMst.PreAcqSC >= 0 Then
                            dExpense1 = 0
                            dExpense2 = 0
                            dOthersExpense = 0
                        Else
                            dExpense1 = -r_DRMst.LastMarketValue + r_DRTran.TranPreAcq
                            dExpense2 = -r_DRMst.PreAcqSC + r_DRTran.ClearingFee
                            dOthersExpense = r_DRMst.LastMarketValue - Math.Round(r_DRMst.PreAcqSC / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                        End If

                        ' BI is skipped by the master accumulation in TrnMstAccounting, so master
                        ' changes for a receipt come only from the assignments after this call.
                        TrnMstAccounting(r_DRTran, r_DRMst, 0, dNetProceed, dGrossProceed, dCostSC, dCostFC, dExpense1, bSpValuation, dTrnGain, dTrnIncome, 0, 0, 0, dOthersExpense, v_dExchgRate, dExpense2, 0, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                        r_DRTran.TranProceed = r_DRTran.SCNetProceed / v_dExchgRate
                        r_DRMst.LCD = r_DRTran.LCD
                        r_DRMst.NCD = r_DRTran.NCD
                        ' Master last market value and pre-acquired interest survive only when
                        ' dExpense1 is positive.
                        r_DRMst.LastMarketValue = IIf(dExpense1 > 0, dExpense1, 0)
                        r_DRMst.PreAcqSC = Math.Round(CDec(IIf(dExpense1 > 0, Math.Abs(dExpense2), 0)), 2, MidpointRounding.AwayFromZero)
                        r_DRMst.ExFaceValue = 0
                        r_DRMst.KeyInDate = G_dtSysNow()
                        ' Requires a current WCF security context; without one this property
                        ' access fails.
                        r_DRMst.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    Case "BM", "TM", "QM"
                        ' Redemption amount, starting at face value.
                        Dim dTranInDiscountFC As Double = r_DRTran.UnitFaceValue
                        ' Index-linked redemption uses the index at LCD, or three months earlier
                        ' for the BRITISH convention. Example: face 1,000,000, index 125, base 100
                        ' gives 1,250,000.
                        If v_DTBndSec(0).qBondType = "25" Then ''Index linked Bond 
                            Dim dtTranInDiscountFC As Date
                            If v_DTBndSec(0).IndexCalcCode.ToUpper = "BRITISH" Then
                                dtTranInDiscountFC = DateAdd(DateInterval.Month, -3, r_DRMst.LCD)
                            Else
                                dtTranInDiscountFC = r_DRMst.LCD
                            End If

                            Dim rxFreqAdapter As New dsSDFBondTableAdapters.aaBNDInflationIndexTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                            Dim dFee As Double
                            dFee = rxFreqAdapter.GetIndexValuebyHistoryDateIndexCode(dtTranInDiscountFC, v_DTBndSec(0).qIndexCode)
                            dTranInDiscountFC = r_DRTran.UnitFaceValue * (dFee / v_DTBndSec(0).BaseIndexValue)
                        End If


                        If v_DTBndSec(0).qBondType = "27" Then
                            ' Type 27 adds daily profit over the coupon period. Example: 92 days ×
                            ' 50 gives face + 4,600; zero daily profit uses the accrued interest
                            ' passed in instead.
                            dTranInDiscountFC = r_DRTran.UnitFaceValue + (DateDiff(DateInterval.Day, r_DRMst.LCD, r_DRMst.NCD) * r_DRMst.MaturityProfit)
                            If r_DRMst.MaturityProfit = 0 Then
                                dTranInDiscountFC = r_DRTran.UnitFaceValue + v_dSCAccInterest
                            End If
                        End If

                        ' Normal maturity removes the full cost and takes the redemption amount as
                        ' proceeds. For type 27, units are face only and the extra amount becomes
                        ' a negative expense.
                        If Not v_DTBndSec(0).SpecialValuation Then
                            dCostSC = Math.Abs(r_DRMst.CostSC) * -1
                            dCostFC = Math.Abs(r_DRMst.CostFC) * -1

                            dNetProceed = dTranInDiscountFC
                            dGrossProceed = dTranInDiscountFC

                            dTranUnits = dTranInDiscountFC * -1
                            If v_DTBndSec(0).qBondType = "27" Then
                                dTranUnits = r_DRTran.UnitFaceValue * -1
                                dExpense2 = (DateDiff(DateInterval.Day, r_DRMst.LCD, r_DRMst.NCD) * r_DRMst.MaturityProfit) * -1
                                If r_DRMst.MaturityProfit = 0 Then
                                    dExpense2 = v_dSCAccInterest * -1
                                End If
                            End If
                        Else
                            ' Special valuation scales cost and proceeds by the stored special
                            ' price per 100 for the business date.
                            Dim rxSpecialValN As New dsSDFBondTableAdapters.BoBndSpecialPricePdfTableAdapter With {.Connection = FendarenCommon.GetConnection()}
                            Dim dbSpecialVal As Nullable(Of Decimal)
                            Dim dRPSpecialVal As Double
                            dbSpecialVal = rxSpecialValN.GetFaceValuebyStockCodeCouponDate(r_DRTran.qStockCode, dtBizDate)
                            dRPSpecialVal = CDbl(dbSpecialVal)

                            dCostSC = Math.Abs(r_DRMst.CostSC) * dRPSpecialVal / 100 * -1
                            dCostFC = Math.Abs(r_DRMst.CostFC) * dRPSpecialVal / 100 * -1
                            dNetProceed = dTranInDiscountFC * dRPSpecialVal / 100

                            dGrossProceed = dNetProceed
                            dTranUnits = dTranInDiscountFC * -1
                        End If


                        ' FX difference on cost, as in sales.
                        dMstYTMBook = dCostSC / v_dExchgRate + Math.Abs(dCostFC)
                        ' Gain is cost minus units redeemed, in FC. Example: cost 1,020,000, units
                        ' 1,000,000, rate 1 gives 20,000.
                        dTrnGain = (Math.Abs(dCostSC) - Math.Abs(dTranUnits)) / v_dExchgRate

                        ' With the skip flag, the gain is booked as income instead.
                        If iSkipAmortAccre Then
                            dTrnIncome = dTrnGain
                            dTrnGain = 0
                        End If

                        ' Status E marks the position; value fields are cleared so that accounting
                        ' accumulates from zero.
                        With r_DRMst
                            .Status = "E"
                            .UnrealisedGainsExchg = 0
                            .UnrealisedGainsStock = 0
                            .AccruedInterest = 0
                            .AmortAccreation = 0
                            .Diminution = 0
                            .KeyInDate = G_dtSysNow()
                            .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        End With

                        ' Slots are remapped here: income goes as gain, dExpense2 as income, gain
                        ' as amortisation, and dMstYTMBook as FX.
                        TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, dPreAcqSC1, bSpValuation, dTrnIncome, dExpense2, dMstAccInt, dMstYTM, dTrnGain, dMstYTMBook, v_dExchgRate, dPreAcqSC1 / v_dExchgRate, 0, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)

                        ' Values left by accounting are cleared again, leaving the matured master
                        ' with no value.
                        With r_DRMst
                            .BookValue = 0
                            .BookValue1Int = 0
                            .MarketValueFC = 0
                            .MarketValueSC = 0
                            .RefMarketValueFC = 0
                            .LastMarketValue = 0
                            .UnrealisedGainsStock = 0
                            .UnrealisedGainsExchg = 0
                            .AccruedInterest = 0
                            .AmortAccreation = 0
                            .Diminution = 0
                            .ExFaceValue = 0
                        End With

                    Case "BX"
                        dTranUnits = Math.Abs(r_DRTran.UnitFaceValue) * -1
                        ' Cost is removed only while the master still has face.
                        If r_DRMst.UnitFaceValue = 0 Then
                            dCostSC = 0
                        Else
                            dCostSC = r_DRTran.CostSC * -1
                        End If
                        dCostFC = dCostSC / v_dExchgRate
                        dNetProceed = r_DRTran.SCNetProceed
                        dGrossProceed = r_DRTran.TranProceed
                        dLastMV = 0
                        ' Accrued interest in FC, negative.
                        dExpense1 = v_dSCAccInterest / v_dExchgRate * -1

                        ' dExpense2 and dOthersExpense still hold 0 here; they are only reset
                        ' after the gain is taken.
                        dTrnGain += Math.Round(CDbl(IIf(.TranProceed = 0, dNetProceed, .TranProceed)) + dExpense3 + dCostFC + dLastMV + dExpense2 + dExpense1 + dOthersExpense, 2, MidpointRounding.AwayFromZero) * -1
                        dTrnAmortAccre = 0
                        dOthersExpense = 0
                        dExpense2 = 0
                        dMstYTM = r_DRTran.TranYTM
                        ' With no units, market value is face × price / 100. Otherwise it is
                        ' scaled by the remaining face share plus net proceeds. Example: 1,000,000
                        ' × 0.6 + 390,000 = 990,000.
                        If r_DRTran.UnitFaceValue = 0 Then
                            r_DRMst.MarketValueSC = r_DRMst.UnitFaceValue * r_DRTran.TranPrice / 100
                        Else
                            r_DRMst.MarketValueSC = r_DRMst.MarketValueSC * ((r_DRMst.UnitFaceValue + dTranUnits) / r_DRMst.UnitFaceValue) - -1 * dNetProceed
                        End If
                        ' Accrued interest is reduced, and the result is never above zero.
                        r_DRMst.AccruedInterest = Math.Min(0, r_DRMst.AccruedInterest - dExpense1)
                        r_DRMst.PreAcqSC = 0
                        r_DRMst.LastMarketValue = 0
                        dGrossProceed = Math.Abs(r_DRTran.SCGrossProceed)
                        TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, dLastMV, bSpValuation, dTrnGain, dExpense1, dTrnAmortAccre, dMstYTM, dExpense2, dOthersExpense, v_dExchgRate, dLastMV / v_dExchgRate, 0, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)

                        With r_DRMst
                            .BookValue = 0
                            .BookValue1Int = 0
                            .AmortAccreation = 0
                        End With
                    ' Interest-due amounts are taken directly from the transaction row.
                    Case "BA" ' account for interest falling due
                        dTranUnits = r_DRTran.UnitFaceValue
                        dCostSC = r_DRTran.CostSC
                        dCostFC = dCostSC / v_dExchgRate
                        dNetProceed = r_DRTran.SCNetProceed
                        dGrossProceed = r_DRTran.TranProceed
                        dLastMV = r_DRTran.TranPreAcq / v_dExchgRate
                        dExpense1 = Math.Abs(r_DRTran.TranIncome) * -1
                        dOthersExpense = r_DRTran.TranFXGnL
                        dExpense2 = r_DRTran.TranAmortAccre
                        dTrnGain = Math.Round(CDbl(IIf(.TranProceed = 0, dNetProceed, .TranProceed)) + dExpense3 + dCostFC + dLastMV + dExpense2 + dExpense1 + dOthersExpense, 2, MidpointRounding.AwayFromZero) * -1
                        ' A zero transaction yield leaves dMstYTM at 0.
                        If Not r_DRTran.TranYTM = 0 Then
                            dMstYTM = r_DRTran.TranYTM
                        End If
                        r_DRMst.AccruedInterest = Math.Min(0, r_DRMst.AccruedInterest - dExpense1)
                        dGrossProceed = Math.Abs(r_DRTran.SCGrossProceed)
                        TrnMstAccounting(r_DRTran, r_DRMst, dTranUnits, dNetProceed, dGrossProceed, dCostSC, dCostFC, dLastMV, bSpValuation, dTrnGain, dExpense1, dMstAccInt, dMstYTM, dExpense2, dOthersExpense, v_dExchgRate, r_DRTran.TranPreAcq, 0, v_iBndProcess, dTempUnits, iAmortMethod, r_bNewChecking, v_bRoll)
                    ' Only copies the investment type; no accounting call.
                    Case "BU" 'clean profit
                        r_DRMst.qInvType = r_DRTran.qInvType
                End Select
                bCalcValue = True
            End With
        End With

        Return bCalcValue
    End Function

    ''' <summary>
    ''' Unless v_bRoll is set, stores rounded arguments on the transaction row. Except for BI and
    ''' BE, it then accumulates transaction values into the master. Arguments are positional, and
    ''' callers reuse slots for different meanings.
    ''' </summary>
    Private Sub TrnMstAccounting(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow,
                              ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow,
                              ByVal v_dUnitFaceValue As Double,
                              ByVal v_dNetProceed As Double,
                              ByVal v_dGrossProceed As Double,
                              ByVal v_dCostSC As Double,
                              ByVal v_dCostFC As Double,
                              ByVal v_dExpenses As Double,
                              ByVal v_bSPCase As Boolean,
                              ByVal v_dTrnGain As Double,
                              ByVal v_dTrnIncome As Double,
                              ByVal v_dMstAccInt As Double,
                              ByVal v_dMstYTM As Double,
                              ByVal v_dTrnAmortAccre As Double,
                              ByVal v_dTranFXGain As Double,
                              ByVal v_dExchgRate As Double,
                              ByVal v_dPreAcqSC As Double,
                              ByVal v_dOtherExpenses As Double,
                              ByVal v_iBndProcess As Integer,
                              ByVal v_dBaseUnits As Double,
                              ByVal v_iAmortMethod As Integer,
                              ByVal v_bNewMst As Boolean, Optional ByVal v_bRoll As Boolean = False)
        ' Refers to the same row object as r_DRTran, so edits through either name affect both.
        Dim rxBndTran As DsProGenBo.BoDORDAVIOPositionTrnRow = r_DRTran
        'v_dOtherExpenses and float amort accured combined so will subtract v_dtramortaccure to obtain cost fixed amort both forward and backward
        If v_bRoll = False Then
            With rxBndTran
                .UnitFaceValue = Math.Round(CDec(v_dUnitFaceValue), 2, MidpointRounding.AwayFromZero)
                ' SC amounts are rounded to the settlement currency and then to 2 places.
                .CostSC = Math.Round(CDec(FendarenUtility.CurrencyRound(v_dCostSC, .SettCurrency)), 2, MidpointRounding.AwayFromZero)
                .CostFC = Math.Round(CDec(v_dCostFC), 2, MidpointRounding.AwayFromZero)
                ' Master CostFC accumulates from this field, not from CostFC.
                .TranBuyCapital = .CostFC
                .TranProceed = .TranProceed
                .SCNetProceed = Math.Round(CDec(FendarenUtility.CurrencyRound(v_dNetProceed, .SettCurrency)), 2, MidpointRounding.AwayFromZero)
                .WSSettledValue = Math.Round(.WSSettledValue, 2, MidpointRounding.AwayFromZero)
                ' Control amount is the negated net proceeds.
                .TranSCControl = -.SCNetProceed
                .SCGrossProceed = Math.Round(CDec(v_dGrossProceed), 2, MidpointRounding.AwayFromZero)
                .TranPreAcq = Math.Round(CDec(v_dExpenses), 2, MidpointRounding.AwayFromZero)
                .TranExpenses = Math.Round(CDec(v_dOtherExpenses), 2, MidpointRounding.AwayFromZero)
                .WSProfit = Math.Round(.WSProfit, 2, MidpointRounding.AwayFromZero)
                .TranGains = Math.Round(CDec(v_dTrnGain), 2, MidpointRounding.AwayFromZero)
                .TranIncome = Math.Round(CDec(v_dTrnIncome), 2, MidpointRounding.AwayFromZero)
                .TranAmortAccre = Math.Round(CDec(v_dTrnAmortAccre), 2, MidpointRounding.AwayFromZero)
                .TranFXGnL = Math.Round(CDec(v_dTranFXGain), 2, MidpointRounding.AwayFromZero)
                .BaseMasterUnits = Math.Round(CDec(v_dBaseUnits), 2, MidpointRounding.AwayFromZero)
                ' On a coupon-crossing trade, ExFaceValue moves by the negated units.
                If v_bSPCase Then
                    .ExFaceValue += -r_DRTran.UnitFaceValue
                End If
                .ZeroRatePriceOK = "Z"
                ' ClearingFee holds the pre-acquired interest amount from here on.
                .ClearingFee = Math.Round(CDec(FendarenUtility.CurrencyRound(v_dPreAcqSC, r_DRTran.SettCurrency)), 2, MidpointRounding.AwayFromZero)
                ' Sales and maturities move the trade yield and parcel into the Sell fields and
                ' take the master's yield and parcel.
                If .qTrnCode = "BS" Or .qTrnCode = "TS" Or .qTrnCode = "BK" Or .qTrnCode = "BM" Or .qTrnCode = "TM" Then
                    .SellYTM = .TranYTM
                    .SellParcelID = .ParcelID
                    .TranYTM = r_DRMst.PurchaseYTM
                    .ParcelID = r_DRMst.ParcelID
                End If

                ' Defaults to 1; the parcel method with an amortisation method other than 5 uses
                ' the transaction yield.
                .AmortYTM = 1
                If v_iBndProcess = 0 And Not r_DRTran.qTranMethod = 5 Then 'interest seg method
                    .ParcelAveFlag = "Parcel"
                    If Not v_iAmortMethod = 5 Then 'Straight Line Method
                        .AmortYTM = .TranYTM
                    End If
                Else
                    .ParcelAveFlag = "Ave"
                End If

                ' A new master takes the value date as purchase date; an existing one supplies
                ' purchase and maturity dates.
                If v_bNewMst Then
                    .PurchaseDate = r_DRTran.ValueDate
                Else
                    .PurchaseDate = r_DRMst.PurchaseDate
                    .MaturityDate = r_DRMst.MaturityDate
                End If

                If .qTrnCode = "BI" Then
                    .CapProcDate = r_DRMst.LCD
                End If
            End With
        End If
        '************************************************
        'Common Accounting for all Transaction
        '************************************************
        With rxBndTran
            ' Both BI and BE skip accumulation into the master row.
            If .qTrnCode <> "BI" And .qTrnCode <> "BE" Then
                With r_DRMst
                    .UnitFaceValue += r_DRTran.UnitFaceValue
                    .CostSC += r_DRTran.CostSC
                    .CostFC += r_DRTran.TranBuyCapital
                    '==========================================
                    .MarketValueSC += -FendarenUtility.CurrencyRound(v_dNetProceed, r_DRTran.SettCurrency)
                    .MarketValueFC = Math.Round(.MarketValueSC / CDec(v_dExchgRate), 2, MidpointRounding.AwayFromZero)
                    .RefMarketValueFC = .MarketValueFC
                    .TestValue = .MarketValueFC
                    ' BP under process 0 takes the transaction yield; otherwise the caller's
                    ' master yield is used.
                    If r_DRTran.qTrnCode = "BP" And v_iBndProcess = 0 Then
                        .PurchaseYTM = r_DRTran.TranYTM
                    Else
                        .PurchaseYTM = v_dMstYTM
                    End If
                    .ValueYTM = v_dMstYTM
                    .AccruedInterest += CDec(v_dMstAccInt)
                    .AmortAccreation += CDec(v_dTrnAmortAccre)
                    .PreAcqSC += Math.Round(CDec(FendarenUtility.CurrencyRound(v_dPreAcqSC, r_DRTran.SettCurrency)), 2, MidpointRounding.AwayFromZero)
                    .LastMarketValue += Math.Round(CDec(v_dExpenses), 2, MidpointRounding.AwayFromZero)
                    .BookValue += r_DRTran.CostFC
                    ' Book value plus accrued interest, after both were updated above.
                    .BookValue1Int = .BookValue + .AccruedInterest
                    '============== SP Case ==========================
                    If v_bSPCase Then
                        .ExFaceValue += -r_DRTran.UnitFaceValue
                    End If

                    ' A write-off with positive FC market value adds the shortfall against cost to
                    ' Diminution.
                    If r_DRTran.qTrnCode = "BX" And .MarketValueFC > 0 Then
                        .Diminution += .MarketValueFC - .CostFC
                    End If
                    '============== End SPC =======================

                End With
            End If
        End With
    End Sub

    ''' <summary>
    ''' Prepares accrued interest, smoothing constant and yield for parcel purchases through ByRef
    ''' arguments. Only BP and TP change anything beyond the yield.
    ''' </summary>
    Private Sub PurchaseCalcParcel(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow,
                                  ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow,
                                   ByVal v_dAccInterest As Double, ByVal v_dtPurchaseDate As Date,
                                   ByRef r_dCostSC As Double,
                                   ByVal v_dFaceValue As Double,
                                   ByVal v_dtNCD As Date,
                                   ByRef r_dMstAccInt As Double,
                                   ByRef r_dMstYtm As Double,
                                   ByRef r_bSPCase As Boolean)
        With r_DRTran
            Select Case .qTrnCode
                Case "BP"
                    r_dMstAccInt = Math.Round(v_dAccInterest, 2, MidpointRounding.AwayFromZero)
                    ' New constant from face, cost and yield with zero prior amortisation. The
                    ' crossing flag here compares TradeDate, not AccDate.
                    r_DRMst.BndCalc_c = ClsVal.GetC_SmoothYTM(v_dFaceValue, r_dCostSC, r_DRTran.TranYTM, v_dtPurchaseDate, r_DRTran.MaturityDate, 0)
                    If .TradeDate < v_dtNCD And .ValueDate >= v_dtNCD Then
                        r_bSPCase = True
                    End If
                Case "TP"
                    ' TP has no smoothing constant or accrued interest, and its cost becomes the
                    ' absolute net proceeds.
                    r_DRMst.BndCalc_c = 0
                    r_dCostSC = Math.Abs(.SCNetProceed)
                    r_dMstAccInt = 0
            End Select
            ' Every code leaves the caller's yield equal to the transaction yield.
            r_dMstYtm = .TranYTM
        End With

    End Sub


End Class
End Namespace
