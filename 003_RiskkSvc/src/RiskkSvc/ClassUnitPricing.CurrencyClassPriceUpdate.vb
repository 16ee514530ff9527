' Builds a pricing row for a fund class held in another currency by converting a source pricing
' row (v_DR) with the fund's exchange rate and a unit ratio, then saves it for that valuation date
' and fund code through the table adapter. UpdUPTrnMCCur first rejects dormant or deactivated
' funds, a zero unit ratio and missing rates. It then sets the buy, sell and valuation prices with
' the publish rounding option, carries forward the prior date's price and units, and gets the
' day's unit and dollar movements from CalcMCCurUnitInput. Every amount is scaled by the class's
' share of units and converted before GAV and NAV are totalled. VarSetPublishRnd, VarExchgRate,
' VarLstExchgRate and VarFundCurrency are not declared here, so the values set in this call
' outlive it; a publish rounding option that is already set is not replaced here.
Imports System.Data.SqlClient
Imports ValmeLor


Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc

    Partial Public Class ClassUnitPricing
        Implements IDisposable

#Region "New Functions"


        ''' <summary>
        ''' Returns True only after the row has been written. Each early exit leaves a reason in
        ''' r_sErrMesg and returns False, the default of the Boolean result. r_sMsg is appended to
        ''' and never cleared, so a caller that loops over classes collects one "Successful" line
        ''' per class. v_sFundCode keys the row being written. v_sRefFundCode names the fund whose
        ''' dormant and inactive flags, currency, FX source and initial offer terms are looked up.
        ''' </summary>
        Public Function UpdUPTrnMCCur(ByVal v_DR As DsProGenUp.BoAAAUPricingTrnRow, ByVal v_sFundCode As String, ByVal v_sRefFundCode As String, ByVal v_dtValDate As Date, ByVal v_dtLastValDate As Date, ByVal v_sMCCurrency As String, ByVal v_dUnitRatio As Double, ByVal v_bOpenOnly As Boolean, ByVal v_sCloseFlag As String, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean

            Dim FcnRet As Boolean = False
            ' The adapter reads the rows for the target and prior dates and also performs the
            ' final write, all against the connection from FendarenCommon.GetConnection.
            Dim UpTrnTA As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
            UpTrnTA.Connection = FendarenCommon.GetConnection

            ' The two tables created here are replaced by query results further down.
            ' oBoAAAUPricingTrnDT is used only to test whether a row already exists for the date,
            ' and oBoAAAUPricingTrnBFDR supplies the brought-forward values.
            ' dtBoAAAUPricingTrnNowDT holds the single row that is saved.
            Dim oBoAAAUPricingTrnDT As New DsProGenUp.BoAAAUPricingTrnDataTable
            Dim aBoAAAUPricingTrnNewDR As DsProGenUp.BoAAAUPricingTrnRow
            Dim dtBoAAAUPricingTrnNowDT As New DsProGenUp.BoAAAUPricingTrnDataTable
            Dim oBoAAAUPricingTrnBFDR As New DsProGenUp.BoAAAUPricingTrnDataTable
            Dim dShare As Double = 0
            Dim bSuspended As Boolean = False
            Dim sChkRateSrc As String = ""
            ' A 0/1 multiplier used in the GAV and NAV totals. At 1 the day's income and deferred
            ' tax fall into GAVx. At 0 they fall into NAVx and NAV instead, so each tax figure is
            ' counted in exactly one of the two layers.
            Dim iValueAddedTaxAfterTax As Integer = 0

            If VarUPAUMFeeAfterTax = True Then
                iValueAddedTaxAfterTax = 1
            End If

            ' The fund code is inserted into a filter string with single quotes doubled. The
            ' dormant check runs before the inactive check, so a fund that is both reports the
            ' dormant message.
            Dim bDormant As Boolean = GetDesc("Value", "aaDORDAVIORptAttributeSdf", "qRptAttGrp", "FUND", " And qFundCode ='" & Replace(v_sRefFundCode, "'", "''") & "' and Attribute = 'Dormant'")
            bSuspended = GetDesc("Inactive", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "")

            If bDormant = True Then
                r_sErrMesg = "Unable to Perform Update, " & v_sRefFundCode & " is a Dormant Fund"
                Exit Function
            End If

            If bSuspended = True Then
                r_sErrMesg = "Fund Deactivated, Unable to Update"
                Exit Function
            End If

            ' Each price and share calculation below divides by v_dUnitRatio, so a zero ratio has
            ' to stop the method before any row is built.
            If v_dUnitRatio = 0 Then
                r_sErrMesg = "Unit Ratio cannot be zero"
                Exit Function
            End If

            ' The row comes from the table that is saved at the end but is not added to it yet. It
            ' is added only after every field has been set.
            aBoAAAUPricingTrnNewDR = dtBoAAAUPricingTrnNowDT.NewBoAAAUPricingTrnRow
            ' The row found for the target date later decides whether the save inserts or updates.
            ' The row for v_dtLastValDate supplies the brought-forward price and units.
            oBoAAAUPricingTrnDT = UpTrnTA.GetDataByDateByFund(v_dtValDate, v_sFundCode)
            oBoAAAUPricingTrnBFDR = UpTrnTA.GetDataByDateByFund(v_dtLastValDate, v_sFundCode)

            Dim CurrencyFundTA As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            CurrencyFundTA.Connection = FendarenCommon.GetConnection

            ' The fund's own currency is read from the reference fund. The rate is then looked up
            ' from that currency into v_sMCCurrency, using the reference fund's FX source.
            VarFundCurrency = CurrencyFundTA.GetFundCurrency(v_sRefFundCode)
            ' sChkRateSrc is filled by this lookup and, if it is not empty, is appended to the
            ' success message at the end. r_sErrMesg is also passed in here, so a message the
            ' lookup leaves behind is cleared further down once the rates pass their checks.
            VarExchgRate = GetExchgRate(v_dtValDate, VarFundCurrency, v_sMCCurrency, 1, "V", 3, sChkRateSrc, r_sErrMesg, GetFundFxSource(v_sRefFundCode))

            ' A zero rate stops the method only when v_bOpenOnly is False. In open-only mode the
            ' method carries on, and every converted price and amount below then comes out as
            ' zero.
            If VarExchgRate = 0 And v_bOpenOnly = False Then
                r_sErrMesg = "UP Publish Other Currency: Exchange Rate not available on " & v_dtValDate.ToString("dd-MMM-yyyy") & " for " & v_sMCCurrency & " " & VarFundCurrency
                Exit Function
            End If

            ' The rate for the last valuation date is only tested against zero here. The
            ' conversions below all use VarExchgRate, the rate for the current date.
            VarLstExchgRate = GetExchgRate(v_dtLastValDate, VarFundCurrency, v_sMCCurrency, 1, "V", 3, sChkRateSrc, r_sErrMesg, GetFundFxSource(v_sRefFundCode))

            If VarLstExchgRate = 0 And v_bOpenOnly = False Then
                r_sErrMesg = "UP Publish Other Currency: Exchange Rate not available on " & v_dtLastValDate.ToString("dd-MMM-yyyy") & " for " & v_sMCCurrency & " " & VarFundCurrency
                Exit Function
            End If

            ' Clears any text the rate lookups left behind, so a successful call returns with an
            ' empty error message.
            r_sErrMesg = ""

            aBoAAAUPricingTrnNewDR.qValDate = v_dtValDate
            aBoAAAUPricingTrnNewDR.qFundCode = v_sFundCode
            aBoAAAUPricingTrnNewDR.LastValDate = v_dtLastValDate
            aBoAAAUPricingTrnNewDR.Frequency = v_DR.Frequency

            ' A rounding option already held in VarSetPublishRnd overrides the source row's
            ' option. The source row's option is used only when none is held yet.
            If IsNothing(VarSetPublishRnd) Then
                VarSetPublishRnd = v_DR.PublishPriceRoundOption
            Else
                VarSetPublishRnd = VarSetPublishRnd
            End If

            ' Up to the end of the initial offer period, the price is the fund's initial offer
            ' price divided by the unit ratio. No exchange rate is applied. For example, 1.00 / 10
            ' at 4 places gives 0.1000.
            If v_dtValDate <= GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") Then

                ' Each option scales the price by 10^PubPriceRnding, rounds it to a whole number
                ' and scales it back. For example, with RoundDown at 2 places, 0.1299 becomes
                ' 12.99, then 12, then 0.12. An unknown option falls to Case Else, which rounds to
                ' the nearest value the same way as "Nearest".
                Select Case VarSetPublishRnd
                    Case "RoundUp"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Ceiling(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") / v_dUnitRatio * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case "RoundDown"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Floor(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") / v_dUnitRatio * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case "Nearest"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Round(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") / v_dUnitRatio, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)

                    Case "Truncate"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Truncate(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") / v_dUnitRatio * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case Else
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Round(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", v_sRefFundCode, "") / v_dUnitRatio, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)

                End Select

                ' Within the initial offer period the sell, valuation and before-distribution
                ' prices all equal the rounded buy price, so no buy/sell spread applies.
                aBoAAAUPricingTrnNewDR.SellPrice = aBoAAAUPricingTrnNewDR.BuyPrice
                aBoAAAUPricingTrnNewDR.ValPrice = aBoAAAUPricingTrnNewDR.BuyPrice
                aBoAAAUPricingTrnNewDR.ValPriceB4Dist = aBoAAAUPricingTrnNewDR.BuyPrice

            Else
                ' The source price is converted and divided by the unit ratio, and is stored here
                ' unrounded. For example, a source price of 2.00 at a rate of 3.5 with a ratio of
                ' 10 gives 0.70.
                aBoAAAUPricingTrnNewDR.ValPrice = v_DR.ValPrice * VarExchgRate / v_dUnitRatio

                ' The buy price is the rounded valuation price. The sell price grosses the rounded
                ' buy price up by BuySellDiff and then rounds it again in the same direction. For
                ' example, with Nearest at 4 places, a buy price of 0.9500 and a BuySellDiff of
                ' 0.05 give 0.95 / 0.95 = 1.0000.
                Select Case VarSetPublishRnd
                    Case "RoundUp"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Ceiling(aBoAAAUPricingTrnNewDR.ValPrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                        aBoAAAUPricingTrnNewDR.SellPrice = Math.Ceiling((aBoAAAUPricingTrnNewDR.BuyPrice / (1 - CDbl(v_DR.BuySellDiff))) * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case "RoundDown"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Floor(aBoAAAUPricingTrnNewDR.ValPrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                        aBoAAAUPricingTrnNewDR.SellPrice = Math.Floor((aBoAAAUPricingTrnNewDR.BuyPrice / (1 - CDbl(v_DR.BuySellDiff))) * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case "Nearest"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Round(aBoAAAUPricingTrnNewDR.ValPrice, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                        aBoAAAUPricingTrnNewDR.SellPrice = Math.Round((aBoAAAUPricingTrnNewDR.BuyPrice / (1 - CDbl(v_DR.BuySellDiff))), v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)

                    Case "Truncate"
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Truncate(aBoAAAUPricingTrnNewDR.ValPrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                        aBoAAAUPricingTrnNewDR.SellPrice = Math.Truncate((aBoAAAUPricingTrnNewDR.BuyPrice / (1 - CDbl(v_DR.BuySellDiff))) * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)

                    Case Else
                        aBoAAAUPricingTrnNewDR.BuyPrice = Math.Round(aBoAAAUPricingTrnNewDR.ValPrice, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                        aBoAAAUPricingTrnNewDR.SellPrice = Math.Round((aBoAAAUPricingTrnNewDR.BuyPrice / (1 - CDbl(v_DR.BuySellDiff))), v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)

                End Select

                ' The before-distribution price is converted the same way as ValPrice and is not
                ' rounded.
                aBoAAAUPricingTrnNewDR.ValPriceB4Dist = v_DR.ValPriceB4Dist * VarExchgRate / v_dUnitRatio
            End If

            ' The high-water marks and their dates are copied without the exchange rate or the
            ' unit ratio applied.
            aBoAAAUPricingTrnNewDR.HWM = v_DR.HWM
            aBoAAAUPricingTrnNewDR.HWMDate = v_DR.HWMDate
            aBoAAAUPricingTrnNewDR.OvrHWM = v_DR.OvrHWM
            aBoAAAUPricingTrnNewDR.OvrHWMDate = v_DR.OvrHWMDate

            ' Values are brought forward only when exactly one row exists for the last valuation
            ' date and that date differs from the current one. Otherwise both are zero, so the
            ' unit total below is made up of the day's movements alone.
            If oBoAAAUPricingTrnBFDR.Rows.Count = 1 And aBoAAAUPricingTrnNewDR.qValDate <> aBoAAAUPricingTrnNewDR.LastValDate Then
                aBoAAAUPricingTrnNewDR.ValPriceBF = oBoAAAUPricingTrnBFDR(0).ValPrice
                aBoAAAUPricingTrnNewDR.TotalUnitsBF = oBoAAAUPricingTrnBFDR(0).TotalUnits
            Else
                aBoAAAUPricingTrnNewDR.ValPriceBF = 0
                aBoAAAUPricingTrnNewDR.TotalUnitsBF = 0
            End If

            ' PriceChange subtracts the brought-forward price, rounded with the same option, from
            ' the already rounded buy price. For example, with Nearest at 4 places, 1.2400 -
            ' round(1.23454) gives 1.2400 - 1.2345 = 0.0055. GrossPerfFeePrice is rounded the same
            ' way only when VarUPRndGrossPerfFeePrice is set; otherwise the source value is copied
            ' without conversion.
            Select Case VarSetPublishRnd
                Case "RoundUp"
                    aBoAAAUPricingTrnNewDR.PriceChange = aBoAAAUPricingTrnNewDR.BuyPrice - CDec(Math.Ceiling(aBoAAAUPricingTrnNewDR.ValPriceBF * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding))
                    If VarUPRndGrossPerfFeePrice = True Then
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = Math.Ceiling(v_DR.GrossPerfFeePrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                    Else
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = v_DR.GrossPerfFeePrice
                    End If

                Case "RoundDown"
                    aBoAAAUPricingTrnNewDR.PriceChange = aBoAAAUPricingTrnNewDR.BuyPrice - CDec(Math.Floor(aBoAAAUPricingTrnNewDR.ValPriceBF * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding))
                    If VarUPRndGrossPerfFeePrice = True Then
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = Math.Floor(v_DR.GrossPerfFeePrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                    Else
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = v_DR.GrossPerfFeePrice
                    End If

                Case "Nearest"
                    aBoAAAUPricingTrnNewDR.PriceChange = aBoAAAUPricingTrnNewDR.BuyPrice - Math.Round(aBoAAAUPricingTrnNewDR.ValPriceBF, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                    If VarUPRndGrossPerfFeePrice = True Then
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = Math.Round(v_DR.GrossPerfFeePrice, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                    Else
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = v_DR.GrossPerfFeePrice
                    End If

                Case "Truncate"
                    aBoAAAUPricingTrnNewDR.PriceChange = aBoAAAUPricingTrnNewDR.BuyPrice - CDec(Math.Truncate(aBoAAAUPricingTrnNewDR.ValPriceBF * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding))
                    If VarUPRndGrossPerfFeePrice = True Then
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = Math.Truncate(v_DR.GrossPerfFeePrice * (10 ^ v_DR.PubPriceRnding)) / (10 ^ v_DR.PubPriceRnding)
                    Else
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = v_DR.GrossPerfFeePrice
                    End If

                Case Else
                    aBoAAAUPricingTrnNewDR.PriceChange = aBoAAAUPricingTrnNewDR.BuyPrice - Math.Round(aBoAAAUPricingTrnNewDR.ValPriceBF, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                    If VarUPRndGrossPerfFeePrice = True Then
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = Math.Round(v_DR.GrossPerfFeePrice, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero)
                    Else
                        aBoAAAUPricingTrnNewDR.GrossPerfFeePrice = v_DR.GrossPerfFeePrice
                    End If

            End Select

            ' Checks, returns and every unit and dollar movement start at zero. The movement
            ' fields are then handed to CalcMCCurUnitInput below.
            aBoAAAUPricingTrnNewDR.SecReturn = 0
            aBoAAAUPricingTrnNewDR.BenchReturn = 0
            aBoAAAUPricingTrnNewDR.PriceChangeChk = 0
            aBoAAAUPricingTrnNewDR.CshFXNGainBF = 0
            aBoAAAUPricingTrnNewDR.CshFXNGain = 0
            aBoAAAUPricingTrnNewDR.TranPnL = 0
            aBoAAAUPricingTrnNewDR.UnrealisedGains = 0
            aBoAAAUPricingTrnNewDR.NAVBF = 0
            aBoAAAUPricingTrnNewDR.NAVAdj = 0
            aBoAAAUPricingTrnNewDR.ManJournal = 0
            aBoAAAUPricingTrnNewDR.CheckZero = 0
            aBoAAAUPricingTrnNewDR.FaceValueBF = 0
            aBoAAAUPricingTrnNewDR.FaceValue = 0
            aBoAAAUPricingTrnNewDR.FaceValueTran = 0
            aBoAAAUPricingTrnNewDR.SecCostBF = 0
            aBoAAAUPricingTrnNewDR.SecCost = 0
            aBoAAAUPricingTrnNewDR.SecCostTran = 0
            aBoAAAUPricingTrnNewDR.CheckZeroAll = 0
            aBoAAAUPricingTrnNewDR.CheckTB = 0
            aBoAAAUPricingTrnNewDR.CheckBS = 0
            aBoAAAUPricingTrnNewDR.CheckBFTB = 0
            aBoAAAUPricingTrnNewDR.CheckVal = 0
            aBoAAAUPricingTrnNewDR.UnitsCreated = 0
            aBoAAAUPricingTrnNewDR.UnitsRedeem = 0
            aBoAAAUPricingTrnNewDR.UnitsReInvest = 0
            aBoAAAUPricingTrnNewDR.UnitsBonus = 0
            aBoAAAUPricingTrnNewDR.EqualCreditUnit = 0
            aBoAAAUPricingTrnNewDR.ContRedeemUnit = 0
            aBoAAAUPricingTrnNewDR.DollarCreated = 0
            aBoAAAUPricingTrnNewDR.DollarRedeem = 0
            aBoAAAUPricingTrnNewDR.DollarReinvest = 0
            aBoAAAUPricingTrnNewDR.DollarBonus = 0
            aBoAAAUPricingTrnNewDR.EqualCreditAmt = 0
            aBoAAAUPricingTrnNewDR.ContRedeemAmt = 0
            ' UnitCreationMethod is copied before the call below, because the call takes it from
            ' this row.
            aBoAAAUPricingTrnNewDR.UnitCreationMethod = v_DR.UnitCreationMethod

            ' The call receives the row's dates, fund code and creation method, the
            ' brought-forward price rounded to the nearest value, the new buy price, and the row's
            ' unit and dollar movement fields. The rounding option and the number of places go in
            ' as well. The unit total below sums those fields as they stand after the call.
            Call CalcMCCurUnitInput(aBoAAAUPricingTrnNewDR.qValDate, aBoAAAUPricingTrnNewDR.LastValDate, aBoAAAUPricingTrnNewDR.qFundCode, aBoAAAUPricingTrnNewDR.UnitCreationMethod, Math.Round(aBoAAAUPricingTrnNewDR.ValPriceBF, v_DR.PubPriceRnding, MidpointRounding.AwayFromZero), aBoAAAUPricingTrnNewDR.BuyPrice, aBoAAAUPricingTrnNewDR.UnitsCreated, aBoAAAUPricingTrnNewDR.UnitsRedeem, aBoAAAUPricingTrnNewDR.UnitsReInvest, aBoAAAUPricingTrnNewDR.UnitsBonus, aBoAAAUPricingTrnNewDR.DollarCreated, aBoAAAUPricingTrnNewDR.DollarRedeem, aBoAAAUPricingTrnNewDR.DollarReinvest, aBoAAAUPricingTrnNewDR.DollarBonus, VarSetPublishRnd, v_DR.PubPriceRnding, aBoAAAUPricingTrnNewDR.EqualCreditUnit, aBoAAAUPricingTrnNewDR.ContRedeemUnit, aBoAAAUPricingTrnNewDR.EqualCreditAmt, aBoAAAUPricingTrnNewDR.ContRedeemAmt)
            ' All movements are simply added to the brought-forward units, so any movement that
            ' reduces units has to arrive as a negative value.
            aBoAAAUPricingTrnNewDR.TotalUnits = aBoAAAUPricingTrnNewDR.TotalUnitsBF + aBoAAAUPricingTrnNewDR.UnitsCreated + aBoAAAUPricingTrnNewDR.UnitsRedeem + aBoAAAUPricingTrnNewDR.UnitsReInvest + aBoAAAUPricingTrnNewDR.UnitsBonus + aBoAAAUPricingTrnNewDR.EqualCreditUnit + aBoAAAUPricingTrnNewDR.ContRedeemUnit

            ' dShare is the class's units, divided by the ratio, as a fraction of the source row's
            ' units. For example, 5,000 units at a ratio of 10 against 1,000 source units gives
            ' 0.5. When the source has no units the share is zero, and every scaled amount below
            ' becomes zero.
            If v_DR.TotalUnits = 0 Then
                dShare = 0
            Else
                dShare = aBoAAAUPricingTrnNewDR.TotalUnits / v_dUnitRatio / v_DR.TotalUnits
            End If

            ' Each amount is rounded to 2 places twice: once after taking the class's share and
            ' again after conversion. For example, 1,000.005 × 0.5 = 500.0025 rounds to 500.00,
            ' and 500.00 × 3.5 = 1,750.00.
            aBoAAAUPricingTrnNewDR.EquityLoc = Math.Round(Math.Round(v_DR.EquityLoc * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.EquityFXN = Math.Round(Math.Round(v_DR.EquityFXN * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BondLoc = Math.Round(Math.Round(v_DR.BondLoc * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BondFXN = Math.Round(Math.Round(v_DR.BondFXN * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.Trusts = Math.Round(Math.Round(v_DR.Trusts * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.Repo = Math.Round(Math.Round(v_DR.Repo * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.DevMV = Math.Round(Math.Round(v_DR.DevMV * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthersMV = Math.Round(Math.Round(v_DR.OthersMV * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            ' The source cash plus the source day's dollar movements is scaled and converted. The
            ' new row's own dollar movements from CalcMCCurUnitInput are then subtracted. GAV adds
            ' those movements back, so its cash part equals the converted share of the source cash
            ' and movements.
            aBoAAAUPricingTrnNewDR.Cash = Math.Round(Math.Round((v_DR.Cash + v_DR.DollarBonus + v_DR.DollarCreated + v_DR.DollarRedeem + v_DR.DollarReinvest + v_DR.EqualCreditAmt + v_DR.ContRedeemAmt) * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero) - (aBoAAAUPricingTrnNewDR.DollarBonus + aBoAAAUPricingTrnNewDR.DollarCreated + aBoAAAUPricingTrnNewDR.DollarRedeem + aBoAAAUPricingTrnNewDR.DollarReinvest + aBoAAAUPricingTrnNewDR.EqualCreditAmt + aBoAAAUPricingTrnNewDR.ContRedeemAmt)
            aBoAAAUPricingTrnNewDR.CashFX = Math.Round(Math.Round(v_DR.CashFX * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TradeDebtor = Math.Round(Math.Round(v_DR.TradeDebtor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TradeCreditor = Math.Round(Math.Round(v_DR.TradeCreditor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngtDebtor = Math.Round(Math.Round(v_DR.MngtDebtor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngtCreditor = Math.Round(Math.Round(v_DR.MngtCreditor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.DivAccrual = Math.Round(Math.Round(v_DR.DivAccrual * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.DivTaxRec = Math.Round(Math.Round(v_DR.DivTaxRec * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthDebtor = Math.Round(Math.Round(v_DR.OthDebtor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthCreditor = Math.Round(Math.Round(v_DR.OthCreditor * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.ProTax = Math.Round(Math.Round(v_DR.ProTax * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.ProDefTax = Math.Round(Math.Round(v_DR.ProDefTax * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.ProDistri = Math.Round(Math.Round(v_DR.ProDistri * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.Others = Math.Round(Math.Round(v_DR.Others * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.SumCF = Math.Round(Math.Round(v_DR.SumCF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngFeeBF = Math.Round(Math.Round(v_DR.MngFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngRebateBF = Math.Round(Math.Round(v_DR.MngRebateBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TrusteeFeeBF = Math.Round(Math.Round(v_DR.TrusteeFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.AuditorFeeBF = Math.Round(Math.Round(v_DR.AuditorFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.CustodianFeeBF = Math.Round(Math.Round(v_DR.CustodianFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BrokerageFeeBF = Math.Round(Math.Round(v_DR.BrokerageFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthCharges1BF = Math.Round(Math.Round(v_DR.OthCharges1BF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthCharges2BF = Math.Round(Math.Round(v_DR.OthCharges2BF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.LicensesFeesBF = Math.Round(Math.Round(v_DR.LicensesFeesBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTRevChargeBF = Math.Round(Math.Round(v_DR.GSTRevChargeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.PerfFeeBF = Math.Round(Math.Round(v_DR.PerfFeeBF * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngFee = Math.Round(Math.Round(v_DR.MngFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MngRebate = Math.Round(Math.Round(v_DR.MngRebate * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OneDayMngRebate = Math.Round(Math.Round(v_DR.OneDayMngRebate * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.Distribution = Math.Round(Math.Round(v_DR.Distribution * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TrusteeFee = Math.Round(Math.Round(v_DR.TrusteeFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.AuditorFee = Math.Round(Math.Round(v_DR.AuditorFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.CustodianFee = Math.Round(Math.Round(v_DR.CustodianFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OneDayCustodianFee = Math.Round(Math.Round(v_DR.OneDayCustodianFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BrokerageFee = Math.Round(Math.Round(v_DR.BrokerageFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OneDayBrokerageFee = Math.Round(Math.Round(v_DR.OneDayBrokerageFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthCharges1 = Math.Round(Math.Round(v_DR.OthCharges1 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OthCharges2 = Math.Round(Math.Round(v_DR.OthCharges2 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.LicensesFees = Math.Round(Math.Round(v_DR.LicensesFees * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTRevCharge = Math.Round(Math.Round(v_DR.GSTRevCharge * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.PerfFee = Math.Round(Math.Round(v_DR.PerfFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.PerfFeeC = Math.Round(Math.Round(v_DR.PerfFeeC * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTMngFee = Math.Round(Math.Round(v_DR.GSTMngFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTTrusteeFee = Math.Round(Math.Round(v_DR.GSTTrusteeFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTAuditorFee = Math.Round(Math.Round(v_DR.GSTAuditorFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTCustodianFee = Math.Round(Math.Round(v_DR.GSTCustodianFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTBrokerageFee = Math.Round(Math.Round(v_DR.GSTBrokerageFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTOthCharges1 = Math.Round(Math.Round(v_DR.GSTOthCharges1 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTOthCharges2 = Math.Round(Math.Round(v_DR.GSTOthCharges2 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTLicensesFees = Math.Round(Math.Round(v_DR.GSTLicensesFees * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTPerfFee = Math.Round(Math.Round(v_DR.GSTPerfFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.GSTPerfFeeC = Math.Round(Math.Round(v_DR.GSTPerfFeeC * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxAllowExp = Math.Round(Math.Round(v_DR.TaxAllowExp * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxGrossIncomeChrg = Math.Round(Math.Round(v_DR.TaxGrossIncomeChrg * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxAggregrateGrossInc = Math.Round(Math.Round(v_DR.TaxAggregrateGrossInc * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxInc = Math.Round(Math.Round(v_DR.TaxInc * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxAllowExp = Math.Round(Math.Round(v_DR.TaxAllowExp * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxIncToday = Math.Round(Math.Round(v_DR.TaxIncToday * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.TaxDefToday = Math.Round(Math.Round(v_DR.TaxDefToday * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.FXDivDebtors = Math.Round(Math.Round(v_DR.FXDivDebtors * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.FXDebtors = Math.Round(Math.Round(v_DR.FXDebtors * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.FXCreditors = Math.Round(Math.Round(v_DR.FXCreditors * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            ' Rates, methods and flags are copied unchanged. Only money amounts are scaled by
            ' dShare and converted.
            aBoAAAUPricingTrnNewDR.TaxRate = v_DR.TaxRate
            aBoAAAUPricingTrnNewDR.MngFeeRate = v_DR.MngFeeRate
            aBoAAAUPricingTrnNewDR.TrusteeFeeRate = v_DR.TrusteeFeeRate
            aBoAAAUPricingTrnNewDR.AuditorFeeAmt = Math.Round(Math.Round(v_DR.AuditorFeeAmt * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.CustodianFeeRate = v_DR.CustodianFeeRate
            aBoAAAUPricingTrnNewDR.CustodianFeeAmt = Math.Round(Math.Round(v_DR.CustodianFeeAmt * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BrokerageFeeRate = v_DR.BrokerageFeeRate
            aBoAAAUPricingTrnNewDR.OthCharges1Rate = v_DR.OthCharges1Rate
            aBoAAAUPricingTrnNewDR.OthCharges2Rate = v_DR.OthCharges2Rate
            aBoAAAUPricingTrnNewDR.LicenseFeeRate = v_DR.LicenseFeeRate
            aBoAAAUPricingTrnNewDR.GSTFeeRate = v_DR.GSTFeeRate
            aBoAAAUPricingTrnNewDR.PerfFeeRate = v_DR.PerfFeeRate
            aBoAAAUPricingTrnNewDR.HurdleRate = v_DR.HurdleRate
            aBoAAAUPricingTrnNewDR.OtherFeeAmt = Math.Round(Math.Round(v_DR.OtherFeeAmt * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.MinTrusteeFeeAmt = Math.Round(Math.Round(v_DR.MinTrusteeFeeAmt * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.BenchmarkIndex = v_DR.BenchmarkIndex
            aBoAAAUPricingTrnNewDR.BuySellDiff = v_DR.BuySellDiff
            aBoAAAUPricingTrnNewDR.FeeCalcMethod = v_DR.FeeCalcMethod
            aBoAAAUPricingTrnNewDR.TaxCalcMethod = v_DR.TaxCalcMethod
            aBoAAAUPricingTrnNewDR.RebateMethod = v_DR.RebateMethod
            aBoAAAUPricingTrnNewDR.PerfFeeCalcMethod = v_DR.PerfFeeCalcMethod
            aBoAAAUPricingTrnNewDR.UnitCreationSettLag = v_DR.UnitCreationSettLag
            aBoAAAUPricingTrnNewDR.UnitCancellationSettLag = v_DR.UnitCancellationSettLag
            ' CloseFlag comes from the caller and is not taken from the source row.
            aBoAAAUPricingTrnNewDR.CloseFlag = v_sCloseFlag
            aBoAAAUPricingTrnNewDR.PubPriceRnding = v_DR.PubPriceRnding
            aBoAAAUPricingTrnNewDR.PublishPriceRoundOption = VarSetPublishRnd
            ' The two-argument If uses VarSetCrCnFXGainInClass when it is not Nothing, and
            ' otherwise falls back to the source row's value.
            aBoAAAUPricingTrnNewDR.CrCnFXGainInClass = If(VarSetCrCnFXGainInClass, v_DR.CrCnFXGainInClass)
            ' The override amounts are scaled and converted in the same way as the computed
            ' amounts.
            aBoAAAUPricingTrnNewDR.OvrMngFee = Math.Round(Math.Round(v_DR.OvrMngFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrMngRebate = Math.Round(Math.Round(v_DR.OvrMngRebate * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrTrusteeFee = Math.Round(Math.Round(v_DR.OvrTrusteeFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrCustodianFee = Math.Round(Math.Round(v_DR.OvrCustodianFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrTaxIncToday = Math.Round(Math.Round(v_DR.OvrTaxIncToday * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrTaxDefToday = Math.Round(Math.Round(v_DR.OvrTaxDefToday * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrDistribution = Math.Round(Math.Round(v_DR.OvrDistribution * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrAuditorFee = Math.Round(Math.Round(v_DR.OvrAuditorFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrOthCharges1 = Math.Round(Math.Round(v_DR.OvrOthCharges1 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrOthCharges2 = Math.Round(Math.Round(v_DR.OvrOthCharges2 * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrLicenseFee = Math.Round(Math.Round(v_DR.OvrLicenseFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrGSTRevCharge = Math.Round(Math.Round(v_DR.OvrGSTRevCharge * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrBrokerageFee = Math.Round(Math.Round(v_DR.OvrBrokerageFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrPerfFee = Math.Round(Math.Round(v_DR.OvrPerfFee * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            aBoAAAUPricingTrnNewDR.OvrPerfFeeC = Math.Round(Math.Round(v_DR.OvrPerfFeeC * dShare, 2, MidpointRounding.AwayFromZero) * VarExchgRate, 2, MidpointRounding.AwayFromZero)
            ' OvrBuyPrice and OvrMCR are zeroed instead of copied, so these source overrides are
            ' not carried into this row.
            aBoAAAUPricingTrnNewDR.OvrBuyPrice = 0
            aBoAAAUPricingTrnNewDR.OvrMCR = 0
            aBoAAAUPricingTrnNewDR.GSTFlagMngFee = v_DR.GSTFlagMngFee
            aBoAAAUPricingTrnNewDR.GSTFlagTrusteeFee = v_DR.GSTFlagTrusteeFee
            aBoAAAUPricingTrnNewDR.GSTFlagCustodianFee = v_DR.GSTFlagCustodianFee
            aBoAAAUPricingTrnNewDR.GSTFlagAuditorFee = v_DR.GSTFlagAuditorFee
            aBoAAAUPricingTrnNewDR.GSTFlagOthCharges1 = v_DR.GSTFlagOthCharges1
            aBoAAAUPricingTrnNewDR.GSTFlagOthCharges2 = v_DR.GSTFlagOthCharges2
            aBoAAAUPricingTrnNewDR.GSTFlagLicenseFee = v_DR.GSTFlagLicenseFee
            aBoAAAUPricingTrnNewDR.GSTFlagBrokerageFee = v_DR.GSTFlagBrokerageFee
            aBoAAAUPricingTrnNewDR.GSTFlagPerfFee = v_DR.GSTFlagPerfFee
            aBoAAAUPricingTrnNewDR.GSTFlagPerfFeeC = v_DR.GSTFlagPerfFeeC
            aBoAAAUPricingTrnNewDR.DistriStatus = v_DR.DistriStatus
            aBoAAAUPricingTrnNewDR.Remarks = v_DR.Remarks
            aBoAAAUPricingTrnNewDR.ExtFlag = v_DR.ExtFlag
            ' ExchgRate stores the current-date rate actually used for the conversions above. The
            ' last-date rate is not stored.
            aBoAAAUPricingTrnNewDR.UnitRatio = v_dUnitRatio
            aBoAAAUPricingTrnNewDR.qCurrencyCode = v_sMCCurrency
            aBoAAAUPricingTrnNewDR.RefFundCode = v_sRefFundCode
            aBoAAAUPricingTrnNewDR.ExchgRate = VarExchgRate
            aBoAAAUPricingTrnNewDR.UPMethod = 2
            ' LastCalculation and KeyInDate come from two separate calls to G_dtSysNow. KeyInBy is
            ' the identity of the calling service client, taken from
            ' ServiceSecurityContext.Current.
            aBoAAAUPricingTrnNewDR.LastCalculation = G_dtSysNow()
            aBoAAAUPricingTrnNewDR.KeyInDate = G_dtSysNow()
            aBoAAAUPricingTrnNewDR.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' This receives the row before the GAV, NAV and CalcFlag assignments below, so it
            ' sees those fields as they stand here.
            aBoAAAUPricingTrnNewDR.BCC = callWeKnowUDont(aBoAAAUPricingTrnNewDR)
            ' GAVx adds the asset and liability lines, the brought-forward fee accruals, the
            ' distribution, and the day's expense lines and their GST. The day's tax enters here
            ' only when iValueAddedTaxAfterTax is 1. The dollar movements are not included.
            aBoAAAUPricingTrnNewDR.GAVx = aBoAAAUPricingTrnNewDR.EquityLoc + aBoAAAUPricingTrnNewDR.EquityFXN + aBoAAAUPricingTrnNewDR.BondLoc + aBoAAAUPricingTrnNewDR.BondFXN + aBoAAAUPricingTrnNewDR.Trusts + aBoAAAUPricingTrnNewDR.Repo + aBoAAAUPricingTrnNewDR.DevMV + aBoAAAUPricingTrnNewDR.OthersMV + aBoAAAUPricingTrnNewDR.Cash + aBoAAAUPricingTrnNewDR.CashFX + aBoAAAUPricingTrnNewDR.TradeDebtor + aBoAAAUPricingTrnNewDR.TradeCreditor + aBoAAAUPricingTrnNewDR.MngtDebtor + aBoAAAUPricingTrnNewDR.MngtCreditor + aBoAAAUPricingTrnNewDR.DivAccrual + aBoAAAUPricingTrnNewDR.DivTaxRec + aBoAAAUPricingTrnNewDR.OthDebtor + aBoAAAUPricingTrnNewDR.OthCreditor + aBoAAAUPricingTrnNewDR.ProTax + aBoAAAUPricingTrnNewDR.ProDefTax + aBoAAAUPricingTrnNewDR.ProDistri + aBoAAAUPricingTrnNewDR.Others + aBoAAAUPricingTrnNewDR.MngFeeBF + aBoAAAUPricingTrnNewDR.MngRebateBF + aBoAAAUPricingTrnNewDR.TrusteeFeeBF + aBoAAAUPricingTrnNewDR.AuditorFeeBF + aBoAAAUPricingTrnNewDR.CustodianFeeBF + aBoAAAUPricingTrnNewDR.BrokerageFeeBF + aBoAAAUPricingTrnNewDR.OthCharges1BF + aBoAAAUPricingTrnNewDR.OthCharges2BF + aBoAAAUPricingTrnNewDR.LicensesFeesBF + aBoAAAUPricingTrnNewDR.GSTRevChargeBF + aBoAAAUPricingTrnNewDR.Distribution + aBoAAAUPricingTrnNewDR.AuditorFee + aBoAAAUPricingTrnNewDR.CustodianFee + aBoAAAUPricingTrnNewDR.BrokerageFee + aBoAAAUPricingTrnNewDR.OthCharges1 + aBoAAAUPricingTrnNewDR.OthCharges2 + aBoAAAUPricingTrnNewDR.GSTRevCharge + (aBoAAAUPricingTrnNewDR.TaxIncToday * iValueAddedTaxAfterTax) + (aBoAAAUPricingTrnNewDR.TaxDefToday * iValueAddedTaxAfterTax) + aBoAAAUPricingTrnNewDR.GSTAuditorFee + aBoAAAUPricingTrnNewDR.GSTCustodianFee + aBoAAAUPricingTrnNewDR.GSTBrokerageFee + aBoAAAUPricingTrnNewDR.GSTOthCharges1 + aBoAAAUPricingTrnNewDR.GSTOthCharges2

            ' GAV is GAVx plus the day's dollar movements, which are the same movements subtracted
            ' from Cash above.
            aBoAAAUPricingTrnNewDR.GAV = aBoAAAUPricingTrnNewDR.GAVx + aBoAAAUPricingTrnNewDR.DollarBonus + aBoAAAUPricingTrnNewDR.DollarCreated + aBoAAAUPricingTrnNewDR.DollarRedeem + aBoAAAUPricingTrnNewDR.DollarReinvest + aBoAAAUPricingTrnNewDR.EqualCreditAmt + aBoAAAUPricingTrnNewDR.ContRedeemAmt

            ' NAVx deducts the day's management, trustee and licence fees and their GST from GAVx.
            ' It adds tax only when iValueAddedTaxAfterTax is 0. It leaves out the performance
            ' fees and the dollar movements.
            aBoAAAUPricingTrnNewDR.NAVx = aBoAAAUPricingTrnNewDR.GAVx + aBoAAAUPricingTrnNewDR.MngFee + aBoAAAUPricingTrnNewDR.MngRebate + aBoAAAUPricingTrnNewDR.TrusteeFee + aBoAAAUPricingTrnNewDR.LicensesFees + aBoAAAUPricingTrnNewDR.GSTMngFee + aBoAAAUPricingTrnNewDR.GSTTrusteeFee + aBoAAAUPricingTrnNewDR.GSTLicensesFees + (aBoAAAUPricingTrnNewDR.TaxIncToday * (1 - iValueAddedTaxAfterTax)) + (aBoAAAUPricingTrnNewDR.TaxDefToday * (1 - iValueAddedTaxAfterTax))

            ' NAV starts from GAV, so it includes the dollar movements. It adds the same fee terms
            ' as NAVx together with both performance fees and their GST.
            aBoAAAUPricingTrnNewDR.NAV = aBoAAAUPricingTrnNewDR.GAV + aBoAAAUPricingTrnNewDR.MngFee + aBoAAAUPricingTrnNewDR.MngRebate + aBoAAAUPricingTrnNewDR.TrusteeFee + aBoAAAUPricingTrnNewDR.LicensesFees + aBoAAAUPricingTrnNewDR.GSTMngFee + aBoAAAUPricingTrnNewDR.GSTTrusteeFee + aBoAAAUPricingTrnNewDR.GSTLicensesFees + aBoAAAUPricingTrnNewDR.PerfFee + aBoAAAUPricingTrnNewDR.GSTPerfFee + aBoAAAUPricingTrnNewDR.PerfFeeC + aBoAAAUPricingTrnNewDR.GSTPerfFeeC + (aBoAAAUPricingTrnNewDR.TaxIncToday * (1 - iValueAddedTaxAfterTax)) + (aBoAAAUPricingTrnNewDR.TaxDefToday * (1 - iValueAddedTaxAfterTax))

            ' An open-only run writes the row with CalcFlag False; otherwise CalcFlag is True.
            aBoAAAUPricingTrnNewDR.CalcFlag = IIf(v_bOpenOnly, False, True)

            ' AcceptChanges moves the new row to the Unchanged state, which SetAdded and
            ' SetModified require. The row then becomes an insert when no row existed for the date
            ' and an update when one did.
            dtBoAAAUPricingTrnNowDT.Rows.Add(aBoAAAUPricingTrnNewDR)
            aBoAAAUPricingTrnNewDR.AcceptChanges()

            If oBoAAAUPricingTrnDT.Count = 0 Then
                aBoAAAUPricingTrnNewDR.SetAdded()
            Else
                aBoAAAUPricingTrnNewDR.SetModified()
            End If

            ' Only the one prepared row is in this table, so the Update call writes exactly that
            ' row.
            UpTrnTA.Update(dtBoAAAUPricingTrnNowDT)

            ' The success line names the fund code of the saved row. The rate source text from the
            ' exchange-rate lookup is added between bars when there is any.
            If sChkRateSrc = "" Then
                r_sMsg &= vbCrLf & "Successful - " & dtBoAAAUPricingTrnNowDT(0).qFundCode
            Else
                r_sMsg &= vbCrLf & "Successful - " & dtBoAAAUPricingTrnNowDT(0).qFundCode & " - |" & sChkRateSrc & "|"
            End If

            FcnRet = True

            Return FcnRet

        End Function


#End Region

    End Class

End Namespace
