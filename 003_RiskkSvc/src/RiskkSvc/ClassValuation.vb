' Values fund holdings. It computes bond book values, premium and discount amortisation, coupon
' income, daily valuation returns, price and yield lookups, and the day-count and coupon-date
' helpers those figures need. The class keeps no instance state. Each method builds its own table
' adapter, points it at the shared connection and reads only the first row returned, so the
' methods can be called in any order. Bond pricing and accrual are delegated to stored procedures
' through GetBndPrice, GetSpBndPrice, AccrInt and GetLcdNcd. BndBookValue and GetAmortAccreAmt
' layer their term and method choices on top of those calls. Money results are rounded to two
' decimals with MidpointRounding.AwayFromZero.
Imports ValmeLor.ClassCommonLib
Imports System.Data.SqlClient
Imports ValmeLor

Namespace RiskkSvc
''' <summary>
''' Valuation formulas for fund holdings. Most methods read their inputs through typed table
''' adapters on FendarenCommon.GetConnection.
''' </summary>
Public Class ClassValuation
    ''' <summary>
    ''' Chooses one of three formulas and returns face value times a price per 100. Security term 0
    ''' uses a linear discount formula, a special-valuation flag uses GetSpBndPrice, and everything
    ''' else uses the stored-procedure price from GetBndPrice. Setting v_bPlusOne values the holding
    ''' one day later. Worked example for term 0 with basis 3 (365-day year), face 1,000,000, YTM
    ''' 0.05 and 73 days to maturity: 1 - 73 * 0.05 / 365 = 0.99, giving 990,000.00.
    ''' </summary>
    Public Function BndBookValue(ByVal v_iCycle As Integer,
                              ByVal v_sStockCode As String,
                              ByVal v_dtMaturityDate As Date,
                              ByVal v_dFaceValue As Double,
                              ByVal v_dPurchaseYTM As Double,
                              ByVal v_bPlusOne As Boolean,
                              Optional ByVal v_sdtValDate As Date = #12:00:00 AM#,
                              Optional bUseValDate As Boolean = False) As Double

        Dim dtAdp_pvaaBndSecurityWithBndTypePdf = New dsSDFBondTableAdapters.pvaaBndSecurityWithBndTypePdfTableAdapter
        Dim dtPvaaBndSecurityWithBndTypePdf As New dsSDFBond.pvaaBndSecurityWithBndTypePdfDataTable
        Dim iTerm, iBasis, iQBndType, iFreq As Integer
        Dim bSpVal As Boolean
        Dim dCoupon As Double
        Dim dtmValueDate As Date
        Dim dtLCD, dtNCD As Date
        Dim dtBaseDate As Date
        Dim dAI As Double
        Dim bIsZeroCouponBond As Boolean

        dtAdp_pvaaBndSecurityWithBndTypePdf.Connection = FendarenCommon.GetConnection
        ' The stock code is trimmed before the lookup, and only the first matching row supplies
        ' term, basis, special flag, bond type, frequency and coupon.
        dtPvaaBndSecurityWithBndTypePdf = dtAdp_pvaaBndSecurityWithBndTypePdf.GetDatabyBndStockCode(Trim(v_sStockCode.ToString))
        If dtPvaaBndSecurityWithBndTypePdf.Rows.Count <> 0 Then
            iTerm = dtPvaaBndSecurityWithBndTypePdf(0).Term
            iBasis = dtPvaaBndSecurityWithBndTypePdf(0).ExcelBasis
            bSpVal = dtPvaaBndSecurityWithBndTypePdf(0).SpecialValuation
            iQBndType = dtPvaaBndSecurityWithBndTypePdf(0).qBondType
            iFreq = dtPvaaBndSecurityWithBndTypePdf(0).Frequency
            dCoupon = dtPvaaBndSecurityWithBndTypePdf(0).Coupon
        Else
            ' A missing security raises an exception, so callers never mistake it for a real
            ' zero book value.
            Throw New InvalidOperationException(v_sStockCode + " does not exists in SDF")
            Exit Function
        End If

        ' This fixed base date is passed as the purchase-date argument to both pricing helpers
        ' further down.
        dtBaseDate = ConvertStrToDate("1-jan-1899")
        ' An omitted optional date equals Nothing, so it is replaced with the base date. The
        ' parameter only matters when bUseValDate is True.
        If v_sdtValDate = Nothing Then v_sdtValDate = ConvertStrToDate("1-jan-1899")
        ' By default the value date comes from GetBoBizDate for the given cycle, and the caller's
        ' v_sdtValDate is ignored.
        If bUseValDate = False Then
            dtmValueDate = GetBoBizDate(v_iCycle, 0)
        Else
            dtmValueDate = v_sdtValDate
        End If

        ' Term 0 counts days as the difference of OLE Automation dates. The year length comes from
        ' GetDayCount, so the basis decides whether a year is 360, 365 or actual days.
        If iTerm = 0 Then
            Dim dNoDays As Double
            dNoDays = v_dtMaturityDate.ToOADate - dtmValueDate.ToOADate
            If v_bPlusOne = False Then
                BndBookValue = Math.Round((1 - dNoDays * v_dPurchaseYTM / GetDayCount(dtmValueDate, iBasis)) * v_dFaceValue, 2, MidpointRounding.AwayFromZero)
            Else
                ' Subtracting one from the day count is the term-0 equivalent of the AddDays(1)
                ' used in the other branches.
                BndBookValue = Math.Round((1 - (dNoDays - 1) * v_dPurchaseYTM / GetDayCount(dtmValueDate, iBasis)) * v_dFaceValue, 2, MidpointRounding.AwayFromZero)
            End If
        Else
            ' GetSpBndPrice reads maturity, coupon, frequency and basis itself from the security
            ' view. The maturity date passed in here does not reach it.
            If bSpVal Then
                If v_bPlusOne = False Then
                    BndBookValue = Math.Round(GetSpBndPrice(v_sStockCode, dtmValueDate, v_dPurchaseYTM, False, 0, 0, 0, dtBaseDate) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                Else
                    BndBookValue = Math.Round(GetSpBndPrice(v_sStockCode, dtmValueDate.AddDays(1), v_dPurchaseYTM, False, 0, 0, 0, dtBaseDate) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                End If
            Else
                GetLcdNcd(dtmValueDate, v_dtMaturityDate, iFreq, dtLCD, dtNCD, False, v_dtMaturityDate, iBasis, 0, 0, 0)
                If iQBndType = 9 Then 'Zero Coupon Bond
                    If v_bPlusOne = False Then
                        ' For zero-coupon bonds the price is rounded to two decimals before
                        ' scaling. For example, a price of 97.456 on face 1,000,000 gives
                        ' 974,600.00 here, but 974,560.00 on the coupon-bond path below.
                        BndBookValue = Math.Round(Math.Round(GetBndPrice(dtmValueDate, v_dtMaturityDate, iFreq, iBasis, dCoupon, v_dPurchaseYTM, False, dtBaseDate), 2, MidpointRounding.AwayFromZero) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                    Else
                        BndBookValue = Math.Round(Math.Round(GetBndPrice(dtmValueDate.AddDays(1), v_dtMaturityDate, iFreq, iBasis, dCoupon, v_dPurchaseYTM, False, dtBaseDate), 2, MidpointRounding.AwayFromZero) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                    End If
                Else
                    If v_bPlusOne = False Then
                        BndBookValue = Math.Round(GetBndPrice(dtmValueDate, v_dtMaturityDate, iFreq, iBasis, dCoupon, v_dPurchaseYTM, False, dtBaseDate) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                    Else
                        BndBookValue = Math.Round(GetBndPrice(dtmValueDate.AddDays(1), v_dtMaturityDate, iFreq, iBasis, dCoupon, v_dPurchaseYTM, False, dtBaseDate) * v_dFaceValue / 100, 2, MidpointRounding.AwayFromZero)
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns the premium or discount recognised so far, signed as cost minus face, so premiums
    ''' are positive and discounts negative. Cost and face are taken as absolute values first.
    ''' Term-1 securities pick a formula by ValMethod, and other terms use the linear discount
    ''' price. For buys (v_iBndProcess 0), any result whose sign disagrees with the premium or
    ''' discount is forced to zero.
    ''' </summary>
    Public Function GetAmortAccreAmt(ByVal ValMethod As Integer, iCycle As Integer, ByVal strStockCode As String, ByVal dFaceValue As Double, ByVal dCost As Double, ByVal dOriPurchYTM As Double, ByVal dtmValueDate As Date, ByVal dtmPurchaseDate As Date, ByVal dtmMaturityDate As Date, ByVal dMst_C As Double, ByVal v_iBndProcess As Integer) As Double
        GetAmortAccreAmt = 0
        dCost = Math.Abs(dCost)
        dFaceValue = Math.Abs(dFaceValue)

        ' When cost equals face there is nothing to amortise or accrete, so every method yields
        ' zero.
        If dFaceValue = dCost Then
            GetAmortAccreAmt = 0
        Else
            ' On the maturity date the whole difference is recognised. For example, cost 1,020,000
            ' against face 1,000,000 gives 20,000.00.
            If dtmValueDate = dtmMaturityDate Then 'if maturity date
                GetAmortAccreAmt = Math.Round(dCost - dFaceValue, 2, MidpointRounding.AwayFromZero)
            Else
                Dim iTerm, iBasis As Integer
                ' Term and basis come from the security view through GetDesc keyed on stock code
                ' and are converted to Integer.
                iTerm = GetDesc("Term", "v_aaBndSecPdf", "qStockCode", strStockCode, "")
                iBasis = GetDesc("ExcelBasis", "v_aaBndSecPdf", "qStockCode", strStockCode, "")

                Dim dStraightcost As Double
                If iTerm = 1 Then
                    Select Case ValMethod
                        Case = 0 'BookValue
                            ' (cost - face) - (book - face) reduces to cost minus book value. The
                            ' book value comes from BndBookValue with bUseValDate True, so it is
                            ' priced at dtmValueDate. For example, cost 1,020,000 and book
                            ' 1,012,000 give 8,000.00.
                            GetAmortAccreAmt = Math.Round(dCost - dFaceValue - (Math.Abs(BndBookValue(iCycle, strStockCode, dtmMaturityDate, dFaceValue, dOriPurchYTM, False, dtmValueDate, True)) - dFaceValue), 2, MidpointRounding.AwayFromZero)
                        Case = 1 'StraightLine
                            ' Recognises the premium or discount in proportion to days held. For
                            ' example, a 20,000 premium held 90 of 360 days gives 5,000.00. The
                            ' purchase date must precede maturity because that day span is the
                            ' divisor.
                            GetAmortAccreAmt = Math.Round((dCost - dFaceValue) * DateDiff(DateInterval.Day, dtmPurchaseDate, dtmValueDate) / DateDiff(DateInterval.Day, dtmPurchaseDate, dtmMaturityDate), 2, MidpointRounding.AwayFromZero)
                        Case 2, 3 'SmoothYTM
                            ' Cost minus the smoothed book value. dMst_C is passed unchanged as
                            ' the dC constant of GetSmoothYTMBookValue. Values of ValMethod
                            ' outside 0 to 3 give zero.
                            GetAmortAccreAmt = Math.Round(dCost - Math.Round(GetSmoothYTMBookValue(dFaceValue, dCost, dOriPurchYTM, dtmValueDate, dtmMaturityDate, dMst_C), 2, MidpointRounding.AwayFromZero), 2, MidpointRounding.AwayFromZero)
                        Case Else
                            GetAmortAccreAmt = 0
                    End Select
                Else
                    ' Prices the bond per 100 with GetPriceDisc at the original purchase yield.
                    ' The result then reduces, as in the book-value method, to cost minus this
                    ' straight cost.
                    dStraightcost = Math.Abs(Math.Round(GetPriceDisc(dtmValueDate, dtmMaturityDate, iBasis, dOriPurchYTM) * dFaceValue / 100, 2, MidpointRounding.AwayFromZero))
                    GetAmortAccreAmt = Math.Round(dCost - dFaceValue - (dStraightcost - dFaceValue), 2, MidpointRounding.AwayFromZero)
                End If

                ' Only buys are clamped. A cost/face ratio below 1 (a discount) cannot give a
                ' positive amount, and a ratio of 1 or more cannot give a negative one. For
                ' example, cost 980,000 on face 1,000,000 with a computed +500 returns 0.
                If v_iBndProcess = 0 Then 'Bndbuy
                    If Math.Abs(dCost / dFaceValue) < 1 Then
                        If GetAmortAccreAmt > 0 Then
                            GetAmortAccreAmt = 0
                        End If
                    Else
                        If GetAmortAccreAmt < 0 Then
                            GetAmortAccreAmt = 0
                        End If
                    End If
                End If
            End If
        End If


    End Function

    ''' <summary>
    ''' Computes coupon income as proceeds minus the absolute pre-acquisition interest, and also
    ''' returns the proceeds through dSCProceed. Special-valuation bonds accrue on the unit face
    ''' only, using GetSpBndAI at the valuation date. Other bonds accrue the full LCD-to-NCD period
    ''' on unit plus ex face. For example, proceeds 25,000 and pre-acquisition interest -4,000 give
    ''' 21,000.00.
    ''' </summary>
    Public Function GetBIIncome(ByVal dtmValDate As Date, ByVal strStockCode As String, ByVal bSpVal As Boolean, ByVal dCoupon As Double, ByVal iFreq As Integer, ByVal iExcelBasis As Integer, ByVal dtmMatDate As Date, ByVal dtmLCD As Date, ByVal dtmNCD As Date, ByVal dUnitFaceValue As Double, ByVal dSCPreAcqInt As Double, ByVal dExFaceValue As Double, ByRef dSCProceed As Double) As Double
        GetBIIncome = 0
        If bSpVal = True Then
            dSCProceed = Math.Round(GetSpBndAI(strStockCode, dtmValDate, dtmLCD, dtmNCD, iFreq, iExcelBasis, dtmMatDate) * dUnitFaceValue / 100, 2, MidpointRounding.AwayFromZero)
            GetBIIncome = Math.Round(dSCProceed - Math.Abs(dSCPreAcqInt), 2, MidpointRounding.AwayFromZero)
        Else
            ' Passing dtmNCD as the valuation date makes AccrInt cover the whole coupon period
            ' rather than a partial one.
            dSCProceed = Math.Round(AccrInt(dtmNCD, dtmLCD, dtmNCD, dCoupon, iFreq, iExcelBasis, 0, 0, dtmMatDate, dtmLCD) * (dUnitFaceValue + dExFaceValue) / 100, 2, MidpointRounding.AwayFromZero)
            GetBIIncome = Math.Round(dSCProceed - Math.Abs(dSCPreAcqInt), 2, MidpointRounding.AwayFromZero)
        End If
    End Function
    ''' <summary>
    ''' Accrues interest for a special-valuation bond, using a coupon rate taken from the special
    ''' price table rather than the security's fixed coupon. The stored rate is scaled by iFreq /
    ''' 100 before accrual. For example, 2.5 with frequency 2 becomes 0.05.
    ''' </summary>
    Public Function GetSpBndAI(ByVal sBndSec As String,
                               ByVal valdate As Date,
                               ByVal dtmLCD As Date,
                               ByVal dtmNCD As Date,
                               ByVal iFreq As Integer,
                               ByVal iExcelBasis As Integer,
                               ByVal dtmMatDate As Date) As Double
        GetSpBndAI = 0
        Dim dCouponRate As Double
        Dim dtmCouponDate As Date
        Dim Z As Double
        Dim Basis As Integer
        Dim YTM As Double
        Dim MatDate As Date
        Dim LCD As Date

        ' Capping the valuation date at the next coupon date keeps the accrual from running past
        ' one full period.
        If valdate >= dtmNCD Then valdate = dtmNCD

        ' The lookup key is the first day of the last coupon month, so any day within that month
        ' finds the same special-price row.
        dtmCouponDate = DateSerial(Year(dtmLCD), Month(dtmLCD), 1)
        Dim dAdp_BoBndSpecialPrice As New dsSDFBondTableAdapters.BoBndSpecialPricePdfTableAdapter
        Dim pBoBndSpecialPricePdf As dsSDFBond.BoBndSpecialPricePdfDataTable
        dAdp_BoBndSpecialPrice.Connection = FendarenCommon.GetConnection
        pBoBndSpecialPricePdf = dAdp_BoBndSpecialPrice.GetDataBy2CouponDateNStock(dtmCouponDate, g_dtDefaultDate, sBndSec)
        ' Only the first row is read. An empty result raises an exception instead of yielding a
        ' zero rate.
        dCouponRate = pBoBndSpecialPricePdf(0).CouponRate

        ' The valuation date doubles as the purchase-date argument, and zero is passed for both
        ' ByRef outputs of AccrInt.
        GetSpBndAI = AccrInt(valdate, dtmLCD, dtmNCD, dCouponRate * iFreq / 100, iFreq, iExcelBasis, 0, 0, dtmMatDate, valdate)
    End Function
    ''' <summary>
    ''' Returns the later of the two dates, or dtmValueB when they are equal. Although both are
    ''' ByRef, neither is modified.
    ''' </summary>
    Public Function MaxDateVal(ByRef dtmValueA As Date, ByRef dtmValueB As Date) As Date
        If dtmValueA > dtmValueB Then MaxDateVal = dtmValueA
        If dtmValueB > dtmValueA Then MaxDateVal = dtmValueB
        If dtmValueB = dtmValueA Then MaxDateVal = dtmValueB
    End Function
    ''' <summary>
    ''' Splits one day's change in a position into income, realised gain, realised FX gain,
    ''' unrealised stock and exchange gains, and a valuation return. Previous balances come from the
    ''' history row for the master ID at v_dtLstBizDate. Current balances come from the arguments,
    ''' and the day's transaction and settlement totals come from two summary procedures for
    ''' v_dtBizDate. The results go out through the ByRef parameters. The function returns True on
    ''' success.
    ''' </summary>
    Public Function GetValReturn(ByVal v_sPrdType As String,
                                   ByVal v_dtBizDate As Date,
                                   ByVal v_dtLstBizDate As Date,
                                   ByVal v_sMstID As String,
                                   ByVal v_sFundCode As String,
                                   ByVal v_sStockCode As String,
                                   ByVal v_dCurMVFC As Double,
                                   ByVal v_dCurLstMVFC As Double,
                                   ByVal v_dCurrUFV As Double,
                                   ByVal v_dYTM As Double,
                                   ByVal v_dCostFC As Double,
                                   ByVal v_dAccruedInterest As Double,
                                   ByVal v_dMstUnrealGainsStock As Double,
                                   ByVal v_dMstUnrealGainsExchg As Double,
                                   ByVal v_dAmortAccre As Double,
                                   ByRef r_dIncome As Double,
                                   ByRef r_dRealsedGain As Double,
                                   ByRef r_dRealsedGainFX As Double,
                                   ByRef r_dUnrealGainStock As Double,
                                   ByRef r_dUnrealGainExchg As Double,
                                   ByRef r_dValReturn As Double) As Boolean

        Dim dPrvCostFC As Double = 0
        Dim dPrvMktValFC As Double = 0
        Dim dPrvMktVal As Double = 0
        Dim dPrvUnrealGainStock As Double = 0
        Dim dPrvUnrealGainExchg As Double = 0
        Dim dPrvAccurdIntr As Double = 0
        Dim dPrvAmortAmt As Double = 0

        Dim dCurUnrealGainStock As Double = 0
        Dim dCurUnrealGainExchg As Double = 0

        Dim dIncome As Double = 0
        Dim dRealsedGain As Double = 0
        Dim dRealsedGainFX As Double = 0

        Dim dSdfTotalTranProceeds As Double = 0
        Dim dAccurIntrPerDay As Double = 0

        Dim dCurAccurdIntr As Double = 0
        Dim dCurAmortAmt As Double = 0

        Dim dRealsedCurExchg As Double = 0

        'DB
        Dim dordaVioPositionMstHstAdp = New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim pDORDAVIOPositionMstHstDt As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        dordaVioPositionMstHstAdp.Connection = FendarenCommon.GetConnection

        Dim pBoDORDAVIOPositionTrnSelectSumGainsAdp = New DsProGenBoTableAdapters.pBoDORDAVIOPositionTrnSelectSumGainsTableAdapter
        Dim pBoDORDAVIOPositionTrnSelectSumGainsDt As DsProGenBo.pBoDORDAVIOPositionTrnSelectSumGainsDataTable
        pBoDORDAVIOPositionTrnSelectSumGainsAdp.Connection = FendarenCommon.GetConnection

        Dim paaSettlementTrnSelectSumGainsAdp = New DsProGenBoTableAdapters.pBoDORDAVIOSettlementTrnSelectSumGainsTableAdapter
        Dim paaSettlementTrnSelectSumGainsDt As DsProGenBo.pBoDORDAVIOSettlementTrnSelectSumGainsDataTable
        paaSettlementTrnSelectSumGainsAdp.Connection = FendarenCommon.GetConnection

        GetValReturn = False
        Try
            ' With no history row, for example on a position's first day, every previous balance
            ' stays 0. Each daily change then equals the full current balance.
            pDORDAVIOPositionMstHstDt = dordaVioPositionMstHstAdp.GetDataByHistoryDateNMasterID(v_dtLstBizDate, v_sMstID, 0)
            If pDORDAVIOPositionMstHstDt.Rows.Count <> 0 Then
                dPrvMktValFC = pDORDAVIOPositionMstHstDt(0).RefMarketValueFC
                dPrvCostFC = pDORDAVIOPositionMstHstDt(0).CostFC
                dPrvMktVal = pDORDAVIOPositionMstHstDt(0).LastMarketValue
                dPrvUnrealGainStock = pDORDAVIOPositionMstHstDt(0).UnrealisedGainsStock
                dPrvUnrealGainExchg = pDORDAVIOPositionMstHstDt(0).UnrealisedGainsExchg
                dPrvAccurdIntr = pDORDAVIOPositionMstHstDt(0).AccruedInterest
                dPrvAmortAmt = pDORDAVIOPositionMstHstDt(0).AmortAccreation
            End If

            dCurAccurdIntr = v_dAccruedInterest - dPrvAccurdIntr
            dCurAmortAmt = v_dAmortAccre - dPrvAmortAmt

            ' For bonds the day's amortisation change is taken out of the unrealised stock
            ' movement. For example, an unrealised movement of 5,000 with amortisation moving
            ' 1,200 leaves 3,800.
            If v_sPrdType = "BND" Then
                dCurUnrealGainStock = v_dMstUnrealGainsStock - dPrvUnrealGainStock - dCurAmortAmt
            Else
                dCurUnrealGainStock = v_dMstUnrealGainsStock - dPrvUnrealGainStock
            End If
            dCurUnrealGainExchg = v_dMstUnrealGainsExchg - dPrvUnrealGainExchg

            ' Both summary procedures are read at row 0, so they are expected to return one
            ' aggregate row even for a day with no transactions.
            pBoDORDAVIOPositionTrnSelectSumGainsDt = pBoDORDAVIOPositionTrnSelectSumGainsAdp.GetData(v_sMstID, v_dtBizDate)

            ' The settlement FX total is negated. It feeds both the realised FX gain and the
            ' non-cash valuation return below.
            dRealsedCurExchg = paaSettlementTrnSelectSumGainsAdp.GetData(v_sMstID, v_dtBizDate)(0).TotFXGainsAmt * (-1)

            ' The stored income, expense, gain, amortisation and FX totals are all negated before
            ' use. Income also picks up the day's change in accrued interest.
            dIncome = pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotTranIncome * (-1) + pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotExpenses * (-1) + dCurAccurdIntr
            dRealsedGain = pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotTranGains * (-1) + pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotTranAmortAccre * (-1)
            dRealsedGainFX = pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotTranFxGnL * (-1) + dRealsedCurExchg

            Select Case v_sPrdType
                Case = "CSH"
                    ' Cash earns simple interest on its unit face value at v_dYTM for the days to
                    ' the next valuation date, over a 365-day year. For example, 1,000,000 at 0.03
                    ' over 3 days gives 246.58.
                    dAccurIntrPerDay = v_dCurrUFV * v_dYTM * (DateDiff(DateInterval.Day, v_dtBizDate, NextValDate(v_dtBizDate)) / 365)
                Case Else

                    dSdfTotalTranProceeds = pBoDORDAVIOPositionTrnSelectSumGainsDt(0).TotTranProceed
                    ' For other products the return is the change in market value above cost plus
                    ' the day's transaction proceeds and the realised settlement FX. For example,
                    ' (1,050 - 1,000) - (1,020 - 1,000) + 10 + 0 gives 40.
                    dAccurIntrPerDay = v_dCurMVFC - v_dCostFC - (dPrvMktValFC - dPrvCostFC) + dSdfTotalTranProceeds + dRealsedCurExchg

            End Select

            'Return Value
            r_dIncome = Math.Round(dIncome, 2, MidpointRounding.AwayFromZero)
            r_dRealsedGain = Math.Round(dRealsedGain, 2, MidpointRounding.AwayFromZero)
            r_dRealsedGainFX = Math.Round(dRealsedGainFX, 2, MidpointRounding.AwayFromZero)
            r_dUnrealGainStock = Math.Round(dCurUnrealGainStock, 2, MidpointRounding.AwayFromZero)
            r_dUnrealGainExchg = Math.Round(dCurUnrealGainExchg, 2, MidpointRounding.AwayFromZero)
            r_dValReturn = Math.Round(dAccurIntrPerDay, 2, MidpointRounding.AwayFromZero)

            GetValReturn = True
            Exit Function
        Catch ex As Exception
            ' A bare Throw rethrows with the original stack. Failures therefore reach the caller
            ' as exceptions, and the initial False is never returned.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Picks the value a fund monitors according to its MonitorFlag: 1 gives market value, 2 gives
    ''' cost and 3 gives book value with interest. Flag 0 and any other flag give 0. A fund code
    ''' with no row falls back to market value.
    ''' </summary>
    Public Function RetTestVal(ByVal v_dMarketValueFC As Double, ByVal v_dCostFC As Double, ByVal v_dBookValue1Int As Double, ByVal v_sFundCode As String) As Double


        Dim dtAdp_aaDORDAVIOFundSdf = New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim dtaaDORDAVIOFundSdf As dsSDFTran.aaDORDAVIOFundSdfDataTable
        dtAdp_aaDORDAVIOFundSdf.Connection = FendarenCommon.GetConnection
        dtaaDORDAVIOFundSdf = dtAdp_aaDORDAVIOFundSdf.GetDataByCode(v_sFundCode)

        If dtaaDORDAVIOFundSdf.Rows.Count <> 0 Then
            Select Case dtaaDORDAVIOFundSdf(0).MonitorFlag
                Case = 0
                    RetTestVal = 0
                Case = 1
                    RetTestVal = v_dMarketValueFC
                Case = 2
                    RetTestVal = v_dCostFC
                Case = 3
                    RetTestVal = v_dBookValue1Int
                Case Else
                    RetTestVal = 0
            End Select
        Else
            RetTestVal = v_dMarketValueFC
        End If

    End Function

    ''' <summary>
    ''' Looks up a security price for a date. The price source comes from the fund's equity or bond
    ''' setting, depending on the security's product type; other product types use source 1. When no
    ''' row is found it sets the price to 0, flags the price as not available, returns the requested
    ''' date and a message, and returns False. Otherwise the outputs hold the first row's price and
    ''' date and the result is True.
    ''' </summary>
    Public Function GetPrice(ByVal v_dtmPriceDate As Date, ByVal v_strStockCode As String, ByVal v_strFundCode As String, ByVal v_intErrLevel As Integer, ByRef r_dPrice As Double, ByRef r_dtmLastPriceDate As Date, ByRef r_bPriceNA As Boolean, ByRef r_strErrMesg As String) As Boolean

        Dim iSource As Integer

        Dim strGetType As String
        Dim dtmPrvBizDate As Date

        GetPrice = False

        strGetType = GetDesc("qProductType", "aaDORDAVIOSecuritySdf", "qStockCode", v_strStockCode, "")
        Select Case strGetType
            Case = "EQT"
                iSource = GetDesc("EQTSource", "aaDORDAVIOFundSdf", "qFundCode", v_strFundCode, "")
            Case = "BND"
                iSource = GetDesc("BNDSource", "aaDORDAVIOFundSdf", "qFundCode", v_strFundCode, "")
            Case Else
                iSource = 1
        End Select


        Dim dtAdp_Price As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtPrice As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        dtAdp_Price.Connection = FendarenCommon.GetConnection

        ' Error level 1 matches the previous business date exactly and level 3 the requested date
        ' exactly. Levels 2 and anything unrecognised use the Top1 query.
        Select Case v_intErrLevel
            Case = 1 'Previous Day
                dtmPrvBizDate = GetLstBizDateByDate(v_dtmPriceDate)
                dtPrice = dtAdp_Price.GetDataByDateCodeSource(dtmPrvBizDate, v_strStockCode, iSource)
            Case = 2 'Last available Date
                dtPrice = dtAdp_Price.GetDataByDateCodeSourceTop1(v_dtmPriceDate, v_strStockCode, iSource)
            Case = 3 'Strict
                dtPrice = dtAdp_Price.GetDataByDateCodeSource(v_dtmPriceDate, v_strStockCode, iSource)
            Case Else 'Last available date
                dtPrice = dtAdp_Price.GetDataByDateCodeSourceTop1(v_dtmPriceDate, v_strStockCode, iSource)
        End Select

        If dtPrice.Rows.Count <> 0 Then
            r_dPrice = dtPrice(0).Price
            r_dtmLastPriceDate = dtPrice(0).PriceDate
            r_bPriceNA = False
            r_strErrMesg = ""
        Else
            r_dPrice = 0
            r_dtmLastPriceDate = v_dtmPriceDate
            r_bPriceNA = True
            r_strErrMesg = v_strStockCode + " - Price Not Available"
            Exit Function
        End If

        GetPrice = True
    End Function
    ''' <summary>
    ''' Uses the same error-level queries and result handling as GetPrice, but always reads source
    ''' 9. The fund and product-type settings play no part.
    ''' </summary>
    Public Function GetPriceSrc9(ByVal v_dtmPriceDate As Date, ByVal v_strStockCode As String, ByVal v_strFundCode As String, ByVal v_intErrLevel As Integer, ByRef r_dPrice As Double, ByRef r_dtmLastPriceDate As Date, ByRef r_bPriceNA As Boolean, ByRef r_strErrMesg As String) As Boolean

        Dim iSource As Integer

        Dim strGetType As String
        Dim dtmPrvBizDate As Date

        GetPriceSrc9 = False

        iSource = 9 '3pm

        Dim dtAdp_Price As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtPrice As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        dtAdp_Price.Connection = FendarenCommon.GetConnection

        Select Case v_intErrLevel
            Case = 1 'Previous Day
                dtmPrvBizDate = GetLstBizDateByDate(v_dtmPriceDate)
                dtPrice = dtAdp_Price.GetDataByDateCodeSource(dtmPrvBizDate, v_strStockCode, iSource)
            Case = 2 'Last available Date
                dtPrice = dtAdp_Price.GetDataByDateCodeSourceTop1(v_dtmPriceDate, v_strStockCode, iSource)
            Case = 3 'Strict
                dtPrice = dtAdp_Price.GetDataByDateCodeSource(v_dtmPriceDate, v_strStockCode, iSource)
            Case Else 'Last available date
                dtPrice = dtAdp_Price.GetDataByDateCodeSourceTop1(v_dtmPriceDate, v_strStockCode, iSource)
        End Select

        If dtPrice.Rows.Count <> 0 Then
            r_dPrice = dtPrice(0).Price
            r_dtmLastPriceDate = dtPrice(0).PriceDate
            r_bPriceNA = False
            r_strErrMesg = ""
        Else
            r_dPrice = 0
            r_dtmLastPriceDate = v_dtmPriceDate
            r_bPriceNA = True
            r_strErrMesg = v_strStockCode + " - Price Not Available"
            Exit Function
        End If

        GetPriceSrc9 = True
    End Function
    ''' <summary>
    ''' Converts a price per 100 into an annualised simple discount rate, the inverse of
    ''' GetPriceDisc. For example, price 99 with basis 0 and 90 days gives 0.01 * 360 / 90 = 0.04. A
    ''' value date equal to maturity makes the day divisor zero.
    ''' </summary>
    Public Function GetDisc(ByVal dtmvaldate As Date, ByVal dtmMatDate As Date, ByVal intBasis As Integer, ByVal dPrice As Double) As Double

        Dim a, R As Double
        a = GetDayCount(dtmvaldate, intBasis) / DateDiff(DateInterval.Day, dtmvaldate, dtmMatDate)

        R = (100 - dPrice) / 100

        GetDisc = R * a
    End Function

    ''' <summary>
    ''' Computes a simple-discount price per 100 as 100 - 100 * yield * years. For example, yield
    ''' 0.04 over 90 days on a 360-day basis gives 99.
    ''' </summary>
    Public Function GetPriceDisc(ByVal dtmvaldate As Date, ByVal dtmMatDate As Date, ByVal intBasis As Integer, ByVal dYTM As Double) As Double
        Dim T As Double
        T = DateDiff(DateInterval.Day, dtmvaldate, dtmMatDate) / GetDayCount(dtmvaldate, intBasis)

        GetPriceDisc = 100 - 100 * dYTM * T
    End Function

    ''' <summary>
    ''' Returns the year length for a basis. Bases 0, 2 and 4 give 360 and basis 3 gives 365. Basis
    ''' 1 counts actual days from the date to the same date a year later, for example 15-Mar-2023
    ''' gives 366. Any other basis returns 1, which makes the callers' year fractions plain day
    ''' counts.
    ''' </summary>
    Public Function GetDayCount(ByVal dtmVdate As Date, ByVal dBasis As Double) As Double

        Select Case dBasis
            Case = 0
                GetDayCount = 360
            Case = 1
                If (Month(dtmVdate) = 2) Then
                    If (Day(dtmVdate) = 28 Or Day(dtmVdate) = 29) Then
                        ' On 28 or 29 February the count runs to the last day of February the next
                        ' year. So 28-Feb-2023 gives 366 (to 29-Feb-2024), and 29-Feb-2024 gives
                        ' 365 (to 28-Feb-2025).
                        GetDayCount = DateDiff(DateInterval.Day, dtmVdate, DateAdd(DateInterval.Day, -1, CDate(Year(dtmVdate) + 1 & "-Mar-1")))
                    Else
                        GetDayCount = DateDiff(DateInterval.Day, dtmVdate, CDate(Year(dtmVdate) + 1 & "-" & Month(dtmVdate) & "-" & Day(dtmVdate)))
                    End If
                Else
                    GetDayCount = DateDiff(DateInterval.Day, dtmVdate, CDate(Year(dtmVdate) + 1 & "-" & Month(dtmVdate) & "-" & Day(dtmVdate)))
                End If
            Case = 2
                GetDayCount = 360
            Case = 3
                GetDayCount = 365
            Case = 4
                GetDayCount = 360
            Case Else
                GetDayCount = 1
        End Select
    End Function

    ''' <summary>
    ''' Computes a coupon date one period away from valdate, anchored on the maturity date's day and
    ''' month. With ov_iGetLCD 1, LCD is valdate and NCD is one period later. Any other value,
    ''' typically -1, makes NCD valdate and LCD the rolled date. The Integer result is never
    ''' assigned, so it returns 0, and callers read the dates through LCD and NCD.
    ''' </summary>
    Public Function GetNcd(ByVal valdate As Date, ByVal MatDate As Date, ByVal Freq As Integer, ByRef LCD As Date, ByRef NCD As Date, ByVal LCDNCDHol As Boolean, ByVal ActMatDate As Date, Optional ByVal HolAdj As Integer = 0, Optional ByVal NCDadj As Integer = 0, Optional ByVal ov_iGetLCD As Integer = 1) As Integer
        Dim isk, j, K As Double
        Dim k1, K2 As Date
        Dim a, M1, M2, i As Integer
        Dim b As Boolean = False
        Dim LeapDateA As Boolean = False

        ' isk is the number of months per coupon period, signed by direction. For example,
        ' frequency 2 with ov_iGetLCD -1 gives -6.
        isk = 12 / Freq * ov_iGetLCD
        K = Day(MatDate)
        M1 = Month(MatDate)
        M2 = Month(DateAdd("m", isk, MatDate))

        ' Takes whichever month is numerically closer to the valuation month: the maturity month
        ' or the maturity month one period on. For example, maturity in March with a six-month
        ' period and a May valuation compares |3-5| = 2 with |9-5| = 4, so it picks March.
        If Math.Abs(M1 - Month(valdate)) < Math.Abs(M2 - Month(valdate)) Then
            i = M1
        Else
            i = M2
        End If

        a = Day(MatDate)
        ' Clamps the anchor day so DateSerial stays inside the chosen month. Thirty-day months cap
        ' at 30 and February caps at 28, which sets b. January and December are left unchanged.
        Select Case i
            Case 4, 6, 9, 11
                If a > 30 Then a = 30
            Case 2
                If a > 28 Then
                    a = 28
                    b = True
                End If
            Case 1, 12

        End Select

        k1 = DateSerial(Year(valdate), i, a)
        k1 = DateAdd("m", isk, k1)

        ' A day clamped to February and rolled by three or six months is moved three days later.
        ' For example, maturity 31-Aug gives 28-Feb, which rolls to 28-Aug and then moves to
        ' 31-Aug.
        If b = True AndAlso ((isk = 6) Or (isk = 3)) Then
            If a = 28 Then
                k1 = DateAdd(DateInterval.Day, 3, k1)
            End If
            If a = 29 Then
                k1 = DateAdd(DateInterval.Day, 2, k1)
            End If
        End If

        ' When the anchor day was clamped, the maturity day is restored in the rolled month,
        ' capped at that month's length. For example, maturity 31-Mar anchored at 30-Sep rolls to
        ' 30-Mar and becomes 31-Mar.
        If a <> K Then
            LeapDateA = True
        End If

        If LeapDateA = True And Month(k1) <> 2 Then
            If Month(k1) = 11 And K = 31 Then
                k1 = DateSerial(Year(k1), Month(k1), 30)
            Else
                k1 = DateSerial(Year(k1), Month(k1), Math.Min(CInt(K), Date.DaysInMonth(Year(k1), Month(k1))))
            End If
        Else
            k1 = DateSerial(Year(k1), Month(k1), Day(k1))
        End If
        If ov_iGetLCD = 1 Then
            LCD = valdate
            NCD = k1
            ' NCDadj shifts whichever date was computed, so in the backward direction it moves the
            ' LCD.
            NCD = DateAdd(DateInterval.Day, NCDadj, NCD)
        Else
            NCD = valdate
            LCD = k1
            LCD = DateAdd(DateInterval.Day, NCDadj, LCD)
        End If

        ' Holiday adjustment runs only when both LCDNCDHol is True and HolAdj is non-zero. The
        ' company's country is looked up through GetDesc and passed to WorkDay.
        If LCDNCDHol = True Then
            If HolAdj <> 0 Then
                If ov_iGetLCD = 1 Then
                    NCD = WorkDay(DateAdd(DateInterval.Day, -1, NCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
                Else
                    LCD = WorkDay(DateAdd(DateInterval.Day, -1, LCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
                End If
            End If
        End If

        ' The next coupon date never goes past the actual maturity date.
        If NCD > ActMatDate Then
            NCD = ActMatDate
        End If
    End Function

    ''' <summary>
    ''' Gets the last and next coupon dates from the same stored procedure, using flag 0 for the LCD
    ''' and flag 1 for the NCD. It then applies the day offsets and the optional working-day shift,
    ''' and finally snaps the NCD to maturity when the two are close. It always returns 1.
    ''' </summary>
    Public Function GetLcdNcd(ByVal valdate As Date, ByVal MatDate As Date, ByVal Freq As Integer, ByRef LCD As Date, ByRef NCD As Date, ByVal LCDNCDHol As Boolean, ByVal ActMatDate As Date, ByVal v_CalcBasis As Integer, Optional ByVal HolAdj As Integer = 0, Optional ByVal LCDAdj As Integer = 0, Optional ByVal NCDadj As Integer = 0) As Integer

        Dim dtAdp_sp_GetLCD = New dsSDFBondTableAdapters.sp_GetLCDTableAdapter
        Dim dtsp_GetLCD As New dsSDFBond.sp_GetLCDDataTable
        dtAdp_sp_GetLCD.Connection = FendarenCommon.GetConnection

        dtsp_GetLCD = dtAdp_sp_GetLCD.GetDataLCDNCD(valdate, MatDate, Freq, 0)
        LCD = dtsp_GetLCD(0).LCDNCD

        dtsp_GetLCD = dtAdp_sp_GetLCD.GetDataLCDNCD(valdate, MatDate, Freq, 1)
        NCD = dtsp_GetLCD(0).LCDNCD

        LCD = DateAdd(DateInterval.Day, LCDAdj, LCD)
        NCD = DateAdd(DateInterval.Day, NCDadj, NCD)

        ' HolAdj values other than 1 and -1 leave both dates unadjusted even when LCDNCDHol is
        ' True.
        If LCDNCDHol = True Then
            If HolAdj = 1 Then 'Previous working day
                LCD = WorkDay(DateAdd(DateInterval.Day, -1, LCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
                NCD = WorkDay(DateAdd(DateInterval.Day, -1, NCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
            End If
            If HolAdj = -1 Then 'Next working day
                LCD = WorkDay(DateAdd(DateInterval.Day, 1, LCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
                NCD = WorkDay(DateAdd(DateInterval.Day, 1, NCD), HolAdj, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
            End If
        End If

        ' An NCD strictly within 15 days of maturity on either side becomes the maturity date. For
        ' example, with maturity on 10-Jun an NCD of 1-Jun becomes 10-Jun, while an NCD of 26-May,
        ' exactly 15 days before, stays.
        If (NCD > DateAdd(DateInterval.Day, -15, ActMatDate)) And (NCD < DateAdd(DateInterval.Day, 15, ActMatDate)) Then
            NCD = ActMatDate
        End If

        Return (1)
    End Function

    ''' <summary>
    ''' Returns the AccruedInterest column of the first row from the accrual stored procedure. Only
    ''' the dates, rate, frequency, basis, purchase date and issue date are sent to it. E and A are
    ''' left unchanged.
    ''' </summary>
    Public Function AccrInt(ByVal valdate As Date, ByVal LCD As Date, ByVal NCD As Date, ByVal CouponR As Double, ByVal Freq As Integer, ByVal Basis As Integer, ByRef E As Double, ByRef A As Double, ByVal dtMatDate As Date, ByVal dtPurchDate As Date, Optional ByVal dtIssueDate As Date = #1/1/1900#) As Double

        Dim dtAdp_SP_AccIntT = New dsSDFBondTableAdapters.sp_AccIntTTableAdapter
        Dim dtsp_AccIntT As New dsSDFBond.sp_AccIntTDataTable
        dtAdp_SP_AccIntT.Connection = FendarenCommon.GetConnection
        dtsp_AccIntT = dtAdp_SP_AccIntT.GetDataAccIntT(valdate, LCD, NCD, CouponR, Freq, Basis, dtPurchDate, dtIssueDate)
        AccrInt = dtsp_AccIntT(0).AccruedInterest

    End Function
    ''' <summary>
    ''' Returns the first-row price from the bond-price stored procedure. Callers treat it as a
    ''' price per 100 and scale it by face / 100.
    ''' </summary>
    Public Function GetBndPrice(ByVal valdate As Date, ByVal MatDate As Date, ByVal Freq As Integer, ByVal Basis As Integer, ByVal CouponR As Double, ByVal Y As Double, ByVal LCDNCDHol As Boolean, ByVal dtPurchDate As Date) As Double

        Dim dtAdp_sp_GetBndPrice = New dsSDFBondTableAdapters.sp_GetBndPriceTableAdapter
        Dim dtsp_sp_GetBndPrice As New dsSDFBond.sp_GetBndPriceDataTable

        dtAdp_sp_GetBndPrice.Connection = FendarenCommon.GetConnection
        dtsp_sp_GetBndPrice = dtAdp_sp_GetBndPrice.GetDataBndPrice(valdate, MatDate, Freq, Basis, CouponR, Y)
        GetBndPrice = dtsp_sp_GetBndPrice(0).GetBndPrice

    End Function
    ''' <summary>
    ''' Reads maturity (EffectiveMaturity), coupon, frequency and basis for the security, then asks
    ''' the special-price procedure for a price per 100. CouponR is overwritten with the security's
    ''' coupon. When no security row exists, default zero values are sent instead.
    ''' </summary>
    Public Function GetSpBndPrice(ByVal sBndSec As String, ByVal valdate As Date, ByVal Y As Double, ByVal LCDNCDHol As Boolean, ByRef AI As Double, ByRef AIpOne As Double, ByRef CouponR As Double, ByVal v_dtPurchDate As Date) As Double


        Dim dtAdp_vaaBndSecurityPdf = New dsSDFBondTableAdapters.vaaBndSecurityPdfTableAdapter
        Dim dtvaaBndSecurityPdf As dsSDFBond.vaaBndSecurityPdfDataTable
        dtAdp_vaaBndSecurityPdf.Connection = FendarenCommon.GetConnection

        Dim Freq, Basis As Integer
        Dim MatDate As Date

        dtvaaBndSecurityPdf = dtAdp_vaaBndSecurityPdf.GetDataByStockCode(sBndSec)
        If dtvaaBndSecurityPdf.Rows.Count <> 0 Then
            MatDate = dtvaaBndSecurityPdf(0).EffectiveMaturity
            CouponR = dtvaaBndSecurityPdf(0).Coupon
            Freq = dtvaaBndSecurityPdf(0).Frequency
            Basis = dtvaaBndSecurityPdf(0).ExcelBasis
        End If

        Dim dtAdp_sp_GetSpBndPrice = New dsSDFBondTableAdapters.sp_GetSpBndPriceTableAdapter
        Dim dtsp_GetSpBndPrice As New dsSDFBond.sp_GetSpBndPriceDataTable

        dtAdp_sp_GetSpBndPrice.Connection = FendarenCommon.GetConnection
        dtsp_GetSpBndPrice = dtAdp_sp_GetSpBndPrice.GetDataSpBndPrice(sBndSec, valdate, MatDate, Freq, Basis, CouponR, Y)

        GetSpBndPrice = dtsp_GetSpBndPrice(0).GetSpBndPrice

    End Function
    ''' <summary>
    ''' Reads the YTM for an exact price date from the fund's bond price source, or from source 1
    ''' when the fund has no row. It returns True only for a non-zero YTM. A stored YTM of zero
    ''' therefore reports failure with an empty message.
    ''' </summary>
    Public Function GetValYld(ByVal v_dtPriceDate As Date, ByVal v_sStockCode As String, ByRef r_dYTM As Double, ByVal v_sFundCode As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtAdp_aaDORDAVIOFundSdf = New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim dtaaDORDAVIOFundSdf As dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim iSource As Integer

        Dim dtAdp_Price = New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtPrice As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable

        dtAdp_aaDORDAVIOFundSdf.Connection = FendarenCommon.GetConnection
        dtaaDORDAVIOFundSdf = dtAdp_aaDORDAVIOFundSdf.GetDataByCode(v_sFundCode)

        If dtaaDORDAVIOFundSdf.Rows.Count <> 0 Then
            iSource = dtaaDORDAVIOFundSdf(0).BNDSource
        Else
            iSource = 1
        End If
        dtAdp_Price.Connection = FendarenCommon.GetConnection
        dtPrice = dtAdp_Price.GetDataByDateCodeSource(v_dtPriceDate, v_sStockCode, iSource)

        If dtPrice.Rows.Count <> 0 Then
            r_dYTM = dtPrice(0).YTM
            r_sErrMesg = ""
        Else
            r_dYTM = 0
            r_sErrMesg = v_sStockCode + " - YTM Not Available"
        End If
        GetValYld = False
        If r_dYTM <> 0 Then GetValYld = True
    End Function
    ''' <summary>
    ''' Solves for yield given a price per 100. Zero-coupon bonds use the closed form 2 * ((100 / P)
    ''' ^ (1 / (2T)) - 1). For example, P 95 over one year gives about 0.05196. Coupon bonds start
    ''' at the coupon rate and step it by 0.000001 until the priced bond crosses P. Each step is one
    ''' stored-procedure call, so a yield 0.01 from the coupon costs about 10,000 calls. A value
    ''' date after maturity returns 0.
    ''' </summary>
    Public Function GetBndYield(ByVal valdate As Date, ByVal MatDate As Date, ByVal Freq As Integer, ByVal Basis As Integer, ByVal CouponR As Double, ByVal P As Double, ByVal LCDNCDHol As Boolean) As Double
        Dim bEffective As Boolean

        If valdate > MatDate Then
            GetBndYield = 0
            Exit Function
        End If

        Dim S As Date = CDate("01-Jan-2000")
        Dim T, E, Prc, Diff As Double

        T = DateDiff(DateInterval.Day, valdate, MatDate) / GetDayCount(valdate, Basis)
        Diff = 0.000001

        If CouponR = 0 Then
            GetBndYield = 2 * ((100 / P) ^ (1 / (2 * T)) - 1)
        Else
            E = CouponR
            Prc = 100
            Select Case P
                Case = 100
                    E = CouponR
                Case Is > 100
                    Do While (P > Prc)
                        E = E - Diff
                        Prc = GetBndPrice(valdate, MatDate, Freq, Basis, CouponR, E, LCDNCDHol, S)
                    Loop
                Case Is < 100
                    Do While (P < Prc)
                        E = E + Diff
                        Prc = GetBndPrice(valdate, MatDate, Freq, Basis, CouponR, E, LCDNCDHol, S)
                    Loop
            End Select
            GetBndYield = E
        End If
    End Function

    ''' <summary>
    ''' Derives the smoothing constant for the YTM-smoothing method. d is a daily rate, M0 is cost
    ''' per unit of face, and X is (1 + d) raised to the negative number of days from purchase to
    ''' maturity. With a zero purchase yield it returns 0 rather than dividing by zero.
    ''' </summary>
    Public Function GetC_SmoothYTM(ByVal dUnitFV As Double, ByVal dCostFC As Double, ByVal dOriPurchYTM As Double, ByVal dtPurchaseDate As Date, ByVal dtMatDate As Date, ByVal dA As Double) As Double
        GetC_SmoothYTM = 0

        Dim d, M0, X As Double

        If dOriPurchYTM <> 0 Then
            d = dOriPurchYTM / 365
            M0 = dCostFC / dUnitFV
            X = (1 + d) ^ (DateDiff(DateInterval.Day, dtMatDate, dtPurchaseDate))
            GetC_SmoothYTM = (M0 + dA - X) * d / (1 - X)
        End If

    End Function

    ''' <summary>
    ''' Computes book value per unit as X + C(1 - X) / d, where X uses the days remaining to
    ''' maturity. Using the C from GetC_SmoothYTM with dA 0, this reproduces M0 on the purchase
    ''' date. The ratio is kept from crossing par on the opposite side from the cost ratio, and it
    ''' becomes 1 at maturity or when cost equals face. The purchase yield must be non-zero because
    ''' d is a divisor.
    ''' </summary>
    Public Function GetSmoothYTMBookValue(ByVal dUnitFV As Double, ByVal dCostFC As Double, ByVal dOriPurchYTM As Double, ByVal dtBizDate As Date, ByVal dtMatDate As Date, ByVal dC As Double) As Double
        GetSmoothYTMBookValue = 0

        Dim d, M, M0, X As Double

        d = dOriPurchYTM / 365
        M0 = dCostFC / dUnitFV
        X = (1 + d) ^ (DateDiff(DateInterval.Day, dtMatDate, dtBizDate))

        M = X + (dC * (1 - X) / d)

        ' A discount holding (M0 below 1) whose formula value rises above par, or a premium
        ' holding whose formula value falls below par, is held at its cost ratio instead.
        If M0 < 1 And M > 1 Then
            M = M0
        End If

        If M0 > 1 And M < 1 Then
            M = M0
        End If

        If (dtBizDate = dtMatDate) Then M = 1
        If (M0 = 1) Then M = 1

        GetSmoothYTMBookValue = Math.Round(M * dUnitFV, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Discounts 100 at a simple money-market yield over the year fraction and rounds to two
    ''' decimals. For example, YTM 0.05 over 73 days on basis 3 gives 100 / 1.01 = 99.01.
    ''' </summary>
    Public Function GetPriceNIDC(ByVal valdate As Date, ByVal MatDate As Date, ByVal Basis As Integer, ByVal YTM As Double) As Double
        Dim a As Double
        a = DateDiff(DateInterval.Day, valdate, MatDate) / GetDayCount(valdate, Basis)

        GetPriceNIDC = Math.Round(1 / (1 + YTM * a) * 100, 2, MidpointRounding.AwayFromZero)
    End Function
    ''' <summary>
    ''' Adds simple interest to 100 over the year fraction, without rounding. For example, YTM 0.05
    ''' over 73 days on basis 3 gives 101.
    ''' </summary>
    Public Function GetPricePrm(ByVal valdate As Date, ByVal MatDate As Date, ByVal Basis As Integer, ByVal YTM As Double) As Double
        Dim a As Double
        a = DateDiff(DateInterval.Day, valdate, MatDate) / GetDayCount(valdate, Basis)
        GetPricePrm = 100 + 100 * YTM * a
    End Function
    ''' <summary>
    ''' Returns the AccrIntM column of the first row from the money-market accrual stored procedure.
    ''' The procedure receives the purchase date, valuation date, par value, rate and basis as
    ''' given.
    ''' </summary>
    Public Function AccrIntM(ByVal v_dtPurchaseDate As Date, ByVal v_dtValDate As Date, ByVal v_dParValue As Double, ByVal v_dRate As Double, ByVal v_iBasis As Integer) As Double
        Dim dtAdp_sp_AccIntM = New DsProDevBoTableAdapters.sp_AccIntMTableAdapter
        Dim dtsp_AccIntM As New DsProDevBo.sp_AccIntMDataTable

        dtAdp_sp_AccIntM.Connection = FendarenCommon.GetConnection

        dtsp_AccIntM = dtAdp_sp_AccIntM.GetData(v_dtPurchaseDate, v_dtValDate, v_dParValue, v_dRate, v_iBasis)
        AccrIntM = dtsp_AccIntM(0).AccrIntM

    End Function
End Class
End Namespace
