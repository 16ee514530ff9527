' Loads a fund's unit-pricing settings for the valuation date into the class's shared fields,
' computes the day's fees from them, and works out the next pricing date. GetPriceSetting fills
' the rates, override amounts, GST flags and high-water mark from one of three sources: the row
' stored for the valuation date, the row for the last valuation date with its overrides cleared,
' or company defaults through SetUPDefSetting. GetFee then passes those same fields, together with
' asset, cash and unit totals, to a fee stored procedure and stores the rounded results. Settings
' therefore have to be loaded before fees are computed, or GetFee works from whatever values the
' fields held last.
#Region "Imports"

Imports System.Configuration
Imports System.Data.SqlClient
Imports RiskkSvc.FendarenCommon
Imports RiskkSvc.FendarenCommonData
Imports ValmeLor
Imports ValmeLor.ClassCommonLib

#End Region

Namespace RiskkSvc
Partial Class ClassUnitPricing
    Implements IDisposable


#Region "Prepare Rebate Income and fees value"
    ''' <summary>
    ''' Computes every fee for the valuation date in one stored-procedure call, with v_dGAV as the
    ''' gross asset value. The fee fields are zeroed first, so an empty result leaves them at 0. The
    ''' GST amount fields (VarFeeGSTMngFee and the rest) are not reset here, so on an empty result
    ''' they keep whatever values they held before.
    ''' </summary>
    Private Sub GetFee(ByVal v_dGAV As Double)
        Dim dtGetUPFee As DsProGenUp.sp_GenerateUPFeeDataTable = New DsProGenUp.sp_GenerateUPFeeDataTable
        VarFeeMngFee = 0
        VarFeeTrusteeFee = 0
        VarFeeAuditorFee = 0
        VarFeeCustodianFee = 0
        VarFeeBrokerageFee = 0
        VarFeeMngRebate = 0
        VarFeeOneDayCustodianFee = 0
        VarFeeOneDayMngRebate = 0
        VarFeeOneDayBrokerageFee = 0
        VarFeeOthCharges1 = 0
        VarFeeOthCharges2 = 0
        VarFeeLicensesFees = 0
        VarFeeGSTRevCharge = 0
        ' The leap-year method is read from company settings on each call and passed straight to
        ' the procedure, which uses it in its own day-count calculation.
        VarSetLeapYearCalcMethod = GetSetting(g_CompanyID, "LeapYearCalcMethod")
        Dim dCashFX As Double = 0
        Dim dEquityMarketValueFX As Double = 0
        ' Both totals are rounded with RndMoney before the call. With bond FX 100, equity FX 50,
        ' cash FX 20 and dividend accrual FX 5, dEquityMarketValueFX is 150 and dCashFX is 175,
        ' because the cash total also includes the bond and equity values.
        dEquityMarketValueFX = RndMoney(VarBondFX + VarEquityFX)
        dCashFX = RndMoney(VarBondFX + VarEquityFX + VarCFCashFX + VarCFDivAccrualFX)

        ' The adapter gets its connection from GetConnection before the query runs.
        Dim daUPFee As DsProGenUpTableAdapters.sp_GenerateUPFeeTableAdapter = New DsProGenUpTableAdapters.sp_GenerateUPFeeTableAdapter
        daUPFee.Connection = GetConnection()
        ' The last arguments are computed inline: equity is FX plus local, and the unit count is
        ' brought-forward units plus created, redeemed, bonus, reinvested, equalisation-credit and
        ' cont-redeem units, all added as their fields store them. Cash is the C plus FX balance.
        ' The argument order must match the adapter's GetUPFee signature exactly, because many
        ' neighbouring parameters share a type and a swap would compile without error.
        dtGetUPFee = daUPFee.GetUPFee(VarFundCode, VarValDate, VarLstValDate, v_dGAV, VarBFNAVBF, VarSetFeeCalcMethod,
                                      VarSetManagerFeeRate, VarSetTrusteeFeeRate, VarSetCustodianFeeRate, VarSetAuditorFeeAmt,
                                      VarSetBrokerageFeeRate, dCashFX, dEquityMarketValueFX,
                                      VarSetMinTrusteeFeeAmt, VarOvrMngFee, VarOvrMngRebate, VarOvrTrusteeFee, VarOvrCustodianFee, VarBFOneDayBrokerageFee, VarBFOneDayCustodianFee, VarBFTrusteeFee, VarBFOneDayMngRebateFee, VarSetLeapYearCalcMethod,
                                       VarSetOthCharges1Rate, VarSetOthCharges2Rate, VarSetLicenseFeeRate, VarSetGSTFeeRate,
                                       VarOvrAuditorFee, VarOvrOthCharges1, VarOvrOthCharges2, VarOvrLicenseFee, VarOvrGSTRevCharge,
                                       VarOvrBrokerageFee, VarGSTFlagMngFee, VarGSTFlagTrusteeFee, VarGSTFlagCustodianFee,
                                       VarGSTFlagAuditorFee, VarGSTFlagOthCharges1, VarGSTFlagOthCharges2, VarGSTFlagLicenseFee, VarGSTFlagBrokerageFee,
                                        VarSetCustodianFeeAmt, g_CompanyID, VarCoCountryID, VarExchgRate, VarEquityFX + VarEquityLocal,
                                        VarBFTotalUnitsBF + VarInUnitsCreated + VarInUnitsRedeem + VarInUnitsBonus + VarInUnitsReInvest + VarInUnitsEqualCredit + VarInUnitsContRedeem,
                                        VarCFCashC + VarCFCashFX, VarRepo, 1)

        ' Only the first returned row is read, and any further rows are ignored. Each value goes
        ' through RndMoney, so the stored fees are rounded money amounts rather than the
        ' procedure's raw figures.
        If dtGetUPFee.Rows.Count <> 0 Then
            VarFeeMngFee = RndMoney(dtGetUPFee.Item(0).ManagementFee)
            VarFeeTrusteeFee = RndMoney(dtGetUPFee.Item(0).TrusteeFee)
            VarFeeAuditorFee = RndMoney(dtGetUPFee.Item(0).AuditorFee)
            VarFeeCustodianFee = RndMoney(dtGetUPFee.Item(0).CustodianFee)
            VarFeeBrokerageFee = RndMoney(dtGetUPFee.Item(0).BrokerageFee)
            VarFeeMngRebate = RndMoney(dtGetUPFee.Item(0).MngRebate)
            VarFeeOneDayCustodianFee = RndMoney(dtGetUPFee.Item(0).OneDayCustodianFee)
            VarFeeOneDayMngRebate = RndMoney(dtGetUPFee.Item(0).OneDayMngRebate)
            VarFeeOneDayBrokerageFee = RndMoney(dtGetUPFee.Item(0).OneDayBrokerageFee)

            ' Other charges, licence fees and the GST reverse charge come from the same row and
            ' are rounded the same way.
            VarFeeOthCharges1 = RndMoney(dtGetUPFee.Item(0).OthCharges1Fee)
            VarFeeOthCharges2 = RndMoney(dtGetUPFee.Item(0).OthCharges2Fee)
            VarFeeLicensesFees = RndMoney(dtGetUPFee.Item(0).LicenseFee)
            VarFeeGSTRevCharge = RndMoney(dtGetUPFee.Item(0).GSTRevCharge)
            ' The per-fee GST amounts are taken as the procedure returns them. Their GST flags
            ' were passed in as arguments, so the procedure decides which of these are non-zero.
            VarFeeGSTMngFee = RndMoney(dtGetUPFee.Item(0).GSTMngFee)
            VarFeeGSTTrusteeFee = RndMoney(dtGetUPFee.Item(0).GSTTrusteeFee)
            VarFeeGSTAuditorFee = RndMoney(dtGetUPFee.Item(0).GSTAuditorFee)
            VarFeeGSTCustodianFee = RndMoney(dtGetUPFee.Item(0).GSTCustodianFee)
            VarFeeGSTBrokerageFee = RndMoney(dtGetUPFee.Item(0).GSTBrokerageFee)
            VarFeeGSTOthCharges1 = RndMoney(dtGetUPFee.Item(0).GSTOthCharges1)
            VarFeeGSTOthCharges2 = RndMoney(dtGetUPFee.Item(0).GSTOthCharges2)
            VarFeeGSTLicensesFees = RndMoney(dtGetUPFee.Item(0).GSTLicensesFee)
        End If
    End Sub
