' Records loan events as transactions against a per-fund loan position and keeps that position's
' master and extended-history rows in step, including back-dated rebuilds. LoanEVT is the entry
' point: it may first reverse an earlier event through ReverseLoanEvent, then calls
' ExecuteLoanEvt, then RollLoan, all inside one transaction scope. ExecuteLoanEvt fills a
' transaction row with UpdateLoanTrn, loads or carries forward the master with GetLoanMst, and
' adds the event in with CalcValue. It then stamps the master with UpdateLoanMst. RollLoan replays
' stored transactions date by date through the same helpers and revalues each day with
' SimpleLoanVal. The fields iCycle and dtBizDate are shared: each public path sets them before
' UpdateLoanMst and the roll loop read them.
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassRadarLoan
    ''' <summary>
    ''' Shared helpers: clsTran builds, adds and commits transaction rows and resolves payment
    ''' entities, while clsMst reads and writes current and history master rows.
    ''' </summary>
    Dim clsTran As New ClassTransaction
    Dim clsMst As New ClassMaster
    ''' <summary>
    ''' Close cycle of the fund and stock being processed. ExecuteLoanEvt and each position in
    ''' RollLoan set it, and UpdateLoanMst copies it into CloseCycle, so it must be set before
    ''' UpdateLoanMst runs.
    ''' </summary>
    Dim iCycle As Integer
    ''' <summary>
    ''' Current business date of the position being rolled, set per position in RollLoan; each roll
    ''' date is compared to it to choose a current write, a history write or a stop.
    ''' </summary>
    Dim dtBizDate As Date

    ''' <summary>
    ''' Saves application rows before application master rows, under one TransactionScope. If either
    ''' Update throws, Complete is skipped, the scope rolls back and the exception propagates, so
    ''' True is returned only when both updates succeed.
    ''' </summary>
    Public Function UpdateLonAppMst(v_DTApp As DSProLonBo.BoLonApplicationSdfDataTable, v_DTAppMst As DSProLonBo.BoLonApplicationMstSdfDataTable) As Boolean
        UpdateLonAppMst = False

        Using tsCoreTran As New TransactionScope
            Dim daApp As New Global.RiskkSvc.DSProLonBoTableAdapters.BoLonApplicationSdfTableAdapter
            Dim daAppMst As New Global.RiskkSvc.DSProLonBoTableAdapters.BoLonApplicationMstSdfTableAdapter
            ' Both connections are taken inside the scope, so the adapters' updates run under the
            ' ambient transaction that Complete commits.
            daApp.Connection = FendarenCommon.GetConnection
            daAppMst.Connection = FendarenCommon.GetConnection

            daApp.Update(v_DTApp)
            daAppMst.Update(v_DTAppMst)

            tsCoreTran.Complete()
        End Using

        UpdateLonAppMst = True
    End Function
    ''' <summary>
    ''' Create individual Parcel
    ''' </summary>
    Public Sub LoanEVT(ByVal v_sEventID As String, ByVal v_sMasterID As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtValueDate As Date,
                       ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String,
                       ByVal v_dSCNetProceed As Decimal, ByVal v_sTrnCode As String, ByVal v_dPrincipalAmt As Decimal, ByVal v_dIntRate As Double, ByVal v_dIntAmt As Decimal,
                       ByVal v_dPenaltyRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dExRate As Double,
                       ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sParcelID As String, Optional ByVal ov_bAutoSettle As Boolean = False)

        ' Every event recorded through this method uses the fixed stock code "LOAN"; positions are
        ' told apart by master ID, not by stock.
        Dim lsStkCode As String = "LOAN"
        Dim lsMasterID As String

        ' An empty parcel ID is replaced with a new running number from the "PCL" series.
        If v_sParcelID = "" Then v_sParcelID = FendarenUtility.RiskkRunNo(g_CompanyID, "PCL")


        ' A Required scope with a five-minute timeout, so the reversal, the new event and the roll
        ' commit or roll back together; the scope in ReverseLoanEvent joins this one instead of
        ' starting its own.
        Using tsCoreTran As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
            ' A non-empty event ID means an amendment. The old event is reversed with the
            ' accounting date used as both accounting and reversal date, and its position is
            ' rolled before the replacement is recorded.
            If v_sEventID <> "" Then
                'NEED TO IDENTIFY IF NEW TRANSACTION IS BEFORE THE LAST DATE OF CASHFLOW, IF YES, DON'T REVERSE TRANSACTION
                'REVERSE EVENT
                ReverseLoanEvent(v_dtAccDate, v_dtAccDate, v_sEventID, v_sFundCode, lsStkCode, v_sMasterID, Nothing, True)
            End If

            ' lsMasterID is passed ByRef. ExecuteLoanEvt overwrites it with fund*loan account, so
            ' the roll below rebuilds the master that was actually written even if v_sMasterID
            ' differed. The empty transaction ID makes ExecuteLoanEvt draw a new "LON" number.
            lsMasterID = v_sMasterID
            ExecuteLoanEvt("", v_sParcelID, v_sFundCode, lsStkCode, v_sTrnCode, v_sLoanAccCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtSettleDate, v_dtLPD, v_dtNPD,
                           v_dPrincipalAmt, v_dSCNetProceed, v_dIntAmt, v_dIntRate, v_dExpenses, v_dExRate, v_dPenaltyAmt, v_dPenaltyRate, v_sCPCode, v_sRemarks, ov_bAutoSettle, lsMasterID)

            'REBUILD POSITION
            RollLoan(v_dtAccDate, v_sFundCode, lsStkCode, lsMasterID, False)

            ' Completion comes only after the roll; an exception in any earlier step leaves the
            ' scope uncompleted, and the reversal and the event are undone.
            tsCoreTran.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Requires exactly one loan account row and a non-zero exchange rate by the time UpdateLoanTrn
    ''' runs. The master is read for the accounting date before the event is added, and the
    ''' transaction is committed before settlement. Masters are written to the current tables only
    ''' when the accounting date is the current business date; otherwise they go to history and
    ''' LoanEVT's roll brings later dates forward.
    ''' </summary>
    Public Sub ExecuteLoanEvt(ByVal v_sTrnID As String, ByVal v_sParID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String,
                              ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date,
                              ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, ByVal v_dUnitFaceValue As Decimal, ByVal v_dNetProceed As Decimal, ByVal v_dIncome As Decimal,
                              ByVal v_dIntRate As Double, ByVal v_dHandlingFee As Decimal, ByVal v_dExchgRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dPenaltyRate As Double,
                              ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_bAutoSettle As Boolean, ByRef r_sMasterID As String)
        Dim dtCurBizDate As Date
        Dim drMst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim dtMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim drTrn As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim dtTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim daMstExtHst As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOMasterExtHstTableAdapter
        Dim dtMstExtHst As New DsProGenBo.BoDORDAVIOMasterExtHstDataTable
        Dim drMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow
        Dim daLoan As New Global.RiskkSvc.DSProLonBoTableAdapters.pvBoLonApplicationMstSdfTableAdapter
        Dim dtLoan As New DSProLonBo.pvBoLonApplicationMstSdfDataTable
        Dim daMstExt As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter
        Dim drLoan As DSProLonBo.pvBoLonApplicationMstSdfRow
        Dim dtMstExt As New DsProGenBo.BoDORDAVIOMasterExtDataTable

        'SET ALL OBJECT
        daMstExtHst.Connection = FendarenCommon.GetConnection
        daLoan.Connection = FendarenCommon.GetConnection
        daMstExt.Connection = FendarenCommon.GetConnection

        ' An empty transaction ID gets a new running number from the "LON" series.
        If v_sTrnID = "" Then v_sTrnID = FendarenUtility.RiskkRunNo(g_CompanyID, "LON")

        'LOAD LOAN ACC'S DETAILS
        dtLoan = daLoan.GetDataByLoanAccCode(v_sLoanAccCode)
        ' Zero rows and duplicate rows both throw, so a loan account code must resolve to exactly
        ' one account.
        If dtLoan.Rows.Count = 1 Then
            drLoan = dtLoan(0)
        Else
            Throw New Exception("Unable to locate Loan Account Code " & v_sLoanAccCode & " details")
        End If

        ' Sets the shared cycle that UpdateLoanMst later writes into the master.
        iCycle = FendarenUtility.GetCloseCycle(v_sFundCode, v_sStockCode)
        ' Current business date for this cycle; the accounting date is compared to it at the end
        ' to pick current or history tables.
        dtCurBizDate = FendarenUtility.GetBoBizDate(iCycle, 0)

        drTrn = clsTran.InitTranDR(dtTrn)
        Dim lsFundCurr As String = FendarenUtility.GetFundCurrency(v_sFundCode)
        ' Amounts arrive in the loan's currency (settlement side); fund currency is the base into
        ' which UpdateLoanTrn converts them.
        Dim lsSetCurr As String = drLoan.qCurrencyCode

        ' A rate of zero means none was supplied. The rate is then looked up on the accounting
        ' date between fund and loan currencies with type "T" and the fund's FX source, because
        ' UpdateLoanTrn divides every converted amount by it.
        If v_dExchgRate = 0 Then
            v_dExchgRate = FendarenUtility.GetExchgRate(v_dtAccDate, lsFundCurr, lsSetCurr, 1, "T", 3, "", "", FendarenUtility.GetFundFxSource(v_sFundCode))
        End If
        UpdateLoanTrn(drTrn, r_sMasterID, v_sTrnID, v_sParID, v_sFundCode, v_sStockCode, v_sTrnCode, v_sLoanAccCode,
                      v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtSettleDate, drLoan.MaturityDate, v_dtLPD, v_dtNPD,
                      v_dUnitFaceValue, v_dNetProceed, v_dIncome, v_dIntRate, v_dHandlingFee, v_dExchgRate, v_dPenaltyAmt, v_dPenaltyRate,
                      lsSetCurr, v_sCPCode, v_sRemarks)
        ' Set after UpdateLoanTrn so the master's PurchaseDate, copied by UpdateLoanMst for normal
        ' rows, is the loan's commencement date rather than the trade date.
        drTrn.PurchaseDate = drLoan.CommencementDate

        'GET CURRENT MST FROM DB
        GetLoanMst(v_sFundCode, v_sStockCode, r_sMasterID, dtMst, dtMstExtHst, v_dtAccDate)
        ' GetLoanMst always leaves at least one row in each table, adding an initialised row when
        ' nothing is found, so row 0 exists here.
        drMst = dtMst(0)
        drMstExtHst = dtMstExtHst(0)
        drMstExtHst.qLoanAccCode = v_sLoanAccCode

        ' Must run before UpdateLoanMst. With the flag True, the transaction's cumulative face
        ' value and cost are taken from the master before the event is added in. Example: master
        ' face 50000 plus event face 10000 gives CummFV 60000.
        CalcValue(drTrn, drMst, drMstExtHst, drLoan, True)

        'Set Fx Ctrl For Treasury Tracking
        clsTran.SetTranCurCtrl(lsSetCurr, lsFundCurr, drTrn)

        'Update Mst
        UpdateLoanMst(drMst, drTrn, drMstExtHst)

        ' The row is added and committed through ClassTransaction before the settlement check, so
        ' AutoSettle works on a row that is already stored.
        clsTran.AddTran(dtTrn, drTrn, True, "", "")
        clsTran.CommitTran(dtTrn)

        daMstExt.Update(dtMstExt)
        'AutoSettlement
        If drTrn.SettFlag = SettlementStatus.Unsettle Then
            ' Settlement runs only for rows still flagged Unsettle, and then only if the caller
            ' asked for it.
            AutoSettle(v_bAutoSettle, dtTrn)
        End If

        'Update Bo Table
        If v_dtAccDate = dtCurBizDate Then
            ' Current rows are written with ext-history flag 1; back-dated events go to history
            ' rows with flag 0.
            clsMst.UpdateCurrentMaster(dtMst)
            clsMst.UpdateMasterExtHst(dtMstExtHst, 1)
        Else
            'insert valuation record
            clsMst.UpdateHistoryMaster(dtMst)
            clsMst.UpdateMasterExtHst(dtMstExtHst, 0)
        End If

    End Sub
    ''' <summary>
    ''' Normalises signs by transaction code before filling the row. LD negates the handling fee.
    ''' LP, LM and LT negate face value, income, penalty and fee. LK negates income and LC negates
    ''' penalty; any other code keeps the amounts as given. The amounts are ByVal, so the caller's
    ''' values are unchanged.
    ''' </summary>
    Private Sub UpdateLoanTrn(ByRef r_DRTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_sMasterID As String, ByVal v_sTrnID As String, ByVal v_sParID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String,
                              ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date,
                              ByVal v_dtMaturityDate As Date, ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, ByVal v_dUnitFaceValue As Decimal, ByVal v_dNetProceed As Decimal, ByVal v_dIncome As Decimal,
                              ByVal v_dIntRate As Double, ByVal v_dHandlingFee As Decimal, ByVal v_dExchgRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dPenaltyRate As Double,
                              ByVal v_sSettleCurr As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String)
        Select Case v_sTrnCode
            Case "LD"
                v_dHandlingFee = Decimal.Negate(v_dHandlingFee)
            Case "LP", "LM", "LT"   'Settlement
                v_dUnitFaceValue = Decimal.Negate(v_dUnitFaceValue)
                v_dIncome = Decimal.Negate(v_dIncome)
                v_dPenaltyAmt = Decimal.Negate(v_dPenaltyAmt)
                v_dHandlingFee = Decimal.Negate(v_dHandlingFee)
            Case "LK"
                v_dIncome = Decimal.Negate(v_dIncome)
            Case "LC"
                v_dPenaltyAmt = Decimal.Negate(v_dPenaltyAmt)
        End Select
        With r_DRTrn
            .qEventTrxID = v_sTrnID
            .qTrnCode = v_sTrnCode

            .qFundCode = v_sFundCode
            ' Master ID is fund code, "*", loan account code; for fund "F1" and account "L9" it is
            ' "F1*L9". GetLoanAccCodeFromMasterID reverses this, and r_sMasterID returns it to the
            ' caller.
            .qMasterID = v_sFundCode & "*" & v_sLoanAccCode
            .MasterBuyID = .qMasterID
            .qProductType = "LON"
            .qStockCode = v_sStockCode
            .qCPCode = v_sCPCode
            .UnitFaceValue = v_dUnitFaceValue
            .CostSC = v_dUnitFaceValue
            ' Fund-currency amounts are the loan-currency amount divided by the rate, rounded to 2
            ' places away from zero. Example: an LP face 10000 becomes -10000 and, at rate 3.2,
            ' CostFC -3125.00.
            .CostFC = Math.Round((v_dUnitFaceValue / v_dExchgRate), 2, MidpointRounding.AwayFromZero)
            ' The penalty rate is kept in TranYTM and the interest rate in TranPrice.
            ' UpdateLoanMst copies TranPrice into the master's PurchaseYTM, which SimpleLoanVal
            ' uses as the annual accrual rate.
            .TranYTM = v_dPenaltyRate
            .TranPrice = v_dIntRate
            .SCNetProceed = v_dNetProceed
            ' Gross is net plus the already sign-adjusted penalty and fee. Example: LP net 5000,
            ' penalty 100 and fee 20 become -100 and -20, giving gross 4880.00.
            .SCGrossProceed = Math.Round(.SCNetProceed + v_dPenaltyAmt + v_dHandlingFee, 2, MidpointRounding.AwayFromZero)
            .TranSCControl = .SCNetProceed * (-1)
            .TranProceed = Math.Round(.SCNetProceed / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
            .TranBuyCapital = .CostFC
            .TranExpenses = Math.Round((v_dHandlingFee / v_dExchgRate), 2, MidpointRounding.AwayFromZero)
            .TranIncome = Math.Round((v_dIncome / v_dExchgRate), 2, MidpointRounding.AwayFromZero)
            ' The converted penalty is stored as TranPreAcq; CalcValue subtracts it from
            ' PenaltyIntPaid.
            .TranPreAcq = Math.Round((v_dPenaltyAmt / v_dExchgRate), 2, MidpointRounding.AwayFromZero)

            .CustodianCode = "N/A"
            ' The loan account code is kept in ContractNote; UpdateLoanMst copies it from there
            ' into the ext-history row.
            .ContractNote = v_sLoanAccCode
            .ExchgRateSF = v_dExchgRate
            .TradeDate = v_dtTradeDate
            .ValueDate = v_dtValueDate
            .AccDate = v_dtAccDate
            .PayDate = v_dtSettleDate
            .MaturityDate = v_dtMaturityDate
            .LCD = v_dtLPD
            .NCD = v_dtNPD
            .SettCurrency = v_sSettleCurr
            .PaymentEntity = clsTran.GetPaymentEnt(v_sFundCode, .SettCurrency)
            .qTranMethod = 0

            .ParcelID = v_sParID
            .CapProcDate = FendarenUtility.G_dtSysNow()
            .ProcessDate = .CapProcDate
            .DealerKeyInDate = FendarenUtility.G_dtSysNow()
            ' Uses the WCF security context of the calling operation, so this method needs a
            ' current ServiceSecurityContext with a primary identity.
            .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = FendarenUtility.G_dtSysNow()

            ' A row with no settle ID and zero net proceed gets SettFlag -1.
            If .SettleID = "" And .SCNetProceed = 0 Then
                .SettFlag = -1
            End If
            .Remarks = v_sRemarks
            r_sMasterID = .qMasterID

        End With
    End Sub
    ''' <summary>
    ''' Ensures both output tables hold at least one row for the date. Dates before the current
    ''' business date read history holdings with flag 0; other dates read current holdings. If no
    ''' master is found, the previous weekday's history rows are copied forward and re-dated. If
    ''' still nothing, initialised rows are added.
    ''' </summary>
    Private Sub GetLoanMst(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByRef r_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable,
                                ByRef r_DTMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstDataTable, Optional ByVal v_dtHistoryDate As Date = Nothing)
        ' The date passes through GetWeekDay with offset 0, the same treatment UpdateLoanMst gives
        ' HistoryDate, so lookups match the dates that are written.
        If IsNothing(v_dtHistoryDate) Then v_dtHistoryDate = g_dtDefaultDate Else v_dtHistoryDate = FendarenUtility.GetWeekDay(v_dtHistoryDate, 0)
        Dim dtCurrBiz As Date = FendarenUtility.GetBoBizDate(FendarenUtility.GetCloseCycle(v_sFundCode, v_sStockCode), 0)

        ' History lookups need an exact earlier date, while current lookups use g_dtDefaultDate
        ' with flag 1 for the ext-history row.
        If v_dtHistoryDate < dtCurrBiz Then
            r_DTMst = clsMst.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
            r_DTMstExtHst = clsMst.GetMstExtHstHolding(v_dtHistoryDate, v_sMasterID, v_sFundCode, v_sStockCode, 0)

        Else
            r_DTMst = clsMst.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
            r_DTMstExtHst = clsMst.GetMstExtHstHolding(g_dtDefaultDate, v_sMasterID, v_sFundCode, v_sStockCode, 1)
        End If

        If r_DTMst.Rows.Count = 0 Then
            Dim dtLastMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            ' Carry-forward: the previous weekday's history row is copied field by field into a
            ' new row of the target table. It is then re-dated to the requested date and flagged 1
            ' only when that date is g_dtDefaultDate.
            dtLastMst = clsMst.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, FendarenUtility.GetWeekDay(v_dtHistoryDate, -1))
            If dtLastMst.Rows.Count <> 0 Then
                Dim drLastMst As DsProGenBo.BoDORDAVIOPositionMstHstRow = r_DTMst.NewBoDORDAVIOPositionMstHstRow
                drLastMst.ItemArray = dtLastMst(0).ItemArray
                drLastMst.qMasterFlag = IIf(v_dtHistoryDate = g_dtDefaultDate, 1, 0)
                drLastMst.HistoryDate = v_dtHistoryDate
                r_DTMst.Rows.Add(drLastMst)
            End If

            ' The ext-history carry-forward is keyed on the master being empty and uses the same
            ' previous weekday; callers read only row 0.
            Dim dtLastMstExtHst As New DsProGenBo.BoDORDAVIOMasterExtHstDataTable
            dtLastMstExtHst = clsMst.GetMstExtHstHolding(FendarenUtility.GetWeekDay(v_dtHistoryDate, -1), v_sMasterID, v_sFundCode, v_sStockCode, 0)
            If dtLastMstExtHst.Rows.Count <> 0 Then
                Dim drLastMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow = r_DTMstExtHst.NewBoDORDAVIOMasterExtHstRow
                drLastMstExtHst.ItemArray = dtLastMstExtHst(0).ItemArray
                drLastMstExtHst.qMasterFlag = IIf(v_dtHistoryDate = g_dtDefaultDate, 1, 0)
                drLastMstExtHst.HistoryDate = v_dtHistoryDate
                r_DTMstExtHst.Rows.Add(drLastMstExtHst)
            End If
        End If

        ' Fallback for a position with no earlier history: initialised rows, which CalcValue then
        ' adds the first transaction into.
        If r_DTMst.Rows.Count = 0 Then
            Dim drMst As DsProGenBo.BoDORDAVIOPositionMstHstRow = clsMst.InitMasterHstDR(r_DTMst)
            r_DTMst.Rows.Add(drMst)
        End If

        If r_DTMstExtHst.Rows.Count = 0 Then
            Dim drMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow = clsMst.InitMasterExtHstDR(r_DTMstExtHst)
            r_DTMstExtHst.Rows.Add(drMstExtHst)
        End If
    End Sub
    ''' <summary>
    ''' Stamps identity, status, rate and cycle from the transaction. Status is "C" only for LC and
    ''' "A" otherwise. Coupon, purchase, value and maturity dates are copied only when ReversalFlag
    ''' is Normal, so a reversed row does not overwrite the master's dates.
    ''' </summary>
    Private Sub UpdateLoanMst(ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByVal r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByVal r_DRMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow)
        With r_DRMst
            .HistoryDate = FendarenUtility.GetWeekDay(r_DRTran.AccDate, 0)
            .qMasterID = r_DRTran.qMasterID
            .qProductType = r_DRTran.qProductType
            .qFundCode = r_DRTran.qFundCode
            .qStockCode = r_DRTran.qStockCode
            .Status = IIf(r_DRTran.qTrnCode = "LC", "C", "A")
            .ExchgRate = r_DRTran.ExchgRateSF
            .PurchaseYTM = r_DRTran.TranPrice
            ' Relies on the shared iCycle set by the caller for this fund and stock.
            .CloseCycle = iCycle
            .ParcelID = r_DRTran.ParcelID
            If r_DRTran.ReversalFlag = ReversalStatus.Normal Then
                .LCD = r_DRTran.LCD
                .NCD = r_DRTran.NCD
                .PurchaseDate = r_DRTran.PurchaseDate
                .MarketValueDate = r_DRTran.ValueDate
                .MaturityDate = r_DRTran.MaturityDate
            End If
        End With

        With r_DRMstExtHst
            .HistoryDate = FendarenUtility.GetWeekDay(r_DRTran.AccDate, 0)
            .qMasterID = r_DRTran.qMasterID
            .qLoanAccCode = r_DRTran.ContractNote
        End With

    End Sub
    ''' <summary>
    ''' Returns the text after the last "*": "F1*L9" gives "L9", and a value with no "*" is returned
    ''' whole.
    ''' </summary>
    Private Function GetLoanAccCodeFromMasterID(ByVal v_sMasterID As String) As String
        Dim lsArray() As String
        Dim liStr As Integer

        lsArray = v_sMasterID.Split("*"c)
        liStr = lsArray.Count

        GetLoanAccCodeFromMasterID = lsArray(liStr - 1)
    End Function
    ''' <summary>
    ''' When auto-settle is requested, settles the first transaction row for its full net proceed on
    ''' its pay date with type "DDT" and the remark "AUTO SETTLEMENT ". Nothing happens when the
    ''' flag is False.
    ''' </summary>
    Private Function AutoSettle(ByVal v_bAutoSettle As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean
        Dim clsSettle As New ClassSettlement
        Dim bAutoSet As Boolean = False

        If v_bAutoSettle = True Then bAutoSet = True 'Setting.Auto Settlement(Default), then follow settings value.Else User KeyIn value
        If bAutoSet = True Then
            clsSettle.AutoSettle(r_DTTran(0).qEventTrxID, r_DTTran(0).SCNetProceed, 0, True, r_DTTran(0).PayDate, "DDT", "", "AUTO SETTLEMENT ", False)
        End If
    End Function
    ''' <summary>
    ''' Finds the payment entity's default bank account for a currency. For the fund's own currency
    ''' it filters on DefaultedBankLoc, otherwise on DefaultedBankFor. An empty or "0" result
    ''' becomes "DF".
    ''' </summary>
    Private Function GetDFBankAccNo(ByVal v_sFundCode As String, ByVal v_sCurrCode As String, ByVal v_sPaymentEntity As String) As String
        GetDFBankAccNo = ""
        Dim sFundCurr As String = FendarenUtility.GetFundCurrency(v_sFundCode)
        ' Single quotes in the currency code are doubled because it is placed inside a quoted
        ' filter string.
        Dim sSafeCurrCode As String = Replace(v_sCurrCode, "'", "''")
        If v_sCurrCode = sFundCurr Then
            GetDFBankAccNo = FendarenUtility.GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", v_sPaymentEntity, " And DefaultedBankLoc = 1 And qCurrencyCode = '" & sSafeCurrCode & "'")
        Else
            GetDFBankAccNo = FendarenUtility.GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", v_sPaymentEntity, " And DefaultedBankFor = 1 And qCurrencyCode = '" & sSafeCurrCode & "'")
        End If

        If GetDFBankAccNo = "" Or GetDFBankAccNo = "0" Then
            GetDFBankAccNo = "DF"
        End If
    End Function

    ''' <summary>
    ''' Adds a transaction into the master and ext-history rows. Ext-history totals are decreased by
    ''' the transaction's converted amounts. Settlement codes are negated by UpdateLoanTrn, so they
    ''' raise the paid totals. Example: LP income 200 at rate 3.2 gives TranIncome -62.50, and
    ''' IntPaid rises by 62.50.
    ''' </summary>
    Private Sub CalcValue(ByRef r_DRTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByRef r_DRMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow, v_DRLoanAcc As DSProLonBo.pvBoLonApplicationMstSdfRow,
                          Optional ByVal ov_bCalcTrn As Boolean = True)

        If ov_bCalcTrn = True Then
            With r_DRTrn
                .CummFV = r_DRMst.UnitFaceValue + r_DRTrn.UnitFaceValue
                .CummCost = r_DRMst.CostFC + r_DRTrn.CostFC
                ' FX gain is the unrounded loan-currency cost over the rate minus the rounded
                ' CostFC. Example: CostSC 10000 at rate 3 gives CostFC 3333.33, and 3333.333...
                ' minus 3333.33 rounds to 0.00.
                .TranFXGnL = Math.Round(((.CostSC / CDec(.ExchgRateSF)) - .CostFC), 2, MidpointRounding.AwayFromZero)
            End With
        End If

        With r_DRMst
            .UnitFaceValue += r_DRTrn.UnitFaceValue
            .CostSC += r_DRTrn.CostSC
            .CostFC += r_DRTrn.CostFC
        End With

        With r_DRMstExtHst
            .PenaltyIntPaid -= r_DRTrn.TranPreAcq
            .ExpensePaid -= r_DRTrn.TranExpenses
            ' Capitalised interest (LK) is tracked in IntCapitalise; every other code's income
            ' goes to IntPaid.
            If r_DRTrn.qTrnCode = "LK" Then
                .IntCapitalise -= r_DRTrn.TranIncome
            Else
                .IntPaid -= r_DRTrn.TranIncome
            End If
        End With
    End Sub
    ''' <summary>
    ''' Revalues a master row on its HistoryDate using a "V" rate. Simple interest is days from LCD
    ''' to HistoryDate plus the AccruedValuation setting, times face value times PurchaseYTM over
    ''' 365. Example: 30 days plus 1, face 365000, rate 0.04 gives 1240 in loan currency. Before
    ''' PurchaseDate accrual is zero.
    ''' </summary>
    Private Sub SimpleLoanVal(ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, v_DRLoanAcc As DSProLonBo.pvBoLonApplicationMstSdfRow)
        Dim liAddDay As Integer = FendarenUtility.GetSetting(g_CompanyID, "AccruedValuation")
        Dim dCurInt As Double
        Dim clsAcc As ClassAccounting

        With r_DRMst
            .ExchgRate = FendarenUtility.GetExchgRate(.HistoryDate, FendarenUtility.GetFundCurrency(.qFundCode), v_DRLoanAcc.qCurrencyCode, 1, "V", 3, "", "", FendarenUtility.GetFundFxSource(.qFundCode))
            If .HistoryDate >= .PurchaseDate Then
                dCurInt = ((DateDiff(DateInterval.Day, .LCD, .HistoryDate) + liAddDay) * .UnitFaceValue) * .PurchaseYTM / 365
                .AccruedInterest = FendarenUtility.CustomRound((dCurInt) / (.ExchgRate), v_DRLoanAcc.RndDecPoint, v_DRLoanAcc.RndOption)
            Else
                dCurInt = 0
                .AccruedInterest = 0
            End If

            ' Fund-currency market value is the rounded converted cost plus converted accrual.
            ' Loan-currency market value is cost plus rounded unconverted accrual, and the
            ' unrealised FX figure is book FC cost minus cost at today's rate.
            .MarketValueFC = FendarenUtility.CustomRound(.CostSC / .ExchgRate, v_DRLoanAcc.RndDecPoint, v_DRLoanAcc.RndOption) + .AccruedInterest
            .MarketValueSC = .CostSC + FendarenUtility.CustomRound(dCurInt, v_DRLoanAcc.RndDecPoint, v_DRLoanAcc.RndOption)
            .UnrealisedGainsExchg = FendarenUtility.CustomRound(.CostFC - .CostSC / .ExchgRate, v_DRLoanAcc.RndDecPoint, v_DRLoanAcc.RndOption)    'FX gain/loss
            'AC_Mst
            clsAcc = New ClassAccounting
            ' The GL codes for accrued interest and unrealised FX come from ClassAccounting for
            ' the master's fund, stock and investment type.
            clsAcc.GetMstAccGLCode(.qFundCode, .qStockCode, 0, 1, .qInvType)
            .CRAccruedInt = clsAcc.AccMstCrAccInt
            .DRAccruedInt = clsAcc.AccMstDrAccInt
            .CRGainsExchg = clsAcc.AccMstCrUnFXGain
            .DRGainsExchg = clsAcc.AccMstDrUnFXGain

        End With
    End Sub
    ''' <summary>
    ''' Rebuilds loan positions from v_dtDate forward. Positions with data from that date are found,
    ''' existing rolled rows are removed, and each position is walked over the business dates from
    ''' v_dtDate to one weekday past its business date. For each date, the transactions between the
    ''' previous roll date and this one are replayed onto the master and the result is revalued.
    ''' Dates with no transactions carry the position forward.
    ''' </summary>
    Public Sub RollLoan(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, Optional ByVal ov_bSkipVal As Boolean = False)
        Dim drMst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim dtMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim drTrn As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim dtTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim drLoanAcc As DSProLonBo.pvBoLonApplicationMstSdfRow
        Dim dtLoanAcc As New DSProLonBo.pvBoLonApplicationMstSdfDataTable
        Dim drMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow
        Dim dtMstExtHst As New DsProGenBo.BoDORDAVIOMasterExtHstDataTable
        Dim daLoan As New Global.RiskkSvc.DSProLonBoTableAdapters.pvBoLonApplicationMstSdfTableAdapter With {
            .Connection = FendarenCommon.GetConnection
        }
        Dim daMstExtHst As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOMasterExtHstTableAdapter
        daMstExtHst.Connection = FendarenCommon.GetConnection
        Dim daMst As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {
            .Connection = FendarenCommon.GetConnection
        }
        Dim daTrn As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {
            .Connection = FendarenCommon.GetConnection
        }
        Dim dtPos As New DsProDevBo.sp_GetMstTrnDistinctByFundStockMasterIDDataTable
        Dim daPos As New Global.RiskkSvc.DsProDevBoTableAdapters.sp_GetMstTrnDistinctByFundStockMasterIDTableAdapter
        daPos.Connection = FendarenCommon.GetConnection

        Dim dtRollBizDate As Date
        Dim dtCurrBiz As Date
        Dim dUnitFV As Double = 0
        Dim iStr As Integer = 1

        ' "%%" means all for that key and is sent to the query as Nothing; the delete call
        ' receives the values unchanged.
        dtPos = daPos.GetDistinctMstTrn_qFundCodeqStockCodeqMasterID(v_dtDate, IIf(v_sFundCode = "%%", Nothing, v_sFundCode), IIf(v_sStockCode = "%%", Nothing, v_sStockCode), IIf(v_sMasterID = "%%", Nothing, v_sMasterID), "LON", g_CompanyID)

        daMst.DeleteForRollAsset(v_dtDate, g_CompanyID, v_sFundCode, v_sStockCode, "LON", v_sMasterID)

        For iBO = 0 To dtPos.Rows.Count - 1
            ' Each fund and stock may have its own close cycle, so the shared iCycle and dtBizDate
            ' are reset per position before any master is stamped.
            iCycle = FendarenUtility.GetCloseCycle(dtPos(iBO).qFundCode, dtPos(iBO).qStockCode)
            dtBizDate = FendarenUtility.GetBoBizDate(iCycle, 0)
            ' The date list runs one weekday past the business date; reaching a date after
            ' dtBizDate triggers the Exit For branches, so later dates are never written.
            dtCurrBiz = FendarenUtility.GetWeekDay(dtBizDate, 1)
            Dim arrBizdate() As Date = FendarenUtility.GetBizDateList(v_dtDate, dtCurrBiz, "")

            ' Lower bound of the first transaction window is the weekday before v_dtDate; it then
            ' advances to each processed roll date at the bottom of the loop.
            dtRollBizDate = FendarenUtility.GetWeekDay(FendarenUtility.GetWeekDay(v_dtDate, 0), -1)

            ' Positions are rolled only when a date list exists and the start date is not after
            ' the business date.
            If Not arrBizdate Is Nothing And v_dtDate <= dtBizDate Then    'With BizDate
                For Each dtRoll In arrBizdate

                    dtTrn = daTrn.GetDataByFundStockMasterIDNAccDateRange(dtPos(iBO).qMasterID, dtRollBizDate, dtRoll, dtPos(iBO).qFundCode, dtPos(iBO).qStockCode)

                    Dim sLoanAccCode As String
                    sLoanAccCode = GetLoanAccCodeFromMasterID(dtPos(iBO).qMasterID)

                    'LOAD LOAN ACC'S DETAILS
                    dtLoanAcc = daLoan.GetDataByLoanAccCode(sLoanAccCode)
                    If dtLoanAcc.Rows.Count = 1 Then
                        drLoanAcc = dtLoanAcc(0)
                    Else
                        Throw New Exception("Unable to locate Loan Account Code " & sLoanAccCode & " details")
                    End If

                    If dtTrn.Rows.Count <> 0 Then   'With Transaction
                        For iTrn As Integer = 0 To dtTrn.Rows.Count - 1
                            drTrn = dtTrn(iTrn)
                            ' The master is reloaded for every transaction, so each transaction on
                            ' a date builds on the row written for the previous one. The first
                            ' transaction on a date falls back to GetLoanMst's carry-forward from
                            ' the previous weekday.
                            GetLoanMst(dtPos(iBO).qFundCode, dtPos(iBO).qStockCode, dtPos(iBO).qMasterID, dtMst, dtMstExtHst, dtRoll)
                            drMst = dtMst(0)
                            drMstExtHst = dtMstExtHst(0)
                            ' With the flag False, the stored transaction's cumulative fields are
                            ' left as committed; only master and ext-history totals are rebuilt.
                            CalcValue(drTrn, drMst, drMstExtHst, drLoanAcc, False)
                            UpdateLoanMst(drMst, drTrn, drMstExtHst)

                            SimpleLoanVal(drMst, drLoanAcc)
                            dUnitFV = drMst.UnitFaceValue
                            'Update the latest roll by history
                            'If last Trn exists and Mst is empty, the record is deleted
                            If dUnitFV = 0 And iTrn = dtTrn.Rows.Count - 1 Then
                                ' When the last transaction of a date leaves zero face value, the
                                ' position is removed for that date instead of written.
                                daMst.DeleteForRollAsset(dtRoll, g_CompanyID, dtPos(iBO).qFundCode, dtPos(iBO).qStockCode, "LON", dtPos(iBO).qMasterID)
                            Else
                                ' Exit For ends only the transaction loop for this date; positions
                                ' not yet processed are still rolled.
                                If dtRoll > dtBizDate Then
                                    Exit For
                                ElseIf dtRoll = dtBizDate Then

                                    clsMst.UpdateCurrentMaster(dtMst)
                                    clsMst.UpdateMasterExtHst(dtMstExtHst, 1)
                                Else
                                    'insert valuation record
                                    clsMst.UpdateHistoryMaster(dtMst)
                                    clsMst.UpdateMasterExtHst(dtMstExtHst, 0)
                                End If

                            End If
                            dtMst.RemoveBoDORDAVIOPositionMstHstRow(drMst)
                        Next
                    Else
                        GetLoanMst(dtPos(iBO).qFundCode, dtPos(iBO).qStockCode, dtPos(iBO).qMasterID, dtMst, dtMstExtHst, dtRoll)
                        drMst = dtMst(0)
                        drMstExtHst = dtMstExtHst(0)
                        ' No transactions on this date: the carried-forward master is re-dated and
                        ' revalued, and written only while face value is non-zero.
                        dUnitFV = drMst.UnitFaceValue
                        drMst.HistoryDate = dtRoll
                        SimpleLoanVal(drMst, drLoanAcc)
                        'Update the latest roll by history
                        If dUnitFV <> 0 Then
                            If dtRoll > dtBizDate Then
                                ' This Exit For sits outside the transaction loop, so it ends the
                                ' date loop for this position; the next position is still rolled.
                                Exit For
                            ElseIf dtRoll = dtBizDate Then

                                clsMst.UpdateCurrentMaster(dtMst)
                                clsMst.UpdateMasterExtHst(dtMstExtHst, 1)
                            Else
                                'insert valuation record
                                clsMst.UpdateHistoryMaster(dtMst)
                                clsMst.UpdateMasterExtHst(dtMstExtHst, 0)
                            End If
                        End If
                        dtMst.RemoveBoDORDAVIOPositionMstHstRow(drMst)
                    End If
                    ' On the current business date with a live position, the current master and
                    ' ext-history rows are read back and copied into history rows flagged 0.
                    ' History therefore also holds a snapshot for the business date.
                    If dtRoll = dtBizDate And dUnitFV <> 0 Then
                        Dim dtMstTemp As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                        Dim dtMstExtHstTemp As New DsProGenBo.BoDORDAVIOMasterExtHstDataTable
                        Dim drMstTemp As DsProGenBo.BoDORDAVIOPositionMstHstRow
                        Dim drMstExtHstTemp As DsProGenBo.BoDORDAVIOMasterExtHstRow
                        ' For dtBizDate, GetLoanMst reads the current holdings, since the date is
                        ' not before the business date.
                        GetLoanMst(dtPos(iBO).qFundCode, dtPos(iBO).qStockCode, dtPos(iBO).qMasterID, dtMst, dtMstExtHst, dtBizDate)
                        If dtMst.Rows.Count = 1 Then
                            drMstTemp = dtMstTemp.NewBoDORDAVIOPositionMstHstRow
                            drMstTemp.ItemArray = dtMst(0).ItemArray
                            drMstTemp.qMasterFlag = 0
                            drMstTemp.HistoryDate = dtBizDate
                            dtMstTemp.Rows.Add(drMstTemp)
                            clsMst.UpdateHistoryMaster(dtMstTemp)
                        End If

                        If dtMstExtHst.Rows.Count = 1 Then
                            drMstExtHstTemp = dtMstExtHstTemp.NewBoDORDAVIOMasterExtHstRow
                            drMstExtHstTemp.ItemArray = dtMstExtHst(0).ItemArray
                            drMstExtHstTemp.qMasterFlag = 0
                            drMstExtHstTemp.HistoryDate = dtBizDate
                            dtMstExtHstTemp.Rows.Add(drMstExtHstTemp)
                            clsMst.UpdateMasterExtHst(dtMstExtHstTemp, 0)
                        End If
                    End If
                    ' The next date's transaction window starts from this roll date.
                    dtRollBizDate = dtRoll
                Next
                iStr = iStr + 1
            End If
        Next

    End Sub
    ''' <summary>
    ''' Runs in a Required scope that joins any caller's transaction. With a table, each row's
    ''' qEventTrxID is reversed and its own qFundCode, qStockCode and qMasterID position is rolled
    ''' from the accounting date. Without one, the single given event and position are used. Any
    ''' exception leaves the scope uncompleted and propagates, so True means every reversal and roll
    ''' finished.
    ''' </summary>
    Public Function ReverseLoanEvent(ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sEventID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String,
                       Optional ByVal ov_DT As DataTable = Nothing, Optional ByVal ov_bSkipVal As Boolean = False) As Boolean
        Dim clsRev As New ClassReverse
        Dim clsTran As New ClassTransaction

        ReverseLoanEvent = False

        Using tsCoreTran As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
            If Not ov_DT Is Nothing Then
                For i As Integer = 0 To ov_DT.Rows.Count - 1
                    clsRev.TranReverse(ov_DT.Rows(i)("qEventTrxID"), v_dtAccDate, v_dtRevDate)
                    RollLoan(v_dtAccDate, ov_DT.Rows(i)("qFundCode"), ov_DT.Rows(i)("qStockCode"), ov_DT.Rows(i)("qMasterID"), ov_bSkipVal)
                Next
            Else
                clsRev.TranReverse(v_sEventID, v_dtAccDate, v_dtRevDate)
                RollLoan(v_dtAccDate, v_sFundCode, v_sStockCode, v_sMasterID, ov_bSkipVal)
            End If

            tsCoreTran.Complete()
        End Using
        ReverseLoanEvent = True
    End Function
End Class
End Namespace
