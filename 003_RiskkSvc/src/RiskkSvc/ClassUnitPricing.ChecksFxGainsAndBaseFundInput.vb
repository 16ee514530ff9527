' Computes the unit-pricing check figures: a trial-balance check against gross asset value, a
' balance-sheet check, a brought-forward check and a zero-check. It also loads the FX gains and
' base-fund subscription and redemption inputs those checks use. All methods share state through
' the Var* fields of the partial class. GetCheckZero reads VarFXCashFXGains, so GetFXCalc must run
' first. GetCheckTBBS adds the VarInDollar* amounts, so GetMCBaseFundInput must run before it.
' When VarUPMethod is 4, each fund in DTMCFund is added on top of the main fund's figures.
Imports System.Data.SqlClient
Imports DevExpress.Office.Utils
Imports DevExpress.Utils.Text
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports Newtonsoft.Json
Imports ValmeLor.FendarenShare
Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    ''' <summary>
    ''' Fills VarCheckTBCheck, VarCheckBSCheck and VarCheckBFTB from trial-balance totals for the
    ''' valuation date and the last valuation date. In the external pricing case it also adds to
    ''' VarCheckZero.
    ''' </summary>
    Private Sub GetCheckTBBS(ByRef r_sMesg As String, ByRef r_sErrMesg As String)
        Try
            Dim DTTot As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTBCheckTableAdapter
            Dim DTTrnTot As New DsProGenBo.BoDORDAVIODailyTrialBalanceMstTBCheckDataTable
            DTTot.Connection = GetConnection()
            Dim I As Integer
            Dim ArgAFMul As Integer = 0
            ' ArgAFMul is 0 or 1. Multiplying the tax terms by it means today's income and
            ' deferred tax count in the check only when fees are taken after tax.
            If VarUPAUMFeeAfterTax = True Then ArgAFMul = 1
            Dim sFXMethod As String
            sFXMethod = FendarenUtility.GetSetting(g_CompanyID, "ValuationPriceERateMethod") 'A=external,U=Universal formula

            ' The plain and the Rnd totals are fetched separately. The TB check and BF check use
            ' the Rnd figures, while the balance-sheet check uses the plain ones.
            VarTotLess600000ABS = DTTot.GetTotLess600000(VarValDate, VarFundCode, VarFundCurrency, g_CompanyID)
            VarTotLastLess600000ABS = DTTot.GetTotLess600000(VarLstValDate, VarFundCode, VarFundCurrency, g_CompanyID)

            VarTotLess600000ABSRnd = DTTot.GetTotLess600000Rnd(VarValDate, VarFundCurrency, g_CompanyID, VarFundCode)
            VarTotLastLess600000ABSRnd = DTTot.GetTotLess600000Rnd(VarLstValDate, VarFundCurrency, g_CompanyID, VarFundCode)

            VarTotGreaterEqual600000 = DTTot.GetGreaterEqual600000(VarValDate, VarFundCode, VarFundCurrency, g_CompanyID)

            ' Each fund's totals are added in the raw before the absolute values below. Signs are
            ' therefore dropped from the combined total, not from each fund.
            If VarUPMethod = 4 Then

                For I = 0 To DTMCFund.Rows.Count - 1
                    VarTotLess600000ABS += CDbl(DTTot.GetTotLess600000(VarValDate, DTMCFund.Item(I).qFundCode, VarFundCurrency, g_CompanyID))
                    VarTotLastLess600000ABS += CDbl(DTTot.GetTotLess600000(VarLstValDate, DTMCFund.Item(I).qFundCode, VarFundCurrency, g_CompanyID))
                    VarTotLess600000ABSRnd += CDbl(DTTot.GetTotLess600000Rnd(VarValDate, VarFundCurrency, g_CompanyID, DTMCFund.Item(I).qFundCode))
                    VarTotLastLess600000ABSRnd += CDbl(DTTot.GetTotLess600000Rnd(VarLstValDate, VarFundCurrency, g_CompanyID, DTMCFund.Item(I).qFundCode))

                    VarTotGreaterEqual600000 += CDbl(DTTot.GetGreaterEqual600000(VarValDate, DTMCFund.Item(I).qFundCode, VarFundCurrency, g_CompanyID))
                Next I
            End If

            ' Absolute values are taken after all funds are summed. For example, -1000 from the
            ' main fund plus 200 from another fund gives -800, which becomes 800.
            VarTotLess600000ABS = Math.Abs(VarTotLess600000ABS)
            VarTotLastLess600000ABS = Math.Abs(VarTotLastLess600000ABS)
            VarTotLess600000ABSRnd = Math.Abs(VarTotLess600000ABSRnd)
            VarTotLastLess600000ABSRnd = Math.Abs(VarTotLastLess600000ABSRnd)
            VarTotGreaterEqual600000 = Math.Abs(VarTotGreaterEqual600000)

            ' Adds back to the rounded total all charges and tax deducted from GAV, plus the day's
            ' subscriptions and redemptions. The distribution fee is left out when
            ' VarSetUnitCreationMethod is "C". Performance fees count only when
            ' VarUPPerFeeInAUMFeeCalc is set, and the C-suffixed performance fee only for method
            ' "A". This figure is not rounded.
            VarCheckTBCheck = VarTotLess600000ABSRnd - VarGAV + _
                    ((VarTaxIncToday * ArgAFMul) + (VarTaxDefToday * ArgAFMul) + VarFeeCustodianFee + VarFeeBrokerageFee + VarFeeAuditorFee +
                    VarFeeOthCharges1 + VarFeeOthCharges2 +
                    VarFeeGSTRevCharge + VarFeeGSTCustodianFee + VarFeeGSTBrokerageFee + VarFeeGSTAuditorFee +
                    VarFeeGSTOthCharges1 + VarFeeGSTOthCharges2) + (VarInDollarCreated + VarInDollarReInvest + VarInDollarRedeem + VarInDollarBonus + VarInDollarEqualCredit + VarInDollarContRedeem) +
                    CDbl(IIf(VarSetUnitCreationMethod = "C", 0, VarFeeDistribution)) +
                    IIf(VarUPPerFeeInAUMFeeCalc = True, VarFeePerfFee + VarFeeGSTPerfFee + IIf(VarSetUnitCreationMethod = "A", VarFeePerfFeeC + VarFeeGSTPerfFeeC, 0), 0)

            ' Rounds half away from zero to 2 places. For example, a difference of 0.125 becomes
            ' 0.13, and -0.125 becomes -0.13.
            VarCheckBSCheck = Math.Round(VarTotLess600000ABS - VarTotGreaterEqual600000, 2, MidpointRounding.AwayFromZero)

            VarCheckBFTB = Math.Round(VarTotLastLess600000ABSRnd - VarBFNAVBF, 2, MidpointRounding.AwayFromZero)

            ' The external case replaces the TB and BF checks computed above. Its totals are the
            ' main fund only, taken without absolute value and with base market value added.
            If VarExtFlag = 1 Then 'UPExt
                Dim DblYestBaseMV As Double = 0.0
                Dim DblLastTot600 As Double = DTTot.GetTotLess600000(VarValDate, VarFundCode, VarFundCurrency, g_CompanyID)
                Dim DblLastYestTot600 As Double = DTTot.GetTotLess600000(VarLstValDate, VarFundCode, VarFundCurrency, g_CompanyID)

                Dim dblTotCNR As Double = VarInDollarCreated + VarInDollarReInvest + VarInDollarRedeem + VarInDollarBonus + VarInDollarEqualCredit + VarInDollarContRedeem
                Dim DTUPExt As New DsProGenUpTableAdapters.BoAAAUPricingTrnExtTableAdapter
                Dim DTUPTrnExt As New DsProGenUp.BoAAAUPricingTrnExtDataTable
                DTUPExt.Connection = GetConnection()
                ' Yesterday's base market value comes from the first row for the last valuation
                ' date. It stays 0 if there is no row.
                DTUPTrnExt = DTUPExt.GetDataByDateNFund(VarLstValDate, VarFundCode)
                If DTUPTrnExt.Rows.Count > 0 Then
                    DblYestBaseMV = Convert.ToDouble(DTUPTrnExt.Item(0).BaseMV)
                    ' When the last valuation date equals the valuation date, yesterday's value is
                    ' treated as 0 so it is not counted twice.
                    DblYestBaseMV = IIf(VarLstValDate = VarValDate, 0, DblYestBaseMV)
                End If

                ' Unlike the main TB check, this sum leaves out the GST reverse charge,
                ' subscriptions and redemptions, the distribution fee and performance fees.
                VarCheckTBCheck = DblLastTot600 + VarBaseMV - VarGAV +
                                  ((VarTaxIncToday * ArgAFMul) + (VarTaxDefToday * ArgAFMul) + VarFeeCustodianFee + VarFeeBrokerageFee + VarFeeAuditorFee +
                                  VarFeeOthCharges1 + VarFeeOthCharges2 +
                                  VarFeeGSTCustodianFee + VarFeeGSTBrokerageFee + VarFeeGSTAuditorFee +
                                  VarFeeGSTOthCharges1 + VarFeeGSTOthCharges2)

                VarCheckBFTB = Math.Round(DblLastYestTot600 + DblYestBaseMV - VarBFNAVBF, 2, MidpointRounding.AwayFromZero)

                ' Adds to whatever VarCheckZero already holds: the day's change in base market
                ' value less the net subscriptions and redemptions. For example, 5000 today, 4000
                ' yesterday and 600 net subscribed adds 400.
                VarCheckZero = VarCheckZero + VarBaseMV - DblYestBaseMV - dblTotCNR
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Fills the four VarFX*FXGains fields from the cash FX gains procedure for the main fund.
    ''' Under method 4 it adds each fund in DTMCFund.
    ''' </summary>
    Private Sub GetFXCalc()
        Try
            Dim DTTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            DTTrn.Connection = GetConnection()
            Dim DTSettle As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
            DTSettle.Connection = GetConnection()
            Dim DTFXGains As New DsProGenUpTableAdapters.sp_GenerateCshFXGainsTableAdapter
            DTFXGains.Connection = GetConnection()
            Dim DTTrnGain As DsProGenUp.sp_GenerateCshFXGainsDataTable
            ' For the main fund both currency arguments are the fund currency.
            DTTrnGain = DTFXGains.GetData(VarValDate, VarLstValDate, VarFundCode, g_CompanyID, VarFundCurrency, VarFundCurrency)
            ' No row zeroes all four fields, so figures from an earlier run do not carry over.
            If DTTrnGain.Rows.Count = 0 Then
                VarFXDivFXGains = 0.0
                VarFXDebFXGains = 0.0
                VarFXCredFXGains = 0.0
                VarFXCashFXGains = 0.0
            Else
                VarFXDivFXGains = DTTrnGain.Item(0).TodayCF
                VarFXDebFXGains = DTTrnGain.Item(0).YesterdayCF
                ' Credit gains are the net cash FX gain plus the day's cash-flow change. For
                ' example, 10 + (50 - 30) gives 30.
                VarFXCredFXGains = (DTTrnGain.Item(0).CshFXNGain + (DTTrnGain.Item(0).TodayCF - DTTrnGain.Item(0).YesterdayCF))
                VarFXCashFXGains = DTTrnGain.Item(0).CshFXNGain
            End If

            If VarUPMethod = 4 Then
                For I = 0 To DTMCFund.Rows.Count - 1
                    DTTrnGain = DTFXGains.GetData(VarValDate, VarLstValDate, DTMCFund.Item(I).qFundCode, g_CompanyID, GetFundCurrency(DTMCFund.Item(I).qFundCode), VarFundCurrency)
                    ' Another fund's figures are added only when exactly one row comes back. The
                    ' main fund above uses the first row whenever any row exists.
                    If DTTrnGain.Rows.Count = 1 Then
                        VarFXDivFXGains += DTTrnGain.Item(0).TodayCF
                        VarFXDebFXGains += DTTrnGain.Item(0).YesterdayCF
                        VarFXCredFXGains += (DTTrnGain.Item(0).CshFXNGain + (DTTrnGain.Item(0).TodayCF - DTTrnGain.Item(0).YesterdayCF))
                        VarFXCashFXGains += DTTrnGain.Item(0).CshFXNGain
                    End If
                Next I
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns the net of cash FX gains, the day's change in transaction P&amp;L and unrealised
    ''' gains, and brought-forward NAV minus GAV. It also sets VarTranPnL and VarUnrealisedGains to
    ''' today's levels.
    ''' </summary>
    Private Function GetCheckZero() As Double
        Dim DTTot As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTableAdapter
        DTTot.Connection = GetConnection()
        Dim DTJV As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        DTJV.Connection = GetConnection()
        VarTranPnL = DTTot.GetTranPnL(VarFundCode, VarValDate)
        VarUnrealisedGains = DTTot.GetUnrealisedGains(VarFundCode, VarValDate)
        ' The change is negated. For example, a balance of 500 today and 300 at the last valuation
        ' gives -200.
        VarCheckTranPnL = (-1 * (CDbl(DTTot.GetTranPnL(VarFundCode, VarValDate)) - CDbl(DTTot.GetTranPnL(VarFundCode, VarLstValDate))))
        VarCheckUnrealisedGains = (-1 * (CDbl(DTTot.GetUnrealisedGains(VarFundCode, VarValDate)) - CDbl(DTTot.GetUnrealisedGains(VarFundCode, VarLstValDate))))
        If VarUPMethod = 4 Then
            Dim wFxBase As Double
            Dim wFxFund As Double
            For I = 0 To DTMCFund.Rows.Count - 1

                ' Today's figures for another fund are divided by today's rate, and last-date
                ' figures by the last-date rate. Each fund's currency is converted into the main
                ' fund currency.
                wFxBase = GetExchgRate(VarValDate, VarFundCurrency, GetFundCurrency(DTMCFund.Item(I).qFundCode), 1, "V", 3, "", "", GetFundFxSource(DTMCFund.Item(I).qFundCode))
                wFxFund = GetExchgRate(VarLstValDate, VarFundCurrency, GetFundCurrency(DTMCFund.Item(I).qFundCode), 1, "V", 3, "", "", GetFundFxSource(DTMCFund.Item(I).qFundCode))

                ' A zero rate stops the run with an error rather than dividing by zero, which
                ' would give an infinite value.
                If wFxBase = 0.0 Then
                    Throw New Exception("Exchange Rate not available on " & VarValDate.ToString("dd-MMM-yyyy") & " for " & GetFundCurrency(DTMCFund.Item(I).qFundCode) + " " & VarFundCurrency)
                End If
                If wFxFund = 0.0 Then
                    Throw New Exception("Exchange Rate not available on " & VarLstValDate.ToString("dd-MMM-yyyy") & " for " & GetFundCurrency(DTMCFund.Item(I).qFundCode) + " " & VarFundCurrency)
                End If
                ' Each side is converted and rounded to 2 places half away from zero before
                ' differencing. The result therefore matches rounded posted amounts rather than an
                ' exact conversion.
                VarCheckTranPnL += (-1 * (Math.Round((CDbl(DTTot.GetTranPnL(DTMCFund.Item(I).qFundCode, VarValDate)) / wFxBase), 2, MidpointRounding.AwayFromZero) - Math.Round((CDbl(DTTot.GetTranPnL(DTMCFund.Item(I).qFundCode, VarLstValDate)) / wFxFund), 2, MidpointRounding.AwayFromZero)))
                VarCheckUnrealisedGains += (-1 * (Math.Round((CDbl(DTTot.GetUnrealisedGains(DTMCFund.Item(I).qFundCode, VarValDate)) / wFxBase), 2, MidpointRounding.AwayFromZero) - Math.Round((CDbl(DTTot.GetUnrealisedGains(DTMCFund.Item(I).qFundCode, VarLstValDate)) / wFxFund), 2, MidpointRounding.AwayFromZero)))

                VarTranPnL += Math.Round((CDbl(DTTot.GetTranPnL(DTMCFund.Item(I).qFundCode, VarValDate)) / wFxBase), 2, MidpointRounding.AwayFromZero)
                VarUnrealisedGains += Math.Round((CDbl(DTTot.GetUnrealisedGains(DTMCFund.Item(I).qFundCode, VarValDate)) / wFxBase), 2, MidpointRounding.AwayFromZero)

            Next I
        End If

        ' VarFXCashFXGains is read here and is set only by GetFXCalc.
        GetCheckZero = VarFXCashFXGains + VarCheckTranPnL + VarCheckUnrealisedGains + VarBFNAVBF - VarGAV

    End Function
    Private Sub GetUPricingInput()
    End Sub
    ''' <summary>
    ''' Loads the day's base-fund dollar amounts, and the units as well when v_bNew is True, into
    ''' the VarIn* fields.
    ''' </summary>
    Private Sub GetMCBaseFundInput(ByVal v_bNew As Boolean)
        Dim DTBaseFund As New DsProGenUpTableAdapters.spGetBaseFundInputTableAdapter
        Dim DTBaseFundTrn As New DsProGenUp.spGetBaseFundInputDataTable
        DTBaseFund.Connection = GetConnection()
        DTBaseFundTrn = DTBaseFund.GetData(VarFundCode, VarValDate)
        ' Every input and flag is reset first. Anything not supplied below is 0 or False,
        ' including the reinvest, bonus, equalisation and continuous-redemption amounts.
        VarInUnitsCreated = 0
        VarInUnitsReInvest = 0
        VarInUnitsRedeem = 0
        VarInUnitsBonus = 0
        VarInUnitsEqualCredit = 0
        VarInUnitsContRedeem = 0
        VarInFlagUnitsBonus = False
        VarInFlagUnitOnly = False
        VarInFlagRedeemUnitOnly = False
        VarInDollarCreated = 0
        VarInDollarReInvest = 0
        VarInDollarRedeem = 0
        VarInDollarBonus = 0
        VarInDollarEqualCredit = 0
        VarInDollarContRedeem = 0
        ' Values are taken only when exactly one row comes back. Zero rows or several rows leave
        ' everything reset.
        If DTBaseFundTrn.Rows.Count = 1 Then
            With DTBaseFundTrn.Item(0)
                ' A negative amount is stored as a redemption and keeps its sign. For example,
                ' -2500 sets VarInDollarRedeem to -2500 and leaves VarInDollarCreated at 0.
                If .DollarCreated >= 0 Then
                    VarInDollarCreated = .DollarCreated
                Else
                    VarInDollarRedeem = .DollarCreated
                End If
                ' When v_bNew is False the unit fields stay at 0 and only dollar amounts are
                ' loaded.
                If v_bNew = True Then
                    If .UnitsCreated >= 0 Then
                        VarInUnitsCreated = .UnitsCreated
                    Else
                        VarInUnitsRedeem = .UnitsCreated
                    End If
                End If
            End With
        End If

    End Sub

    Private Function GetOthExp() As Boolean
        GetOthExp = False
        GetOthExp = True
    End Function

End Class
End Namespace