#End Region

#Region "Price Setting Preparation"
    ''' <summary>
    ''' Returns a status string naming the settings source: today's, the last pricing date's, or the
    ''' defaults. As a side effect it fills the VarSet, VarOvr, VarGSTFlag and HWM fields. It throws
    ''' if a date that first reported rows returns none when it is queried again.
    ''' </summary>
    Private Function GetPriceSetting() As String
        'Preparing all unit pricing variables 
        VarSetTaxRate = 0
        ' Rates are reset to the string "0" and amounts to numeric 0 before any source is read.
        ' This keeps a previous fund's values from surviving here, and it matters when a branch
        ' below does not assign a field.
        VarSetManagerFeeRate = "0"
        VarSetTrusteeFeeRate = "0"
        VarSetAuditorFeeAmt = 0
        VarSetCustodianFeeRate = "0"
        VarSetCustodianFeeAmt = 0
        VarSetBrokerageFeeRate = "0"
        VarSetOtherFeeAmt = 0
        VarSetMinTrusteeFeeAmt = 0
        VarSetBenchmarkIndex = ""
        VarSetBuySellDiff = ""
        VarSetFeeCalcMethod = ""
        VarSetTaxCalcMethod = ""
        VarSetRebateMethod = ""
        VarSetFrequency = 0
        VarSetPubPriceRnding = 0
        VarSetOthCharges1Rate = "0"
        VarSetOthCharges2Rate = 0
        VarSetLicenseFeeRate = "0"
        VarSetGSTFeeRate = 0
        'If exist load last unit pricing Setting

        'To be used if the setting exist for the same date.
        'function Return "Using Today Unit Pricing Setting" 

        'To be used if no setting for today and exist for last unit pricing date.
        'function Return "Using Last Unit Pricing Setting" 

        'To be used if no setting for last unit pricing date.
        'function Return "Using Default Unit Pricing Setting" 
        Dim dtFendarenPriceTodayOrg As DsProGenUp.BoAAAUPricingTrnDataTable
        ' Holds the last valuation date's row in the fallback branch. It is kept separate from
        ' dtFendarenPriceLstOrg, which the today branch uses only to derive the high-water mark.
        Dim dtFendarenPriceTodayOrgLast As DsProGenUp.BoAAAUPricingTrnDataTable
        Dim dtFendarenPriceLstOrg As DsProGenUp.BoAAAUPricingTrnDataTable
        Dim daFendarenPrice As DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter = New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        daFendarenPrice.Connection = GetConnection()
        dtFendarenPriceTodayOrg = New DsProGenUp.BoAAAUPricingTrnDataTable

        ' These are passed to GetLstFinYrPrice and GetLstQuarterPrice, and the value and date that
        ' come back are compared against the stored high-water mark.
        Dim dCurrentYearPrice As Decimal

        Dim dtCurrentDate As Date

        Dim dCurrentQuarterPrice As Decimal

        Dim dtCurrentQuarterDate As Date

        ' Using Today Unit Pricing Setting
        If daFendarenPrice.GetDataByDateByFund(VarValDate, VarFundCode).Count > 0 Then
            dtFendarenPriceTodayOrg = New DsProGenUp.BoAAAUPricingTrnDataTable
            dtFendarenPriceTodayOrg = daFendarenPrice.GetDataByDateByFund(VarValDate, VarFundCode)
            dtFendarenPriceLstOrg = New DsProGenUp.BoAAAUPricingTrnDataTable
            ' The last date's row is loaded here only so the high-water-mark logic below can
            ' compare against it. None of its other columns are used in this branch.
            dtFendarenPriceLstOrg = daFendarenPrice.GetDataByDateByFund(VarLstValDate, VarFundCode)

            If dtFendarenPriceTodayOrg.Rows.Count > 0 Then


                'BO Maintai Unit Pricing Setting for every frequency.  Once done unit pricing will take the Latest Setting
                VarSetTaxRate = dtFendarenPriceTodayOrg.Item(0).TaxRate
                ' Each setting is copied straight from today's row, so a row stored for the
                ' valuation date fully replaces the reset values above.
                VarSetManagerFeeRate = dtFendarenPriceTodayOrg.Item(0).MngFeeRate
                VarSetTrusteeFeeRate = dtFendarenPriceTodayOrg.Item(0).TrusteeFeeRate
                VarSetAuditorFeeAmt = dtFendarenPriceTodayOrg.Item(0).AuditorFeeAmt
                VarSetCustodianFeeRate = dtFendarenPriceTodayOrg.Item(0).CustodianFeeRate
                VarSetCustodianFeeAmt = dtFendarenPriceTodayOrg.Item(0).CustodianFeeAmt
                VarSetBrokerageFeeRate = dtFendarenPriceTodayOrg.Item(0).BrokerageFeeRate
                VarSetOtherFeeAmt = dtFendarenPriceTodayOrg.Item(0).OtherFeeAmt
                VarSetMinTrusteeFeeAmt = dtFendarenPriceTodayOrg.Item(0).MinTrusteeFeeAmt
                VarSetBenchmarkIndex = dtFendarenPriceTodayOrg.Item(0).BenchmarkIndex
                VarSetBuySellDiff = dtFendarenPriceTodayOrg.Item(0).BuySellDiff
                VarSetFeeCalcMethod = dtFendarenPriceTodayOrg.Item(0).FeeCalcMethod
                VarSetTaxCalcMethod = dtFendarenPriceTodayOrg.Item(0).TaxCalcMethod
                VarSetRebateMethod = dtFendarenPriceTodayOrg.Item(0).RebateMethod
                VarSetPerFeeCalcMethod = dtFendarenPriceTodayOrg.Item(0).PerfFeeCalcMethod

                VarSetUnitCreationMethod = dtFendarenPriceTodayOrg.Item(0).UnitCreationMethod
                VarSetUnitCreationSettLag = dtFendarenPriceTodayOrg.Item(0).UnitCreationSettLag
                VarSetUnitCancellationSettLag = dtFendarenPriceTodayOrg.Item(0).UnitCancellationSettLag

                VarSetFrequency = dtFendarenPriceTodayOrg.Item(0).Frequency
                VarSetPubPriceRnding = dtFendarenPriceTodayOrg.Item(0).PubPriceRnding

                VarSetOthCharges1Rate = dtFendarenPriceTodayOrg.Item(0).OthCharges1Rate
                VarSetOthCharges2Rate = dtFendarenPriceTodayOrg.Item(0).OthCharges2Rate
                VarSetLicenseFeeRate = dtFendarenPriceTodayOrg.Item(0).LicenseFeeRate
                VarSetGSTFeeRate = dtFendarenPriceTodayOrg.Item(0).GSTFeeRate
                VarSetPerfFeeRate = dtFendarenPriceTodayOrg.Item(0).PerfFeeRate
                VarSetHurdleRate = dtFendarenPriceTodayOrg.Item(0).HurdleRate
                VarSetPublishRnd = dtFendarenPriceTodayOrg.Item(0).PublishPriceRoundOption
                VarSetCrCnFXGainInClass = dtFendarenPriceTodayOrg.Item(0).CrCnFXGainInClass
                ' In this branch the override amounts come from today's row. The last-date branch
                ' sets them to 0 instead, so overrides only ever apply on the date they were
                ' stored for.
                VarOvrMngFee = dtFendarenPriceTodayOrg.Item(0).OvrMngFee
                VarOvrMngRebate = dtFendarenPriceTodayOrg.Item(0).OvrMngRebate
                VarOvrTrusteeFee = dtFendarenPriceTodayOrg.Item(0).OvrTrusteeFee
                VarOvrCustodianFee = dtFendarenPriceTodayOrg.Item(0).OvrCustodianFee
                VarOvrTaxIncToday = dtFendarenPriceTodayOrg.Item(0).OvrTaxIncToday
                VarOvrTaxDefToday = dtFendarenPriceTodayOrg.Item(0).OvrTaxDefToday
                VarOvrAuditorFee = dtFendarenPriceTodayOrg.Item(0).OvrAuditorFee
                VarOvrOthCharges1 = dtFendarenPriceTodayOrg.Item(0).OvrOthCharges1
                VarOvrOthCharges2 = dtFendarenPriceTodayOrg.Item(0).OvrOthCharges2
                VarOvrLicenseFee = dtFendarenPriceTodayOrg.Item(0).OvrLicenseFee
                VarOvrGSTRevCharge = dtFendarenPriceTodayOrg.Item(0).OvrGSTRevCharge
                VarOvrBrokerageFee = dtFendarenPriceTodayOrg.Item(0).OvrBrokerageFee
                VarOvrDistributionToday = dtFendarenPriceTodayOrg.Item(0).OvrDistribution
                VarOvrBuyPrice = dtFendarenPriceTodayOrg.Item(0).OvrBuyPrice
                VarOvrPerfFee = dtFendarenPriceTodayOrg.Item(0).OvrPerfFee
                VarOvrPerfFeeC = dtFendarenPriceTodayOrg.Item(0).OvrPerfFeeC
                VarOvrMCR = dtFendarenPriceTodayOrg.Item(0).OvrMCR
                VarGSTFlagMngFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagMngFee
                VarGSTFlagTrusteeFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagTrusteeFee
                VarGSTFlagCustodianFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagCustodianFee
                VarGSTFlagAuditorFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagAuditorFee
                VarGSTFlagOthCharges1 = dtFendarenPriceTodayOrg.Item(0).GSTFlagOthCharges1
                VarGSTFlagOthCharges2 = dtFendarenPriceTodayOrg.Item(0).GSTFlagOthCharges2
                VarGSTFlagLicenseFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagLicenseFee
                VarGSTFlagBrokerageFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagBrokerageFee
                VarGSTFlagPerfFee = dtFendarenPriceTodayOrg.Item(0).GSTFlagPerfFee
                VarGSTFlagPerfFeeC = dtFendarenPriceTodayOrg.Item(0).GSTFlagPerfFeeC
                VarDistriStatus = dtFendarenPriceTodayOrg.Item(0).DistriStatus
                VarRemarks = dtFendarenPriceTodayOrg.Item(0).Remarks
                VarExtFlag = dtFendarenPriceTodayOrg.Item(0).ExtFlag
                VarUPMethod = dtFendarenPriceTodayOrg.Item(0).UPMethod
                VarUnitRatio = dtFendarenPriceTodayOrg.Item(0).UnitRatio
                VarOvrHWM = dtFendarenPriceTodayOrg.Item(0).OvrHWM
                ' A non-zero override HWM replaces the derived one. Otherwise, for methods other
                ' than A and G, the HWM is the greater of the last row's HWM and the year price.
                ' With a last HWM of 1.25 and a year price of 1.30, the HWM becomes 1.30 and its
                ' date comes from GetLstFinYrPrice. On a tie the price side wins, because the
                ' comparison is strict.
                If VarOvrHWM <> 0 Then
                    VarHWM = VarOvrHWM
                Else
                    If dtFendarenPriceLstOrg.Rows.Count > 0 Then
                        If Not (VarSetPerFeeCalcMethod = "A" Or VarSetPerFeeCalcMethod = "G") Then
                            GetLstFinYrPrice(VarFundCode, VarValDate, dCurrentYearPrice, dtCurrentDate, False)
                            ' IIf evaluates both branches and returns Object, and the assignment
                            ' converts the chosen value back to the field's type. The HWM and its
                            ' date use the same comparison, so they always come from the same
                            ' side.
                            VarHWM = IIf(dtFendarenPriceLstOrg.Item(0).HWM > dCurrentYearPrice, dtFendarenPriceLstOrg.Item(0).HWM, dCurrentYearPrice)
                            VarHWMDate = IIf(dtFendarenPriceLstOrg.Item(0).HWM > dCurrentYearPrice, dtFendarenPriceLstOrg.Item(0).HWMDate, dtCurrentDate)


                        ElseIf VarSetPerFeeCalcMethod = "G" Then
                            GetLstQuarterPrice(VarFundCode, VarValDate, dCurrentQuarterPrice, dtCurrentQuarterDate, False)
                            VarHWM = IIf(dtFendarenPriceLstOrg.Item(0).HWM > dCurrentQuarterPrice, dtFendarenPriceLstOrg.Item(0).HWM, dCurrentQuarterPrice)
                            VarHWMDate = IIf(dtFendarenPriceLstOrg.Item(0).HWM > dCurrentQuarterPrice, dtFendarenPriceLstOrg.Item(0).HWMDate, dtCurrentQuarterDate)
                        Else
                            ' Method A, or the case with no row for the last date, keeps the HWM
                            ' and its date exactly as stored on today's row.
                            VarHWM = dtFendarenPriceTodayOrg.Item(0).HWM
                            VarHWMDate = dtFendarenPriceTodayOrg.Item(0).HWMDate
                        End If

                    Else
                        VarHWM = dtFendarenPriceTodayOrg.Item(0).HWM
                        VarHWMDate = dtFendarenPriceTodayOrg.Item(0).HWMDate
                    End If
                End If
                ' The override date replaces the HWM date whenever it differs from
                ' g_dtDefaultDate, even if the HWM value itself was derived rather than
                ' overridden.
                VarOvrHWMDate = dtFendarenPriceTodayOrg.Item(0).OvrHWMDate
                If VarOvrHWMDate <> g_dtDefaultDate Then
                    VarHWMDate = VarOvrHWMDate
                End If
                GetPriceSetting = "Using Today Unit Pricing Setting"
            Else
                ' Reached only when the count check passed but the second query returned no rows.
                Throw New Exception(FendarenMsg.GetMessage(FendarenMsg.MessageType.FundPricingMissinginDB, VarFundCode, VarLstValDate))
            End If
        ElseIf VarValDate = VarLstValDate Then
            ' Using Default Unit Pricing Setting
            SetUPDefSetting()
            GetPriceSetting = "Using Default Unit Pricing Setting"
        Else
            dtFendarenPriceLstOrg = New DsProGenUp.BoAAAUPricingTrnDataTable

            'Last Unit Pricing Date
            If daFendarenPrice.GetDataByDateByFund(VarLstValDate, VarFundCode).Count > 0 Then
                dtFendarenPriceTodayOrgLast = New DsProGenUp.BoAAAUPricingTrnDataTable
                dtFendarenPriceTodayOrgLast = daFendarenPrice.GetDataByDateByFund(VarLstValDate, VarFundCode)
                'Prepare the Last Unit Pricing Setting and insert to BoAAAUPricingTrn.  
                If dtFendarenPriceTodayOrgLast.Rows.Count > 0 Then
                    ' Settings columns are copied as-is from the last date's row, the same as in
                    ' the today branch.
                    VarSetTaxRate = dtFendarenPriceTodayOrgLast.Item(0).TaxRate
                    VarSetManagerFeeRate = dtFendarenPriceTodayOrgLast.Item(0).MngFeeRate
                    VarSetTrusteeFeeRate = dtFendarenPriceTodayOrgLast.Item(0).TrusteeFeeRate
                    VarSetAuditorFeeAmt = dtFendarenPriceTodayOrgLast.Item(0).AuditorFeeAmt
                    VarSetCustodianFeeRate = dtFendarenPriceTodayOrgLast.Item(0).CustodianFeeRate
                    VarSetCustodianFeeAmt = dtFendarenPriceTodayOrgLast.Item(0).CustodianFeeAmt
                    VarSetBrokerageFeeRate = dtFendarenPriceTodayOrgLast.Item(0).BrokerageFeeRate
                    VarSetOtherFeeAmt = dtFendarenPriceTodayOrgLast.Item(0).OtherFeeAmt
                    VarSetMinTrusteeFeeAmt = dtFendarenPriceTodayOrgLast.Item(0).MinTrusteeFeeAmt
                    VarSetBenchmarkIndex = dtFendarenPriceTodayOrgLast.Item(0).BenchmarkIndex
                    VarSetBuySellDiff = dtFendarenPriceTodayOrgLast.Item(0).BuySellDiff
                    VarSetFeeCalcMethod = dtFendarenPriceTodayOrgLast.Item(0).FeeCalcMethod
                    VarSetTaxCalcMethod = dtFendarenPriceTodayOrgLast.Item(0).TaxCalcMethod
                    VarSetRebateMethod = dtFendarenPriceTodayOrgLast.Item(0).RebateMethod
                    VarSetPerFeeCalcMethod = dtFendarenPriceTodayOrgLast.Item(0).PerfFeeCalcMethod
                    VarSetUnitCreationMethod = dtFendarenPriceTodayOrgLast.Item(0).UnitCreationMethod
                    VarSetUnitCreationSettLag = dtFendarenPriceTodayOrgLast.Item(0).UnitCreationSettLag
                    VarSetUnitCancellationSettLag = dtFendarenPriceTodayOrgLast.Item(0).UnitCancellationSettLag

                    VarSetFrequency = dtFendarenPriceTodayOrgLast.Item(0).Frequency
                    VarSetPubPriceRnding = dtFendarenPriceTodayOrgLast.Item(0).PubPriceRnding

                    VarSetOthCharges1Rate = dtFendarenPriceTodayOrgLast.Item(0).OthCharges1Rate
                    VarSetOthCharges2Rate = dtFendarenPriceTodayOrgLast.Item(0).OthCharges2Rate
                    VarSetLicenseFeeRate = dtFendarenPriceTodayOrgLast.Item(0).LicenseFeeRate
                    VarSetPublishRnd = dtFendarenPriceTodayOrgLast.Item(0).PublishPriceRoundOption
                    VarSetCrCnFXGainInClass = dtFendarenPriceTodayOrgLast.Item(0).CrCnFXGainInClass
                    ' The GST fee rate is not carried forward from the last row. It is always 0 in
                    ' this branch, whatever that row held.
                    VarSetGSTFeeRate = 0
                    VarSetPerfFeeRate = dtFendarenPriceTodayOrgLast.Item(0).PerfFeeRate
                    VarSetHurdleRate = dtFendarenPriceTodayOrgLast.Item(0).HurdleRate

                    VarDistriStatus = dtFendarenPriceTodayOrgLast.Item(0).DistriStatus
                    VarRemarks = dtFendarenPriceTodayOrgLast.Item(0).Remarks
                    VarExtFlag = dtFendarenPriceTodayOrgLast.Item(0).ExtFlag
                    VarUPMethod = dtFendarenPriceTodayOrgLast.Item(0).UPMethod
                    VarUnitRatio = dtFendarenPriceTodayOrgLast.Item(0).UnitRatio
                    ' Every override amount is set to 0 rather than copied, so GetFee receives no
                    ' overrides when today's settings are inherited.
                    VarOvrMngFee = 0
                    VarOvrMngRebate = 0
                    VarOvrTrusteeFee = 0
                    VarOvrCustodianFee = 0
                    VarOvrTaxIncToday = 0
                    VarOvrTaxDefToday = 0
                    VarOvrDistributionToday = 0
                    VarOvrAuditorFee = 0
                    VarOvrOthCharges1 = 0
                    VarOvrOthCharges2 = 0
                    VarOvrLicenseFee = 0
                    VarOvrGSTRevCharge = 0
                    VarOvrBrokerageFee = 0
                    VarOvrBuyPrice = 0
                    VarOvrMCR = 0
                    VarOvrPerfFee = 0
                    VarOvrPerfFeeC = 0
                    VarGSTFlagMngFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagMngFee
                    VarGSTFlagTrusteeFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagTrusteeFee
                    VarGSTFlagCustodianFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagCustodianFee
                    VarGSTFlagAuditorFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagAuditorFee
                    VarGSTFlagOthCharges1 = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagOthCharges1
                    VarGSTFlagOthCharges2 = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagOthCharges2
                    VarGSTFlagLicenseFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagLicenseFee
                    VarGSTFlagBrokerageFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagBrokerageFee
                    VarGSTFlagPerfFee = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagPerfFee
                    VarGSTFlagPerfFeeC = dtFendarenPriceTodayOrgLast.Item(0).GSTFlagPerfFeeC

                    ' Remarks were copied from the last row above and are cleared here, so the
                    ' final value in this branch is always empty.
                    VarRemarks = ""

                    ' Unlike the other overrides, the HWM override and its date are carried
                    ' forward from the last row. The same greater-of rules then run, this time
                    ' comparing against the last row itself.
                    VarOvrHWM = dtFendarenPriceTodayOrgLast.Item(0).OvrHWM
                    If VarOvrHWM <> 0 Then
                        VarHWM = VarOvrHWM  '- Subject to Changes
                    Else
                        If Not (VarSetPerFeeCalcMethod = "A" Or VarSetPerFeeCalcMethod = "G") Then
                            GetLstFinYrPrice(VarFundCode, VarValDate, dCurrentYearPrice, dtCurrentDate, False)

                            '- Last Year End price
                            VarHWM = IIf(dtFendarenPriceTodayOrgLast.Item(0).HWM > dCurrentYearPrice, dtFendarenPriceTodayOrgLast.Item(0).HWM, dCurrentYearPrice)
                            VarHWMDate = IIf(dtFendarenPriceTodayOrgLast.Item(0).HWM > dCurrentYearPrice, dtFendarenPriceTodayOrgLast.Item(0).HWMDate, dtCurrentDate)

                        ElseIf VarSetPerFeeCalcMethod = "G" Then
                            GetLstQuarterPrice(VarFundCode, VarValDate, dCurrentQuarterPrice, dtCurrentQuarterDate, False)
                            VarHWM = IIf(dtFendarenPriceTodayOrgLast.Item(0).HWM > dCurrentQuarterPrice, dtFendarenPriceTodayOrgLast.Item(0).HWM, dCurrentQuarterPrice)
                            VarHWMDate = IIf(dtFendarenPriceTodayOrgLast.Item(0).HWM > dCurrentQuarterPrice, dtFendarenPriceTodayOrgLast.Item(0).HWMDate, dtCurrentQuarterDate)
                        Else
                            VarHWM = dtFendarenPriceTodayOrgLast.Item(0).HWM
                            VarHWMDate = dtFendarenPriceTodayOrgLast.Item(0).HWMDate
                        End If
                    End If
                    VarOvrHWMDate = dtFendarenPriceTodayOrgLast.Item(0).OvrHWMDate
                    If VarOvrHWMDate <> g_dtDefaultDate Then
                        VarHWMDate = VarOvrHWMDate
                    End If

                    ' Reaching here means today's settings came entirely from the last pricing
                    ' date, apart from the overrides, remarks and GST rate cleared above.
                    GetPriceSetting = "Using Last Unit Pricing Setting"
                Else
                    Throw New Exception(FendarenMsg.GetMessage(FendarenMsg.MessageType.FundPricingMissinginDB, VarFundCode, VarLstValDate))
                End If
            Else
                ' No stored row for either date, so the company defaults fill every field.
                SetUPDefSetting()
                GetPriceSetting = "Using Default Unit Pricing Setting"
            End If
        End If
    End Function
#End Region

    ''' <summary>
    ''' Adds v_iFreq calendar days to v_dtLstValDate, then moves the result onto a valid pricing
    ''' day. With EOM weekend pricing off, WorkDay adjusts it using the company's country calendar.
    ''' With it on, GetWeekDay adjusts it without the country. The country is looked up through
    ''' GetDesc on every call.
    ''' </summary>
    Private Function GetUnitPricingDate(ByVal v_iFreq As Integer, ByVal v_dtLstValDate As Date) As Date
        Dim strCountryID As String = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
        GetUnitPricingDate = DateAdd(DateInterval.Day, v_iFreq, v_dtLstValDate)

        If VarUPEOMWeekendPricing = False Then
            GetUnitPricingDate = WorkDay(GetUnitPricingDate, 0, strCountryID)
        Else
            GetUnitPricingDate = GetWeekDay(GetUnitPricingDate, 0)
        End If
    End Function

    ''' <summary>
    ''' Fills every setting field from company-level values when no stored row is used. Company
    ''' settings supply the core rates and methods, while the remaining fields get fixed values. All
    ''' overrides are 0 and all GST flags are False, so a fund priced on defaults gets no overrides
    ''' and no GST on any fee.
    ''' </summary>
    Private Sub SetUPDefSetting()

        ' GetSetting returns each company setting, and the assignment converts it to the field's
        ' type.
        VarSetTaxRate = GetSetting(g_CompanyID, "TaxRate")
        VarSetManagerFeeRate = GetSetting(g_CompanyID, "ManagerFeeRate")
        VarSetTrusteeFeeRate = GetSetting(g_CompanyID, "TrusteeFeeRate")
        VarSetAuditorFeeAmt = GetSetting(g_CompanyID, "AuditorFeeAmt")
        VarSetCustodianFeeRate = GetSetting(g_CompanyID, "CustodianFeeRate")
        VarSetBrokerageFeeRate = GetSetting(g_CompanyID, "BrokerageFeeAmt")
        VarSetOtherFeeAmt = GetSetting(g_CompanyID, "OthFeeAmt")
        VarSetMinTrusteeFeeAmt = GetSetting(g_CompanyID, "MinFeeRate")
        VarSetBenchmarkIndex = GetSetting(g_CompanyID, "BenchmarkIndex")
        VarSetBuySellDiff = GetSetting(g_CompanyID, "BuySellDiff")
        VarSetFeeCalcMethod = GetSetting(g_CompanyID, "FeeCalcMethod")
        VarSetTaxCalcMethod = GetSetting(g_CompanyID, "TaxCalcMethod")
        VarSetRebateMethod = GetSetting(g_CompanyID, "RebateMethod")
        ' The performance-fee method is set to "N/A", which is neither A nor G. If the HWM logic
        ' above ever ran on these values, it would take the financial-year path.
        VarSetPerFeeCalcMethod = "N/A"

        VarSetUnitCreationMethod = GetSetting(g_CompanyID, "UnitCreationMethod")
        VarSetUnitCreationSettLag = GetSetting(g_CompanyID, "UnitCreationSettLag")
        VarSetUnitCancellationSettLag = GetSetting(g_CompanyID, "UnitCancellationSettLag")

        VarSetPublishRnd = GetSetting(g_CompanyID, "PublishPriceRoundOption")

        ' These fields have no company-level setting here and are given fixed starting values
        ' instead.
        VarSetCrCnFXGainInClass = "No"
        VarSetOthCharges1Rate = "0"
        VarSetOthCharges2Rate = 0
        VarSetLicenseFeeRate = "0"
        VarSetCustodianFeeAmt = 0
        VarSetPerfFeeRate = 0
        VarSetHurdleRate = 0
        VarSetGSTFeeRate = 0

        VarDistriStatus = "N/A"
        VarRemarks = ""

        ' Override amounts are zeroed here for the same reason as in the last-date branch:
        ' defaults never carry a manual adjustment.
        VarOvrMngFee = 0
        VarOvrMngRebate = 0
        VarOvrTrusteeFee = 0
        VarOvrCustodianFee = 0
        VarOvrTaxIncToday = 0
        VarOvrTaxDefToday = 0
        VarOvrDistributionToday = 0

        VarOvrAuditorFee = 0
        VarOvrOthCharges1 = 0
        VarOvrOthCharges2 = 0
        VarOvrLicenseFee = 0
        VarOvrGSTRevCharge = 0
        VarOvrBrokerageFee = 0
        VarOvrBuyPrice = 0
        VarOvrMCR = 0
        VarOvrPerfFee = 0
        VarOvrPerfFeeC = 0
        VarGSTFlagMngFee = False
        VarGSTFlagTrusteeFee = False
        VarGSTFlagCustodianFee = False
        VarGSTFlagAuditorFee = False
        VarGSTFlagOthCharges1 = False
        VarGSTFlagOthCharges2 = False
        VarGSTFlagLicenseFee = False
        VarGSTFlagBrokerageFee = False
        VarGSTFlagPerfFee = False
        VarGSTFlagPerfFeeC = False

        ' Defaults are a one-day frequency and 4 places of published price rounding.
        VarSetFrequency = 1
        VarSetPubPriceRnding = 4

        VarSetPublishRnd = "Nearest"

        VarUnitRatio = 1

        ' The HWM starts at 0. The HWM date and the override HWM date are written as date strings,
        ' which Visual Basic converts when assigning them to the date fields.
        VarOvrHWM = 0
        VarHWM = 0
        VarHWMDate = "01-JAN-1900"
        VarOvrHWMDate = "01-JAN-3000"

        ' Maps the multi-class type to a pricing method: None becomes Normal, UPMCT1 and UPMCT2
        ' become UPMCT1, UPMCT3 stays UPMCT3, and UPMCT4 and UPMCT5 become UPMCT4. Any other value
        ' matches no case and leaves VarUPMethod unchanged.
        Select Case VarMCType
            Case Is = UPMultiClassType.None
                VarUPMethod = UnitPricingMethodType.Normal
            Case Is = UPMultiClassType.UPMCT1, UPMultiClassType.UPMCT2
                VarUPMethod = UnitPricingMethodType.UPMCT1
            Case Is = UPMultiClassType.UPMCT3
                VarUPMethod = UnitPricingMethodType.UPMCT3
            Case Is = UPMultiClassType.UPMCT4, UPMultiClassType.UPMCT5
                VarUPMethod = UnitPricingMethodType.UPMCT4
        End Select
    End Sub

End Class
End Namespace
