' Builds unit-pricing figures for a fund and its multi-class funds from database query results
' kept in class-level fields. GetMCUPGav reads each class's asset and cash-flow items and converts
' them by an exchange rate. When called for a base fund, it also adds them into the VarSMC*
' totals. GetUPricingLstVal finds the previous pricing date, GetUPBFValue loads brought-forward
' values from the transaction on VarLstValDate, and GetZeroAll checks face value and cost movement
' between the two dates against transactions. These methods read shared fields (VarValDate,
' VarLstValDate, VarFundCode, VarExtFlag, VarUPMethod, DTMCFund) rather than parameters, so those
' fields must be set before they run. GetZeroAll overwrites the face value and cost brought
' forward that GetUPBFValue loaded.
Imports System.ServiceModel
Imports System.Transactions


Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

#Region "Variable Declaration"

    'CF MC

    'CF SMC

#End Region

    ''' <summary>
    ''' Returns an empty string on success or an exchange-rate message on the first class lacking a
    ''' rate. It throws when a class has no asset and cash-flow row. An empty v_sMCFundCode selects
    ''' base-fund mode: every class under v_sFundCode is read and totalled. Otherwise only the named
    ''' multi-class fund is read and nothing is totalled.
    ''' </summary>
    Private Function GetMCUPGav(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date, ByVal v_sFundCode As String, Optional ByVal v_sMCFundCode As String = "") As String
        Dim DtMultiClassFund As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        Dim DaMCFund As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter

        Dim VarMCFundCode As String
        Dim VarMCFundCurrency As String
        Dim VarMsg As String = ""
        DaMCFund.Connection = FendarenCommon. _
            GetConnection()

        ' The two queries differ only in whether the rows are found by their base fund or by the
        ' class fund code itself.
        If v_sMCFundCode = "" Then
            DtMultiClassFund = DaMCFund.GetDataByBaseFund(v_sFundCode, "")
        Else
            DtMultiClassFund = DaMCFund.GetDataByMultiClassFund(v_sMCFundCode, "")
        End If

        ' With no matching rows the loop does nothing and the method returns the empty message.
        ' Each pass overwrites the VarMC* fields, so after the loop they hold the last class's
        ' values.
        For i = 0 To DtMultiClassFund.Rows.Count - 1
            VarMCFundCode = DtMultiClassFund(i).qFundCode
            VarMCFundCurrency = FendarenUtility.GetFundCurrency(VarMCFundCode)
            Dim VarMCPricingCurrency As String = FendarenUtility.GetPricingCurrency(VarMCFundCode)
            Dim VarMCExchangeRate As Double
            Dim VarMCBuyCurrency As String = ""
            Dim VarMCSellCurrency As String = ""

            Dim VarFxSource As Integer

            ' In base-mode the rate converts from the base fund's currency (the class field
            ' VarFundCurrency) to the class currency and is used as returned. In single-class mode
            ' the rate converts from the class currency to its pricing currency.
            If v_sMCFundCode = "" Then
                VarFxSource = FendarenUtility.GetFundFxSource(DtMultiClassFund(i).qFundCode)
                VarMCExchangeRate = FendarenUtility.GetExchgRate(
                                    v_dtValDate, VarFundCurrency, VarMCFundCurrency,
                                    1, "V", 3, VarMCBuyCurrency, VarMCSellCurrency, VarFxSource)
                ' A zero rate stops the whole run at this class. Classes earlier in the list have
                ' already been added to the VarSMC* totals.
                If VarMCExchangeRate = 0.0 Then
                    VarMsg = "Exchange Rate not available on " & v_dtValDate.ToString("dd-MMM-yyyy") & " for " & VarFundCurrency & " " & VarMCFundCurrency
                    Return VarMsg
                End If
            Else
                If VarMCFundCurrency <> VarMCPricingCurrency Then
                    VarFxSource = FendarenUtility.GetFundFxSource(DtMultiClassFund(i).qFundCode)
                    ' The buy and sell currency output arguments are passed in the opposite order
                    ' to the base-mode call.
                    VarMCExchangeRate = FendarenUtility.GetExchgRate(
                                    v_dtValDate, VarMCFundCurrency, VarMCPricingCurrency,
                                    1, "V", 3, VarMCSellCurrency, VarMCBuyCurrency, VarFxSource)
                    If VarMCExchangeRate = 0.0 Then
                        VarMsg = "Exchange Rate not available on " & v_dtValDate.ToString("dd-MMM-yyyy") & " for " & VarMCFundCurrency & " " & VarMCPricingCurrency
                        Return VarMsg
                    End If
                    ' Inverting here means the later division multiplies by the returned rate. For
                    ' example, a returned rate of 4.0 becomes 0.25, so a market value of 100
                    ' becomes 400.
                    VarMCExchangeRate = 1 / VarMCExchangeRate
                Else
                    ' Equal currencies need no conversion, and a rate of 1 leaves every value
                    ' unchanged by the divisions below.
                    VarMCExchangeRate = 1
                End If
            End If

            Dim DaMCGenNAVCF As New DsProGenUpTableAdapters.sp_BoGenerateGAVTableAdapter
            DaMCGenNAVCF.Connection = FendarenCommon.
            GetConnection()
            Dim DtMCGenNAVCF As New DsProGenUp.sp_BoGenerateGAVDataTable
            ' The flag argument 1 and the class's own currency are passed with both valuation
            ' dates. Only the first returned row is used.
            DtMCGenNAVCF = DaMCGenNAVCF.GetDataAssetCFItem(v_dtValDate, v_dtLstValDate, 1, DtMultiClassFund(i).qFundCode, g_CompanyID, VarMCFundCurrency)

            If DtMCGenNAVCF.Rows.Count <> 0 Then
                ' Every item below follows the same pattern: divide by the rate, then round to 2
                ' places with halves rounded away from zero. For example, 1000 / 3.5 = 285.714...
                ' gives 285.71, and 0.125 gives 0.13 rather than the banker's 0.12.
                VarMCEquityLocal = Math.Round(CType(DtMCGenNAVCF(0).EQT_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCEquityFX = Math.Round(CType(DtMCGenNAVCF(0).EQT_ForMVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCBondLocal = Math.Round(CType(DtMCGenNAVCF(0).BND_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCBondFX = Math.Round(CType(DtMCGenNAVCF(0).BND_ForMVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCTrusts = Math.Round(CType(DtMCGenNAVCF(0).CIS_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCRepo = Math.Round(CType(DtMCGenNAVCF(0).CSH_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCDev = Math.Round(CType(DtMCGenNAVCF(0).DEV_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCOthersMV = Math.Round(CType(DtMCGenNAVCF(0).OTH_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCTotAssetClass = Math.Round(CType(DtMCGenNAVCF(0).TOT_MVFC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFCashC = Math.Round(CType(DtMCGenNAVCF(0).CF_CashC, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFCashFX = Math.Round(CType(DtMCGenNAVCF(0).CF_CashFX, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFTradeDebtor = Math.Round(CType(DtMCGenNAVCF(0).CF_TradeDebtor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFTradeCreditor = Math.Round(CType(DtMCGenNAVCF(0).CF_TradeCreditor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFMngtDebtor = Math.Round(CType(DtMCGenNAVCF(0).CF_MngtDebtor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFMngtCreditor = Math.Round(CType(DtMCGenNAVCF(0).CF_MngtCreditor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFDivAccrual = Math.Round(CType(DtMCGenNAVCF(0).CF_DivAccrual, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFDivAccrualFX = Math.Round(CType(DtMCGenNAVCF(0).CF_DivAccrualFX, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFDivTaxRec = Math.Round(CType(DtMCGenNAVCF(0).CF_DivTaxRec, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFOthDebtor = Math.Round(CType(DtMCGenNAVCF(0).CF_OthDebtor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFOthCreditor = Math.Round(CType(DtMCGenNAVCF(0).CF_OthCreditor, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFProTax = Math.Round(CType(DtMCGenNAVCF(0).CF_ProTax, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFProDefTax = Math.Round(CType(DtMCGenNAVCF(0).CF_ProDefTax, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFProDistri = Math.Round(CType(DtMCGenNAVCF(0).CF_ProDistri, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFMngFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_MngFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFMngRebateBF = Math.Round(CType(DtMCGenNAVCF(0).CF_MngRebateBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFTrusteeFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_TrusteeFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFAuditorFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_AuditorFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFCustodianFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_CustodianFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFBrokerageFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_BrokerageFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFOthers = Math.Round(CType(DtMCGenNAVCF(0).CF_Others, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFSumCF = Math.Round(CType(DtMCGenNAVCF(0).CF_Total, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCGAV = Math.Round(CType(DtMCGenNAVCF(0).UP_GAV, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFOthCharges1BF = Math.Round(CType(DtMCGenNAVCF(0).CF_OthCharges1BF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFOthCharges2BF = Math.Round(CType(DtMCGenNAVCF(0).CF_OthCharges2BF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFLicensesFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_LicensesFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFGSTRevChargeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_GSTRevChargeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)
                VarMCCFPerfFeeBF = Math.Round(CType(DtMCGenNAVCF(0).CF_PerfFeeBF, Double) / VarMCExchangeRate, 2, MidpointRounding.AwayFromZero)

                ' The VarSMC* totals are added to without being reset in this method. Calling it
                ' twice without clearing them elsewhere counts each class twice. Because each
                ' value is rounded before it is summed, a total can differ by a few cents from
                ' rounding the sum.
                If v_sMCFundCode = "" Then
                    VarSMCEquityLocal += VarMCEquityLocal
                    VarSMCEquityFX += VarMCEquityFX
                    VarSMCBondLocal += VarMCBondLocal
                    VarSMCBondFX += VarMCBondFX
                    VarSMCTrusts += VarMCTrusts
                    VarSMCRepo += VarMCRepo
                    VarSMCDev += VarMCDev
                    VarSMCOthersMV += VarMCOthersMV
                    VarSMCTotAssetClass += VarMCTotAssetClass
                    VarSMCCFCashC += VarMCCFCashC
                    VarSMCCFCashFX += VarMCCFCashFX
                    VarSMCCFTradeDebtor += VarMCCFTradeDebtor
                    VarSMCCFTradeCreditor += VarMCCFTradeCreditor
                    VarSMCCFMngtDebtor += VarMCCFMngtDebtor
                    VarSMCCFMngtCreditor += VarMCCFMngtCreditor
                    VarSMCCFDivAccrual += VarMCCFDivAccrual
                    VarSMCCFDivAccrualFX += VarMCCFDivAccrualFX
                    VarSMCCFDivTaxRec += VarMCCFDivTaxRec
                    VarSMCCFOthDebtor += VarMCCFOthDebtor
                    VarSMCCFOthCreditor += VarMCCFOthCreditor
                    VarSMCCFProTax += VarMCCFProTax
                    VarSMCCFProDefTax += VarMCCFProDefTax
                    VarSMCCFProDistri += VarMCCFProDistri
                    VarSMCCFMngFeeBF += VarMCCFMngFeeBF
                    VarSMCCFMngRebateBF += VarMCCFMngRebateBF
                    VarSMCCFTrusteeFeeBF += VarMCCFTrusteeFeeBF
                    VarSMCCFAuditorFeeBF += VarMCCFAuditorFeeBF
                    VarSMCCFCustodianFeeBF += VarMCCFCustodianFeeBF
                    VarSMCCFBrokerageFeeBF += VarMCCFBrokerageFeeBF
                    VarSMCCFOthers += VarMCCFOthers
                    VarSMCCFSumCF += VarMCCFSumCF
                    VarSMCGAV += VarMCGAV
                    VarSMCCFOthCharges1BF += VarMCCFOthCharges1BF
                    VarSMCCFOthCharges2BF += VarMCCFOthCharges2BF
                    VarSMCCFLicensesFeeBF += VarMCCFLicensesFeeBF
                    VarSMCCFGSTRevChargeBF += VarMCCFGSTRevChargeBF
                    VarSMCCFPerfFeeBF += VarMCCFPerfFeeBF
                End If
            Else
                ' A missing row for any class aborts the method with an exception rather than a
                ' returned message.
                Throw New Exception("Unable to Retrieve Asset and Cash Flag Item - " & DtMultiClassFund(i).qFundCode & "-" & VarLstValDate)
            End If
        Next
        ' Reaching this point means every class was converted, so VarMsg is still the empty
        ' string.
        Return VarMsg
    End Function

    ''' <summary>
    ''' Looks up the latest earlier pricing transaction for VarFundCode before VarValDate. When none
    ''' exists, it returns VarValDate itself.
    ''' </summary>
    Public Function GetUPricingLstVal() As Date
        Dim VarRelLstVal As Date
        Dim DaLstVal As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        DaLstVal.Connection = FendarenCommon.
            GetConnection()
        VarRelLstVal = DaLstVal.GetLstVal(VarValDate, VarFundCode)
        ' A result equal to this time-only value means no previous date was found. Returning
        ' VarValDate then makes the two dates equal, which GetUPBFValue treats as having nothing
        ' brought forward.
        If VarRelLstVal = CType("12:00:00 AM", Date) Then
            GetUPricingLstVal = VarValDate
        Else
            GetUPricingLstVal = VarRelLstVal
        End If
    End Function
    ''' <summary>
    ''' Returns an empty string after loading the values, or a warning when there is no earlier
    ''' date. It throws when the earlier transaction row is missing.
    ''' </summary>
    Private Function GetUPBFValue() As String
        'Populate Unit BroughtForward
        VarBFValPriceBF = 0.0
        VarBFCashFXBF = 0.0
        VarBFNAVBF = 0.0
        VarBFFaceValueBF = 0.0
        VarBFSecCostBF = 0.0
        VarBFTotalUnitsBF = 0.0
        VarBFCustodianFee = 0.0
        VarBFOneDayCustodianFee = 0.0
        VarBFTrusteeFee = 0.0
        VarBFBrokerageFee = 0.0
        VarBFOneDayBrokerageFee = 0.0
        VarBFMngRebateFee = 0.0
        VarBFOneDayMngRebateFee = 0.0
        VarBaseUnitBF = 0.0
        VarBFNAVxBF = 0.0
        VarBFPrGrossPerfFeePrice = 0.0

        VarClassNAVBF = 0.0

        ' Equal dates come from GetUPricingLstVal finding no earlier transaction. This is reported
        ' as a warning with all brought-forward values at zero, not as an error.
        If VarValDate = VarLstValDate Then
            VarBFValPriceBF = 0.0
            VarBFCashFXBF = 0.0
            VarBFNAVBF = 0.0
            VarBFFaceValueBF = 0.0
            VarBFSecCostBF = 0.0
            VarBFTotalUnitsBF = 0.0
            VarBFCustodianFee = 0.0
            VarBFOneDayCustodianFee = 0.0
            VarBFTrusteeFee = 0.0
            VarBFBrokerageFee = 0.0
            VarBFOneDayBrokerageFee = 0.0
            VarBFMngRebateFee = 0.0
            VarBFOneDayMngRebateFee = 0.0
            VarBaseUnitBF = 0.0
            VarBFNAVxBF = 0.0
            VarBFPrGrossPerfFeePrice = 0.0
            Return "Warning, Last Unit Pricing Tran not found, Brought Foward value will be set to 0"
        Else
            Dim DaUP As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
            DaUP.Connection = FendarenCommon. _
            GetConnection()
            Dim DtUP As New DsProGenUp.BoAAAUPricingTrnDataTable
            ' Only the first row for the last valuation date and fund is read.
            DtUP = DaUP.GetDataByDateByFund(VarLstValDate, VarFundCode)
            If DtUP.Count > 0 Then
                VarBFValPriceBF = CType(DtUP(0).ValPrice, Double)
                ' The cash FX brought forward combines the FX gain and the NAV adjustment of the
                ' previous transaction into one figure.
                VarBFCashFXBF = CType(DtUP(0).CshFXNGain + DtUP(0).NAVAdj, Double)
                VarBFNAVBF = CType(DtUP(0).NAV, Double)
                VarBFFaceValueBF = CType(DtUP(0).FaceValue, Double)
                VarBFSecCostBF = CType(DtUP(0).SecCost, Double)
                VarBFTotalUnitsBF = CType(DtUP(0).TotalUnits, Double)
                VarBFCustodianFee = CType(DtUP(0).CustodianFee, Double)
                VarBFOneDayCustodianFee = CType(DtUP(0).OneDayCustodianFee, Double)
                VarBFTrusteeFee = CType(DtUP(0).TrusteeFee, Double)
                VarBFBrokerageFee = CType(DtUP(0).BrokerageFee, Double)
                VarBFOneDayBrokerageFee = CType(DtUP(0).OneDayBrokerageFee, Double)
                VarBFMngRebateFee = CType(DtUP(0).MngRebate, Double)
                VarBFOneDayMngRebateFee = CType(DtUP(0).OneDayMngRebate, Double)
                VarBFNAVxBF = CType(DtUP(0).NAVx, Double)
                VarBFPrGrossPerfFeePrice = CType(DtUP(0).GrossPerfFeePrice, Double)
            Else
                Throw New Exception("Unable to get Last Unit Pricing Brought Forward Value : " & VarLstValDate)
            End If
            ' Flag 1 loads the base unit holding and base fund code from the extension table. If
            ' no extension row exists, VarBaseUnitBF stays zero and VarBaseFundCode keeps its
            ' earlier value.
            If VarExtFlag = 1 Then
                Dim DaUPExt As New DsProGenUpTableAdapters.BoAAAUPricingTrnExtTableAdapter
                DaUPExt.Connection = FendarenCommon. _
                    GetConnection()
                Dim DtUPExt As New DsProGenUp.BoAAAUPricingTrnExtDataTable
                DtUPExt = DaUPExt.GetDataByDateNFund(VarLstValDate, VarFundCode)
                If DtUPExt.Count > 0 Then
                    VarBaseUnitBF = CType(DtUPExt(0).BaseUnitHold, Double)
                    VarBaseFundCode = DtUPExt(0).BaseFundCode
                End If
            End If
            ' Flag 2 loads the class NAV from the multi-class extension table. If no row exists,
            ' it stays at zero.
            If VarExtFlag = 2 Then
                Dim DaUPMCRExt As New DsProGenUpTableAdapters.BoAAAUPricingTrnMCRExtTableAdapter
                DaUPMCRExt.Connection = FendarenCommon. _
                    GetConnection()
                Dim DtUPMCRExt As New DsProGenUp.BoAAAUPricingTrnMCRExtDataTable
                DtUPMCRExt = DaUPMCRExt.GetDataByFundNDate(VarFundCode, VarLstValDate)
                If DtUPMCRExt.Count > 0 Then
                    VarClassNAVBF = CType(DtUPMCRExt(0).ClassNAVBC, Double)
                End If
            End If
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Returns a residual: current face value minus brought-forward face value minus face value
    ''' traded between the dates, plus the same difference for cost. For example, BF 1000, now 1500
    ''' and traded 500 give 0. If the traded cost is 50 below the cost change, the result is 50.
    ''' </summary>
    Private Function GetZeroAll() As Double
        VarFaceValue = 0.0
        VarFaceValueTrn = 0.0
        VarSecCost = 0.0
        VarSecCostTrn = 0.0

        'Face Value and Sec Cost
        Dim DaFV1 As New DsProGenBoTableAdapters.pGetTotFVByFundByDateTableAdapter
        DaFV1.Connection = FendarenCommon. _
            GetConnection()
        Dim DtFV1 As New DsProGenBo.pGetTotFVByFundByDateDataTable()
        ' These holdings totals on the last valuation date replace the face value and cost that
        ' GetUPBFValue read from the previous pricing transaction.
        DtFV1 = DaFV1.GetData(VarLstValDate, VarFundCode, g_CompanyID)
        If DtFV1.Count > 0 Then
            VarBFFaceValueBF = CType(DtFV1(0).TotFaceValue, Double)
            VarBFSecCostBF = CType(DtFV1(0).TotCostFC, Double)
        Else
            VarBFFaceValueBF = 0.0
            VarBFSecCostBF = 0.0
        End If

        Dim DaFV2 As New DsProGenBoTableAdapters.pGetTotFVByFundByDateTableAdapter
        DaFV2.Connection = FendarenCommon. _
            GetConnection()
        Dim DtFV2 As New DsProGenBo.pGetTotFVByFundByDateDataTable()
        DtFV2 = DaFV2.GetData(VarValDate, VarFundCode, g_CompanyID)
        If DtFV2.Count > 0 Then
            VarFaceValue = CType(DtFV2(0).TotFaceValue, Double)
            VarSecCost = CType(DtFV2(0).TotCostFC, Double)
        Else
            VarFaceValue = 0.0
            VarSecCost = 0.0
        End If

        Dim DaFVxx As New DsProGenBoTableAdapters.pGetTrnTotFVCostByFundByDateTableAdapter
        DaFVxx.Connection = FendarenCommon.
            GetConnection()
        Dim DtFVxx As New DsProGenBo.pGetTrnTotFVCostByFundByDateDataTable()
        ' Totals the transactions between the last and current valuation dates, which explain the
        ' movement in holdings.
        DtFVxx = DaFVxx.GetData(VarLstValDate, VarValDate, VarFundCode)
        If DtFVxx.Count > 0 Then
            VarFaceValueTrn = CType(DtFVxx(0).TotFaceValue, Double)
            VarSecCostTrn = CType(DtFVxx(0).TotCostFC, Double)
        Else
            VarFaceValueTrn = 0.0
            VarSecCostTrn = 0.0
        End If

        ' Pricing method 4 also adds the same three totals for every class in DTMCFund, which must
        ' already be filled. The adapters are reused with each class's fund code.
        If VarUPMethod = 4 Then
            For i = 0 To DTMCFund.Rows.Count - 1
                DtFV1 = DaFV1.GetData(VarLstValDate, DTMCFund(i).qFundCode, g_CompanyID)
                If DtFV1.Count > 0 Then
                    VarBFFaceValueBF += CType(DtFV1(0).TotFaceValue, Double)
                    VarBFSecCostBF += CType(DtFV1(0).TotCostFC, Double)
                Else
                    ' Adding zero leaves the totals unchanged when a class has no row for that
                    ' date.
                    VarBFFaceValueBF += 0.0
                    VarBFSecCostBF += 0.0
                End If

                DtFV2 = DaFV2.GetData(VarValDate, DTMCFund(i).qFundCode, g_CompanyID)
                If DtFV2.Count > 0 Then
                    VarFaceValue += CType(DtFV2(0).TotFaceValue, Double)
                    VarSecCost += CType(DtFV2(0).TotCostFC, Double)
                Else
                    VarFaceValue += 0.0
                    VarSecCost += 0.0
                End If

                DtFVxx = DaFVxx.GetData(VarLstValDate, VarValDate, DTMCFund(i).qFundCode)
                If DtFVxx.Count > 0 Then
                    VarFaceValueTrn += CType(DtFVxx(0).TotFaceValue, Double)
                    VarSecCostTrn += CType(DtFVxx(0).TotCostFC, Double)
                Else
                    VarFaceValueTrn += 0.0
                    VarSecCostTrn += 0.0
                End If
            Next
        End If
        ' The face value and cost residuals are summed, so equal and opposite differences in the
        ' two can cancel out to zero.
        Return VarFaceValue - VarBFFaceValueBF - VarFaceValueTrn + (VarSecCost - VarBFSecCostBF - VarSecCostTrn)
    End Function

    ''' <summary>
    ''' Always returns True, because ErrStatus is set to True before it is returned. Nothing is read
    ''' or written.
    ''' </summary>
    Private Function GetHistory() As Boolean
        Dim ErrStatus As Boolean = False

        ErrStatus = True

        Return ErrStatus
    End Function

End Class
End Namespace
