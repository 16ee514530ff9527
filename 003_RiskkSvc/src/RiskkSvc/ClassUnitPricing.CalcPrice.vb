' Computes one valuation's unit prices for a fund inside ClassUnitPricing, working entirely
' through the class's shared Var* fields instead of parameters or a return value. CalcPrice builds
' asset totals in stages (VarGAV, VarGAVx, their before-distribution variants and the matching NAV
' values), calling GetFee with the current base before each sum of fee fields and CalcTax before
' each tax-inclusive sum. CalcPerfFee runs early for unit creation methods B and D and later for
' A, while VarUPMethod 2 and 4 go through the MC capital and ExecMCFund steps. It ends by dividing
' NAV by units, rounding, applying overrides, the initial offer price, the sell spread and the
' price change.
#Region "Imports"

Imports System.Data.SqlClient
Imports ValmeLor
Imports ValmeLor.ValmeLor

Imports MDIO.MICACS.SOAP.FundLevelMICA
Imports RiskkSvc.SoapMica
#End Region

Namespace RiskkSvc
    Partial Public Class ClassUnitPricing
        Implements IDisposable

#Region "Declarations (CalcPrice)"

        ''' <summary>
        ''' Reads and overwrites many class fields, so callers must load the brought-forward values,
        ''' today's transactions, settings and overrides first. Afterwards VarPrBuyPrice,
        ''' VarPrSellPrice, VarPrValPrice, VarPrValPriceB4Dist and VarPrPriceChange hold the
        ''' results.
        ''' </summary>
        Private Sub CalcPrice()

            ' These locals only matter when VarUPMethod is 4: they are passed to ExecMCFund and
            ' read back at the end to replace the fee fields and rebuild VarNAVx. Otherwise they
            ' keep the VB default of 0.
            Dim VarMngFee, VarTrusteeFee, VarLicensesFees, dblCASHxPR, dblINC2xPR, dblREFUNDxPR, VarPerfFee, dblOVRPUBxPR, VarGSTMngFee, VarGSTTrusteeFee, VarGSTLicensesFees, dblMngFeeCashBackPERTotx, dblTrusteeFeeCashBackPERTotx, dblLicensesFeeCashBackPERTotx, VarGSTPerfFee, dblPerfFeeCashBackPER, VarMCDist, VarPerfFeeC, dblCustodianFeeCashBackPERTotx, VarGSTPerfFeeC, dblGSTPerfFeeCashBackPER As Double
            Dim VarTaxIncrement As Integer = 0
            Dim VarDist As Double = 0
            Dim VarPriceMidYearImp As Boolean = False

            ' VarTaxIncrement switches where today's tax lands. With 1, tax goes into the
            ' VarGAVx/VarGAV sums and the (1 - VarTaxIncrement) terms in the NAV sums are 0. With
            ' 0 it is the reverse. For example, with VarTaxIncToday = -50 and increment 1, VarGAVx
            ' gets -50 and the NAV sums add -50 * 0 = 0.
            If VarUPAUMFeeAfterTax = True Then VarTaxIncrement = 1 Else VarTaxIncrement = 0 'Apply after tax by default, unless specified otherwise
            VarDist = GetDistAmount(VarFundCode, VarValDate, VarLstValDate)
            ' Outside method C the override distribution becomes VarFeeDistribution here. Method C
            ' instead derives it near the end through GetDistribution.
            If VarSetUnitCreationMethod <> "C" Then
                VarFeeDistribution = VarOvrDistributionToday 'For comparison tab only
            End If

            ' The distribution is folded into VarGAV before the first GetFee and CalcTax, so both
            ' work on the distribution-inclusive base.
            VarGAV = VarGAV + VarFeeDistribution
            GetFee(VarGAV)
            CalcTax()

            ' VarGAVx adds the non-AUM fees, their GST and, when VarTaxIncrement is 1, today's tax
            ' onto VarGAV. The AUM-based management, trustee and licence fees are kept out here
            ' and added in the NAV sums.
            VarGAVx = VarGAV _
                + VarFeeAuditorFee _
                + VarFeeBrokerageFee _
                + (VarTaxIncToday * VarTaxIncrement) _
                + (VarTaxDefToday * VarTaxIncrement) _
                + VarFeeCustodianFee _
                + VarFeeOthCharges1 _
                + VarFeeOthCharges2 _
                + VarFeeGSTRevCharge _
                + VarFeeGSTBrokerageFee _
                + VarFeeGSTCustodianFee _
                + VarFeeGSTAuditorFee _
                + VarFeeGSTOthCharges1 _
                + VarFeeGSTOthCharges2

            ' Removes the VarFeeDistribution added at the start and adds VarDist from
            ' GetDistAmount, giving the before-distribution base. GetFee is then called on that
            ' base before its NAV sum reads the fee fields.
            VarGAVxB4Dist = VarGAVx + VarDist - VarFeeDistribution
            GetFee(VarGAVxB4Dist)
            VarNAVxB4Dist = VarGAVxB4Dist _
                + (VarTaxIncToday * (1 - VarTaxIncrement)) _
                + (VarTaxDefToday * (1 - VarTaxIncrement)) _
                + VarFeeMngFee _
                + VarFeeMngRebate _
                + VarFeeTrusteeFee _
                + VarFeeLicensesFees _
                + VarFeeGSTMngFee _
                + VarFeeGSTTrusteeFee _
                + VarFeeGSTLicensesFees

            'NAVx = Gross Asset Value (before fees incl tax accrued for clients)
            Dim var_dtEndInitOffPeriodBeforeTran As Date = GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")

            'NAVx = Gross Asset Value (before fees incl tax accrued for clients)
            If (VarSetUnitCreationMethod = "B" Or VarSetUnitCreationMethod = "D") And VarUPMethod <> 4 Then
                ' During the initial offer period the gross price for the performance fee is
                ' pinned to the fund's initial offer price, and VarHWM starts from that same
                ' price.
                If VarValDate <= var_dtEndInitOffPeriodBeforeTran And VarUPMethod <> 4 Then
                    VarPrGrossPerfFeePrice = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                    VarHWM = VarPrGrossPerfFeePrice
                Else
                    ' Seeds a zero VarHWM with the initial offer price on the first valuation
                    ' after the offer period ends, that is when the last valuation date is still
                    ' inside the period and today is past it.
                    If VarHWM = 0 And VarValDate > var_dtEndInitOffPeriodBeforeTran And VarLstValDate <= var_dtEndInitOffPeriodBeforeTran Then
                        VarHWM = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                    End If

                    ' Loads brought-forward units for VarUPMethod 2 when they are still zero, so
                    ' the division below has a divisor.
                    If VarBFTotalUnitsBF = 0 And VarUPMethod = 2 Then
                        GetMCCurBFTotalUnits() 'MC Calc Part Marker - Total units calc before (This may be redundant)
                    End If
                    ' IIf evaluates all its arguments, so the division runs even when
                    ' VarBFTotalUnitsBF is 0. With Double this yields infinity or NaN, not an
                    ' error, and the outer IIf then keeps the previous VarPrGrossPerfFeePrice.
                    ' Method E2 uses VarGAVxB4Dist; every other method uses VarNAVxB4Dist less
                    ' VarNAVAdj. VarNAVAdj still holds its value from before this call, because it
                    ' is only recomputed after CalcPerfFee.
                    VarPrGrossPerfFeePrice = IIf(VarBFTotalUnitsBF <> 0, IIf(VarSetPerFeeCalcMethod = "E2", VarGAVxB4Dist, VarNAVxB4Dist - VarNAVAdj) / VarBFTotalUnitsBF, VarPrGrossPerfFeePrice)

                    If VarUPRndGrossPerfFeePrice = True Then
                        ' Uses the same rounding rule as the published price, scaled by 10 ^
                        ' VarSetPubPriceRnding. At 4 places, 1.23456 gives 1.2346 for RoundUp and
                        ' Nearest, and 1.2345 for RoundDown and Truncate. For -1.23456, RoundDown
                        ' gives -1.2346 but Truncate gives -1.2345. Unknown settings fall back to
                        ' Nearest, with midpoints rounded away from zero.
                        Select Case VarSetPublishRnd
                            Case "RoundUp"
                                VarPrGrossPerfFeePrice = CDec(Math.Ceiling(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case "RoundDown"
                                VarPrGrossPerfFeePrice = CDec(Math.Floor(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case "Nearest"
                                VarPrGrossPerfFeePrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                            Case "Truncate"
                                VarPrGrossPerfFeePrice = CDec(Math.Truncate(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case Else
                                VarPrGrossPerfFeePrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                        End Select
                    End If

                End If

                ' For method A the high-water mark is lifted to the brought-forward gross price
                ' when that is higher, so a past peak is not lost.
                If VarSetPerFeeCalcMethod = "A" Then 'Highest initial price or HWM by default IF CalcMthd = A
                    If VarBFPrGrossPerfFeePrice > VarHWM Then VarHWM = VarBFPrGrossPerfFeePrice
                End If

                ' First performance fee pass for methods B and D, on brought-forward units and
                ' VarNAVxB4Dist less VarNAVAdj. The fee outputs passed here are VarFeePerfFee,
                ' VarFeeGSTPerfFee and their C counterparts, which are later added into VarGAVx
                ' and the prices.
                CalcPerfFee(VarFundCode, VarFundCode, VarPrGrossPerfFeePrice, VarHWM, VarSetPerfFeeRate, VarSetHurdleRate, VarBFTotalUnitsBF, VarOvrPerfFee, VarGSTFlagPerfFee, 1, VarNAVxB4Dist - VarNAVAdj, VarFeePerfFee, VarFeeGSTPerfFee, VarFeePerfFeeC, VarFeeGSTPerfFeeC, VarOvrPerfFeeC, VarGSTFlagPerfFeeC, VarInUnitsRedeem, VarSetPubPriceRnding, VarSetPublishRnd, VarGAV, VarHWMDate)
            End If

            'NAVAdj bcos of init + illiquid
            If (VarBFNAVBF + VarInDollarCreated + VarInDollarReInvest + VarInDollarRedeem + VarInDollarBonus + VarInDollarEqualCredit + VarInDollarContRedeem = 0 Or
                VarSetUnitCreationMethod <> "D" Or VarAccruedVal = 0) Then
                ' No adjustment is applied unless the method is D and VarAccruedVal is nonzero.
                ' The check also skips the case where brought-forward NAV plus today's dollar
                ' transactions sum to 0, which would otherwise be the divisor below.
                VarNAVAdj = 0
            Else
                Dim dblAdjGAVxToNAVx As Double = 0
                dblAdjGAVxToNAVx = VarGAVx - VarBFNAVBF 'normally accrued amt incl +ve or negative profit
                ' Applies to the accrued amount the share of the fund that came from today's
                ' transactions. Example: VarBFNAVBF 1000 and transactions 500 give 1 - 1000/1500 =
                ' 0.3333. With VarGAVx - VarBFNAVBF = 60, VarNAVAdj = 20.00, rounded to 2 places
                ' away from zero.
                VarNAVAdj = Math.Round((1 - (VarBFNAVBF / (VarBFNAVBF + VarInDollarCreated + VarInDollarReInvest + VarInDollarRedeem + VarInDollarBonus + VarInDollarEqualCredit + VarInDollarContRedeem))) * dblAdjGAVxToNAVx, 2, MidpointRounding.AwayFromZero)
            End If

            ' When the performance fee counts toward AUM fees, it is added to all three bases
            ' before GetFee runs again below, so the percentage fees are taken on the
            ' fee-inclusive amount.
            If VarUPPerFeeInAUMFeeCalc = True Then
                VarGAVx = VarGAVx + VarFeePerfFee + VarFeeGSTPerfFee 'not include VAT bcos VAT is static
                VarGAVxB4Dist = VarGAVxB4Dist + VarFeePerfFee + VarFeeGSTPerfFee 'not include VAT bcos VAT is static
                VarGAV = VarGAV + VarFeePerfFee + VarFeeGSTPerfFee 'not include VAT bcos VAT is Static 'Add Perf fee in before %age fees calc in AUM Method
            End If

            ' The before-distribution NAV is rebuilt with fee fields read right after
            ' GetFee(VarGAVxB4Dist). GetFee(VarGAVx) follows, so the VarTotNn sum reads fields
            ' after that second call. Swapping the calls changes which base each sum sees.
            GetFee(VarGAVxB4Dist)
            VarNAVxB4Dist = VarGAVxB4Dist _
                + (VarTaxIncToday * (1 - VarTaxIncrement)) _
                + (VarTaxDefToday * (1 - VarTaxIncrement)) _
                + VarFeeMngFee _
                + VarFeeMngRebate _
                + VarFeeTrusteeFee _
                + VarFeeLicensesFees _
                + VarFeeGSTMngFee _
                + VarFeeGSTTrusteeFee _
                + VarFeeGSTLicensesFees
            GetFee(VarGAVx)

            VarTotNn = VarFeeMngFee _
                + VarFeeMngRebate _
                + VarFeeTrusteeFee _
                + VarFeeLicensesFees _
                + VarFeeGSTMngFee _
                + VarFeeGSTTrusteeFee _
                + VarFeeGSTLicensesFees

            VarNAVx = VarGAVx + VarTotNn + (VarTaxIncToday * (1 - VarTaxIncrement)) + (VarTaxDefToday * (1 - VarTaxIncrement))
            ' Gains are the move from brought-forward NAV plus the non-AUM fees and both taxes.
            ' The taxes here are taken in full, whatever VarTaxIncrement is.
            VarTotGains = VarGAV - VarBFNAVBF +
                VarFeeAuditorFee + VarFeeGSTAuditorFee +
                VarFeeCustodianFee + VarFeeGSTCustodianFee +
                VarFeeBrokerageFee + VarFeeGSTBrokerageFee +
                VarFeeOthCharges1 + VarFeeGSTOthCharges1 +
                VarFeeOthCharges2 + VarFeeGSTOthCharges2 +
                VarFeeGSTRevCharge +
                VarTaxIncToday + VarTaxDefToday

            ' VarPrPriceTest and the capital calculation depend on VarUPMethod: 2 divides
            ' unrounded, 4 defers to ExecMCFund, and every other value rounds to the published
            ' places.
            Select Case VarUPMethod
                Case 2 'For Fixed Rate Fund
                    If VarValDate <= var_dtEndInitOffPeriodBeforeTran Then
                        VarPrPriceTest = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                    Else
                        ' Divides by brought-forward units. When those units are 0, or NAVx ex
                        ' performance fee is negative with zero units, the NaN or infinity is
                        ' replaced with 0.
                        If VarBFTotalUnitsBF = 0 Then GetMCCurBFTotalUnits() 'MC Calc Part Marker - Total units calc before (This may be redundant)
                        VarPrPriceTest = (VarNAVx + VarFeePerfFee + VarFeeGSTPerfFee - VarNAVAdj) / VarBFTotalUnitsBF
                        If (Double.IsNaN(VarPrPriceTest) Or Double.IsInfinity(VarPrPriceTest)) Then VarPrPriceTest = 0 'for NAVx ex perf fee can be negative, unit being zero

                    End If

                    CalcMCCurCapital() 'MC Calc Part Marker - Capital calc before

                Case 4
                    ' For method A the MC capital is computed before ExecMCFund; for any other
                    ' creation method it is computed after ExecMCFund returns.
                    If VarSetUnitCreationMethod = "A" Then CalcMCCurCapital() 'MC Calc Part Marker - Capital calc before

                    ExecMCFund(VarValDate, VarLstValDate, VarFundCode, False, VarMngFee, VarTrusteeFee, VarLicensesFees, dblCASHxPR, dblINC2xPR, dblREFUNDxPR, VarPerfFee, dblOVRPUBxPR, VarGSTMngFee, VarGSTTrusteeFee, VarGSTLicensesFees, dblMngFeeCashBackPERTotx, dblTrusteeFeeCashBackPERTotx, dblLicensesFeeCashBackPERTotx, VarGSTPerfFee, dblPerfFeeCashBackPER, VarMCDist, VarUnitRatio, VarPerfFeeC, dblCustodianFeeCashBackPERTotx, VarGSTPerfFeeC, dblGSTPerfFeeCashBackPER)

                    If VarSetUnitCreationMethod <> "A" Then CalcMCCurCapital() 'MC Calc Part Marker - Capital calc before

                Case Else
                    ' Always rounds to nearest, away from zero, whatever VarSetPublishRnd says.
                    ' Math.Round leaves infinity and NaN unchanged, so the check below still
                    ' catches zero units.
                    VarPrPriceTest = Math.Round(((VarNAVx + VarFeePerfFee + VarFeeGSTPerfFee - VarNAVAdj) / VarBFTotalUnitsBF), VarSetPubPriceRnding, MidpointRounding.AwayFromZero)

                    If (Double.IsNaN(VarPrPriceTest) Or Double.IsInfinity(VarPrPriceTest)) Then VarPrPriceTest = 0

                    'Find Initial Offer Date
                    If VarValDate <= var_dtEndInitOffPeriodBeforeTran Then VarPrPriceTest = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")

                    ' In a single-line If, both statements after Then are conditional, so a
                    ' nonzero override buy price replaces VarPrPriceTest before CalcCapital. The
                    ' first argument is False on every path here.
                    If VarOvrBuyPrice <> 0 Then VarPrPriceTest = VarOvrBuyPrice : VarPriceMidYearImp = False
                    CalcCapital(VarPriceMidYearImp, False)
            End Select

            If (VarSetUnitCreationMethod = "B" Or VarSetUnitCreationMethod = "D") And VarUPMethod <> 4 Then
                Dim dummy11 As Double = 0, dummy12 As Double = 0
                ' Second performance fee pass on VarNAVx less VarNAVAdj. Throwaway locals take the
                ' two slots that held VarFeePerfFee and VarFeeGSTPerfFee in the first pass, so
                ' those fields cannot be written through these arguments; only the C outputs are
                ' passed by field.
                CalcPerfFee(VarFundCode, VarFundCode, VarPrGrossPerfFeePrice, VarHWM, VarSetPerfFeeRate, VarSetHurdleRate, VarBFTotalUnitsBF, VarOvrPerfFee, VarGSTFlagPerfFee, 1, VarNAVx - VarNAVAdj, dummy11, dummy12, VarFeePerfFeeC, VarFeeGSTPerfFeeC, VarOvrPerfFeeC, VarGSTFlagPerfFeeC, VarInUnitsRedeem, VarSetPubPriceRnding, VarSetPublishRnd, VarGAV, VarHWMDate)
            End If


            ' From here VarGAV includes every dollar transaction of the day, and the later NAV and
            ' price steps build on this post-transaction base.
            VarGAV = VarGAV + VarInDollarCreated + VarInDollarReInvest + VarInDollarRedeem + VarInDollarBonus + VarInDollarEqualCredit + VarInDollarContRedeem 'Include All Transactions
            ' Fees are recomputed on the post-transaction base only when AUM fees are charged in
            ' advance or the method is A. Otherwise the fee fields stay as earlier steps left
            ' them.
            If VarUPAUMFeeInAdvance = True Or VarSetUnitCreationMethod = "A" Then GetFee(VarGAV)
            Dim dblFeeAuditorFee, dblFeeCustodianFee, dblFeeBrokerageFee, dblFeeOthCharges1, dblFeeOthCharges2, dblFeeLicensesFees, dblFeeGSTRevCharge As Double

            ' These copies are taken before CalcTax and written back after the NAV sums.
            ' Custodian, auditor, brokerage and other charge fields therefore hold these values
            ' afterwards, whatever happens in between.
            dblFeeAuditorFee = VarFeeAuditorFee
            dblFeeCustodianFee = VarFeeCustodianFee
            dblFeeBrokerageFee = VarFeeBrokerageFee
            dblFeeOthCharges1 = VarFeeOthCharges1
            dblFeeOthCharges2 = VarFeeOthCharges2
            dblFeeLicensesFees = VarFeeLicensesFees
            dblFeeGSTRevCharge = VarFeeGSTRevCharge

            CalcTax()

            VarGAV = VarGAV +
                dblFeeAuditorFee +
                dblFeeBrokerageFee +
                (VarTaxIncToday * VarTaxIncrement) +
                (VarTaxDefToday * VarTaxIncrement) +
                dblFeeCustodianFee +
                VarFeeOthCharges1 +
                VarFeeOthCharges2 +
                dblFeeGSTRevCharge +
                VarFeeGSTBrokerageFee +
                VarFeeGSTCustodianFee +
                VarFeeGSTAuditorFee +
                VarFeeGSTOthCharges1 +
                VarFeeGSTOthCharges2

            ' Same before-distribution step as earlier: remove VarFeeDistribution and add VarDist.
            VarGAVB4Dist = VarGAV - VarFeeDistribution + VarDist

            ' In advance mode GetFee runs on the before-distribution base for VarNAVB4Dist, then
            ' again on VarGAV, so the fee fields read by VarTotNn below match VarGAV. The Else
            ' branch makes no GetFee call and uses the fee fields as they stand.
            If VarUPAUMFeeInAdvance = True Or VarSetUnitCreationMethod = "A" Then 'Fee B4 Dist in Advance
                GetFee(VarGAVB4Dist)
                VarNAVB4Dist = VarGAVB4Dist _
                    + (VarTaxIncToday * (1 - VarTaxIncrement)) _
                    + (VarTaxDefToday * (1 - VarTaxIncrement)) _
                    + VarFeeMngFee _
                    + VarFeeMngRebate _
                    + VarFeeTrusteeFee _
                    + VarFeeLicensesFees _
                    + VarFeeGSTMngFee _
                    + VarFeeGSTTrusteeFee _
                    + VarFeeGSTLicensesFees
                GetFee(VarGAV)
            Else
                VarNAVB4Dist = VarGAVB4Dist _
                    + (VarTaxIncToday * (1 - VarTaxIncrement)) _
                    + (VarTaxDefToday * (1 - VarTaxIncrement)) _
                    + VarFeeMngFee _
                    + VarFeeMngRebate _
                    + VarFeeTrusteeFee _
                    + VarFeeLicensesFees _
                    + VarFeeGSTMngFee _
                    + VarFeeGSTTrusteeFee _
                    + VarFeeGSTLicensesFees
            End If

            VarFeeCustodianFee = dblFeeCustodianFee
            VarFeeAuditorFee = dblFeeAuditorFee
            VarFeeBrokerageFee = dblFeeBrokerageFee
            VarFeeOthCharges1 = dblFeeOthCharges1
            VarFeeOthCharges2 = dblFeeOthCharges2

            ' For VarUPMethod 4 the fee fields are replaced by the values passed to ExecMCFund,
            ' and that call's distribution is added to both VarGAV and VarGAVx.
            If VarUPMethod = 4 Then
                VarFeeMngFee = VarMngFee
                VarFeeTrusteeFee = VarTrusteeFee
                VarFeeLicensesFees = VarLicensesFees
                VarFeePerfFee = VarPerfFee
                VarFeePerfFeeC = VarPerfFeeC
                VarFeeGSTMngFee = VarGSTMngFee
                VarFeeGSTTrusteeFee = VarGSTTrusteeFee
                VarFeeGSTLicensesFees = VarGSTLicensesFees
                VarFeeGSTPerfFee = VarGSTPerfFee
                VarFeeGSTPerfFeeC = VarGSTPerfFeeC
                VarFeeDistribution = VarMCDist
                VarGAV = VarGAV + VarFeeDistribution
                VarGAVx = VarGAVx + VarFeeDistribution
            End If

            VarTotNn = VarFeeMngFee _
                + VarFeeMngRebate _
                + VarFeeTrusteeFee _
                + VarFeeLicensesFees _
                + VarFeeGSTMngFee _
                + VarFeeGSTTrusteeFee _
                + VarFeeGSTLicensesFees

            ' Method C derives the distribution from today's fees and taxes through
            ' GetDistribution; a nonzero override wins. It is added to both VarNAV and VarNAVx;
            ' other methods leave VarNAV without it.
            If VarSetUnitCreationMethod = "C" Then
                VarFeeDistribution = GetDistribution(VarFundCode, VarValDate, VarLstValDate, VarFeeAuditorFee, VarFeeBrokerageFee, VarFeeCustodianFee, VarFeeMngFee, VarFeeMngRebate, VarTaxDefToday, VarTaxIncToday, VarFeeTrusteeFee, VarOvrDistributionToday, VarFeeOthCharges1, VarFeeOthCharges2, VarFeeLicensesFees, VarFeeGSTRevCharge, VarFeeGSTMngFee, VarFeeGSTTrusteeFee, VarFeeGSTAuditorFee, VarFeeGSTBrokerageFee, VarFeeGSTCustodianFee, VarFeeGSTOthCharges1, VarFeeGSTOthCharges2, VarFeeGSTLicensesFees)
                If VarOvrDistributionToday <> 0 Then VarFeeDistribution = VarOvrDistributionToday

                VarNAV = VarGAV + VarTotNn + (VarTaxIncToday * (1 - VarTaxIncrement)) + (VarTaxDefToday * (1 - VarTaxIncrement)) + VarFeeDistribution
                VarNAVx = VarNAVx + VarFeeDistribution
            Else
                VarNAV = VarGAV + VarTotNn + (VarTaxIncToday * (1 - VarTaxIncrement)) + (VarTaxDefToday * (1 - VarTaxIncrement))
            End If

            ' Units after today's unit movements, each added as signed. This is the divisor for
            ' methods A and C and for the method A gross performance fee price.
            VarPrTotalUnits = VarBFTotalUnitsBF + (VarInUnitsCreated + VarInUnitsReInvest + VarInUnitsRedeem + VarInUnitsBonus + VarInUnitsEqualCredit + VarInUnitsContRedeem)

            'Filter for Income Fund No Perf Fee
            If VarSetUnitCreationMethod = "A" And VarUPMethod <> 4 Then
                ' During the initial offer period the method A mark is set from the initial offer
                ' price and period end date. A nonzero override HWM or a date other than
                ' g_dtDefaultDate replaces them.
                If VarValDate <= var_dtEndInitOffPeriodBeforeTran And VarUPMethod <> 4 Then
                    VarPrGrossPerfFeePrice = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                    VarHWM = VarPrGrossPerfFeePrice
                    VarHWMDate = var_dtEndInitOffPeriodBeforeTran
                    If VarOvrHWM <> 0 Then VarHWM = VarOvrHWM
                    If VarOvrHWMDate <> g_dtDefaultDate Then VarHWMDate = VarOvrHWMDate
                Else
                    ' Method A prices the performance fee on post-transaction values divided by
                    ' total units. Zero units give NaN or infinity, which is reset to 0 before
                    ' rounding.
                    VarPrGrossPerfFeePrice = IIf(VarSetPerFeeCalcMethod = "E2", VarGAVB4Dist, VarNAVB4Dist) / VarPrTotalUnits
                    If Double.IsNaN(VarPrGrossPerfFeePrice) Or Double.IsInfinity(VarPrGrossPerfFeePrice) Then VarPrGrossPerfFeePrice = 0
                    If VarUPRndGrossPerfFeePrice = True Then
                        Select Case VarSetPublishRnd
                            Case "RoundUp"
                                VarPrGrossPerfFeePrice = CDec(Math.Ceiling(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case "RoundDown"
                                VarPrGrossPerfFeePrice = CDec(Math.Floor(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case "Nearest"
                                VarPrGrossPerfFeePrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                            Case "Truncate"
                                VarPrGrossPerfFeePrice = CDec(Math.Truncate(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                            Case Else
                                VarPrGrossPerfFeePrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrGrossPerfFeePrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                        End Select
                    End If

                End If
                ' Overrides are applied after the brought-forward comparison and the date reset,
                ' so a nonzero VarOvrHWM always takes precedence.
                If VarSetPerFeeCalcMethod = "A" Then 'Highest initial price or HWM by default IF CalcMthd = A
                    If VarBFPrGrossPerfFeePrice > VarHWM Then VarHWM = VarBFPrGrossPerfFeePrice
                    VarHWMDate = VarLstValDate
                    If VarOvrHWM <> 0 Then VarHWM = VarOvrHWM
                    If VarOvrHWMDate <> g_dtDefaultDate Then VarHWMDate = VarOvrHWMDate
                End If

                ' Method A performance fee, on total units and VarNAVB4Dist, writing the same four
                ' fee fields as the first B/D pass.
                CalcPerfFee(VarFundCode, VarFundCode, VarPrGrossPerfFeePrice, VarHWM, VarSetPerfFeeRate, VarSetHurdleRate, VarPrTotalUnits, VarOvrPerfFee, VarGSTFlagPerfFee, 1, VarNAVB4Dist, VarFeePerfFee, VarFeeGSTPerfFee, VarFeePerfFeeC, VarFeeGSTPerfFeeC, VarOvrPerfFeeC, VarGSTFlagPerfFeeC, VarInUnitsRedeem, VarSetPubPriceRnding, VarSetPublishRnd, VarGAV, VarHWMDate)

                ' Adds all four performance fee amounts to VarGAVx, then VarGAV, and calls GetFee
                ' after each so that VarNAVx and VarNAV are rebuilt on fee-inclusive bases.
                If VarUPPerFeeInAUMFeeCalc = True Then
                    VarGAVx = VarGAVx + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC
                    GetFee(VarGAVx) 'Recalc Fees with Perf Fee included in AUM Method
                    VarNAVx = VarGAVx + VarFeeMngFee + VarFeeMngRebate + VarFeeTrusteeFee + VarFeeLicensesFees + VarFeeGSTMngFee + VarFeeGSTTrusteeFee + VarFeeGSTLicensesFees
                    VarGAV = VarGAV + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC 'Add Perf fee in after %age fees calc in AUM Method
                    GetFee(VarGAV) 'Recalc Fees with Perf Fee included in AUM Method
                    VarNAV = VarGAV + VarFeeMngFee + VarFeeMngRebate + VarFeeTrusteeFee + VarFeeLicensesFees + VarFeeGSTMngFee + VarFeeGSTTrusteeFee + VarFeeGSTLicensesFees
                End If
            End If

            ' When the performance fee is not part of the AUM base, it is added straight to the
            ' NAV values. For methods other than A, the NAVx values take only the non-C amounts.
            ' When it is part of the base, only the C amounts are added, and only for methods
            ' other than A.
            If VarUPPerFeeInAUMFeeCalc = False Then
                VarNAV = VarNAV + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC 'Not Add Perf fee in after %age fees calc in AUM Method
                VarNAVB4Dist = VarNAVB4Dist + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC 'Not Add Perf fee in after %age fees calc in AUM Method
                If VarSetUnitCreationMethod = "A" Then
                    VarNAVx = VarNAVx + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC
                    VarNAVxB4Dist = VarNAVxB4Dist + VarFeePerfFee + VarFeeGSTPerfFee + VarFeePerfFeeC + VarFeeGSTPerfFeeC
                Else
                    VarNAVx = VarNAVx + VarFeePerfFee + VarFeeGSTPerfFee
                    VarNAVxB4Dist = VarNAVxB4Dist + VarFeePerfFee + VarFeeGSTPerfFee
                End If
            ElseIf VarSetUnitCreationMethod <> "A" Then 'Perf fee in Prev in AUM
                VarNAV = VarNAV + VarFeePerfFeeC + VarFeeGSTPerfFeeC 'Not Add Perf fee in after %age fees calc in AUM Method
                VarNAVB4Dist = VarNAVB4Dist + VarFeePerfFeeC + VarFeeGSTPerfFeeC 'Not Add Perf fee in after %age fees calc in AUM Method
            End If


            If VarUPMethod = 4 Then
                If VarSetUnitCreationMethod = "A" Then
                    ' VarUPMethod 4 replaces VarNAVx with VarGAVx plus the amounts from
                    ' ExecMCFund. Only method A also adds the GST performance fee and custodian
                    ' cash-back terms.
                    VarNAVx = VarGAVx + dblCASHxPR + VarFeeMngRebate + dblINC2xPR + dblREFUNDxPR + dblOVRPUBxPR + dblMngFeeCashBackPERTotx + dblTrusteeFeeCashBackPERTotx + dblLicensesFeeCashBackPERTotx + dblPerfFeeCashBackPER + dblGSTPerfFeeCashBackPER + dblCustodianFeeCashBackPERTotx
                Else
                    VarNAVx = VarGAVx + dblCASHxPR + VarFeeMngRebate + dblINC2xPR + dblREFUNDxPR + dblOVRPUBxPR + dblMngFeeCashBackPERTotx + dblTrusteeFeeCashBackPERTotx + dblLicensesFeeCashBackPERTotx + dblPerfFeeCashBackPER
                End If
            End If

            ' With no units at all every published price is zeroed instead of dividing.
            If VarPrTotalUnits = 0 Then
                VarPrBuyPrice = 0
                VarPrValPrice = 0
                VarPrValPriceB4Dist = 0
                VarPrPriceChangeCheck = 0
                VarPrGrossPerfFeePrice = 0
            Else
                ' Methods A and C divide post-transaction NAV by total units. B and D divide the
                ' NAVx values by brought-forward units. D also deducts VarNAVAdj and never lets
                ' the price fall below the initial offer price.
                Select Case VarSetUnitCreationMethod
                    Case "A"
                        VarPrValPrice = VarNAV / VarPrTotalUnits
                        VarPrValPriceB4Dist = VarNAVB4Dist / VarPrTotalUnits
                        VarPrBuyPrice = VarPrValPrice
                    Case "B"
                        VarPrValPrice = VarNAVx / VarBFTotalUnitsBF
                        VarPrValPriceB4Dist = VarNAVxB4Dist / VarBFTotalUnitsBF
                        VarPrBuyPrice = VarPrValPrice
                    Case "C"
                        VarPrValPrice = VarNAV / VarPrTotalUnits
                        VarPrValPriceB4Dist = VarNAVB4Dist / VarPrTotalUnits
                        VarPrBuyPrice = VarPrValPrice
                    Case "D"
                        Dim varInitOff As Double = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                        VarPrValPrice = (VarNAVx - VarNAVAdj) / VarBFTotalUnitsBF
                        If VarPrValPrice < varInitOff Then VarPrValPrice = varInitOff 'make sure valprice not below init
                        VarPrValPriceB4Dist = VarNAVxB4Dist / VarBFTotalUnitsBF
                        VarPrBuyPrice = VarPrValPrice
                End Select

                ' Rounds the buy price with the published rule, using the same scaling shown for
                ' the gross performance fee price.
                Select Case VarSetPublishRnd
                    Case "RoundUp"
                        VarPrBuyPrice = CDec(Math.Ceiling(ClassCommonLib.RndDecimal(VarPrBuyPrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case "RoundDown"
                        VarPrBuyPrice = CDec(Math.Floor(ClassCommonLib.RndDecimal(VarPrBuyPrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case "Nearest"
                        VarPrBuyPrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrBuyPrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                    Case "Truncate"
                        VarPrBuyPrice = CDec(Math.Truncate(ClassCommonLib.RndDecimal(VarPrBuyPrice) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case Else
                        VarPrBuyPrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrBuyPrice), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                End Select

                'Not Using These
                Dim VarExItem9, VarExItem10, VarExItem11 As Double 'For Backward Compatibility
                VarExItem9 = VarFXCashFXGains
                VarExItem10 = VarCheckTranPnL
                VarExItem11 = VarCheckUnrealisedGains

                ' VarPrPriceChangeCheck comes from GetProfitMovementCheck, and only when units are
                ' nonzero; with zero units it stays 0.
                VarPrPriceChangeCheck = GetProfitMovementCheck(VarFundCode, VarValDate, VarLstValDate)
            End If
            ' The override buy price is applied after rounding, so it is published exactly as
            ' given.
            If VarOvrBuyPrice <> 0 Then VarPrBuyPrice = VarOvrBuyPrice

            Dim DiffSellBuy As Double
            ' The sell price grosses up the buy price by the spread. With VarSetBuySellDiff 0.02
            ' and buy 1.0000, 1 / 0.98 = 1.0204 at 4 places, Nearest. A spread of exactly 1 gives
            ' a divisor of 0, so the sell price is set to 0 instead.
            DiffSellBuy = 1 - VarSetBuySellDiff

            If DiffSellBuy = 0 Then
                VarPrSellPrice = 0
            Else
                VarPrSellPrice = VarPrBuyPrice / DiffSellBuy
                Select Case VarSetPublishRnd
                    Case "RoundUp"
                        VarPrSellPrice = CDec(Math.Ceiling(ClassCommonLib.RndDecimal(VarPrBuyPrice / DiffSellBuy) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case "RoundDown"
                        VarPrSellPrice = CDec(Math.Floor(ClassCommonLib.RndDecimal(VarPrBuyPrice / DiffSellBuy) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case "Nearest"
                        VarPrSellPrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrBuyPrice / DiffSellBuy), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                    Case "Truncate"
                        VarPrSellPrice = CDec(Math.Truncate(ClassCommonLib.RndDecimal(VarPrBuyPrice / DiffSellBuy) * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                    Case Else
                        VarPrSellPrice = CDec(Math.Round(ClassCommonLib.RndDecimal(VarPrBuyPrice / DiffSellBuy), VarSetPubPriceRnding, MidpointRounding.AwayFromZero))
                End Select
            End If
            ' This runs after the overrides and rounding, so during the initial offer period all
            ' four prices equal the initial offer price, even when an override buy price is set.
            ' VarUPMethod 4 is exempt.
            If VarValDate <= var_dtEndInitOffPeriodBeforeTran And VarUPMethod <> 4 Then
                VarPrBuyPrice = GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")
                VarPrSellPrice = VarPrBuyPrice
                VarPrValPrice = VarPrBuyPrice
                VarPrValPriceB4Dist = VarPrBuyPrice
            End If

            ' The change is measured against the brought-forward valuation price rounded by the
            ' same rule, so rounding alone does not show as a price movement.
            Select Case VarSetPublishRnd
                Case "RoundUp"
                    VarPrPriceChange = VarPrBuyPrice - (Math.Ceiling(VarBFValPriceBF * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                Case "RoundDown"
                    VarPrPriceChange = VarPrBuyPrice - (Math.Floor(VarBFValPriceBF * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                Case "Nearest"
                    VarPrPriceChange = VarPrBuyPrice - Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero)
                Case "Truncate"
                    VarPrPriceChange = VarPrBuyPrice - (Math.Truncate(VarBFValPriceBF * (10 ^ VarSetPubPriceRnding)) / (10 ^ VarSetPubPriceRnding))
                Case Else
                    VarPrPriceChange = VarPrBuyPrice - Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero)
            End Select

            ' For VarUPMethod 4 the final VarNAV is handed to MCRHandleRoundingError as the last
            ' step, after all prices are set.
            If VarUPMethod = 4 Then
                Call MCRHandleRoundingError(VarValDate, VarFundCode, VarNAV)
            End If

        End Sub

#End Region

    End Class
End Namespace
