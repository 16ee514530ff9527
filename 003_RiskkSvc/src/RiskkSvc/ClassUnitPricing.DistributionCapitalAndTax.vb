' Computes a fund's distribution, capital-movement and tax figures for one valuation date of a
' unit pricing run. GetDistribution, GetDistAmount, GetProfitMovementCheck and GenGainTax each
' read figures through a table adapter and return a single number. CalcCapital reads the day's
' input transactions, fills in whichever of units or dollars is missing at a price that depends on
' the creation method, rewrites the final input rows for VarValDate, and leaves the day's totals
' in the shared VarIn* fields. CalcTax sends fund, dates, tax settings and override amounts to a
' stored procedure and keeps its rounded results in the VarTax* fields. The prices, rounding
' settings and overrides must be set before CalcCapital or CalcTax runs.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Web

Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    ' val date
    ''' <summary>
    ''' This is the price that methods A and C convert at, after rounding it to VarSetPubPriceRnding
    ''' decimals.
    ''' </summary>
    Dim VarBFValPriceBF As Double


    ' setup & profile
    Dim VarSetTaxRate As Double
    ''' <summary>
    ''' Passed to the tax procedure in CalcTax as the calculation method, together with
    ''' VarSetTaxRate.
    ''' </summary>
    Dim VarSetTaxCalcMethod As String
    ''' <summary>
    ''' Used as the digits argument of Math.Round in methods A and C, so it must be from 0 to 15 or
    ''' Math.Round throws.
    ''' </summary>
    Dim VarSetPubPriceRnding As Integer

    ''' <summary>
    ''' The price that methods B and D convert at. Unlike VarBFValPriceBF, it is used without any
    ''' further rounding.
    ''' </summary>
    Dim VarPrPriceTest As Double

    ''' <summary>
    ''' These four are outputs of CalcTax. Each is cleared at its start and then set from the
    ''' procedure's first row, rounded to 2 decimals.
    ''' </summary>
    Dim VarTaxAllowExp As Double
    Dim VarTaxGrossIncomeChrg As Double
    Dim VarTaxAggregrateGrossInc As Double
    Dim VarTaxTaxableIncome As Double
    ''' <summary>
    ''' Override amounts that CalcTax hands to the tax procedure. They must be set before CalcTax is
    ''' called, because CalcTax does not reset them.
    ''' </summary>
    Dim VarOvrTaxIncToday As Double
    Dim VarOvrTaxDefToday As Double

    ''' <summary>
    ''' Returns the distribution for TDate, net of every fee, tax and GST amount passed in, rounded
    ''' to 2 decimals away from zero. A nonzero override skips the database and all deductions. Both
    ''' 300 and -300 return -300, so an override always comes back as a negative value, while the
    ''' computed path keeps whatever sign the subtraction gives.
    ''' </summary>
    Private Function GetDistribution(ByVal v_sFundCode As String, ByVal TDate As Date, ByVal YDate As Date, ByVal v_dAuditorFee As Double, ByVal v_dBrokerageFee As Double, ByVal v_dCustodianFee As Double, ByVal v_dManagementFee As Double, ByVal v_dManagementRebate As Double, ByVal v_dTaxDef As Double, ByVal v_dTaxInc As Double, ByVal v_dTrusteeFee As Double, ByVal v_dOvrDistribution As Double, ByVal v_dOthCharges1 As Double, ByVal v_dOthCharges2 As Double, ByVal v_dLicensesFee As Double, ByVal v_dGstAmt As Double, ByVal v_dGSTMngFee As Double, ByVal v_dGSTTrusteeFee As Double, ByVal v_dGSTAuditorFee As Double, ByVal v_dGSTBrokerageFee As Double, ByVal v_dGSTCustodianFee As Double, ByVal v_dGSTOthCharges1 As Double, ByVal v_dGSTOthCharges2 As Double, ByVal v_dGSTLicensesFee As Double) As Double
        Try
            If v_dOvrDistribution <> 0 Then
                Return -Math.Abs(v_dOvrDistribution)
            End If
            ' The adapter gets a fresh connection from FendarenCommon on each call. No connection
            ' is shared between these methods.
            Dim taPricingTrn As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter() With {.Connection = FendarenCommon.GetConnection()}
            ' Every deduction parameter is subtracted as passed, so a negative fee raises the
            ' result. Only the final difference is rounded, and no deduction is rounded on its
            ' own.
            Return Math.Round(Convert.ToDouble(taPricingTrn.GetDistribution(v_sFundCode, TDate, YDate).Value) - v_dAuditorFee - v_dBrokerageFee - v_dCustodianFee - v_dManagementFee - v_dManagementRebate - v_dTaxDef - v_dTaxInc - v_dTrusteeFee - v_dOthCharges1 - v_dOthCharges2 - v_dLicensesFee - v_dGstAmt - v_dGSTMngFee - v_dGSTTrusteeFee - v_dGSTAuditorFee - v_dGSTBrokerageFee - v_dGSTCustodianFee - v_dGSTOthCharges1 - v_dGSTOthCharges2 - v_dGSTLicensesFee, 2, MidpointRounding.AwayFromZero)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw distribution from the GetDistribution840000 query for the two dates. Unlike
    ''' GetDistribution it applies no override, no deductions and no rounding.
    ''' </summary>
    Private Function GetDistAmount(ByVal v_sFundCode As String, ByVal v_TDate As Date, ByVal v_YDate As Date) As Double
        Dim taPricingTrn As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter() With {.Connection = FendarenCommon.GetConnection()}
        Return Convert.ToDouble(taPricingTrn.GetDistribution840000(v_sFundCode, v_TDate, v_YDate).Value)
    End Function

    ''' <summary>
    ''' Returns the per-unit profit movement between the last and the current valuation date, or 0
    ''' when the procedure returns no rows.
    ''' </summary>
    Private Function GetProfitMovementCheck(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As Double
        Try
            Dim taProfitMovement As New DsProGenUpTableAdapters.sp_UPProfitMovementCheckTableAdapter() With {.Connection = FendarenCommon.GetConnection()}
            ' The procedure takes the valuation date, then the last valuation date, then the fund
            ' code. This order differs from the order of this method's parameters.
            Dim dtProfitMovement As DsProGenUp.sp_UPProfitMovementCheckDataTable = taProfitMovement.GetData(v_dtValDate, v_dtLstValDate, v_sFundCode)
            If dtProfitMovement.Rows.Count <= 0 Then
                Return 0
            End If
            ' Only the first row is read. Any further rows are ignored.
            Return Convert.ToDouble(dtProfitMovement(0).ProfitMovPerUnit)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds the final input rows for VarValDate and returns True when they are saved. Exceptions
    ''' propagate to the caller. The two flags act only under methods B and D: ov_bDisReInv leaves
    ''' reinvestment figures as read, and ov_bDisOthers does the same for every other figure.
    ''' </summary>
    Private Function CalcCapital(Optional ByVal ov_bDisReInv As Boolean = False, Optional ByVal ov_bDisOthers As Boolean = False) As Boolean
        Dim bResult As Boolean = False
        Dim taInput As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        Dim dtInput As New DsProGenUp.BoAAAUPricingInputTrnDataTable
        taInput.Connection = FendarenCommon.GetConnection()
        ' Rewrites the shared setting itself, so later readers see "False" instead of "0". Only
        ' the exact string "True" selects the last valuation date below.
        If VarUPInputTm1CrMthdA = "0" Then
            VarUPInputTm1CrMthdA = "False"
        End If
        ' Input rows come from VarLstValDate only when VarUPInputTm1CrMthdA is exactly "True" and
        ' the trimmed creation method is "A". Every other combination reads VarValDate. The
        ' converted rows are always filed under VarValDate.
        dtInput = taInput.GetDataByFundByDate(CDate(IIf(VarUPInputTm1CrMthdA = "True" And Trim(VarSetUnitCreationMethod) = "A", VarLstValDate, VarValDate)), VarFundCode)
        ' With no input rows the loop does not run. The totals stay zero, the old final rows are
        ' still deleted and nothing new is saved.
        Dim iLastRow As Integer = dtInput.Rows.Count - 1
        Dim i As Integer
        Dim taFinal As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnFinalTableAdapter
        Dim dtFinal As New DsProGenUp.BoAAAUPricingInputTrnFinalDataTable
        taFinal.Connection = FendarenCommon.GetConnection()
        ' Existing final rows for this fund and date are deleted first, so a rerun replaces them
        ' instead of adding duplicates. The delete is issued here at once, not with the Update at
        ' the end.
        taFinal.DeleteByFundCodeNDate(VarValDate, VarFundCode)
        ' These shared fields are cleared, then serve as per-row scratch values in the loop, and
        ' finally hold the day's totals.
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
        Dim rowFinal As DsProGenUp.BoAAAUPricingInputTrnFinalRow
        ' Local sums are needed because each loop pass overwrites the VarIn* fields with that
        ' row's values.
        Dim dTotUnitsCreated As Double = 0
        Dim dTotUnitsReInvest As Double = 0
        Dim dTotUnitsRedeem As Double = 0
        Dim dTotUnitsBonus As Double = 0
        Dim dTotUnitsEqualCredit As Double = 0
        Dim dTotUnitsContRedeem As Double = 0
        Dim dTotDollarCreated As Double = 0
        Dim dTotDollarReInvest As Double = 0
        Dim dTotDollarRedeem As Double = 0
        Dim dTotDollarBonus As Double = 0
        Dim dTotDollarEqualCredit As Double = 0
        Dim dTotDollarContRedeem As Double = 0
        ' The stored method code is trimmed here for the Select below. The input date choice above
        ' compares the trimmed value too.
        VarSetUnitCreationMethod = Trim(VarSetUnitCreationMethod)
        For i = 0 To iLastRow
            Dim dtSettleDate As Date
            With dtInput(i)
                ' The two redemption figures, unit and dollar, for both redeem and continued
                ' redeem are sign-flipped as they are read. A stored 100 becomes -100, and the
                ' final rows and totals carry the flipped sign.
                VarInUnitsCreated = Convert.ToDouble(.UnitsCreated)
                VarInUnitsReInvest = Convert.ToDouble(.UnitsReInvest)
                VarInUnitsRedeem = Convert.ToDouble(-.UnitsRedeem)
                VarInUnitsBonus = Convert.ToDouble(.UnitsBonus)
                VarInUnitsEqualCredit = Convert.ToDouble(.EqualCreditUnit)
                VarInUnitsContRedeem = Convert.ToDouble(-.ContRedeemUnit)
                VarInFlagUnitsBonus = .FlagUnitBonus
                VarInFlagUnitOnly = .FlagUnitOnly
                VarInFlagRedeemUnitOnly = .FlagRedeemUnitOnly
                VarInDollarCreated = Convert.ToDouble(.DollarCreated)
                VarInDollarReInvest = Convert.ToDouble(.DollarReinvest)
                VarInDollarRedeem = Convert.ToDouble(-.DollarRedeem)
                VarInDollarBonus = Convert.ToDouble(.DollarBonus)
                VarInDollarEqualCredit = Convert.ToDouble(.EqualCreditAmt)
                VarInDollarContRedeem = Convert.ToDouble(-.ContRedeemAmt)
                dtSettleDate = .SettleDate
            End With

            ' A method code other than A, B, C or D matches no case. The row is then saved with
            ' its values exactly as read, apart from the sign flips above.
            Select Case VarSetUnitCreationMethod
                Case "A"
                    ' When units and dollars are both nonzero, the row is kept as entered. When
                    ' units are zero, they are derived from dollars. Otherwise dollars are derived
                    ' from units. For example, 1000 dollars at price 1.23456 rounded to 4 places
                    ' (1.2346) gives 809.9789 units, which becomes 809.98 when VarUPUICRndDecimal
                    ' is 2.
                    If Not (VarInUnitsCreated <> 0 And VarInDollarCreated <> 0) Then
                        If VarInUnitsCreated = 0 Then
                            VarInUnitsCreated = Math.Round(VarInDollarCreated / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            ' Zero dollars with a zero rounded price gives 0/0, which is NaN. The
                            ' value is reset to 0 here so that CDec below never receives NaN.
                            If Double.IsNaN(VarInUnitsCreated) Then
                                VarInUnitsCreated = 0
                            End If
                        ElseIf Not VarInFlagUnitOnly Then
                            VarInDollarCreated = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsCreated)
                        End If
                    End If
                    If Not (VarInUnitsReInvest <> 0 And VarInDollarReInvest <> 0) Then
                        If VarInUnitsReInvest = 0 Then
                            VarInUnitsReInvest = Math.Round(VarInDollarReInvest / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsReInvest) Then
                                VarInUnitsReInvest = 0
                            End If
                        Else
                            VarInDollarReInvest = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsReInvest)
                        End If
                    End If
                    If Not (VarInUnitsRedeem <> 0 And VarInDollarRedeem <> 0) Then
                        If VarInUnitsRedeem = 0 Then
                            VarInUnitsRedeem = Math.Round(VarInDollarRedeem / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsRedeem) Then
                                VarInUnitsRedeem = 0
                            End If
                        ElseIf Not VarInFlagRedeemUnitOnly Then
                            VarInDollarRedeem = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsRedeem)
                        End If
                    End If
                    If Not (VarInUnitsBonus <> 0 And VarInDollarBonus <> 0) Then
                        If VarInUnitsBonus = 0 Then
                            VarInUnitsBonus = Math.Round(VarInDollarBonus / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsBonus) Then
                                VarInUnitsBonus = 0
                            End If
                        ElseIf Not VarInFlagUnitsBonus Then
                            VarInDollarBonus = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsBonus)
                        End If
                    End If
                    If Not (VarInUnitsEqualCredit <> 0 And VarInDollarEqualCredit <> 0) Then
                        If VarInUnitsEqualCredit = 0 Then
                            VarInUnitsEqualCredit = Math.Round(VarInDollarEqualCredit / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsEqualCredit) Then
                                VarInUnitsEqualCredit = 0
                            End If
                        Else
                            VarInDollarEqualCredit = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsEqualCredit)
                        End If
                    End If
                    If Not (VarInUnitsContRedeem <> 0 And VarInDollarContRedeem <> 0) Then
                        If VarInUnitsContRedeem = 0 Then
                            VarInUnitsContRedeem = Math.Round(VarInDollarContRedeem / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsContRedeem) Then
                                VarInUnitsContRedeem = 0
                            End If
                        Else
                            VarInDollarContRedeem = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsContRedeem)
                        End If
                    End If

                ' Converts at VarPrPriceTest as it stands, with no VarSetPubPriceRnding rounding.
                ' Each block runs only when its exclusion flag is off. Skipped figures still go
                ' into the totals and the final row unchanged.
                Case "B", "D"
                    If Not ov_bDisOthers Then
                        If Not (VarInUnitsCreated <> 0 And VarInDollarCreated <> 0) Then
                            If VarInUnitsCreated = 0 Then
                                ' A zero VarPrPriceTest with zero dollars gives NaN, which is
                                ' reset to 0. The rounding to VarUPUICRndDecimal is the same as in
                                ' method A.
                                VarInUnitsCreated = Math.Round(VarInDollarCreated / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsCreated) Then
                                    VarInUnitsCreated = 0
                                End If
                            ElseIf Not VarInFlagUnitOnly Then
                                VarInDollarCreated = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsCreated)
                            End If
                        End If
                    End If
                    ' Only reinvestment is governed by ov_bDisReInv. Every other figure in this
                    ' case depends on ov_bDisOthers alone.
                    If Not ov_bDisReInv Then
                        If Not (VarInUnitsReInvest <> 0 And VarInDollarReInvest <> 0) Then
                            If VarInUnitsReInvest = 0 Then
                                VarInUnitsReInvest = Math.Round(VarInDollarReInvest / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsReInvest) Then
                                    VarInUnitsReInvest = 0
                                End If
                            Else
                                VarInDollarReInvest = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsReInvest)
                            End If
                        End If
                    End If
                    ' A single ov_bDisOthers check covers redemption, bonus, equal credit and
                    ' continued redemption together.
                    If Not ov_bDisOthers Then
                        If Not (VarInUnitsRedeem <> 0 And VarInDollarRedeem <> 0) Then
                            If VarInUnitsRedeem = 0 Then
                                VarInUnitsRedeem = Math.Round(VarInDollarRedeem / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsRedeem) Then
                                    VarInUnitsRedeem = 0
                                End If
                            ElseIf Not VarInFlagRedeemUnitOnly Then
                                VarInDollarRedeem = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsRedeem)
                            End If
                        End If
                        If Not (VarInUnitsBonus <> 0 And VarInDollarBonus <> 0) Then
                            If VarInUnitsBonus = 0 Then
                                VarInUnitsBonus = Math.Round(VarInDollarBonus / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsBonus) Then
                                    VarInUnitsBonus = 0
                                End If
                            ElseIf Not VarInFlagUnitsBonus Then
                                VarInDollarBonus = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsBonus)
                            End If
                        End If
                        If Not (VarInUnitsEqualCredit <> 0 And VarInDollarEqualCredit <> 0) Then
                            If VarInUnitsEqualCredit = 0 Then
                                VarInUnitsEqualCredit = Math.Round(VarInDollarEqualCredit / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsEqualCredit) Then
                                    VarInUnitsEqualCredit = 0
                                End If
                            Else
                                VarInDollarEqualCredit = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsEqualCredit)
                            End If
                        End If
                        If Not (VarInUnitsContRedeem <> 0 And VarInDollarContRedeem <> 0) Then
                            If VarInUnitsContRedeem = 0 Then
                                VarInUnitsContRedeem = Math.Round(VarInDollarContRedeem / VarPrPriceTest, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                                If Double.IsNaN(VarInUnitsContRedeem) Then
                                    VarInUnitsContRedeem = 0
                                End If
                            Else
                                VarInDollarContRedeem = ClassCommonLib.RndMoney(VarPrPriceTest * VarInUnitsContRedeem)
                            End If
                        End If
                    End If

                ' Method C repeats method A's conversions exactly. Both use the rounded
                ' VarBFValPriceBF and the same unit-only flags, and neither looks at the exclusion
                ' parameters.
                Case "C"
                    If Not (VarInUnitsCreated <> 0 And VarInDollarCreated <> 0) Then
                        If VarInUnitsCreated = 0 Then
                            VarInUnitsCreated = Math.Round(VarInDollarCreated / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsCreated) Then
                                VarInUnitsCreated = 0
                            End If
                        ElseIf Not VarInFlagUnitOnly Then
                            VarInDollarCreated = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsCreated)
                        End If
                    End If
                    If Not (VarInUnitsReInvest <> 0 And VarInDollarReInvest <> 0) Then
                        If VarInUnitsReInvest = 0 Then
                            VarInUnitsReInvest = Math.Round(VarInDollarReInvest / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsReInvest) Then
                                VarInUnitsReInvest = 0
                            End If
                        Else
                            VarInDollarReInvest = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsReInvest)
                        End If
                    End If
                    If Not (VarInUnitsRedeem <> 0 And VarInDollarRedeem <> 0) Then
                        If VarInUnitsRedeem = 0 Then
                            VarInUnitsRedeem = Math.Round(VarInDollarRedeem / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsRedeem) Then
                                VarInUnitsRedeem = 0
                            End If
                        ElseIf Not VarInFlagRedeemUnitOnly Then
                            VarInDollarRedeem = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsRedeem)
                        End If
                    End If
                    If Not (VarInUnitsBonus <> 0 And VarInDollarBonus <> 0) Then
                        If VarInUnitsBonus = 0 Then
                            VarInUnitsBonus = Math.Round(VarInDollarBonus / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsBonus) Then
                                VarInUnitsBonus = 0
                            End If
                        ElseIf Not VarInFlagUnitsBonus Then
                            VarInDollarBonus = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsBonus)
                        End If
                    End If
                    If Not (VarInUnitsEqualCredit <> 0 And VarInDollarEqualCredit <> 0) Then
                        If VarInUnitsEqualCredit = 0 Then
                            VarInUnitsEqualCredit = Math.Round(VarInDollarEqualCredit / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsEqualCredit) Then
                                VarInUnitsEqualCredit = 0
                            End If
                        Else
                            VarInDollarEqualCredit = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsEqualCredit)
                        End If
                    End If
                    If Not (VarInUnitsContRedeem <> 0 And VarInDollarContRedeem <> 0) Then
                        If VarInUnitsContRedeem = 0 Then
                            VarInUnitsContRedeem = Math.Round(VarInDollarContRedeem / Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero), VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                            If Double.IsNaN(VarInUnitsContRedeem) Then
                                VarInUnitsContRedeem = 0
                            End If
                        Else
                            VarInDollarContRedeem = ClassCommonLib.RndMoney(Math.Round(VarBFValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero) * VarInUnitsContRedeem)
                        End If
                    End If
            End Select

            ' Figures are added to the totals after conversion, so the totals contain derived
            ' units and dollars, not just the stored ones.
            dTotUnitsCreated += VarInUnitsCreated
            dTotUnitsReInvest += VarInUnitsReInvest
            dTotUnitsRedeem += VarInUnitsRedeem
            dTotUnitsBonus += VarInUnitsBonus
            dTotUnitsEqualCredit += VarInUnitsEqualCredit
            dTotUnitsContRedeem += VarInUnitsContRedeem
            dTotDollarCreated += VarInDollarCreated
            dTotDollarReInvest += VarInDollarReInvest
            dTotDollarRedeem += VarInDollarRedeem
            dTotDollarBonus += VarInDollarBonus
            dTotDollarEqualCredit += VarInDollarEqualCredit
            dTotDollarContRedeem += VarInDollarContRedeem

            ' One final row is produced for each input row. It is filed under VarValDate and
            ' VarFundCode even when the input came from VarLstValDate, and it keeps the input
            ' row's settle date.
            rowFinal = dtFinal.NewBoAAAUPricingInputTrnFinalRow()
            rowFinal.qValDate = VarValDate
            rowFinal.qFundCode = VarFundCode
            rowFinal.SettleDate = dtSettleDate
            ' The doubles are stored as Decimal. The NaN resets above ensure 0/0 cases arrive here
            ' as 0.
            rowFinal.UnitsCreated = CDec(VarInUnitsCreated)
            rowFinal.UnitsReInvest = CDec(VarInUnitsReInvest)
            rowFinal.UnitsRedeem = CDec(VarInUnitsRedeem)
            rowFinal.UnitsBonus = CDec(VarInUnitsBonus)
            rowFinal.DollarCreated = CDec(VarInDollarCreated)
            rowFinal.DollarReinvest = CDec(VarInDollarReInvest)
            rowFinal.DollarRedeem = CDec(VarInDollarRedeem)
            rowFinal.DollarBonus = CDec(VarInDollarBonus)
            rowFinal.EqualCreditUnit = CDec(VarInUnitsEqualCredit)
            rowFinal.EqualCreditAmt = CDec(VarInDollarEqualCredit)
            rowFinal.ContRedeemUnit = CDec(VarInUnitsContRedeem)
            rowFinal.ContRedeemAmt = CDec(VarInDollarContRedeem)
            ' The user is taken from the WCF security context. This needs a service call that
            ' carries one, because ServiceSecurityContext.Current is Nothing otherwise.
            rowFinal.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            rowFinal.KeyInDate = FendarenUtility.G_dtSysNow()
            dtFinal.Rows.Add(rowFinal)
        Next

        ' The VarIn* fields now hold the day's totals across all rows, not the last row's values,
        ' for the later pricing steps that read them.
        VarInUnitsCreated = dTotUnitsCreated
        VarInUnitsReInvest = dTotUnitsReInvest
        VarInUnitsRedeem = dTotUnitsRedeem
        VarInUnitsBonus = dTotUnitsBonus
        VarInUnitsEqualCredit = dTotUnitsEqualCredit
        VarInUnitsContRedeem = dTotUnitsContRedeem
        VarInDollarCreated = dTotDollarCreated
        VarInDollarReInvest = dTotDollarReInvest
        VarInDollarRedeem = dTotDollarRedeem
        VarInDollarBonus = dTotDollarBonus
        VarInDollarEqualCredit = dTotDollarEqualCredit
        VarInDollarContRedeem = dTotDollarContRedeem
        ' All new rows are written in this one Update, after the whole loop succeeds. An exception
        ' inside the loop leaves the date without final rows.
        taFinal.Update(dtFinal)
        bResult = True
        Return bResult
    End Function

    ''' <summary>
    ''' Asks the tax procedure for the day's tax figures and stores each one rounded to 2 decimals
    ''' away from zero. The outputs are cleared first, but an exception partway leaves them at zero.
    ''' </summary>
    Private Sub CalcTax()
        VarTaxAllowExp = 0
        VarTaxGrossIncomeChrg = 0
        VarTaxAggregrateGrossInc = 0
        VarTaxTaxableIncome = 0
        VarTaxIncToday = 0
        VarTaxDefToday = 0
        Dim taCalcTax As New DsProGenUpTableAdapters.sp_UPCalcTaxTableAdapter
        taCalcTax.Connection = FendarenCommon.GetConnection()
        Dim dtCalcTax As DsProGenUp.sp_UPCalcTaxDataTable
        ' The allowed expense amount comes from GetTaxAllowedExp and is computed before the
        ' procedure call, then passed in as a Decimal.
        Dim dTaxAllowedExp As Double = GetTaxAllowedExp()
        ' The procedure takes the fund, both valuation dates, the tax method and rate, the allowed
        ' expense and the two override amounts. VarOvrTaxIncToday and VarOvrTaxDefToday must
        ' already hold their values.
        dtCalcTax = taCalcTax.GetUpTax(VarFundCode, VarValDate, VarLstValDate, VarSetTaxCalcMethod, VarSetTaxRate, CDec(dTaxAllowedExp), CDec(VarOvrTaxIncToday), CDec(VarOvrTaxDefToday))
        ' Only the first result row is read. The procedure must return at least one row, because
        ' indexing an empty table throws.
        VarTaxIncToday = Convert.ToDouble(Math.Round(dtCalcTax(0).TaxIncToday, 2, MidpointRounding.AwayFromZero))
        VarTaxDefToday = Convert.ToDouble(Math.Round(dtCalcTax(0).TaxDefToday, 2, MidpointRounding.AwayFromZero))
        VarTaxAllowExp = Convert.ToDouble(Math.Round(dtCalcTax(0).PermittedExpA, 2, MidpointRounding.AwayFromZero))
        VarTaxGrossIncomeChrg = Convert.ToDouble(Math.Round(dtCalcTax(0).TInc, 2, MidpointRounding.AwayFromZero))
        VarTaxAggregrateGrossInc = Convert.ToDouble(Math.Round(dtCalcTax(0).AggreGrossInc, 2, MidpointRounding.AwayFromZero))
        VarTaxTaxableIncome = Convert.ToDouble(Math.Round(dtCalcTax(0).TaxableIncome, 2, MidpointRounding.AwayFromZero))
    End Sub

    ''' <summary>
    ''' Sums the Total column of every gains-disposal row for the fund and date. It returns 0 when
    ''' there are no rows.
    ''' </summary>
    Private Function GenGainTax(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As Double
        Dim taGainsDisposal As New DsProGenBoTableAdapters.sp_TaxGainsDisposalByFundTableAdapter
        Dim dtGainsDisposal As New DsProGenBo.sp_TaxGainsDisposalByFundDataTable
        Dim i As Integer
        Dim dTotal As Double = 0
        taGainsDisposal.Connection = FendarenCommon.GetConnection()
        ' The procedure takes the date first and then the fund code, the reverse of this method's
        ' parameter order.
        dtGainsDisposal = taGainsDisposal.GetData(v_dtValDate, v_sFundCode)
        For i = 0 To dtGainsDisposal.Rows.Count - 1
            dTotal += dtGainsDisposal(i).Total
        Next
        Return dTotal
    End Function
End Class
End Namespace
