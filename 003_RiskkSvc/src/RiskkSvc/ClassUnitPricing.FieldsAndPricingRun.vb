' Prices funds for a valuation date and saves each result as one pricing row. ProcessUnitPricing
' splits a comma list of funds and a matching list of dates and calls UpdUnitPricing once per
' pair. UpdUnitPricing puts the fund and date into the shared fields, runs the pricing helpers in
' a fixed order that read and write those fields, then copies them into a new row. The row, and
' for ExtFlag 1 a base unit extension row, is saved inside one transaction scope. All figures are
' instance fields, so one instance prices funds one after another and shares this state between
' them.
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassUnitPricing : Implements IDisposable

#Region "Definition"


    ''' <summary>
    ''' Day's gross and net asset values, saved to the GAV, GAVx, NAV and NAVx columns of a priced
    ''' row; VarNAVAdj is zeroed for each priced fund and saved to NAVAdj.
    ''' </summary>
    Private VarGAV As Double
    Private VarGAVx As Double
    Private VarNAV As Double
    Private VarNAVx As Double
    Private VarNAVAdj As Double
    Private VarNAVxB4Dist As Double
    Private VarNAVB4Dist As Double
    Private VarGAVxB4Dist As Double
    Private VarGAVB4Dist As Double


    ''' <summary>
    ''' Day's market value per asset class, saved to the EquityLoc, EquityFXN, BondLoc, BondFXN,
    ''' Trusts, Repo, DevMV and OthersMV columns.
    ''' </summary>
    Private VarEquityLocal As Double
    Private VarEquityFX As Double
    Private VarBondLocal As Double
    Private VarBondFX As Double
    Private VarTrusts As Double
    Private VarRepo As Double
    Private VarDev As Double
    Private VarOthersMV As Double
    Private VarTotAssetClass As Double

    ''' <summary>
    ''' Day's cash and receivable or payable items, saved one-to-one to the Cash, CashFX,
    ''' TradeDebtor through ProDistri, Others and SumCF columns of a priced row.
    ''' </summary>
    Private VarCFCashC As Double
    Private VarCFCashFX As Double
    Private VarCFTradeDebtor As Double
    Private VarCFTradeCreditor As Double
    Private VarCFMngtDebtor As Double
    Private VarCFMngtCreditor As Double
    Private VarCFDivAccrual As Double
    Private VarCFDivAccrualFX As Double
    Private VarCFDivTaxRec As Double
    Private VarCFOthDebtor As Double
    Private VarCFOthCreditor As Double
    Private VarCFProTax As Double
    Private VarCFProDefTax As Double
    Private VarCFProDistri As Double
    Private VarCFOthers As Double
    Private VarCFSumCF As Double

    ''' <summary>
    ''' Fee accruals brought forward, saved to the MngFeeBF through PerfFeeBF columns of a priced
    ''' row.
    ''' </summary>
    Private VarCFMngFeeBF As Double
    Private VarCFMngRebateBF As Double
    Private VarCFTrusteeFeeBF As Double
    Private VarCFAuditorFeeBF As Double
    Private VarCFCustodianFeeBF As Double
    Private VarCFBrokerageFeeBF As Double
    Private VarCFOthCharges1BF As Double
    Private VarCFOthCharges2BF As Double
    Private VarCFLicensesFeeBF As Double
    Private VarCFGSTRevChargeBF As Double
    Private VarCFPerfFeeBF As Double

    ''' <summary>
    ''' Cash FX gain, face value, security cost and total units from the last valuation; unlike the
    ''' day's figures these are written to an opened row as well.
    ''' </summary>
    Private VarBFCashFXBF As Double
    Private VarBFFaceValueBF As Double
    Private VarBFSecCostBF As Double
    Private VarBFTotalUnitsBF As Double

    Private VarBFCustodianFee As Double
    Private VarBFOneDayCustodianFee As Double
    Private VarBFTrusteeFee As Double
    Private VarBFBrokerageFee As Double
    Private VarBFOneDayBrokerageFee As Double
    Private VarBFMngRebateFee As Double
    Private VarBFOneDayMngRebateFee As Double

    Private VarBFNAVxBF As Double


    Private VarNAVB4ReInv As Double

    ''' <summary>
    ''' Face value and security cost of the day and from the day's transactions, saved to FaceValue,
    ''' FaceValueTran, SecCost and SecCostTran; VarCheckZeroAll holds what GetZeroAll returns.
    ''' </summary>
    Private VarFaceValue As Double
    Private VarFaceValueTrn As Double
    Private VarSecCost As Double
    Private VarSecCostTrn As Double
    Private VarCheckZeroAll As Double

    ''' <summary>
    ''' Fee figures of the day saved to the MngFee, MngRebate, TrusteeFee, OneDay columns and
    ''' Distribution; VarFeeDistribution is zeroed for each priced fund before the helpers run.
    ''' </summary>
    Private VarFeeMngFee As Double
    Private VarFeeMngRebate As Double
    Private VarFeeTrusteeFee As Double
    Private VarFeeOneDayCustodianFee As Double
    Private VarFeeOneDayMngRebate As Double
    Private VarFeeOneDayBrokerageFee As Double
    Private VarFeeDistribution As Double
    Private VarTotNn As Double

    Private VarFeeLicensesFees As Double

    ''' <summary>
    ''' GST amount per fee, zeroed for each priced fund and saved to the matching GST column.
    ''' </summary>
    Private VarFeeGSTMngFee As Double
    Private VarFeeGSTTrusteeFee As Double
    Private VarFeeGSTAuditorFee As Double
    Private VarFeeGSTCustodianFee As Double
    Private VarFeeGSTBrokerageFee As Double
    Private VarFeeGSTOthCharges1 As Double
    Private VarFeeGSTOthCharges2 As Double
    Private VarFeeGSTLicensesFees As Double

    ''' <summary>
    ''' Fee settings copied as they stand into the row's rate and amount columns for both opened and
    ''' priced rows; the rates are kept as String while the auditor, other and minimum trustee
    ''' amounts are Double.
    ''' </summary>
    Private VarSetManagerFeeRate As String
    Private VarSetTrusteeFeeRate As String
    Private VarSetAuditorFeeAmt As Double
    Private VarSetCustodianFeeRate As String
    Private VarSetBrokerageFeeRate As String
    Private VarSetOtherFeeAmt As Double
    Private VarSetMinTrusteeFeeAmt As Double
    Private VarSetBenchmarkIndex As String

    ''' <summary>
    ''' Method choices, settlement lags in whole units and the frequency, all copied into the row
    ''' unchanged.
    ''' </summary>
    Private VarSetBuySellDiff As String
    Private VarSetFeeCalcMethod As String
    Private VarSetRebateMethod As String
    Private VarSetUnitCreationSettLag As Integer
    Private VarSetUnitCancellationSettLag As Integer
    Private VarSetFrequency As Integer
    Private VarSetLeapYearCalcMethod As String
    Private VarSetOthCharges1Rate As String
    Private VarSetOthCharges2Rate As Double
    Private VarSetLicenseFeeRate As String
    Private VarSetGSTFeeRate As Double
    Private VarSetPublishRnd As String

    ''' <summary>
    ''' Saved to CrCnFXGainInClass and CustodianFeeAmt with the other settings.
    ''' </summary>
    Private VarSetCrCnFXGainInClass As String
    Private VarSetCustodianFeeAmt As Double


    ''' <summary>
    ''' FX gains on dividend accruals, debtors, creditors and cash, saved to FXDivDebtors,
    ''' FXDebtors, FXCreditors and CshFXNGain. VarCheckZero takes GetCheckZero's result and
    ''' VarCheckManualJournal is saved to ManJournal.
    ''' </summary>
    Private VarFXDivFXGains As Double
    Private VarFXDebFXGains As Double
    Private VarFXCredFXGains As Double
    Private VarFXCashFXGains As Double
    Private VarCheckTranPnL As Double
    Private VarCheckUnrealisedGains As Double
    Private VarCheckManualJournal As Double
    Private VarCheckZero As Double
    Private VarTotLess600000ABS As Double
    Private VarTotLastLess600000ABS As Double
    Private VarTotGreaterEqual600000 As Double
    Private VarTotLess600000ABSRnd As Double
    Private VarTotLastLess600000ABSRnd As Double

    ''' <summary>
    ''' Saved to the TranPnL and UnrealisedGains columns of a priced row.
    ''' </summary>
    Private VarTranPnL As Double
    Private VarUnrealisedGains As Double
    ''' <summary>
    ''' Unit and dollar movements saved to the Units, Dollar, EqualCredit and ContRedeem columns.
    ''' They are zero when the instance is created and are not among the fields UpdUnitPricing
    ''' zeroes for each fund.
    ''' </summary>
    Private VarInUnitsCreated As Double = 0
    Private VarInUnitsReInvest As Double = 0
    Private VarInUnitsRedeem As Double = 0
    Private VarInUnitsBonus As Double = 0
    Private VarInFlagUnitsBonus As Boolean = False
    Private VarInFlagUnitOnly As Boolean = False
    Private VarInFlagRedeemUnitOnly As Boolean = False
    Private VarInDollarCreated As Double = 0
    Private VarInDollarReInvest As Double = 0
    Private VarInDollarRedeem As Double = 0
    Private VarInDollarBonus As Double = 0
    Private VarInUnitsEqualCredit As Double = 0
    Private VarInUnitsContRedeem As Double = 0
    Private VarInDollarEqualCredit As Double = 0
    Private VarInDollarContRedeem As Double = 0

    ''' <summary>
    ''' Total units and the buy, sell and valuation prices with the price change and its check,
    ''' saved to the matching columns of a priced row.
    ''' </summary>
    Private VarPrTotalUnits As Double
    Private VarPrBuyPrice As Double
    Private VarPrSellPrice As Double
    Private VarPrValPrice As Double
    Private VarPrValPriceB4Dist As Double
    Private VarPrPriceChange As Double
    Private VarPrPriceChangeCheck As Double
    Private VarPrPriceTestReInv As Double

    ''' <summary>
    ''' Results of GetCheckTBBS, which runs last among the helpers, saved to CheckTB, CheckBS and
    ''' CheckBFTB.
    ''' </summary>
    Private VarCheckTBCheck As Double
    Private VarCheckBSCheck As Double
    Private VarCheckBFTB As Double

    ''' <summary>
    ''' Fund and benchmark returns saved to SecReturn and BenchReturn; the benchmark return is
    ''' zeroed for each priced fund before CalcReturn runs.
    ''' </summary>
    Private VarRetSecReturn As Double
    Private VarRetBenchReturn As Double

    ''' <summary>
    ''' Override amounts, written to the Ovr columns of both opened and priced rows.
    ''' </summary>
    Private VarOvrMngFee As Double
    Private VarOvrMngRebate As Double
    Private VarOvrTrusteeFee As Double
    Private VarOvrCustodianFee As Double
    Private VarOvrDistributionToday As Double

    ''' <summary>
    ''' Saved to DistriStatus and Remarks for both opened and priced rows.
    ''' </summary>
    Private VarDistriStatus As String
    Private VarRemarks As String

    Private VarOvrAuditorFee As Double
    Private VarOvrOthCharges1 As Double
    Private VarOvrOthCharges2 As Double
    Private VarOvrLicenseFee As Double
    Private VarOvrGSTRevCharge As Double
    Private VarOvrBrokerageFee As Double
    ''' <summary>
    ''' Starts at zero and is saved to OvrBuyPrice.
    ''' </summary>
    Private VarOvrBuyPrice As Double = 0
    Private VarOvrMCR As Double
    ''' <summary>
    ''' Base fund holding, written only to the extension row when ExtFlag is 1 and the fund is
    ''' priced. UnitMultiple starts at 1 and the amounts at 0.
    ''' </summary>
    Private VarBaseFundCode As String
    Private VarUnitMultiple As Double = 1
    Private VarBaseUnitHold As Double = 0
    Private VarBaseUnitPrice As Double = 0
    Private VarBaseUnitBF As Double = 0
    Private VarNewBaseUnit As Double = 0
    Private VarNewCapital As Double = 0
    Private VarOtherAssetValue As Double = 0
    ''' <summary>
    ''' Set to 0 for each fund in UpdUnitPricing; only the value 1 makes it write the extension row.
    ''' </summary>
    Private VarExtFlag As Integer
    ''' <summary>
    ''' Read per fund with CInt from the fund's UPMultiClassType; a value CInt cannot convert raises
    ''' inside the Try and the fund fails with that message.
    ''' </summary>
    Private VarMCType As Integer = 0
    Private VarBaseMV As Double = 0
    ''' <summary>
    ''' Set once by ProcessUnitPricing for every fund in its list; a direct call to UpdUnitPricing
    ''' keeps whatever value the instance already holds.
    ''' </summary>
    Private VarMultiClass As Boolean
    ''' <summary>
    ''' Company country looked up once, when the instance is created, for the company in
    ''' g_CompanyID.
    ''' </summary>
    Private VarCoCountryID As String = FendarenUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
    ''' <summary>
    ''' Company setting read as a string and converted to a date once per instance.
    ''' </summary>
    Private VarUPSplitFeeCheckDate As Date = ClassCommonLib.ConvertStrToDate(GetSetting(g_CompanyID, "UPSplitFeeCheckDate"))

    ''' <summary>
    ''' Company settings read once per instance through GetSetting and converted implicitly to the
    ''' declared type. A change in the settings takes effect only for a new instance, and a value
    ''' that cannot convert fails the construction itself.
    ''' </summary>
    Private VarUPEOMWeekendPricing As Boolean = GetSetting(g_CompanyID, "UPEOMWeekendPricing")
    Private VarUPAUMFeeInAdvance As Boolean = GetSetting(g_CompanyID, "UPAUMFeeInAdvance")
    Private VarUPAUMFeeAfterTax As Boolean = GetSetting(g_CompanyID, "UPAUMFeeAfterTax")
    Private VarUPIncludeTAUMFeeInTax As Boolean = GetSetting(g_CompanyID, "UPIncludeTAUMFeeInTax")
    Private VarUPUICRndDecimal As Integer = GetSetting(g_CompanyID, "UPUICRndDecimal")
    Private VarUPAutoSettleCap As Boolean = GetSetting(g_CompanyID, "UPAutoSettleCap")
    Private VarUPPerfFeeFYByBizDate As Boolean = GetSetting(g_CompanyID, "UPPerfFeeFYByBizDate")
    Private VarUPRndGrossPerfFeePrice As Boolean = GetSetting(g_CompanyID, "UPRndGrossPerfFeePrice")
    Private VarUPPerFeeInAUMFeeCalc As Boolean = GetSetting(g_CompanyID, "UPPerfFeeInAUMFeeCalc")
    Private VarUPReInvASCreation As String = GetSetting(g_CompanyID, "UPReInvASCreation")
    Private VarUPInputTm1CrMthdA As String = GetSetting(g_CompanyID, "UPInputTm1CrMthdA")

    ''' <summary>
    ''' Fund country starts empty and the journal group starts as "ACR" for every instance.
    ''' </summary>
    Private VarFundCountryID As String = ""
    Private VarJournalGrp As String = "ACR"
    ''' <summary>
    ''' The pricing row's exchange rate; UpdUnitPricing sets it to 1 for each fund before any helper
    ''' runs.
    ''' </summary>
    Private VarExchgRate As Double
    Private VarLstExchgRate As Double
    ''' <summary>
    ''' Saved to UPMethod; the value 4 makes UpdUnitPricing run GetMCUPGav before GetUPGav.
    ''' </summary>
    Private VarUPMethod As Integer
    Private VarUnitRatio As Double
    ''' <summary>
    ''' Per-fee GST switches, copied to the GSTFlag columns of every row.
    ''' </summary>
    Private VarGSTFlagMngFee As Boolean
    Private VarGSTFlagTrusteeFee As Boolean
    Private VarGSTFlagCustodianFee As Boolean
    Private VarGSTFlagAuditorFee As Boolean
    Private VarGSTFlagOthCharges1 As Boolean
    Private VarGSTFlagOthCharges2 As Boolean
    Private VarGSTFlagLicenseFee As Boolean
    Private VarGSTFlagBrokerageFee As Boolean


    ''' <summary>
    ''' AccruedValuation is read once per instance; VarCheckVal starts at 0 and is saved to CheckVal
    ''' after GetCheckVal runs.
    ''' </summary>
    Private VarAccruedVal As Integer = GetSetting(g_CompanyID, "AccruedValuation")
    Private VarCheckVal As Integer = 0
    ''' <summary>
    ''' High water mark defaults: value 0 dated 1-JAN-1900, and an override of 0 dated 1-JAN-3000.
    ''' These are the values saved when nothing changes them.
    ''' </summary>
    Private VarHWM As Double = 0
    Private VarHWMDate As Date = CDate("1-JAN-1900")
    Private VarOvrHWM As Double = 0
    Private VarOvrHWMDate As Date = CDate("1-JAN-3000")
    ''' <summary>
    ''' Performance fee, its GST and the gross performance fee price are zeroed for each priced
    ''' fund; the rate, hurdle and method are saved with the settings.
    ''' </summary>
    Private VarFeePerfFee As Double
    Private VarFeeGSTPerfFee As Double
    Private VarSetPerfFeeRate As Double
    Private VarPrGrossPerfFeePrice As Double
    Private VarBFPrGrossPerfFeePrice As Double
    Private VarOvrPerfFee As Double
    Private VarGSTFlagPerfFee As Boolean
    Private VarSetHurdleRate As Double
    Private VarSetPerFeeCalcMethod As String

    ''' <summary>
    ''' Second performance fee set, kept apart with its own override and GST switch and saved to the
    ''' PerfFeeC columns.
    ''' </summary>
    Private VarFeePerfFeeC As Double
    Private VarFeeGSTPerfFeeC As Double
    Private VarOvrPerfFeeC As Double
    Private VarGSTFlagPerfFeeC As Boolean

    ''' <summary>
    ''' Asset-class and cash-flow items named like the fund-level fields above; none of them is
    ''' written to the row in this file.
    ''' </summary>
    Private VarMCEquityLocal As Double
    Private VarMCEquityFX As Double
    Private VarMCBondLocal As Double
    Private VarMCBondFX As Double
    Private VarMCTrusts As Double
    Private VarMCRepo As Double
    Private VarMCDev As Double
    Private VarMCOthersMV As Double
    Private VarMCTotAssetClass As Double

    Private VarMCCFCashC As Double
    Private VarMCCFCashFX As Double
    Private VarMCCFTradeDebtor As Double
    Private VarMCCFTradeCreditor As Double
    Private VarMCCFMngtDebtor As Double
    Private VarMCCFMngtCreditor As Double
    Private VarMCCFDivAccrual As Double
    Private VarMCCFDivAccrualFX As Double
    Private VarMCCFDivTaxRec As Double
    Private VarMCCFOthDebtor As Double
    Private VarMCCFOthCreditor As Double
    Private VarMCCFProTax As Double
    Private VarMCCFProDefTax As Double
    Private VarMCCFProDistri As Double

    Private VarMCCFMngFeeBF As Double
    Private VarMCCFMngRebateBF As Double
    Private VarMCCFTrusteeFeeBF As Double
    Private VarMCCFAuditorFeeBF As Double
    Private VarMCCFCustodianFeeBF As Double
    Private VarMCCFBrokerageFeeBF As Double
    Private VarMCCFOthers As Double
    Private VarMCCFSumCF As Double
    Private VarMCGAV As Double
    Private VarMCCFOthCharges1BF As Double
    Private VarMCCFOthCharges2BF As Double
    Private VarMCCFLicensesFeeBF As Double
    Private VarMCCFGSTRevChargeBF As Double
    Private VarMCCFPerfFeeBF As Double

    ''' <summary>
    ''' Zeroed for each priced fund at the start of pricing; an opened row leaves them as the
    ''' previous fund left them.
    ''' </summary>
    Private VarSMCEquityLocal As Double
    Private VarSMCEquityFX As Double
    Private VarSMCBondLocal As Double
    Private VarSMCBondFX As Double
    Private VarSMCTrusts As Double
    Private VarSMCRepo As Double
    Private VarSMCDev As Double
    Private VarSMCOthersMV As Double
    Private VarSMCTotAssetClass As Double

    Private VarSMCCFCashC As Double
    Private VarSMCCFCashFX As Double
    Private VarSMCCFTradeDebtor As Double
    Private VarSMCCFTradeCreditor As Double
    Private VarSMCCFMngtDebtor As Double
    Private VarSMCCFMngtCreditor As Double
    Private VarSMCCFDivAccrual As Double
    Private VarSMCCFDivAccrualFX As Double
    Private VarSMCCFDivTaxRec As Double
    Private VarSMCCFOthDebtor As Double
    Private VarSMCCFOthCreditor As Double
    Private VarSMCCFProTax As Double
    Private VarSMCCFProDefTax As Double
    Private VarSMCCFProDistri As Double

    Private VarSMCCFMngFeeBF As Double
    Private VarSMCCFMngRebateBF As Double
    Private VarSMCCFTrusteeFeeBF As Double
    Private VarSMCCFAuditorFeeBF As Double
    Private VarSMCCFCustodianFeeBF As Double
    Private VarSMCCFBrokerageFeeBF As Double
    Private VarSMCCFOthers As Double
    Private VarSMCCFSumCF As Double
    Private VarSMCCFOthCharges1BF As Double
    Private VarSMCCFOthCharges2BF As Double
    Private VarSMCCFLicensesFeeBF As Double
    Private VarSMCCFGSTRevChargeBF As Double
    Private VarSMCCFPerfFeeBF As Double
    ''' <summary>
    ''' A single table object created with the instance and kept for its whole life.
    ''' </summary>
    Private DTMCFund As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable = New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
    Private VarMCRGAVBC As Double
    Private VarMCRNAVBC As Double
    Private VarMCRNAVBFBC As Double

    ''' <summary>
    ''' Flag of the Dispose pattern that the class's IDisposable implementation uses.
    ''' </summary>
    Private disposedValue As Boolean = False

#End Region

#Region "MultiClass v1.8 Creation/UPM"

    ''' <summary>
    ''' Items of v_dtStartDate are paired with funds by position. For "F1,F2" and "d1,d2" it calls
    ''' UpdUnitPricing(d1, F1) and then UpdUnitPricing(d2, F2), always with v_bOpenOnly False. A
    ''' failed fund adds "Fail - F2 - text" lines to r_sErrMesg and the loop goes on, so the result
    ''' is True unless an exception escapes. v_bGenNewTrn is not read here.
    ''' </summary>
    Function ProcessUnitPricing(ByVal v_sFundList As String, ByVal v_dtStartDate As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_bMultiClassUP As Boolean, ByVal v_bGenNewTrn As Boolean) As Boolean

        Try
            Dim intX As Long
            Dim strFund As String
            Dim dtStartDate As Date

            ProcessUnitPricing = False
            r_sMesg = ""
            r_sErrMesg = ""

            Dim strMesg As String
            Dim strErrMesg As String

            strMesg = ""
            strErrMesg = ""
            ' Set once for the whole run, so every fund in the list is priced with the same
            ' multi-class choice.
            VarMultiClass = v_bMultiClassUP

            ' GetParamCnt counts the comma items of the fund list, and GetParam takes item intX,
            ' starting at 1.
            For intX = 1 To ClassCommonLib.GetParamCnt(v_sFundList, ",")
                strFund = ClassCommonLib.GetParam(v_sFundList, ",", intX)
                dtStartDate = ClassCommonLib.ConvertStrToDate(ClassCommonLib.GetParam(v_dtStartDate, ",", intX))
                ' The per-fund messages are reused across the loop; UpdUnitPricing clears both of
                ' them on entry, so no text carries over to the next fund.
                If UpdUnitPricing(dtStartDate, strFund, False, strMesg, strErrMesg) = False Then
                    ' Failure text is joined with vbCrLf, one line per failed fund, and the first
                    ' line gets no leading break.
                    If Trim(strErrMesg) <> "" Then
                        If Trim(r_sErrMesg) = "" Then
                            r_sErrMesg = "Fail - " & strFund & " - " & strErrMesg
                        Else
                            r_sErrMesg = r_sErrMesg & vbCrLf & "Fail - " & strFund & " - " & strErrMesg
                        End If
                    End If
                End If

                ' A fund's message is appended whenever it is non-empty, whatever UpdUnitPricing
                ' returned.
                If Trim(strMesg) <> "" Then
                    If Trim(r_sMesg) = "" Then
                        r_sMesg = "Successful - " & strFund & " - " & strMesg
                    Else
                        r_sMesg = r_sMesg & vbCrLf & "Successful - " & strFund & " - " & strMesg
                    End If
                End If
            Next

            ' Only an exception, which is thrown on to the caller, keeps this from being True.
            ProcessUnitPricing = True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Prices one fund for v_dtValDate and saves its pricing row (and, for ExtFlag 1, its base
    ''' unit extension row) in one scope. Settings come from GetPriceSetting and brought-forward
    ''' values from the last valuation row; the day's asset and cash-flow items, FX gains, checks,
    ''' fees, tax, capital and prices are worked out by the helpers of this class in the order each
    ''' one needs. With v_bOpenOnly the row is only opened: settings and brought-forward values are
    ''' saved, every figure of the day is zero and CalcFlag stays False until the fund is priced.
    ''' Returns False with r_sErrMesg set when the fund is dormant, deactivated or closed for the
    ''' date, or when a step fails; nothing of that fund is then saved. r_sMesg names the setting
    ''' used, plus the warning when nothing was brought forward.
    ''' </summary>
    Function UpdUnitPricing(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_bOpenOnly As Boolean, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        ' False is set first, so every Exit Function below reports failure with its own
        ' r_sErrMesg.
        UpdUnitPricing = False
        r_sMesg = ""
        r_sErrMesg = ""

        ' Single quotes in the fund code are doubled because the code is joined into the extra
        ' filter text. These checks run before the Try, so an error raised by them reaches the
        ' caller instead of r_sErrMesg.
        If CBool(GetDesc("Value", "aaDORDAVIORptAttributeSdf", "qRptAttGrp", "FUND", " And qFundCode ='" & Replace(v_sFundCode, "'", "''") & "' and Attribute = 'Dormant'")) Then
            r_sErrMesg = "Unable to Perform Update, " & v_sFundCode & " is a Dormant Fund"
            Exit Function
        End If
        ' A fund flagged Inactive is refused before any pricing is done.
        If CBool(GetDesc("Inactive", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")) Then
            r_sErrMesg = "Fund Deactivated, Unable to Update"
            Exit Function
        End If

        ' The date's existing record is read before the transaction opens; its row count later
        ' decides between insert and update.
        Dim adpt As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        adpt.Connection = FendarenCommon.GetConnection()
        Dim dtToday As DsProGenUp.BoAAAUPricingTrnDataTable = adpt.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        ' A closed record is left as it is; it has to be reopened before it is priced again.
        If dtToday.Rows.Count > 0 AndAlso (dtToday(0).CloseFlag = "T" Or dtToday(0).CloseFlag = "CT") Then
            r_sErrMesg = v_sFundCode & " Fund already Closed. kindly please Open for Re-Pricing"
            Exit Function
        End If

        Try
            ' Both adapter updates run inside this scope. Leaving it without Complete, on error or
            ' through the early Return, rolls all of them back.
            Using l_tsScope As New System.Transactions.TransactionScope
                ' GetUPricingLstVal, GetPriceSetting and GetUPBFValue take no arguments, so the
                ' fund, date and currency have to be in the fields before they run.
                VarFundCode = v_sFundCode
                VarValDate = v_dtValDate
                VarFundCurrency = FendarenUtility.GetFundCurrency(v_sFundCode)
                VarMCType = CInt(GetDesc("UPMultiClassType", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
                ' The base fund row is in its own currency.
                VarExchgRate = 1
                ' The default settings do not set the extension flag, so a normal fund starts at 0.
                VarExtFlag = 0
                ' The last valuation date is passed to the GAV helpers and saved to LastValDate.
                VarLstValDate = GetUPricingLstVal()
                ' The setting message leads, and the brought-forward warning is joined after it
                ' with " - ", for example "text1 - text2".
                r_sMesg = GetPriceSetting()
                Dim l_sBFMesg As String = GetUPBFValue()
                If l_sBFMesg <> "" Then r_sMesg = r_sMesg & " - " & l_sBFMesg

                ' An opened row runs none of the pricing helpers.
                If Not v_bOpenOnly Then
                    ' The helpers below add onto these totals or read them before they set them,
                    ' so each fund starts from zero rather than from the fund priced before it.
                    VarSMCEquityLocal = 0
                    VarSMCEquityFX = 0
                    VarSMCBondLocal = 0
                    VarSMCBondFX = 0
                    VarSMCTrusts = 0
                    VarSMCRepo = 0
                    VarSMCDev = 0
                    VarSMCOthersMV = 0
                    VarSMCTotAssetClass = 0
                    VarSMCCFCashC = 0
                    VarSMCCFCashFX = 0
                    VarSMCCFTradeDebtor = 0
                    VarSMCCFTradeCreditor = 0
                    VarSMCCFMngtDebtor = 0
                    VarSMCCFMngtCreditor = 0
                    VarSMCCFDivAccrual = 0
                    VarSMCCFDivAccrualFX = 0
                    VarSMCCFDivTaxRec = 0
                    VarSMCCFOthDebtor = 0
                    VarSMCCFOthCreditor = 0
                    VarSMCCFProTax = 0
                    VarSMCCFProDefTax = 0
                    VarSMCCFProDistri = 0
                    VarSMCCFMngFeeBF = 0
                    VarSMCCFMngRebateBF = 0
                    VarSMCCFTrusteeFeeBF = 0
                    VarSMCCFAuditorFeeBF = 0
                    VarSMCCFCustodianFeeBF = 0
                    VarSMCCFBrokerageFeeBF = 0
                    VarSMCCFOthers = 0
                    VarSMCCFSumCF = 0
                    VarSMCCFOthCharges1BF = 0
                    VarSMCCFOthCharges2BF = 0
                    VarSMCCFLicensesFeeBF = 0
                    VarSMCCFGSTRevChargeBF = 0
                    VarSMCCFPerfFeeBF = 0
                    VarSMCGAV = 0
                    VarFeeDistribution = 0
                    VarFeeGSTMngFee = 0
                    VarFeeGSTTrusteeFee = 0
                    VarFeeGSTAuditorFee = 0
                    VarFeeGSTCustodianFee = 0
                    VarFeeGSTBrokerageFee = 0
                    VarFeeGSTOthCharges1 = 0
                    VarFeeGSTOthCharges2 = 0
                    VarFeeGSTLicensesFees = 0
                    VarFeePerfFee = 0
                    VarFeeGSTPerfFee = 0
                    VarFeePerfFeeC = 0
                    VarFeeGSTPerfFeeC = 0
                    VarNAVAdj = 0
                    VarPrGrossPerfFeePrice = 0
                    VarRetBenchReturn = 0

                    ' Both multi-class lookups run for every priced fund, before any GAV is worked
                    ' out.
                    GetMCFund()
                    GetMCBaseUnitPrice()
                    ' Method 4 prices the base fund together with its classes, converted into the
                    ' base currency.
                    If VarUPMethod = 4 Then
                        ' GetMCUPGav returns an error text rather than raising one, and an empty
                        ' text means it succeeded.
                        r_sErrMesg = GetMCUPGav(VarValDate, VarLstValDate, VarFundCode)
                        ' Returning inside the Using disposes the scope without Complete, so
                        ' nothing of the fund is saved.
                        If r_sErrMesg <> "" Then Return False
                    End If
                    ' Runs for every priced fund; for method 4 it runs after the base-currency
                    ' figures are in place.
                    GetUPGav(VarValDate, VarLstValDate, VarFundCode)
                    ' GetZeroAll runs before the FX gains are worked out, and its result is saved
                    ' to CheckZeroAll.
                    VarCheckZeroAll = GetZeroAll()
                    GetFXCalc()
                    ' The zero check compares the GAV before the day's flows and fees are added.
                    VarCheckZero = GetCheckZero()
                    ' The valuation check runs before the prices, returns and class values are
                    ' worked out.
                    GetCheckVal()
                    CalcPrice()
                    ' r_sErrMesg is passed by reference, so any text CalcReturn leaves there is
                    ' returned even when the fund is saved and the result is True.
                    CalcReturn(r_sErrMesg)
                    CalcMultiClassValue()
                    ' The trial balance checks need the final GAV, fees, tax and flows.
                    GetCheckTBBS(r_sMesg, r_sErrMesg)
                End If

                ' The new table holds just this one row, so the Update below writes only this fund
                ' and date.
                Dim dtNew As New DsProGenUp.BoAAAUPricingTrnDataTable
                Dim drNew As DsProGenUp.BoAAAUPricingTrnRow = dtNew.NewBoAAAUPricingTrnRow

                ' RefFundCode takes the fund's own code as well.
                drNew.qValDate = VarValDate
                drNew.qFundCode = VarFundCode
                drNew.LastValDate = VarLstValDate
                drNew.qCurrencyCode = VarFundCurrency
                drNew.RefFundCode = VarFundCode
                drNew.ExchgRate = VarExchgRate
                drNew.UnitRatio = VarUnitRatio
                drNew.UPMethod = VarUPMethod
                drNew.ExtFlag = VarExtFlag
                drNew.Frequency = VarSetFrequency
                drNew.TaxRate = VarSetTaxRate
                drNew.MngFeeRate = VarSetManagerFeeRate
                drNew.TrusteeFeeRate = VarSetTrusteeFeeRate
                drNew.AuditorFeeAmt = VarSetAuditorFeeAmt
                drNew.CustodianFeeRate = VarSetCustodianFeeRate
                drNew.CustodianFeeAmt = VarSetCustodianFeeAmt
                drNew.BrokerageFeeRate = VarSetBrokerageFeeRate
                drNew.OthCharges1Rate = VarSetOthCharges1Rate
                drNew.OthCharges2Rate = VarSetOthCharges2Rate
                drNew.LicenseFeeRate = VarSetLicenseFeeRate
                drNew.GSTFeeRate = VarSetGSTFeeRate
                drNew.PerfFeeRate = VarSetPerfFeeRate
                drNew.HurdleRate = VarSetHurdleRate
                drNew.OtherFeeAmt = VarSetOtherFeeAmt
                drNew.MinTrusteeFeeAmt = VarSetMinTrusteeFeeAmt
                drNew.BenchmarkIndex = VarSetBenchmarkIndex
                drNew.BuySellDiff = VarSetBuySellDiff
                drNew.FeeCalcMethod = VarSetFeeCalcMethod
                drNew.TaxCalcMethod = VarSetTaxCalcMethod
                drNew.RebateMethod = VarSetRebateMethod
                drNew.UnitCreationMethod = VarSetUnitCreationMethod
                drNew.PerfFeeCalcMethod = VarSetPerFeeCalcMethod
                drNew.UnitCreationSettLag = VarSetUnitCreationSettLag
                drNew.UnitCancellationSettLag = VarSetUnitCancellationSettLag
                drNew.PubPriceRnding = VarSetPubPriceRnding
                drNew.PublishPriceRoundOption = VarSetPublishRnd
                drNew.CrCnFXGainInClass = VarSetCrCnFXGainInClass
                drNew.DistriStatus = VarDistriStatus
                drNew.Remarks = VarRemarks
                drNew.HWM = VarHWM
                drNew.HWMDate = VarHWMDate
                drNew.OvrHWM = VarOvrHWM
                drNew.OvrHWMDate = VarOvrHWMDate
                drNew.OvrMngFee = VarOvrMngFee
                drNew.OvrMngRebate = VarOvrMngRebate
                drNew.OvrTrusteeFee = VarOvrTrusteeFee
                drNew.OvrCustodianFee = VarOvrCustodianFee
                drNew.OvrTaxIncToday = VarOvrTaxIncToday
                drNew.OvrTaxDefToday = VarOvrTaxDefToday
                drNew.OvrDistribution = VarOvrDistributionToday
                drNew.OvrAuditorFee = VarOvrAuditorFee
                drNew.OvrOthCharges1 = VarOvrOthCharges1
                drNew.OvrOthCharges2 = VarOvrOthCharges2
                drNew.OvrLicenseFee = VarOvrLicenseFee
                drNew.OvrGSTRevCharge = VarOvrGSTRevCharge
                drNew.OvrBrokerageFee = VarOvrBrokerageFee
                drNew.OvrPerfFee = VarOvrPerfFee
                drNew.OvrPerfFeeC = VarOvrPerfFeeC
                drNew.OvrBuyPrice = VarOvrBuyPrice
                drNew.OvrMCR = VarOvrMCR
                drNew.GSTFlagMngFee = VarGSTFlagMngFee
                drNew.GSTFlagTrusteeFee = VarGSTFlagTrusteeFee
                drNew.GSTFlagCustodianFee = VarGSTFlagCustodianFee
                drNew.GSTFlagAuditorFee = VarGSTFlagAuditorFee
                drNew.GSTFlagOthCharges1 = VarGSTFlagOthCharges1
                drNew.GSTFlagOthCharges2 = VarGSTFlagOthCharges2
                drNew.GSTFlagLicenseFee = VarGSTFlagLicenseFee
                drNew.GSTFlagBrokerageFee = VarGSTFlagBrokerageFee
                drNew.GSTFlagPerfFee = VarGSTFlagPerfFee
                drNew.GSTFlagPerfFeeC = VarGSTFlagPerfFeeC
                drNew.ValPriceBF = VarBFValPriceBF
                drNew.NAVBF = VarBFNAVBF
                drNew.TotalUnitsBF = VarBFTotalUnitsBF
                drNew.CshFXNGainBF = VarBFCashFXBF
                drNew.FaceValueBF = VarBFFaceValueBF
                drNew.SecCostBF = VarBFSecCostBF
                ' Each save leaves the record open; only the closed values T and CT are refused
                ' above.
                drNew.CloseFlag = "N"
                ' True only for a row that the helpers above have priced.
                drNew.CalcFlag = Not v_bOpenOnly
                ' Both times are set on every save, so replacing a record also overwrites
                ' KeyInDate.
                drNew.LastCalculation = G_dtSysNow()
                drNew.KeyInDate = G_dtSysNow()
                ' ServiceSecurityContext.Current is Nothing outside a WCF call that has a security
                ' context; the error that follows lands in the Catch and the fund is not saved.
                drNew.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                ' These columns are filled only for a priced row; an opened row gets zero for them
                ' in the loop below.
                If Not v_bOpenOnly Then
                    drNew.BuyPrice = VarPrBuyPrice
                    drNew.SellPrice = VarPrSellPrice
                    drNew.ValPrice = VarPrValPrice
                    drNew.ValPriceB4Dist = VarPrValPriceB4Dist
                    drNew.GrossPerfFeePrice = VarPrGrossPerfFeePrice
                    drNew.PriceChange = VarPrPriceChange
                    drNew.PriceChangeChk = VarPrPriceChangeCheck
                    drNew.SecReturn = VarRetSecReturn
                    drNew.BenchReturn = VarRetBenchReturn
                    drNew.CshFXNGain = VarFXCashFXGains
                    drNew.TranPnL = VarTranPnL
                    drNew.UnrealisedGains = VarUnrealisedGains
                    drNew.ManJournal = VarCheckManualJournal
                    drNew.CheckZero = VarCheckZero
                    drNew.FaceValue = VarFaceValue
                    drNew.FaceValueTran = VarFaceValueTrn
                    drNew.SecCost = VarSecCost
                    drNew.SecCostTran = VarSecCostTrn
                    drNew.CheckZeroAll = VarCheckZeroAll
                    drNew.CheckTB = VarCheckTBCheck
                    drNew.CheckBS = VarCheckBSCheck
                    drNew.CheckBFTB = VarCheckBFTB
                    drNew.CheckVal = VarCheckVal
                    drNew.TotalUnits = VarPrTotalUnits
                    drNew.UnitsCreated = VarInUnitsCreated
                    drNew.UnitsReInvest = VarInUnitsReInvest
                    drNew.UnitsRedeem = VarInUnitsRedeem
                    drNew.UnitsBonus = VarInUnitsBonus
                    drNew.EqualCreditUnit = VarInUnitsEqualCredit
                    drNew.ContRedeemUnit = VarInUnitsContRedeem
                    drNew.DollarCreated = VarInDollarCreated
                    drNew.DollarReinvest = VarInDollarReInvest
                    drNew.DollarRedeem = VarInDollarRedeem
                    drNew.DollarBonus = VarInDollarBonus
                    drNew.EqualCreditAmt = VarInDollarEqualCredit
                    drNew.ContRedeemAmt = VarInDollarContRedeem
                    drNew.GAV = VarGAV
                    drNew.GAVx = VarGAVx
                    drNew.NAV = VarNAV
                    drNew.NAVx = VarNAVx
                    drNew.NAVAdj = VarNAVAdj
                    drNew.EquityLoc = VarEquityLocal
                    drNew.EquityFXN = VarEquityFX
                    drNew.BondLoc = VarBondLocal
                    drNew.BondFXN = VarBondFX
                    drNew.Trusts = VarTrusts
                    drNew.Repo = VarRepo
                    drNew.DevMV = VarDev
                    drNew.OthersMV = VarOthersMV
                    drNew.Cash = VarCFCashC
                    drNew.CashFX = VarCFCashFX
                    drNew.TradeDebtor = VarCFTradeDebtor
                    drNew.TradeCreditor = VarCFTradeCreditor
                    drNew.MngtDebtor = VarCFMngtDebtor
                    drNew.MngtCreditor = VarCFMngtCreditor
                    drNew.DivAccrual = VarCFDivAccrual
                    drNew.DivTaxRec = VarCFDivTaxRec
                    drNew.OthDebtor = VarCFOthDebtor
                    drNew.OthCreditor = VarCFOthCreditor
                    drNew.ProTax = VarCFProTax
                    drNew.ProDefTax = VarCFProDefTax
                    drNew.ProDistri = VarCFProDistri
                    drNew.Others = VarCFOthers
                    drNew.SumCF = VarCFSumCF
                    drNew.MngFeeBF = VarCFMngFeeBF
                    drNew.MngRebateBF = VarCFMngRebateBF
                    drNew.TrusteeFeeBF = VarCFTrusteeFeeBF
                    drNew.AuditorFeeBF = VarCFAuditorFeeBF
                    drNew.CustodianFeeBF = VarCFCustodianFeeBF
                    drNew.BrokerageFeeBF = VarCFBrokerageFeeBF
                    drNew.OthCharges1BF = VarCFOthCharges1BF
                    drNew.OthCharges2BF = VarCFOthCharges2BF
                    drNew.LicensesFeesBF = VarCFLicensesFeeBF
                    drNew.GSTRevChargeBF = VarCFGSTRevChargeBF
                    drNew.PerfFeeBF = VarCFPerfFeeBF
                    drNew.MngFee = VarFeeMngFee
                    drNew.MngRebate = VarFeeMngRebate
                    drNew.OneDayMngRebate = VarFeeOneDayMngRebate
                    drNew.Distribution = VarFeeDistribution
                    drNew.TrusteeFee = VarFeeTrusteeFee
                    drNew.AuditorFee = VarFeeAuditorFee
                    drNew.CustodianFee = VarFeeCustodianFee
                    drNew.OneDayCustodianFee = VarFeeOneDayCustodianFee
                    drNew.BrokerageFee = VarFeeBrokerageFee
                    drNew.OneDayBrokerageFee = VarFeeOneDayBrokerageFee
                    drNew.OthCharges1 = VarFeeOthCharges1
                    drNew.OthCharges2 = VarFeeOthCharges2
                    drNew.LicensesFees = VarFeeLicensesFees
                    drNew.PerfFee = VarFeePerfFee
                    drNew.PerfFeeC = VarFeePerfFeeC
                    drNew.GSTRevCharge = VarFeeGSTRevCharge
                    drNew.GSTMngFee = VarFeeGSTMngFee
                    drNew.GSTTrusteeFee = VarFeeGSTTrusteeFee
                    drNew.GSTAuditorFee = VarFeeGSTAuditorFee
                    drNew.GSTCustodianFee = VarFeeGSTCustodianFee
                    drNew.GSTBrokerageFee = VarFeeGSTBrokerageFee
                    drNew.GSTOthCharges1 = VarFeeGSTOthCharges1
                    drNew.GSTOthCharges2 = VarFeeGSTOthCharges2
                    drNew.GSTLicensesFees = VarFeeGSTLicensesFees
                    drNew.GSTPerfFee = VarFeeGSTPerfFee
                    drNew.GSTPerfFeeC = VarFeeGSTPerfFeeC
                    drNew.TaxAllowExp = VarTaxAllowExp
                    drNew.TaxGrossIncomeChrg = VarTaxGrossIncomeChrg
                    drNew.TaxAggregrateGrossInc = VarTaxAggregrateGrossInc
                    drNew.TaxInc = VarTaxTaxableIncome
                    drNew.TaxIncToday = VarTaxIncToday
                    drNew.TaxDefToday = VarTaxDefToday
                    drNew.FXDivDebtors = VarFXDivFXGains
                    drNew.FXDebtors = VarFXDebFXGains
                    drNew.FXCreditors = VarFXCredFXGains
                Else
                    ' An opened record holds only its settings and brought-forward values. Every
                    ' figure of the day, the columns still unset here, starts at zero.
                    For Each l_dcColumn As DataColumn In dtNew.Columns
                        ' String columns stay null; every other unset column gets 0.
                        If drNew.IsNull(l_dcColumn) AndAlso l_dcColumn.DataType IsNot GetType(String) Then drNew(l_dcColumn) = 0
                    Next
                End If
                ' Worked out after every other column is set, so it takes the row's final values.
                drNew.BCC = callWeKnowUDont(drNew)

                ' The row is accepted first because SetAdded and SetModified work only on an
                ' Unchanged row. An existing record for the date is replaced by this one.
                dtNew.Rows.Add(drNew)
                drNew.AcceptChanges()
                ' The count comes from the read made before the scope: none means insert, any
                ' means the existing record is updated.
                If dtToday.Count = 0 Then
                    drNew.SetAdded()
                Else
                    drNew.SetModified()
                End If
                ' The adapter sends an INSERT or an UPDATE according to the row state set just
                ' above.
                adpt.Update(dtNew)

                ' ExtFlag 1 funds keep their base fund holding in the extension row that
                ' GetUPBFValue brings forward on the next valuation date.
                If VarExtFlag = 1 And Not v_bOpenOnly Then
                    Dim adptExt As New DsProGenUpTableAdapters.BoAAAUPricingTrnExtTableAdapter
                    adptExt.Connection = FendarenCommon.GetConnection()
                    ' The extension record for the date is looked up inside the scope, so this
                    ' read is part of the same transaction.
                    Dim dtExtToday As DsProGenUp.BoAAAUPricingTrnExtDataTable = adptExt.GetDataByDateNFund(VarValDate, VarFundCode)
                    Dim dtExt As New DsProGenUp.BoAAAUPricingTrnExtDataTable
                    Dim drExt As DsProGenUp.BoAAAUPricingTrnExtRow = dtExt.NewBoAAAUPricingTrnExtRow
                    drExt.qValDate = VarValDate
                    drExt.qFundCode = VarFundCode
                    drExt.BaseFundCode = VarBaseFundCode
                    drExt.UnitMultiple = VarUnitMultiple
                    drExt.BaseUnitHold = VarBaseUnitHold
                    drExt.UnitPrice = VarBaseUnitPrice
                    drExt.BaseUnitBF = VarBaseUnitBF
                    drExt.NewBaseUnit = VarNewBaseUnit
                    drExt.NewCapital = VarNewCapital
                    drExt.BaseMV = VarBaseMV
                    drExt.OtherAssetValue = VarOtherAssetValue
                    dtExt.Rows.Add(drExt)
                    ' Same accept-then-mark steps as the main row, so an existing extension record
                    ' is replaced rather than duplicated.
                    drExt.AcceptChanges()
                    If dtExtToday.Count = 0 Then
                        drExt.SetAdded()
                    Else
                        drExt.SetModified()
                    End If
                    adptExt.Update(dtExt)
                End If

                ' Complete only marks the scope; the commit happens when End Using disposes it.
                l_tsScope.Complete()
            End Using
            ' Reached only after the scope is disposed, so a commit that fails at End Using still
            ' goes to the Catch and the result stays False.
            UpdUnitPricing = True
        Catch ex As Exception
            ' The scope was left without Complete, so nothing of this fund is saved.
            r_sErrMesg = ex.Message
        End Try
    End Function

#End Region

End Class
End Namespace
