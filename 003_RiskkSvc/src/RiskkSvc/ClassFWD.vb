' Records currency-forward position transactions and keeps their master and order data in step. A
' deal enters through RecreateFWDEvent or ExecuteFWDModule. FWDAssignTrnValue fills one position
' row from the deal fields, CalcFWDTran works out rates, proceeds and gains, and
' UpdateFWDTransaction adds default fields before the row is committed together with its
' master-extension row, optional auto-settlement and a roll. ReverseFWDEvent, UpdFWDMaturityAmt
' and UpdateFWDValCode correct stored rows, and SaveFOFWDTrn writes order rows, creating the
' forward security when its code is not found. ClsMaster and ClsTrn are shared fields, and
' ExecuteFWDModule replaces both on every call.
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassFWD
    Inherits ClassCshCalValue
    ''' <summary>
    ''' Shared master helper. ExecuteFWDModule swaps in a new instance on each call, and GetFWDMst
    ''' reads whichever instance the field holds at that moment.
    ''' </summary>
    Public ClsMaster As New ClassMaster
    ''' <summary>
    ''' Shared transaction helper. ExecuteFWDModule and UpdFWDMaturityAmt commit through it, while
    ''' UpdateFWDTransaction and CalcFWDTranExt use their own local instances instead.
    ''' </summary>
    Private ClsTrn As New ClassTransaction

    ''' <summary>
    ''' Rebuilds a forward event inside one TransactionScope. It can reverse the old event, then
    ''' gives the deal a new run number, records it and rolls the position. The nested scopes in the
    ''' called methods use the default Required option, so they join this ambient transaction, and
    ''' an exception anywhere before Complete rolls back all of it. The method returns True or
    ''' throws.
    ''' </summary>
    Public Function RecreateFWDEvent(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, _
                                    ByVal v_dtTradeDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_dtMaturityDate As DateTime, ByVal v_dtAccDate As DateTime, _
                                    ByVal v_dtFixDate As DateTime, ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, ByVal v_sCPCode As String, _
                                    ByVal v_dExRate As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, _
                                    ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, _
                                    ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, _
                                    ByVal v_dtDealerKeyInDate As DateTime, ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, _
                                    ByVal v_bAutoSettleMaturity As Boolean, ByVal v_bReverse As Boolean, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, _
                                    ByVal v_sValCode As String, ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As DateTime, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double) As Boolean
        ' Starts empty and is filled through ExecuteFWDModule's ByRef r_sTrnIDOut with the master
        ' ID that FWDAssignTrnValue chose. RollFWD then uses it.
        Dim sTrnID As String = ""
        Using sqlTran As New TransactionScope

            ' The reversal must use the caller's event ID before the next step overwrites v_sTrnID
            ' with a new run number.
            If v_bReverse = True Then
                ReverseFWDEvent(v_sTrnID, v_dtAccDate, v_dtAccDate, v_sStockCode)
            End If

            ' The recreated event always gets a fresh run number, so it never reuses the ID of the
            ' event that was just reversed.
            v_sTrnID = RiskkUtility.RiskkRunNo(g_CompanyID, "FWD")

            Dim dExRateBank As Decimal
            ' Looks up the trade-date rate from the fund currency to the settlement currency from
            ' the fund's FX source. In the call below this value sits in the v_dExRateSdf slot, so
            ' it becomes the row's ExchgRateSF. The caller's v_dExRate sits in the v_ExRateBank
            ' slot, which a "WC" row stores as TranPrice.
            dExRateBank = RiskkUtility.GetExchgRate(v_dtTradeDate, RiskkUtility.GetFundCurrency(v_sFundCode), v_sSettCurrency, 1, "T", _
                                                    3, VarsMesg, VarsErrMesg, RiskkUtility.GetFundFxSource(v_sFundCode))

            ' v_dtAccDate is passed both as the value date and as the accounting date.
            ExecuteFWDModule(v_sTrnID, v_sTrnCloseID, v_sTrnCode, v_sFundCode, v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtMaturityDate, v_dtAccDate, v_dtFixDate, v_dFaceValue, v_dSettledAmt, v_sCPCode, dExRateBank, _
                                    v_dFwdPointClient, v_dFwdPointBank, v_dWSRefPrice, v_dClientRefPrice, v_dSettledBnkAmt, v_dWSProfit, v_dExRate, v_sSettCurrency, v_sStockCode, _
                                    v_sCustodianCode, v_sRemarks, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sGroupID, v_bBOKeyInDeal, _
                                    v_bAutoSettleMaturity, sTrnID, v_sHedgeTagKey, v_sMasterBuyID, v_sValCode, v_sOpenRefNo, v_dtPurchaseDate, v_sRefNo, v_dCloseRefPrice)

            ' The True argument skips revaluation, so only the roll for this fund, stock and
            ' master runs.
            RollFWD(sTrnID, v_sFundCode, v_sStockCode, v_dtAccDate, "", True)
            sqlTran.Complete()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Builds and saves one position transaction. Only the trade codes "WO" and "WC" write
    ''' anything; any other code falls through after a row has been initialised and nothing is
    ''' saved. r_sTrnIDOut returns the master ID: the new event ID for "WO", or v_sTrnCloseID for
    ''' "WC".
    ''' </summary>
    Public Sub ExecuteFWDModule(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, _
                                    ByVal v_dtTradeDate As DateTime, ByVal v_dtValueDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_dtMaturityDate As DateTime, _
                                    ByVal v_dtAccDate As DateTime, ByVal v_dtFixDate As DateTime, ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, _
                                    ByVal v_sCPCode As String, ByVal v_dExRateSdf As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, _
                                    ByVal v_dWSRefPrice As Double, ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, _
                                    ByVal v_ExRateBank As Decimal, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, _
                                    ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As DateTime, ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, _
                                    ByVal v_bAutoSettleMaturity As Boolean, ByRef r_sTrnIDOut As String, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, _
                                    ByVal v_sValCode As String, ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As DateTime, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double)
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable, DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim tadMasterExt As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter With {.Connection = GetConnection()}
        Dim dtMstExt As New DsProGenBo.BoDORDAVIOMasterExtDataTable, drMstExt As DsProGenBo.BoDORDAVIOMasterExtRow
        ' Stores the close cycle in the inherited VariCloseCycle field. The business date for that
        ' cycle decides the master flag set after the commit.
        VariCloseCycle = RiskkUtility.GetCloseCycle(v_sFundcode, V_sStockCode)
        Dim dtCurrentDate As DateTime = GetBoBizDate(VariCloseCycle, 0)
        ' New helper instances each time, so nothing held by an earlier call's helpers carries
        ' into this one.
        ClsTrn = New ClassTransaction
        ClsMaster = New ClassMaster

        ' The default valuation code is the stock code, "*", then the maturity day and month each
        ' zero-padded to two digits, then the four-digit year. For example, day 5 and month 3 give
        ' "0503" followed by the year.
        If v_sValCode = "" Then
            v_sValCode = v_sStockCode + "*" + Right("0" + CStr(v_dtMaturityDate.Day), 2) + Right("0" + CStr(v_dtMaturityDate.Month), 2) + CStr(v_dtMaturityDate.Year)
        End If

        ' ClsTrn supplies the single row for DTTran. Every later step fills and saves this one
        ' row, and AutoSettle reads it back as DTTran(0).
        DRTran = ClsTrn.InitTranDR(DTTran)

        ' A new run number is drawn only when the caller passes no ID. RecreateFWDEvent always
        ' passes one.
        If v_sTrnID = "" Then v_sTrnID = RiskkUtility.RiskkRunNo(g_CompanyID, "FWD")

        If v_sTrnCode = "WO" Then
            ' The event ID must be set before FWDAssignTrnValue, because its "WO" branch copies
            ' qEventTrxID into qMasterID.
            DRTran.qEventTrxID = v_sTrnID
            FWDAssignTrnValue(v_sTrnID, v_sTrnCloseID, v_sTrnCode, v_sFundCode, v_dtTradeDate, v_dtSettleDate, v_dtMaturityDate, _
                                v_dtAccDate, v_dtFixDate, v_dFaceValue, v_dSettledAmt, v_sCPCode, v_dExRateSdf, _
                                v_dFwdPointClient, v_dFwdPointBank, v_dWSRefPrice, v_dClientRefPrice, v_dSettledBnkAmt, v_dWSProfit, v_ExRateBank, _
                                v_sSettCurrency, v_sStockCode, v_sCustodianCode, _
                                v_sRemarks, v_sGroupID, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sHedgeTagKey, _
                                DRTran, r_sTrnIDOut, v_sMasterBuyID, v_sOpenRefNo, v_dtPurchaseDate, v_sRefNo, v_dCloseRefPrice)

            ' r_sTrnIDOut now holds qMasterID, which for "WO" equals the event ID. The lookup
            ' therefore finds an extension row that already exists for this event.
            dtMstExt = tadMasterExt.GetDataByMasterIDNEventID(r_sTrnIDOut, DRTran.qEventTrxID)
            If dtMstExt.Rows.Count > 0 Then
                drMstExt = dtMstExt.NewBoDORDAVIOMasterExtRow
                ' Points at the existing row, so editing ValCode and MstRefPrice marks it modified
                ' and the adapter's Update writes an update rather than an insert.
                drMstExt = dtMstExt(0)
                dtMstExt(0).ValCode = v_sValCode
                dtMstExt(0).MstRefPrice = v_dClientRefPrice
            Else
                ' With no existing extension row, a new one is initialised, filled and added, so
                ' the later Update inserts it.
                drMstExt = ClsMaster.InitMasterExtDR(dtMstExt)
                UpdateFWDMasterExt(drMstExt, DRTran.qEventTrxID, r_sTrnIDOut, v_sValCode, v_dClientRefPrice)
                dtMstExt.Rows.Add(drMstExt)
            End If


            ' Must run after the values are assigned. It reads the trade code, ExchgRateSF and
            ' SCNetProceed that FWDAssignTrnValue set.
            CalcFWDTran(DRTran)

            ' Writes the row, commits it and saves the extension row. Called on its own, this
            ' scope is the transaction; under RecreateFWDEvent it joins the outer one.
            Using SqlTran As New TransactionScope
                UpdateFWDTransaction(DTTran, DRTran)
                ClsTrn.CommitTran(DTTran)
                tadMasterExt.Update(dtMstExt)

                ' CalcFWDTranExt zeroed SCNetProceed for "WO", so AutoSettle always takes its
                ' zero-proceeds path here: SettFlag becomes -1 and SettleID is blanked. The second
                ' CommitTran saves that change.
                AutoSettle(v_bAutoSettleMaturity, DTTran)
                ClsTrn.CommitTran(DTTran)

                ' The master flag is true only when the accounting date is the current business
                ' date of the fund's close cycle.
                If v_dtAccDate = dtCurrentDate Then
                    ClsMaster.UpdateMstByEventID(v_sTrnID, BooleanType.IsTrue)
                Else
                    ClsMaster.UpdateMstByEventID(v_sTrnID, BooleanType.IsFalse)
                End If

                SqlTran.Complete()
            End Using
        ElseIf v_sTrnCode = "WC" Then
            ' In this branch FWDAssignTrnValue takes the master ID from v_sTrnCloseID, so the row
            ' attaches to an existing master rather than starting one.
            DRTran.qEventTrxID = v_sTrnID
            FWDAssignTrnValue(v_sTrnID, v_sTrnCloseID, v_sTrnCode, v_sFundCode, v_dtTradeDate, v_dtSettleDate, v_dtMaturityDate, _
                                v_dtAccDate, v_dtFixDate, v_dFaceValue, v_dSettledAmt, v_sCPCode, v_dExRateSdf, _
                                v_dFwdPointClient, v_dFwdPointBank, v_dWSRefPrice, v_dClientRefPrice, v_dSettledBnkAmt, v_dWSProfit, v_ExRateBank, _
                                v_sSettCurrency, v_sStockCode, v_sCustodianCode, _
                                v_sRemarks, v_sGroupID, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sHedgeTagKey, _
                                DRTran, r_sTrnIDOut, v_sMasterBuyID, v_sOpenRefNo, v_dtPurchaseDate, v_sRefNo, v_dCloseRefPrice)

            ' Keyed by the closed master ID and the new event ID, so an extension row is normally
            ' created for each closing event.
            dtMstExt = tadMasterExt.GetDataByMasterIDNEventID(DRTran.qMasterID, DRTran.qEventTrxID)
            If dtMstExt.Rows.Count > 0 Then
                drMstExt = dtMstExt.NewBoDORDAVIOMasterExtRow
                drMstExt = dtMstExt(0)
                dtMstExt(0).ValCode = v_sValCode
                dtMstExt(0).MstRefPrice = v_dClientRefPrice
            Else
                drMstExt = ClsMaster.InitMasterExtDR(dtMstExt)
                UpdateFWDMasterExt(drMstExt, DRTran.qEventTrxID, DRTran.qMasterID, v_sValCode, v_dClientRefPrice)
                dtMstExt.Rows.Add(drMstExt)
            End If

            ' For "WC", this computes TranProceed and TranGains from the settled amount and
            ' ExchgRateSF.
            CalcFWDTran(DRTran)

            Using SqlTran As New TransactionScope
                UpdateFWDTransaction(DTTran, DRTran)
                ClsTrn.CommitTran(DTTran)
                tadMasterExt.Update(dtMstExt)

                AutoSettle(v_bAutoSettleMaturity, DTTran)
                ' The roll runs inside the same scope as the write, without revaluation. The "WO"
                ' branch does not roll here, and RecreateFWDEvent rolls after it returns.
                RollFWD(r_sTrnIDOut, v_sFundCode, v_sStockCode, v_dtAccDate, "", True)
                SqlTran.Complete()
            End Using

        End If


    End Sub

    ''' <summary>
    ''' Copies the deal fields onto the position row and derives prices and the master link. The
    ''' caller must set qEventTrxID first, since the "WO" branch and the default branch both copy it
    ''' into qMasterID. r_sMasterID returns the master ID that was chosen.
    ''' </summary>
    Public Sub FWDAssignTrnValue(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, _
                                  ByVal v_dtTradeDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_dtMaturityDate As DateTime, _
                                  ByVal v_dtAccDate As DateTime, ByVal v_dtFixDate As DateTime, ByVal v_dFaceValue As Double, ByVal v_sSettledAmt As Double, _
                                    ByVal v_sCPCode As String, ByVal v_dExRateSdf As Decimal, _
                                  ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, _
                                  ByVal v_dWSProfit As Double, ByVal v_ExRateBank As Decimal, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, _
                                  ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, ByVal v_sGroupID As String, _
                                  ByVal v_dtDealerKeyInDate As DateTime, ByVal v_sDealerKeyInBy As String, ByVal v_sHedgeTagKey As String, _
                                  ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_sMasterID As String, ByVal v_sMasterBuyID As String, _
                                  ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As DateTime, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double)


        ' The close reference price defaults to client forward points plus client reference price.
        ' For example, points 0.0050 with reference 4.2000 give 4.2050.
        If v_dCloseRefPrice = 0 Then v_dCloseRefPrice = Convert.ToDouble(v_dFwdPointClient) + v_dClientRefPrice

        With r_DRTran
            .qTrnCode = v_sTrnCode
            .qProductType = "FWD"
            .qFundCode = v_sFundCode
            .TradeDate = v_dtTradeDate
            ' ValueDate and AccDate both take the accounting date, while PayDate takes the settle
            ' date. AutoSettle later settles on PayDate.
            .ValueDate = v_dtAccDate
            .PayDate = v_dtSettleDate
            .MaturityDate = v_dtMaturityDate
            .AccDate = v_dtAccDate
            .WSSettledValue = v_dSettledBnkAmt
            ' The payment entity is looked up from the fund and the settlement currency.
            .PaymentEntity = CshTrn.GetPaymentEnt(v_sFundCode, v_sSettCurrency)
            .qStockCode = v_sStockCode
            .qVoucherID = v_sRefNo
            .UnitFaceValue = v_dFaceValue
            ' A "WO" row stores client points plus client reference price. Any other code stores
            ' the close reference price, which may be the default worked out above.
            .fTranRefPrice = IIf(v_sTrnCode = "WO", CDec(v_dFwdPointClient + v_dClientRefPrice), v_dCloseRefPrice)

            ' The wholesale price is bank forward points plus the wholesale reference price.
            .WSPrice = Convert.ToDouble(CDec(v_dFwdPointBank + v_dWSRefPrice))
            .WSProfit = v_dWSProfit
            .qCPCode = v_sCPCode
            .ExchgRateSF = v_dExRateSdf
            .CustodianCode = v_sCustodianCode
            .SettCurrency = v_sSettCurrency
            .Remarks = v_sRemarks
            .DealerKeyInDate = v_dtDealerKeyInDate
            .DealerKeyInBy = v_sDealerKeyInBy

            If .qTrnCode = "WO" Then
                ' The row becomes its own master with TranPrice 0. MasterBuyID prefers
                ' v_sMasterBuyID, then v_sTrnCloseID, then this master ID.
                .qMasterID = .qEventTrxID
                .TranPrice = 0
                .PurchaseDate = .TradeDate
                .MasterBuyID = IIf(v_sMasterBuyID = "", IIf(v_sTrnCloseID = "", .qMasterID, v_sTrnCloseID), v_sMasterBuyID)
            ElseIf .qTrnCode = "WC" Then
                ' Attaches to the master being closed. The settled amount becomes both net and
                ' gross proceeds, and TranPrice takes the v_ExRateBank argument. MasterBuyID is
                ' read from the position row whose event ID equals that master ID.
                .qMasterID = v_sTrnCloseID
                .SCNetProceed = v_sSettledAmt
                .SCGrossProceed = .SCNetProceed
                .TranPrice = v_ExRateBank
                .PurchaseDate = v_dtPurchaseDate
                .MasterBuyID = RiskkUtility.GetDesc("MasterBuyID", "BoDORDAVIOPositionTrn", "qEventTrxID", .qMasterID, "")
            Else
                .qMasterID = .qEventTrxID
                .PurchaseDate = .TradeDate
                .MasterBuyID = IIf(v_sMasterBuyID = "", IIf(v_sTrnCloseID = "", .qMasterID, v_sTrnCloseID), v_sMasterBuyID)
            End If

            .ParcelID = v_sGroupID
            .CapProcDate = G_dtSysNow()
            .ProcessDate = .CapProcDate
            ' Hands the master ID back to ExecuteFWDModule, which uses it to find the extension
            ' row and to roll.
            r_sMasterID = .qMasterID
            .qEvtDeclareID = v_sHedgeTagKey
            .ContractNote = v_sOpenRefNo
            .NCD = v_dtFixDate

            ' Computed last because it depends on qMasterID and AccDate, which are only final at
            ' this point.
            .qInvType = RiskkUtility.GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, .qMasterID, False)
        End With
    End Sub

    ''' <summary>
    ''' Sets the fixed defaults on the row and adds it to the table. It writes no proceeds, gains or
    ''' exchange-rate fields, so the values from CalcFWDTran survive. TranBuyCapital, TranIncome and
    ''' TranAmortAccre are zeroed here as well as in CalcFWDTranExt, so running this step afterwards
    ''' changes nothing for them.
    ''' </summary>
    Sub UpdateFWDTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        ' This local instance shadows the class field, so AddTran runs on a fresh helper.
        Dim ClsTrn As New ClassTransaction
        With r_DRTran
            .qProductType = "FWD"

            .SettleID = " "
            .SettleGroup = " "
            .qTranMethod = TransactionMethod.Normal
            .qCDSAcc = "N/A"

            .RevDate = "1-1-3000"

            .CostFC = 0
            .CostSC = 0
            .CummCost = 0

            .TranBuyCapital = 0
            .TranIncome = 0

            .TranAmortAccre = 0

            .TranPreAcq = 0
            .TranExpenses = 0
            .TranFXGnL = 0

            .MarriedDeal = "NO"

            .BrokerageFee = 0

            .ClearingFee = 0
            .StampDuty = 0
            .VAT = 0

            .CustodianFeeCC = 0
            .CustodianFeeFC = 0

            ' The row starts unsettled. AutoSettle may change this to -1 when the proceeds are
            ' zero.
            .SettFlag = SettlementStatus.Unsettle
            .ReversalFlag = ReversalStatus.Normal
            .CrossTrade = CrossTrade.No

            ' The row is added only after every default is set, so the table holds it complete
            ' before ExecuteFWDModule commits.
            ClsTrn.AddTran(r_DTTran, r_DRTran, True, "", "")
        End With
    End Sub

    ''' <summary>
    ''' Copies the master-level fields of a transaction row onto a master history row, which is
    ''' marked status "A".
    ''' </summary>
    Public Sub UpdateFWDMaster(ByVal r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, _
                                ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow)
        Dim iCloseCycle As Integer
        With r_DRMstHst
            ' HistoryDate is the accounting date passed through GetWeekDay with offset 0.
            .HistoryDate = RiskkUtility.GetWeekDay(r_DRTran.AccDate, 0)
            .qMasterID = r_DRTran.qMasterID
            .qProductType = r_DRTran.qProductType
            .qFundCode = r_DRTran.qFundCode
            .qStockCode = r_DRTran.qStockCode
            .ExchgRate = r_DRTran.ExchgRateSF
            .fRefPrice = r_DRTran.fTranRefPrice
            .Status = "A"
            ' The price multiple comes from the aaDerSecurityPdf record for the row's stock code.
            .fPriceMultiple = RiskkUtility.GetDesc("fPriceMultiple", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode, "")
            .PurchaseDate = r_DRTran.PurchaseDate
            .MaturityDate = r_DRTran.MaturityDate
            .ParcelID = r_DRTran.ParcelID
            ' The close cycle is looked up from fund and stock instead of being copied from the
            ' transaction row.
            iCloseCycle = RiskkUtility.GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)
            .CloseCycle = iCloseCycle
            .vaHedgeTagKey = r_DRTran.qEvtDeclareID
            .NCD = r_DRTran.NCD
        End With
    End Sub

    ''' <summary>
    ''' Uses the history table only to check that the master was found. An empty table throws before
    ''' anything is deleted, and otherwise CshMst deletes the current master record by ID.
    ''' </summary>
    Private Function DeleteFWDCurrentMst(ByVal v_sMstID As String, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Boolean
        '---------------------------------- Validation -----------------------------------------------------------------
        If r_DTMstHst.Rows.Count = 0 Then Throw New Exception("Cannot find " + v_sMstID + ". Master Record Not Mark As Expired. Please Contact System Administrator.")
        '---------------------------------- Validation -----------------------------------------------------------------
        CshMst.DeleteCshCurrentMasterRecord(v_sMstID)
        Return True
    End Function

    ''' <summary>
    ''' Works only on the first row of the table. With zero net proceeds it marks the row SettFlag
    ''' -1 with a blank SettleID in memory only, so the caller's commit saves it. Otherwise, if
    ''' auto-settle is requested, it settles the net proceeds on PayDate with type "DDT".
    ''' </summary>
    Private Function AutoSettle(ByVal v_bAutoSettle As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean
        Dim bAutoSettle As Boolean = False
        Dim clsStl As New ClassSettlement


        If r_DTTran(0).SCNetProceed = 0 Then
            r_DTTran(0).SettFlag = -1
            r_DTTran(0).SettleID = ""
        Else
            If v_bAutoSettle Then bAutoSettle = True

            If bAutoSettle Then
                clsStl.AutoSettle(r_DTTran(0).qEventTrxID, r_DTTran(0).SCNetProceed, 0, True, r_DTTran(0).PayDate, "DDT", "", "AUTO SETTLEMENT", False)
            End If

        End If

    End Function

    Private Sub UpdateFWDMasterExt(ByRef r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow, ByVal v_sTrnID As String, ByVal v_sMasterID As String, ByVal v_sValCode As String, ByVal v_dMstRefPrice As Double)

        With r_DRMstExt
            .qEventTrxID = v_sTrnID
            .qMasterID = v_sMasterID
            .ValCode = v_sValCode
            .MstRefPrice = v_dMstRefPrice
        End With
    End Sub

    ''' <summary>
    ''' Rolls the "FWD" position for one fund, stock and master from v_dtDate. Unless ov_bSkipVal is
    ''' True, it then runs FWDRevaluation twice, once with 0 and once with 1 as the first argument.
    ''' Every call in this class passes True, so only the roll runs.
    ''' </summary>
    Public Function RollFWD(ByVal v_sMasterID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_bSkipVal As Boolean = False) As Boolean

        ' The cycle-0 business date is passed to revaluation as the current date.
        Dim dtCurBizDate As Date = GetBoBizDate(0, 0)

        Dim ClsRoll As New ClassGenRoll

        ClsRoll.Roll(v_dtDate, "FWD", v_sFundCode, v_sStockCode, v_sMasterID)

        If ov_bSkipVal = False Then
            Dim clsValFx As New ClassFWDValuation
            clsValFx.FWDRevaluation(0, 2, v_dtDate, dtCurBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
            clsValFx.FWDRevaluation(1, 2, v_dtDate, dtCurBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills r_DTMst with the master rows for a fund, stock and master. It reads history for dates
    ''' before the current business date and the current holding otherwise. When nothing is found it
    ''' falls back to the previous weekday's history row, and the table always ends with at least
    ''' one row.
    ''' </summary>
    Private Sub GetFWDMst(ByVal v_sMasterID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, _
                            ByRef r_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, Optional ByVal v_dtHistoryDate As DateTime = Nothing)
        Dim dtCurrentBizDate As New DateTime

        If IsNothing(v_dtHistoryDate) Then
            v_dtHistoryDate = MdlGlobalVariable.g_dtDefaultDate
        Else
            v_dtHistoryDate = RiskkUtility.GetWeekDay(v_dtHistoryDate, 0)
        End If

        ' The current business date comes from the close cycle of this fund and stock.
        dtCurrentBizDate = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_sFundCode, v_sStockCode), 0)

        ' A history date before the current business date reads the history table. Today or later
        ' reads the current holding.
        If v_dtHistoryDate < dtCurrentBizDate Then
            r_DTMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
        Else
            r_DTMst = ClsMaster.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
        End If

        'If Rollover on same day
        If r_DTMst.Rows.Count = 0 Then
            Dim DTMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable, DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow
            ' Covers a master that has no row for the requested date, as when a rollover happens
            ' on the same day. The previous weekday's history row is cloned instead.
            DTMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, RiskkUtility.GetWeekDay(v_dtHistoryDate, -1))
            If DTMst.Rows.Count Then
                DRMst = r_DTMst.NewBoDORDAVIOPositionMstHstRow
                ' ItemArray copies every column value, and the fields that follow then change the
                ' date, the master flag and the price multiple.
                DRMst.ItemArray = DTMst(0).ItemArray
                ' The flag is 1 only when the requested date equals the global default date.
                DRMst.qMasterFlag = IIf(v_dtHistoryDate = MdlGlobalVariable.g_dtDefaultDate, 1, 0)
                DRMst.HistoryDate = v_dtHistoryDate
                DRMst.fPriceMultiple = RiskkUtility.GetDesc("fPriceMultiple", "aaDerSecurityPdf", "qStockCode", v_sStockCode, "")
                r_DTMst.Rows.Add(DRMst)
            End If
        End If

        ' If the fallback found nothing either, an initialised blank row is added, so callers can
        ' always read row 0.
        If r_DTMst.Rows.Count = 0 Then
            Dim DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow
            DRMst = ClsMaster.InitMasterHstDR(r_DTMst)
            r_DTMst.Rows.Add(DRMst)
        End If

    End Sub

    ''' <summary>
    ''' Makes sure ExchgRateSF is set, then computes the proceeds and gains. A rate already on the
    ''' row is kept. A zero rate is looked up for AccDate from the fund currency to the stock
    ''' currency, and any error text from the lookup is thrown.
    ''' </summary>
    Private Sub CalcFWDTran(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        Dim clsTrn As New ClassTransaction

        Dim sFundCurrency As String = GetFundCurrency(r_DRTran.qFundCode)
        Dim sStockCurr As String = GetStockCurrency(r_DRTran.qStockCode)

        If r_DRTran.ExchgRateSF = 0 Then
            Dim sMesg As String = "", sErrMesg As String = ""
            With r_DRTran
                .ExchgRateSF = RiskkUtility.GetExchgRate(.AccDate, sFundCurrency, sStockCurr, 1, "T", 3, sMesg, sErrMesg, GetFundFxSource(r_DRTran.qFundCode))
            End With
            If Trim(sErrMesg) <> "" Then Throw New Exception(sErrMesg)
        End If

        CalcFWDTranExt(sFundCurrency, r_DRTran)

    End Sub

    ''' <summary>
    ''' Resets gains and amortisation, then derives the amounts for each trade code. For "WC" with
    ''' SCNetProceed 10,000 and ExchgRateSF 4, TranProceed is 2,500 and TranGains is -2,500. If the
    ''' settlement currency is not the fund currency, TranSCControl becomes -10,000. Currency
    ''' control is set for every code.
    ''' </summary>
    Private Sub CalcFWDTranExt(ByVal v_sFundCurrency As String, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        Dim clsTrn As New ClassTransaction

        With r_DRTran
            .TranGains = 0
            .TranAmortAccre = 0


            Select Case .qTrnCode
                Case "WO"
                    ' The opening leg carries no proceeds, and this zero later sends AutoSettle
                    ' down its no-settlement path.
                    .SCNetProceed = 0
                    .SCGrossProceed = 0
                    .fTranRefPrice = .fTranRefPrice
                Case "WC"
                    .SCGrossProceed = .SCNetProceed
                    ' Dividing by ExchgRateSF turns the settled amount into the fund-currency
                    ' proceeds, which is why CalcFWDTran fills a zero rate first.
                    .TranProceed = .SCNetProceed / .ExchgRateSF

                    .TranBuyCapital = 0
                    .TranIncome = 0
                    .TranGains = -(.TranProceed)

                    If .SettCurrency <> v_sFundCurrency Then
                        .TranSCControl = -(.SCNetProceed)
                    End If
            End Select

            clsTrn.SetTranCurCtrl(.SettCurrency, RiskkUtility.GetFundCurrency(.qFundCode), r_DRTran)

        End With

    End Sub

    ''' <summary>
    ''' Reverses one event and rolls its master again from the reversal accounting date, all in one
    ''' scope. Reversing a "WO" event reverses every "FWD" position row found for its master, stock
    ''' and fund; any other code reverses only the event itself. It throws if the event is not
    ''' found.
    ''' </summary>
    Public Function ReverseFWDEvent(ByVal v_sEventID As String, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sStockCode As String) As Boolean
        Dim bResult As Boolean = False, ClsRev As New ClassReverse
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable, DTTran_Sub As New DsProGenBo.BoDORDAVIOPositionTrnDataTable, tadPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        tadPositionTrn.Connection = GetConnection()
        DTTran = tadPositionTrn.GetDataByEventID(v_sEventID)
        ' Exactly one row must match. Zero rows or more than one both throw the "not found"
        ' message.
        If DTTran.Rows.Count = 1 Then
            Using SqlTran As New TransactionScope
                If DTTran(0).qTrnCode = "WO" Then
                    DTTran_Sub = tadPositionTrn.GetDataByFundStockMstIDNProd(DTTran(0).qMasterID, DTTran(0).qStockCode, DTTran(0).qFundCode, "FWD")
                    For i As Integer = 0 To DTTran_Sub.Rows.Count - 1
                        ClsRev.TranReverse(DTTran_Sub(i)("qEventTrxID"), v_dtRevAccDate, v_dtRevDate)
                    Next
                Else
                    ClsRev.TranReverse(DTTran(0)("qEventTrxID"), v_dtRevAccDate, v_dtRevDate)
                End If

                ' The roll uses the reversal accounting date and skips revaluation.
                RollFWD(DTTran(0)("qMasterID"), DTTran(0)("qFundCode"), DTTran(0)("qStockCode"), v_dtRevAccDate, "", True)
                SqlTran.Complete()
            End Using

        Else
            Throw New Exception("Transaction " & v_sEventID & " not found!")
        End If


        bResult = True
        Return bResult
    End Function

    ''' <summary>
    ''' Applies maturity amounts from v_DT, which needs the columns qEventTrxID, SCNetProceed and
    ''' TranPrice. Each input row gets its own scope, so rows already completed stay saved if a
    ''' later row throws, unless a caller's ambient transaction is active. Only unsettled "WC" rows
    ''' change, and other rows are skipped without error.
    ''' </summary>
    Public Function UpdFWDMaturityAmt(ByVal v_DT As DataTable) As Boolean
        Dim bReturn As Boolean = False, sFundCurr As String, CLSStl As New ClassSettlement
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable, tadPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        tadPositionTrn.Connection = GetConnection()

        For i As Integer = 0 To v_DT.Rows.Count - 1
            Using SqlTran2 As New TransactionScope
                DTTran = New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                DTTran = tadPositionTrn.GetDataByEventID(v_DT(i)("qEventTrxID"))
                If DTTran.Rows.Count = 1 Then

                    If DTTran(0).qTrnCode = "WC" And DTTran(0).SettFlag <> SettlementStatus.Settle Then
                        sFundCurr = GetFundCurrency(DTTran(0).qFundCode)
                        ' The new net amount is stored both as proceeds and as the wholesale
                        ' settled value.
                        DTTran(0).SCNetProceed = v_DT(i)("SCNetProceed")
                        DTTran(0).WSSettledValue = v_DT(i)("SCNetProceed")
                        DTTran(0).TranPrice = v_DT(i)("TranPrice")
                        ' Recomputes gains and control amounts with the stored ExchgRateSF, since
                        ' CalcFWDTran's rate lookup is not run here.
                        CalcFWDTranExt(sFundCurr, DTTran(0))
                        ClsTrn.CommitTran(DTTran)
                    End If

                Else
                    Throw New Exception("Transaction " & v_DT(i)("qEventTrxID") & " not found!")
                End If

                SqlTran2.Complete()
            End Using
        Next

        bReturn = True
        Return bReturn
    End Function

    ''' <summary>
    ''' Sets ValCode on the extension row found for each input master and event ID, with no
    ''' transaction, so each row saves on its own. r_sMsg collects one line per row, led by a line
    ''' break, and reports "not found" whenever the match count is not exactly one. The function
    ''' always returns True.
    ''' </summary>
    Public Function UpdateFWDValCode(ByVal v_DT As DataTable, ByRef r_sMsg As String) As Boolean
        Dim DTMstExt As New DsProGenBo.BoDORDAVIOMasterExtDataTable, tadMasterExt As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter
        tadMasterExt.Connection = GetConnection()
        r_sMsg = ""
        For i As Integer = 0 To v_DT.Rows.Count - 1

            DTMstExt = New DsProGenBo.BoDORDAVIOMasterExtDataTable
            DTMstExt = tadMasterExt.GetDataByMasterIDNEventID(v_DT(i)("qMasterID"), v_DT(i)("qEventTrxID"))
            If DTMstExt.Rows.Count = 1 Then
                DTMstExt(0).ValCode = v_DT(i)("ValCode")
                tadMasterExt.Update(DTMstExt)
                r_sMsg = r_sMsg & vbCrLf & v_DT(i)("qMasterID") + " - Valuation Code Updated!"
            Else
                r_sMsg = r_sMsg & vbCrLf & v_DT(i)("qMasterID") + " - Transaction Not Found!"
            End If

        Next
        Return True
    End Function

    ''' <summary>
    ''' Saves a batch of order rows in one scope, so any exception rolls back the whole batch. For
    ''' each input row it builds the stock code, creates the security if it is missing and writes an
    ''' order row. A cross-currency row that is not a rollover adds a second leg for the cross pair
    ''' with the amount negated. Et is stored as the Uploaded value: "F" when allocating, "O"
    ''' otherwise.
    ''' </summary>
    Public Function SaveFOFWDTrn(ByVal v_DT As DataTable, ByVal v_bAllocate As Boolean, Optional ByVal v_bRollOver As Boolean = False) As Boolean
        Dim bReturn As Boolean = False

        Dim Cross As String = "", HsCurr As String, Fx As String, HsSide As Integer, CPCode As String, Et As String = "O", Ms As String
        If v_bAllocate = True Then Et = "F"
        Dim iCycle As Integer = BooleanType.IsFalse

        ' The company's "Cycle2nd" setting chooses the cycle flag passed to AutoCreateSecurity.
        If RiskkUtility.GetSetting(g_CompanyID, "Cycle2nd") = True Then
            iCycle = BooleanType.IsTrue
        End If
        Dim SF() As String, SttlCcy2nd As String = "", GroupID As String = "", MsDate As DateTime, ValCode As String
        'Get existing Data ID in FoCurOrderTrn 
        Dim CurOrderID As String = "", StockCode As String = "", Remarks As String = "", MstID As String = ""
        Dim DTFoCurOrdTrn As New DsProDevFo.FoCurOrderTrnDataTable, TadFoCurOrdTrn As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter, r_DRFoCurOrderTrn As DsProDevFo.FoCurOrderTrnRow
        TadFoCurOrdTrn.Connection = RiskkCommon.GetConnection()

        Using SqlTran As New TransactionScope
            With v_DT
                For i As Integer = 0 To v_DT.Rows.Count - 1
                    DTFoCurOrdTrn = New DsProDevFo.FoCurOrderTrnDataTable
                    ' Resetting per row keeps codes from leaking between input rows. With GroupID
                    ' empty, UpdateFoFWDTrn draws a new group number for each input row, and the
                    ' cross leg reuses it because GroupID is passed ByRef and not reset in
                    ' between.
                    GroupID = ""
                    CPCode = ""
                    HsCurr = ""
                    SttlCcy2nd = ""
                    Fx = ""
                    Remarks = ""
                    If v_bRollOver = False Then
                        ' The hedge tag key is the pair, or the pair, "*" and the cross pair. For
                        ' example, "A/B" with cross "B/C" gives "A/B*B/C".
                        If CInt(v_DT(i)("CrossCur")) = 0 Then
                            Cross = v_DT(i)("qCurrencyPair")
                        Else
                            Cross = v_DT(i)("qCurrencyPair") & "*" & v_DT(i)("CrossCurrencyPair")
                        End If
                    Else
                        Cross = v_DT(i)("qCurrencyPair")
                    End If

                    If v_bRollOver = False Then
                        HsCurr = v_DT(i)("HedgeCurrency")
                        Fx = v_DT(i)("qCurrencyPair")
                        ' The pair must hold a "/". Without one, Split returns a single element
                        ' and reading SF(1) throws when the hedge currency matches it.
                        SF = Fx.Split("/")
                        ' The qCPCode value ends up as the last part of the stock code.
                        CPCode = v_DT(i)("qCPCode")

                        ' HsSide is 1 when the hedge currency is the first currency of the pair,
                        ' and -1 otherwise. For "DORDAVIO/BBB" hedged in DORDAVIO, the side is 1 and the
                        ' other currency is BBB.
                        If HsCurr = SF(0) Then
                            HsSide = 1
                            SttlCcy2nd = SF(1)
                        Else
                            HsSide = -1
                            SttlCcy2nd = SF(0)
                        End If

                        ' For example, hedge "A", pair "A/B" and counterparty "X" give
                        ' "DCF*A*B*X".
                        StockCode = "DCF" + "*" + HsCurr + "*" + SttlCcy2nd + "*" + CPCode
                    Else
                        ' A rollover takes the stock code and currencies straight from the input
                        ' instead of building them.
                        HsCurr = v_DT(i)("HedgeCurrency")
                        Fx = v_DT(i)("qCurrencyPair")
                        SttlCcy2nd = v_DT(i)("SettleCurrency")
                        CPCode = v_DT(i)("qCPCode")
                        StockCode = v_DT(i)("qStockCode")
                    End If


                    ' The security is created only when the code is not found. A False result
                    ' throws, which rolls back the batch.
                    If CheckSecExist(StockCode) = False Then
                        If AutoCreateSecurity(StockCode, StockCode, "Currency Forward " + HsCurr + SttlCcy2nd + " With Bank " + CPCode, "FWD", "DEV", CPCode, SttlCcy2nd, "310", "DEV", "DCF",
                                              iCycle, True, SttlCcy2nd, HsCurr, HsSide, Fx, 0, -1) Then
                        Else
                            Throw New Exception("Fail to create currency forward security - " & StockCode)
                        End If
                    End If


                    If v_bRollOver = False Then
                        ' A new order's fixing date is its maturity date, and it has no close ID.
                        r_DRFoCurOrderTrn = DTFoCurOrdTrn.NewFoCurOrderTrnRow
                        MsDate = v_DT(i)("MaturityDate")
                        Remarks = ""
                        CurOrderID = ""
                        MstID = ""
                    Else
                        ' A rollover reuses the stored order when exactly one matches qCurTrnID.
                        ' Passing its ID as CurOrderID keeps qCurTrnID unchanged, and fixing date,
                        ' remarks and master ID come from the input.
                        DTFoCurOrdTrn = TadFoCurOrdTrn.GetDataByCurOrdID(v_DT(i)("qCurTrnID"))
                        If DTFoCurOrdTrn.Rows.Count = 1 Then
                            r_DRFoCurOrderTrn = DTFoCurOrdTrn(0)
                            CurOrderID = DTFoCurOrdTrn(0).qCurTrnID
                        Else
                            r_DRFoCurOrderTrn = DTFoCurOrdTrn.NewFoCurOrderTrnRow
                            CurOrderID = ""
                        End If

                        MsDate = v_DT(i)("FixingDate")
                        Remarks = v_DT(i)("Remarks")
                        MstID = v_DT(i)("qMasterID")
                    End If

                    UpdateFoFWDTrn(r_DRFoCurOrderTrn, v_DT(i)("qFundCode"), "WO", v_DT(i)("TradeDate"), v_DT(i)("MaturityDate"), MsDate, v_DT(i)("qCurrencyPair"),
                                       v_DT(i)("OrderAmt"), HsCurr, SttlCcy2nd, v_DT(i)("FwdRefPrice"), CPCode, StockCode, Et, Cross, v_bRollOver, Remarks, MstID, v_DT(i)("ValCode"),
                                       v_DT(i)("ReferenceNo"), GroupID, CurOrderID, v_DT(i)("CloseRefPrice"))

                    ' An order row loaded for a rollover already belongs to the table, so only new
                    ' rows are added, and Update then writes either an insert or a change.
                    If DTFoCurOrdTrn.Rows.Count = 0 Then
                        DTFoCurOrdTrn.AddFoCurOrderTrnRow(r_DRFoCurOrderTrn)
                    End If

                    If v_bRollOver = False Then
                        ' The cross leg hedges in the settlement currency of the first leg, uses
                        ' the cross pair and CrossFwdRefPrice, negates the order amount and fixes
                        ' on the maturity date.
                        If CInt(v_DT(i)("CrossCur")) = 1 Then
                            HsCurr = SttlCcy2nd
                            Fx = v_DT(i)("CrossCurrencyPair")
                            SF = Fx.Split("/")
                            CPCode = v_DT(i)("qCPCode")

                            If HsCurr = SF(0) Then
                                HsSide = 1
                                SttlCcy2nd = SF(1)
                            Else
                                HsSide = -1
                                SttlCcy2nd = SF(0)
                            End If

                            StockCode = "DCF" + "*" + HsCurr + "*" + SttlCcy2nd + "*" + CPCode

                            If CheckSecExist(StockCode) = False Then
                                If AutoCreateSecurity(StockCode, StockCode, "Currency Forward " + HsCurr + SttlCcy2nd + " With Bank " + CPCode,
                                                       "FWD", "DEV", CPCode, SttlCcy2nd, "310", "DEV", "DCF",
                                                      iCycle, True, SttlCcy2nd, HsCurr, HsSide, Fx, 0, -1) Then
                                Else
                                    Throw New Exception("Fail to create currency forward security - " & StockCode)
                                End If
                            End If

                            r_DRFoCurOrderTrn = DTFoCurOrdTrn.NewFoCurOrderTrnRow
                            CurOrderID = ""
                            MstID = ""
                            UpdateFoFWDTrn(r_DRFoCurOrderTrn, v_DT(i)("qFundCode"), "WO", v_DT(i)("TradeDate"), v_DT(i)("MaturityDate"), v_DT(i)("MaturityDate"), v_DT(i)("CrossCurrencyPair"),
                                               -CDec(v_DT(i)("OrderAmt")), HsCurr, SttlCcy2nd, v_DT(i)("CrossFwdRefPrice"), CPCode, StockCode, Et, Cross, v_bRollOver, "", MstID, v_DT(i)("ValCode"), v_DT(i)("ReferenceNo"), GroupID, CurOrderID, v_DT(i)("CloseRefPrice"))
                            DTFoCurOrdTrn.AddFoCurOrderTrnRow(r_DRFoCurOrderTrn)
                        End If
                    End If

                    ' Saves this input row's orders inside the batch scope.
                    TadFoCurOrdTrn.Update(DTFoCurOrdTrn)
                Next
            End With
            SqlTran.Complete()
        End Using


        bReturn = True
        Return bReturn
    End Function

    ''' <summary>
    ''' Fills one order row. A group number is drawn when r_sGroupID is empty and passed back ByRef,
    ''' and a new qCurTrnID is drawn only when r_sTrnID is empty. Settle date is the trade date,
    ''' both reference prices take v_dFwdRefPrice, and the pricing amounts are zero.
    ''' </summary>
    Private Sub UpdateFoFWDTrn(ByRef r_DR As DsProDevFo.FoCurOrderTrnRow, ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As DateTime, _
                                ByVal v_dtMaturityDate As DateTime, ByVal v_dtFixingDate As DateTime, ByVal v_sCurrencyPair As String, ByVal v_dOrderAmt As Decimal, _
                                ByVal v_sHedgeCurrency As String, ByVal v_sSettCurrency As String, ByVal v_dFwdRefPrice As Double, ByVal v_sCPCode As String, _
                                ByVal v_sStockCode As String, ByVal v_sUploaded As String, ByVal v_sHedgeTagKey As String, ByVal v_bRollover As Boolean, _
                                ByVal v_sRemarks As String, ByVal v_sMasterID As String, ByVal v_sValCode As String, ByVal v_sRefNo As String, ByRef r_sGroupID As String, ByRef r_sTrnID As String, ByVal v_dCloseRefPrice As Double)


        If r_sGroupID = "" Then
            r_sGroupID = RiskkUtility.RiskkRunNo(g_CompanyID, "FWG")
        End If

        With r_DR
            If r_sTrnID = "" Then
                .qCurTrnID = RiskkUtility.RiskkRunNo(g_CompanyID, "FWD")
            End If

            .qCurTrnCloseID = v_sMasterID
            .qGroupID = r_sGroupID
            .qInstructionID = ""
            .qTrnCode = v_sTrnCode
            .qFundCode = v_sFundCode

            .qProductType = "FWD"
            .TradeDate = v_dtTradeDate
            .SettleDate = v_dtTradeDate
            .DEV_MaturityDate = v_dtMaturityDate
            .CurrencyPair = v_sCurrencyPair
            .DEV_FaceValue = v_dOrderAmt
            .DEV_HedgeCurr = v_sHedgeCurrency
            .SettledCurr = v_sSettCurrency
            .BuyWSAmt = 0
            .BuyRetailAmt = 0

            .ExchgRateWS = 0
            .ExchgRateRetail = 0
            .WSProfit = 0
            .OrderBuyRetailAmt = 0

            .DEV_ForwardPointBank = 0
            .DEV_ForwardPointClient = 0

            .FixingDate = v_dtFixingDate

            .RefPriceWS = v_dFwdRefPrice
            .RefPriceRetail = v_dFwdRefPrice
            .CloseRefPrice = v_dCloseRefPrice
            .LastDonePrice = 0

            .qCPCode = v_sCPCode
            .qStockCode = v_sStockCode
            .Uploaded = v_sUploaded
            .ErrDesc = ""
            .Remarks = v_sRemarks
            .qRepresentativeID = ""
            .TreasuryDealer = ""
            .Email_Status = ""
            .vaHedgeTagKey = v_sHedgeTagKey
            .ValCode = v_sValCode
            .ReferenceNo = v_sRefNo

            .OrderKeyInBy = ""
            .OrderKeyInDate = "01-Jan-1900"
            .DealerKeyInDate = G_dtSysNow()
            ' Reads ServiceSecurityContext.Current directly, so the call must run inside a WCF
            ' operation that has a security context.
            .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = G_dtSysNow()
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With
    End Sub

End Class
End Namespace
