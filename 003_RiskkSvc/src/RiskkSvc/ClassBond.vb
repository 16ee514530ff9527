' Records bond position events for a fund and stock by building position transaction rows and
' position master history rows, computing their values and saving them inside transaction scopes.
' BondEVT is the main path. It resolves the transaction ID, currencies, exchange rate and an
' existing or new master, then fills the transaction row through UpdateBndTrans and a new master
' through UpdateBndMaster. CalcValue then decides whether anything is posted; if so, both rows are
' added and committed, and BondEVT may call itself again for a BI event. The other methods build
' adjustment, capitalisation, investment-type or P2P transaction rows directly, and several finish
' with RollBond, which rolls positions forward and can revalue them. BndEditCouponProcess changes
' a bond's coupon dates across every holding, and ImportBNDVariationXls loads variable rate rows
' from a workbook.
Imports WeknowUdont
Imports System.ServiceModel
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports ValmeLor


Namespace RiskkSvc

''' <summary>
''' Bond event processor. Its methods share the clsMst and clsTran helpers, and BondEVT relies on
''' CalcValue to fill the computed values of the transaction and master rows before anything is
''' saved.
''' </summary>
Public Class ClassBond
    Inherits BndCalcValue

    Private gsBndStockCode As String
    Private gsBndFundCode As String
    Private gsBndMasterID As String
    Private gsBndTrnCode As String
    Private gsBndParcelID As String
    Private gsBndTrnID As String
    Private gdtBndTradeDate As Date
    Private gdtBndValueDate As Date
    Private gdtBndMaturityDate As Date

    ''' <summary>
    ''' Shared helpers used by every posting method. clsMst initialises master rows, reads current
    ''' and historical holdings, adds masters and updates them by event ID. clsTran initialises
    ''' transaction rows, sets currency control, looks up payment entities, and adds and commits
    ''' transactions.
    ''' </summary>
    Private clsMst As New ClassMaster
    Private clsTran As New ClassTransaction

    ''' <summary>
    ''' Posts one bond event. The flow is: pick the close cycle, ensure a transaction ID and
    ''' exchange rate, find the holding for the master ID or prepare a new master, fill the rows,
    ''' and let CalcValue approve them. Then, for BC and BB, adjust the row from the old master's
    ''' holding or BC transaction, and save it in one transaction scope. ov_dtOldMasTerID is ByRef:
    ''' BC reads it as the source master, and BB both reads it and hands the new group key back to
    ''' the caller.
    ''' </summary>
    Public Sub BondEVT(v_sMasterID As String, _
                       v_sSettGroupID As String, _
                       v_sFundcode As String, _
                       v_sStockCode As String, _
                       v_dtTradeDate As Date, _
                       v_sTrnCode As String, _
                       v_sTrnID As String, _
                       v_dFaceValue As Double, _
                       v_dCost As Double, _
                       v_dTranPrice As Double, _
                       v_dPurchYTM As Double, _
                       v_dGrossProceed As Double, _
                       v_dNetProceed As Double, _
                       v_dAccInt As Double, _
                       v_dtPurchaseDt As Date, _
                       v_dtValueDt As Date, _
                       v_dtAccDate As Date, _
                       v_sSettCurr As String, _
                       v_sParcelID As String, _
                       v_dCustodianFee As Double, _
                       v_sCustodianCode As String, _
                       v_iTranMethod As Integer, _
                       v_dtDealerKeyInDate As Date, _
                       v_sDealerKeyInBy As String, _
                       v_iCrossTrade As Integer, _
                       v_sCounterParty As String, _
                       v_sRemarks As String, _
                       v_dtLCD As Date, _
                       v_dtNCD As Date, _
                       v_dExchgRate As Double, _
                       v_dWSPrice As Double, _
                       v_dWSYield As Double, _
                       v_dWSProfit As Double, _
                       v_dWSSettledValue As Double, _
                       v_dOtherFees As Double, _
                       v_sInvtType As String, _
                       Optional ov_dtMaturityDate As String = "", _
                       Optional ov_bSODEOD As Boolean = True, _
                       Optional ByRef ov_dtOldMasTerID As String = "")

        Dim sExRateOperator As String = ""
        Dim sExchangeRate As String = ""
        Dim sFundCurr As String
        Dim sStockCurr As String
        Dim sTrnCodeGrp As String
        Dim iBndProcess As Integer
        Dim bNewMst As Boolean

        Dim iBondCycle As Integer

        ' The close cycle decides which business date GetBoBizDate returns. That date separates
        ' back-dated events, which read historical holdings, from current ones, which read the
        ' live holding and also update the master by event ID.
        iBondCycle = RiskkUtility.GetCloseCycle(v_sFundcode, v_sStockCode)


        Dim boAAAposmsthst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim rowAAAposmsthst As DsProGenBo.BoDORDAVIOPositionMstHstRow

        Dim boAAApostrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim dtBondsdf As New Global.RiskkSvc.dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter
        Dim rowAAApostrn As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim dsbondsdf As New dsSDFBond.viewaaBNDSecuritySDFDataTable

        dtBondsdf.Connection = RiskkCommon.GetConnection

        ' An empty transaction ID gets a fresh BND running number. The recursive BI call below
        ' passes an empty ID, so every generated BI gets its own number.
        If v_sTrnID = "" Then
            v_sTrnID = RiskkUtility.RiskkRunNo(g_CompanyID, "BND")
        End If

        sFundCurr = RiskkUtility.GetFundCurrency(v_sFundcode)
        sStockCurr = RiskkUtility.GetStockCurrency(v_sStockCode)
        sTrnCodeGrp = ""


        ' The settlement currency matters downstream: UpdateBndTrans rounds the gross proceed in
        ' this currency and looks up the payment entity with it.
        If v_sSettCurr = "" Then v_sSettCurr = sStockCurr     'Settlement currency should already be filled in when bond transaction is created

        '    Get exchange rate
        If v_dExchgRate = -1 Or v_dExchgRate = 0 Then
            ' A rate of -1 or 0 means look the rate up for the accounting date, converting fund
            ' currency to stock currency with the fund's FX source. The recursive BI call passes
            ' -1 for exactly this reason. A looked-up zero is rejected because cost, proceeds and
            ' custodian fees are all divided by this rate later.
            v_dExchgRate = RiskkUtility.GetExchgRate(v_dtAccDate, sFundCurr, sStockCurr, 1, "T", 2, sExchangeRate, sExRateOperator, RiskkUtility.GetFundFxSource(v_sFundcode))
            If v_dExchgRate = 0 Then
                Throw New Exception("Zero Exchange rate is not allowed")
            End If
        End If

        ' The fund's BondProcess setting selects pooled handling when it is 1, with one master per
        ' fund and stock. Any other value gives one master per purchase, keyed by the master ID or
        ' the transaction ID.
        iBndProcess = RiskkUtility.GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", v_sFundcode, "")

        'Populate dsbondsdf
        dsbondsdf = dtBondsdf.GetDatabyStockCode(Trim(v_sStockCode))
        ' The security row set is passed to CalcValue, so an unknown stock code stops the event
        ' before any row is built.
        If dsbondsdf.Rows.Count = 0 Then
            Throw New Exception(v_sStockCode & " does not exists")
        End If

        ' Both rows start from freshly initialised tables. The master row is replaced below by the
        ' first holding row when an existing master is found.
        rowAAApostrn = clsTran.InitTranDR(boAAApostrn)
        rowAAAposmsthst = clsMst.InitMasterHstDR(boAAAposmsthst)

        Dim sqldate As Date
        Dim boaholding As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        If v_sTrnCode.ToUpper.ToUpper.EndsWith("M") Or v_sTrnCode.ToUpper.EndsWith("I") Then
            sqldate = RiskkUtility.GetWeekDay(v_dtAccDate, -1)
        Else
            sqldate = v_dtAccDate
        End If

        boaholding = New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        ' Events dated before the cycle's business date read a historical holding snapshot on
        ' sqldate; current-day events read the live holding. The same rule is applied again in the
        ' BC branch for the old master.
        If v_dtAccDate < RiskkUtility.GetBoBizDate(iBondCycle, 0) Then
            boaholding = clsMst.GetHistoryHolding(v_sFundcode, v_sStockCode, v_sMasterID, sqldate)
        Else
            boaholding = clsMst.GetCurrenctHolding(v_sFundcode, v_sStockCode, v_sMasterID)
        End If

        ' An existing master needs both a found holding and a non-empty master ID. In that case
        ' the holding table and its first row are reused, the group key is the master ID, and
        ' bNewMst is False. That means UpdateBndMaster and AddMaster are both skipped for this
        ' event.
        If boaholding.Rows.Count > 0 And v_sMasterID <> "" Then
            boAAAposmsthst = boaholding
            rowAAAposmsthst = boaholding(0)
            sTrnCodeGrp = v_sMasterID
            bNewMst = False
        Else
            If iBndProcess = 1 Then
                ' The pooled key joins fund and stock with an asterisk, so fund F1 and stock S1
                ' give "F1*S1". Under this setting the investment type passed in is replaced by
                ' the one GetTranInvType derives for that group on the accounting date.
                sTrnCodeGrp = String.Format("{0}*{1}", v_sFundcode, v_sStockCode)
                Select Case UCase(v_sTrnCode)
                    Case "BP", "TP", "BJ"
                        ' For pooled masters the purchase date is set here, because
                        ' UpdateBndMaster only sets it when BondProcess is not 1.
                        rowAAAposmsthst.PurchaseDate = v_dtValueDt
                End Select

                v_sInvtType = RiskkUtility.GetTranInvType(v_sFundcode, v_sStockCode, "BND", v_dtAccDate, sTrnCodeGrp, False)
            Else
                ' For per-purchase masters the key is the caller's master ID, or the transaction
                ' ID when no master ID was given. A first purchase therefore starts a master named
                ' after its own event.
                sTrnCodeGrp = IIf(v_sMasterID = "", v_sTrnID, v_sMasterID).ToString
            End If
            bNewMst = True
        End If

        Dim dtMaturityDate As Date
        ' An empty optional maturity string falls back to the security's effective maturity. Any
        ' other value is parsed with CDate, so text that is not a valid date raises an exception
        ' before any row is filled.
        If ov_dtMaturityDate = "" Then
            dtMaturityDate = RiskkUtility.GetDesc("EffectiveMaturity", "v_aaBndSecPdf", "qStockCode", v_sStockCode, "")
        Else
            dtMaturityDate = CDate(ov_dtMaturityDate)
        End If

        ' Fills every transaction column from the arguments. This must run before UpdateBndMaster,
        ' which copies maturity, fund, stock, parcel and price from the transaction row.
        UpdateBndTrans(rowAAApostrn,
                        v_sFundcode,
                        v_sStockCode,
                        v_sMasterID,
                        v_sTrnCode,
                        v_iTranMethod,
                        v_sTrnID,
                        v_sSettGroupID,
                        v_dtTradeDate,
                        v_dtValueDt,
                        v_dPurchYTM,
                        v_sCounterParty,
                        v_iCrossTrade,
                        v_sRemarks,
                        v_dTranPrice,
                        v_dtLCD,
                        v_dtNCD,
                        v_dCost,
                        v_dExchgRate,
                        v_dNetProceed,
                        v_dGrossProceed,
                        v_dFaceValue,
                        v_sSettCurr,
                        v_dCustodianFee,
                        v_sCustodianCode,
                        sStockCurr,
                        iBondCycle,
                        dtMaturityDate,
                        v_sParcelID,
                        v_dtDealerKeyInDate,
                        v_sDealerKeyInBy,
                        v_dtAccDate,
                        v_dWSPrice,
                        v_dWSYield,
                        v_dWSProfit,
                        v_dWSSettledValue,
                        v_dOtherFees,
                        v_sInvtType)

        ' Only a new master is filled from the transaction row; an existing holding row keeps its
        ' stored values and is only changed by CalcValue.
        If bNewMst = True Then
            UpdateBndMaster(rowAAAposmsthst, _
                            rowAAApostrn, _
                            v_sParcelID, _
                            sTrnCodeGrp, _
                            v_dtLCD, _
                            v_dtNCD, _
                            iBondCycle, _
                            iBndProcess, _
                            v_sInvtType)
        End If

        ' CalcValue works on both rows, the security data and the resolved rate. When it returns
        ' False, nothing is posted and the method ends quietly without raising an error.
        If CalcValue(iBondCycle, _
                     v_dExchgRate, _
                     v_dAccInt, _
                     rowAAApostrn, _
                     rowAAAposmsthst, _
                     dsbondsdf, _
                     iBndProcess, _
                     bNewMst, _
                     ov_dtMaturityDate, _
                     False) Then
            If rowAAApostrn.qTrnCode = "BJ" Or rowAAApostrn.qTrnCode = "BK" Then 'If no exchange rate, enforce currency control = fund currency
                clsTran.SetTranCurCtrl(sFundCurr, sFundCurr, rowAAApostrn)
            Else
                clsTran.SetTranCurCtrl(sStockCurr, sFundCurr, rowAAApostrn)
            End If

            ' BC closes part of the old master's position. The old holding's cost, pre-acquisition
            ' amount and last market value are scaled by the ratio of this event's face value to
            ' the holding's face value. For example, a holding of 2,000,000 face with CostSC
            ' 1,000,000 and an event of -500,000 gives a ratio of 0.25, so TranBuyCapital becomes
            ' 250,000.00, which is later forced negative.
            If rowAAApostrn.qTrnCode = "BC" Then
                Dim boPosition As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                If v_dtAccDate < RiskkUtility.GetBoBizDate(iBondCycle, 0) Then
                    boPosition = clsMst.GetHistoryHolding(v_sFundcode, v_sStockCode, ov_dtOldMasTerID, sqldate)
                Else
                    boPosition = clsMst.GetCurrenctHolding(v_sFundcode, v_sStockCode, ov_dtOldMasTerID)
                End If

                If boPosition.Rows.Count > 0 Then
                    rowAAApostrn.PurchaseDate = boPosition(0).PurchaseDate
                    rowAAApostrn.MaturityDate = boPosition(0).MaturityDate
                    rowAAApostrn.MasterBuyID = boPosition(0).qMasterID
                    rowAAApostrn.TranYTM = boPosition(0).PurchaseYTM

                    rowAAApostrn.TranBuyCapital = Math.Round(boPosition(0).CostSC * Math.Abs(rowAAApostrn.UnitFaceValue / boPosition(0).UnitFaceValue), 2)
                    rowAAApostrn.TranPreAcq = Math.Round((-1 * boPosition(0).LastMarketValue) * Math.Abs(rowAAApostrn.UnitFaceValue / boPosition(0).UnitFaceValue), 2)
                    rowAAApostrn.ClearingFee = Math.Round(boPosition(0).PreAcqSC * Math.Abs(rowAAApostrn.UnitFaceValue / boPosition(0).UnitFaceValue), 2)

                    ' When the old holding exists, the price, dates, buy ID and YTM are copied
                    ' from it and the valuation method is fixed to B02. Without a holding these
                    ' stay as UpdateBndTrans and CalcValue left them, apart from the master IDs
                    ' set just after.
                    rowAAApostrn.WSPrice = rowAAApostrn.TranPrice
                    rowAAApostrn.ValMethod = "B02"
                End If

                ' Both master ID fields point to the old master regardless of whether its holding
                ' was found, overriding the transaction-ID master that UpdateBndTrans assigns to
                ' BC.
                rowAAApostrn.qMasterID = ov_dtOldMasTerID
                rowAAApostrn.MasterBuyID = ov_dtOldMasTerID


                ' The settlement-currency net proceed is turned positive and divided by the
                ' exchange rate. For example, 1,000 at a rate of 4 becomes 250.00.
                rowAAApostrn.SCTranNetProceed = Math.Round(Math.Abs(rowAAApostrn.SCTranNetProceed) / rowAAApostrn.ExchgRateSF, 2)
                rowAAApostrn.TranBuyCapital = -Math.Abs(rowAAApostrn.TranBuyCapital)
                rowAAApostrn.ClearingFee = -Math.Abs(rowAAApostrn.ClearingFee)
                rowAAApostrn.VAT = 0
                rowAAApostrn.SellYTM = rowAAApostrn.TranYTM
                rowAAApostrn.AmortYTM = rowAAApostrn.TranYTM
                rowAAApostrn.WSSettledValue = rowAAApostrn.SCGrossProceed

                ' The net proceed is the negated sum of the capital, income, gains, amortisation,
                ' pre-acquisition and FX parts. For example, parts summing to -250,000 give a net
                ' proceed of 250,000.
                rowAAApostrn.SCNetProceed = -(rowAAApostrn.TranBuyCapital + rowAAApostrn.TranIncome + rowAAApostrn.TranGains + rowAAApostrn.TranAmortAccre + rowAAApostrn.TranPreAcq + rowAAApostrn.TranFXGnL)

            ElseIf rowAAApostrn.qTrnCode = "BB" Then
                ' BB mirrors the BC transaction recorded against the old master, copying its
                ' dates, prices and YTM and negating every amount so the two transactions offset
                ' each other. If no BC transaction exists, the row keeps its calculated values.
                Dim datrn As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                datrn.Connection = RiskkCommon.GetConnection
                Dim boAAATRN As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                boAAATRN = datrn.GetDataByTrnCodeMasterID("BC", ov_dtOldMasTerID)
                If boAAATRN.Rows.Count > 0 Then
                    rowAAApostrn.MasterBuyID = boAAATRN(0).MasterBuyID
                    rowAAApostrn.PurchaseDate = boAAATRN(0).PurchaseDate
                    rowAAApostrn.MaturityDate = boAAATRN(0).MaturityDate
                    rowAAApostrn.TranYTM = boAAATRN(0).TranYTM
                    rowAAApostrn.TranPrice = boAAATRN(0).TranPrice
                    rowAAApostrn.WSPrice = boAAATRN(0).WSPrice
                    rowAAApostrn.SCGrossProceed = -boAAATRN(0).SCGrossProceed
                    rowAAApostrn.SCNetProceed = -boAAATRN(0).SCNetProceed
                    rowAAApostrn.SCTranNetProceed = -boAAATRN(0).SCTranNetProceed
                    rowAAApostrn.TranBuyCapital = -boAAATRN(0).TranBuyCapital
                    rowAAApostrn.TranIncome = -boAAATRN(0).TranIncome
                    rowAAApostrn.ValMethod = "B02"
                    rowAAApostrn.TranPreAcq = -boAAATRN(0).TranPreAcq
                    rowAAApostrn.ClearingFee = -boAAATRN(0).ClearingFee
                    rowAAApostrn.AmortYTM = rowAAApostrn.TranYTM
                    rowAAApostrn.WSSettledValue = rowAAApostrn.SCGrossProceed
                    rowAAApostrn.VAT = 0
                End If
                ' Hands the new group key back through the ByRef argument, so the caller learns
                ' the master created by this BB event.
                ov_dtOldMasTerID = sTrnCodeGrp
            End If

            ' Adding and committing the transaction, adding a new master and the current-day
            ' master update all run in one scope. If any step throws, Complete is never reached
            ' and all of them roll back together.
            Using thisTransaction As New Transactions.TransactionScope
                If rowAAApostrn.qTrnCode = "BJ" Or rowAAApostrn.qTrnCode = "BK" Then   'If no exchange rate, enforce currency control = fund currency
                    clsTran.AddTran(boAAApostrn, rowAAApostrn, True, sFundCurr, "")
                Else
                    clsTran.AddTran(boAAApostrn, rowAAApostrn, True, "", "")
                End If
                clsTran.CommitTran(boAAApostrn)

                If bNewMst = True Then
                    clsMst.AddMaster(boAAAposmsthst, rowAAAposmsthst, True)
                End If

                'Run once on today transaction
                If v_dtAccDate >= RiskkUtility.GetBoBizDate(iBondCycle, 0) Then
                    ' Back-dated events skip this master update.
                    clsMst.UpdateMstByEventID(rowAAApostrn.qEventTrxID, BooleanType.IsTrue)
                End If

                thisTransaction.Complete()

            End Using

            ' After a BS leaves the first master row with zero face value, a BI event is posted
            ' when the next coupon date falls after the accounting date and on or before the value
            ' date. For example, accounting day 10, NCD day 12 and value day 13 qualify. The call
            ' re-enters BondEVT with the absolute face value, a -1 rate to force a lookup, and
            ' ov_bSODEOD False. Because its code is BI, this branch cannot run again for it.
            If rowAAApostrn.qTrnCode = "BS" And boAAAposmsthst(0).UnitFaceValue = 0 Then
                If rowAAApostrn.AccDate < rowAAApostrn.NCD And rowAAApostrn.NCD <= rowAAApostrn.ValueDate Then
                    BondEVT(v_sMasterID:=boAAAposmsthst(0).qMasterID,
                                       v_sSettGroupID:="",
                                       v_sFundcode:=boAAAposmsthst(0).qFundCode,
                                       v_sStockCode:=boAAAposmsthst(0).qStockCode,
                                       v_dtTradeDate:=boAAAposmsthst(0).NCD,
                                       v_sTrnCode:="BI",
                                       v_sTrnID:="",
                                       v_dFaceValue:=Math.Abs(v_dFaceValue),
                                       v_dCost:=0,
                                       v_dTranPrice:=0,
                                       v_dPurchYTM:=0,
                                       v_dGrossProceed:=0,
                                       v_dNetProceed:=0,
                                       v_dAccInt:=0,
                                       v_dtPurchaseDt:=Nothing,
                                       v_dtValueDt:=boAAAposmsthst(0).NCD,
                                       v_dtAccDate:=v_dtAccDate,
                                       v_sSettCurr:="",
                                       v_sParcelID:=boAAAposmsthst(0).ParcelID,
                                       v_dCustodianFee:=0,
                                       v_sCustodianCode:="0",
                                       v_iTranMethod:=0,
                                       v_dtDealerKeyInDate:=RiskkUtility.G_dtSysNow,
                                       v_sDealerKeyInBy:=ServiceSecurityContext.Current.PrimaryIdentity.Name,
                                       v_iCrossTrade:=0,
                                       v_sCounterParty:="N/A",
                                       v_sRemarks:="",
                                       v_dtLCD:=boAAAposmsthst(0).LCD,
                                       v_dtNCD:=boAAAposmsthst(0).NCD,
                                       v_dExchgRate:=-1,
                                       v_dWSPrice:=rowAAApostrn.WSPrice,
                                       v_dWSYield:=rowAAApostrn.WSYTM,
                                       v_dWSProfit:=rowAAApostrn.WSProfit,
                                       v_dWSSettledValue:=CDbl(rowAAApostrn.WSSettledValue),
                                       v_dOtherFees:=0,
                                       v_sInvtType:=boAAAposmsthst(0).qInvType,
                                       ov_dtMaturityDate:="",
                                       ov_bSODEOD:=False)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies the event arguments into the transaction row and derives the simple converted
    ''' amounts. It reads the database only for the custodian's settlement currency and the payment
    ''' entity. The row is filled in place, and the caller still runs CalcValue on it afterwards.
    ''' </summary>
    Public Sub UpdateBndTrans(ByRef r_DRBndTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                              v_sFundcode As String, _
                              v_sStockCode As String, _
                              v_sMasterID As String, _
                              v_sTrnCode As String, _
                              v_iTranMethod As Integer, _
                              v_sTrnID As String, _
                              v_sSettGroupID As String, _
                              v_dtTradeDate As Date, _
                              v_dtValueDt As Date, _
                              v_dPurchYTM As Double, _
                              v_sCounterParty As String, _
                              v_iCrossTrade As Integer, _
                              v_sRemarks As String, _
                              v_dTranPrice As Double, _
                              v_dtLCD As Date, _
                              v_dtNCD As Date, _
                              v_dCost As Double, _
                              v_dBndExchangeRate As Double, _
                              v_dNetProceed As Double, _
                              v_dGrossProceed As Double, _
                              v_dFaceValue As Double, _
                              v_sSettCurr As String, _
                              v_dCustodianFee As Double, _
                              v_sCustodianCode As String, _
                              v_sStockCurr As String, _
                              v_iBndCycle As Integer, _
                              v_dtMaturityDate As Date, _
                              v_sParcelID As String, _
                              v_dtDealerKeyInDate As Date, _
                              v_sDealerKeyInBy As String, _
                              v_dtAccDate As Date, _
                              v_dWSPrice As Double, _
                              v_dWSYield As Double, _
                              v_dWSProfit As Double, _
                              v_dWSSettledValue As Double, _
                              v_dOtherFees As Double, _
                              v_sInvtType As String)

        Dim sCustCurr = ""
        ' The custodian currency is only looked up when a custodian fee is charged; with a zero
        ' fee the stock currency is used instead.
        If v_dCustodianFee <> 0 Then
            Dim dtCustSdf As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter
            dtCustSdf.Connection = RiskkCommon.GetConnection
            sCustCurr = dtCustSdf.GetCustSettCurrency(v_sCustodianCode, v_sFundcode, v_sStockCode)
        Else
            sCustCurr = v_sStockCurr
        End If

        With r_DRBndTrn
            .qFundCode = v_sFundcode
            .qStockCode = v_sStockCode
            .MasterBuyID = v_sMasterID
            .qMasterID = v_sMasterID

            ' For BB and BC the master ID becomes the event's own ID while MasterBuyID keeps the
            ' caller's master. BondEVT later overrides both for BC.
            If v_sTrnCode = "BB" Or v_sTrnCode = "BC" Then
                .qMasterID = v_sTrnID
            End If

            .qTrnCode = v_sTrnCode
            .qTranMethod = v_iTranMethod
            .qEventTrxID = v_sTrnID
            .SettleID = ""
            .SettleGroup = v_sSettGroupID
            .qProductType = "BND"
            .qCDSAcc = "N/A"

            .TradeDate = v_dtTradeDate
            .ValueDate = v_dtValueDt

            .PayDate = v_dtValueDt
            .TranYTM = v_dPurchYTM
            .MaturityDate = v_dtMaturityDate
            .AccDate = v_dtAccDate
            ' BX is booked on its trade date rather than the accounting date that was passed in.
            If .qTrnCode = "BX" Then
                .AccDate = .TradeDate
            End If

            .qCPCode = v_sCounterParty
            .TranPrice = v_dTranPrice
            .WSPrice = v_dWSPrice
            .WSYTM = v_dWSYield
            .fTranRefPrice = 1
            '17/04/2008 Settle curr $$/&&
            .SettCurrency = v_sSettCurr
            '20/06/2008 Payment entity
            .PaymentEntity = clsTran.GetPaymentEnt(v_sFundcode, v_sSettCurr)

            .ContractNote = ""
            .CrossTrade = v_iCrossTrade
            .Remarks = v_sRemarks
            .qVoucherID = ""
            .LCD = v_dtLCD
            .NCD = v_dtNCD
            ' BI moves its face value into CummFV and leaves UnitFaceValue at 0, so the event does
            ' not change the units held. Every other code does the reverse. For example, a BI of
            ' 1,000,000 gives CummFV 1,000,000 and UnitFaceValue 0.
            .CummFV = CDec(IIf(.qTrnCode = "BI", v_dFaceValue, 0))
            .CummCost = 0
            .ExchgRateSF = v_dBndExchangeRate
            .CostSC = v_dCost
            ' Fund-currency cost is the stock-currency cost divided by the rate, without rounding.
            ' For example, 1,000,000 at a rate of 4 gives 250,000.
            .CostFC = .CostSC / v_dBndExchangeRate

            .WSProfit = v_dWSProfit
            .WSSettledValue = v_dWSSettledValue

            '=================Sett curr
            .TranProceed = (v_dNetProceed / v_dBndExchangeRate)
            .SCNetProceed = v_dNetProceed
            ' The gross proceed is minus face value times price per hundred, rounded for the
            ' settlement currency. For example, 1,000,000 face at 98.5 gives -985,000, so
            ' purchases with positive face value carry a negative gross proceed.
            .SCGrossProceed = RiskkUtility.CurrencyRound((-v_dFaceValue) * v_dTranPrice / 100, v_sSettCurr)
            .UnitFaceValue = CDec(IIf(.qTrnCode = "BI", 0, v_dFaceValue))
            .MarriedDeal = "NO"
            .BrokerageFee = 0
            .ClearingFee = 0
            .StampDuty = 0
            '=================Cust Account
            .CustodianFeeCC = v_dCustodianFee

            ' The fee is converted to fund currency and rounded to two places away from zero. For
            ' example, a fee of 1 at a rate of 8 is 0.125, which becomes 0.13.
            .CustodianFeeFC = Math.Round(CDec(v_dCustodianFee / v_dBndExchangeRate), 2, MidpointRounding.AwayFromZero)

            .CustodianCode = v_sCustodianCode
            .CustDebitGL = ""
            .CustCreditGL = ""

            .VAT = (v_dOtherFees)

            '25/04/2008 TW Tax
            Dim dTaxR As Double
            dTaxR = 0
            .CustodianFeeFC += Math.Round(.CustodianFeeFC * dTaxR, 2)
            .CustodianFeeCC += Math.Round(.CustodianFeeCC * dTaxR, 2)
            .StampDuty = 0
            .ClearingFee = 0
            .BrokerageFee = 0

            .CustCurrency = sCustCurr
            .CustSettleID = ""
            ' A new row starts unsettled and unreversed, with both processing dates set to a fixed
            ' far-future date rather than left empty.
            .SettFlag = SettlementStatus.Unsettle
            .ReversalFlag = ReversalStatus.Normal
            .TrialBalanceRef = ""
            .qEvtDeclareID = ""
            .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
            .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
            .qInvType = v_sInvtType
            ' The check value is built from fund, stock, event ID, price and units, so those
            ' fields must already be assigned when this line runs.
            .BCC = ClsAlgorithm.CompileBCC(.qFundCode, .qStockCode, .qEventTrxID, .TranPrice, .UnitFaceValue, 1, 1, 1, 1, 1, 1, 1, 1)
            '02/04/2008
            .DealerKeyInDate = v_dtDealerKeyInDate
            .DealerKeyInBy = v_sDealerKeyInBy
            ' Both key-in user fields read the service security context, so this method only works
            ' inside a service operation that has a caller identity.
            .KeyInDate = RiskkUtility.G_dtSysNow
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .ParcelID = v_sParcelID
        End With

    End Sub

    ''' <summary>
    ''' Fills a new master row from the finished transaction row. Identity, dates, parcel, price and
    ''' cycle come from the transaction. Every unrealised-gain, valuation and ratio field starts at
    ''' zero, and the status is set to "A".
    ''' </summary>
    Public Sub UpdateBndMaster(ByRef r_DRBndMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, _
                               r_DRBndTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                               v_sParcelID As String, _
                               v_sMasterID As String, _
                               v_dtLCD As Date, _
                               v_dtNCD As Date, _
                               v_iCycle As Integer, _
                               v_iBndProcess As Integer, _
                               v_sInvtType As String)


        With r_DRBndMst
            .qMasterID = v_sMasterID
            .qProductType = "BND"
            '26/05/2008
            If v_iBndProcess <> 1 Then
                Select Case UCase(r_DRBndTrn.qTrnCode)
                    Case "BP", "TP", "BJ"
                        .PurchaseDate = r_DRBndTrn.ValueDate
                End Select
            End If

            .MaturityDate = r_DRBndTrn.MaturityDate
            .qFundCode = r_DRBndTrn.qFundCode
            .qStockCode = r_DRBndTrn.qStockCode
            .ParcelID = r_DRBndTrn.ParcelID
            .qBankAccNo = "DF"

            .Status = "A"
            .UnrealisedGainsStock = 0
            .UnrealisedGainsExchg = 0
            .ValGains = 0
            .CheckValReturn = 0
            .Ratio = 0
            ' The current price starts at the transaction price until a revaluation replaces it.
            .PriceCurr = r_DRBndTrn.TranPrice

            .LCD = v_dtLCD
            .NCD = v_dtNCD
            .CloseCycle = v_iCycle
            .qInvType = v_sInvtType
            ' Stores 5 when the transaction method is 5 and 0 otherwise. AddBndMultipurposeTrn,
            ' AddBndP2PTrn and UpdateInvestmentTypeTrn later read this flag back as the
            ' transaction mode of the master.
            .iMultiEvtFlag = IIf(r_DRBndTrn.qTranMethod = 5, 5, 0)
            .KeyInDate = RiskkUtility.G_dtSysNow
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With

    End Sub

    ''' <summary>
    ''' Rolls BND positions forward from the start date through ClassGenRoll, then, unless
    ''' ov_bSkipVal is set, revalues them twice: once with cycle argument 0 and once with 1. Both
    ''' runs cover the weekday of the start date up to the cycle-0 business date. The "%%" defaults
    ''' are passed through as match-all filters. Callers that pass a literal "" for the warning
    ''' message lose whatever warnings are written back.
    ''' </summary>
    Public Sub RollBond(v_dtStartDate As Date, ByRef r_sWarningMsg As String, _
                        Optional ov_sFund As String = "%%", _
                        Optional ov_sStock As String = "%%", _
                        Optional ov_sMstID As String = "%%", _
                        Optional ov_bSkipVal As Boolean = False)
        Dim dtValueDate As Date
        Dim clsROLL As ClassGenRoll
        Dim clsBnd As New ClassBndValuation

        ' Revaluation always ends at the cycle-0 business date, whatever the fund's close cycle
        ' is.
        dtValueDate = RiskkUtility.GetBoBizDate(0, 0)
        clsROLL = New ClassGenRoll
        clsROLL.Roll(v_dtStartDate, "BND", ov_sFund, ov_sStock, ov_sMstID)

        If Not ov_bSkipVal Then
            clsBnd.BondRevaluation(0, 0, RiskkUtility.GetWeekDay(v_dtStartDate, 0), dtValueDate, r_sWarningMsg, ov_sFund, ov_sStock, True)
            clsBnd.BondRevaluation(1, 0, RiskkUtility.GetWeekDay(v_dtStartDate, 0), dtValueDate, r_sWarningMsg, ov_sFund, ov_sStock, True)
        End If
    End Sub

    ''' <summary>
    ''' Changes a bond's last and next coupon dates as of a back date, all inside one transaction
    ''' scope. It can first reverse the BI events from that date. It then posts a zero-amount
    ''' "Update LCD NCD" adjustment for every master holding the stock with the new dates, updates
    ''' the stored dates, and rolls with valuation once at the end.
    ''' </summary>
    Public Sub BndEditCouponProcess(v_sStock As String, _
                                    v_dtChgLCD As Date, _
                                    v_dtChgNCD As Date, _
                                    v_dtRevDate As Date, _
                                    v_dtBackDated As Date, _
                                    v_bReverseFlag As Boolean)

        Dim taBndsdf As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
        taBndsdf.Connection = RiskkCommon.GetConnection
        Dim taBndTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim taBndLCD As New dsProBndFoTableAdapters.pBoDORDAVIOPositionTrnForBNDLCDNCDProcessTableAdapter With {.Connection = RiskkCommon.GetConnection}


        Dim dsBndSdfByLink As New dsSDFBond.aaBndSecurityPdfDataTable
        Dim dsBndTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim ClsRev As New ClassReverse
        Dim clsbndval As New ClassBndValuation
        Dim clssodeod As New ClassSODEOD


        dsBndSdfByLink = taBndsdf.GetDataByBndLink(v_sStock)
        ' Bond rows are matched by link to the stock code, and an empty result stops the process
        ' before any reversal.
        If dsBndSdfByLink.Rows.Count < 1 Then
            Throw New Exception("The Bond doesn't exists")
        End If

        Dim dtCurrentLCD As Date
        Dim dtCurrentNCD As Date
        dtCurrentLCD = dsBndSdfByLink(0).LCD
        dtCurrentNCD = dsBndSdfByLink(0).NCD

        Dim icounter As Integer = 1

        Dim sBondExDateCycle As Integer = 1
        Dim dtSysCurBizDate As Date

        Dim bSecondCycle As Boolean = RiskkUtility.GetDesc("S_Value", "_Setting", "S_Name", "Cycle2nd", "")


        '        Get next business date
        If bSecondCycle = False Then
            sBondExDateCycle = 0
        Else
            sBondExDateCycle = 1
        End If

        dtSysCurBizDate = RiskkUtility.GetBoBizDate(sBondExDateCycle, 0)


        Using thisTransaction As New Transactions.TransactionScope

            'Reserve day 
            If v_bReverseFlag Then
                'Reverse bond exdate transactions
                dsBndTrn = taBndTrn.GetDataByFundStockAccDTTrnCodeRange("%%", v_sStock, v_dtBackDated, "BI")
                ' Each BI transaction for the stock, across all funds, from the back date onward
                ' is reversed on the reversal date.
                If dsBndTrn.Rows.Count > 0 Then

                    For Each rowBndTrn As DsProGenBo.BoDORDAVIOPositionTrnRow In dsBndTrn
                        ClsRev.TranReverse(rowBndTrn.qEventTrxID, v_dtRevDate, Nothing)
                        icounter += 1
                    Next

                End If
            End If

            Dim dsMstDistinct As New DsProGenBo.sp_GetMstDistinctByFundStockMasterIDDataTable

            ' Lists each distinct master holding the stock as of the back date, across funds, for
            ' this company.
            dsMstDistinct = (New Global.RiskkSvc.DsProGenBoTableAdapters.sp_GetMstDistinctByFundStockMasterIDTableAdapter With {.Connection = RiskkCommon.GetConnection}).GetData(v_dtBackDated, Nothing,
                                                                        v_sStock, Nothing, "BND", g_CompanyID)
            For i As Integer = 0 To dsMstDistinct.Rows.Count - 1

                ' Every adjustment has zero units, price and amounts, a rate of 1 and the new
                ' coupon dates. The mode of 0 is replaced by the master's own flag inside
                ' AddBndMultipurposeTrn. Each call skips its own roll so that one roll covers all
                ' masters afterwards, and its inner transaction scope joins this outer one.
                AddBndMultipurposeTrn(dsMstDistinct(i).qFundCode,
                                       dsMstDistinct(i).qStockCode,
                                       dsMstDistinct(i).qMasterID,
                                       0,
                                       v_dtBackDated,
                                       v_dtBackDated,
                                       v_dtBackDated,
                                       0, 0,
                                       dsMstDistinct(i).PurchaseYTM,
                                       0, 0, 0, 0,
                                       "Update LCD NCD",
                                       dsMstDistinct(i).MaturityDate,
                                       1, 0, dsMstDistinct(i).qInvType,
                                       dsMstDistinct(i).ParcelID,
                                       "N/A",
                                       0,
                                       0,
                                       v_dtChgLCD,
                                       v_dtChgNCD, True)

            Next

            ' Writes the new dates to the stored transaction records from the back date. This runs
            ' after the adjustments and before the roll, so the roll sees the updated dates.
            taBndLCD.UpdateBNDLCDNCD(v_dtChgLCD, v_dtChgNCD, v_sStock, v_dtBackDated)

            'Bond Daily processing
            RollBond(v_dtBackDated, "", "%%", v_sStock, "%%", False)

            ' Nothing from the reversals, adjustments, date update or roll is kept unless this
            ' line is reached.
            thisTransaction.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Loads variable rate rows from a workbook into the variable rate table. Cell A1 holds the
    ''' rate date, which must match the system date unless ov_bOverrite is set. Existing rows for
    ''' that date are deleted under overwrite and block the load otherwise. Every filled row in
    ''' column A is then added. Returns True only when rows were saved, with a message in r_sMesg,
    ''' and the Excel process is always closed and killed.
    ''' </summary>
    Public Function ImportBNDVariationXls(v_sLocaNFile As String,
                                      ByRef r_sMesg As String,
                                      Optional ov_bOverrite As Boolean = False) As Boolean

        Dim xlAPP As Excel.Application = New Excel.Application
        Dim xlProcess As Process
        Dim Excelid As Integer
        Dim icntRate As Integer
        Dim irowCnt As Integer
        Dim irow As Integer
        Dim dtSysCurBizDate As Date
        Dim dtRateDate As Date
        Dim bReturn As Boolean
        Dim taBndRate As New dsSDFBondTableAdapters.aaBNDVariableRateSdfTableAdapter
        Dim dsBndRate As New dsSDFBond.aaBNDVariableRateSdfDataTable
        Dim drBndRate As New dsSDFBond.aaBNDVariableRateSdfDataTable
        Dim rowBndRate As dsSDFBond.aaBNDVariableRateSdfRow


        dtSysCurBizDate = RiskkUtility.G_dtSysNow
        bReturn = False

        Dim rIdHandle As IntPtr = IntPtr.Zero

        ' The Excel window handle is captured up front so that the owning process ID can be
        ' resolved and the process killed during cleanup.
        rIdHandle = New IntPtr(xlAPP.Parent.Hwnd)

        Try

            xlAPP.Workbooks.Open(v_sLocaNFile)

            ' Column A of row 1 serves as the rate date here and as the first data row's history
            ' date in the loop, since reading starts at row 1.
            dtRateDate = CDate(Trim(xlAPP.Range("A1").Value.ToString))

            If dtRateDate <> dtSysCurBizDate AndAlso Not ov_bOverrite Then

                r_sMesg = Trim(v_sLocaNFile) & " Process Skip! Rate Date does not equal to Business Date."
                ' Jumping to the exit label skips the upload but still runs the workbook cleanup,
                ' and the function returns False with the skip message.
                GoTo FORMEXIT
            End If

            taBndRate = New dsSDFBondTableAdapters.aaBNDVariableRateSdfTableAdapter
            dsBndRate = New dsSDFBond.aaBNDVariableRateSdfDataTable
            drBndRate = New dsSDFBond.aaBNDVariableRateSdfDataTable

            drBndRate = taBndRate.GetDataByHistDate(dtRateDate)

            ' Under overwrite, every existing row for the rate date is marked deleted and pushed
            ' to the database before the new rows are read. Without overwrite, the load stops with
            ' a message.
            If drBndRate.Count > 0 Then
                If ov_bOverrite Then
                    For Each dr As dsSDFBond.aaBNDVariableRateSdfRow In drBndRate
                        dr.Delete()
                    Next
                    taBndRate.Update(drBndRate)
                Else
                    r_sMesg = "Rate on " & dtRateDate & " already exists."
                    GoTo FORMEXIT

                End If
            End If

            ' CountA counts filled cells in column A, and rows 1 through that count are read. Rows
            ' must therefore be filled without gaps from row 1: with A1 to A5 filled, rows 1 to 5
            ' are loaded, and each of columns A to E in those rows must hold a value.
            irowCnt = xlAPP.WorksheetFunction.CountA(xlAPP.Range("A:A"))

            For icntRate = 1 To irowCnt

                rowBndRate = dsBndRate.NewaaBNDVariableRateSdfRow
                rowBndRate.HistoryDate = CDate(Trim(xlAPP.Range("A" & icntRate).Value.ToString))
                rowBndRate.qStockCode = Trim(xlAPP.Range("B" & icntRate).Value.ToString)
                rowBndRate.Source = Trim(xlAPP.Range("C" & icntRate).Value.ToString).ToUpper
                ' The maturity value and cash flow rate are assigned from trimmed cell text, so
                ' each cell must hold text that converts to the column's type.
                rowBndRate.BalanceMaturityValue = Trim(xlAPP.Range("D" & icntRate).Value.ToString)
                rowBndRate.CashFlowRate = Trim(xlAPP.Range("E" & icntRate).Value.ToString)
                dsBndRate.Rows.Add(rowBndRate)
                irow = icntRate

            Next

            taBndRate.Update(dsBndRate)

            bReturn = True

            ' The reported count is the last row number read, which equals the number of rows
            ' loaded because reading starts at row 1.
            r_sMesg = irow & " " & "BND Variation Rate Uploaded"

' Both the normal path and the skip paths arrive here. Worksheets and workbooks are released and
' closed without saving, Excel is told to quit, finalisers run, and the Excel process is then
' killed by ID.
FORMEXIT:
            If xlAPP.Workbooks IsNot Nothing Then
                For Each xlWK As Excel.Workbook In xlAPP.Workbooks

                    For Each xlWKS As Excel.Worksheet In xlWK.Worksheets
                        Marshal.ReleaseComObject(xlWKS)
                    Next

                    xlWK.Close(SaveChanges:=False)

                    Marshal.ReleaseComObject(xlWK)
                    xlWK = Nothing
                Next

                xlAPP.Workbooks.Close()
            End If
            xlAPP.DisplayAlerts = False
            xlAPP.Quit()

            GC.Collect()
            GC.WaitForPendingFinalizers()

            GetWindowThreadProcessId(rIdHandle, Excelid)
            xlProcess = Process.GetProcessById(Excelid)
            xlProcess.Kill()
        Catch ex As Exception
            ' On any failure, the same cleanup runs before the exception is passed on, so a failed
            ' import does not leave Excel running.
            If xlAPP.Workbooks IsNot Nothing Then
                For Each xlWK As Excel.Workbook In xlAPP.Workbooks

                    For Each xlWKS As Excel.Worksheet In xlWK.Worksheets
                        Marshal.ReleaseComObject(xlWKS)
                    Next

                    xlWK.Close(SaveChanges:=False)

                    Marshal.ReleaseComObject(xlWK)
                    xlWK = Nothing
                Next

                xlAPP.Workbooks.Close()
            End If
            xlAPP.DisplayAlerts = False
            xlAPP.Quit()

            GC.Collect()
            GC.WaitForPendingFinalizers()

            GetWindowThreadProcessId(rIdHandle, Excelid)
            xlProcess = Process.GetProcessById(Excelid)
            xlProcess.Kill()

            Throw ex
        End Try

        ImportBNDVariationXls = bReturn

    End Function

    ''' <summary>
    ''' Windows API call that writes the ID of the process owning the given window into the ByRef
    ''' argument.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer


    ''' <summary>
    ''' Creates a BQ capitalisation transaction from an existing transaction found by event ID. It
    ''' copies that transaction's identity, dates, currencies and accumulated values and applies the
    ''' new amount, expenses, units and price. The original row is marked with flag -1 and pointed
    ''' at the new event ID. Both writes share one transaction scope.
    ''' </summary>
    Public Sub AddBndCapitalization(v_sEventID As String,
                                     v_dAmount As Double,
                                     v_dExpenses As Double,
                                     v_dtAccDate As Date,
                                     v_dUnit As Double,
                                     v_dPrice As Double,
                                     v_sRemark As String)
        Dim taBNDTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim taBNDMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim tabndSDF As New dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim dsBNDSDF As New dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim doApTrn1 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim doApTrn2 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

        doApTrn1 = taBNDTrn.GetDataByEventID(v_sEventID)

        ' Only the first transaction with this event ID is used as the source.
        If doApTrn1.Rows.Count < 1 Then
            Throw New Exception("Data not found")
        End If

        Dim RowAaTrn As DsProGenBo.BoDORDAVIOPositionTrnRow

        RowAaTrn = clsTran.InitTranDR(doApTrn2)
        Using thisTransaction As New Transactions.TransactionScope
            With RowAaTrn
                .qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "BND")
                .qTrnCode = "BQ"
                .qProductType = "BND"
                .qFundCode = doApTrn1(0).qFundCode
                .qStockCode = doApTrn1(0).qStockCode
                .MasterBuyID = doApTrn1(0).MasterBuyID
                ' The new transaction is booked against the source's buy master, not the source's
                ' own master ID.
                .qMasterID = doApTrn1(0).MasterBuyID
                .qTranMethod = 5
                .SettleID = ""
                .SettleGroup = doApTrn1(0).SettleGroup
                .qCDSAcc = "N/A"
                .TradeDate = v_dtAccDate
                .ValueDate = v_dtAccDate
                .PayDate = v_dtAccDate
                .TranYTM = doApTrn1(0).TranYTM
                .MaturityDate = doApTrn1(0).MaturityDate
                .AccDate = v_dtAccDate
                .qCPCode = doApTrn1(0).qCPCode
                .TranPrice = v_dPrice
                .WSPrice = v_dPrice
                .WSYTM = doApTrn1(0).WSYTM
                .fTranRefPrice = 1
                '17/04/2008 Settle curr $$/&&
                .SettCurrency = doApTrn1(0).SettCurrency
                '20/06/2008 Payment entity
                .PaymentEntity = doApTrn1(0).PaymentEntity
                .ContractNote = doApTrn1(0).ContractNote
                .CrossTrade = doApTrn1(0).CrossTrade
                .Remarks = v_sRemark
                .qVoucherID = doApTrn1(0).qVoucherID
                .LCD = doApTrn1(0).LCD
                .NCD = doApTrn1(0).NCD

                .CummFV = 0
                .CummCost = 0

                .ExchgRateSF = doApTrn1(0).ExchgRateSF
                ' Cost is the amount's absolute value, and fund cost divides it by the source's
                ' rate, rounded away from zero. For example, an amount of -5,000 at a rate of 4
                ' gives a cost of 5,000 and a fund cost of 1,250.00.
                .CostSC = Math.Abs(v_dAmount)
                .CostFC = Math.Round(.CostSC / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)

                .WSProfit = doApTrn1(0).WSProfit
                .WSSettledValue = doApTrn1(0).WSSettledValue

                .TranProceed = 0
                .SCNetProceed = 0
                .TranBuyCapital = Math.Abs(v_dAmount)
                .SCGrossProceed = (v_dAmount)
                .TranExpenses = (v_dExpenses)
                ' Gains take the negated pre-acquisition amount of the source, and income is the
                ' negated sum of the new capital and the source's income. For example, a capital
                ' of 5,000 and a source income of 200 give -5,200. Amortisation takes the negated
                ' source net proceed.
                .TranGains = (doApTrn1(0).TranPreAcq) * -1
                .TranIncome = (.TranBuyCapital + doApTrn1(0).TranIncome) * -1

                .TranAmortAccre = (doApTrn1(0).SCNetProceed) * -1


                .UnitFaceValue = v_dUnit
                .MarriedDeal = "NO"
                .BrokerageFee = 0
                .ClearingFee = 0
                .StampDuty = 0

                .CustodianFeeCC = 0
                .CustodianFeeFC = 0
                .CustodianCode = ""
                .CustDebitGL = ""
                .CustCreditGL = ""

                .VAT = 0

                .CustodianFeeFC = 0

                .CustodianFeeCC = 0

                .StampDuty = 0
                .ClearingFee = 0
                .BrokerageFee = 0

                .CustCurrency = doApTrn1(0).CustCurrency
                .CustSettleID = ""
                .SettFlag = -1
                .ReversalFlag = ReversalStatus.Normal
                .TrialBalanceRef = ""
                .qEvtDeclareID = ""
                .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .qInvType = doApTrn1(0).qInvType
                .DealerKeyInDate = RiskkUtility.G_dtSysNow
                .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .KeyInDate = RiskkUtility.G_dtSysNow
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .ParcelID = doApTrn1(0).ParcelID
                .PurchaseDate = doApTrn1(0).PurchaseDate

            End With

            ' The source row is flagged -1 and linked to the new event ID, then saved before the
            ' new transaction is added. Both changes are undone together if anything later in the
            ' scope fails.
            doApTrn1(0).SettFlag = -1
            doApTrn1(0).qVoucherID = RowAaTrn.qEventTrxID

            taBNDTrn.Update(doApTrn1)

            clsTran.AddTran(doApTrn2, RowAaTrn, True, "", "")
            ' These are set after AddTran and before CommitTran, so the committed row carries the
            ' source row's accumulated gain, amortisation and TI values.
            RowAaTrn.AccGain = doApTrn1(0).AccPreAcq
            RowAaTrn.AccAmortAccre = doApTrn1(0).AccSCNetProceed
            RowAaTrn.AccTI = doApTrn1(0).AccTI
            clsTran.CommitTran(doApTrn2)

            thisTransaction.Complete()

        End Using

    End Sub

    ''' <summary>
    ''' Records a change of investment type for a master as a zero-amount BU transaction. The
    ''' valuation method is switched between amortising and non-amortising variants when the type
    ''' changes, and manual journals move balances from old to new accounts. The position is then
    ''' rolled without revaluation, all inside one transaction scope.
    ''' </summary>
    Public Sub UpdateInvestmentTypeTrn(v_sMasterID As String,
                                       v_dtAccDate As Date,
                                       v_sInvType As String)
        Dim daBNDTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim daBNDMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim doApTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim dtapost As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable


        ' On the current business date the holding is read first with flag 1. If that finds
        ' nothing, or the date is not current, it is read with flag 0. A missing holding stops the
        ' change.
        If RiskkUtility.GetBoBizDate(0, 0) = v_dtAccDate Then
            dtapost = daBNDMst.GetDataByHistoryDateNMasterID(v_dtAccDate, v_sMasterID, 1)
        End If

        If dtapost.Rows.Count < 1 Then
            dtapost = daBNDMst.GetDataByHistoryDateNMasterID(v_dtAccDate, v_sMasterID, 0)
        End If

        Dim RowMst As DsProGenBo.BoDORDAVIOPositionMstHstRow

        If dtapost.Rows.Count > 0 Then
            RowMst = dtapost(0)
        Else
            Throw New Exception("No holding found")
        End If

        ' The fund setting is negated, so a stored -1 gives 1, which means skip amortisation. When
        ' the company setting SkipAmortAccreByInvType is on, this is replaced by 0 for FVOCI and 1
        ' for any other type.
        Dim iSkipAmortAccre As Integer = RiskkUtility.GetSkipAmortAccre(RowMst.qFundCode) * -1
        If RiskkUtility.GetSetting(g_CompanyID, "SkipAmortAccreByInvType") = True Then
            iSkipAmortAccre = IIf(v_sInvType = "FVOCI", 0, 1)
        End If

        Using thisTransaction As New Transactions.TransactionScope

            ' A fund BondProcess of 0 marks the transaction "Parcel" unless the master's mode is
            ' 5. Any other value gives "Ave".
            Dim CtrlRecSeq As Integer = RiskkUtility.GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", RowMst.qFundCode, "")
            Dim rowAaTrn As DsProGenBo.BoDORDAVIOPositionTrnRow = doApTrn.NewBoDORDAVIOPositionTrnRow
            rowAaTrn = clsTran.InitTranDR(doApTrn)

            With rowAaTrn
                .qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "BND")
                .qTrnCode = "BU"
                .qProductType = "BND"
                .qFundCode = RowMst.qFundCode
                .qStockCode = RowMst.qStockCode
                .MasterBuyID = RowMst.qMasterID
                .qMasterID = RowMst.qMasterID
                ' The mode comes from the master's multi-event flag, which UpdateBndMaster stores
                ' as 5 or 0.
                .qTranMethod = RowMst.iMultiEvtFlag
                .SettleID = ""
                .SettleGroup = ""
                .qCDSAcc = "N/A"
                .TradeDate = v_dtAccDate
                .ValueDate = v_dtAccDate
                .PayDate = v_dtAccDate
                .qAssetAccType = RiskkUtility.GetDesc("qAssetAccType", "aaDORDAVIOSecuritySdf", "qStockCode", RowMst.qStockCode, "")
                .TranYTM = RowMst.PurchaseYTM
                .AmortYTM = RowMst.AmortYTM
                .MaturityDate = RowMst.MaturityDate
                .AccDate = v_dtAccDate
                .qCPCode = "N/A"
                .TranPrice = RowMst.PriceCurr
                .WSPrice = RowMst.PriceCurr
                .WSYTM = RowMst.PurchaseYTM
                .fTranRefPrice = 1
                '17/04/2008 Settle curr $$/&&
                .SettCurrency = RiskkUtility.GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", RowMst.qStockCode, "")
                '20/06/2008 Payment entity
                .PaymentEntity = clsTran.GetPaymentEnt(RowMst.qFundCode, .SettCurrency)
                .ContractNote = ""
                .CrossTrade = CrossTrade.No
                .Remarks = "Changing Investment Type from " & RowMst.qInvType & " to " & v_sInvType
                .qVoucherID = ""
                .LCD = RowMst.LCD
                .NCD = RowMst.NCD

                .CummFV = 0
                .CummCost = 0

                .ExchgRateSF = RowMst.ExchgRate
                .UnitFaceValue = 0
                .CostSC = 0
                .CostFC = 0
                .WSProfit = 0
                .WSSettledValue = 0

                .SCGrossProceed = 0

                .MarriedDeal = "NO"
                .BrokerageFee = 0
                .ClearingFee = 0
                .StampDuty = 0

                .CustodianFeeCC = 0
                .CustodianFeeFC = 0
                .CustodianCode = ""
                .CustDebitGL = ""
                .CustCreditGL = ""

                .VAT = 0

                .CustodianFeeFC = 0

                .CustodianFeeCC = 0

                .StampDuty = 0
                .ClearingFee = 0
                .BrokerageFee = 0

                .CustCurrency = " "
                .CustSettleID = ""
                .SettFlag = -1
                .ReversalFlag = ReversalStatus.Normal
                .TrialBalanceRef = ""
                .qEvtDeclareID = ""
                .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .qInvType = v_sInvType
                .DealerKeyInDate = RiskkUtility.G_dtSysNow
                .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .KeyInDate = RiskkUtility.G_dtSysNow
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .ParcelID = RowMst.ParcelID
                .PurchaseDate = RowMst.PurchaseDate

                .ParcelAveFlag = IIf(CtrlRecSeq = 0 And .qTranMethod <> 5, "Parcel", "Ave")

                .ValMethod = RowMst.ValMethod
                ' When the type really changes, skipping amortisation moves B02, B05 and B07 to
                ' B01, B04 and B06, and not skipping moves them back. Other methods are left
                ' unchanged. For example, a B05 master changed to a type other than FVOCI under
                ' the company setting gets skip 1 and becomes B04.
                If RowMst.qInvType <> v_sInvType Then
                    Select Case RowMst.ValMethod
                        Case "B02"
                            If iSkipAmortAccre = 1 Then
                                .ValMethod = "B01"
                            End If
                        Case "B05"
                            If iSkipAmortAccre = 1 Then
                                .ValMethod = "B04"
                            End If
                        Case "B07"
                            If iSkipAmortAccre = 1 Then
                                .ValMethod = "B06"
                            End If
                        Case "B01"
                            If iSkipAmortAccre = 0 Then
                                .ValMethod = "B02"
                            End If
                        Case "B04"
                            If iSkipAmortAccre = 0 Then
                                .ValMethod = "B05"
                            End If
                        Case "B06"
                            If iSkipAmortAccre = 0 Then
                                .ValMethod = "B07"
                            End If
                        Case Else
                            .ValMethod = RowMst.ValMethod
                    End Select
                End If
            End With

            ' The chosen valuation method is passed to AddTran alongside the row.
            clsTran.AddTran(doApTrn, rowAaTrn, True, "", rowAaTrn.ValMethod)
            clsTran.CommitTran(doApTrn)

            Dim doCallModule As New DsProBndBo.spUpdInvTypeCalcDataTable
            Dim daCallModule As New DsProBndBoTableAdapters.spUpdInvTypeCalcTableAdapter

            Dim arrlOriginalAcName As New ArrayList
            Dim arrlAcName As New ArrayList
            Dim arrlOriginalAcCode As New ArrayList
            Dim arrlAcCode As New ArrayList
            Dim arrlOriginalAmt As New ArrayList
            Dim arrlAmt As New ArrayList
            Dim arrlOriginalAccType As New ArrayList
            Dim arrlAccType As New ArrayList
            Dim objAcct As New ClassAccounting
            Dim strFundCurr As String = RiskkUtility.GetFundCurrency(RowMst.qFundCode)
            Dim sEvtID As String = ""

            daCallModule.Connection = RiskkCommon.GetConnection
            ' The procedure returns the balances to move for this master between the old and new
            ' types. Each non-zero amount becomes one journal line, labelled with the new event
            ' ID, that moves from its original account code to its new one. Zero amounts are
            ' dropped, and no journal is created when the procedure returns no rows.
            doCallModule = daCallModule.GetData(RowMst.qFundCode, v_dtAccDate, v_sMasterID, g_CompanyID, RowMst.qInvType, v_sInvType)

            If doCallModule.Rows.Count > 0 Then
                For i As Integer = 0 To doCallModule.Rows.Count - 1
                    If doCallModule(i).Amount <> 0 Then
                        arrlOriginalAcName.Add("Event ID: " & rowAaTrn.qEventTrxID & " - " & doCallModule(i).Remarks)
                        arrlAcName.Add("Event ID: " & rowAaTrn.qEventTrxID & " - " & doCallModule(i).Remarks)
                        arrlOriginalAcCode.Add(doCallModule(i).OriGL)
                        arrlAcCode.Add(doCallModule(i).NewGL)
                        arrlOriginalAmt.Add(doCallModule(i).Amount)
                        arrlAmt.Add(doCallModule(i).Amount)
                        arrlOriginalAccType.Add(rowAaTrn.qAssetAccType)
                        arrlAccType.Add(rowAaTrn.qAssetAccType)
                    End If
                Next
                'Create journals
                objAcct.CreateManualJournal(RowMst.qFundCode,
                                       v_dtAccDate,
                                       strFundCurr,
                                       0,
                                       "A",
                                       arrlOriginalAcName,
                                       arrlAcName,
                                       arrlOriginalAcCode,
                                       arrlAcCode,
                                       arrlOriginalAmt,
                                       arrlAmt,
                                       arrlOriginalAccType,
                                       arrlAccType,
                                       sEvtID,
                                       False,
                                       Nothing,
                                       Nothing,
                                       False,
                                       "")

            End If

            ' Rolls only this fund, stock and master from the change date, with revaluation
            ' skipped.
            RollBond(v_dtAccDate, "", RowMst.qFundCode, RowMst.qStockCode, RowMst.qMasterID, True)

            thisTransaction.Complete()

        End Using
    End Sub

    ''' <summary>
    ''' Posts a BA adjustment transaction carrying the given units, price, yield and amounts. When a
    ''' master is found, its mode, units, parcel, coupon dates and purchase date are taken as
    ''' defaults. Amounts are converted to fund currency by dividing by the rate and are rounded to
    ''' two places away from zero. The transaction is added and committed, and unless skipped the
    ''' master is rolled without revaluation, all within one scope.
    ''' </summary>
    Public Sub AddBndMultipurposeTrn(v_sFund As String,
                                        v_sStock As String,
                                        v_sMasterID As String,
                                        v_iTrnMode As Integer,
                                        v_dtAccDate As Date,
                                        v_dtValueDate As Date,
                                        v_dtReversalDate As Date,
                                        v_dUnit As Double,
                                        v_dPrice As Double,
                                        v_dYield As Double,
                                        v_dAmount As Double,
                                        v_dExpenses As Double,
                                        v_dAmorAccre As Double,
                                        v_dPreAcq As Double,
                                        v_sRemark As String,
                                        v_dtMaturityDate As Date,
                                        v_dExchangeRate As Double,
                                        v_dIncome As Double,
                                        v_sInvType As String,
                                        v_sParcelID As String,
                                        v_sCPCode As String,
                                        v_dCost As Double,
                                        v_dGains As Double,
                                        Optional ov_dtLCD As Date = Nothing,
                                        Optional ov_dtNCD As Date = Nothing,
                                        Optional ov_bSkipRollBond As Boolean = False)

        Dim taBNDTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim taBNDMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim tabndSDF As New dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim doApTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim doApMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim dsBNDSDF As New dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim dBaseMasterUnits As Double = 0
        Dim iCounter As Integer = 0
        Dim dtLCD As Date = g_dtDefaultDate
        Dim dtNCD As Date = g_dtDefaultDate
        Dim dtClosureLCD As Date
        Dim dtClosureNCD As Date
        Dim dtPurchaseDate As Date = g_dtDefaultDate

        Dim dRePO As Date = g_dtDefaultDate
        Dim iCtrlRecSeq As Integer = RiskkUtility.GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", v_sFund, "")
        Dim iAmortMeth As Integer = RiskkUtility.GetFundAmortMethod(v_sFund)
        Dim dtSysBizDate As Date = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_sFund, v_sStock), 0)

        ' On the cycle's business date, the master is read with flag 1 and the default date in
        ' place of the accounting date. Other dates read the history row for that exact date with
        ' flag 0.
        If v_dtAccDate = dtSysBizDate Then
            iCounter = 1
        End If

        dsBNDSDF = tabndSDF.GetDatabyStockCode(v_sStock)

        ' Mode 5 skips the master lookup. An empty master ID is not Nothing, so it still runs the
        ' lookup. A found master supplies its own mode, which replaces the one passed in, and
        ' fills the parcel only when none was given.
        If v_iTrnMode <> 5 And v_sMasterID IsNot Nothing Then
            doApMst = taBNDMst.GetDataByHistoryDateNMasterID(IIf(dtSysBizDate = v_dtAccDate, g_dtDefaultDate, v_dtAccDate), v_sMasterID, iCounter)

            If doApMst.Rows.Count > 0 Then
                v_iTrnMode = doApMst(0).iMultiEvtFlag
                dBaseMasterUnits = doApMst(0).UnitFaceValue
                If v_sParcelID = "" Then v_sParcelID = doApMst(0).ParcelID
                dtLCD = doApMst(0).LCD
                dtNCD = doApMst(0).NCD
                dtPurchaseDate = doApMst(0).PurchaseDate
            End If
        End If

        Dim rowAaTrn As DsProGenBo.BoDORDAVIOPositionTrnRow = doApTrn.NewBoDORDAVIOPositionTrnRow
        rowAaTrn = clsTran.InitTranDR(doApTrn)
        Dim iSign As Integer = IIf(v_dUnit < 0, -1, 1)

        Using thisTransaction As New Transactions.TransactionScope
            With rowAaTrn
                .qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "BND")
                .qTrnCode = "BA"
                .qProductType = "BND"
                .qFundCode = v_sFund
                .qStockCode = v_sStock
                ' Mode 5 books to the pooled key "fund*stock", so F1 and S1 give "F1*S1".
                ' Otherwise the master ID is used, or the new event ID when it is empty.
                .MasterBuyID = IIf(v_iTrnMode = 5, v_sFund & "*" & v_sStock, IIf(v_sMasterID = "", .qEventTrxID, v_sMasterID))
                .qMasterID = .MasterBuyID
                .qTranMethod = v_iTrnMode
                .SettleID = ""
                .SettleGroup = ""
                .qCDSAcc = "N/A"
                .TradeDate = v_dtAccDate
                .ValueDate = v_dtValueDate
                .PayDate = v_dtValueDate
                .TranYTM = v_dYield
                .AmortYTM = 1
                ' The amortisation YTM defaults to 1. It becomes the given yield only for parcel
                ' bookings whose fund amortisation method is not 5.
                If iCtrlRecSeq = 0 And v_iTrnMode <> 5 Then
                    .ParcelAveFlag = "Parcel"
                    If iAmortMeth <> 5 Then .AmortYTM = v_dYield
                Else
                    .ParcelAveFlag = "Ave"
                End If
                .MaturityDate = v_dtMaturityDate
                .AccDate = v_dtAccDate
                .qCPCode = v_sCPCode
                .TranPrice = v_dPrice
                .WSPrice = v_dPrice
                .WSYTM = v_dYield
                .fTranRefPrice = 1
                '17/04/2008 Settle curr $$/&&
                .SettCurrency = dsBNDSDF(0).StockCurrency
                '20/06/2008 Payment entity
                .PaymentEntity = clsTran.GetPaymentEnt(v_sFund, .SettCurrency)
                .ContractNote = ""
                .CrossTrade = CrossTrade.No
                .Remarks = v_sRemark
                .qVoucherID = ""
                ' Coupon dates come from the master when one was found, and from the security
                ' otherwise. Non-default optional dates override both, which is how
                ' BndEditCouponProcess applies its new dates.
                .LCD = IIf(dtLCD = g_dtDefaultDate, dsBNDSDF(0).LCD, dtLCD)
                .NCD = IIf(dtNCD = g_dtDefaultDate, dsBNDSDF(0).NCD, dtNCD)
                If ov_dtLCD <> Nothing Then .LCD = ov_dtLCD
                If ov_dtNCD <> Nothing Then .NCD = ov_dtNCD

                .CummFV = 0
                .CummCost = 0

                .ExchgRateSF = v_dExchangeRate
                .CostSC = Math.Round(v_dCost, 2, MidpointRounding.AwayFromZero)
                ' Fund cost and every converted amount divide by the given rate, so the rate must
                ' be non-zero. BndEditCouponProcess passes 1, which leaves amounts unchanged.
                .CostFC = Math.Round(.CostSC / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)

                .WSProfit = 0
                .WSSettledValue = 0

                .SCNetProceed = Math.Round(v_dAmount, 2, MidpointRounding.AwayFromZero)
                ' The fund-currency proceed and control amount are only set when the rate is not
                ' 1; otherwise they keep the values from InitTranDR.
                If v_dExchangeRate <> 1 Then
                    .TranProceed = Math.Round(.SCNetProceed / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                    .TranSCControl = -.SCNetProceed
                End If
                .TranBuyCapital = .CostFC
                .SCGrossProceed = RiskkUtility.CurrencyRound((-v_dUnit) * v_dPrice / 100, .SettCurrency)
                .TranExpenses = (Math.Round(v_dExpenses / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                ' Income, amortisation and gains are converted and then negated, while
                ' pre-acquisition keeps its sign and ClearingFee keeps it unconverted. For
                ' example, an income of 100 at a rate of 4 gives -25.00.
                .TranIncome = (Math.Round(v_dIncome / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1

                .TranAmortAccre = (Math.Round(v_dAmorAccre / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1

                .UnitFaceValue = Math.Round(v_dUnit, 2, MidpointRounding.AwayFromZero)
                .TranPreAcq = Math.Round(v_dPreAcq / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                .ClearingFee = Math.Round(v_dPreAcq, 2, MidpointRounding.AwayFromZero)
                .TranGains = (Math.Round(v_dGains / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1
                .MarriedDeal = "NO"
                .BrokerageFee = 0

                .StampDuty = 0

                .CustodianFeeCC = 0
                .CustodianFeeFC = 0
                .CustodianCode = ""
                .CustDebitGL = ""
                .CustCreditGL = ""

                .VAT = 0

                .OtherFee = v_dExpenses

                .CustCurrency = " "
                .CustSettleID = ""
                ' A zero net proceed gets flag -1, so there is nothing to settle. Any other amount
                ' starts at 0.
                .SettFlag = IIf(.SCNetProceed = 0, -1, 0)
                .ReversalFlag = False
                .TrialBalanceRef = ""
                .qEvtDeclareID = ""
                .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .qInvType = v_sInvType

                .BaseMasterUnits = dBaseMasterUnits

                ' Units count as ex-coupon when the next coupon date falls after the accounting
                ' date and on or before the value date. For example, accounting day 10, NCD day 12
                ' and value day 13 give ExFaceValue equal to the units.
                If .AccDate < .NCD And .ValueDate >= .NCD Then
                    .ExFaceValue = .UnitFaceValue
                Else
                    .ExFaceValue = 0
                End If

                .DealerKeyInDate = RiskkUtility.G_dtSysNow
                .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .KeyInDate = RiskkUtility.G_dtSysNow
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .ParcelID = v_sParcelID
                ' A found master keeps its purchase date; otherwise the value date is used.
                .PurchaseDate = IIf(dtPurchaseDate = g_dtDefaultDate, .ValueDate, dtPurchaseDate)
            End With

            clsTran.AddTran(doApTrn, rowAaTrn, True, "", "")
            clsTran.CommitTran(doApTrn)

            If Not ov_bSkipRollBond Then
                RollBond(v_dtAccDate, "", rowAaTrn.qFundCode, rowAaTrn.qStockCode, rowAaTrn.qMasterID, True)
            End If

            thisTransaction.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Posts a P2P transaction built like AddBndMultipurposeTrn, with three differences. The
    ''' transaction code comes from gains and units. The daily profit is stored in StampDuty. The
    ''' last coupon date follows ov_dtLCD. Rounding, currency conversion, settlement flag, ex-coupon
    ''' units and the optional roll work the same way.
    ''' </summary>
    Public Sub AddBndP2PTrn(v_sFund As String,
                                        v_sStock As String,
                                        v_sMasterID As String,
                                        v_iTrnMode As Integer,
                                        v_dtAccDate As Date,
                                        v_dtValueDate As Date,
                                        v_dtReversalDate As Date,
                                        v_dUnit As Double,
                                        v_dPrice As Double,
                                        v_dYield As Double,
                                        v_dAmount As Double,
                                        v_dExpenses As Double,
                                        v_dAmorAccre As Double,
                                        v_dPreAcq As Double,
                                        v_sRemark As String,
                                        v_dtMaturityDate As Date,
                                        v_dExchangeRate As Double,
                                        v_dIncome As Double,
                                        v_sInvType As String,
                                        v_sParcelID As String,
                                        v_sCPCode As String,
                                        v_dCost As Double,
                                        v_dGains As Double,
                                        v_dDailyProfit As Double,
                                        Optional ov_dtLCD As Date = Nothing,
                                        Optional ov_dtNCD As Date = Nothing,
                                        Optional ov_bSkipRollBond As Boolean = False)

        Dim taBNDTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim taBNDMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim tabndSDF As New dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim doApTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim doApMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim dsBNDSDF As New dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim dBaseMasterUnits As Double = 0
        Dim iCounter As Integer = 0
        Dim dtLCD As Date = g_dtDefaultDate
        Dim dtNCD As Date = g_dtDefaultDate
        Dim dtClosureLCD As Date
        Dim dtClosureNCD As Date
        Dim dtPurchaseDate As Date = g_dtDefaultDate

        Dim dRePO As Date = g_dtDefaultDate
        Dim iCtrlRecSeq As Integer = RiskkUtility.GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", v_sFund, "")
        Dim iAmortMeth As Integer = RiskkUtility.GetFundAmortMethod(v_sFund)
        Dim dtSysBizDate As Date = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_sFund, v_sStock), 0)

        If v_dtAccDate = dtSysBizDate Then
            iCounter = 1
        End If

        dsBNDSDF = tabndSDF.GetDatabyStockCode(v_sStock)

        If v_iTrnMode <> 5 And v_sMasterID IsNot Nothing Then
            doApMst = taBNDMst.GetDataByHistoryDateNMasterID(IIf(dtSysBizDate = v_dtAccDate, g_dtDefaultDate, v_dtAccDate), v_sMasterID, iCounter)

            If doApMst.Rows.Count > 0 Then
                v_iTrnMode = doApMst(0).iMultiEvtFlag
                dBaseMasterUnits = doApMst(0).UnitFaceValue
                If v_sParcelID = "" Then v_sParcelID = doApMst(0).ParcelID
                dtLCD = doApMst(0).LCD
                dtNCD = doApMst(0).NCD
                dtPurchaseDate = doApMst(0).PurchaseDate
            End If
        End If

        ' After this line dtLCD always equals ov_dtLCD, whether or not a master was found. Only
        ' the next coupon date keeps the master's value.
        If dtLCD <> ov_dtLCD Then dtLCD = ov_dtLCD

        Dim rowAaTrn As DsProGenBo.BoDORDAVIOPositionTrnRow = doApTrn.NewBoDORDAVIOPositionTrnRow
        rowAaTrn = clsTran.InitTranDR(doApTrn)
        Dim iSign As Integer = IIf(v_dUnit < 0, -1, 1)

        Using thisTransaction As New Transactions.TransactionScope
            With rowAaTrn
                .qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "BND")
                ' Negative gains give QD. Otherwise positive units give QP, and zero or negative
                ' units give QS. For example, gains of -10 with 500 units give QD, gains of 0 with
                ' 500 units give QP, and gains of 0 with -500 units give QS.
                .qTrnCode = IIf(v_dGains < 0, "QD", IIf(v_dUnit > 0, "QP", "QS"))
                .qProductType = "BND"
                .qFundCode = v_sFund
                .qStockCode = v_sStock
                .MasterBuyID = IIf(v_iTrnMode = 5, v_sFund & "*" & v_sStock, IIf(v_sMasterID = "", .qEventTrxID, v_sMasterID))
                .qMasterID = .MasterBuyID
                .qTranMethod = v_iTrnMode
                .SettleID = ""
                .SettleGroup = ""
                .qCDSAcc = "N/A"
                .TradeDate = v_dtAccDate
                .ValueDate = v_dtValueDate
                .PayDate = v_dtValueDate
                .TranYTM = v_dYield
                .AmortYTM = 1
                If iCtrlRecSeq = 0 And v_iTrnMode <> 5 Then
                    .ParcelAveFlag = "Parcel"
                    If iAmortMeth <> 5 Then .AmortYTM = v_dYield
                Else
                    .ParcelAveFlag = "Ave"
                End If
                .MaturityDate = v_dtMaturityDate
                .AccDate = v_dtAccDate
                .qCPCode = v_sCPCode
                .TranPrice = v_dPrice
                .WSPrice = v_dPrice
                .WSYTM = v_dYield
                .fTranRefPrice = 1
                '17/04/2008 Settle curr $$/&&
                .SettCurrency = dsBNDSDF(0).StockCurrency
                '20/06/2008 Payment entity
                .PaymentEntity = clsTran.GetPaymentEnt(v_sFund, .SettCurrency)
                .ContractNote = ""
                .CrossTrade = CrossTrade.No
                .Remarks = v_sRemark
                .qVoucherID = ""
                .LCD = IIf(dtLCD = g_dtDefaultDate, dsBNDSDF(0).LCD, dtLCD)
                .NCD = IIf(dtNCD = g_dtDefaultDate, dsBNDSDF(0).NCD, dtNCD)
                If dtClosureLCD <> Nothing Then .LCD = dtClosureLCD
                If dtClosureNCD <> Nothing Then .LCD = dtClosureNCD

                .CummFV = 0
                .CummCost = 0

                .ExchgRateSF = v_dExchangeRate

                .CostSC = Math.Round(v_dCost, 2, MidpointRounding.AwayFromZero)
                .CostFC = Math.Round(.CostSC / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)

                .WSProfit = 0
                .WSSettledValue = 0

                .SCNetProceed = Math.Round(v_dAmount, 2, MidpointRounding.AwayFromZero)
                If v_dExchangeRate <> 1 Then
                    .TranProceed = Math.Round(.SCNetProceed / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                    .TranSCControl = -.SCNetProceed
                End If
                .TranBuyCapital = .CostFC
                .SCGrossProceed = RiskkUtility.CurrencyRound((-v_dUnit) * v_dPrice / 100, .SettCurrency)
                .TranExpenses = (Math.Round(v_dExpenses / .ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                .TranIncome = (Math.Round(v_dIncome / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1

                .TranAmortAccre = (Math.Round(v_dAmorAccre / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1

                .UnitFaceValue = Math.Round(v_dUnit, 2, MidpointRounding.AwayFromZero)
                .TranPreAcq = Math.Round(v_dPreAcq / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                .ClearingFee = Math.Round(v_dPreAcq, 2, MidpointRounding.AwayFromZero)
                .TranGains = (Math.Round(v_dGains / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) * -1
                .MarriedDeal = "NO"
                .BrokerageFee = 0

                ' The daily profit is rounded to two places away from zero and kept in the stamp
                ' duty column.
                .StampDuty = Math.Round(v_dDailyProfit, 2, MidpointRounding.AwayFromZero)

                .CustodianFeeCC = 0
                .CustodianFeeFC = 0
                .CustodianCode = ""
                .CustDebitGL = ""
                .CustCreditGL = ""

                .VAT = 0

                .OtherFee = v_dExpenses

                .CustCurrency = " "
                .CustSettleID = ""
                .SettFlag = IIf(.SCNetProceed = 0, -1, 0)
                .ReversalFlag = False
                .TrialBalanceRef = ""
                .qEvtDeclareID = ""
                .CapProcDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .ProcessDate = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
                .qInvType = v_sInvType

                .BaseMasterUnits = dBaseMasterUnits

                If .AccDate < .NCD And .ValueDate >= .NCD Then
                    .ExFaceValue = .UnitFaceValue
                Else
                    .ExFaceValue = 0
                End If

                .DealerKeyInDate = RiskkUtility.G_dtSysNow
                .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .KeyInDate = RiskkUtility.G_dtSysNow
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .ParcelID = v_sParcelID
                .PurchaseDate = IIf(dtPurchaseDate = g_dtDefaultDate, .ValueDate, dtPurchaseDate)
            End With

            clsTran.AddTran(doApTrn, rowAaTrn, True, "", "")
            clsTran.CommitTran(doApTrn)

            If Not ov_bSkipRollBond Then
                RollBond(v_dtAccDate, "", rowAaTrn.qFundCode, rowAaTrn.qStockCode, rowAaTrn.qMasterID, True)
            End If

            thisTransaction.Complete()
        End Using

    End Sub


End Class
End Namespace
