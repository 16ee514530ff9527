' Records cash transactions (product type CSH) and, for some transaction codes, the master
' holdings they open or close. ExecuteCshModule is the entry point. It builds one transaction row,
' fills it through CshAssignTrnValue, runs the inherited CalTran, and saves the row through the
' shared CshTrn object. For opening and closing codes it then runs auto-settlement, cash rolling
' and facility collateral creation inside one TransactionScope. autoSettle decides whether to
' settle the saved row, and UpdateCshMaster copies a transaction row onto a master history row.
' CshAssignTrnValue depends on CshTrn, and UpdateCshMaster depends on CshMst, so those fields must
' be assigned before either is called.
Imports DevExpress.Spreadsheet
Imports OmgeoAdapter
Imports ValmeLor
Imports PdfSharp.Pdf

Namespace RiskkSvc
Partial Public Class ClassCash

    Inherits ClassCshCalValue

    Dim Csh_TrnCode As String
    Dim iPercentage As Integer = 0
    Dim iBarRow As Integer
    Dim r_Msg As String

    ''' <summary>
    ''' Dispatches on v_sTrnCode into three groups. A code outside all three saves nothing and
    ''' returns without error. r_sTrnIDOut is set only in the opening group. DTCollateral and
    ''' v_sHairCut are used only for RE, RG, RF and RH.
    ''' </summary>
    Public Sub ExecuteCshModule(v_sBatchProcess As Boolean, v_sTrnID As String, v_sTrnCode As String, v_sFundCode As String,
                                v_sStockCode As String, v_dtTradeDate As Date, v_dtValueDate As Date, v_dtPayDate As Date,
                                v_dtMaturityDate As Date, v_dtAccDate As Date, v_sCPCode As String, v_sSettCurrency As String,
                                v_dExchangeRateSF As Double, v_dTranYTM As Double, v_dFaceValue As Double, v_dCostSC As Double, v_dCostFC As Double, v_dGrossProceed As Double, v_dNetProceed As Double, v_sCustodianCode As String,
                                v_dtDealerKeyInDate As Date, v_sDealerKeyInBy As String, v_sSettleGroup As String,
                                v_sSourceBankAccNo As String, v_dMstCostFC As Double, v_sRemarks As String, v_bManAccDate As Boolean,
                                v_dIntReceive As Double, v_dCshRollOverFlag As Integer, v_bAutoSettleMaturity As Boolean,
                                v_bBOKeyInDeal As Boolean, v_iFoCshAccruedValuation As Integer, ByRef r_sTrnIDOut As String,
                                Optional DTCollateral As DataTable = Nothing, Optional v_sHairCut As Double = 0,
                                Optional v_qFacilityID As String = "")

        Dim DTCshTranHst As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DTCshMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        ' Rolls cash holdings forward after the transaction is saved; the opening and closing
        ' groups use it.
        Dim CshRoll As New ClassRollCash

        ' CshTrn must exist before CshAssignTrnValue runs, because that method calls
        ' CshTrn.GetPaymentEnt.
        CshTrn = New ClassCshTransaction
        DRTran = CshTrn.InitTranDR(DTCshTranHst)

        ' An empty facility ID falls back to the settle group, so collateral creation always
        ' receives a facility key.
        If v_qFacilityID = "" Then v_qFacilityID = v_sSettleGroup

        ' The product type is set first because CshAssignTrnValue passes qProductType to
        ' GetTranInvType.
        DRTran.qProductType = "CSH"
        Select Case v_sTrnCode
            ' These codes get a fresh run number and no master row. DRMstHst is still Nothing when
            ' it reaches CalTran, and the save happens outside any TransactionScope.
            Case "RX", "FX"
                DRTran.qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "CSH")
                Call CshAssignTrnValue(v_sTrnID, v_sTrnCode, v_sFundCode, v_sSourceBankAccNo, v_dTranYTM, v_sSettCurrency, v_sStockCode,
                                       v_dtTradeDate, v_dExchangeRateSF, v_dFaceValue, v_dCostSC, v_dCostFC, v_dNetProceed, v_sCPCode,
                                       v_sCustodianCode, v_dtPayDate, v_sRemarks, v_sSettleGroup, v_dtDealerKeyInDate, v_sDealerKeyInBy,
                                       v_dtAccDate, v_bManAccDate, v_dtMaturityDate, v_dCshRollOverFlag, v_dtValueDate, v_iFoCshAccruedValuation, DRTran, v_qFacilityID)
                Call CalTran(DRTran, DRMstHst, v_dIntReceive, v_bBOKeyInDeal)
                Call CshTrn.UpdateCshTransaction(DTCshTranHst, DRTran)
                Call CshTrn.CommitTran(DTCshTranHst)
            ' Opening-type codes. In batch mode the incoming ID is reused as the event ID, so a
            ' rerun keeps the same ID; interactive calls draw a new run number.
            Case "RP", "FP", "RD", "RE", "RG", "RJ", "FJ"
                If v_sBatchProcess = True Then
                    DRTran.qEventTrxID = v_sTrnID
                Else
                    DRTran.qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "CSH")
                End If

                ' The caller receives the event ID, and the non-batch roll below uses it as the
                ' master ID.
                r_sTrnIDOut = DRTran.qEventTrxID

                Call CshAssignTrnValue(v_sTrnID, v_sTrnCode, v_sFundCode, v_sSourceBankAccNo, v_dTranYTM, v_sSettCurrency, v_sStockCode,
                                       v_dtTradeDate, v_dExchangeRateSF, v_dFaceValue, v_dCostSC, v_dCostFC, v_dNetProceed, v_sCPCode,
                                       v_sCustodianCode, v_dtPayDate, v_sRemarks, v_sSettleGroup, v_dtDealerKeyInDate, v_sDealerKeyInBy,
                                       v_dtAccDate, v_bManAccDate, v_dtMaturityDate, v_dCshRollOverFlag,
                                       v_dtValueDate, v_iFoCshAccruedValuation, DRTran, v_qFacilityID)
                ' A new master history row is initialised before CalTran, which fills it from the
                ' transaction.
                CshMst = New ClassMaster
                DRMstHst = CshMst.InitMasterHstDR(DTCshMstHst)
                Call CalTran(DRTran, DRMstHst, v_dIntReceive, v_bBOKeyInDeal)

                ' Everything up to Complete commits together; an exception before Complete leaves
                ' the enlisted work uncommitted.
                Dim transScope As New Transactions.TransactionScope

                Using transScope

                    Call CshTrn.UpdateCshTransaction(DTCshTranHst, DRTran)
                    Call CshTrn.CommitTran(DTCshTranHst)

                    Call autoSettle(v_bAutoSettleMaturity, DTCshTranHst)

                    ' Batch mode updates the master found by the incoming ID. Interactive mode
                    ' rolls from the newly issued ID, with the final flag False.
                    If v_sBatchProcess = True Then
                        Call CshMst.UpdateMstByEventID(v_sTrnID, BooleanType.IsTrue)
                    Else
                        Call CshRoll.RollCSHNew(r_sTrnIDOut, v_sFundCode, v_sStockCode, v_dtAccDate, "", False)
                    End If

                    ' Collateral rows for the reverse-repo facility are created only for RE and
                    ' RG.
                    If v_sTrnCode = "RE" Or v_sTrnCode = "RG" Then CreateReverseRepoFacColData(v_sTrnCode, v_qFacilityID, v_dtTradeDate, v_dtMaturityDate, DTCollateral, v_sHairCut, v_dFaceValue)

                    transScope.Complete()
                End Using

            ' Closing-type codes. They must find an existing holding for v_sTrnID; otherwise
            ' nothing is saved and an exception is raised.
            Case "RM", "FM", "RW", "FW", "RT", "RF", "RH", "RK", "FK", "HM"
                DRTran.qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "CSH")
                Call CshAssignTrnValue(v_sTrnID, v_sTrnCode, v_sFundCode, v_sSourceBankAccNo, v_dTranYTM, v_sSettCurrency, v_sStockCode,
                                      v_dtTradeDate, v_dExchangeRateSF, v_dFaceValue, v_dCostSC, v_dCostFC, v_dNetProceed, v_sCPCode,
                                      v_sCustodianCode, v_dtPayDate, v_sRemarks, v_sSettleGroup, v_dtDealerKeyInDate, v_sDealerKeyInBy,
                                      v_dtAccDate, v_bManAccDate, v_dtMaturityDate, v_dCshRollOverFlag, v_dtValueDate, v_iFoCshAccruedValuation, DRTran, v_qFacilityID)
                CshMst = New ClassMaster
                DRMstHst = CshMst.InitMasterHstDR(DTCshMstHst)
                Dim sEODDATE As Date

                If RiskkUtility.GetDesc("AccDate", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTrnID, " and qProductType='CSH' ") <> "0" Then
                    sEODDATE = RiskkUtility.GetDesc("AccDate", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTrnID, " and qProductType='CSH' ")
                End If

                ' Replaces the empty table created above with the current holding for this fund,
                ' stock and transaction ID.
                DTCshMstHst = CshMst.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sTrnID)

                ' Rows.Count is used as a Boolean, so any nonzero count takes this branch.
                If DTCshMstHst.Rows.Count Then
                    ' Only the first holding row feeds CalTran.
                    DRMstHst = DTCshMstHst(0)
                    Call CalTran(DRTran, DRMstHst, v_dIntReceive, v_bBOKeyInDeal)

                    Dim TranScope As New Transactions.TransactionScope
                    Using TranScope
                        Call CshTrn.UpdateCshTransaction(DTCshTranHst, DRTran)
                        Call CshTrn.CommitTran(DTCshTranHst)

                        Call autoSettle(v_bAutoSettleMaturity, DTCshTranHst)

                        If v_sTrnCode = "RF" Or v_sTrnCode = "RH" Then CreateReverseRepoFacColData(v_sTrnCode, v_qFacilityID, v_dtTradeDate, v_dtMaturityDate, DTCollateral, v_sHairCut, v_dFaceValue)

                        ' The roll uses qMasterID, which CshAssignTrnValue set to v_sTrnID for all
                        ' these codes, with the final flag True.
                        Call CshRoll.RollCSHNew(DRTran.qMasterID, v_sFundCode, v_sStockCode, v_dtAccDate, "", True)

                        ' RW and FW also regenerate start-of-day cash entries for the cycle of
                        ' this fund and stock, inside the same scope.
                        If v_sTrnCode = "RW" Or v_sTrnCode = "FW" Then
                            Dim oSOD As New ClassSODEOD
                            Dim iCshCycle As Integer

                            iCshCycle = RiskkUtility.GetCashCycle(v_sFundCode, v_sStockCode)
                            oSOD.SodGenTranCsh(iCshCycle, "")
                        End If

                        TranScope.Complete()
                    End Using

                Else
                    ' Raised outside any TransactionScope, after nothing has been saved.
                    Throw New Exception("Master record not found, please roll cash transaction : " & v_sTrnID &
                                    " (Fund Code:" & v_sFundCode & ", Stock Code:" & v_sStockCode & ", Trade date:" & v_dtTradeDate & ")")
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Decides whether to auto-settle the first transaction row, checking in this order: the
    ''' explicit flag, then a fixed list of codes, then the company AutoSettle setting. Under that
    ''' setting FM and RM are skipped for funds whose UTFlag is 1. Example: code RM, flag False,
    ''' setting True, UTFlag 1 gives no settlement; the same case with UTFlag 0 settles. If none of
    ''' the three conditions hold, bModifySettle stays False.
    ''' </summary>
    Private Function autoSettle(v_bAutoSettleMaturity As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean
        Dim sCheck(1) As String
        Dim oSett As New ClassSettlement
        Dim bModifySettle As Boolean

        If v_bAutoSettleMaturity = True Then
            bModifySettle = True
        ElseIf r_DTTran(0).qTrnCode = "RP" Or r_DTTran(0).qTrnCode = "FP" Or r_DTTran(0).qTrnCode = "RW" Or r_DTTran(0).qTrnCode = "FW" Or
            r_DTTran(0).qTrnCode = "RR" Or r_DTTran(0).qTrnCode = "FR" Or r_DTTran(0).qTrnCode = "RE" Or r_DTTran(0).qTrnCode = "RD" Or
            r_DTTran(0).qTrnCode = "RG" Then
            bModifySettle = True
        ElseIf CBool(RiskkUtility.GetSetting(g_CompanyID, "AutoSettle")) = True Then
            ' The fund's UTFlag is looked up only when the company setting is on.
            Dim iUT As Integer = RiskkUtility.GetDesc("UTFlag", "aaDORDAVIOFundSdf", "qFundCode", r_DTTran(0).qFundCode, "")
            If (r_DTTran(0).qTrnCode = "FM" Or r_DTTran(0).qTrnCode = "RM") And iUT = 1 Then
                bModifySettle = False
            Else
                bModifySettle = True
            End If
        End If

        If bModifySettle = True Then
            ' Settles the full SCNetProceed amount against the row's event ID, dated on its
            ' AccDate.
            oSett.AutoSettle(r_DTTran(0).qEventTrxID, Convert.ToDouble(r_DTTran(0).SCNetProceed), 0, True, r_DTTran(0).AccDate, "DDT", "", "AUTO SETTLEMENT ", True)
        End If

    End Function

    ''' <summary>
    ''' Copies caller values into the transaction row. The transaction code fixes three things:
    ''' which ID becomes the master ID, the sign of UnitFaceValue, and whether TradeDate takes the
    ''' trade or the maturity date. Example: a face value of -1000 becomes -1000 for RW, 1000 for
    ''' RP, and stays -1000 for RX, where the raw value is kept.
    ''' </summary>
    Public Sub CshAssignTrnValue(v_sTrnID As String, v_sTrnCode As String, v_sFundCode As String, v_sSourceBankAccNo As String, v_dTranYTM As Double,
                                 v_sSettCurrency As String, v_sStockCode As String, v_dtTradeDate As Date, v_dExchangeRateSF As Double, v_dFaceValue As Double,
                                 v_dCostSC As Double, v_dCostFC As Double, v_dNetProceed As Double, v_sCPCode As String, v_sCustodianCode As String, v_dtPayDate As Date,
                                 v_sRemarks As String, v_sSettleGroup As String, v_dtDealerKeyInDate As Date, v_sDealerKeyInBy As String, v_dtAccDate As Date,
                                 v_bManAccDate As Boolean, v_dtMaturityDate As Date, v_dCshRollOverFlag As Integer, v_dtValueDate As Date,
                                 v_iFoCshAccruedValuation As Integer, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, Optional v_sParcelID As String = "")

        Dim iCshCycle As Integer

        r_DRTran.qTrnCode = v_sTrnCode
        r_DRTran.qFundCode = v_sFundCode
        r_DRTran.qBankAccNo = v_sSourceBankAccNo
        r_DRTran.TranYTM = v_dTranYTM
        r_DRTran.PaymentEntity = CshTrn.GetPaymentEnt(v_sFundCode, v_sSettCurrency)
        r_DRTran.qStockCode = v_sStockCode

        ' The row's qEventTrxID must already be set, because several cases copy it into qMasterID.
        Select Case r_DRTran.qTrnCode
            ' These codes start their own master, with a positive face value on the trade date.
            Case "RP", "FP", "RG", "RJ", "FJ"
                r_DRTran.qMasterID = r_DRTran.qEventTrxID
                r_DRTran.UnitFaceValue = Math.Abs(CDec(v_dFaceValue))
                r_DRTran.TradeDate = v_dtTradeDate
            ' These codes act on the existing master passed in v_sTrnID, with a negative face
            ' value dated at maturity.
            Case "RW", "FW", "FM", "RM", "RH", "RK", "FK", "HM"
                r_DRTran.qMasterID = v_sTrnID
                r_DRTran.UnitFaceValue = -1 * Math.Abs(CDec(v_dFaceValue))
                r_DRTran.TradeDate = v_dtMaturityDate
            ' Own master with a negative face value.
            Case "RE", "RD"
                r_DRTran.qMasterID = r_DRTran.qEventTrxID
                r_DRTran.UnitFaceValue = -1 * Math.Abs(CDec(v_dFaceValue))
                r_DRTran.TradeDate = v_dtTradeDate
            ' Existing master with a positive face value, dated at maturity.
            Case "RF", "RT"
                r_DRTran.qMasterID = v_sTrnID
                r_DRTran.UnitFaceValue = Math.Abs(CDec(v_dFaceValue))
                r_DRTran.TradeDate = v_dtMaturityDate
            ' RC and, below, RX/FX keep the face value's sign as given.
            Case "RC"
                r_DRTran.qMasterID = r_DRTran.qEventTrxID
                r_DRTran.UnitFaceValue = v_dFaceValue
                r_DRTran.TradeDate = v_dtTradeDate
            Case "RX", "FX"
                r_DRTran.qMasterID = v_sTrnID
                r_DRTran.UnitFaceValue = v_dFaceValue
                r_DRTran.TradeDate = v_dtTradeDate
            Case Else
                r_DRTran.qMasterID = r_DRTran.qEventTrxID
                r_DRTran.UnitFaceValue = Math.Abs(CDec(v_dFaceValue))
                r_DRTran.TradeDate = v_dtTradeDate

        End Select

        ' ExecuteCshModule never passes a parcel ID, so from there this is always empty.
        r_DRTran.ParcelID = v_sParcelID
        r_DRTran.ExchgRateSF = v_dExchangeRateSF
        r_DRTran.CostSC = v_dCostSC
        r_DRTran.CostFC = v_dCostFC
        r_DRTran.SCNetProceed = v_dNetProceed
        r_DRTran.qCPCode = v_sCPCode
        r_DRTran.CustodianCode = v_sCustodianCode
        r_DRTran.PayDate = v_dtPayDate
        r_DRTran.SettCurrency = v_sSettCurrency
        r_DRTran.Remarks = v_sRemarks
        r_DRTran.SettleGroup = Trim(v_sSettleGroup)
        r_DRTran.DealerKeyInDate = v_dtDealerKeyInDate
        r_DRTran.DealerKeyInBy = v_sDealerKeyInBy
        ' Without a manual date, the accounting date is the business date of the stock's cycle at
        ' offset 0.
        If v_bManAccDate = True Then
            r_DRTran.AccDate = v_dtAccDate
        Else
            iCshCycle = RiskkUtility.GetStockCycle(v_sStockCode)
            r_DRTran.AccDate = RiskkUtility.GetBoBizDate(iCshCycle, 0)
        End If

        ' RW and FW always take the supplied accounting date, overriding both choices above.
        If r_DRTran.qTrnCode = "RW" Or r_DRTran.qTrnCode = "FW" Then
            r_DRTran.AccDate = v_dtAccDate
        End If

        r_DRTran.CshRollOverFlag = v_dCshRollOverFlag
        r_DRTran.ValueDate = v_dtValueDate
        ' CapProcDate and ProcessDate share one timestamp.
        r_DRTran.CapProcDate = RiskkUtility.G_dtSysNow()
        r_DRTran.ProcessDate = r_DRTran.CapProcDate
        r_DRTran.MaturityDate = v_dtMaturityDate
        ' Runs last among these steps because it needs the final AccDate, qMasterID and
        ' qProductType.
        r_DRTran.qInvType = RiskkUtility.GetTranInvType(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qProductType,
                                                        r_DRTran.AccDate, r_DRTran.qMasterID, False)
        r_DRTran.CshTrnAccruedValuation = v_iFoCshAccruedValuation

    End Sub

    ''' <summary>
    ''' Fills a master history row from a transaction row. The master ID is the transaction's event
    ''' ID, the product type is fixed to CSH, and most valuation fields start at zero. Amounts are
    ''' copied and the row is added through CshMst.AddMaster only when v_bAddMst is True; otherwise
    ''' the row is filled but not added. CshMst must be assigned before calling.
    ''' </summary>
    Public Sub UpdateCshMaster(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable,
                              ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, Optional v_bAddMst As Boolean = True)

        Dim iCashCycle As Integer

        r_DRMstHst.qMasterID = r_DRTran.qEventTrxID
        r_DRMstHst.qProductType = "CSH"
        r_DRMstHst.PurchaseDate = r_DRTran.TradeDate
        r_DRMstHst.MaturityDate = r_DRTran.MaturityDate
        r_DRMstHst.qFundCode = r_DRTran.qFundCode
        r_DRMstHst.qStockCode = r_DRTran.qStockCode
        ' The parcel normally carries the settle group. For RE, RD and RG it takes the
        ' transaction's ParcelID instead.
        r_DRMstHst.ParcelID = r_DRTran.SettleGroup
        If r_DRTran.qTrnCode = "RE" Or r_DRTran.qTrnCode = "RD" Or r_DRTran.qTrnCode = "RG" Then r_DRMstHst.ParcelID = r_DRTran.ParcelID
        r_DRMstHst.DevCostFC = 0
        r_DRMstHst.Status = "A"
        r_DRMstHst.LastMarketValue = 0
        r_DRMstHst.ExchgRate = r_DRTran.ExchgRateSF
        r_DRMstHst.UnrealisedGainsStock = 0
        r_DRMstHst.UnrealisedGainsExchg = 0
        r_DRMstHst.ValGains = 0
        ' The transaction's rollover flag is stored in CheckValReturn.
        r_DRMstHst.CheckValReturn = r_DRTran.CshRollOverFlag
        r_DRMstHst.Ratio = 1
        r_DRMstHst.PriceCurr = 0
        r_DRMstHst.PurchaseYTM = r_DRTran.TranYTM
        r_DRMstHst.AmortYTM = 0
        r_DRMstHst.ValueYTM = 0
        r_DRMstHst.AccruedInterest = 0
        r_DRMstHst.AccruedInterestSC = 0
        r_DRMstHst.AccIntFx = 0
        r_DRMstHst.AmortAccreation = 0
        r_DRMstHst.AmortAccreationSC = 0
        r_DRMstHst.AmortAccreFX = 0
        r_DRMstHst.Diminution = 0
        r_DRMstHst.ECLTest = 0
        r_DRMstHst.ValMethod = "E01"
        r_DRMstHst.WTHTax = 0
        r_DRMstHst.qBankAccNo = r_DRTran.qBankAccNo
        r_DRMstHst.qIntSector = 0
        r_DRMstHst.qRank = 0
        r_DRMstHst.Board = ""
        ' The close cycle comes from the stock's cycle, the same lookup CshAssignTrnValue uses for
        ' its default accounting date.
        iCashCycle = RiskkUtility.GetStockCycle(r_DRTran.qStockCode)
        r_DRMstHst.CloseCycle = iCashCycle
        r_DRMstHst.LCD = g_dtDefaultDate
        r_DRMstHst.NCD = g_dtDefaultDate
        r_DRMstHst.BndCalc_c = 0
        r_DRMstHst.ExFaceValue = 0
        r_DRMstHst.ExPreAcq = 0
        r_DRMstHst.ExPreAcqSC = 0
        r_DRMstHst.PreAcqSC = 0
        r_DRMstHst.TestValue = 0
        r_DRMstHst.vaHedgeTagKey = 0
        r_DRMstHst.CshMstAccruedValuation = r_DRTran.CshTrnAccruedValuation

        If v_bAddMst = True Then
            r_DRMstHst.UnitFaceValue = r_DRTran.UnitFaceValue
            r_DRMstHst.CostSC = r_DRTran.CostSC
            ' CostFC takes TranBuyCapital, while the book values take the absolute CostFC and the
            ' market values keep its sign. Example: a CostFC of -5000 gives a BookValue of 5000
            ' and a MarketValueFC of -5000.
            r_DRMstHst.CostFC = r_DRTran.TranBuyCapital
            r_DRMstHst.BookValue = Math.Abs(r_DRTran.CostFC)
            r_DRMstHst.BookValue1Int = Math.Abs(r_DRTran.CostFC)
            r_DRMstHst.MarketValueSC = r_DRTran.CostSC
            r_DRMstHst.MarketValueFC = r_DRTran.CostFC
            r_DRMstHst.RefMarketValueFC = r_DRTran.CostFC
            CshMst.AddMaster(r_DTMstHst, r_DRMstHst, True)
        End If

    End Sub


End Class
End Namespace
