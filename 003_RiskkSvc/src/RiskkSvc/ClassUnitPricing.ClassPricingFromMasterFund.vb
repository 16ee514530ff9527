' Computes and saves one day's unit price for a fund class that takes its value from a master
' fund. UpdUPTrnMCRNew loads the class's pricing rows for the valuation date and the last
' valuation date. It carries rates, flags, the high-water mark and brought-forward values into a
' new row. It then derives the class's share of the master fund (its MCR) and builds GAV, fees,
' performance fees, NAV, unit totals and buy, sell and valuation prices. Amounts live in two
' currencies: base-currency totals in local variables and the MCR extension row, and
' pricing-currency figures on the main row, converted with today's or the last exchange rate. The
' method leans on class-level fields it never sets (VarSet* settings, VarMC* balances, VarMNAV,
' VarGAV), calls GetMCUPGav before the steps that read them, and finally saves both rows as an
' insert or an update, depending on whether a row for the date already existed.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

#Region "General Function - Master fund/feeder fund today Price calculation"

    ''' <summary>
    ''' Returns True once both rows are saved. Returns False, with r_sErrMesg set and nothing
    ''' written, when the master fund is dormant or inactive, and throws when either exchange rate
    ''' is zero on a full run. When v_bOpenOnly is True, no rates are looked up and the row is saved
    ''' with zero prices and fees. The fee, distribution and performance-fee outputs are
    ''' base-currency amounts rounded to 2 decimals and are assigned only on a full run; r_sMsg is
    ''' appended to and never cleared here.
    ''' </summary>
    Public Function UpdUPTrnMCRNew(ByVal v_sMCFundCode As String, ByVal v_sMstFundCode As String, ByVal v_dtValDate As Date _
                            , ByVal v_dtLastValDate As Date, v_bOpenOnly As Boolean, ByRef r_dMCFundMngFee As Double _
                           , ByRef r_dMCFundTrusteeFee As Double, ByRef r_dMCFundLicensesFee As Double _
                           , ByRef r_dMCFundMngFeex As Double _
                           , ByRef r_dMCFundTrusteeFeex As Double, ByRef r_dMCFundLicensesFeex As Double _
                           , ByRef r_dMCFundPerfFee As Double, ByRef r_dMCFundPerfFeex As Double _
                           , ByRef r_dGSTMCFundMngFee As Double _
                           , ByRef r_dGSTMCFundTrusteeFee As Double, ByRef r_dGSTMCFundLicensesFee As Double _
                           , ByRef r_dGSTMCFundMngFeex As Double _
                           , ByRef r_dGSTMCFundTrusteeFeex As Double, ByRef r_dGSTMCFundLicensesFeex As Double _
                           , ByRef r_dGSTMCFundPerfFee As Double, ByRef r_dGSTMCFundPerfFeex As Double, ByRef r_dMCFundDistribution As Double _
                           , ByRef r_dMCFundPerfFeeC As Double, ByRef r_dMCFundPerfFeeCx As Double _
                       , ByRef r_dGSTMCFundPerfFeeC As Double, ByRef r_dGSTMCFundPerfFeeCx As Double, ByRef r_sMsg As String, ByRef r_sErrMesg As String _
                           , ByRef r_dMCR As Double) As Boolean

        'for master fund/feeder fund today price calculation

        Dim v_bResult As Boolean = False

        ' Adapter for the main pricing transaction table. dtToday and dtYdy receive the stored
        ' rows for the two dates, while dsNewAAAUPri is a scratch table that will hold only the
        ' newly built row for the final Update.
        Dim adpt As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        adpt.Connection = GetConnection()

        Dim dtToday As New DsProGenUp.BoAAAUPricingTrnDataTable()
        Dim drNewAAAUPri As DsProGenUp.BoAAAUPricingTrnRow
        Dim dsNewAAAUPri As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim dtYdy As New DsProGenUp.BoAAAUPricingTrnDataTable()

        ' Same arrangement for the MCR extension table, which keeps the base-currency class
        ' figures and the ratio for each fund and date.
        Dim adptMCR As New DsProGenUpTableAdapters.BoAAAUPricingTrnMCRExtTableAdapter
        adptMCR.Connection = GetConnection()

        Dim dtTodayMCR As New DsProGenUp.BoAAAUPricingTrnMCRExtDataTable()
        Dim dtYdyMCR As New DsProGenUp.BoAAAUPricingTrnMCRExtDataTable()
        Dim drNewAAAUPriMCR As DsProGenUp.BoAAAUPricingTrnMCRExtRow
        Dim dsNewAAAUPriMCR As New DsProGenUp.BoAAAUPricingTrnMCRExtDataTable

        ' Base-currency working totals. VarChgInNAV is the class GAV before unit flows and
        ' VarUnitBFTotalFeesUnit the GAV after them. VarTNAVBFTotalFees and VarTNAVMngFee are the
        ' matching NAVs, and VarUnitMCR is the class's ratio to the master fund.
        Dim VarChgInNAV As Double = 0, VarUnitBFTotalFeesUnit As Double = 0, VarTNAVBFTotalFees As Double = 0, VarTNAVMngFee As Double = 0 _
            , VarUnitBFTotalFees As Double = 0, VarUnitBFMngFeeUnit As Double = 0, VarUnitMCR As Double = 0
        ' These receive performance-fee results. They start at the Double default of zero, which
        ' matters on paths where no call updates them.
        Dim VarPerfFee As Double, VarGSTPerfFee As Double, VarPerfFeeC As Double, VarGSTPerfFeeC As Double
        Dim VarLastGav As Double, VarUnitBFDividendUnit As Double
        Dim VarMCAdjFx As Double, VarMCAdjFeex As Double

        ' Filled from the fund setup. Any valuation date on or before VarFundEndInitOffPeriod is
        ' treated as inside the initial offer period, where prices are fixed at
        ' VarFundInitOffPrice.
        Dim VarFundEndInitOffPeriod As Date
        Dim VarFundInitOffPrice As Decimal

        ' Reset first, so the early exits below leave a zero ratio for the caller.
        r_dMCR = 0

        ' Passed to GetExchgRate and appended to the success message at the end if it is no longer
        ' empty.
        Dim VarExistMst As String = ""

        'validate if fund current period is within offer period
        VarFundEndInitOffPeriod = CDate(GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", v_sMCFundCode, ""))
        Dim VarCurrencyCode As String

        Dim VarGrossPerfFeePrice As Decimal
        VarGrossPerfFeePrice = 0
        ' The dormant flag is a report attribute of the master fund. The fund code has its single
        ' quotes doubled because it is spliced into the extra filter text.
        Dim blnDormant As Boolean = CBool(GetDesc("Value", "aaDORDAVIORptAttributeSdf", "qRptAttGrp", "FUND", " And qFundCode ='" & Replace(v_sMstFundCode, "'", "''") & "' and Attribute = 'Dormant'"))
        Dim blnInactive As Boolean = CBool(GetDesc("Inactive", "aaDORDAVIOFundSdf", "qFundCode", v_sMstFundCode, ""))

        ' These checks run before anything is read or written. Exit Function returns the Boolean
        ' default, False, with only r_sErrMesg set.
        If blnDormant = True Then
            r_sErrMesg = "Unable to Perform Update, " & v_sMstFundCode & " is a Dormant Fund"
            Exit Function
        Else
            If blnInactive = True Then
                r_sErrMesg = "Fund Deactivated, Unable to Update"
                Exit Function
            End If
        End If

        ' Fresh rows from the scratch tables. They are filled field by field and only added to
        ' their tables just before saving.
        drNewAAAUPri = dsNewAAAUPri.NewBoAAAUPricingTrnRow
        drNewAAAUPriMCR = dsNewAAAUPriMCR.NewBoAAAUPricingTrnMCRExtRow

        ' An empty dtToday means this date has never been priced, which later makes the save an
        ' insert instead of an update.
        dtToday = adpt.GetDataByDateByFund(v_dtValDate, v_sMCFundCode)
        dtYdy = adpt.GetDataByDateByFund(v_dtLastValDate, v_sMCFundCode)

        ' This adapter takes fund then date, the reverse of the argument order used just above.
        dtTodayMCR = adptMCR.GetDataByFundNDate(v_sMCFundCode, v_dtValDate)
        dtYdyMCR = adptMCR.GetDataByFundNDate(v_sMCFundCode, v_dtLastValDate)

        Dim adptCF As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter

        adptCF.Connection = GetConnection()
        ' VarFundCurrency is the master fund's currency and VarCurrencyCode the class's pricing
        ' currency. The rate between them turns base-currency amounts into pricing-currency ones
        ' by multiplication, as GAVx shows further down.
        VarFundCurrency = adptCF.GetFundCurrency(v_sMstFundCode)
        VarCurrencyCode = adptCF.GetPricingCurrency(v_sMCFundCode)

        ' Used as a 0/1 multiplier. With the flag at 1, TaxIncToday and TaxDefToday are counted
        ' among the balances in VarUnitBFTotalFees; at 0 they are added to the NAV totals instead,
        ' so each amount lands in exactly one of the two.
        Dim nGSTAsCostFlag As Integer = 0
        If VarUPAUMFeeAfterTax = True Then
            nGSTAsCostFlag = 1
        End If

        ' A full run needs both today's and the last date's rate. A zero rate aborts with an
        ' exception because the conversions below divide by or multiply with it. Open-only runs
        ' set both rates to zero and skip every one of those conversions.
        If v_bOpenOnly = False Then
            VarExchgRate = GetExchgRate(v_dtValDate, VarFundCurrency, VarCurrencyCode, 1, "V", 3, VarExistMst, r_sErrMesg, GetFundFxSource(v_sMstFundCode))
            If VarExchgRate = 0 Then
                r_sErrMesg = "UP Publish Other Currency: Exchange Rate not available on " & v_dtValDate.ToString("dd-MMM-yyyy") & " for " & VarCurrencyCode & " " & VarFundCurrency
                Throw New Exception("Process Aborted! " & r_sErrMesg)
            End If
            VarLstExchgRate = GetExchgRate(v_dtLastValDate, VarFundCurrency, VarCurrencyCode, 1, "V", 3, VarExistMst, r_sErrMesg, GetFundFxSource(v_sMstFundCode))
            If VarLstExchgRate = 0 Then
                r_sErrMesg = "UP Publish Other Currency: Exchange Rate not available on " & v_dtLastValDate.ToString("dd-MMM-yyyy") & " for " & VarCurrencyCode & " " & VarFundCurrency
                Throw New Exception("Process Aborted! " & r_sErrMesg)
            End If
        Else
            VarExchgRate = 0
            VarLstExchgRate = 0
        End If

        ' Clears any text GetExchgRate left in r_sErrMesg once both lookups have succeeded.
        r_sErrMesg = ""

        'Today
        drNewAAAUPri.qValDate = v_dtValDate
        drNewAAAUPri.qFundCode = v_sMCFundCode
        drNewAAAUPri.LastValDate = v_dtLastValDate

        drNewAAAUPri.Frequency = VarSetFrequency
        drNewAAAUPri.UnitCreationMethod = VarSetUnitCreationMethod
        drNewAAAUPri.BenchmarkIndex = VarSetBenchmarkIndex
        drNewAAAUPri.FeeCalcMethod = VarSetFeeCalcMethod
        drNewAAAUPri.PerfFeeCalcMethod = VarSetPerFeeCalcMethod
        drNewAAAUPri.DistriStatus = VarDistriStatus
        drNewAAAUPri.GSTFlagCustodianFee = VarGSTFlagCustodianFee
        drNewAAAUPri.GSTFlagAuditorFee = VarGSTFlagAuditorFee
        drNewAAAUPri.GSTFlagOthCharges1 = VarGSTFlagOthCharges1
        drNewAAAUPri.GSTFlagOthCharges2 = VarGSTFlagOthCharges2
        drNewAAAUPri.GSTFlagBrokerageFee = VarGSTFlagBrokerageFee

        ' Starts at zero, so for unit creation method A the early CalcMCCurUnitInput call receives
        ' a zero buy price. Other methods call it only after BuyPrice has been computed.
        drNewAAAUPri.BuyPrice = 0 'initial

        ' With no row on the last date, today's row (if any) stands in as yesterday and
        ' LastValDate is pulled to today. The brought-forward checks further down then choose zero
        ' opening units and values.
        If dtYdy.Rows.Count = 0 Then
            dtYdy = adpt.GetDataByDateByFund(v_dtValDate, v_sMCFundCode)
            drNewAAAUPri.LastValDate = v_dtValDate
        End If

        ' Settings come from one of three sources. A brand-new first day takes the setup defaults.
        ' A new day after an existing one copies rates, flags, lags and high-water data from
        ' yesterday. A re-run of an existing day keeps its own stored rates and overrides but
        ' still brings forward yesterday's price and NAV.
        If dtToday.Rows.Count = 0 Then
            'yet to exist in system
            If v_dtValDate = v_dtLastValDate Or dtYdy.Rows.Count = 0 Then

                drNewAAAUPri.PubPriceRnding = VarSetPubPriceRnding
                drNewAAAUPri.MngFeeRate = VarSetManagerFeeRate.ToString
                drNewAAAUPri.TrusteeFeeRate = VarSetTrusteeFeeRate.ToString
                drNewAAAUPri.GSTFeeRate = VarSetGSTFeeRate
                drNewAAAUPri.LicenseFeeRate = VarSetLicenseFeeRate.ToString
                drNewAAAUPri.PerfFeeRate = VarSetPerfFeeRate
                drNewAAAUPri.HurdleRate = VarSetHurdleRate
                drNewAAAUPri.MinTrusteeFeeAmt = 0
                drNewAAAUPri.BuySellDiff = VarSetBuySellDiff
                drNewAAAUPri.OvrBuyPrice = 0 ' replaced to be nullable
                drNewAAAUPri.OvrMCR = 0 ' replaced to be nullable
                drNewAAAUPri.GSTFlagMngFee = VarGSTFlagMngFee
                drNewAAAUPri.GSTFlagTrusteeFee = VarGSTFlagTrusteeFee
                drNewAAAUPri.GSTFlagLicenseFee = VarGSTFlagLicenseFee
                drNewAAAUPri.GSTFlagPerfFee = VarGSTFlagPerfFee
                drNewAAAUPri.GSTFlagPerfFeeC = VarGSTFlagPerfFeeC
                drNewAAAUPri.Remarks = "" ' replaced to be nullable
                drNewAAAUPri.ExtFlag = 2
                drNewAAAUPri.ValPriceBF = 0
                drNewAAAUPri.NAVBF = 0
                drNewAAAUPri.FXDivDebtors = 0
                drNewAAAUPri.OvrMngFee = 0
                drNewAAAUPri.OvrTrusteeFee = 0 ' replaced to be nullable
                drNewAAAUPri.OvrLicenseFee = 0
                drNewAAAUPri.OvrPerfFee = 0
                drNewAAAUPri.OvrPerfFeeC = 0
                drNewAAAUPri.OvrDistribution = 0 ' replaced to be nullable 
                drNewAAAUPri.OtherFeeAmt = 0 ' replaced to be nullable 

                drNewAAAUPri.UnitCreationSettLag = VarSetUnitCreationSettLag
                drNewAAAUPri.UnitCancellationSettLag = VarSetUnitCancellationSettLag
                drNewAAAUPri.HWM = 0
                drNewAAAUPri.HWMDate = "01-JAN-1900"
                drNewAAAUPri.OvrHWM = 0 'replaced to be nullable
                drNewAAAUPri.OvrHWMDate = "01-JAN-3000"
                drNewAAAUPri.PerfFee = 0
                drNewAAAUPri.GSTPerfFee = 0
                drNewAAAUPri.PerfFeeC = 0
                drNewAAAUPri.GSTPerfFeeC = 0
                drNewAAAUPri.PublishPriceRoundOption = VarSetPublishRnd
                drNewAAAUPri.CrCnFXGainInClass = VarSetCrCnFXGainInClass

            Else
                ' Overrides and today's fee figures are reset to zero, so nothing entered for
                ' yesterday carries into a new day. Rates, flags and lags carry forward unchanged.
                drNewAAAUPri.PubPriceRnding = dtYdy(0).PubPriceRnding
                drNewAAAUPri.MngFeeRate = dtYdy(0).MngFeeRate
                drNewAAAUPri.TrusteeFeeRate = dtYdy(0).TrusteeFeeRate
                drNewAAAUPri.GSTFeeRate = dtYdy(0).GSTFeeRate
                drNewAAAUPri.LicenseFeeRate = dtYdy(0).LicenseFeeRate
                drNewAAAUPri.PerfFeeRate = dtYdy(0).PerfFeeRate
                drNewAAAUPri.HurdleRate = dtYdy(0).HurdleRate
                drNewAAAUPri.MinTrusteeFeeAmt = dtYdy(0).MinTrusteeFeeAmt
                drNewAAAUPri.BuySellDiff = dtYdy(0).BuySellDiff
                drNewAAAUPri.OvrBuyPrice = 0
                drNewAAAUPri.OvrMCR = 0
                drNewAAAUPri.GSTFlagMngFee = dtYdy(0).GSTFlagMngFee
                drNewAAAUPri.GSTFlagTrusteeFee = dtYdy(0).GSTFlagTrusteeFee
                drNewAAAUPri.GSTFlagLicenseFee = dtYdy(0).GSTFlagLicenseFee
                drNewAAAUPri.GSTFlagPerfFee = dtYdy(0).GSTFlagPerfFee
                drNewAAAUPri.GSTFlagPerfFeeC = dtYdy(0).GSTFlagPerfFeeC
                drNewAAAUPri.Remarks = ""
                drNewAAAUPri.ExtFlag = dtYdy(0).ExtFlag
                ' Yesterday's closing valuation price and NAV become today's brought-forward
                ' values.
                drNewAAAUPri.ValPriceBF = dtYdy(0).ValPrice
                drNewAAAUPri.NAVBF = dtYdy(0).NAV
                drNewAAAUPri.FXDivDebtors = dtYdy(0).FXDebtors
                drNewAAAUPri.OvrMngFee = 0
                drNewAAAUPri.OvrTrusteeFee = 0
                drNewAAAUPri.OvrLicenseFee = 0
                drNewAAAUPri.OvrPerfFee = 0
                drNewAAAUPri.OvrPerfFeeC = 0
                drNewAAAUPri.OvrDistribution = 0
                drNewAAAUPri.PerfFee = 0
                drNewAAAUPri.GSTPerfFee = 0
                drNewAAAUPri.PerfFeeC = 0
                drNewAAAUPri.GSTPerfFeeC = 0
                drNewAAAUPri.OtherFeeAmt = 0

                drNewAAAUPri.UnitCreationSettLag = dtYdy(0).UnitCreationSettLag
                drNewAAAUPri.UnitCancellationSettLag = dtYdy(0).UnitCancellationSettLag
                ' A non-zero override HWM always wins. Otherwise most methods take the higher of
                ' yesterday's HWM and the last financial-year-end price, method G the higher of
                ' yesterday's HWM and the last quarter-end price, and method A simply carries
                ' yesterday's. Example: yesterday 1.0500 and a year-end price of 1.1000 give an
                ' HWM of 1.1000 with the year-end date.
                drNewAAAUPri.OvrHWM = dtYdy(0).OvrHWM
                If drNewAAAUPri.OvrHWM <> 0 Then
                    VarHWM = Convert.ToDouble(drNewAAAUPri.OvrHWM)
                    drNewAAAUPri.HWM = VarHWM
                Else
                    Dim decPrice As Decimal
                    Dim dtPriceDate As Date
                    If VarSetPerFeeCalcMethod <> "A" And VarSetPerFeeCalcMethod <> "G" Then
                        GetLstFinYrPrice(v_sMCFundCode, v_dtValDate, decPrice, dtPriceDate, False)
                        drNewAAAUPri.HWM = IIf(dtYdy(0).HWM > decPrice, dtYdy(0).HWM, decPrice)
                        drNewAAAUPri.HWMDate = IIf(dtYdy(0).HWM > decPrice, dtYdy(0).HWMDate, dtPriceDate)
                    ElseIf VarSetPerFeeCalcMethod = "G" Then
                        Dim dtPriceG As Date
                        Dim decPriceG As Decimal
                        GetLstQuarterPrice(v_sMCFundCode, v_dtValDate, decPriceG, dtPriceG, False)
                        drNewAAAUPri.HWM = IIf(dtYdy(0).HWM > decPriceG, dtYdy(0).HWM, decPriceG)
                        drNewAAAUPri.HWMDate = IIf(dtYdy(0).HWM > decPriceG, dtYdy(0).HWMDate, dtPriceG)
                    Else
                        drNewAAAUPri.HWM = dtYdy(0).HWM
                        drNewAAAUPri.HWMDate = dtYdy(0).HWMDate
                    End If
                End If

                ' An override date replaces whatever date the HWM logic chose, unless it still
                ' equals g_dtDefaultDate.
                drNewAAAUPri.OvrHWMDate = dtYdy(0).OvrHWMDate

                If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                    drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
                End If

                ' Yesterday's gross price is kept for method A, which later raises the HWM to it
                ' when it is higher.
                VarGrossPerfFeePrice = dtYdy(0).GrossPerfFeePrice
                ' These class-level settings are replaced by the stored values, so later rounding
                ' follows what was saved on yesterday's row.
                VarSetPublishRnd = dtYdy(0).PublishPriceRoundOption
                VarSetCrCnFXGainInClass = dtYdy(0).CrCnFXGainInClass
            End If
        Else

            ' Re-run of an existing date. Today's rates, flags, remarks and all manual overrides
            ' are kept, so a recalculation does not discard entries made on the row.
            drNewAAAUPri.PubPriceRnding = dtToday(0).PubPriceRnding
            drNewAAAUPri.MngFeeRate = dtToday(0).MngFeeRate
            drNewAAAUPri.TrusteeFeeRate = dtToday(0).TrusteeFeeRate
            drNewAAAUPri.GSTFeeRate = dtToday(0).GSTFeeRate
            drNewAAAUPri.LicenseFeeRate = dtToday(0).LicenseFeeRate
            drNewAAAUPri.PerfFeeRate = dtToday(0).PerfFeeRate
            drNewAAAUPri.HurdleRate = dtToday(0).HurdleRate
            drNewAAAUPri.MinTrusteeFeeAmt = dtToday(0).MinTrusteeFeeAmt
            drNewAAAUPri.BuySellDiff = dtToday(0).BuySellDiff
            drNewAAAUPri.OvrBuyPrice = dtToday(0).OvrBuyPrice
            drNewAAAUPri.OvrMCR = dtToday(0).OvrMCR
            drNewAAAUPri.GSTFlagMngFee = dtToday(0).GSTFlagMngFee
            drNewAAAUPri.GSTFlagTrusteeFee = dtToday(0).GSTFlagTrusteeFee
            drNewAAAUPri.GSTFlagLicenseFee = dtToday(0).GSTFlagLicenseFee
            drNewAAAUPri.GSTFlagPerfFee = dtToday(0).GSTFlagPerfFee
            drNewAAAUPri.GSTFlagPerfFeeC = dtToday(0).GSTFlagPerfFeeC
            drNewAAAUPri.Remarks = dtToday(0).Remarks
            drNewAAAUPri.ExtFlag = dtToday(0).ExtFlag
            ' dtYdy has a row here: if the last date had none, it was reloaded with today's date,
            ' which exists in this branch.
            drNewAAAUPri.ValPriceBF = dtYdy(0).ValPrice
            drNewAAAUPri.NAVBF = dtYdy(0).NAV
            drNewAAAUPri.FXDivDebtors = dtYdy(0).FXDebtors

            drNewAAAUPri.OvrMngFee = dtToday(0).OvrMngFee
            drNewAAAUPri.OvrTrusteeFee = dtToday(0).OvrTrusteeFee
            drNewAAAUPri.OvrLicenseFee = dtToday(0).OvrLicenseFee
            drNewAAAUPri.OvrPerfFee = dtToday(0).OvrPerfFee
            drNewAAAUPri.OvrPerfFeeC = dtToday(0).OvrPerfFeeC

            drNewAAAUPri.OvrDistribution = dtToday(0).OvrDistribution

            drNewAAAUPri.UnitCreationSettLag = dtToday(0).UnitCreationSettLag
            drNewAAAUPri.UnitCancellationSettLag = dtToday(0).UnitCancellationSettLag
            ' Same high-water-mark rules as for a new day, but the override is read from today's
            ' stored row.
            drNewAAAUPri.OvrHWM = dtToday(0).OvrHWM
            If drNewAAAUPri.OvrHWM <> 0 Then
                VarHWM = Convert.ToDouble(drNewAAAUPri.OvrHWM)
                drNewAAAUPri.HWM = VarHWM
            Else
                Dim decPrice As Decimal
                Dim dtPriceDate As Date
                If VarSetPerFeeCalcMethod <> "A" And VarSetPerFeeCalcMethod <> "G" Then
                    'Get the least Financial Year end price and date
                    GetLstFinYrPrice(v_sMCFundCode, v_dtValDate, decPrice, dtPriceDate, False)
                    drNewAAAUPri.HWM = IIf(dtYdy(0).HWM > decPrice, dtYdy(0).HWM, decPrice)
                    drNewAAAUPri.HWMDate = IIf(dtYdy(0).HWM > decPrice, dtYdy(0).HWMDate, dtPriceDate)
                Else
                    If VarSetPerFeeCalcMethod = "G" Then
                        Dim dtPriceG As Date
                        Dim decPriceG As Decimal
                        GetLstQuarterPrice(v_sMCFundCode, v_dtValDate, decPriceG, dtPriceG, False)
                        drNewAAAUPri.HWM = IIf(dtYdy(0).HWM > decPriceG, dtYdy(0).HWM, decPriceG)
                        drNewAAAUPri.HWMDate = IIf(dtYdy(0).HWM > decPriceG, dtYdy(0).HWMDate, dtPriceG)
                    Else
                        drNewAAAUPri.HWM = dtYdy(0).HWM
                        drNewAAAUPri.HWMDate = dtYdy(0).HWMDate
                    End If

                End If
            End If

            drNewAAAUPri.OvrHWMDate = dtToday(0).OvrHWMDate
            If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
            End If

            ' Performance-fee figures are kept from today's row. A full run recalculates them
            ' below, and an open-only run zeroes them at the end.
            drNewAAAUPri.PerfFee = dtToday(0).PerfFee
            drNewAAAUPri.GSTPerfFee = dtToday(0).GSTPerfFee
            drNewAAAUPri.PerfFeeC = dtToday(0).PerfFeeC
            drNewAAAUPri.GSTPerfFeeC = dtToday(0).GSTPerfFeeC
            VarGrossPerfFeePrice = dtYdy(0).GrossPerfFeePrice
            VarSetPublishRnd = dtToday(0).PublishPriceRoundOption
            VarSetCrCnFXGainInClass = dtToday(0).CrCnFXGainInClass
            drNewAAAUPri.OtherFeeAmt = dtToday(0).OtherFeeAmt
        End If

        ' Opening price and units are brought forward only when a separate row for the last date
        ' exists. On a first run LastValDate equals the valuation date, and both values become
        ' zero.
        If dtYdy.Rows.Count = 1 And v_dtValDate <> drNewAAAUPri.LastValDate Then
            drNewAAAUPri.ValPriceBF = dtYdy(0).ValPrice
            drNewAAAUPri.TotalUnitsBF = dtYdy(0).TotalUnits
        Else
            drNewAAAUPri.ValPriceBF = 0
            drNewAAAUPri.TotalUnitsBF = 0
        End If

        ' Offer-period end and initial offer price of the class. Both are used to freeze prices
        ' during the offer period and to seed the HWM on the first day after it.
        VarFundEndInitOffPeriod = CDate(GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", drNewAAAUPri.qFundCode, ""))
        VarFundInitOffPrice = CDec(GetDesc("InitOffPrice", "aaDORDAVIOFundSdf", "qFundCode", drNewAAAUPri.qFundCode, ""))

        ' Yesterday's base-currency class and total NAVs and its foreign-currency class NAV become
        ' the opening figures. They are the ClassNAVBC, NAVBC and ClassNAVFC values this method
        ' writes at the end of every full run.
        If dtYdyMCR.Rows.Count = 1 And v_dtValDate <> drNewAAAUPri.LastValDate Then       'first day no ydy
            drNewAAAUPriMCR.ClassNAVBFBC = dtYdyMCR(0).ClassNAVBC
            drNewAAAUPriMCR.NAVBFBC = dtYdyMCR(0).NAVBC
            drNewAAAUPriMCR.ClassNAVBFFC = dtYdyMCR(0).ClassNAVFC      'FC
        Else
            drNewAAAUPriMCR.ClassNAVBFBC = 0
            drNewAAAUPriMCR.NAVBFBC = 0
            drNewAAAUPriMCR.ClassNAVBFFC = 0 'FC
        End If

        ' Fields that do not apply to a class priced from its master are reset to zero on every
        ' run, so nothing from an earlier calculation survives.
        drNewAAAUPri.SecReturn = 0
        drNewAAAUPri.BenchReturn = 0

        drNewAAAUPri.PriceChangeChk = 0
        drNewAAAUPri.CshFXNGainBF = 0
        drNewAAAUPri.CshFXNGain = 0
        drNewAAAUPri.TranPnL = 0
        drNewAAAUPri.UnrealisedGains = 0

        drNewAAAUPri.NAVAdj = 0
        drNewAAAUPri.ManJournal = 0

        drNewAAAUPri.CheckZero = 0

        drNewAAAUPri.FaceValueBF = 0
        drNewAAAUPri.FaceValue = 0
        drNewAAAUPri.FaceValueTran = 0
        drNewAAAUPri.SecCostBF = 0
        drNewAAAUPri.SecCost = 0
        drNewAAAUPri.SecCostTran = 0
        drNewAAAUPri.CheckZeroAll = 0
        drNewAAAUPri.CheckTB = 0
        drNewAAAUPri.CheckBS = 0
        drNewAAAUPri.CheckBFTB = 0
        drNewAAAUPri.CheckVal = 0

        ' Unit and cash flows start at zero. They are passed as arguments to CalcMCCurUnitInput
        ' and are read afterwards as today's unit flows.
        drNewAAAUPri.UnitsCreated = 0
        drNewAAAUPri.UnitsRedeem = 0
        drNewAAAUPri.UnitsReInvest = 0
        drNewAAAUPri.UnitsBonus = 0
        drNewAAAUPri.EqualCreditUnit = 0
        drNewAAAUPri.ContRedeemUnit = 0

        drNewAAAUPri.DollarCreated = 0
        drNewAAAUPri.DollarRedeem = 0
        drNewAAAUPri.DollarReinvest = 0
        drNewAAAUPri.DollarBonus = 0
        drNewAAAUPri.EqualCreditAmt = 0
        drNewAAAUPri.ContRedeemAmt = 0

        ' Method A prices today's flows before the NAV is known, using yesterday's valuation price
        ' times the last exchange rate, rounded to the publishing decimals. Example: 1.2345 x 3.0
        ' = 3.7035 at 4 decimals. Open-only runs skip this step.
        If drNewAAAUPri.UnitCreationMethod = "A" And v_bOpenOnly = False Then
            CalcMCCurUnitInput(drNewAAAUPri.qValDate, drNewAAAUPri.LastValDate, drNewAAAUPri.qFundCode, drNewAAAUPri.UnitCreationMethod _
                               , Math.Round(CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero), CDbl(drNewAAAUPri.BuyPrice), drNewAAAUPri.UnitsCreated _
                                , drNewAAAUPri.UnitsRedeem, drNewAAAUPri.UnitsReInvest, drNewAAAUPri.UnitsBonus, drNewAAAUPri.DollarCreated _
                                , drNewAAAUPri.DollarRedeem, drNewAAAUPri.DollarReinvest, drNewAAAUPri.DollarBonus, VarSetPublishRnd, drNewAAAUPri.PubPriceRnding _
                                , drNewAAAUPri.EqualCreditUnit, drNewAAAUPri.ContRedeemUnit, drNewAAAUPri.EqualCreditAmt, drNewAAAUPri.ContRedeemAmt)

        End If

        ' Called before the MCR and GAV steps, which read class-level values such as VarMNAV,
        ' VarMCGAV, VarTotGains and the VarMC* balances that this method never assigns. Its return
        ' text replaces r_sErrMesg and is not checked here.
        r_sErrMesg = GetMCUPGav(v_dtValDate, v_dtLastValDate, v_sMstFundCode, v_sMCFundCode)

        ' FX and fee adjustments from the MCR query. They stay zero when the ratio is overridden,
        ' the master NAV is zero, or the query returns no row.
        VarMCAdjFx = 0
        VarMCAdjFeex = 0

        ' The ratio is the class's share of the master fund: NAVCrCn from the MCR query divided by
        ' VarMNAV, for example 250,000 / 1,000,000 = 0.25. A zero master NAV gives a zero ratio
        ' instead of a division, a non-zero OvrMCR replaces the calculation, and no query row
        ' leaves the ratio at zero.
        If drNewAAAUPri.OvrMCR = 0 Then
            If VarMNAV = 0 Then
                VarUnitMCR = 0
            Else
                Dim dsMCRNAV As New DsProGenUpTableAdapters.pBoAAAUPricingTrnGetMCRNAVTableAdapter
                Dim dtMCRNAV As New DsProGenUp.pBoAAAUPricingTrnGetMCRNAVDataTable
                dsMCRNAV.Connection = GetConnection()
                dtMCRNAV = dsMCRNAV.GetData(v_sMstFundCode, v_sMCFundCode, v_dtValDate, v_dtLastValDate, g_CompanyID)

                If dtMCRNAV.Rows.Count() > 0 Then
                    VarUnitMCR = dtMCRNAV(0).NAVCrCn / VarMNAV
                    VarMCAdjFx = dtMCRNAV(0).CrAdj + dtMCRNAV(0).CnAdj
                    VarMCAdjFeex = dtMCRNAV(0).IOPCRCNFXAdj
                    ' Inside the offer period the ratio is forced to zero, but the FX and fee
                    ' adjustments just read are still kept and still enter the GAV.
                    If v_dtValDate <= VarFundEndInitOffPeriod Then
                        VarUnitMCR = 0
                    End If
                End If
            End If
        Else
            VarUnitMCR = drNewAAAUPri.OvrMCR
        End If

        ' Copies the class's share of master balances, held in class-level VarMC* fields, onto the
        ' row. They are summed into VarUnitBFTotalFees below.
        drNewAAAUPri.EquityLoc = VarMCEquityLocal
        drNewAAAUPri.EquityFXN = VarMCEquityFX
        drNewAAAUPri.BondLoc = VarMCBondLocal
        drNewAAAUPri.BondFXN = VarMCBondFX
        drNewAAAUPri.Trusts = VarMCTrusts
        drNewAAAUPri.Repo = VarMCRepo
        drNewAAAUPri.DevMV = VarMCDev
        drNewAAAUPri.OthersMV = VarMCOthersMV

        drNewAAAUPri.Cash = VarMCCFCashC
        drNewAAAUPri.CashFX = VarMCCFCashFX
        drNewAAAUPri.TradeDebtor = VarMCCFTradeDebtor
        drNewAAAUPri.TradeCreditor = VarMCCFTradeCreditor
        drNewAAAUPri.MngtDebtor = VarMCCFMngtDebtor
        drNewAAAUPri.MngtCreditor = VarMCCFMngtCreditor
        drNewAAAUPri.DivAccrual = VarMCCFDivAccrual
        drNewAAAUPri.DivTaxRec = VarMCCFDivTaxRec
        drNewAAAUPri.OthDebtor = VarMCCFOthDebtor
        drNewAAAUPri.OthCreditor = VarMCCFOthCreditor
        drNewAAAUPri.ProTax = VarMCCFProTax
        drNewAAAUPri.ProDefTax = VarMCCFProDefTax
        drNewAAAUPri.ProDistri = VarMCCFProDistri
        drNewAAAUPri.Others = VarMCCFOthers
        drNewAAAUPri.SumCF = VarMCCFSumCF

        drNewAAAUPri.MngFeeBF = VarMCCFMngFeeBF
        drNewAAAUPri.MngRebateBF = VarMCCFMngRebateBF
        drNewAAAUPri.TrusteeFeeBF = VarMCCFTrusteeFeeBF
        drNewAAAUPri.AuditorFeeBF = VarMCCFAuditorFeeBF
        drNewAAAUPri.CustodianFeeBF = VarMCCFCustodianFeeBF
        drNewAAAUPri.BrokerageFeeBF = VarMCCFBrokerageFeeBF
        drNewAAAUPri.OthCharges1BF = VarMCCFOthCharges1BF
        drNewAAAUPri.OthCharges2BF = VarMCCFOthCharges2BF
        drNewAAAUPri.LicensesFeesBF = VarMCCFLicensesFeeBF
        drNewAAAUPri.GSTRevChargeBF = VarMCCFGSTRevChargeBF
        drNewAAAUPri.PerfFeeBF = VarMCCFPerfFeeBF

        ' Fees not calculated for this class are zeroed. The management, trustee and license fees
        ' are read only after CalcMCFee, which receives the row.
        drNewAAAUPri.MngRebate = 0
        drNewAAAUPri.OneDayMngRebate = 0
        drNewAAAUPri.Distribution = 0

        drNewAAAUPri.AuditorFee = 0
        drNewAAAUPri.CustodianFee = 0
        drNewAAAUPri.OneDayCustodianFee = 0
        drNewAAAUPri.BrokerageFee = 0
        drNewAAAUPri.OneDayBrokerageFee = 0
        drNewAAAUPri.OthCharges1 = 0
        drNewAAAUPri.OthCharges2 = 0
        drNewAAAUPri.GSTRevCharge = 0

        drNewAAAUPri.GSTAuditorFee = 0
        drNewAAAUPri.GSTCustodianFee = 0
        drNewAAAUPri.GSTBrokerageFee = 0

        drNewAAAUPri.GSTOthCharges1 = 0
        drNewAAAUPri.GSTOthCharges2 = 0

        drNewAAAUPri.TaxAllowExp = 0
        drNewAAAUPri.TaxGrossIncomeChrg = 0
        drNewAAAUPri.TaxAggregrateGrossInc = 0
        drNewAAAUPri.TaxInc = 0
        drNewAAAUPri.TaxAllowExp = 0
        drNewAAAUPri.TaxIncToday = 0
        drNewAAAUPri.TaxDefToday = 0
        drNewAAAUPri.FXDebtors = 0
        drNewAAAUPri.FXCreditors = 0

        drNewAAAUPri.TaxRate = 0
        drNewAAAUPri.AuditorFeeAmt = 0

        drNewAAAUPri.CustodianFeeRate = "0"
        drNewAAAUPri.CustodianFeeAmt = 0
        drNewAAAUPri.BrokerageFeeRate = "0"
        drNewAAAUPri.OthCharges1Rate = "0"
        drNewAAAUPri.OthCharges2Rate = 0
        drNewAAAUPri.TaxCalcMethod = VarSetTaxCalcMethod
        drNewAAAUPri.RebateMethod = VarSetRebateMethod

        ' Writes back the rounding option and FX-gain setting chosen earlier, taken either from
        ' setup or from a stored row.
        drNewAAAUPri.PublishPriceRoundOption = VarSetPublishRnd
        drNewAAAUPri.CrCnFXGainInClass = VarSetCrCnFXGainInClass
        drNewAAAUPri.CloseFlag = "N"

        drNewAAAUPri.OvrMngRebate = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrCustodianFee = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrTaxIncToday = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrTaxDefToday = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrAuditorFee = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrOthCharges1 = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrOthCharges2 = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrGSTRevCharge = 0 ' replaced to be nullable 
        drNewAAAUPri.OvrBrokerageFee = 0 ' replaced to be nullable 
        ' Marked as not calculated. It is set True only at the end of a full run, so open-only
        ' rows keep False.
        drNewAAAUPri.CalcFlag = False
        ' UnitRatio stores the MCR used for this date, and RefFundCode links the class to its
        ' master.
        drNewAAAUPri.UnitRatio = VarUnitMCR
        drNewAAAUPri.qCurrencyCode = VarCurrencyCode
        drNewAAAUPri.RefFundCode = v_sMstFundCode
        drNewAAAUPri.ExchgRate = VarExchgRate

        drNewAAAUPri.UPMethod = 4
        drNewAAAUPri.EqualCreditAmt = 0
        drNewAAAUPri.EqualCreditUnit = 0
        drNewAAAUPri.ContRedeemAmt = 0
        drNewAAAUPri.ContRedeemUnit = 0
        ' KeyInBy comes from the WCF security context, so the method must run inside a service
        ' call that has one; outside such a call, Current is Nothing.
        drNewAAAUPri.LastCalculation = G_dtSysNow()
        drNewAAAUPri.KeyInDate = G_dtSysNow()
        drNewAAAUPri.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

        ' The MCR extension row starts with zeros for every figure. On an open-only run it is
        ' saved that way, apart from its brought-forward values.
        drNewAAAUPriMCR.qFundCode = v_sMCFundCode
        drNewAAAUPriMCR.qValDate = v_dtValDate
        drNewAAAUPriMCR.GAVBC = 0
        drNewAAAUPriMCR.NAVBC = 0

        drNewAAAUPriMCR.TotGainsBC = 0
        drNewAAAUPriMCR.ClassNAVBC = 0
        drNewAAAUPriMCR.ClassGainsBC = 0
        drNewAAAUPriMCR.ClassCapFXAdjBC = 0
        drNewAAAUPriMCR.ClassNAVFC = 0 'FC
        drNewAAAUPriMCR.ClassGainsFC = 0 'FC

        drNewAAAUPriMCR.MngFeeBC = 0
        drNewAAAUPriMCR.TrusteeFeeBC = 0
        drNewAAAUPriMCR.LicenseFeeBC = 0
        drNewAAAUPriMCR.PerfFeeBC = 0
        drNewAAAUPriMCR.PerfFeeCBC = 0
        drNewAAAUPriMCR.MngRebateBC = 0
        drNewAAAUPriMCR.GSTMngFeeBC = 0
        drNewAAAUPriMCR.GSTTrusteeFeeBC = 0
        drNewAAAUPriMCR.GSTLicenseFeeBC = 0
        drNewAAAUPriMCR.GSTPerfFeeBC = 0
        drNewAAAUPriMCR.GSTPerfFeeCBC = 0

        drNewAAAUPriMCR.BFNAVMCR = 0
        drNewAAAUPriMCR.TNAVMCR = 0
        drNewAAAUPriMCR.RoundingBC = 0

        ' Full calculation. Base-currency totals are built first, then fees and performance fees
        ' are added, then today's unit flows, and finally prices in the pricing currency. Each fee
        ' helper writes onto the row, so the order of the steps below matters.
        If v_bOpenOnly = False Then

            ' A manual distribution replaces the zero set above; otherwise Distribution stays
            ' zero.
            If drNewAAAUPri.OvrDistribution <> 0 Then
                drNewAAAUPri.Distribution = drNewAAAUPri.OvrDistribution
            End If
            ' Change in the class's base-currency value since yesterday: today's class GAV,
            ' converted at today's rate and rounded, less yesterday's class NAV. Example:
            ' 1,030,000 / 2.0 = 515,000.00, less 500,000, gives 15,000. It is saved as
            ' ClassGainsBC.
            VarUnitBFMngFeeUnit = Math.Round(VarMCGAV / VarExchgRate, 2, MidpointRounding.AwayFromZero) - CDbl(drNewAAAUPriMCR.ClassNAVBFBC)
            ' The class's share of the master fund's total gains, for example 40,000 x 0.25 =
            ' 10,000. It is saved as TotGainsBC.
            VarUnitBFDividendUnit = Math.Round(VarTotGains * VarUnitMCR, 2, MidpointRounding.AwayFromZero)

            ' Base-currency GAV before fees. It adds to yesterday's NAV the gains share, the two
            ' FX adjustments, the class value change and the distribution converted at today's
            ' rate, and then becomes VarChgInNAV.
            VarLastGav = CDbl(drNewAAAUPriMCR.NAVBFBC) + VarUnitBFDividendUnit + VarMCAdjFx + VarMCAdjFeex + VarUnitBFMngFeeUnit + Math.Round(CDbl(drNewAAAUPri.Distribution) / VarExchgRate, 2, MidpointRounding.AwayFromZero)

            ' The rebate is computed in base currency from the ratio and converted to the pricing
            ' currency at today's rate.
            drNewAAAUPri.MngRebate = Math.Round(VarUnitMCR * VarFeeMngRebate * VarExchgRate, 2, MidpointRounding.AwayFromZero)

            ' Sum of every balance and brought-forward fee on the row. It is stored unconverted as
            ' ClassNAVFC and divided by today's rate for ClassNAVBC. Tax amounts count here only
            ' when nGSTAsCostFlag is 1.
            VarUnitBFTotalFees = CDbl(drNewAAAUPri.EquityLoc + drNewAAAUPri.EquityFXN + drNewAAAUPri.BondLoc + drNewAAAUPri.BondFXN + drNewAAAUPri.Trusts + drNewAAAUPri.Repo + drNewAAAUPri.DevMV + drNewAAAUPri.OthersMV _
                                                + drNewAAAUPri.Cash + drNewAAAUPri.CashFX + drNewAAAUPri.TradeDebtor + drNewAAAUPri.TradeCreditor + drNewAAAUPri.MngtDebtor + drNewAAAUPri.MngtCreditor + drNewAAAUPri.DivAccrual + drNewAAAUPri.DivTaxRec + drNewAAAUPri.OthDebtor + drNewAAAUPri.OthCreditor _
                                                + drNewAAAUPri.ProTax + drNewAAAUPri.ProDefTax + drNewAAAUPri.ProDistri + drNewAAAUPri.Others + drNewAAAUPri.MngFeeBF + drNewAAAUPri.MngRebateBF + drNewAAAUPri.TrusteeFeeBF + drNewAAAUPri.AuditorFeeBF + drNewAAAUPri.CustodianFeeBF + drNewAAAUPri.BrokerageFeeBF _
                            + drNewAAAUPri.OthCharges1BF + drNewAAAUPri.OthCharges2BF + drNewAAAUPri.LicensesFeesBF + drNewAAAUPri.GSTRevChargeBF _
                            + drNewAAAUPri.AuditorFee + drNewAAAUPri.CustodianFee + drNewAAAUPri.BrokerageFee + drNewAAAUPri.OthCharges1 + drNewAAAUPri.OthCharges2 + drNewAAAUPri.GSTRevCharge _
                            + drNewAAAUPri.TaxIncToday * nGSTAsCostFlag + drNewAAAUPri.TaxDefToday * nGSTAsCostFlag + drNewAAAUPri.GSTAuditorFee + drNewAAAUPri.GSTBrokerageFee + drNewAAAUPri.GSTCustodianFee + drNewAAAUPri.GSTOthCharges1 + drNewAAAUPri.GSTOthCharges2 + drNewAAAUPri.PerfFeeBF)

            ' Pricing-currency GAV before unit flows, for example 515,000 x 2.0 = 1,030,000.00.
            ' GAV starts equal to it and has the flows added later.
            drNewAAAUPri.GAVx = Math.Round(VarLastGav * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            VarChgInNAV = VarLastGav

            drNewAAAUPri.GAV = drNewAAAUPri.GAVx

            ' The FX adjustment alone, converted to pricing currency, is recorded as the NAV
            ' adjustment.
            drNewAAAUPri.NAVAdj = Math.Round(VarMCAdjFx * VarExchgRate, 2, MidpointRounding.AwayFromZero)

            ' First fee pass, on the GAV before today's flows. The fees it leaves on the row are
            ' treated as base-currency figures: they are added to base totals next and converted
            ' to pricing currency only further down.
            CalcMCFee(drNewAAAUPri, drNewAAAUPriMCR, CDec(VarChgInNAV), VarLstExchgRate, VarFundEndInitOffPeriod, VarUnitMCR)

            ' Base-currency NAV before performance fees and unit flows. Fees enter by addition, so
            ' a fee lowers NAV only when it is stored as a negative amount. The tax terms apply
            ' only when nGSTAsCostFlag is 0, mirroring VarUnitBFTotalFees.
            VarTNAVBFTotalFees = VarChgInNAV + drNewAAAUPri.MngFee + Math.Round(VarUnitMCR * VarFeeMngRebate, 2, MidpointRounding.AwayFromZero) _
                                        + drNewAAAUPri.TrusteeFee + drNewAAAUPri.LicensesFees _
                                    + drNewAAAUPri.GSTMngFee + drNewAAAUPri.GSTTrusteeFee + drNewAAAUPri.GSTLicensesFees _
                                    + drNewAAAUPri.TaxIncToday * (1 - nGSTAsCostFlag) + drNewAAAUPri.TaxDefToday * (1 - nGSTAsCostFlag)
            ' Pricing-currency NAV before flows. Each fee is converted and rounded separately, so
            ' NAVx matches the sum of the converted fee fields set later.
            drNewAAAUPri.NAVx = drNewAAAUPri.GAVx + CDec(Math.Round(drNewAAAUPri.MngFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) + drNewAAAUPri.MngRebate _
                                + CDec(Math.Round(drNewAAAUPri.TrusteeFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) + CDec(Math.Round(drNewAAAUPri.LicensesFees * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) _
                                + CDec(Math.Round(drNewAAAUPri.GSTMngFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) + CDec(Math.Round(drNewAAAUPri.GSTTrusteeFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) + CDec(Math.Round(drNewAAAUPri.GSTLicensesFees * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)) _
                                + drNewAAAUPri.TaxIncToday * (1 - nGSTAsCostFlag) + drNewAAAUPri.TaxDefToday * (1 - nGSTAsCostFlag)

            ' Methods B and D charge performance fee on yesterday's units, before today's flows
            ' are known. Method A does this later, on today's closing units.
            If drNewAAAUPri.UnitCreationMethod = "B" Or drNewAAAUPri.UnitCreationMethod = "D" Then

                ' No performance-fee price and no HWM during the offer period.
                If v_dtValDate <= VarFundEndInitOffPeriod Then
                    drNewAAAUPri.GrossPerfFeePrice = 0
                    drNewAAAUPri.HWM = 0
                Else
                    ' On the first valuation after the offer period with no HWM yet, the HWM is
                    ' seeded with the offer price rounded to the publishing decimals. Example:
                    ' 1.00005 at 4 decimals gives 1.0001.
                    If drNewAAAUPri.HWM = 0 And drNewAAAUPri.qValDate > VarFundEndInitOffPeriod And drNewAAAUPri.LastValDate <= VarFundEndInitOffPeriod Then
                        drNewAAAUPri.HWM = Math.Round(VarFundInitOffPrice, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                    End If
                    ' The HWM date is reset to the offer-period end on every post-offer run, and
                    ' the manual overrides are then applied over it.
                    drNewAAAUPri.HWMDate = VarFundEndInitOffPeriod

                    If drNewAAAUPri.OvrHWM <> 0 Then
                        drNewAAAUPri.HWM = drNewAAAUPri.OvrHWM
                    End If

                    If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                        drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
                    End If

                    ' Gross price per opening unit, in base currency. Method E2 uses the NAV
                    ' before fees, and other methods the NAV after fees. Example: 1,234.5678 over
                    ' 1,000 units at 4 decimals gives 1.2346 for RoundUp and Nearest, and 1.2345
                    ' for RoundDown and Truncate. Without VarUPRndGrossPerfFeePrice the raw
                    ' quotient is kept.
                    If drNewAAAUPri.TotalUnitsBF = 0 Then
                        drNewAAAUPri.GrossPerfFeePrice = 0
                    Else
                        If VarUPRndGrossPerfFeePrice = True Then
                            Select Case drNewAAAUPri.PublishPriceRoundOption
                                Case "RoundUp"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Ceiling(IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case "RoundDown"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Floor(IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case "Nearest"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Round(IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                                Case "Truncate"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Truncate(IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case Else
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Round(IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                            End Select
                        Else
                            drNewAAAUPri.GrossPerfFeePrice = IIf(VarSetPerFeeCalcMethod = "E2", VarChgInNAV, VarTNAVBFTotalFees) / drNewAAAUPri.TotalUnitsBF
                        End If
                    End If
                End If

                ' Method A ratchets the HWM up to yesterday's gross price and dates it at the last
                ' valuation date. Overrides still take priority.
                If VarSetPerFeeCalcMethod = "A" Then
                    If VarGrossPerfFeePrice > drNewAAAUPri.HWM Then
                        drNewAAAUPri.HWM = VarGrossPerfFeePrice
                    End If
                    drNewAAAUPri.HWMDate = drNewAAAUPri.LastValDate

                    If drNewAAAUPri.OvrHWM <> 0 Then
                        drNewAAAUPri.HWM = drNewAAAUPri.OvrHWM
                    End If
                    If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                        drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
                    End If
                End If

                ' VarPerfFee, VarGSTPerfFee, VarPerfFeeC and VarGSTPerfFeeC are read right after
                ' this call as its results. VarGAV and VarHWMDate are class-level values passed
                ' in.
                CalcPerfFee(drNewAAAUPri.qFundCode, drNewAAAUPri.RefFundCode, CDbl(drNewAAAUPri.GrossPerfFeePrice), CDbl(drNewAAAUPri.HWM) _
                                               , CDbl(drNewAAAUPri.PerfFeeRate), CDbl(drNewAAAUPri.HurdleRate) _
                                               , CDbl(drNewAAAUPri.TotalUnitsBF), CDbl(drNewAAAUPri.OvrPerfFee), drNewAAAUPri.GSTFlagPerfFee _
                                               , VarUnitMCR, VarTNAVBFTotalFees, VarPerfFee, VarGSTPerfFee, VarPerfFeeC, VarGSTPerfFeeC, CDbl(drNewAAAUPri.OvrPerfFeeC), drNewAAAUPri.GSTFlagPerfFeeC, CDbl(drNewAAAUPri.UnitsRedeem), drNewAAAUPri.PubPriceRnding, drNewAAAUPri.PublishPriceRoundOption _
                                               , VarGAV, VarHWMDate)

                ' The row keeps these fees in pricing currency. The variables are then converted
                ' to base currency at today's rate (for example 200.00 / 2.0 = 100.00) for the
                ' base totals and the return values.
                drNewAAAUPri.PerfFee = VarPerfFee
                drNewAAAUPri.GSTPerfFee = VarGSTPerfFee
                drNewAAAUPri.PerfFeeC = VarPerfFeeC
                drNewAAAUPri.GSTPerfFeeC = VarGSTPerfFeeC
                VarPerfFee = CDec(Math.Round(VarPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarGSTPerfFee = CDec(Math.Round(VarGSTPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarPerfFeeC = CDec(Math.Round(VarPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarGSTPerfFeeC = CDec(Math.Round(VarGSTPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
            End If

            ' Provisional buy price, used to price today's flows for methods other than A: the
            ' pricing-currency NAV plus performance fee per opening unit. Example: (1,020,000 -
            ' 2,000) / 1,000,000 = 1.0180. It is zero without opening units, and the offer price
            ' during the offer period.
            If drNewAAAUPri.TotalUnitsBF = 0 Then
                drNewAAAUPri.BuyPrice = 0
            Else
                If drNewAAAUPri.qValDate <= VarFundEndInitOffPeriod Then
                    drNewAAAUPri.BuyPrice = VarFundInitOffPrice
                Else
                    drNewAAAUPri.BuyPrice = Math.Round((drNewAAAUPri.NAVx + drNewAAAUPri.PerfFee + drNewAAAUPri.GSTPerfFee) / drNewAAAUPri.TotalUnitsBF, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                End If
            End If

            ' Methods other than A price today's flows now, at the provisional buy price, and then
            ' recompute performance fees with those flows in place.
            If drNewAAAUPri.UnitCreationMethod <> "A" Then

                CalcMCCurUnitInput(drNewAAAUPri.qValDate, drNewAAAUPri.LastValDate, drNewAAAUPri.qFundCode, drNewAAAUPri.UnitCreationMethod _
                               , Math.Round(CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero), CDbl(drNewAAAUPri.BuyPrice), drNewAAAUPri.UnitsCreated _
                                , drNewAAAUPri.UnitsRedeem, drNewAAAUPri.UnitsReInvest, drNewAAAUPri.UnitsBonus, drNewAAAUPri.DollarCreated _
                                , drNewAAAUPri.DollarRedeem, drNewAAAUPri.DollarReinvest, drNewAAAUPri.DollarBonus, VarSetPublishRnd, drNewAAAUPri.PubPriceRnding _
                                , drNewAAAUPri.EqualCreditUnit, drNewAAAUPri.ContRedeemUnit, drNewAAAUPri.EqualCreditAmt, drNewAAAUPri.ContRedeemAmt)

                ' For E methods, literal zeros fill the slots where the other branch passes
                ' VarPerfFee and VarGSTPerfFee. Those two variables therefore keep their earlier
                ' values, and only the C amounts are taken from this call.
                If Left(drNewAAAUPri.PerfFeeCalcMethod, 1) = "E" Then
                    CalcPerfFee(drNewAAAUPri.qFundCode, drNewAAAUPri.RefFundCode, CDbl(drNewAAAUPri.GrossPerfFeePrice), CDbl(drNewAAAUPri.HWM), CDbl(drNewAAAUPri.PerfFeeRate), CDbl(drNewAAAUPri.HurdleRate), CDbl(drNewAAAUPri.TotalUnitsBF), CDbl(drNewAAAUPri.OvrPerfFee), drNewAAAUPri.GSTFlagPerfFee _
                                               , VarUnitMCR, VarTNAVBFTotalFees, 0, 0, VarPerfFeeC, VarGSTPerfFeeC, CDbl(drNewAAAUPri.OvrPerfFeeC), drNewAAAUPri.GSTFlagPerfFeeC, CDbl(drNewAAAUPri.UnitsRedeem), drNewAAAUPri.PubPriceRnding, drNewAAAUPri.PublishPriceRoundOption _
                                               , VarGAV, drNewAAAUPri.HWMDate)
                Else
                    CalcPerfFee(drNewAAAUPri.qFundCode, drNewAAAUPri.RefFundCode, CDbl(drNewAAAUPri.GrossPerfFeePrice), CDbl(drNewAAAUPri.HWM), CDbl(drNewAAAUPri.PerfFeeRate), CDbl(drNewAAAUPri.HurdleRate), CDbl(drNewAAAUPri.TotalUnitsBF), CDbl(drNewAAAUPri.OvrPerfFee), drNewAAAUPri.GSTFlagPerfFee _
                                               , VarUnitMCR, VarTNAVBFTotalFees, VarPerfFee, VarGSTPerfFee, VarPerfFeeC, VarGSTPerfFeeC, CDbl(drNewAAAUPri.OvrPerfFeeC), drNewAAAUPri.GSTFlagPerfFeeC, CDbl(drNewAAAUPri.UnitsRedeem), drNewAAAUPri.PubPriceRnding, drNewAAAUPri.PublishPriceRoundOption _
                                               , VarGAV, drNewAAAUPri.HWMDate)
                End If

                drNewAAAUPri.PerfFeeC = VarPerfFeeC
                drNewAAAUPri.GSTPerfFeeC = VarGSTPerfFeeC
                ' The regular performance fee is replaced except for an E method with creation B
                ' or D, where the first-pass figure on opening units stands. With creation C no
                ' first pass ran, so an E method leaves VarPerfFee at its starting zero.
                If Left(drNewAAAUPri.PerfFeeCalcMethod, 1) <> "E" Or (drNewAAAUPri.UnitCreationMethod <> "B" And drNewAAAUPri.UnitCreationMethod <> "D") Then
                    drNewAAAUPri.PerfFee = VarPerfFee
                    drNewAAAUPri.GSTPerfFee = VarGSTPerfFee
                    VarPerfFee = CDec(Math.Round(VarPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                    VarGSTPerfFee = CDec(Math.Round(VarGSTPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                End If

                ' The C amounts are converted to base currency in every case.
                VarPerfFeeC = CDec(Math.Round(VarPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarGSTPerfFeeC = CDec(Math.Round(VarGSTPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
            End If

            ' Method A priced its flows at yesterday's converted price, so they are converted back
            ' with the last rate. Other methods use today's rate.
            Dim dblXchangeRate As Double
            If drNewAAAUPri.UnitCreationMethod = "A" Then
                dblXchangeRate = VarLstExchgRate
            Else
                dblXchangeRate = drNewAAAUPri.ExchgRate
            End If

            ' Base-currency GAV after today's flows. Each cash amount is converted and rounded
            ' separately; for example, 20,000 created at 2.0 adds 10,000. OtherFeeAmt always uses
            ' today's rate. Amounts are added, so redemptions reduce GAV only when stored
            ' negative.
            VarUnitBFTotalFeesUnit = VarChgInNAV + Math.Round(CDbl(drNewAAAUPri.DollarBonus) / dblXchangeRate, 2, MidpointRounding.AwayFromZero) + Math.Round(CDbl(drNewAAAUPri.DollarCreated) / dblXchangeRate, 2, MidpointRounding.AwayFromZero) + Math.Round(CDbl(drNewAAAUPri.DollarRedeem) / dblXchangeRate, 2, MidpointRounding.AwayFromZero) _
                                     + Math.Round(CDbl(drNewAAAUPri.DollarReinvest) / dblXchangeRate, 2, MidpointRounding.AwayFromZero) + Math.Round(CDbl((drNewAAAUPri.OtherFeeAmt)) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero) + Math.Round(CDbl((drNewAAAUPri.EqualCreditAmt)) / dblXchangeRate, 2, MidpointRounding.AwayFromZero) + Math.Round(CDbl((drNewAAAUPri.ContRedeemAmt)) / dblXchangeRate, 2, MidpointRounding.AwayFromZero)

            ' Pricing-currency GAV after flows adds the same amounts, unconverted.
            drNewAAAUPri.GAV = drNewAAAUPri.GAVx + drNewAAAUPri.DollarBonus + drNewAAAUPri.DollarCreated + drNewAAAUPri.DollarRedeem _
                                           + drNewAAAUPri.DollarReinvest + drNewAAAUPri.OtherFeeAmt + drNewAAAUPri.EqualCreditAmt + drNewAAAUPri.ContRedeemAmt

            ' A second fee pass on the post-flow GAV replaces the first-pass fees when fees are
            ' charged in advance or units are created by method A.
            If VarUPAUMFeeInAdvance = True Or VarSetUnitCreationMethod = "A" Then
                CalcMCFee(drNewAAAUPri, drNewAAAUPriMCR, CDec(VarUnitBFTotalFeesUnit), VarLstExchgRate, VarFundEndInitOffPeriod, VarUnitMCR)
            End If

            ' Caller outputs are the base-currency fees, read before the row fields are converted
            ' below.
            r_dMCFundMngFee = Math.Round(drNewAAAUPri.MngFee, 2, MidpointRounding.AwayFromZero)
            r_dMCFundTrusteeFee = Math.Round(drNewAAAUPri.TrusteeFee, 2, MidpointRounding.AwayFromZero)
            r_dMCFundLicensesFee = Math.Round(drNewAAAUPri.LicensesFees, 2, MidpointRounding.AwayFromZero)

            r_dGSTMCFundMngFee = Math.Round(drNewAAAUPri.GSTMngFee, 2, MidpointRounding.AwayFromZero)
            r_dGSTMCFundTrusteeFee = Math.Round(drNewAAAUPri.GSTTrusteeFee, 2, MidpointRounding.AwayFromZero)
            r_dGSTMCFundLicensesFee = Math.Round(drNewAAAUPri.GSTLicensesFees, 2, MidpointRounding.AwayFromZero)

            r_dMCFundDistribution = Math.Round(CDbl(drNewAAAUPri.Distribution) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)

            ' The MCR row keeps the same base-currency fee figures. The rebate is recomputed from
            ' the ratio in base currency.
            drNewAAAUPriMCR.MngFeeBC = Math.Round(drNewAAAUPri.MngFee, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.TrusteeFeeBC = Math.Round(drNewAAAUPri.TrusteeFee, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.LicenseFeeBC = Math.Round(drNewAAAUPri.LicensesFees, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.MngRebateBC = Math.Round(VarFeeMngRebate * VarUnitMCR, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.GSTMngFeeBC = Math.Round(drNewAAAUPri.GSTMngFee, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.GSTTrusteeFeeBC = Math.Round(drNewAAAUPri.GSTTrusteeFee, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.GSTLicenseFeeBC = Math.Round(drNewAAAUPri.GSTLicensesFees, 2, MidpointRounding.AwayFromZero)

            ' Base-currency NAV after flows and fees but before performance fees, using the same
            ' tax rule as the other NAVs.
            VarTNAVMngFee = VarUnitBFTotalFeesUnit + drNewAAAUPri.MngFee + Math.Round(VarFeeMngRebate * VarUnitMCR, 2, MidpointRounding.AwayFromZero) + drNewAAAUPri.TrusteeFee + drNewAAAUPri.LicensesFees _
                                + drNewAAAUPri.GSTMngFee + drNewAAAUPri.GSTTrusteeFee + drNewAAAUPri.GSTLicensesFees _
                                + drNewAAAUPri.TaxIncToday * (1 - nGSTAsCostFlag) + drNewAAAUPri.TaxDefToday * (1 - nGSTAsCostFlag)

            ' From here on, the row's fee fields hold pricing-currency amounts, so any step that
            ' needs base figures must read them earlier, as the outputs and VarTNAVMngFee do.
            drNewAAAUPri.MngFee = Math.Round(drNewAAAUPri.MngFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPri.TrusteeFee = Math.Round(drNewAAAUPri.TrusteeFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPri.LicensesFees = Math.Round(drNewAAAUPri.LicensesFees * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)

            drNewAAAUPri.GSTMngFee = Math.Round(drNewAAAUPri.GSTMngFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPri.GSTTrusteeFee = Math.Round(drNewAAAUPri.GSTTrusteeFee * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPri.GSTLicensesFees = Math.Round(drNewAAAUPri.GSTLicensesFees * drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)

            ' Pricing-currency NAV after flows, built from the converted fees.
            drNewAAAUPri.NAV = drNewAAAUPri.GAV + drNewAAAUPri.MngFee + drNewAAAUPri.MngRebate + drNewAAAUPri.TrusteeFee _
                     + drNewAAAUPri.LicensesFees + drNewAAAUPri.GSTMngFee + drNewAAAUPri.GSTTrusteeFee _
                     + drNewAAAUPri.GSTLicensesFees + drNewAAAUPri.TaxIncToday * (1 - nGSTAsCostFlag) + drNewAAAUPri.TaxDefToday * (1 - nGSTAsCostFlag)
            ' Closing units are opening units plus every flow. Flows are added, so redemptions
            ' lower the total only when stored negative.
            drNewAAAUPri.TotalUnits = drNewAAAUPri.TotalUnitsBF + (drNewAAAUPri.UnitsCreated + drNewAAAUPri.UnitsReInvest _
                + drNewAAAUPri.UnitsRedeem + drNewAAAUPri.UnitsBonus + drNewAAAUPri.EqualCreditUnit + drNewAAAUPri.ContRedeemUnit)

            ' Method A charges performance fee on closing units and the post-flow NAV. It uses the
            ' same offer-period, HWM and rounding rules as methods B and D, and E2 uses the
            ' post-flow GAV instead of the NAV.
            If drNewAAAUPri.UnitCreationMethod = "A" Then
                If drNewAAAUPri.qValDate <= VarFundEndInitOffPeriod Then
                    drNewAAAUPri.GrossPerfFeePrice = 0
                    drNewAAAUPri.HWM = 0
                Else
                    If drNewAAAUPri.HWM = 0 And drNewAAAUPri.qValDate > VarFundEndInitOffPeriod And drNewAAAUPri.LastValDate <= VarFundEndInitOffPeriod Then
                        drNewAAAUPri.HWM = Math.Round(VarFundInitOffPrice, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                    End If
                    drNewAAAUPri.HWMDate = VarFundEndInitOffPeriod

                    If drNewAAAUPri.OvrHWM <> 0 Then
                        drNewAAAUPri.HWM = drNewAAAUPri.OvrHWM
                    End If

                    If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                        drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
                    End If

                    If drNewAAAUPri.TotalUnits = 0 Then
                        drNewAAAUPri.GrossPerfFeePrice = 0
                    Else
                        If VarUPRndGrossPerfFeePrice = True Then
                            Select Case drNewAAAUPri.PublishPriceRoundOption
                                Case "RoundUp"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Ceiling(IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case "RoundDown"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Floor(IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case "Nearest"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Round(IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                                Case "Truncate"
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Truncate(IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                                Case Else
                                    drNewAAAUPri.GrossPerfFeePrice = Math.Round(IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                            End Select
                        Else
                            drNewAAAUPri.GrossPerfFeePrice = IIf(VarSetPerFeeCalcMethod = "E2", VarUnitBFTotalFeesUnit, VarTNAVMngFee) / drNewAAAUPri.TotalUnits
                        End If
                    End If
                End If

                If VarSetPerFeeCalcMethod = "A" Then
                    If VarGrossPerfFeePrice > drNewAAAUPri.HWM Then
                        drNewAAAUPri.HWM = VarGrossPerfFeePrice
                    End If
                    drNewAAAUPri.HWMDate = drNewAAAUPri.LastValDate

                    If drNewAAAUPri.OvrHWM <> 0 Then
                        drNewAAAUPri.HWM = drNewAAAUPri.OvrHWM
                    End If
                    If drNewAAAUPri.OvrHWMDate <> g_dtDefaultDate Then
                        drNewAAAUPri.HWMDate = drNewAAAUPri.OvrHWMDate
                    End If
                End If

                ' Same result variables as the earlier call, but here the units are today's
                ' closing units and the NAV is VarTNAVMngFee.
                CalcPerfFee(drNewAAAUPri.qFundCode, drNewAAAUPri.RefFundCode, CDbl(drNewAAAUPri.GrossPerfFeePrice), CDbl(drNewAAAUPri.HWM) _
                                                   , CDbl(drNewAAAUPri.PerfFeeRate), CDbl(drNewAAAUPri.HurdleRate) _
                                                   , CDbl(drNewAAAUPri.TotalUnits), CDbl(drNewAAAUPri.OvrPerfFee), drNewAAAUPri.GSTFlagPerfFee _
                                                   , VarUnitMCR, VarTNAVMngFee, VarPerfFee, VarGSTPerfFee, VarPerfFeeC, VarGSTPerfFeeC, CDbl(drNewAAAUPri.OvrPerfFeeC), drNewAAAUPri.GSTFlagPerfFeeC, CDbl(drNewAAAUPri.UnitsRedeem), drNewAAAUPri.PubPriceRnding, drNewAAAUPri.PublishPriceRoundOption _
                                                   , VarGAV, drNewAAAUPri.HWMDate)

                ' Row fees stay in pricing currency, and the variables are converted to base
                ' currency for the totals below.
                drNewAAAUPri.PerfFee = VarPerfFee
                drNewAAAUPri.GSTPerfFee = VarGSTPerfFee
                drNewAAAUPri.PerfFeeC = VarPerfFeeC
                drNewAAAUPri.GSTPerfFeeC = VarGSTPerfFeeC
                VarPerfFee = CDec(Math.Round(VarPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarGSTPerfFee = CDec(Math.Round(VarGSTPerfFee / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))

                VarPerfFeeC = CDec(Math.Round(VarPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
                VarGSTPerfFeeC = CDec(Math.Round(VarGSTPerfFeeC / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero))
            End If

            ' All four performance-fee amounts are added: in base currency to the post-flow NAV,
            ' and as pricing-currency values to the row NAV.
            VarTNAVMngFee = VarTNAVMngFee + VarPerfFee + VarGSTPerfFee + VarPerfFeeC + VarGSTPerfFeeC

            drNewAAAUPri.NAV = drNewAAAUPri.NAV + drNewAAAUPri.PerfFee + drNewAAAUPri.GSTPerfFee + drNewAAAUPri.PerfFeeC + drNewAAAUPri.GSTPerfFeeC

            ' For the pre-flow NAVs, method A adds all four performance fees, while other methods
            ' add only the regular fee and its GST.
            If drNewAAAUPri.UnitCreationMethod = "A" Then
                VarTNAVBFTotalFees = VarTNAVBFTotalFees + VarPerfFee + VarGSTPerfFee + VarPerfFeeC + VarGSTPerfFeeC
                drNewAAAUPri.NAVx = drNewAAAUPri.NAVx + drNewAAAUPri.PerfFee + drNewAAAUPri.GSTPerfFee + drNewAAAUPri.PerfFeeC + drNewAAAUPri.GSTPerfFeeC
            Else
                VarTNAVBFTotalFees = VarTNAVBFTotalFees + VarPerfFee + VarGSTPerfFee
                drNewAAAUPri.NAVx = drNewAAAUPri.NAVx + drNewAAAUPri.PerfFee + drNewAAAUPri.GSTPerfFee
            End If

            ' The MCR row records today's base-currency results. NAVBC, ClassNAVBC and ClassNAVFC
            ' are the values the next run reads back as its opening figures.
            drNewAAAUPriMCR.NAVBC = VarTNAVMngFee
            drNewAAAUPriMCR.GAVBC = VarUnitBFTotalFeesUnit
            drNewAAAUPriMCR.TotGainsBC = VarUnitBFDividendUnit
            ' ClassGainsFC is the change in ClassNAVFC since yesterday's stored value.
            drNewAAAUPriMCR.ClassNAVBC = Math.Round(VarUnitBFTotalFees / VarExchgRate, 2, MidpointRounding.AwayFromZero)
            drNewAAAUPriMCR.ClassGainsBC = VarUnitBFMngFeeUnit
            drNewAAAUPriMCR.ClassCapFXAdjBC = VarMCAdjFx + VarMCAdjFeex
            drNewAAAUPriMCR.ClassNAVFC = VarUnitBFTotalFees
            drNewAAAUPriMCR.ClassGainsFC = CDec(VarUnitBFTotalFees) - drNewAAAUPriMCR.ClassNAVBFFC
            drNewAAAUPriMCR.PerfFeeBC = VarPerfFee
            drNewAAAUPriMCR.GSTPerfFeeBC = VarGSTPerfFee
            drNewAAAUPriMCR.PerfFeeCBC = VarPerfFeeC
            drNewAAAUPriMCR.GSTPerfFeeCBC = VarGSTPerfFeeC
            drNewAAAUPriMCR.BFNAVMCR = VarUnitMCR
            ' IIf evaluates both arguments, so the division still runs when VarGAV is zero. For
            ' Doubles that yields infinity or NaN rather than an error, and the condition then
            ' picks 0.
            drNewAAAUPriMCR.TNAVMCR = CDec(IIf(VarGAV = 0, 0, VarUnitBFTotalFeesUnit / VarGAV))
            ' OtherFeeAmt, converted to base currency, is kept as the rounding figure.
            drNewAAAUPriMCR.RoundingBC = Math.Round(CDbl(drNewAAAUPri.OtherFeeAmt) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)

            ' Valuation price in base currency. During the offer period every price equals the
            ' offer price, and ValPrice is that price divided by today's rate (for example 1.00 /
            ' 2.0 = 0.50).
            If drNewAAAUPri.qValDate <= VarFundEndInitOffPeriod Then
                drNewAAAUPri.BuyPrice = VarFundInitOffPrice
                drNewAAAUPri.SellPrice = drNewAAAUPri.BuyPrice
                drNewAAAUPri.ValPrice = CDbl(drNewAAAUPri.BuyPrice) / drNewAAAUPri.ExchgRate
                drNewAAAUPri.ValPriceB4Dist = CDbl(drNewAAAUPri.BuyPrice) / drNewAAAUPri.ExchgRate
                drNewAAAUPri.GrossPerfFeePrice = 0
            Else
                ' After the offer period, zero closing units give zero prices. Otherwise methods A
                ' and C divide the post-flow NAV by closing units, and B and D divide the pre-flow
                ' NAV by opening units. Method D never lets ValPrice fall below the offer price,
                ' while ValPriceB4Dist keeps the unfloored figure.
                If drNewAAAUPri.TotalUnits = 0 Then
                    drNewAAAUPri.BuyPrice = 0
                    drNewAAAUPri.ValPrice = 0
                    drNewAAAUPri.ValPriceB4Dist = 0
                    drNewAAAUPri.PriceChangeChk = 0
                    drNewAAAUPri.GrossPerfFeePrice = 0
                Else
                    Select Case drNewAAAUPri.UnitCreationMethod
                        Case "A"
                            drNewAAAUPri.ValPrice = VarTNAVMngFee / CDbl(drNewAAAUPri.TotalUnits)
                            drNewAAAUPri.ValPriceB4Dist = VarTNAVMngFee / CDbl(drNewAAAUPri.TotalUnits)
                        Case "B"
                            drNewAAAUPri.ValPrice = VarTNAVBFTotalFees / CDbl(drNewAAAUPri.TotalUnitsBF)
                            drNewAAAUPri.ValPriceB4Dist = VarTNAVBFTotalFees / CDbl(drNewAAAUPri.TotalUnitsBF)
                        Case "C"
                            drNewAAAUPri.ValPrice = VarTNAVMngFee / CDbl(drNewAAAUPri.TotalUnits)
                            drNewAAAUPri.ValPriceB4Dist = VarTNAVMngFee / CDbl(drNewAAAUPri.TotalUnits)
                        Case "D"
                            drNewAAAUPri.ValPrice = VarTNAVBFTotalFees / CDbl(drNewAAAUPri.TotalUnitsBF)
                            If drNewAAAUPri.ValPrice < VarFundInitOffPrice Then
                                drNewAAAUPri.ValPrice = VarFundInitOffPrice
                            End If
                            drNewAAAUPri.ValPriceB4Dist = VarTNAVBFTotalFees / CDbl(drNewAAAUPri.TotalUnitsBF)
                    End Select
                End If
            End If

            ' Publishing rounding applies only when both the valuation date and the last date fall
            ' after the offer period. On the offer's last day and on the first day after it,
            ' BuyPrice keeps the value set earlier, and only PriceChange is worked out here.
            If (drNewAAAUPri.qValDate > VarFundEndInitOffPeriod) And Not (drNewAAAUPri.qValDate > VarFundEndInitOffPeriod And drNewAAAUPri.LastValDate <= VarFundEndInitOffPeriod) Then
                ' BuyPrice converts ValPrice at today's rate and rounds by the chosen option.
                ' PriceChange subtracts yesterday's price converted at the last rate. Example,
                ' Nearest at 4 decimals: 0.5123456 x 2.0 gives 1.0247, yesterday 0.5100 x 2.0
                ' gives 1.0200, and the change is 0.0047. Nearest rounds yesterday's price before
                ' converting; the other options round after converting.
                Select Case VarSetPublishRnd
                    Case "RoundUp"
                        drNewAAAUPri.BuyPrice = Math.Ceiling(CDec(CDbl(drNewAAAUPri.ValPrice) * drNewAAAUPri.ExchgRate) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        drNewAAAUPri.PriceChange = CDbl(drNewAAAUPri.BuyPrice) - Math.Ceiling((CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate * (10 ^ drNewAAAUPri.PubPriceRnding))) / (10 ^ drNewAAAUPri.PubPriceRnding)
                    Case "RoundDown"
                        drNewAAAUPri.BuyPrice = Math.Floor(CDec(CDbl(drNewAAAUPri.ValPrice) * drNewAAAUPri.ExchgRate) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        drNewAAAUPri.PriceChange = CDbl(drNewAAAUPri.BuyPrice) - Math.Floor((CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate * (10 ^ drNewAAAUPri.PubPriceRnding))) / (10 ^ drNewAAAUPri.PubPriceRnding)
                    Case "Nearest"
                        drNewAAAUPri.BuyPrice = Math.Round(CDec(CDbl(drNewAAAUPri.ValPrice) * drNewAAAUPri.ExchgRate), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                        drNewAAAUPri.PriceChange = CDbl(drNewAAAUPri.BuyPrice) - Math.Round((Math.Round(drNewAAAUPri.ValPriceBF, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero) * VarLstExchgRate), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                    Case "Truncate"
                        drNewAAAUPri.BuyPrice = Math.Truncate(CDec(CDbl(drNewAAAUPri.ValPrice) * drNewAAAUPri.ExchgRate) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        drNewAAAUPri.PriceChange = CDbl(drNewAAAUPri.BuyPrice) - Math.Truncate((CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate * (10 ^ drNewAAAUPri.PubPriceRnding))) / (10 ^ drNewAAAUPri.PubPriceRnding)
                    Case Else
                        drNewAAAUPri.BuyPrice = Math.Round(CDec(CDbl(drNewAAAUPri.ValPrice) * drNewAAAUPri.ExchgRate), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                        drNewAAAUPri.PriceChange = CDbl(drNewAAAUPri.BuyPrice) - Math.Round((Math.Round(drNewAAAUPri.ValPriceBF, drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero) * VarLstExchgRate), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                End Select
            Else
                drNewAAAUPri.PriceChange = drNewAAAUPri.BuyPrice - CDec(Math.Round((CDbl(drNewAAAUPri.ValPriceBF) * VarLstExchgRate), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero))
            End If

            ' A manual buy price replaces the computed one only after PriceChange is worked out,
            ' so PriceChange still reflects the computed price.
            If drNewAAAUPri.OvrBuyPrice <> 0 Then
                drNewAAAUPri.BuyPrice = drNewAAAUPri.OvrBuyPrice
            End If

            ' A spread of exactly 1 gives a zero sell price, and a spread of 0 a sell price equal
            ' to the buy price. Otherwise the spread is subtracted as an absolute amount and
            ' rounded by the publishing option; for example, 1.0247 - 0.0050 = 1.0197.
            If (1 - CDbl(drNewAAAUPri.BuySellDiff)) = 0 Then
                drNewAAAUPri.SellPrice = 0
            Else
                If drNewAAAUPri.BuySellDiff = 0 Then
                    drNewAAAUPri.SellPrice = drNewAAAUPri.BuyPrice
                Else
                    Select Case VarSetPublishRnd
                        Case "RoundUp"
                            drNewAAAUPri.SellPrice = Math.Ceiling((CDbl(drNewAAAUPri.BuyPrice / 1) - drNewAAAUPri.BuySellDiff) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        Case "RoundDown"
                            drNewAAAUPri.SellPrice = Math.Floor((CDbl(drNewAAAUPri.BuyPrice / 1) - drNewAAAUPri.BuySellDiff) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        Case "Nearest"
                            drNewAAAUPri.SellPrice = Math.Round((CDbl(drNewAAAUPri.BuyPrice / 1) - drNewAAAUPri.BuySellDiff), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                        Case "Truncate"
                            drNewAAAUPri.SellPrice = Math.Truncate((CDbl(drNewAAAUPri.BuyPrice / 1) - drNewAAAUPri.BuySellDiff) * (10 ^ drNewAAAUPri.PubPriceRnding)) / (10 ^ drNewAAAUPri.PubPriceRnding)
                        Case Else
                            drNewAAAUPri.SellPrice = Math.Round((CDbl(drNewAAAUPri.BuyPrice / 1) - drNewAAAUPri.BuySellDiff), drNewAAAUPri.PubPriceRnding, MidpointRounding.AwayFromZero)
                    End Select
                End If
            End If

            ' Without a manual fee, the outputs are the base-currency variables. With one, the
            ' row's pricing-currency fee is converted at today's rate; for example, 300.00 / 2.0 =
            ' 150.00.
            If drNewAAAUPri.OvrPerfFee = 0 Then
                r_dMCFundPerfFee = VarPerfFee
                r_dGSTMCFundPerfFee = VarGSTPerfFee
            Else
                r_dMCFundPerfFee = Math.Round(CDbl(drNewAAAUPri.PerfFee) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
                r_dGSTMCFundPerfFee = Math.Round(CDbl(drNewAAAUPri.GSTPerfFee) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            End If

            If drNewAAAUPri.OvrPerfFeeC = 0 Then
                r_dMCFundPerfFeeC = VarPerfFeeC
                r_dGSTMCFundPerfFeeC = VarGSTPerfFeeC
            Else
                r_dMCFundPerfFeeC = Math.Round(CDbl(drNewAAAUPri.PerfFeeC) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
                r_dGSTMCFundPerfFeeC = Math.Round(CDbl(drNewAAAUPri.GSTPerfFeeC) / drNewAAAUPri.ExchgRate, 2, MidpointRounding.AwayFromZero)
            End If

            drNewAAAUPri.CalcFlag = True

        Else
            ' Open-only run: prices, values, units and fees are zeroed, so the saved row carries
            ' only settings and brought-forward figures. The fee outputs are left unassigned.
            drNewAAAUPri.BuyPrice = 0
            drNewAAAUPri.ValPrice = 0
            drNewAAAUPri.SellPrice = 0
            drNewAAAUPri.ValPriceB4Dist = 0
            drNewAAAUPri.PriceChangeChk = 0
            drNewAAAUPri.GrossPerfFeePrice = 0
            drNewAAAUPri.GAVx = 0
            drNewAAAUPri.GAV = 0
            drNewAAAUPri.NAVx = 0
            drNewAAAUPri.NAV = 0
            drNewAAAUPri.PriceChange = 0
            drNewAAAUPri.TotalUnits = 0

            drNewAAAUPri.MngFee = 0
            drNewAAAUPri.TrusteeFee = 0
            drNewAAAUPri.LicensesFees = 0
            drNewAAAUPri.PerfFee = 0
            drNewAAAUPri.PerfFeeC = 0
            drNewAAAUPri.GSTMngFee = 0
            drNewAAAUPri.GSTTrusteeFee = 0
            drNewAAAUPri.GSTLicensesFees = 0
            drNewAAAUPri.GSTPerfFee = 0
            drNewAAAUPri.GSTPerfFeeC = 0

        End If

        ' BCC is set from callWeKnowUDont after every other field on the row is final.
        drNewAAAUPri.BCC = callWeKnowUDont(drNewAAAUPri)

        ' Adding the row marks it Added, and AcceptChanges then makes it Unchanged, the only state
        ' in which SetAdded and SetModified may be called. SetModified makes Update send an update
        ' for the existing key; SetAdded makes it send an insert.
        dsNewAAAUPri.Rows.Add(drNewAAAUPri)
        drNewAAAUPri.AcceptChanges()

        If dtToday.Count = 0 Then
            drNewAAAUPri.SetAdded()
        Else
            drNewAAAUPri.SetModified()
        End If
        adpt.Update(dsNewAAAUPri)

        ' The MCR row is saved the same way, in a separate Update call after the main row.
        dsNewAAAUPriMCR.Rows.Add(drNewAAAUPriMCR)
        drNewAAAUPriMCR.AcceptChanges()

        If dtTodayMCR.Count = 0 Then
            drNewAAAUPriMCR.SetAdded()
        Else
            drNewAAAUPriMCR.SetModified()
        End If
        adptMCR.Update(dsNewAAAUPriMCR)

        ' VarExistMst is empty unless the GetExchgRate calls, the only place it is passed, filled
        ' it. A non-empty value is appended between bars.
        If VarExistMst = "" Then
            r_sMsg = r_sMsg & vbCrLf & "Successful - " & dsNewAAAUPri(0).qFundCode
        Else
            r_sMsg = r_sMsg & vbCrLf & "Successful - " & dsNewAAAUPri(0).qFundCode & " - |" & VarExistMst & "|"
        End If
        ' Returns the ratio used. Without an override, it is zero in the offer period or when the
        ' master NAV is zero.
        r_dMCR = VarUnitMCR
        v_bResult = True


        Return v_bResult

    End Function

#End Region


End Class
End Namespace
