' Builds, validates, balances and stores position transaction rows, and derives adjustment
' transactions from holdings or from existing transactions. A caller normally takes a detached row
' from InitTranDR and fills it in. AddTran then resolves GL accounts, the settlement flag, the
' mandatory checks, the custodian fee and the valuation method, and appends the row to its table.
' CommitTran rounds the amounts, plugs any control imbalance, queues back-dated rows for roll,
' blanks GL codes whose amount is zero and writes the table through the table adapter.
' AddMultipurposeTrn, IncomeAdjUpdateTransaction and IncomeAdjSplitTransaction follow that same
' AddTran then CommitTran order inside a TransactionScope, and then roll the holding or reverse
' the source transaction. The remaining functions read transactions by event ID, by common
' criteria or by caller-supplied SQL, all on connections from GetConnection.
Imports RiskkSvc.DsProGenBo

Namespace RiskkSvc
    ''' <summary>
    ''' Holds no fields. Every member works only on the rows, tables and parameters passed in and on
    ''' global settings such as g_CompanyID and g_dtDefaultDate, so callers can create instances
    ''' freely, as assignValueToMarginCall does for its own call.
    ''' </summary>
    Public Class ClassTransaction
        ''' <summary>
        ''' Creates a row from the given table's schema and assigns a value to every column it sets,
        ''' so later reads through the typed properties in AddTran and CommitTran find values rather
        ''' than DBNull. The row is returned detached; it only joins a table when AddTran adds it.
        ''' </summary>
        Public Function InitTranDR(ByVal v_DTTran As BoDORDAVIOPositionTrnDataTable) As BoDORDAVIOPositionTrnRow
            Dim dr As BoDORDAVIOPositionTrnRow = v_DTTran.NewBoDORDAVIOPositionTrnRow
            dr.qEventTrxID = ""
            dr.qTrnCode = ""
            dr.qProductType = ""
            dr.Remarks = "N/A"
            dr.SettleID = ""
            dr.SettleGroup = ""
            dr.qVoucherID = ""
            dr.MasterBuyID = ""
            dr.qTranMethod = 0
            dr.qFundCode = ""
            dr.qCDSAcc = "N/A"
            ' All dates start at g_dtDefaultDate. Callers such as AddMultipurposeTrn overwrite the
            ' trade, value, pay and accounting dates, and CommitTran compares AccDate with the
            ' business date to decide on back-dated roll.
            dr.TradeDate = g_dtDefaultDate
            dr.ValueDate = g_dtDefaultDate
            dr.PayDate = g_dtDefaultDate
            dr.MaturityDate = g_dtDefaultDate
            dr.AccDate = g_dtDefaultDate
            dr.RevDate = g_dtDefaultDate
            dr.qAssetAccType = ""
            dr.qCPCode = ""
            ' TranPrice starts at 1, while the other price, yield and amount fields start at 0.
            dr.TranPrice = 1
            dr.fTranRefPrice = 0
            dr.WSPrice = 0
            dr.WSProfit = 0
            dr.WSYTM = 0
            dr.WSSettledValue = 0
            ' SettCurrency starts as "MYR". AddTran, CommitTran and GetProcCustFeeFC read it when
            ' choosing GL codes, FX balancing and payment entity, so callers must set the real
            ' settlement currency before AddTran.
            dr.SettCurrency = "MYR"
            dr.qBankAccNo = "DF"
            dr.PaymentEntity = ""
            dr.qStockCode = ""
            dr.ContractNote = ""
            dr.ExchgRateSF = 0
            dr.TranYTM = 0
            dr.SellYTM = 0
            dr.AmortYTM = 0
            dr.UnitFaceValue = 0
            dr.CummFV = 0
            dr.BaseMasterUnits = 0
            dr.ExFaceValue = 0
            dr.CostSC = 0
            dr.CostFC = 0
            dr.CummCost = 0
            dr.SettMode = "0"
            dr.SCGrossProceed = 0
            dr.SCTranNetProceed = 0
            dr.TranSCControl = 0
            dr.AccSCControl = ""
            dr.SCNetProceed = 0
            dr.AccSCNetProceed = ""
            dr.TranProceed = 0
            dr.AccProceed = ""
            dr.TranBuyCapital = 0
            dr.AccCapital = ""
            dr.TranIncome = 0
            dr.AccTI = ""
            dr.TranGains = 0
            dr.AccGain = ""
            dr.TranAmortAccre = 0
            dr.AccAmortAccre = ""
            dr.TranPreAcq = 0
            dr.AccPreAcq = ""
            dr.TranExpenses = 0
            dr.AccExpenses = ""
            dr.TranFXGnL = 0
            dr.AccFXGnL = ""
            dr.MarriedDeal = "NO"
            dr.BrokerageFee = 0
            dr.ClearingFee = 0
            dr.StampDuty = 0
            dr.OtherFee = 0
            dr.VAT = 0
            dr.VATF = 0
            dr.SalesTax = 0
            dr.TransactionLevy = 0
            dr.GSTRevCharge = 0

            dr.CustodianFeeCC = 0
            dr.CustodianFeeFC = 0
            dr.CustodianCode = ""
            dr.CustDebitGL = ""
            dr.CustCreditGL = ""
            dr.CustSettleID = ""
            dr.CustCurrency = ""
            ' SettFlag is only a starting value: AddTran sets it again from the transaction code
            ' and SCNetProceed.
            dr.SettFlag = SettlementStatus.Unsettle
            ' ReversalFlag Normal makes AddTran look up the valuation method (when no override is
            ' given) and makes CommitTran stamp KeyInDate and KeyInBy.
            dr.ReversalFlag = ReversalStatus.Normal
            dr.TrialBalanceRef = ""
            dr.qMasterID = "N/A"
            dr.qEvtDeclareID = ""
            dr.PurchaseDate = g_dtDefaultDate
            dr.CapProcDate = g_dtDefaultDate
            dr.CrossTrade = CrossTrade.No
            dr.ContraTrade = 0
            dr.ParcelID = ""
            dr.SellParcelID = ""
            dr.CshRollOverFlag = 0
            dr.ShortSellStatus = 0
            ' qInvType defaults to "FVTPL" and is passed on to GetTranAccGLCode and
            ' GetTranValMethod unless the caller replaces it.
            dr.qInvType = "FVTPL"
            dr.BCC = "N/A"
            dr.CshTrnAccruedValuation = 1 'Default as Accrued
            dr.ParcelAveFlag = "NA"
            dr.ZeroRatePriceOK = "Z"
            dr.ValMethod = "E01"   'default with FE
            dr.RecalcTran = 0

            dr.DealerKeyInDate = g_dtDefaultDate
            dr.DealerKeyInBy = "N/A"
            dr.KeyInDate = g_dtDefaultDate
            dr.KeyInBy = "N/A"

            dr.CshRollOverFlag = 0

            ' LCD and NCD start at the default date; AddMultipurposeTrn copies them from the
            ' holding history instead.
            dr.LCD = g_dtDefaultDate
            dr.NCD = g_dtDefaultDate


            ' The row is detached; callers fill in business fields and then pass it to AddTran,
            ' which performs the only Rows.Add.
            Return dr


        End Function

        ''' <summary>
        ''' Prepares one row and appends it to r_DTTran without saving it; CommitTran must follow to
        ''' persist. GetAccGL False skips GL resolution and leaves the Acc fields as they are.
        ''' SettCur is used only when rebuilding GL codes for the SI/SD/SJ/SK/BJ/BK/RJ/RK/FJ/FK
        ''' group. A non-empty v_ovrValMethod is stored as ValMethod instead of a lookup.
        ''' </summary>
        Public Sub AddTran(ByRef r_DTTran As BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As BoDORDAVIOPositionTrnRow, Optional GetAccGL As Boolean = True,
                           Optional ByVal SettCur As String = "", Optional ByVal v_ovrValMethod As String = "")

            Dim sourceSCAlt As String = Nothing
            Dim sourceFCAlt As String = Nothing

            Dim ClsGenericSys As New ClassSODEOD

            GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)

            Dim qStockCodeSplitAry() As String

            ' RC rows have their signs and control amounts set by assignValueToMarginCall before
            ' GL lookup, so the GL decision below sees the normalised SCNetProceed.
            If r_DRTran.qTrnCode = "RC" Then
                assignValueToMarginCall(r_DRTran)
            End If



            ' XP and XS stock codes are split on "*"; the currency part that differs from the
            ' settlement currency becomes the alternate source currency. Example: "K*USD*EUR" with
            ' SettCurrency USD gives sourceSCAlt EUR and sourceFCAlt USD; with SettCurrency EUR it
            ' gives USD. A code with too few "*" parts throws IndexOutOfRangeException.
            If (r_DRTran.qTrnCode = "XP" Or r_DRTran.qTrnCode = "XS") Then
                qStockCodeSplitAry = r_DRTran.qStockCode.Split("*")
                If qStockCodeSplitAry(1) = r_DRTran.SettCurrency Then
                    sourceSCAlt = qStockCodeSplitAry(2)
                Else
                    sourceSCAlt = qStockCodeSplitAry(1)
                End If
                sourceFCAlt = r_DRTran.SettCurrency
            End If

            ' SCTranNetProceed keeps a copy of SCNetProceed taken before any GL work or CommitTran
            ' rounding changes the row.
            r_DRTran.SCTranNetProceed = r_DRTran.SCNetProceed 'SC Portion NetProceed

            ' XI, XO and XC take both alternate currencies from the derivative security table,
            ' keyed on the stock code; for these codes the values set above for XP/XS do not
            ' apply.
            If r_DRTran.qTrnCode = "XI" Or r_DRTran.qTrnCode = "XO" _
            Or r_DRTran.qTrnCode = "XC" Then
                sourceSCAlt = GetDesc("qCurrencyCode", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode, "")
                sourceFCAlt = GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode, "")
            End If


            ' For RJ, RK, FJ and FK the caller's SettCur is replaced by the fund's currency, so
            ' their rebuilt GL codes below carry the fund currency.
            If (r_DRTran.qTrnCode = "RJ" Or r_DRTran.qTrnCode = "RK" Or
               r_DRTran.qTrnCode = "FJ" Or r_DRTran.qTrnCode = "FK") Then
                SettCur = GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", r_DRTran.qFundCode, "")
            End If


            ' GetTranAccGLCode returns the asset account type and leaves the individual AccTran GL
            ' codes on the ClassAccounting instance, which the assignments below read; the same
            ' instance must therefore be used for both.
            If GetAccGL = True Then
                Dim ClsAccounting As New ClassAccounting
                ' SBL rows pass "600" as the last argument; every other product passes Nothing.
                If r_DRTran.qProductType = "SBL" Then
                    r_DRTran.qAssetAccType = ClsAccounting.GetTranAccGLCode(r_DRTran.SCNetProceed, r_DRTran.TranAmortAccre, r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qTrnCode, r_DRTran.qInvType, sourceSCAlt, sourceFCAlt, "600")
                Else
                    ' A reversal is recognised when the event ID ends in "R" (either case) and
                    ' ReversalFlag is 1; its net proceed and amortisation are negated for the
                    ' lookup, so the GL codes chosen match the original direction.
                    If Right(r_DRTran.qEventTrxID, 1).ToUpper = "R" And r_DRTran.ReversalFlag = 1 Then
                        r_DRTran.qAssetAccType = ClsAccounting.GetTranAccGLCode(-r_DRTran.SCNetProceed, -r_DRTran.TranAmortAccre, r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qTrnCode, r_DRTran.qInvType, sourceSCAlt, sourceFCAlt, Nothing)
                    Else
                        r_DRTran.qAssetAccType = ClsAccounting.GetTranAccGLCode(r_DRTran.SCNetProceed, r_DRTran.TranAmortAccre, r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qTrnCode, r_DRTran.qInvType, sourceSCAlt, sourceFCAlt, Nothing)
                    End If
                End If

                If r_DRTran.qTrnCode = "SI" Or r_DRTran.qTrnCode = "SD" Or r_DRTran.qTrnCode = "SJ" Or r_DRTran.qTrnCode = "SK" _
                Or r_DRTran.qTrnCode = "BJ" Or r_DRTran.qTrnCode = "BK" Or (r_DRTran.qTrnCode = "RJ" Or r_DRTran.qTrnCode = "RK" Or
                                                                           r_DRTran.qTrnCode = "FJ" Or r_DRTran.qTrnCode = "FK") Then

                    ' Rebuilds the control and SC net proceed GL codes by replacing the first
                    ' three characters of the middle "-" segment with SettCur. Example:
                    ' "1000-MYR123-01" with SettCur "USD" becomes "1000-USD123-01". The code needs
                    ' at least three segments and a middle segment of at least three characters,
                    ' or SplitGLCode or Right throws.
                    r_DRTran.AccSCControl = SplitGLCode(ClsAccounting.AccTranSCControl, 0) & "-" & SettCur & Right(SplitGLCode(ClsAccounting.AccTranSCControl, 1), Len(SplitGLCode(ClsAccounting.AccTranSCControl, 1)) - 3) & "-" & SplitGLCode(ClsAccounting.AccTranSCControl, 2)
                    r_DRTran.AccSCNetProceed = SplitGLCode(ClsAccounting.AccTranSCNetProceed, 0) & "-" & SettCur & Right(SplitGLCode(ClsAccounting.AccTranSCNetProceed, 1), Len(SplitGLCode(ClsAccounting.AccTranSCNetProceed, 1)) - 3) & "-" & SplitGLCode(ClsAccounting.AccTranSCNetProceed, 2)
                    ' AccProceed is taken unchanged in both branches; only the control and SC net
                    ' proceed codes carry the substituted currency.
                    r_DRTran.AccProceed = ClsAccounting.AccTranProceed
                Else
                    r_DRTran.AccSCControl = ClsAccounting.AccTranSCControl
                    r_DRTran.AccSCNetProceed = ClsAccounting.AccTranSCNetProceed
                    r_DRTran.AccProceed = ClsAccounting.AccTranProceed
                End If
                ' The remaining GL codes come from the ClassAccounting instance in every case.
                ' CommitTran later blanks any whose amount ends up zero.
                r_DRTran.AccCapital = ClsAccounting.AccTranCapital
                r_DRTran.AccTI = ClsAccounting.AccTranTI
                r_DRTran.AccGain = ClsAccounting.AccTranGain
                r_DRTran.AccAmortAccre = ClsAccounting.AccTranAmortAccre
                r_DRTran.AccPreAcq = ClsAccounting.AccTranPreAcq
                r_DRTran.AccExpenses = ClsAccounting.AccTranExpenses
                r_DRTran.AccFXGnL = ClsAccounting.AccTranFXGnL
                r_DRTran.CustDebitGL = ClsAccounting.AccTranDbCust
                r_DRTran.CustCreditGL = ClsAccounting.AccTranCrCust

            End If


            '*************** To handle All ICS Trn **************************** 
            '*   Update SettFlag to -1 if ICS 
            '*** Note *** SettFlag -1 : Unsettled
            'SQL in aaxDailyProceeds do -- v_BoDORDAVIOPositionTrn.SettFlag <> -1 for data in aaDailyProceeds
            '*************** To handle All ICS Trn **************************** 
            If r_DRTran.qTrnCode = "SJ" Or r_DRTran.qTrnCode = "SK" Or r_DRTran.qTrnCode = "BJ" Or r_DRTran.qTrnCode = "BK" _
            Or r_DRTran.qTrnCode = "CD" Or
               (r_DRTran.qTrnCode = "RJ" Or r_DRTran.qTrnCode = "RK" Or r_DRTran.qTrnCode = "FJ" Or r_DRTran.qTrnCode = "FK") _
            Or r_DRTran.qTrnCode = "CE" Or r_DRTran.qTrnCode = "CF" Then
                ' These codes are set to -1 regardless of amount, which the existing note ties to
                ' exclusion from the daily proceeds query.
                r_DRTran.SettFlag = -1
            Else
                ' For other codes a non-zero SCNetProceed marks the row Unsettle; ZM and ZO are
                ' Unsettle even at zero; anything else with zero net proceed gets -1.
                If r_DRTran.SCNetProceed <> 0 Then
                    r_DRTran.SettFlag = SettlementStatus.Unsettle
                ElseIf r_DRTran.qTrnCode = "ZM" Or r_DRTran.qTrnCode = "ZO" Then
                    r_DRTran.SettFlag = SettlementStatus.Unsettle
                Else
                    r_DRTran.SettFlag = -1
                End If
            End If

            ' Reversal rows (event ID ending in "R" with ReversalFlag 1) skip the mandatory checks
            ' and the custodian fee recalculation, so they keep the values copied from the
            ' transaction they reverse.
            If Not (Right(r_DRTran.qEventTrxID, 1).ToUpper = "R" And r_DRTran.ReversalFlag = 1) Then
                ' Validation runs after the GL and settlement steps, so a failing check throws
                ' after the row was modified but before it is added to the table.
                CheckTrnMandatory(r_DRTran)
                GetProcCustFeeFC(r_DRTran)
            End If

            ' TrialBalanceRef survives only for SZ, SM and SR; for every other code it is cleared.
            If r_DRTran.qTrnCode <> "SZ" And r_DRTran.qTrnCode <> "SM" _
               And r_DRTran.qTrnCode <> "SR" Then
                r_DRTran.TrialBalanceRef = ""
            End If

            '-- To Get Val Method for Cash-- frm trn which created by system
            If r_DRTran.ReversalFlag = ReversalStatus.Normal And v_ovrValMethod = "" Then
                ' Only a Normal row without an override triggers the stored procedure lookup,
                ' which throws when no method is found.
                r_DRTran.ValMethod = GetTranValMethod(r_DRTran)
            Else
                ' Reaching here with ReversalFlag not Normal and an empty override stores "" as
                ' ValMethod.
                r_DRTran.ValMethod = v_ovrValMethod
            End If


            ' Adding a row that already belongs to a table throws, so AddTran must be called once
            ' per row.
            r_DTTran.Rows.Add(r_DRTran)

        End Sub

        ''' <summary>
        ''' Splits a GL code on "-" and returns the zero-based segment. Example: "1000-MYR123-01"
        ''' with v_int 1 returns "MYR123"; an index past the last segment throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Function SplitGLCode(v_sGLCode As String, v_int As Integer) As String
            Dim qGLCodeSplitAry() As String
            qGLCodeSplitAry = v_sGLCode.Split("-")
            Return qGLCodeSplitAry(v_int)
        End Function

        ''' <summary>
        ''' When stock and fund currencies match, the control and proceed amounts are zeroed so no
        ''' FX control leg is booked; when they differ the row is left untouched.
        ''' </summary>
        Public Sub SetTranCurCtrl(ByVal v_sStockCurr As String, ByVal v_sFundCurr As String, ByRef r_DRTran As BoDORDAVIOPositionTrnRow)
            If v_sStockCurr = v_sFundCurr Then
                r_DRTran.TranSCControl = 0
                r_DRTran.TranProceed = 0
            End If
        End Sub

        ''' <summary>
        ''' Persists every row in the table in one Update call after three passes per row: rounding,
        ''' control balancing with a plug into one amount field, and back-dated roll plus audit
        ''' stamping; a second loop then blanks GL codes of zero amounts.
        ''' </summary>
        Public Sub CommitTran(ByRef r_DTTran As BoDORDAVIOPositionTrnDataTable)

            Dim ClsTransactionTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim diffControl As Decimal
            Dim bFxTran As Boolean = False
            ClsTransactionTA.Connection = GetConnection()

            For i As Integer = 0 To r_DTTran.Rows.Count - 1

                r_DTTran(i).ExchgRateSF = r_DTTran(i).ExchgRateSF
                ' Yields are rounded to 8 decimals, face values to 4 and money amounts to 2, all
                ' away from zero, so 2.345 becomes 2.35 and -2.345 becomes -2.35.
                r_DTTran(i).TranYTM = Math.Round(r_DTTran(i).TranYTM, 8, MidpointRounding.AwayFromZero)
                r_DTTran(i).WSYTM = Math.Round(r_DTTran(i).WSYTM, 8, MidpointRounding.AwayFromZero)
                r_DTTran(i).UnitFaceValue = CDec(Math.Round(r_DTTran(i).UnitFaceValue, 4, MidpointRounding.AwayFromZero))
                r_DTTran(i).CummFV = CDec(Math.Round(r_DTTran(i).CummFV, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).CostSC = CDec(Math.Round(r_DTTran(i).CostSC, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).CostFC = CDec(Math.Round(r_DTTran(i).CostFC, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).CummCost = CDec(Math.Round(r_DTTran(i).CummCost, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).SCGrossProceed = CDec(Math.Round(r_DTTran(i).SCGrossProceed, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranSCControl = CDec(Math.Round(r_DTTran(i).TranSCControl, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).SCNetProceed = CDec(Math.Round(r_DTTran(i).SCNetProceed, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranProceed = CDec(Math.Round(r_DTTran(i).TranProceed, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranBuyCapital = CDec(Math.Round(r_DTTran(i).TranBuyCapital, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranIncome = CDec(Math.Round(r_DTTran(i).TranIncome, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranGains = CDec(Math.Round(r_DTTran(i).TranGains, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranAmortAccre = CDec(Math.Round(r_DTTran(i).TranAmortAccre, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranPreAcq = CDec(Math.Round(r_DTTran(i).TranPreAcq, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranExpenses = CDec(Math.Round(r_DTTran(i).TranExpenses, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TranFXGnL = CDec(Math.Round(r_DTTran(i).TranFXGnL, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).BrokerageFee = CDec(Math.Round(r_DTTran(i).BrokerageFee, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).ClearingFee = CDec(Math.Round(r_DTTran(i).ClearingFee, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).StampDuty = CDec(Math.Round(r_DTTran(i).StampDuty, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).OtherFee = CDec(Math.Round(r_DTTran(i).OtherFee, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).CustodianFeeCC = CDec(Math.Round(r_DTTran(i).CustodianFeeCC, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).CustodianFeeFC = CDec(Math.Round(r_DTTran(i).CustodianFeeFC, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).VAT = CDec(Math.Round(r_DTTran(i).VAT, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).VATF = CDec(Math.Round(r_DTTran(i).VATF, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).SalesTax = CDec(Math.Round(r_DTTran(i).SalesTax, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).TransactionLevy = CDec(Math.Round(r_DTTran(i).TransactionLevy, 2, MidpointRounding.AwayFromZero))
                r_DTTran(i).GSTRevCharge = CDec(Math.Round(r_DTTran(i).GSTRevCharge, 2, MidpointRounding.AwayFromZero))


                With r_DTTran(i)
                    ' A row counts as FX when its settlement currency differs from its fund's
                    ' currency; FX rows balance against TranProceed, others against SCNetProceed.
                    If r_DTTran(i).SettCurrency <> GetFundCurrency(r_DTTran(i).qFundCode) Then
                        bFxTran = True
                    Else
                        bFxTran = False
                    End If

                    ' These codes are always balanced as non-FX, whatever their currencies.
                    If r_DTTran(i).qTrnCode = "SJ" Or r_DTTran(i).qTrnCode = "SK" Or r_DTTran(i).qTrnCode = "BJ" Or r_DTTran(i).qTrnCode = "BK" _
                        Or r_DTTran(i).qTrnCode = "RJ" Or r_DTTran(i).qTrnCode = "RK" Or r_DTTran(i).qTrnCode = "FJ" Or r_DTTran(i).qTrnCode = "FK" Then
                        bFxTran = False
                    End If

                    If bFxTran = True Then
                        ' diffControl is the rounded sum of the proceed and all P&L and capital
                        ' legs, which should net to zero. Example: TranProceed -100.00 and
                        ' TranBuyCapital 99.99 give -0.01, and the plug below adds 0.01 so the
                        ' legs sum to zero.
                        diffControl = CDec(Math.Round(CDec(.TranProceed + .TranBuyCapital + .TranIncome + .TranGains +
                        .TranAmortAccre + .TranPreAcq + .TranExpenses + .TranFXGnL), 2, MidpointRounding.AwayFromZero))
                        If diffControl <> 0 Then
                            ' SI puts the plug into gains when income is zero and into income
                            ' otherwise.
                            If .qTrnCode = "SI" Then
                                If .TranIncome = 0 Then
                                    .TranGains = CDec(Math.Round(.TranGains + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                Else
                                    .TranIncome = CDec(Math.Round(.TranIncome + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                End If
                            ' Any other row with zero capital takes the plug in income.
                            ElseIf .TranBuyCapital = 0 Then
                                .TranIncome = CDec(Math.Round(.TranIncome + (-diffControl), 2, MidpointRounding.AwayFromZero))
                            ' Rows with capital take the plug in capital, and CostFC is reset to
                            ' match; for XO, XI, XC, XP and XS no branch applies, so the
                            ' difference stays on the row.
                            ElseIf .qTrnCode <> "SI" And .qTrnCode <> "XO" And .qTrnCode <> "XI" And .qTrnCode <> "XC" And .qTrnCode <> "XP" And .qTrnCode <> "XS" Then
                                .TranBuyCapital = CDec(Math.Round(.TranBuyCapital + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                .CostFC = .TranBuyCapital
                            End If
                        End If
                    Else


                        diffControl = CDec(Math.Round(CDec(.SCNetProceed + .TranBuyCapital + .TranIncome + .TranGains +
                        .TranAmortAccre + .TranPreAcq + .TranExpenses + .TranFXGnL), 2, MidpointRounding.AwayFromZero))
                        If diffControl <> 0 Then
                            If .qTrnCode = "SI" Then
                                If .TranIncome = 0 Then
                                    .TranGains = CDec(Math.Round(.TranGains + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                Else
                                    .TranIncome = CDec(Math.Round(.TranIncome + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                End If
                            ElseIf .TranBuyCapital = 0 Then
                                .TranIncome = CDec(Math.Round(.TranIncome + (-diffControl), 2, MidpointRounding.AwayFromZero))
                            ElseIf .qTrnCode <> "SI" And .qTrnCode <> "XO" And .qTrnCode <> "XI" And .qTrnCode <> "XC" And .qTrnCode <> "XP" And .qTrnCode <> "XS" Then
                                .TranBuyCapital = CDec(Math.Round(.TranBuyCapital + (-diffControl), 2, MidpointRounding.AwayFromZero))
                                .CostFC = .TranBuyCapital
                                ' In the non-FX case a rate of exactly 1 also aligns CostSC with
                                ' the plugged capital, since at that rate both costs are equal.
                                If .ExchgRateSF = 1 Then
                                    .CostSC = .TranBuyCapital
                                End If
                            End If
                        End If
                    End If
                End With

                'backdated -- when day has rollover 
                If (r_DTTran(i).ReversalFlag = 1 And Right(r_DTTran(i).qEventTrxID, 1) = "R" _
                Or (r_DTTran(i).SettFlag <> SettlementStatus.Settle And r_DTTran(i).ReversalFlag <> 1)) And r_DTTran(i).AccDate < GetBoBizDate(GetCloseCycle(r_DTTran(i).qFundCode, r_DTTran(i).qStockCode), 0) Then
                    ' A row is queued for roll as "Back-dated Transaction" when its AccDate is
                    ' before the current business date of its close cycle and it is either a
                    ' reversal (ReversalFlag 1 with event ID ending in uppercase "R") or not yet
                    ' settled and not a reversal.
                    ClassSystem.AddBoDORDAVIORollPendingList(0, r_DTTran(i).qFundCode, r_DTTran(i).qStockCode, r_DTTran(i).AccDate, "Back-dated Transaction", r_DTTran(i).qProductType)
                End If
                r_DTTran(i).BCC = "N/A"
                ' Audit stamps are set only for Normal rows; reversal rows keep what they carried
                ' in. Reading PrimaryIdentity needs a WCF call with a security context.
                If r_DTTran(i).ReversalFlag = ReversalStatus.Normal Then
                    r_DTTran(i).KeyInDate = G_dtSysNow()
                    r_DTTran(i).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                End If
            Next


            ' Runs after all balancing, so a leg that a plug moved to zero loses its GL code,
            ' while a leg that became non-zero keeps the code set in AddTran.
            For i As Integer = 0 To r_DTTran.Rows.Count - 1
                'Remove Acc GL if value is 0
                If r_DTTran(i).TranSCControl = 0 Then r_DTTran(i).AccSCControl = ""
                If r_DTTran(i).SCNetProceed = 0 Then r_DTTran(i).AccSCNetProceed = ""
                If r_DTTran(i).TranProceed = 0 Then r_DTTran(i).AccProceed = ""
                If r_DTTran(i).TranBuyCapital = 0 Then r_DTTran(i).AccCapital = ""
                If r_DTTran(i).TranIncome = 0 Then r_DTTran(i).AccTI = ""
                If r_DTTran(i).TranGains = 0 Then r_DTTran(i).AccGain = ""
                If r_DTTran(i).TranAmortAccre = 0 Then r_DTTran(i).AccAmortAccre = ""
                If r_DTTran(i).TranPreAcq = 0 Then r_DTTran(i).AccPreAcq = ""
                If r_DTTran(i).TranExpenses = 0 Then r_DTTran(i).AccExpenses = ""
                If r_DTTran(i).TranFXGnL = 0 Then r_DTTran(i).AccFXGnL = ""
                ' The custodian debit and credit GL codes depend on the fund-currency fee, not on
                ' the custodian-currency fee.
                If r_DTTran(i).CustodianFeeFC = 0 Then
                    r_DTTran(i).CustCreditGL = ""
                    r_DTTran(i).CustDebitGL = ""
                End If
            Next

            ' The adapter writes rows according to their RowState; rows added through AddTran are
            ' inserted. Inside a caller's TransactionScope the write commits only with the scope.
            ClsTransactionTA.Update(r_DTTran)


        End Sub

        ''' <summary>
        ''' Returns the fund's local payment entity when the settlement currency equals the fund
        ''' currency, the foreign one otherwise, and "" when the fund code is not found.
        ''' </summary>
        Function GetPaymentEnt(v_sFundCode As String, v_sSettCurr As String) As String
            Dim dtFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
            Dim taFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            taFund.Connection = GetConnection
            dtFund = taFund.GetDataByCode(v_sFundCode)
            If dtFund.Count > 0 Then
                If v_sSettCurr = dtFund(0).FundCurrency Then
                    Return dtFund(0).PaymentEntityLoc
                Else
                    Return dtFund(0).PaymentEntityFor
                End If
            Else
                Return ""
            End If
        End Function

        ''' <summary>
        ''' Converts the custodian fee from the custodian's settlement currency into the fund
        ''' currency at the trade-date rate, and records that custodian currency on the row.
        ''' </summary>
        Private Sub GetProcCustFeeFC(ByRef r_DRTran As BoDORDAVIOPositionTrnRow)
            Try
                Dim taCustodianSdf As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter
                Dim sCurr As String = ""

                taCustodianSdf.Connection = GetConnection()

                With r_DRTran
                    ' Only a positive fee is converted; zero or negative leaves CustCurrency as a
                    ' single space and CustodianFeeFC at 0.
                    If .CustodianFeeCC > 0 Then
                        sCurr = taCustodianSdf.GetCustSettCurrency(.CustodianCode, .qFundCode, .qStockCode)
                        ' A missing custodian currency stops the whole AddTran, with the
                        ' custodian, fund, stock and the stock's domicile country in the message.
                        If sCurr = "" Then
                            Throw New Exception("Custodian Currency Not Found For Custodian Code : " & .CustodianCode & ", Fund Code : " & .qFundCode & ", Stock Code :  " & .qStockCode & " - With Domicile Country of : " & GetDesc("qCountryID", "aaDORDAVIOSecuritySdf", "qStockCode", .qStockCode, ""))
                        End If

                        .CustCurrency = sCurr


                        ' The fee is multiplied by the rate and not rounded here; CommitTran
                        ' rounds it to 2 decimals. Example: 100.00 at a rate of 0.25 gives 25.
                        .CustodianFeeFC = CDec(.CustodianFeeCC * GetExchgRate(r_DRTran.TradeDate, .CustCurrency, GetFundCurrency(r_DRTran.qFundCode), 1, "T", 3, "", "", GetFundFxSource(r_DRTran.qFundCode)))


                        ' diffRate is fixed at 0, so the next line adds 0 to the fee.
                        Dim diffRate As Double = 0
                        .CustodianFeeFC = .CustodianFeeFC + CDec(Math.Round(.CustodianFeeFC * diffRate, 2))

                    Else
                        .CustCurrency = " "
                        .CustodianFeeFC = 0
                    End If

                    ' CustSettleID is set to a single space on every path through this method.
                    .CustSettleID = " "

                End With
            Catch ex As Exception
                Throw ex
            End Try


        End Sub

        ''' <summary>
        ''' Throws on the first failed rule, with the event ID in most messages. Reference codes are
        ''' checked against their setup tables through CheckRecExist, then product-specific rules
        ''' follow.
        ''' </summary>
        Private Sub CheckTrnMandatory(ByRef r_DRTran As BoDORDAVIOPositionTrnRow)

            With r_DRTran
                If Trim(.qEventTrxID) = "" Then
                    Throw New Exception("Mandatory Field, Transaction ID is Null")
                End If
                If Trim(.qProductType) = "" Then
                    Throw New Exception("Mandatory Field, Product Type is Null")
                End If

                If Trim(.SettCurrency) = "" Then
                    Throw New Exception("Mandatory Field, Settlement Currency is Null")
                End If
                If Not CheckRecExist("qTrnCode", .qTrnCode, "aaDORDAVIOTransactionSdf", "") Then
                    Throw New Exception(.qTrnCode & " is a invalid Transaction Code")
                End If
                If Not CheckRecExist("qFundCode", .qFundCode, "aaDORDAVIOFundSdf", "") Then
                    Throw New Exception(.qFundCode & " is a invalid Fund Code")
                End If
                If Not CheckRecExist("qProductType", .qProductType, "aaDORDAVIOProductTypeSdf", "") Then
                    Throw New Exception(.qProductType & " is a invalid Product Type")
                End If
                If Not CheckRecExist("qCPCode", .qCPCode, "aaDORDAVIOCounterPartySdf", "") Then
                    Throw New Exception(.qCPCode & " is a invalid Counter Party Code")
                End If
                If Not CheckRecExist("qStockCode", .qStockCode, "aaDORDAVIOSecuritySdf", "") Then
                    Throw New Exception(.qStockCode & " is a invalid Stock Code")
                End If

                ' A positive rate is required because later steps divide by ExchgRateSF.
                If .ExchgRateSF <= 0 Then
                    Throw New Exception("Transaction : " & .qEventTrxID & " Exchange Rate must Greater then 0")
                End If

                ' Products other than EQT, CSH and BND get only the general checks above.
                Select Case .qProductType
                    Case "EQT"
                        ' SX, S1 and S2 return before the fee checks, so their fees and CDS
                        ' account are not validated.
                        If (.qTrnCode = "SX" Or .qTrnCode = "S1" Or .qTrnCode = "S2") Then
                            Exit Sub
                        End If
                        ' EQT fees, taxes, levy and custodian fee must each be zero or positive,
                        ' and the CDS account must be non-blank.
                        If .BrokerageFee < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Brokerage Fee must no be a -ve value")
                        End If
                        If .ClearingFee < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Clearing Fee must no be a -ve value")
                        End If
                        If .StampDuty < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Stamp Duty must not be a -ve value")
                        End If
                        If .VATF < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " VAF Foreign must not be a -ve value")
                        End If
                        If .VAT < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " GST must not be a -ve value")
                        End If
                        If .SalesTax < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Sales Tax must not be a -ve value")
                        End If
                        If .TransactionLevy < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Transaction Levy must not be a -ve value")
                        End If
                        If .CustodianFeeCC < 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " Custodian Fee must not be a -ve value")
                        End If
                        If Trim(.qCDSAcc) = "" Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " CDS Account is Null")
                        End If

                    Case "CSH"
                        ' C1 and C2 return before the method, date and sign checks.
                        If .qTrnCode = "C1" Or .qTrnCode = "C2" Then
                            Exit Sub
                        End If
                        If CheckRecExist("qTranMethod", .qTranMethod.ToString, "aaDORDAVIOTranMethodSdf", "") = False Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " - Invalid Transaction Method. ")
                        End If
                        If .MaturityDate < .TradeDate Then
                            Throw New Exception("Transaction :" & .qEventTrxID & " Invalid Maturity Date.")
                        End If
                        ' For this group cost must be positive and both proceeds negative, and the
                        ' value date must not precede the trade date.
                        If .qTrnCode = "RP" Or .qTrnCode = "FP" Or .qTrnCode = "RR" Or .qTrnCode = "FR" Or .qTrnCode = "RF" Or
                            .qTrnCode = "RG" Or .qTrnCode = "RJ" Or .qTrnCode = "FJ" Then
                            If .CostSC <= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Cost must be greater than 0")
                            End If
                            If .SCGrossProceed >= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Gross Proceed must be less than 0")
                            End If

                            If .SCNetProceed >= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Gross Proceed must be less than 0")
                            End If
                            If .ValueDate < .TradeDate Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Invalid Value Date ")
                            End If
                        End If
                        ' For this group the signs are the opposite: cost negative and both
                        ' proceeds positive.
                        If .qTrnCode = "RM" Or .qTrnCode = "FM" Or .qTrnCode = "RW" Or .qTrnCode = "FW" Or
                            .qTrnCode = "RE" Or .qTrnCode = "RH" Or .qTrnCode = "RK" Or .qTrnCode = "FK" Then
                            If .CostSC >= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Cost must be lesser than 0")
                            End If
                            If .SCGrossProceed <= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Gross Proceed must be greater than 0")
                            End If

                            If .SCNetProceed <= 0 Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Gross Proceed must be greater than 0")
                            End If

                        End If

                    Case "BND"
                        ' BX, B1 and B2 return before any bond checks.
                        If (.qTrnCode = "BX" Or .qTrnCode = "B1" Or .qTrnCode = "B2") Then
                            Exit Sub
                        End If

                        ' BM and TM may carry a value date before the trade date; the pay date
                        ' must still not precede the value date.
                        If Not (.qTrnCode = "BM" Or .qTrnCode = "TM") Then

                            If .ValueDate < .TradeDate Then
                                Throw New Exception("Transaction : " & .qEventTrxID & " - Invalid Value Date")
                            End If
                        End If

                        If .PayDate < .ValueDate Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " - Invalid Pay Date")
                        End If

                        If CheckRecExist("qTranMethod", .qTranMethod.ToString, "aaDORDAVIOTranMethodSdf", "") = False Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " - Invalid Transaction Method")
                        End If
                        ' Purchase and sale codes need a non-zero cost; those codes plus BQ and BM
                        ' also need a non-zero face value.
                        If (.qTrnCode = "BP" Or .qTrnCode = "TP" Or .qTrnCode = "BS" Or .qTrnCode = "TS") _
                            AndAlso .CostSC = 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " - Cost cannot be zero")
                        End If
                        If (.qTrnCode = "BP" Or .qTrnCode = "TP" Or .qTrnCode = "BS" Or .qTrnCode = "TS" Or
                            .qTrnCode = "BQ" Or .qTrnCode = "BM") _
                            AndAlso .UnitFaceValue = 0 Then
                            Throw New Exception("Transaction : " & .qEventTrxID & " - FaceValue cannot be zero")
                        End If
                End Select

            End With

        End Sub

        ''' <summary>
        ''' Returns every row stored under the event ID, and throws when there are none.
        ''' </summary>
        Public Function GetTranByEventID(v_sTranID As String) As BoDORDAVIOPositionTrnDataTable
            Dim taTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim dtTran As New BoDORDAVIOPositionTrnDataTable
            Try
                taTran.Connection = GetConnection()
                dtTran = taTran.GetDataByEventID(v_sTranID)

                If dtTran.Rows.Count < 1 Then
                    Throw New Exception("Unable to Get Transaction for TransactionID : " & v_sTranID & ", boDORDAVIOPositionTrn")
                Else
                    Return dtTran
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Reads the accrued valuation setting from the first row for the event ID, and throws when
        ''' there are none.
        ''' </summary>
        Function GetTranCshTrnAccruedValuationByEventID(v_sTranID As String) As Integer
            Dim taTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim dtTran As New BoDORDAVIOPositionTrnDataTable
            taTran.Connection = GetConnection()
            dtTran = taTran.GetDataByEventID(v_sTranID)

            If dtTran.Rows.Count > 0 Then
                Return dtTran(0).CshTrnAccruedValuation
            Else
                Throw New Exception("Unable to Get Transaction for TransactionID : " & v_sTranID & ", boDORDAVIOPositionTrn")
            End If

        End Function


        ''' <summary>
        ''' Without ov_sSQL the parameterised criteria query runs with the global company ID and the
        ''' optional filters; the omitted integer filters arrive as 0.
        ''' </summary>
        Public Function GetTransactionView(Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sProdType As String = Nothing, _
                                       Optional ByVal ov_sAssetClass As String = Nothing, Optional ByVal ov_sTrnCode As String = Nothing, _
                                       Optional ByVal ov_sMasterID As String = Nothing, Optional ByVal ov_iReversalFlag As Integer = Nothing, _
                                       Optional ByVal ov_sEventTrxID As String = Nothing, Optional ByVal ov_dtTradeStart As Date = Nothing,
                                       Optional ByVal ov_dtTradeEnd As Date = Nothing, Optional ByVal ov_iSettFlag As Integer = 0,
                                       Optional ByVal ov_sSQL As String = Nothing) As v_BoDORDAVIOPositionTrnDataTable


            Dim taTran As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionTrnTableAdapter
            Dim dtTran As New v_BoDORDAVIOPositionTrnDataTable
            taTran.Connection = GetConnection()

            Dim CompID As String
            CompID = g_CompanyID

            ' Len of Nothing is 0, so both Nothing and "" choose the criteria query.
            If Len(ov_sSQL) = 0 Then
                dtTran = taTran.GetAllTrnByCommonCriteria(CompID, ov_sFundCode, ov_sProdType, _
                                                          ov_sAssetClass, ov_sTrnCode, ov_sMasterID, _
                                                          ov_iReversalFlag, ov_sEventTrxID, _
                                                          ov_dtTradeStart, ov_dtTradeEnd, ov_iSettFlag)
            Else
                ' The fragment is appended verbatim after "Where 0=0 And", so it must be a
                ' complete predicate over the view's columns.
                dtTran = taTran.Getv_BoDORDAVIOPositionTrn_Dynamic("Select * from v_BoDORDAVIOPositionTrn Where 0=0 And " & ov_sSQL)
            End If
            Return dtTran
        End Function

        ''' <summary>
        ''' Runs the caller's full statement through the adapter; an empty string returns an empty
        ''' table without querying.
        ''' </summary>
        Public Function GetTransaction(ByVal v_sSQL As String) As BoDORDAVIOPositionTrnDataTable

            Dim taTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim dtTran As New BoDORDAVIOPositionTrnDataTable

            taTran.Connection = GetConnection

            If Len(v_sSQL) > 0 Then
                dtTran = taTran.GetDynamic(v_sSQL)
            End If
            Return dtTran
        End Function

        ''' <summary>
        ''' Forces signs for RC rows from the sign of UnitFaceValue and derives foreign-currency
        ''' cost, capital, proceed and control. Example: units 1000, net proceed 5000, CostSC 5000,
        ''' rate 4 give SCNetProceed -5000, CostFC 1250, TranBuyCapital 1250, TranProceed -1250 and
        ''' TranSCControl 5000.
        ''' </summary>
        Public Sub assignValueToMarginCall(ByRef r_DRTran As BoDORDAVIOPositionTrnRow)
            Dim sfl_FundCurr As String = GetFundCurrency(r_DRTran.qFundCode)
            Dim sfl_StockCurrCD As String = GetStockCurrency(r_DRTran.qStockCode)
            Dim dfl_ShareCap As Double = CDbl(GetDesc("Basis", "v_aaCshSecPdf", "qStockCode", r_DRTran.qStockCode, ""))

            ' Zero units take the Else branch, so they get positive proceeds and negative cost.
            If r_DRTran.UnitFaceValue > 0 Then
                r_DRTran.UnitFaceValue = Math.Abs(r_DRTran.UnitFaceValue)
                r_DRTran.SCNetProceed = -1 * Math.Abs(r_DRTran.SCNetProceed)
                ' Gross proceed is rebuilt from the net proceed, so any gross value the caller set
                ' is replaced.
                r_DRTran.SCGrossProceed = -1 * Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.CostSC = Math.Abs(r_DRTran.CostSC)
                ' CostFC divides by ExchgRateSF, so a zero rate makes this line throw before
                ' CheckTrnMandatory could reject it.
                r_DRTran.CostFC = Math.Abs(CDec(CDec(r_DRTran.CostSC) / r_DRTran.ExchgRateSF))
                r_DRTran.TranBuyCapital = Math.Abs(r_DRTran.CostFC)
            Else
                r_DRTran.UnitFaceValue = -1 * Math.Abs(r_DRTran.UnitFaceValue)
                r_DRTran.SCNetProceed = Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.SCGrossProceed = Math.Abs(r_DRTran.SCNetProceed)
                r_DRTran.CostSC = -1 * Math.Abs(r_DRTran.CostSC)
                r_DRTran.CostFC = -1 * Math.Abs(CDec(CDec(r_DRTran.CostSC) / r_DRTran.ExchgRateSF))
                r_DRTran.TranBuyCapital = -1 * Math.Abs(r_DRTran.CostFC)
            End If

            ' Income and FX are zeroed first, so the TranProceed computed below equals minus the
            ' capital.
            r_DRTran.TranIncome = 0
            r_DRTran.TranFXGnL = 0
            r_DRTran.UnitFaceValue = r_DRTran.UnitFaceValue
            r_DRTran.SCNetProceed = r_DRTran.SCNetProceed
            r_DRTran.SCGrossProceed = r_DRTran.SCGrossProceed
            r_DRTran.TranBuyCapital = r_DRTran.TranBuyCapital
            r_DRTran.TranIncome = r_DRTran.TranIncome

            '2) Trn Balance Sheet A/C 
            'Note : Please ensure the only one of the below values true , else will cause imbalance GL
            '1. Trn Cur=Stock Cur Take only Settle Amt Trn
            '2. Fund Cur="MYR" Take only Settled Amt Trn 
            '3. All Base Ccy and Trn Ccy in "MYR" Take only Settle Amt Trn 
            'Take only The Settle Amt A/C 
            '1. TranProceed 
            '2. TranBuyCapital 
            '3. TranIncome 
            '4. TranFXGnL 

            'Note : Abit difference others case , just take the settle amt need recal -ve , just take -ve same like ""SCNetProceed"
            r_DRTran.TranProceed = CDec((r_DRTran.TranBuyCapital + r_DRTran.TranIncome + r_DRTran.TranFXGnL) * -1)
            ' The control leg is the negated SC net proceed, mirroring the sign of the proceed leg
            ' set just above.
            r_DRTran.TranSCControl = -r_DRTran.SCNetProceed
            r_DRTran.TranFXGnL = r_DRTran.TranFXGnL 'Handle on Front End

            r_DRTran.CostSC = r_DRTran.CostSC
            r_DRTran.CostFC = r_DRTran.CostFC
            r_DRTran.TranIncome = r_DRTran.TranIncome
            ' Gains and amortisation are zeroed, so capital and proceed are the only non-zero legs
            ' CommitTran balances for RC rows.
            r_DRTran.TranGains = 0
            r_DRTran.TranAmortAccre = 0 'Handle on Front End
            r_DRTran.TranExpenses = r_DRTran.TranExpenses

            '*****************************************
            'Update ICS TranCtrl And Proceed
            Dim tcl_Trn As New ClassTransaction
            ' When settlement and fund currencies match, the control and proceed just computed are
            ' zeroed again.
            tcl_Trn.SetTranCurCtrl(r_DRTran.SettCurrency, GetFundCurrency(r_DRTran.qFundCode), r_DRTran)

        End Sub

        ''' <summary>
        ''' For each row of v_DT (needing qFundCode, qStockCode, qMasterID and qProductType) loads
        ''' the holding's history, builds one adjustment transaction from it, adds, commits and
        ''' rolls it. Edit type "V" sets units and amounts, "D" may change maturity, valuation
        ''' method and accrued setting, and "R" replaces yields and reference price.
        ''' </summary>
        Public Sub AddMultipurposeTrn(v_DT As DataTable, v_sEditType As String, v_dtHstDate As Date, v_dtAccDate As Date, v_dUnit As Decimal, v_dExFaceValue As Decimal,
                                      v_dPrice As Double, v_dCostSC As Decimal, v_dPreAcqSC As Decimal, v_dIncome As Decimal, v_dExpenses As Decimal, v_dAmortAccre As Decimal,
                                      v_dGains As Decimal, v_bImpairment As Boolean, v_dGrossProceed As Decimal, v_dNetProceed As Decimal,
                                      v_dExchgRate As Double, v_dPurchaseYTM As Double, v_dAmortYTM As Double, v_dRefPrice As Double,
                                      v_dtMatDate As Date, v_bChgMatDate As Boolean, v_sValMethod As String, v_bChgValMethod As Boolean,
                                      v_iCshMstAcrVal As Integer, v_bChgCshMstAcrVal As Boolean, v_sCPCode As String, v_sRemarks As String, v_sRefNo As String)


            Dim tcl_tranTableAdd As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            tcl_tranTableAdd.Connection = GetConnection()

            Dim vEditType As Object

            Dim tct_TrnMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            tct_TrnMstHst.Connection = GetConnection()

            Dim dt_tran As BoDORDAVIOPositionTrnDataTable
            Dim dr_tran As BoDORDAVIOPositionTrnRow
            Dim dt_MstHst As BoDORDAVIOPositionMstHstDataTable
            Dim tcl_GenRoll As New ClassGenRoll
            Dim bCheckBackHstRec As Integer = 0
            Dim dteBizDate As Date
            Dim qSeqN As String = ""
            Dim iLotNum As Integer = 1
            Dim sProdtCode As String = "EQT"

            Dim sWarningMsg As String = ""

            ' One scope spans all rows, so an exception on any row rolls back every transaction
            ' written before it.
            Using trscope As New Transactions.TransactionScope
                For i As Integer = 0 To v_DT.Rows.Count - 1

                    dt_tran = New BoDORDAVIOPositionTrnDataTable
                    dt_MstHst = New BoDORDAVIOPositionMstHstDataTable
                    sWarningMsg = ""

                    ' The business date comes from the close cycle of the row's fund and stock.
                    dteBizDate = GetBoBizDate(GetCloseCycle(v_DT(i)("qFundCode"), v_DT(i)("qStockCode")), 0)

                    ' When the history date equals the business date, the lookup gets flag 1 and
                    ' the default date instead of the history date.
                    If v_dtHstDate = dteBizDate Then
                        bCheckBackHstRec = 1
                    Else
                        bCheckBackHstRec = 0
                    End If

                    dt_MstHst = tct_TrnMstHst.GetDataByHistoryDateNMasterID(IIf(dteBizDate = v_dtHstDate, g_dtDefaultDate, v_dtHstDate), v_DT(i)("qMasterID"), bCheckBackHstRec)

                    ' A missing holding stops the whole batch, since the scope is not completed.
                    If dt_MstHst.Rows.Count < 1 Then Throw New Exception("Holding not found for Master ID: " & v_DT(i)("qMasterID"))

                    dr_tran = dt_tran.NewBoDORDAVIOPositionTrnRow
                    dr_tran = InitTranDR(dt_tran)
                    Dim sgn As Integer = IIf(v_dUnit < 0, -1, 1)

                    ' Non-"V" edits use lot number 2, so codes end in "2"; "V" keeps "1".
                    If v_sEditType <> "V" Then iLotNum = 2

                    ' Example: a BND holding edited with "D" gets qTrnCode "B2" and product code
                    ' "BND"; an EQT "V" impairment gets "S1" here, which becomes "SX" below, with
                    ' product code "EQA".
                    Select Case v_DT(i).Item("qProductType")
                        Case "EQT"
                            qSeqN = "S" & CType(iLotNum, String)
                            sProdtCode = IIf(v_sEditType = "V" And v_bImpairment, "EQA", "EQT")
                        Case "BND"
                            qSeqN = "B" & CType(iLotNum, String)
                            sProdtCode = IIf(v_sEditType = "V" And v_bImpairment, "BNA", "BND")
                        Case "CSH"
                            qSeqN = "C" & CType(iLotNum, String)
                            sProdtCode = "CSH"
                        Case "DEV"
                            qSeqN = "D" & CType(iLotNum, String)
                            sProdtCode = "DEV"
                        Case "FWD"
                            qSeqN = "W" & CType(iLotNum, String)
                            sProdtCode = "FWD"
                        Case "LNK"
                            qSeqN = "L" & CType(iLotNum, String)
                            sProdtCode = "LNK"
                        Case "IRS"
                            qSeqN = "I" & CType(iLotNum, String)
                            sProdtCode = "IRS"
                        Case Else
                            qSeqN = "E" & CType(iLotNum, String)
                            sProdtCode = "EQT"
                    End Select

                    With dr_tran
                        .qEventTrxID = RiskkRunNo(g_CompanyID, sProdtCode)
                        .qTrnCode = qSeqN
                        ' Product, fund, stock and master IDs come from the holding history row,
                        ' not from v_DT.
                        .qProductType = dt_MstHst(0).qProductType
                        .qFundCode = dt_MstHst(0).qFundCode
                        .qStockCode = dt_MstHst(0).qStockCode
                        .MasterBuyID = dt_MstHst(0).qMasterID
                        .qMasterID = dt_MstHst(0).qMasterID
                        .qTranMethod = dt_MstHst(0).iMultiEvtFlag
                        .SettleID = ""
                        .SettleGroup = ""
                        .qCDSAcc = "N/A"
                        .TradeDate = v_dtAccDate
                        .ValueDate = v_dtAccDate
                        .PayDate = v_dtAccDate
                        .AccDate = v_dtAccDate
                        .qCPCode = v_sCPCode
                        .PurchaseDate = dt_MstHst(0).PurchaseDate
                        .ParcelID = dt_MstHst(0).ParcelID
                        .CshRollOverFlag = CInt(dt_MstHst(0).CheckValReturn)
                        .qVoucherID = v_sRefNo
                        .ParcelAveFlag = "Parcel"

                        ' A zero v_dExchgRate looks up the fund-to-settlement rate at the
                        ' accounting date. The SettCurrency read here is the InitTranDR default,
                        ' because the stock currency is only assigned further down.
                        .ExchgRateSF = IIf(v_dExchgRate = 0, GetExchgRate(v_dtAccDate, GetFundCurrency(.qFundCode), .SettCurrency, 1, "T", 3, "", "", GetFundFxSource(.qFundCode)), v_dExchgRate)

                        If v_sEditType = "V" Then
                            If Trim(sWarningMsg) <> "" Then
                                Throw New Exception(sWarningMsg)
                            End If
                        ElseIf Trim(sWarningMsg) <> "" Then
                            .ExchgRateSF = 1
                        End If

                        ' Maturity, valuation method and accrued valuation change only for "D"
                        ' edits with their change flag set; otherwise the holding's values are
                        ' kept.
                        .MaturityDate = IIf((v_sEditType = "D" And v_bChgMatDate), v_dtMatDate, dt_MstHst(0).MaturityDate)
                        .ValMethod = IIf((v_sEditType = "D" And v_bChgValMethod), v_sValMethod, dt_MstHst(0).ValMethod)

                        .CshTrnAccruedValuation = IIf((v_sEditType = "D" And v_bChgCshMstAcrVal), v_iCshMstAcrVal, dt_MstHst(0).CshMstAccruedValuation)

                        ' "R" edits take the supplied yields and reference price; other edits copy
                        ' them from the holding, and WSYTM mirrors TranYTM.
                        .TranYTM = IIf(v_sEditType = "R", v_dPurchaseYTM, dt_MstHst(0).PurchaseYTM)
                        .AmortYTM = IIf(v_sEditType = "R", v_dAmortYTM, dt_MstHst(0).AmortYTM)
                        .fTranRefPrice = IIf(v_sEditType = "R", v_dRefPrice, dt_MstHst(0).fRefPrice)
                        .WSYTM = .TranYTM

                        ' Only "V" edits set quantities and amounts. Example: CostSC 1000.00 at
                        ' rate 4 gives CostFC 250.00, which also becomes TranBuyCapital.
                        If v_sEditType = "V" Then
                            If v_bImpairment = True Then .qTrnCode = Left(.qTrnCode, 1) & "X"
                            .UnitFaceValue = Math.Round(v_dUnit, 4, MidpointRounding.AwayFromZero)
                            .TranPrice = v_dPrice
                            .WSPrice = v_dPrice
                            .CostSC = Math.Round(v_dCostSC, 2, MidpointRounding.AwayFromZero)
                            .CostFC = CDec(Math.Round(.CostSC / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            .SCNetProceed = Math.Round(v_dNetProceed, 2, MidpointRounding.AwayFromZero)

                            ' The test is on the supplied rate, so a rate of 0 (looked up above)
                            ' also sets the proceed and control legs.
                            If v_dExchgRate <> 1 Then
                                .TranProceed = CDec(Math.Round(.SCNetProceed / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                                .TranSCControl = -.SCNetProceed
                            End If
                            .TranBuyCapital = .CostFC
                            '*** Sales Related
                            .SCGrossProceed = v_dGrossProceed
                            ' Income, amortisation and gains are negated after conversion;
                            ' expenses and pre-acquisition keep the caller's sign, and ClearingFee
                            ' carries the unconverted pre-acquisition amount.
                            .TranExpenses = CDec(Math.Round(v_dExpenses / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            .TranIncome = CDec(-Math.Round(v_dIncome / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            .TranAmortAccre = CDec(-Math.Round(v_dAmortAccre / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            .TranPreAcq = CDec(Math.Round(v_dPreAcqSC / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            .ClearingFee = Math.Round(v_dPreAcqSC, 2, MidpointRounding.AwayFromZero)
                            .TranGains = CDec(-Math.Round(v_dGains / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                            '*******
                            .ExFaceValue = Math.Round(v_dExFaceValue, 4, MidpointRounding.AwayFromZero)
                        End If
                        .MarriedDeal = "NO"
                        .BrokerageFee = 0
                        .StampDuty = 0
                        .CustodianFeeCC = 0
                        .CustodianFeeFC = 0
                        .CustodianCode = ""
                        .CustDebitGL = ""
                        .CustCreditGL = ""
                        .VAT = 0
                        .BaseMasterUnits = dt_MstHst(0).UnitFaceValue

                        ' Settlement currency becomes the stock's currency, and the payment entity
                        ' is chosen by comparing it with the fund currency.
                        .SettCurrency = GetStockCurrency(.qStockCode)
                        .PaymentEntity = GetPaymentEnt(.qFundCode, .SettCurrency)
                        .Remarks = v_sRemarks

                        .LCD = dt_MstHst(0).LCD
                        .NCD = dt_MstHst(0).NCD

                        ' AddTran recomputes SettFlag from the code and SCNetProceed, replacing
                        ' this value.
                        .SettFlag = IIf(.SCNetProceed = 0, -1, 0)
                        .ReversalFlag = ReversalStatus.Normal
                        .TrialBalanceRef = ""
                        .qEvtDeclareID = ""
                        .CustCurrency = " "
                        .CustSettleID = ""
                        ' Capital processing and process dates are set to 1 January 3000.
                        .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                        .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                        .qInvType = dt_MstHst(0).qInvType
                        .DealerKeyInDate = G_dtSysNow()
                        .DealerKeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        .KeyInDate = G_dtSysNow()
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    End With

                    ' The row's ValMethod is passed as the override, so GetTranValMethod runs only
                    ' when that value is empty.
                    AddTran(dt_tran, dr_tran, True, "", dr_tran.ValMethod)

                    ' Each row is committed on its own before the roll, and Roll receives the
                    ' row's accounting date, product, fund, stock and master ID.
                    CommitTran(dt_tran)

                    tcl_GenRoll.Roll(dr_tran.AccDate, dr_tran.qProductType, dr_tran.qFundCode, dr_tran.qStockCode, dr_tran.qMasterID)


                Next

                ' Completing after the loop commits all rows and rolls together at the end of the
                ' Using block.
                trscope.Complete()

            End Using

        End Sub

        ''' <summary>
        ''' Runs the valuation method procedure for fund, stock, investment type, master ID,
        ''' accounting date and company, and returns the first row's method; no row throws.
        ''' </summary>
        Public Function GetTranValMethod(ByVal v_DRTran As BoDORDAVIOPositionTrnRow) As String
            Dim taValMethod As New dsSDFSystemTableAdapters.spGetTranValMethodTableAdapter
            Dim dtValMethod As New dsSDFSystem.spGetTranValMethodDataTable

            taValMethod.Connection = GetConnection

            dtValMethod = taValMethod.GetData(v_DRTran.qFundCode, v_DRTran.qStockCode, v_DRTran.qInvType, v_DRTran.qMasterID, v_DRTran.AccDate, g_CompanyID)

            If dtValMethod.Rows.Count > 0 Then
                Return dtValMethod(0).ValMethod
            Else
                Throw New Exception("Unable to get Valuation Method for Fund Code: " & v_DRTran.qFundCode & " and Stock Code: " & v_DRTran.qStockCode)
            End If

        End Function

        ''' <summary>
        ''' Copies the transaction for v_sTrnID into a new "PTR" transaction carrying the adjusted
        ''' amounts, commits it, then reverses the original within one scope. Returns the new event
        ''' ID, or "" when the original is not found.
        ''' </summary>
        Public Function IncomeAdjUpdateTransaction(ByVal v_sTrnID As String, v_SCGrossProceed As Double, v_SCNetProceed As Double, v_BrokerageFee As Double, v_ClearingFee As Double, _
                                  v_StampDuty As Double, v_OtherFee As Double, v_VAT As Double, v_TranProceed As Double, v_TranIncome As Double, v_TranGains As Double, _
                                  v_TranAmortAccre As Double, v_TranExpenses As Double, v_TranBuyCapital As Double, v_CummFV As Double, v_TranPreAcq As Double, _
                                  v_CummCost As Double, v_Remarks As String, v_chkBackDated As Boolean, v_AccDate As Date, v_RevDate As Date) As String
            Dim ClsTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            ClsTrn.Connection = GetConnection

            Dim dtTrn As New BoDORDAVIOPositionTrnDataTable
            dtTrn = ClsTrn.GetDataByEventID(v_sTrnID)

            Dim newDtTrn As New BoDORDAVIOPositionTrnDataTable
            Dim newDrTrn As BoDORDAVIOPositionTrnRow = newDtTrn.NewBoDORDAVIOPositionTrnRow
            Dim RetTRANSACTION As String = ""
            If dtTrn.Rows.Count > 0 Then
                ' Each supplied amount takes the sign of the original's field. Example: original
                ' SCNetProceed -500 and input 480 give -480.
                If dtTrn(0)("SCGrossProceed") < 0 Then
                    v_SCGrossProceed = Math.Abs(v_SCGrossProceed) * -1
                Else
                    v_SCGrossProceed = Math.Abs(v_SCGrossProceed)
                End If
                If dtTrn(0)("SCNetProceed") < 0 Then
                    v_SCNetProceed = Math.Abs(v_SCNetProceed) * -1
                Else
                    v_SCNetProceed = Math.Abs(v_SCNetProceed)
                End If
                If dtTrn(0)("BrokerageFee") < 0 Then
                    v_BrokerageFee = Math.Abs(v_BrokerageFee) * -1
                Else
                    v_BrokerageFee = Math.Abs(v_BrokerageFee)
                End If
                If dtTrn(0)("ClearingFee") < 0 Then
                    v_ClearingFee = Math.Abs(v_ClearingFee) * -1
                Else
                    v_ClearingFee = Math.Abs(v_ClearingFee)
                End If
                If dtTrn(0)("StampDuty") < 0 Then
                    v_StampDuty = Math.Abs(v_StampDuty) * -1
                Else
                    v_StampDuty = Math.Abs(v_StampDuty)
                End If
                If dtTrn(0)("OtherFee") < 0 Then
                    v_OtherFee = Math.Abs(v_OtherFee) * -1
                Else
                    v_OtherFee = Math.Abs(v_OtherFee)
                End If
                If dtTrn(0)("VAT") < 0 Then
                    v_VAT = Math.Abs(v_VAT) * -1
                Else
                    v_VAT = Math.Abs(v_VAT)
                End If
                If dtTrn(0)("TranProceed") < 0 Then
                    v_TranProceed = Math.Abs(v_TranProceed) * -1
                Else
                    v_TranProceed = Math.Abs(v_TranProceed)
                End If
                ' Income, gains and pre-acquisition are forced negative whatever the original's
                ' sign.
                v_TranIncome = Math.Abs(v_TranIncome) * -1
                v_TranGains = Math.Abs(v_TranGains) * -1
                If dtTrn(0)("TranAmortAccre") < 0 Then
                    v_TranAmortAccre = Math.Abs(v_TranAmortAccre) * -1
                Else
                    v_TranAmortAccre = Math.Abs(v_TranAmortAccre)
                End If
                If dtTrn(0)("TranExpenses") < 0 Then
                    v_TranExpenses = Math.Abs(v_TranExpenses) * -1
                Else
                    v_TranExpenses = Math.Abs(v_TranExpenses)
                End If
                If dtTrn(0)("TranBuyCapital") < 0 Then
                    v_TranBuyCapital = Math.Abs(v_TranBuyCapital) * -1
                Else
                    v_TranBuyCapital = Math.Abs(v_TranBuyCapital)
                End If
                v_TranPreAcq = Math.Abs(v_TranPreAcq) * -1

                ' Copies every column by position, including GL codes and status fields; both
                ' tables share one schema, so the indexes line up.
                For i As Integer = 0 To dtTrn.Columns.Count - 1
                    newDrTrn(i) = dtTrn(0)(i)
                Next
                With newDrTrn
                    .qEventTrxID = RiskkRunNo(g_CompanyID, "PTR")
                    RetTRANSACTION = .qEventTrxID
                    .SCGrossProceed = v_SCGrossProceed
                    .SCNetProceed = v_SCNetProceed
                    .BrokerageFee = v_BrokerageFee
                    .ClearingFee = v_ClearingFee
                    .StampDuty = v_StampDuty
                    .OtherFee = v_OtherFee
                    .VAT = v_VAT
                    .TranProceed = v_TranProceed
                    .TranIncome = v_TranIncome
                    .TranGains = v_TranGains
                    .TranAmortAccre = v_TranAmortAccre
                    .TranExpenses = v_TranExpenses
                    .TranBuyCapital = v_TranBuyCapital
                    .CummFV = v_CummFV
                    .TranPreAcq = v_TranPreAcq
                    .CummCost = v_CummCost
                    .Remarks = v_Remarks
                    .AccDate = v_AccDate

                    .SettleID = ""
                    .SettFlag = SettlementStatus.Unsettle
                    .ReversalFlag = ReversalStatus.Normal
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    .VATF = 0
                    .SalesTax = 0
                    .TransactionLevy = 0

                    ' Face value is kept only for BND and SBL.
                    If Not .qProductType = "BND" And Not .qProductType = "SBL" Then
                        .UnitFaceValue = 0
                    End If

                    ' BI keeps the original's fees, expenses, pre-acquisition, FX, gains and
                    ' amortisation; only proceeds, income, capital and the cumulative fields take
                    ' new values.
                    If .qTrnCode = "BI" Then
                        .TranPreAcq = dtTrn(0).TranPreAcq
                        .TranExpenses = dtTrn(0).TranExpenses
                        .BrokerageFee = dtTrn(0).BrokerageFee
                        .ClearingFee = dtTrn(0).ClearingFee
                        .StampDuty = dtTrn(0).StampDuty
                        .OtherFee = dtTrn(0).OtherFee
                        .VAT = dtTrn(0).VAT
                        .TranFXGnL = dtTrn(0).TranFXGnL
                        .TranGains = dtTrn(0).TranGains
                        .TranAmortAccre = dtTrn(0).TranAmortAccre
                    End If

                    ' For ZB the net proceed turns positive, amortisation comes from the negated
                    ' OtherFee input and expenses from the StampDuty input; the other legs keep
                    ' the original's values.
                    If .qTrnCode = "ZB" Then
                        .SCNetProceed = Math.Abs(v_SCNetProceed)
                        .TranAmortAccre = Math.Abs(v_OtherFee) * -1
                        .TranExpenses = Math.Abs(v_StampDuty)
                        .TranPreAcq = dtTrn(0).TranPreAcq
                        .BrokerageFee = dtTrn(0).BrokerageFee
                        .ClearingFee = dtTrn(0).ClearingFee
                        .StampDuty = dtTrn(0).StampDuty
                        .OtherFee = dtTrn(0).OtherFee
                        .VAT = dtTrn(0).VAT
                        .TranFXGnL = dtTrn(0).TranFXGnL
                        .TranIncome = dtTrn(0).TranIncome
                        .TranGains = dtTrn(0).TranGains
                        .TranBuyCapital = dtTrn(0).TranBuyCapital
                    End If

                    ' With matching currencies the control leg is zeroed and the GL codes are
                    ' rotated when control and proceed differ. AddTran below runs with GetAccGL
                    ' True and resolves these GL fields again.
                    If .SettCurrency = GetFundCurrency(.qFundCode) Then
                        .TranSCControl = 0
                        If .AccSCControl <> .AccProceed Then
                            .AccSCNetProceed = .AccProceed
                            .AccProceed = .AccSCControl
                        End If
                        ' BI in the fund currency also zeroes FX, amortisation, gains and capital.
                        If .qTrnCode = "BI" Then
                            .TranFXGnL = 0
                            .TranAmortAccre = 0
                            .TranGains = 0
                            .TranBuyCapital = 0
                        End If
                    Else
                        .TranSCControl = .SCNetProceed * -1
                    End If

                    ' ZB records the original's accounting date as RevDate on the new row.
                    If .qTrnCode = "ZB" Then
                        .Item("RevDate") = dtTrn(0)("AccDate")
                    End If
                End With

                ' The insert and the reversal commit together only when Complete is reached.
                Using trsScope As New Transactions.TransactionScope
                    'BackDated
                    'make sure the delete trn handle not the tran which yet figure the End of Date

                    AddTran(newDtTrn, newDrTrn, True, newDrTrn.SettCurrency, "")

                    CommitTran(newDtTrn)

                    Dim ReverseTran As New ClassReverse
                    ' ZB reverses on v_AccDate alone; otherwise a non-back-dated adjustment
                    ' reverses from the close-cycle business date to GetBoBizDate(0, 0), and a
                    ' back-dated one from v_AccDate to v_RevDate.
                    If newDtTrn(0).qTrnCode = "ZB" Then
                        ReverseTran.TranReverse(v_sTrnID, v_AccDate, v_AccDate)
                    ElseIf v_chkBackDated = False Then
                        Dim fromDate As Date = GetBoBizDate(GetCloseCycle(dtTrn(0).qFundCode, dtTrn(0).qStockCode), 0)
                        Dim todate As Date = GetBoBizDate(0, 0)
                        ReverseTran.TranReverse(v_sTrnID, fromDate, todate)
                    Else
                        ReverseTran.TranReverse(v_sTrnID, v_AccDate, v_RevDate)
                    End If
                    'BackDated
                    trsScope.Complete()
                End Using 'End of TransactionScope - NOTE: COMMIT to Database now

            End If
            ' The event ID is set only inside the found branch, so "" means the source transaction
            ' was not found.
            Return RetTRANSACTION

        End Function

        ''' <summary>
        ''' Splits the transaction for v_sTrnID into two new "PTR" transactions, one with the
        ''' supplied amounts and one with the remainder, then reverses the original. Returns both
        ''' IDs joined by a comma, or "" when not found.
        ''' </summary>
        Public Function IncomeAdjSplitTransaction(ByVal v_sTrnID As String, v_SCGrossProceed As Double, v_SCNetProceed As Double, v_BrokerageFee As Double, v_ClearingFee As Double, _
                                  v_StampDuty As Double, v_OtherFee As Double, v_VAT As Double, v_TranProceed As Double, v_TranIncome As Double, v_TranGains As Double,
                                  v_TranAmortAccre As Double, v_TranExpenses As Double, v_TranBuyCapital As Double, v_CummFV As Double, v_TranPreAcq As Double,
                                  v_CummCost As Double, v_Remarks As String, v_chkBackDated As Boolean, v_AccDate As Date, v_RevDate As Date) As String
            Dim ClsTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            ClsTrn.Connection = GetConnection

            Dim dtTrn As New BoDORDAVIOPositionTrnDataTable
            dtTrn = ClsTrn.GetDataByEventID(v_sTrnID)

            Dim newDtTrn As New BoDORDAVIOPositionTrnDataTable
            Dim newDrTrn As BoDORDAVIOPositionTrnRow = newDtTrn.NewBoDORDAVIOPositionTrnRow
            ' Both rows are created from the same table before either is added, so AddTran can
            ' append both and one CommitTran writes them.
            Dim newDrTrn2 As BoDORDAVIOPositionTrnRow = newDtTrn.NewBoDORDAVIOPositionTrnRow
            Dim RetTRANSACTIONStr As String = ""


            If dtTrn.Rows.Count > 0 Then
                ' Sign alignment works as in IncomeAdjUpdateTransaction: the original's sign wins,
                ' and income, gains and pre-acquisition become negative.
                If dtTrn(0)("SCGrossProceed") < 0 Then
                    v_SCGrossProceed = Math.Abs(v_SCGrossProceed) * -1
                Else
                    v_SCGrossProceed = Math.Abs(v_SCGrossProceed)
                End If
                If dtTrn(0)("SCNetProceed") < 0 Then
                    v_SCNetProceed = Math.Abs(v_SCNetProceed) * -1
                Else
                    v_SCNetProceed = Math.Abs(v_SCNetProceed)
                End If
                If dtTrn(0)("BrokerageFee") < 0 Then
                    v_BrokerageFee = Math.Abs(v_BrokerageFee) * -1
                Else
                    v_BrokerageFee = Math.Abs(v_BrokerageFee)
                End If
                If dtTrn(0)("ClearingFee") < 0 Then
                    v_ClearingFee = Math.Abs(v_ClearingFee) * -1
                Else
                    v_ClearingFee = Math.Abs(v_ClearingFee)
                End If
                If dtTrn(0)("StampDuty") < 0 Then
                    v_StampDuty = Math.Abs(v_StampDuty) * -1
                Else
                    v_StampDuty = Math.Abs(v_StampDuty)
                End If
                If dtTrn(0)("OtherFee") < 0 Then
                    v_OtherFee = Math.Abs(v_OtherFee) * -1
                Else
                    v_OtherFee = Math.Abs(v_OtherFee)
                End If
                If dtTrn(0)("VAT") < 0 Then
                    v_VAT = Math.Abs(v_VAT) * -1
                Else
                    v_VAT = Math.Abs(v_VAT)
                End If
                If dtTrn(0)("TranProceed") < 0 Then
                    v_TranProceed = Math.Abs(v_TranProceed) * -1
                Else
                    v_TranProceed = Math.Abs(v_TranProceed)
                End If
                v_TranIncome = Math.Abs(v_TranIncome) * -1
                v_TranGains = Math.Abs(v_TranGains) * -1
                If dtTrn(0)("TranAmortAccre") < 0 Then
                    v_TranAmortAccre = Math.Abs(v_TranAmortAccre) * -1
                Else
                    v_TranAmortAccre = Math.Abs(v_TranAmortAccre)
                End If
                If dtTrn(0)("TranExpenses") < 0 Then
                    v_TranExpenses = Math.Abs(v_TranExpenses) * -1
                Else
                    v_TranExpenses = Math.Abs(v_TranExpenses)
                End If
                If dtTrn(0)("TranBuyCapital") < 0 Then
                    v_TranBuyCapital = Math.Abs(v_TranBuyCapital) * -1
                Else
                    v_TranBuyCapital = Math.Abs(v_TranBuyCapital)
                End If
                v_TranPreAcq = Math.Abs(v_TranPreAcq) * -1

                For i As Integer = 0 To dtTrn.Columns.Count - 1
                    newDrTrn(i) = dtTrn(0)(i)
                    newDrTrn2(i) = dtTrn(0)(i)
                Next

                'Calculate Portion of Forex in Reversal Tran before assigning values to new tran
                Dim dblSplitPct As Double = If(dtTrn(0).SCGrossProceed = 0, 0.0, v_SCGrossProceed / dtTrn(0).SCGrossProceed)
                Dim dblSplitFX As Double = Math.Round(dtTrn(0).TranFXGnL * dblSplitPct, 2)

                'Insert first two trn with SplitFX        
                With newDrTrn
                    .qEventTrxID = RiskkRunNo(g_CompanyID, "PTR")
                    RetTRANSACTIONStr = .qEventTrxID
                    .Remarks = v_Remarks
                    .AccDate = v_AccDate
                    .SCGrossProceed = v_SCGrossProceed
                    .SCNetProceed = v_SCNetProceed
                    .BrokerageFee = v_BrokerageFee
                    .ClearingFee = v_ClearingFee
                    .StampDuty = v_StampDuty
                    .OtherFee = v_OtherFee
                    .VAT = v_VAT
                    .TranProceed = v_TranProceed
                    .TranIncome = v_TranIncome
                    .TranGains = v_TranGains
                    .TranAmortAccre = v_TranAmortAccre
                    .TranExpenses = v_TranExpenses
                    .TranBuyCapital = v_TranBuyCapital
                    .CummFV = v_CummFV
                    .TranPreAcq = v_TranPreAcq
                    .CummCost = v_CummCost
                    .TranFXGnL = dblSplitFX

                    .SettleID = ""
                    ' Both split rows are stored with transaction method 1, whatever the original
                    ' had.
                    .qTranMethod = 1
                    .SettFlag = SettlementStatus.Unsettle
                    .ReversalFlag = ReversalStatus.Normal
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    .VATF = 0
                    .SalesTax = 0
                    .TransactionLevy = 0
                    ' Face value is zeroed on both rows for every product type.
                    .UnitFaceValue = 0

                    ' A rate of exactly 1 zeroes the control and proceed legs; otherwise control
                    ' is the negated SC net proceed.
                    If .ExchgRateSF = 1 Then
                        .TranSCControl = 0
                        .TranProceed = 0
                    Else
                        .TranSCControl = .SCNetProceed * -1
                    End If

                End With

                'Insert second two trn without SplitFC = Original Fx - first Trn Fx
                With newDrTrn2
                    .qEventTrxID = RiskkRunNo(g_CompanyID, "PTR")
                    RetTRANSACTIONStr &= "," & .qEventTrxID
                    .Remarks = v_Remarks
                    .AccDate = v_AccDate
                    ' The second row holds original minus first. Example: original net -1000 and
                    ' first -400 give -600, so both rows together restore the original totals.
                    .SCGrossProceed = dtTrn(0).SCGrossProceed - v_SCGrossProceed
                    .SCNetProceed = dtTrn(0).SCNetProceed - v_SCNetProceed
                    .BrokerageFee = dtTrn(0).BrokerageFee - v_BrokerageFee
                    .ClearingFee = dtTrn(0).ClearingFee - v_ClearingFee
                    .StampDuty = dtTrn(0).StampDuty - v_StampDuty
                    .OtherFee = dtTrn(0).OtherFee - v_OtherFee
                    .VAT = dtTrn(0).VAT - v_VAT
                    .TranProceed = dtTrn(0).TranProceed - v_TranProceed
                    .TranIncome = dtTrn(0).TranIncome - v_TranIncome
                    .TranGains = dtTrn(0).TranGains - v_TranGains
                    .TranAmortAccre = dtTrn(0).TranAmortAccre - v_TranAmortAccre
                    .TranExpenses = dtTrn(0).TranExpenses - v_TranExpenses
                    .TranBuyCapital = dtTrn(0).TranBuyCapital - v_TranBuyCapital
                    .CummFV = dtTrn(0).CummFV - v_CummFV
                    .TranPreAcq = dtTrn(0).TranPreAcq - v_TranPreAcq
                    .CummCost = dtTrn(0).CummCost - v_CummCost
                    .TranFXGnL = dtTrn(0).TranFXGnL - dblSplitFX
                    .SettleID = ""
                    .qTranMethod = 1
                    .SettFlag = SettlementStatus.Unsettle
                    .ReversalFlag = ReversalStatus.Normal
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    .VATF = 0
                    .SalesTax = 0
                    .TransactionLevy = 0
                    .UnitFaceValue = 0

                    If .ExchgRateSF = 1 Then
                        .TranSCControl = 0
                        .TranProceed = 0
                    Else
                        .TranSCControl = .SCNetProceed * -1
                    End If
                End With

                ' Both rows go into one table and one CommitTran, and the original is reversed in
                ' the same scope, so all three changes commit or roll back together.
                Using trsScope As New Transactions.TransactionScope
                    'BackDated
                    AddTran(newDtTrn, newDrTrn, True, newDrTrn.SettCurrency, "")
                    AddTran(newDtTrn, newDrTrn2, True, newDrTrn2.SettCurrency, "")

                    CommitTran(newDtTrn)

                    Dim ReverseTran As New ClassReverse
                    ' The reversal window follows the same back-dated rule as
                    ' IncomeAdjUpdateTransaction, without the ZB case.
                    If v_chkBackDated = False Then
                        Dim fromDate As Date = GetBoBizDate(GetCloseCycle(dtTrn(0).qFundCode, dtTrn(0).qStockCode), 0)
                        Dim todate As Date = GetBoBizDate(0, 0)
                        ReverseTran.TranReverse(v_sTrnID, fromDate, todate)
                    Else
                        ReverseTran.TranReverse(v_sTrnID, v_AccDate, v_RevDate)
                    End If
                    'BackDated
                    trsScope.Complete()
                End Using 'End of TransactionScope - NOTE: COMMIT to Database now

            End If
            ' Returns "first,second" event IDs, or "" when the source transaction was missing.
            Return RetTRANSACTIONStr
        End Function

    End Class
End Namespace
