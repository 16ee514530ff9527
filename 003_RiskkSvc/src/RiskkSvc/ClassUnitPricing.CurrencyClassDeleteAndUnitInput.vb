' Deletes a multiclass currency pricing transaction, and works out per-class unit and amount
' inputs, then rolls them up into fund-level totals. CalcMCCurCapital goes through every class row
' of the reference fund for the valuation date and looks up exchange rates. It then calls
' CalcMCCurUnitInput once per class. That routine reads the class's raw input rows and fills in
' whichever of units or amount is missing, using a price. It then rebuilds the final input rows,
' writes the class totals back and returns them through ByRef arguments. The class-level Var
' fields carry settings in and fund-level totals out.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Transactions
Imports ValmeLor.ClassLib

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    'use this as value 1 = Own Calculation, 2 = BO Pricing, 3 = External Imports, 4= MultiClass

#Region "Delete Multiclass --- Direct Class "


    ''' <summary>
    ''' Always returns True when it finishes, whether the record was deleted or refused. A caller
    ''' tells the two apart only by whether r_sErrMEsg was filled. Any database exception propagates
    ''' instead of returning False.
    ''' </summary>
    Public Function DeleteMCCurUPTrn(v_sFundCode As String, v_dtValDate As Date, ByRef r_sMesg As String, ByRef r_sErrMEsg As String) As Boolean

        DeleteMCCurUPTrn = False

        Dim aBoAAAUPricingTrnTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        Dim aBoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim aBoAAAUPricingTrnRow As DsProGenUp.BoAAAUPricingTrnRow

        aBoAAAUPricingTrnTableAdapter.Connection = FendarenCommon.GetConnection()
        ' Only the first returned row is examined or deleted. Any further rows for the same date
        ' and fund are left untouched.
        aBoAAAUPricingTrnDataTable = aBoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_dtValDate, v_sFundCode)

        'Check any currency fund already closed
        If aBoAAAUPricingTrnDataTable.Rows.Count > 0 Then

            ' A row flagged "CT" blocks the deletion. Nothing is written to the database on this
            ' path.
            If aBoAAAUPricingTrnDataTable(0).CloseFlag = "CT" Then

                ' The date uses the "d" short-date format, so its text follows the current culture
                ' of the service thread.
                r_sErrMEsg = aBoAAAUPricingTrnDataTable(0).RefFundCode & " dated " & aBoAAAUPricingTrnDataTable(0).qValDate.ToString("d") & " for the currency " & aBoAAAUPricingTrnDataTable(0).qCurrencyCode & " already closed. Unable to DELETE record."

                DeleteMCCurUPTrn = True

                Exit Function
            Else

                aBoAAAUPricingTrnRow = aBoAAAUPricingTrnDataTable(0)
                ' Delete only marks the row as deleted in the DataTable. The following Update call
                ' sends the DELETE to the database.
                aBoAAAUPricingTrnRow.Delete()
                aBoAAAUPricingTrnTableAdapter.Update(aBoAAAUPricingTrnDataTable)

            End If
        End If

        ' Also reached when no row exists for the date and fund, so deleting a missing record
        ' counts as success.
        DeleteMCCurUPTrn = True

        Exit Function

    End Function

#End Region

#Region "Input Calculator - MultiClass - (Multiclass - Direct Class) "

    ''' <summary>
    ''' Reads the raw input rows of one class for one date and fills any missing unit or amount from
    ''' a price. It saves one final row per input row, writes the summed figures onto the class's
    ''' pricing transaction row, and returns those sums through the ByRef arguments. Redemption and
    ''' contract-redemption figures come out negative. Every ByRef value the caller passes in is
    ''' overwritten, so these arguments act as outputs only.
    ''' </summary>
    Private Sub CalcMCCurUnitInput(v_dtValDate As Date,
                                v_dtLstValDate As Date,
                                v_sFundCode As String,
                                v_sUnitsCreationMethod As String,
                                v_dValPriceBF As Double,
                                v_dBuyPrice As Double,
                                ByRef r_dUnitsCreated As Decimal,
                                ByRef r_dUnitsRedeem As Decimal,
                                ByRef r_dUnitsReInvest As Decimal,
                                ByRef r_dUnitsBonus As Decimal,
                                ByRef r_dDollarCreated As Decimal,
                                ByRef r_dDollarRedeem As Decimal,
                                ByRef r_dDollarReInvest As Decimal,
                                ByRef r_dDollarBonus As Decimal,
                                V_sPublishPriceRndOption As String,
                                V_iRnd As Integer,
                                ByRef r_dUnitsEqualCredit As Decimal,
                                ByRef r_dUnitsContRedeem As Decimal,
                                ByRef r_dDollarEqualCredit As Decimal,
                               ByRef r_dDollarContRedeem As Decimal)

        Dim aBoAAAUPricingInputTrnTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        Dim aBoAAAUPricingInputTrnDataTable As New DsProGenUp.BoAAAUPricingInputTrnDataTable

        aBoAAAUPricingInputTrnTableAdapter.Connection = FendarenCommon.GetConnection()

        ' A stored "0" is treated the same as "False", so the date test below only has to compare
        ' against "True".
        If VarUPInputTm1CrMthdA = "0" Then
            VarUPInputTm1CrMthdA = "False"
        End If

        ' Input rows are read from the last valuation date only when that setting is "True" and
        ' the fund-level creation method is "A". Otherwise they come from the valuation date. The
        ' final rows written below are always stamped with v_dtValDate.
        aBoAAAUPricingInputTrnDataTable = aBoAAAUPricingInputTrnTableAdapter.GetDataByFundByDate(IIf(VarUPInputTm1CrMthdA = "True" And VarSetUnitCreationMethod = "A", v_dtLstValDate, v_dtValDate), v_sFundCode)

        Dim aBoAAAUPricingInputTrnFinalTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnFinalTableAdapter
        Dim aBoAAAUPricingInputTrnFinalDataTable As New DsProGenUp.BoAAAUPricingInputTrnFinalDataTable
        Dim aBoAAAUPricingInputTrnFinalRow As DsProGenUp.BoAAAUPricingInputTrnFinalRow

        aBoAAAUPricingInputTrnFinalTableAdapter.Connection = FendarenCommon.GetConnection()

        ' Clears the previously calculated final rows for this fund and date before they are
        ' rebuilt, so a rerun does not add duplicates. This delete runs at once, while the new
        ' rows are saved only by the Update at the end of the method.
        aBoAAAUPricingInputTrnFinalTableAdapter.DeleteByFundCodeNDate(v_dtValDate, v_sFundCode)


        Dim aFlagUnitOnly As Boolean = False
        Dim aFlagRedeemUnitOnly As Boolean = False
        Dim aFlagUnitBonus As Boolean = False
        ' Running totals across all input rows. They are copied into the ByRef outputs after the
        ' loop.
        Dim aKInUnitsCreated As Double = 0
        Dim aKInUnitsRedeem As Double = 0
        Dim aKInUnitsReInvest As Double = 0
        Dim aKInUnitsBonus As Double = 0

        Dim aKInDollarCreated As Double = 0
        Dim aKInDollarRedeem As Double = 0
        Dim aKInDollarReInvest As Double = 0
        Dim aKInDollarBonus As Double = 0
        Dim aKInUnitsEqualCredit As Double = 0
        Dim aKInUnitsContRedeem As Double = 0
        Dim aKInDollarEqualCredit As Double = 0
        Dim aKInDollarContRedeem As Double = 0
        Dim aSettleDate As Date

        ' With no input rows the loop is skipped and every output becomes zero, because the totals
        ' start at zero.
        For i = 0 To aBoAAAUPricingInputTrnDataTable.Rows.Count - 1

            ' The ByRef arguments serve as scratch values for the current row. Each iteration
            ' overwrites them before they are added into the totals.
            r_dUnitsCreated = aBoAAAUPricingInputTrnDataTable(i).UnitsCreated
            r_dUnitsBonus = aBoAAAUPricingInputTrnDataTable(i).UnitsBonus
            ' Redemptions are stored positive in the input table and flipped here, so redeeming
            ' 100 units yields -100. Any amount derived from that value is negative too.
            r_dUnitsRedeem = aBoAAAUPricingInputTrnDataTable(i).UnitsRedeem * (-1)
            r_dUnitsReInvest = aBoAAAUPricingInputTrnDataTable(i).UnitsReInvest
            r_dUnitsEqualCredit = aBoAAAUPricingInputTrnDataTable(i).EqualCreditUnit
            r_dUnitsContRedeem = aBoAAAUPricingInputTrnDataTable(i).ContRedeemUnit * (-1)


            r_dDollarCreated = aBoAAAUPricingInputTrnDataTable(i).DollarCreated
            r_dDollarBonus = aBoAAAUPricingInputTrnDataTable(i).DollarBonus
            r_dDollarRedeem = aBoAAAUPricingInputTrnDataTable(i).DollarRedeem * (-1)
            r_dDollarReInvest = aBoAAAUPricingInputTrnDataTable(i).DollarReinvest
            r_dDollarEqualCredit = aBoAAAUPricingInputTrnDataTable(i).EqualCreditAmt
            r_dDollarContRedeem = aBoAAAUPricingInputTrnDataTable(i).ContRedeemAmt * (-1)


            aFlagUnitOnly = aBoAAAUPricingInputTrnDataTable(i).FlagUnitOnly
            aFlagRedeemUnitOnly = aBoAAAUPricingInputTrnDataTable(i).FlagRedeemUnitOnly
            aFlagUnitBonus = aBoAAAUPricingInputTrnDataTable(i).FlagUnitBonus
            aSettleDate = aBoAAAUPricingInputTrnDataTable(i).SettleDate


            ' Both prices are re-rounded on every row to V_iRnd decimals, using the class's own
            ' publish-price rounding option.
            Select Case V_sPublishPriceRndOption

                Case "RoundUp"
                    ' Scales up, rounds toward positive infinity and scales back. With V_iRnd = 2,
                    ' a price of 1.2341 becomes 123.41, then 124, then 1.24. RoundDown would give
                    ' 1.23 instead.
                    v_dBuyPrice = CDec(Math.Ceiling(v_dBuyPrice * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                    v_dValPriceBF = CDec(Math.Ceiling(v_dValPriceBF * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                Case "RoundDown"
                    v_dBuyPrice = CDec(Math.Floor(v_dBuyPrice * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                    v_dValPriceBF = CDec(Math.Floor(v_dValPriceBF * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                Case "Nearest"
                    v_dBuyPrice = CDec(Math.Round(v_dBuyPrice, V_iRnd, MidpointRounding.AwayFromZero))
                    v_dValPriceBF = CDec(Math.Round(v_dValPriceBF, V_iRnd, MidpointRounding.AwayFromZero))
                Case "Truncate"
                    ' Truncate and RoundDown differ only for negative values. With V_iRnd = 2,
                    ' -1.2349 truncates to -1.23, while Floor would give -1.24.
                    v_dBuyPrice = CDec(Math.Truncate(v_dBuyPrice * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                    v_dValPriceBF = CDec(Math.Truncate(v_dValPriceBF * (10 ^ V_iRnd)) / (10 ^ V_iRnd))
                ' Any unrecognised option, including an empty one, behaves exactly like "Nearest",
                ' with halves rounded away from zero. For example, 2.5 at zero decimals becomes 3.
                Case Else
                    v_dBuyPrice = CDec(Math.Round(v_dBuyPrice, V_iRnd, MidpointRounding.AwayFromZero))
                    v_dValPriceBF = CDec(Math.Round(v_dValPriceBF, V_iRnd, MidpointRounding.AwayFromZero))
            End Select


            'Use Acquisition Method Unit Creation
            Select Case v_sUnitsCreationMethod

                ' Under creation method "A", the brought-forward valuation price is used to
                ' convert between units and amounts. Every other method uses the buy price.
                Case "A"

                    ' Each of the six pairs follows the same rule. Only an amount given means
                    ' units = amount / price, rounded to VarUPUICRndDecimal. For example, 1000 at
                    ' a price of 1.25 gives 800. Only units given means amount = units * price,
                    ' rounded to 2 decimals. When both are given or both are zero, they are kept
                    ' as entered. A zero price leaves the units at zero.
                    If r_dUnitsCreated = 0 And r_dDollarCreated <> 0 Then
                        If v_dValPriceBF <> 0 Then r_dUnitsCreated = Math.Round(r_dDollarCreated / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsCreated) Then
                            r_dUnitsCreated = 0
                        End If
                    ElseIf r_dUnitsCreated <> 0 And r_dDollarCreated = 0 And aFlagUnitOnly = False Then
                        ' When the row's unit-only flag is set, entered units keep a zero amount
                        ' instead of being priced. For example, 800 units stay at 0.00 rather than
                        ' becoming 1000.00 at a price of 1.25.
                        r_dDollarCreated = Math.Round(r_dUnitsCreated * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsBonus = 0 And r_dDollarBonus <> 0 Then
                        If v_dValPriceBF <> 0 Then r_dUnitsBonus = Math.Round(r_dDollarBonus / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsBonus) Then
                            r_dUnitsBonus = 0
                        End If
                    ElseIf r_dUnitsBonus <> 0 And r_dDollarBonus = 0 And aFlagUnitBonus = False Then
                        r_dDollarBonus = Math.Round(r_dUnitsBonus * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsRedeem = 0 And r_dDollarRedeem <> 0 Then
                        ' The redemption values have already been negated, so a -125.00 amount at
                        ' a price of 1.25 derives -100 units. The sign passes through unchanged.
                        If v_dValPriceBF <> 0 Then r_dUnitsRedeem = Math.Round(r_dDollarRedeem / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsRedeem) Then
                            r_dUnitsRedeem = 0
                        End If
                    ElseIf r_dUnitsRedeem <> 0 And r_dDollarRedeem = 0 And aFlagRedeemUnitOnly = False Then
                        r_dDollarRedeem = Math.Round(r_dUnitsRedeem * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If

                    ' Reinvest, equal credit and contract redemption have no unit-only flag. Units
                    ' entered without an amount are always priced here.
                    If r_dUnitsReInvest = 0 And r_dDollarReInvest <> 0 Then
                        If v_dValPriceBF <> 0 Then r_dUnitsReInvest = Math.Round(r_dDollarReInvest / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsReInvest) Then
                            r_dUnitsReInvest = 0
                        End If
                    ElseIf r_dUnitsReInvest <> 0 And r_dDollarReInvest = 0 Then
                        r_dDollarReInvest = Math.Round(r_dUnitsReInvest * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsEqualCredit = 0 And r_dDollarEqualCredit <> 0 Then
                        If v_dValPriceBF <> 0 Then r_dUnitsEqualCredit = Math.Round(r_dDollarEqualCredit / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsEqualCredit) Then
                            r_dUnitsEqualCredit = 0
                        End If
                    ElseIf r_dUnitsEqualCredit <> 0 And r_dDollarEqualCredit = 0 Then
                        r_dDollarEqualCredit = Math.Round(r_dUnitsEqualCredit * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsContRedeem = 0 And r_dDollarContRedeem <> 0 Then
                        If v_dValPriceBF <> 0 Then r_dUnitsContRedeem = Math.Round(r_dDollarContRedeem / v_dValPriceBF, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsContRedeem) Then
                            r_dUnitsContRedeem = 0
                        End If
                    ElseIf r_dUnitsContRedeem <> 0 And r_dDollarContRedeem = 0 Then
                        r_dDollarContRedeem = Math.Round(r_dUnitsContRedeem * v_dValPriceBF, 2, MidpointRounding.AwayFromZero)
                    End If
                ' Applies the same six pair rules as method "A", but prices everything with
                ' v_dBuyPrice.
                Case Else

                    If r_dUnitsCreated = 0 And r_dDollarCreated <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsCreated = Math.Round(r_dDollarCreated / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsCreated) Then
                            r_dUnitsCreated = 0
                        End If
                    ElseIf r_dUnitsCreated <> 0 And r_dDollarCreated = 0 And aFlagUnitOnly = False Then
                        r_dDollarCreated = Math.Round(r_dUnitsCreated * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsBonus = 0 And r_dDollarBonus <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsBonus = Math.Round(r_dDollarBonus / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsBonus) Then
                            r_dUnitsBonus = 0
                        End If
                    ElseIf r_dUnitsBonus <> 0 And r_dDollarBonus = 0 And aFlagUnitBonus = False Then
                        r_dDollarBonus = Math.Round(r_dUnitsBonus * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsRedeem = 0 And r_dDollarRedeem <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsRedeem = Math.Round(r_dDollarRedeem / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsRedeem) Then
                            r_dUnitsRedeem = 0
                        End If
                    ElseIf r_dUnitsRedeem <> 0 And r_dDollarRedeem = 0 And aFlagRedeemUnitOnly = False Then
                        r_dDollarRedeem = Math.Round(r_dUnitsRedeem * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsReInvest = 0 And r_dDollarReInvest <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsReInvest = Math.Round(r_dDollarReInvest / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsReInvest) Then
                            r_dUnitsReInvest = 0
                        End If
                    ElseIf r_dUnitsReInvest <> 0 And r_dDollarReInvest = 0 Then
                        r_dDollarReInvest = Math.Round(r_dUnitsReInvest * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsEqualCredit = 0 And r_dDollarEqualCredit <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsEqualCredit = Math.Round(r_dDollarEqualCredit / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsEqualCredit) Then
                            r_dUnitsEqualCredit = 0
                        End If
                    ElseIf r_dUnitsEqualCredit <> 0 And r_dDollarEqualCredit = 0 Then
                        r_dDollarEqualCredit = Math.Round(r_dUnitsEqualCredit * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If

                    If r_dUnitsContRedeem = 0 And r_dDollarContRedeem <> 0 Then
                        If v_dBuyPrice <> 0 Then r_dUnitsContRedeem = Math.Round(r_dDollarContRedeem / v_dBuyPrice, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                        If Double.IsNaN(r_dUnitsContRedeem) Then
                            r_dUnitsContRedeem = 0
                        End If
                    ElseIf r_dUnitsContRedeem <> 0 And r_dDollarContRedeem = 0 Then
                        r_dDollarContRedeem = Math.Round(r_dUnitsContRedeem * v_dBuyPrice, 2, MidpointRounding.AwayFromZero)
                    End If


            End Select

            ' Accumulates the completed per-row figures, after derivation, into the running
            ' totals.
            aKInDollarBonus = aKInDollarBonus + r_dDollarBonus
            aKInDollarCreated = aKInDollarCreated + r_dDollarCreated
            aKInDollarRedeem = aKInDollarRedeem + r_dDollarRedeem
            aKInDollarReInvest = aKInDollarReInvest + r_dDollarReInvest
            aKInDollarEqualCredit = aKInDollarEqualCredit + r_dDollarEqualCredit
            aKInDollarContRedeem = aKInDollarContRedeem + r_dDollarContRedeem

            aKInUnitsBonus = aKInUnitsBonus + r_dUnitsBonus
            aKInUnitsRedeem = aKInUnitsRedeem + r_dUnitsRedeem
            aKInUnitsReInvest = aKInUnitsReInvest + r_dUnitsReInvest
            aKInUnitsCreated = aKInUnitsCreated + r_dUnitsCreated
            aKInUnitsEqualCredit = aKInUnitsEqualCredit + r_dUnitsEqualCredit
            aKInUnitsContRedeem = aKInUnitsContRedeem + r_dUnitsContRedeem

            ' Builds one final row per input row, carrying the derived values, the input row's
            ' settle date and the valuation date. These rows are only held in memory until the
            ' Update call at the end.
            aBoAAAUPricingInputTrnFinalRow = aBoAAAUPricingInputTrnFinalDataTable.NewBoAAAUPricingInputTrnFinalRow

            aBoAAAUPricingInputTrnFinalRow.qValDate = v_dtValDate
            aBoAAAUPricingInputTrnFinalRow.qFundCode = v_sFundCode
            aBoAAAUPricingInputTrnFinalRow.SettleDate = aSettleDate

            aBoAAAUPricingInputTrnFinalRow.UnitsCreated = r_dUnitsCreated
            aBoAAAUPricingInputTrnFinalRow.UnitsReInvest = r_dUnitsReInvest
            aBoAAAUPricingInputTrnFinalRow.UnitsRedeem = r_dUnitsRedeem
            aBoAAAUPricingInputTrnFinalRow.UnitsBonus = r_dUnitsBonus
            aBoAAAUPricingInputTrnFinalRow.EqualCreditUnit = r_dUnitsEqualCredit
            aBoAAAUPricingInputTrnFinalRow.ContRedeemUnit = r_dUnitsContRedeem

            aBoAAAUPricingInputTrnFinalRow.DollarCreated = r_dDollarCreated
            aBoAAAUPricingInputTrnFinalRow.DollarReinvest = r_dDollarReInvest
            aBoAAAUPricingInputTrnFinalRow.DollarRedeem = r_dDollarRedeem
            aBoAAAUPricingInputTrnFinalRow.DollarBonus = r_dDollarBonus
            aBoAAAUPricingInputTrnFinalRow.EqualCreditAmt = r_dDollarEqualCredit
            aBoAAAUPricingInputTrnFinalRow.ContRedeemAmt = r_dDollarContRedeem

            ' Stamped with the identity name from the current WCF security context and the system
            ' time from FendarenUtility.
            aBoAAAUPricingInputTrnFinalRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            aBoAAAUPricingInputTrnFinalRow.KeyInDate = FendarenUtility.G_dtSysNow()

            aBoAAAUPricingInputTrnFinalDataTable.Rows.Add(aBoAAAUPricingInputTrnFinalRow)


        Next


        ' The sums are written back over the scratch values, so the caller receives totals for the
        ' class rather than the last row's figures.
        r_dDollarBonus = aKInDollarBonus
        r_dDollarCreated = aKInDollarCreated
        r_dDollarRedeem = aKInDollarRedeem
        r_dDollarReInvest = aKInDollarReInvest
        r_dDollarEqualCredit = aKInDollarEqualCredit
        r_dDollarContRedeem = aKInDollarContRedeem

        r_dUnitsBonus = aKInUnitsBonus
        r_dUnitsRedeem = aKInUnitsRedeem
        r_dUnitsReInvest = aKInUnitsReInvest
        r_dUnitsCreated = aKInUnitsCreated
        r_dUnitsEqualCredit = aKInUnitsEqualCredit
        r_dUnitsContRedeem = aKInUnitsContRedeem

        Dim aBoAAAUPricingTrnTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        Dim aBoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable

        aBoAAAUPricingTrnTableAdapter.Connection = FendarenCommon.GetConnection()
        aBoAAAUPricingTrnDataTable = aBoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_dtValDate, v_sFundCode)


        ' The totals are written onto the pricing transaction row only when exactly one row exists
        ' for this date and fund. With none or several, that table is left unchanged.
        If aBoAAAUPricingTrnDataTable.Rows.Count = 1 Then

            aBoAAAUPricingTrnDataTable(0).DollarBonus = r_dDollarBonus
            aBoAAAUPricingTrnDataTable(0).DollarCreated = r_dDollarCreated
            aBoAAAUPricingTrnDataTable(0).DollarRedeem = r_dDollarRedeem
            aBoAAAUPricingTrnDataTable(0).DollarReinvest = r_dDollarReInvest
            aBoAAAUPricingTrnDataTable(0).EqualCreditAmt = r_dDollarEqualCredit
            aBoAAAUPricingTrnDataTable(0).ContRedeemAmt = r_dDollarContRedeem

            aBoAAAUPricingTrnDataTable(0).UnitsBonus = r_dUnitsBonus
            aBoAAAUPricingTrnDataTable(0).UnitsRedeem = r_dUnitsRedeem
            aBoAAAUPricingTrnDataTable(0).UnitsReInvest = r_dUnitsReInvest
            aBoAAAUPricingTrnDataTable(0).UnitsCreated = r_dUnitsCreated
            aBoAAAUPricingTrnDataTable(0).EqualCreditUnit = r_dUnitsEqualCredit
            aBoAAAUPricingTrnDataTable(0).ContRedeemUnit = r_dUnitsContRedeem

            aBoAAAUPricingTrnTableAdapter.Update(aBoAAAUPricingTrnDataTable)


        End If

        ' Saves the rebuilt final rows. This happens after the transaction row update, and it is
        ' the only save of the rows created in the loop.
        aBoAAAUPricingInputTrnFinalTableAdapter.Update(aBoAAAUPricingInputTrnFinalDataTable)


    End Sub

    ''' <summary>
    ''' Recomputes the fund-level input totals from every class of VarFundCode on VarValDate. The
    ''' totals are in fund units and fund currency, and are stored in the VarIn fields. Only methods
    ''' 2 and 4 of VarUPMethod run the per-class calculation. For other methods the totals stay at
    ''' zero after the reset, because the class figures remain zero. Each per-class call also writes
    ''' that class's results to the database.
    ''' </summary>
    Private Sub CalcMCCurCapital()

        Dim aBoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim aBoAAAUPricingTrnTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter

        aBoAAAUPricingTrnTableAdapter.Connection = FendarenCommon.GetConnection()
        ' The "%%" argument is passed to the adapter query as the third filter. Every class row it
        ' returns is processed.
        aBoAAAUPricingTrnDataTable = aBoAAAUPricingTrnTableAdapter.GetDataByRefFundCodeNDate(VarFundCode, VarValDate, "%%")

        Dim MCADollarCreated As Decimal
        Dim MCAUnitsCreated As Decimal
        Dim MCADollarReInvest As Decimal
        Dim MCAUnitsReInvest As Decimal
        Dim MCAUnitsRedeem As Decimal
        Dim MCAUnitsBonus As Decimal
        Dim MCAExchRt As Double
        Dim MCABFExchRt As Double
        Dim MCADollarRedeem As Decimal
        Dim MCADollarBonus As Decimal
        Dim MCAUnitsEqualCredit As Decimal
        Dim MCAUnitsContRedeem As Decimal
        Dim MCADollarEqualCredit As Decimal
        Dim MCADollarContRedeem As Decimal

        'Reset first all Input Value 
        VarInUnitsCreated = 0
        VarInUnitsReInvest = 0
        VarInUnitsRedeem = 0
        VarInUnitsBonus = 0
        VarInUnitsEqualCredit = 0
        VarInUnitsContRedeem = 0

        VarInDollarCreated = 0
        VarInDollarReInvest = 0
        VarInDollarRedeem = 0
        VarInDollarBonus = 0
        VarInDollarEqualCredit = 0
        VarInDollarContRedeem = 0

        ' Reset here because method 2 rebuilds the brought-forward total inside the loop.
        ' GetMCCurBFTotalUnits, by contrast, adds to whatever value is already present.
        VarBFTotalUnitsBF = 0

        For i = 0 To aBoAAAUPricingTrnDataTable.Rows.Count - 1

            ' Converts brought-forward class units into fund units by dividing by UnitRatio,
            ' rounded to 2 decimals. For example, 2500 class units at a ratio of 4 add 625.00.
            If VarUPMethod = 2 Then
                VarBFTotalUnitsBF = VarBFTotalUnitsBF + Math.Round((aBoAAAUPricingTrnDataTable(i).TotalUnitsBF / aBoAAAUPricingTrnDataTable(i).UnitRatio), 2, MidpointRounding.AwayFromZero)
            End If

            MCAUnitsCreated = 0
            MCAUnitsReInvest = 0
            MCAUnitsRedeem = 0
            MCAUnitsBonus = 0
            MCAUnitsEqualCredit = 0
            MCAUnitsContRedeem = 0
            MCADollarCreated = 0
            MCADollarReInvest = 0
            MCADollarRedeem = 0
            MCADollarBonus = 0
            MCADollarEqualCredit = 0
            MCADollarContRedeem = 0

            ' Rate between the fund currency and the class currency on the valuation date, using
            ' the fund's FX source. It is used below to turn class-currency amounts back into fund
            ' currency.
            MCAExchRt = FendarenUtility.GetExchgRate(VarValDate, VarFundCurrency, aBoAAAUPricingTrnDataTable(i).qCurrencyCode, 1, "V", 3, "", "", FendarenUtility.GetFundFxSource(VarFundCode))

            ' A zero rate aborts the whole calculation rather than dividing by zero later. Classes
            ' already processed will have saved their per-class results by this point.
            If MCAExchRt = 0 Then

                Throw New Exception("Multi Class : Exchange Rate not available on " + VarValDate.ToString("dd-MMM-yyyy") + " for " + aBoAAAUPricingTrnDataTable(i).qCurrencyCode + " " + VarFundCurrency)

            End If

            'Value Price BF rates will follow last day rate (next day rate)
            MCABFExchRt = FendarenUtility.GetExchgRate(aBoAAAUPricingTrnDataTable(i).LastValDate, VarFundCurrency, aBoAAAUPricingTrnDataTable(i).qCurrencyCode, 1, "V", 3, "", "", FendarenUtility.GetFundFxSource(VarFundCode))

            ' The rate on the class's last valuation date is checked for every class, even though
            ' only method 4 uses it. A missing rate stops method 2 as well.
            If MCABFExchRt = 0 Then

                Throw New Exception("Multi Class : Exchange Rate not available on " + aBoAAAUPricingTrnDataTable(i).LastValDate.ToString("dd-MMM-yyyy") + " for " + aBoAAAUPricingTrnDataTable(i).qCurrencyCode + " " + VarFundCurrency)

            End If

            ' Method 2 applies the fund-level creation method to every class. Its buy price is the
            ' fund test price converted into class currency and divided by UnitRatio. For example,
            ' 2.00 at a rate of 1.5 with a ratio of 2 gives 1.50, rounded to VarSetPubPriceRnding.
            If VarUPMethod = 2 Then

                CalcMCCurUnitInput(aBoAAAUPricingTrnDataTable(i).qValDate,
                                   aBoAAAUPricingTrnDataTable(i).LastValDate,
                                   aBoAAAUPricingTrnDataTable(i).qFundCode,
                                   VarSetUnitCreationMethod,
                                   Math.Round(aBoAAAUPricingTrnDataTable(i).ValPriceBF, VarSetPubPriceRnding, MidpointRounding.AwayFromZero),
                                   Math.Round((VarPrPriceTest * MCAExchRt) / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarSetPubPriceRnding, MidpointRounding.AwayFromZero),
                                   MCAUnitsCreated,
                                   MCAUnitsRedeem,
                                   MCAUnitsReInvest,
                                   MCAUnitsBonus,
                                   MCADollarCreated,
                                   MCADollarRedeem,
                                   MCADollarReInvest,
                                   MCADollarBonus,
                                   aBoAAAUPricingTrnDataTable(i).PublishPriceRoundOption,
                                   aBoAAAUPricingTrnDataTable(i).PubPriceRnding,
                                   MCAUnitsEqualCredit,
                                   MCAUnitsContRedeem,
                                   MCADollarEqualCredit,
                                   MCADollarContRedeem)

                ' Class units are returned to fund units by dividing by UnitRatio, rounded to
                ' VarUPUICRndDecimal. For example, 800 class units at a ratio of 2 add 400.
                ' Redemption totals stay negative.
                VarInUnitsCreated = VarInUnitsCreated + Math.Round(MCAUnitsCreated / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                VarInUnitsReInvest = VarInUnitsReInvest + Math.Round(MCAUnitsReInvest / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                VarInUnitsRedeem = VarInUnitsRedeem + Math.Round(MCAUnitsRedeem / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                VarInUnitsBonus = VarInUnitsBonus + Math.Round(MCAUnitsBonus / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                VarInUnitsEqualCredit = VarInUnitsEqualCredit + Math.Round(MCAUnitsEqualCredit / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)
                VarInUnitsContRedeem = VarInUnitsContRedeem + Math.Round(MCAUnitsContRedeem / aBoAAAUPricingTrnDataTable(i).UnitRatio, VarUPUICRndDecimal, MidpointRounding.AwayFromZero)

            ElseIf VarUPMethod = 4 Then

                ' Method 4 uses each class's own creation method and stored buy price. Its
                ' valuation price is ValPriceBF times the last-date rate, rounded to the class's
                ' publish decimals. The unit totals are not added up here; only the amount totals
                ' below receive this class's figures.
                CalcMCCurUnitInput(aBoAAAUPricingTrnDataTable(i).qValDate,
                                   aBoAAAUPricingTrnDataTable(i).LastValDate,
                                    aBoAAAUPricingTrnDataTable(i).qFundCode,
                                    aBoAAAUPricingTrnDataTable(i).UnitCreationMethod,
                                    Math.Round(aBoAAAUPricingTrnDataTable(i).ValPriceBF * MCABFExchRt, aBoAAAUPricingTrnDataTable(i).PubPriceRnding, MidpointRounding.AwayFromZero),
                                    CDbl(aBoAAAUPricingTrnDataTable(i).BuyPrice),
                                    MCAUnitsCreated,
                                    MCAUnitsRedeem,
                                    MCAUnitsReInvest,
                                    MCAUnitsBonus,
                                    MCADollarCreated,
                                    MCADollarRedeem,
                                    MCADollarReInvest,
                                    MCADollarBonus,
                                    aBoAAAUPricingTrnDataTable(i).PublishPriceRoundOption,
                                    aBoAAAUPricingTrnDataTable(i).PubPriceRnding,
                                    MCAUnitsEqualCredit,
                                    MCAUnitsContRedeem,
                                    MCADollarEqualCredit,
                                    MCADollarContRedeem)

            End If


            ' Class-currency amounts are divided by the valuation-date rate and rounded to 2
            ' decimals before being summed. For example, 1350.00 at a rate of 1.35 adds 1000.00.
            ' Each class is rounded separately, so the total can differ by cents from converting
            ' the combined sum.
            VarInDollarCreated = VarInDollarCreated + Math.Round(MCADollarCreated / MCAExchRt, 2, MidpointRounding.AwayFromZero)
            VarInDollarReInvest = VarInDollarReInvest + Math.Round(MCADollarReInvest / MCAExchRt, 2, MidpointRounding.AwayFromZero)
            VarInDollarRedeem = VarInDollarRedeem + Math.Round(MCADollarRedeem / MCAExchRt, 2, MidpointRounding.AwayFromZero)
            VarInDollarBonus = VarInDollarBonus + Math.Round(MCADollarBonus / MCAExchRt, 2, MidpointRounding.AwayFromZero)
            VarInDollarEqualCredit = VarInDollarEqualCredit + Math.Round(MCADollarEqualCredit / MCAExchRt, 2, MidpointRounding.AwayFromZero)
            VarInDollarContRedeem = VarInDollarContRedeem + Math.Round(MCADollarContRedeem / MCAExchRt, 2, MidpointRounding.AwayFromZero)

        Next

    End Sub
    ''' <summary>
    ''' Adds the brought-forward units of every class for VarFundCode on VarValDate into
    ''' VarBFTotalUnitsBF. The field is not reset here, so a caller must clear it first, or repeated
    ''' calls will keep adding.
    ''' </summary>
    Private Sub GetMCCurBFTotalUnits()

        Dim aBoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim aBoAAAUPricingTrnTableAdapter As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter

        aBoAAAUPricingTrnTableAdapter.Connection = FendarenCommon.GetConnection()
        aBoAAAUPricingTrnDataTable = aBoAAAUPricingTrnTableAdapter.GetDataByRefFundCodeNDate(VarFundCode, VarValDate, "%%")

        For i = 0 To aBoAAAUPricingTrnDataTable.Rows.Count - 1
            ' Each class's brought-forward units are divided by its UnitRatio and rounded to 2
            ' decimals before being added. For example, 1000 units at a ratio of 3 add 333.33.
            ' This matches the method 2 step in CalcMCCurCapital.
            VarBFTotalUnitsBF = VarBFTotalUnitsBF + Math.Round((aBoAAAUPricingTrnDataTable(i).TotalUnitsBF / aBoAAAUPricingTrnDataTable(i).UnitRatio), 2, MidpointRounding.AwayFromZero)
        Next

    End Sub
#End Region

End Class
End Namespace
