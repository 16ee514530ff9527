Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassUnitPricing : Implements IDisposable

#Region "Definition"


    Private VarGAV As Double
    Private VarGAVx As Double
    Private VarNAV As Double
    Private VarNAVx As Double
    Private VarNAVAdj As Double
    Private VarNAVxB4Dist As Double
    Private VarNAVB4Dist As Double
    Private VarGAVxB4Dist As Double
    Private VarGAVB4Dist As Double


    Private VarEquityLocal As Double
    Private VarEquityFX As Double
    Private VarBondLocal As Double
    Private VarBondFX As Double
    Private VarTrusts As Double
    Private VarRepo As Double
    Private VarDev As Double
    Private VarOthersMV As Double
    Private VarTotAssetClass As Double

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

    Private VarFaceValue As Double
    Private VarFaceValueTrn As Double
    Private VarSecCost As Double
    Private VarSecCostTrn As Double
    Private VarCheckZeroAll As Double

    Private VarFeeMngFee As Double
    Private VarFeeMngRebate As Double
    Private VarFeeTrusteeFee As Double
    Private VarFeeOneDayCustodianFee As Double
    Private VarFeeOneDayMngRebate As Double
    Private VarFeeOneDayBrokerageFee As Double
    Private VarFeeDistribution As Double
    Private VarTotNn As Double

    Private VarFeeLicensesFees As Double

    Private VarFeeGSTMngFee As Double
    Private VarFeeGSTTrusteeFee As Double
    Private VarFeeGSTAuditorFee As Double
    Private VarFeeGSTCustodianFee As Double
    Private VarFeeGSTBrokerageFee As Double
    Private VarFeeGSTOthCharges1 As Double
    Private VarFeeGSTOthCharges2 As Double
    Private VarFeeGSTLicensesFees As Double

    Private VarSetManagerFeeRate As String
    Private VarSetTrusteeFeeRate As String
    Private VarSetAuditorFeeAmt As Double
    Private VarSetCustodianFeeRate As String
    Private VarSetBrokerageFeeRate As String
    Private VarSetOtherFeeAmt As Double
    Private VarSetMinTrusteeFeeAmt As Double
    Private VarSetBenchmarkIndex As String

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

    Private VarSetCrCnFXGainInClass As String
    Private VarSetCustodianFeeAmt As Double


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

    Private VarTranPnL As Double
    Private VarUnrealisedGains As Double
    ''' <summary>
    ''' The counters below start at zero and the flags at False, so nothing is added unless a
    ''' movement is found.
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

    Private VarPrTotalUnits As Double
    Private VarPrBuyPrice As Double
    Private VarPrSellPrice As Double
    Private VarPrValPrice As Double
    Private VarPrValPriceB4Dist As Double
    Private VarPrPriceChange As Double
    Private VarPrPriceChangeCheck As Double
    Private VarPrPriceTestReInv As Double

    Private VarCheckTBCheck As Double
    Private VarCheckBSCheck As Double
    Private VarCheckBFTB As Double

    Private VarRetSecReturn As Double
    Private VarRetBenchReturn As Double

    Private VarOvrMngFee As Double
    Private VarOvrMngRebate As Double
    Private VarOvrTrusteeFee As Double
    Private VarOvrCustodianFee As Double
    Private VarOvrDistributionToday As Double

    Private VarDistriStatus As String
    Private VarRemarks As String

    Private VarOvrAuditorFee As Double
    Private VarOvrOthCharges1 As Double
    Private VarOvrOthCharges2 As Double
    Private VarOvrLicenseFee As Double
    Private VarOvrGSTRevCharge As Double
    Private VarOvrBrokerageFee As Double
    Private VarOvrBuyPrice As Double = 0
    Private VarOvrMCR As Double
    Private VarBaseFundCode As String
    ''' <summary>
    ''' Starts at 1 so that multiplying by it leaves a unit count unchanged until another value is
    ''' set.
    ''' </summary>
    Private VarUnitMultiple As Double = 1
    Private VarBaseUnitHold As Double = 0
    Private VarBaseUnitPrice As Double = 0
    Private VarBaseUnitBF As Double = 0
    Private VarNewBaseUnit As Double = 0
    Private VarNewCapital As Double = 0
    Private VarOtherAssetValue As Double = 0
    Private VarExtFlag As Integer
    Private VarMCType As Integer = 0
    Private VarBaseMV As Double = 0
    Private VarMultiClass As Boolean
    ''' <summary>
    ''' This initializer and the setting lookups below run when the instance is constructed, using
    ''' g_CompanyID at that moment. A setting changed later is not seen by an existing instance.
    ''' </summary>
    Private VarCoCountryID As String = FendarenUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
    Private VarUPSplitFeeCheckDate As Date = ClassCommonLib.ConvertStrToDate(GetSetting(g_CompanyID, "UPSplitFeeCheckDate"))

    ''' <summary>
    ''' Each setting is converted implicitly to the field's type during construction. A stored value
    ''' that cannot convert makes construction throw before any fund is processed.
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

    Private VarFundCountryID As String = ""
    Private VarJournalGrp As String = "ACR"
    Private VarExchgRate As Double
    Private VarLstExchgRate As Double
    Private VarUPMethod As Integer
    Private VarUnitRatio As Double
    Private VarGSTFlagMngFee As Boolean
    Private VarGSTFlagTrusteeFee As Boolean
    Private VarGSTFlagCustodianFee As Boolean
    Private VarGSTFlagAuditorFee As Boolean
    Private VarGSTFlagOthCharges1 As Boolean
    Private VarGSTFlagOthCharges2 As Boolean
    Private VarGSTFlagLicenseFee As Boolean
    Private VarGSTFlagBrokerageFee As Boolean


    Private VarAccruedVal As Integer = GetSetting(g_CompanyID, "AccruedValuation")
    Private VarCheckVal As Integer = 0
    Private VarHWM As Double = 0
    ''' <summary>
    ''' The default date lies before any realistic valuation date.
    ''' </summary>
    Private VarHWMDate As Date = CDate("1-JAN-1900")
    Private VarOvrHWM As Double = 0
    ''' <summary>
    ''' The default override date lies after any realistic valuation date.
    ''' </summary>
    Private VarOvrHWMDate As Date = CDate("1-JAN-3000")
    Private VarFeePerfFee As Double
    Private VarFeeGSTPerfFee As Double
    Private VarSetPerfFeeRate As Double
    Private VarPrGrossPerfFeePrice As Double
    Private VarBFPrGrossPerfFeePrice As Double
    Private VarOvrPerfFee As Double
    Private VarGSTFlagPerfFee As Boolean
    Private VarSetHurdleRate As Double
    Private VarSetPerFeeCalcMethod As String

    Private VarFeePerfFeeC As Double
    Private VarFeeGSTPerfFeeC As Double
    Private VarOvrPerfFeeC As Double
    Private VarGSTFlagPerfFeeC As Boolean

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
    ''' Each instance creates its own table, so instances never share multi-class rows.
    ''' </summary>
    Private DTMCFund As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable = New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
    Private VarMCRGAVBC As Double
    Private VarMCRNAVBC As Double
    Private VarMCRNAVBFBC As Double

    ''' <summary>
    ''' Follows the IDisposable pattern, where this flag keeps cleanup from running twice.
    ''' </summary>
    Private disposedValue As Boolean = False

#End Region

#Region "MultiClass v1.8 Creation/UPM"

    ''' <summary>
    ''' Runs UpdUnitPricing once per fund and gathers per-fund outcomes into two multi-line texts.
    ''' Returns True whenever no exception escapes, even if some funds failed, so callers must check
    ''' r_sErrMesg to detect failures. The third argument to UpdUnitPricing is always False here.
    ''' v_bGenNewTrn is not read in this method.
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
            ' Set once for the whole call, so every fund in this list is priced with the same
            ' multi-class choice. As an instance field, it keeps this value after the call
            ' returns.
            VarMultiClass = v_bMultiClassUP

            ' v_sFundList and v_dtStartDate are parallel comma-separated lists with positions
            ' counted from 1. Item intX of the date list is the start date for item intX of the
            ' fund list, so both lists must be in the same order. The count comes from the fund
            ' list only and is evaluated once when the For loop starts. If it is zero, nothing
            ' runs and the method returns True with both messages empty.
            For intX = 1 To ClassCommonLib.GetParamCnt(v_sFundList, ",")
                strFund = ClassCommonLib.GetParam(v_sFundList, ",", intX)
                dtStartDate = ClassCommonLib.ConvertStrToDate(ClassCommonLib.GetParam(v_dtStartDate, ",", intX))
                ' A failing fund does not stop the loop; the remaining funds are still processed.
                If UpdUnitPricing(dtStartDate, strFund, False, strMesg, strErrMesg) = False Then
                    ' A failure is recorded only when UpdUnitPricing supplies error text. A False
                    ' return with blank text adds nothing to r_sErrMesg.
                    If Trim(strErrMesg) <> "" Then
                        ' The first entry has no leading separator and later entries are joined
                        ' with vbCrLf. For example, funds F1 and F2 failing with texts x and y
                        ' give "Fail - F1 - x" & vbCrLf & "Fail - F2 - y".
                        If Trim(r_sErrMesg) = "" Then
                            r_sErrMesg = "Fail - " & strFund & " - " & strErrMesg
                        Else
                            r_sErrMesg = r_sErrMesg & vbCrLf & "Fail - " & strFund & " - " & strErrMesg
                        End If
                    End If
                End If

                ' A message is added whenever the text is non-blank, independent of the return
                ' value checked above.
                If Trim(strMesg) <> "" Then
                    If Trim(r_sMesg) = "" Then
                        r_sMesg = "Successful - " & strFund & " - " & strMesg
                    Else
                        r_sMesg = r_sMesg & vbCrLf & "Successful - " & strFund & " - " & strMesg
                    End If
                End If
            Next

            ProcessUnitPricing = True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
End Namespace
