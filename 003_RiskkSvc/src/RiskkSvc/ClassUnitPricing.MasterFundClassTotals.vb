' Computes master-fund figures for a multi-class fund and rolls per-class unit-pricing results up
' into master totals. ExecMCFund first refreshes the master NAV and return through
' GetMstFundValue, or zeroes them when only opening values are wanted. It then calls
' UpdUPTrnMCRNew once per class row linked to the master fund and adds each fee, GST, distribution
' and MCR amount into its ByRef outputs. GetMstFundValue reads class-level fields (valuation
' dates, fund code, currency, fees, taxes, brought-forward NAVs) that must be set before it runs,
' and it adds to the running VarTotGains. MCRHandleRoundingError passes a master NAV to a stored
' round-adjustment call.
Imports System


Imports System.Transactions

Imports System.Math
Imports DevExpress.Spreadsheet
Imports ValmeLor.Logic
Imports ValmeLor.DAL
Imports ValmeLor.DTO
Imports GZipEncoder

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    ''' <summary>
    ''' Current and last valuation dates, fund code and currency used by GetMstFundValue for the
    ''' liability totals; these fields, not that method's date arguments, drive those lookups.
    ''' </summary>
    Private VarValDate As Date
    Private VarLstValDate As Date
    Private VarFundCode As String
    Private VarFundCurrency As String
    Private VarBFNAVBF As Double
    ''' <summary>
    ''' Together with the tax amounts below, these day amounts are all added to the change in
    ''' liabilities to form VarMReturn.
    ''' </summary>
    Private VarFeeAuditorFee, VarFeeCustodianFee, VarFeeBrokerageFee, VarFeeOthCharges1, VarFeeOthCharges2 As Double, VarFeeGSTRevCharge As Double
    Private VarTaxIncToday, VarTaxDefToday As Double
    ''' <summary>
    ''' Set from NAVCrCn by GetMstFundValue, and forced to zero on open-only runs.
    ''' </summary>
    Private VarMNAV As Double
    ''' <summary>
    ''' Master NAV before the CrCn adjustment, used in the gains formula during or across the
    ''' initial offer period; it is not reset when the NAV query returns no row.
    ''' </summary>
    Private VarMNAVB4CrCn As Double
    Private VarMReturn As Double
    ''' <summary>
    ''' Sum of CnAdj, CrAdj and IOPCRCNFXAdj, subtracted from gains once the initial offer period is
    ''' over.
    ''' </summary>
    Private VarMCRCapAdj As Double
    Private VarSMCGAV As Double

    ''' <summary>
    ''' VarTotGains carries over between calls, because GetMstFundValue adds to it rather than
    ''' overwriting it.
    ''' </summary>
    Private VarClassNAVBF, VarTotGains As Double

    ''' <summary>
    ''' Returns True when UpdUPTrnMCRNew succeeds for every class row, and False at the first row it
    ''' rejects. After a False result the outputs hold only the sums of the rows before that one.
    ''' With no class rows it returns True and every output is zero.
    ''' </summary>
    Private Function ExecMCFund(ByVal v_dtValueDate As Date, ByVal v_dtLastValueDate As Date, ByVal v_sMstFundCode As String, ByVal v_bOpenOnly As Boolean, _
                                ByRef r_dMstFundMngFee As Double, ByRef r_dMstFundTrusteeFee As Double, ByRef r_dMstFundLicensesFee As Double, _
                                ByRef r_dMstFundMngFeex As Double, ByRef r_dMstFundTrusteeFeex As Double, ByRef r_dMstFundLicensesFeex As Double, _
                                ByRef r_dMstFundPerfFee As Double, ByRef r_dMstFundPerfFeex As Double, _
                                ByRef r_dGSTMstFundMngFee As Double, ByRef r_dGSTMstFundTrusteeFee As Double, ByRef r_dGSTMstFundLicensesFee As Double, _
                                ByRef r_dGSTMstFundMngFeex As Double, ByRef r_dGSTMstFundTrusteeFeex As Double, ByRef r_dGSTMstFundLicensesFeex As Double, _
                                ByRef r_dGSTMstFundPerfFee As Double, ByRef r_dGSTMstFundPerfFeex As Double, _
                                ByRef r_dMstFundDistribution As Double, ByRef r_dMCR As Double, _
                                ByRef r_dMstFundPerfFeeC As Double, ByRef r_dMstFundPerfFeeCx As Double, _
                                ByRef r_dGSTMstFundPerfFeeC As Double, ByRef r_dGSTMstFundPerfFeeCx As Double) As Boolean

        Dim VarMstFundMngFee, VarMstFundTrusteeFee, VarMstFundLicensesFee, VarMCR, VarMstFundPerfFee, VarMCRPerfFee As Double
        Dim VarMstFundMngFeex, VarMstFundTrusteeFeex, VarMstFundLicensesFeex, VarMstFundPerfFeex, VarMCRPerfFeex As Double
        Dim VarMstFundDistribution As Double
        Dim VarGSTMstFundMngFee, VarGSTMstFundTrusteeFee, VarGSTMstFundLicensesFee As Double
        Dim VarGSTMstFundMngFeex, VarGSTMstFundTrusteeFeex, VarGSTMstFundLicensesFeex, VarGSTMstFundPerfFee, VarGSTMstFundPerfFeex As Double
        Dim VarGSTMCRPerfFee, VarGSTMCRPerfFeex As Double
        Dim VarStrOut1, VarStrOut2 As String

        ' Outputs are zeroed first because the loop below only ever adds to them.
        r_dMstFundMngFee = 0
        r_dMstFundTrusteeFee = 0
        r_dMstFundLicensesFee = 0
        r_dMstFundMngFeex = 0
        r_dMstFundTrusteeFeex = 0
        r_dMstFundLicensesFeex = 0
        r_dMstFundPerfFee = 0
        r_dMstFundPerfFeex = 0
        r_dMstFundPerfFeeC = 0
        r_dMstFundPerfFeeCx = 0
        r_dMstFundDistribution = 0
        r_dMCR = 0
        r_dGSTMstFundMngFee = 0
        r_dGSTMstFundTrusteeFee = 0
        r_dGSTMstFundLicensesFee = 0
        r_dGSTMstFundMngFeex = 0
        r_dGSTMstFundTrusteeFeex = 0
        r_dGSTMstFundLicensesFeex = 0
        r_dGSTMstFundPerfFee = 0
        r_dGSTMstFundPerfFeex = 0
        r_dGSTMstFundPerfFeeC = 0
        r_dGSTMstFundPerfFeeCx = 0

        ' Open-only runs skip the master lookup, leaving VarMNAV and VarMReturn at zero while the
        ' class rows are processed.
        If Not v_bOpenOnly Then
            GetMstFundValue(v_dtValueDate, v_dtLastValueDate, v_sMstFundCode)
        Else
            VarMNAV = 0
            VarMReturn = 0
        End If

        Dim DTMCFund As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        Dim DAMCFund As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
        DAMCFund.Connection = GetConnection()

        ' Loads the class rows whose base fund is the master fund; each row is processed in the
        ' loop below.
        DTMCFund = DAMCFund.GetDataByBaseFund(v_sMstFundCode, "")

        Dim i As Integer
        For i = 0 To DTMCFund.Rows.Count - 1
            If UpdUPTrnMCRNew(DTMCFund(i).qFundCode, DTMCFund(i).BaseFundCode, v_dtValueDate, v_dtLastValueDate, v_bOpenOnly, _
                              VarMstFundMngFee, VarMstFundTrusteeFee, VarMstFundLicensesFee, _
                              VarMstFundMngFeex, VarMstFundTrusteeFeex, VarMstFundLicensesFeex, _
                              VarMstFundPerfFee, VarMstFundPerfFeex, _
                              VarGSTMstFundMngFee, VarGSTMstFundTrusteeFee, VarGSTMstFundLicensesFee, _
                              VarGSTMstFundMngFeex, VarGSTMstFundTrusteeFeex, VarGSTMstFundLicensesFeex, _
                              VarGSTMstFundPerfFee, VarGSTMstFundPerfFeex, _
                              VarMstFundDistribution, _
                              VarMCRPerfFee, VarMCRPerfFeex, _
                              VarGSTMCRPerfFee, VarGSTMCRPerfFeex, _
                              VarStrOut1, VarStrOut2, VarMCR) Then
                ' Each class's amounts are added to the master totals; the MCR performance-fee
                ' figures go into the PerfFeeC and PerfFeeCx outputs.
                r_dMstFundMngFee = r_dMstFundMngFee + VarMstFundMngFee
                r_dMstFundTrusteeFee = r_dMstFundTrusteeFee + VarMstFundTrusteeFee
                r_dMstFundLicensesFee = r_dMstFundLicensesFee + VarMstFundLicensesFee
                r_dMstFundMngFeex = r_dMstFundMngFeex + VarMstFundMngFeex
                r_dMstFundTrusteeFeex = r_dMstFundTrusteeFeex + VarMstFundTrusteeFeex
                r_dMstFundLicensesFeex = r_dMstFundLicensesFeex + VarMstFundLicensesFeex
                r_dMstFundPerfFee = r_dMstFundPerfFee + VarMstFundPerfFee
                r_dMstFundPerfFeex = r_dMstFundPerfFeex + VarMstFundPerfFeex
                r_dMstFundPerfFeeC = r_dMstFundPerfFeeC + VarMCRPerfFee
                r_dMstFundPerfFeeCx = r_dMstFundPerfFeeCx + VarMCRPerfFeex

                r_dMstFundDistribution = r_dMstFundDistribution + VarMstFundDistribution

                r_dMCR = r_dMCR + VarMCR

                r_dGSTMstFundMngFee = r_dGSTMstFundMngFee + VarGSTMstFundMngFee
                r_dGSTMstFundTrusteeFee = r_dGSTMstFundTrusteeFee + VarGSTMstFundTrusteeFee
                r_dGSTMstFundLicensesFee = r_dGSTMstFundLicensesFee + VarGSTMstFundLicensesFee
                r_dGSTMstFundMngFeex = r_dGSTMstFundMngFeex + VarGSTMstFundMngFeex
                r_dGSTMstFundTrusteeFeex = r_dGSTMstFundTrusteeFeex + VarGSTMstFundTrusteeFeex
                r_dGSTMstFundLicensesFeex = r_dGSTMstFundLicensesFeex + VarGSTMstFundLicensesFeex
                r_dGSTMstFundPerfFee = r_dGSTMstFundPerfFee + VarGSTMstFundPerfFee
                r_dGSTMstFundPerfFeex = r_dGSTMstFundPerfFeex + VarGSTMstFundPerfFeex
                r_dGSTMstFundPerfFeeC = r_dGSTMstFundPerfFeeC + VarGSTMCRPerfFee
                r_dGSTMstFundPerfFeeCx = r_dGSTMstFundPerfFeeCx + VarGSTMCRPerfFeex
            Else
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Resets VarMNAV and VarMReturn, then reloads the master NAV and capital adjustments, adds to
    ''' VarTotGains according to the initial offer period, and derives VarMReturn from liability
    ''' totals plus the day's fees and taxes.
    ''' </summary>
    Private Sub GetMstFundValue(ByVal v_dtValueDate As Date, ByVal v_dtLastValueDate As Date, ByVal v_sMstFundCode As String)
        VarMNAV = 0
        VarMReturn = 0

        Dim DABo As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTBCheckTableAdapter
        Dim DTBo As New DsProGenBo.BoDORDAVIODailyTrialBalanceMstTBCheckDataTable
        DABo.Connection = GetConnection()
        Dim DTpBoAAAUPricingTrnGetMCRNAV As New DsProGenUpTableAdapters.pBoAAAUPricingTrnGetMCRNAVTableAdapter
        Dim dblSumMstLiq, dblSumLstMstLiq As Double
        Dim DRpBoAAAUPricingTrnGetMCRNAV As New DsProGenUp.pBoAAAUPricingTrnGetMCRNAVDataTable

        DTpBoAAAUPricingTrnGetMCRNAV.Connection = GetConnection()
        DRpBoAAAUPricingTrnGetMCRNAV = DTpBoAAAUPricingTrnGetMCRNAV.GetData(v_sMstFundCode, "%%", v_dtValueDate, v_dtLastValueDate, g_CompanyID)
        ' Only the first row is read. With no rows, VarMNAV stays zero, while VarMNAVB4CrCn and
        ' VarMCRCapAdj keep their earlier values.
        If DRpBoAAAUPricingTrnGetMCRNAV.Rows.Count > 0 Then
            VarMNAV = DRpBoAAAUPricingTrnGetMCRNAV(0).NAVCrCn
            VarMNAVB4CrCn = DRpBoAAAUPricingTrnGetMCRNAV(0).NAV
            VarMCRCapAdj = DRpBoAAAUPricingTrnGetMCRNAV(0).CnAdj + DRpBoAAAUPricingTrnGetMCRNAV(0).CrAdj + _
                           DRpBoAAAUPricingTrnGetMCRNAV(0).IOPCRCNFXAdj
        End If

        Dim VarEndIOPDate As Date = CType(GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", v_sMstFundCode, ""), Date)

        ' True when the value date is on or before the end of the initial offer period, or when
        ' the period being valued crosses that end. For example, with end 30 Jun, value 1 Jul and
        ' last 30 Jun take this branch, while value 2 Jul and last 1 Jul take the other.
        If (CType(v_dtValueDate, Date) > VarEndIOPDate And CType(v_dtLastValueDate, Date) <= VarEndIOPDate) Or _
           CType(v_dtValueDate, Date) <= VarEndIOPDate Then
            ' During or across the offer period, gains add the brought-forward NAV less the
            ' pre-CrCn master NAV, minus the difference between VarSMCGAV and VarClassNAVBF.
            VarTotGains = VarTotGains + VarBFNAVBF - VarMNAVB4CrCn - (VarSMCGAV - VarClassNAVBF)
        Else
            VarTotGains = VarTotGains - (VarSMCGAV - VarClassNAVBF) - VarMCRCapAdj
        End If

        ' Totals are taken for VarFundCode and then for each class row in DTMCFund, at both
        ' valuation dates.
        dblSumMstLiq = DABo.GetTotLess600000(VarValDate, VarFundCode, VarFundCurrency, g_CompanyID)
        dblSumLstMstLiq = DABo.GetTotLess600000(VarLstValDate, VarFundCode, VarFundCurrency, g_CompanyID)

        For k = 0 To DTMCFund.Rows.Count - 1
            dblSumMstLiq += CDbl(DABo.GetTotLess600000(VarValDate, DTMCFund(k).qFundCode, VarFundCurrency, g_CompanyID))
            dblSumLstMstLiq += CDbl(DABo.GetTotLess600000(VarLstValDate, DTMCFund(k).qFundCode, VarFundCurrency, g_CompanyID))
        Next

        ' Absolute values are taken after summing, so totals of opposite sign net off first.
        dblSumMstLiq = Abs(dblSumMstLiq)
        dblSumLstMstLiq = Abs(dblSumLstMstLiq)

        ' Example: liabilities of -1000 today and -800 last time become 1000 and 800; with 50 of
        ' fees and taxes, VarMReturn is 1000 + 50 - 800 = 250.
        VarMReturn = dblSumMstLiq + VarFeeAuditorFee + VarFeeBrokerageFee + VarTaxIncToday + VarTaxDefToday + VarFeeCustodianFee + VarFeeOthCharges1 + VarFeeOthCharges2 + VarFeeGSTRevCharge - dblSumLstMstLiq

    End Sub

    ''' <summary>
    ''' Hands the value date, master fund code and NAV value to the round-adjustment stored
    ''' procedure through its table adapter; nothing is returned or checked here.
    ''' </summary>
    Private Sub MCRHandleRoundingError(ByVal v_dtValueDate As Date, ByVal v_sMstFundCode As String, ByVal v_dMstNAVValue As Double)

        Dim DAMCRRoundingFix As New DsProGenUpTableAdapters.pBoAAAUPricingTrnMCRExtRoundAdjTableAdapter
        DAMCRRoundingFix.Connection = GetConnection()

        DAMCRRoundingFix.UpdateData(v_dtValueDate, v_sMstFundCode, v_dMstNAVValue)

    End Sub

End Class
End Namespace
