' Records equity transactions and corporate-event entries against fund holdings and previews their
' effect. ExecuteEqtTran is the main path: AssignCorpEvtVar loads event parameters into
' class-level fields, EqtAssignTrnValue fills a new position transaction row, CalTran works it out
' against a holding-history row, and ClassEqtTransaction saves it before positions are rolled
' forward. VarbSourceStock, EqtTrn, EqtMst and the Var* event fields are set by one method and
' read by the next, so the call order matters and each call overwrites what the previous one left.
' GetAfterCorpEvtList and GetMultiPurposeCorpEvtHolding build per-fund preview tables, while
' EqtDeal, UpdateInvEventTrn and SaveSplitCorpEvtTrn write inside transaction scopes.
#Const TransactionScope10 = 1
#If TransactionScope10 Then
Imports System.Transactions
Imports System.ServiceModel
Namespace RiskkSvc
''' <summary>
''' Methods pass state to each other through fields rather than parameters: VarbSourceStock selects
''' the leg being built, EqtTrn and EqtMst are replaced before each row is created, and the Var*
''' values set by AssignCorpEvtVar stay in place until the next call replaces them.
''' </summary>
Public Class ClassEquity
   Inherits EqtCalValue

   ''' <summary>
   ''' Saves one transaction, or one per leg of a corporate event. SO and SM run inside a single
   ''' transaction scope: a manual SO whose event id starts with LIV saves only the entitlement leg,
   ''' any other manual case saves only the source leg, and automatic mode saves the source leg and
   ''' then the entitlement leg. Every other code saves one row and always uses v_dtAccDate as its
   ''' accounting date. Afterwards RollEQT rolls the entitlement stock for SR and the given stock
   ''' otherwise. Its penultimate flag is True only when v_dtAccDate equals the current business
   ''' date.
   ''' </summary>
   Public Sub ExecuteEqtTran(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, _
                  ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, _
                  ByVal v_dSCNetProceed As Double, ByVal v_sCounterPartyCode As String, _
                  ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_OtherFee As Double, ByVal v_GSTRevCharge As Double, ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double, _
                  ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, _
                  ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dRatio As Decimal, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, _
                  ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, _
                  ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, _
                  ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, _
                  ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, _
                  ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double _
                  , ByVal v_dDividendOtherFeeRate As Double _
                  , ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String)

      ' Any failure is rethrown to the caller. If the failure happens inside a Using block,
      ' ts.Complete is never reached and everything that block wrote is rolled back.
      Try
         Dim t_timespan As New TimeSpan(0, 0, 50)
         Dim transOptions As New System.Transactions.TransactionOptions()
         transOptions.IsolationLevel = System.Transactions.IsolationLevel.Serializable

         ' The holding-history table and row are filled by CalTran. The code reads their
         ' UnitFaceValue and CostSC to build the cumulative figures stored on the transaction.
         Dim dmCEmstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
         Dim drEmstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
         Dim dmCTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
         Dim drTran As DsProGenBo.BoDORDAVIOPositionTrnRow
         Dim v_bDSCApplied As Boolean = False

         ' The close cycle is captured once here. At the end it fixes the business date that the
         ' accounting date is compared with before RollEQT runs.
         VariCloseCycle = GetCloseCycle(v_sFundCode, v_sStockCode)
         ' When the entitlement stock is not yet a known security and its code is not blank, a
         ' copy of the source security is made under the entitlement code. Later currency and
         ' security lookups on that code then find a record. A blank code is skipped.
         If CheckSecExist(v_sEntStockCode) = False Then
            If Trim(v_sEntStockCode) <> "" Then
               DupSecurity("EQT", v_sStockCode, v_sEntStockCode, v_sEntStockName, v_sEntStockDesc)
            End If
         End If
         ' This must run before the ratio check below, because VardCalRatio is only set here.
         ' EqtAssignTrnValue and CalTran also read the fields it sets.
         AssignCorpEvtVar(v_dRatio, v_sEntStockCode, v_sEntStockName, v_sEntStockDesc, v_dExercisePrice, v_dTaxRate, v_dTaxDividendRate, v_dTEDividendRate, v_iRoundDecPoint, v_iRoundOpt, v_iTBasis, v_bManualCal, v_dDividendOtherFeeRate)
         ' For the SM, SB, SL, SR and SO corporate codes in automatic mode, a ratio of zero is
         ' rejected before anything is written. With manual calculation the ratio is not checked,
         ' so 0 is accepted.
         If CorpCheck(v_sTrnCode) = True Then
            If (v_sTrnCode = "SM" Or v_sTrnCode = "SB" Or v_sTrnCode = "SL" Or v_sTrnCode = "SR" Or v_sTrnCode = "SO") Then
               If v_bManualCal = False Then
                  If VardCalRatio = 0 Then
                     Throw New Exception("Unable to Save,  Ratio Must not be 0")
                  End If
               End If
            End If
         End If

         ' Both legs of an SO or SM event are written inside one scope. Either all of them commit
         ' at ts.Complete, or none do.
         If v_sTrnCode = "SO" Or v_sTrnCode = "SM" Then
            Using ts As TransactionScope = New TransactionScope()
               If v_bManualCal = True Then
                  ' The Like pattern makes this a prefix test. An SM code, or an SO whose event id
                  ' does not start with LIV, falls through to the source-leg branch.
                  If v_sEvtDecID Like "LIV*" And v_sTrnCode = "SO" Then
                     ' False marks this row as the entitlement leg. For SM it makes
                     ' EqtAssignTrnValue book the row under the entitlement stock code.
                     VarbSourceStock = False
                     Dim v_sTrnGrpID As String = ""
                     EqtTrn = New ClassEqtTransaction
                     EqtMst = New ClassMaster
                     ' A fresh ClassEqtTransaction, ClassMaster and pair of rows are created for
                     ' every leg, so no values carry over from an earlier row.
                     drTran = EqtTrn.InitTranDR(dmCTran)
                     drEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)
                     EqtAssignTrnValue(v_sStockCode, v_sFundCode, v_sEntStockCode, v_dtTradeDate, v_sTrnCode, v_sCounterPartyCode, _
                        v_dTrnExchangeRate, v_dTrnUnitFaceValue, v_dSCNetProceed, v_dSCBrokerageFee, _
                        v_dSCClearingFee, v_dSCStampDuty, v_OtherFee, v_GSTRevCharge, v_sCustodianCode, _
                        v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, _
                        v_dtDealerKeyInDate, v_sDealerKeyInBy, v_bManAccDate, v_dtAccDate, v_sEvtDecID, v_dtMaturityDate, v_bManualCal, _
                        v_dWSPrice, v_dWSProfit, v_dWSSettledValue _
                        , v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, drTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr)
                     ' CalTran derives the transaction's cost and income figures from the assigned
                     ' values and fills the holding-history row used next.
                     CalTran(drTran, drEmstHst, dmCEmstHst, v_bDSCApplied, , v_bManualCal, v_iByGrossProceed)

                     GetBoBizDate(GetCloseCycle(drTran.qFundCode, drTran.qStockCode), 0)
                     ' The cumulative figures are the history row's value plus this transaction's
                     ' value. For example, 1,000 units on the history row and a 200-unit
                     ' transaction give CummFV 1,200. CummCost is built the same way.
                     drTran.CummFV = drEmstHst.UnitFaceValue + drTran.UnitFaceValue
                     drTran.CummCost = drEmstHst.CostSC + drTran.CostSC

                     ' UpdateEqtTransaction receives no group id in this branch. CommitTran then
                     ' writes the transaction table.
                     EqtTrn.UpdateEqtTransaction(dmCTran, drTran, , v_sSettleCurr)
                     EqtTrn.CommitTran(dmCTran)
                     ' The broker holding is filled only for corporate codes. It takes the units,
                     ' accounting date and event id as they stand after the save above.
                     If CorpCheck(drTran.qTrnCode) = True Then
                        ClassRadarStock.AutoPopulateUnit_BrokerHolding(drTran.qFundCode, drTran.qStockCode, drTran.UnitFaceValue, drTran.AccDate, drTran.qEventTrxID)
                     End If
                     v_sTrnGrpID = drTran.qEventTrxID
                  Else
                     ' True makes this the source leg. For SM, EqtAssignTrnValue then books the
                     ' row under v_sStockCode while the source master stays the entitlement stock.
                     VarbSourceStock = True

                     EqtTrn = New ClassEqtTransaction
                     EqtMst = New ClassMaster
                     drTran = EqtTrn.InitTranDR(dmCTran)
                     drEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)
                     EqtAssignTrnValue(v_sStockCode, v_sFundCode, v_sEntStockCode, v_dtTradeDate, v_sTrnCode, v_sCounterPartyCode, _
                        v_dTrnExchangeRate, v_dTrnUnitFaceValue, v_dSCNetProceed, v_dSCBrokerageFee, _
                        v_dSCClearingFee, v_dSCStampDuty, v_OtherFee, v_GSTRevCharge, v_sCustodianCode, _
                        v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, _
                        v_dtDealerKeyInDate, v_sDealerKeyInBy, v_bManAccDate, v_dtAccDate, v_sEvtDecID, v_dtMaturityDate, v_bManualCal, _
                         v_dWSPrice, v_dWSProfit, v_dWSSettledValue _
                        , v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, drTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr)
                     CalTran(drTran, drEmstHst, dmCEmstHst, v_bDSCApplied, , v_bManualCal, v_iByGrossProceed)
                     GetBoBizDate(GetCloseCycle(drTran.qFundCode, drTran.qStockCode), 0)
                     ' When the source code differs from the entitlement code, it is stored in
                     ' SellParcelID. This ties the row to the stock it came from.
                     If v_sTrnCode = "SM" Or v_sTrnCode = "SR" Or v_sTrnCode = "SZ" Then 'Stock Merger / Reorganisation / Price Revision -Down
                        If v_sSourceCode <> v_sEntStockCode Then
                           drTran.SellParcelID = v_sSourceCode
                        End If
                     End If
                     drTran.CummFV = drEmstHst.UnitFaceValue + drTran.UnitFaceValue
                     drTran.CummCost = drEmstHst.CostSC + drTran.CostSC
                     EqtTrn.UpdateEqtTransaction(dmCTran, drTran, , v_sSettleCurr)
                     EqtTrn.CommitTran(dmCTran)
                     If CorpCheck(drTran.qTrnCode) = True Then
                        ClassRadarStock.AutoPopulateUnit_BrokerHolding(drTran.qFundCode, drTran.qStockCode, drTran.UnitFaceValue, drTran.AccDate, drTran.qEventTrxID)
                     End If
                  End If

               Else

                  ' Automatic mode: the source leg is saved first. Its event id is then used to
                  ' link the entitlement leg saved below.
                  VarbSourceStock = True
                  Dim v_sTrnGrpID As String = ""

                  EqtTrn = New ClassEqtTransaction
                  EqtMst = New ClassMaster
                  drTran = EqtTrn.InitTranDR(dmCTran)
                  drEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)
                  EqtAssignTrnValue(v_sStockCode, v_sFundCode, v_sEntStockCode, v_dtTradeDate, v_sTrnCode, v_sCounterPartyCode, _
                     v_dTrnExchangeRate, v_dTrnUnitFaceValue, v_dSCNetProceed, v_dSCBrokerageFee, _
                     v_dSCClearingFee, v_dSCStampDuty, v_OtherFee, v_GSTRevCharge, v_sCustodianCode, _
                     v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, _
                     v_dtDealerKeyInDate, v_sDealerKeyInBy, v_bManAccDate, v_dtAccDate, v_sEvtDecID, v_dtMaturityDate, v_bManualCal, _
                     v_dWSPrice, v_dWSProfit, v_dWSSettledValue _
                     , v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, drTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr)
                  CalTran(drTran, drEmstHst, dmCEmstHst, v_bDSCApplied, , v_bManualCal, v_iByGrossProceed)

                  GetBoBizDate(GetCloseCycle(drTran.qFundCode, drTran.qStockCode), 0)
                  drTran.CummFV = drEmstHst.UnitFaceValue + drTran.UnitFaceValue
                  drTran.CummCost = drEmstHst.CostSC + drTran.CostSC

                  EqtTrn.UpdateEqtTransaction(dmCTran, drTran, , v_sSettleCurr)
                  EqtTrn.CommitTran(dmCTran)
                  ' The group id is taken from the first leg's saved event id. It is only read
                  ' after UpdateEqtTransaction and CommitTran have run for that leg.
                  v_sTrnGrpID = drTran.qEventTrxID
                  ' From here on the same inputs build the entitlement leg, because
                  ' VarbSourceStock is now False.
                  VarbSourceStock = False

                  ' The first leg's row is already committed, so new helper objects and rows are
                  ' needed. Reusing them would write over the saved leg.
                  EqtTrn = New ClassEqtTransaction
                  EqtMst = New ClassMaster
                  drTran = EqtTrn.InitTranDR(dmCTran)
                  drEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)
                  EqtAssignTrnValue(v_sStockCode, v_sFundCode, v_sEntStockCode, v_dtTradeDate, v_sTrnCode, v_sCounterPartyCode, _
                     v_dTrnExchangeRate, v_dTrnUnitFaceValue, v_dSCNetProceed, v_dSCBrokerageFee, _
                     v_dSCClearingFee, v_dSCStampDuty, v_OtherFee, v_GSTRevCharge, v_sCustodianCode, _
                     v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, _
                     v_dtDealerKeyInDate, v_sDealerKeyInBy, v_bManAccDate, v_dtAccDate, v_sEvtDecID, v_dtMaturityDate, v_bManualCal, _
                     v_dWSPrice, v_dWSProfit, v_dWSSettledValue _
                     , v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, drTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr)
                  CalTran(drTran, drEmstHst, dmCEmstHst, v_bDSCApplied, , v_bManualCal, v_iByGrossProceed)

                  ' The same source-code link as the manual branch is applied to the entitlement
                  ' leg.
                  If v_sTrnCode = "SM" Or v_sTrnCode = "SR" Or v_sTrnCode = "SZ" Then 'Stock Merger / Reorganisation / Price Revision -Down
                     If v_sSourceCode <> v_sEntStockCode Then
                        drTran.SellParcelID = v_sSourceCode
                     End If
                  End If

                  ' The second leg's group id is the first leg's event id with C appended. For
                  ' example, a first-leg id E1 gives E1C, which ties the pair together.
                  v_sTrnGrpID &= "C"
                  drTran.CummFV = drEmstHst.UnitFaceValue + drTran.UnitFaceValue
                  drTran.CummCost = drEmstHst.CostSC + drTran.CostSC
                  EqtTrn.UpdateEqtTransaction(dmCTran, drTran, v_sTrnGrpID, v_sSettleCurr)
                  EqtTrn.CommitTran(dmCTran)
                  ' In automatic mode only this second leg fills the broker holding. The first leg
                  ' above does not.
                  If CorpCheck(drTran.qTrnCode) = True Then ClassRadarStock.AutoPopulateUnit_BrokerHolding(drTran.qFundCode, drTran.qStockCode, drTran.UnitFaceValue, drTran.AccDate, drTran.qEventTrxID)

               End If
               ' Reached only when every leg has saved without an exception. Leaving the Using
               ' block without it rolls back all legs.
               ts.Complete()
            End Using
         Else

            ' For all other codes the row is built and calculated outside any transaction scope.
            ' Only the saving steps further down run inside one.
            EqtTrn = New ClassEqtTransaction
            EqtMst = New ClassMaster
            drTran = EqtTrn.InitTranDR(dmCTran)
            drEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)

            ' For SR the entitlement security is created before EqtAssignTrnValue, which reads
            ' that stock's currency. The code, name and description come from the fields
            ' AssignCorpEvtVar just set.
            If v_sTrnCode = "SR" Then

               CreateEqtSecurity(VarsEntStockCode, VarsEntStockCode, VarsEntStockName, VarsEntStockDesc, v_sEvtDecID, v_dtMaturityDate)

            End If
            ' True is passed as the manual accounting-date flag. On this path AccDate is therefore
            ' v_dtAccDate and never the computed business date.
            EqtAssignTrnValue(v_sStockCode, v_sFundCode, v_sEntStockCode, v_dtTradeDate, v_sTrnCode, v_sCounterPartyCode, _
               v_dTrnExchangeRate, v_dTrnUnitFaceValue, v_dSCNetProceed, v_dSCBrokerageFee, _
               v_dSCClearingFee, v_dSCStampDuty, v_OtherFee, v_GSTRevCharge, v_sCustodianCode, _
               v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, _
               v_dtDealerKeyInDate, v_sDealerKeyInBy, True, v_dtAccDate, v_sEvtDecID, v_dtMaturityDate, v_bManualCal, _
                v_dWSPrice, v_dWSProfit, v_dWSSettledValue _
                , v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, drTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr)
            ' CalTran runs on the original trade date. For SD, the trade date is replaced by the
            ' reinvestment date only afterwards.
            CalTran(drTran, drEmstHst, dmCEmstHst, v_bDSCApplied, , v_bManualCal, v_iByGrossProceed)

            GetBoBizDate(GetCloseCycle(drTran.qFundCode, drTran.qStockCode), 0)

            Using ts As TransactionScope = New TransactionScope()

               ' SI transactions keep CummFV and CummCost as CalTran left them. All other codes
               ' get history plus transaction.
               If drTran.qTrnCode <> "SI" Then
                  drTran.CummFV = drEmstHst.UnitFaceValue + drTran.UnitFaceValue
                  drTran.CummCost = drEmstHst.CostSC + drTran.CostSC
               End If

               ' For SD the trade date becomes the reinvestment date, and the voucher is created
               ' again for that new date. The maturity date is set to a fixed far-future date.
               If drTran.qTrnCode = "SD" Then
                  drTran.TradeDate = v_dtReinvestDate
                  drTran.qVoucherID = CreateVouTran(drTran.qStockCode, drTran.TradeDate)
                  drTran.MaturityDate = CDate("1-JAN-3000")
               End If

               If v_sTrnCode = "SM" Or v_sTrnCode = "SR" Or v_sTrnCode = "SZ" Then 'Stock Merger / Reorganisation / Price Revision -Down
                  If v_sSourceCode <> v_sEntStockCode Then
                     drTran.SellParcelID = v_sSourceCode
                  End If
               End If

               ' For SJ and SK, the currency passed to UpdateEqtTransaction is the fund's
               ' currency. drTran.SettCurrency keeps the value EqtAssignTrnValue set.
               If v_sTrnCode = "SJ" Or v_sTrnCode = "SK" Then
                  ''match bank account settle currency
                  v_sSettleCurr = GetFundCurrency(v_sFundCode)
               End If

               ' v_sTrnID serves as the group id. EqtDeal passes the front-office row's qStkTrnID,
               ' or an empty string when no front-office row was written.
               EqtTrn.UpdateEqtTransaction(dmCTran, drTran, v_sTrnID, v_sSettleCurr)
               EqtTrn.CommitTran(dmCTran)
               ' Broker holding is filled for corporate codes, SJ and SK, except an SZ with zero
               ' units. For example, an SZ with 0 units is skipped, while one with 50 units is
               ' handled if CorpCheck accepts SZ.
               If (CorpCheck(drTran.qTrnCode) = True Or v_sTrnCode = "SJ" Or v_sTrnCode = "SK") AndAlso Not (v_sTrnCode = "SZ" And drTran.UnitFaceValue = 0) Then
                  ClassRadarStock.AutoPopulateUnit_BrokerHolding(drTran.qFundCode, drTran.qStockCode, drTran.UnitFaceValue, drTran.AccDate, drTran.qEventTrxID)
               End If

               ts.Complete()
            End Using
         End If

         'Price Revision  -  Stock Revision Put
         RollEQT(v_dtAccDate, v_sFundCode, IIf(v_sTrnCode = "SR", v_sEntStockCode, v_sStockCode), "", True, IIf(v_dtAccDate = GetBoBizDate(VariCloseCycle, 0), True, False), -1)


      Catch ex As Exception
         Throw ex

      End Try

   End Sub


   ''' <summary>
   ''' Copies the event parameters into fields read later by EqtAssignTrnValue, CalTran and the
   ''' preview methods. The two dividend rates are percentages divided by 100 in automatic mode and
   ''' kept as given when manual.
   ''' </summary>
   Private Sub AssignCorpEvtVar(ByVal v_dRatio As Decimal, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, _
    ByVal v_dTaxRate As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, _
    ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dDividendOtherFeeRate As Double)
      VardCalRatio = v_dRatio
      VarsEntStockCode = v_sEntStockCode
      VarsEntStockName = v_sEntStockName
      VarsEntStockDesc = v_sEntStockDesc
      VardExercisePrice = v_dExercisePrice
      VardTaxRate = v_dTaxRate
      ' Worked case: a taxable dividend rate of 5 becomes 0.05 in automatic mode and stays 5 when
      ' manual. A zero rate is stored as 0 in both modes.
      If Not v_dTaxDividendRate = 0 Then
         If Not v_bManualCal Then
            VardTaxDividendRate = v_dTaxDividendRate / 100

         Else
            VardTaxDividendRate = v_dTaxDividendRate
         End If
      Else
         VardTaxDividendRate = 0
      End If
      If Not v_dTEDividendRate = 0 Then
         If Not v_bManualCal Then
            VardTEDividendRate = v_dTEDividendRate / 100

         Else
            VardTEDividendRate = v_dTEDividendRate
         End If
      Else
         VardTEDividendRate = 0
      End If
      ' Unlike the two dividend rates, the other-fee rate is stored unscaled. GetAfterCorpEvtList
      ' divides it by 100 itself when it needs it.
      VardDividendOtherFeeRate = v_dDividendOtherFeeRate
      VariRoundDecPoint = v_iRoundDecPoint
      VariRoundOpt = v_iRoundOpt
      VariTBasis = v_iTBasis
   End Sub


   '''<Summary>
   '''Assigns the transaction values to the given position transaction row.
   '''</Summary>
   Public Sub EqtAssignTrnValue(ByVal v_sStockCode As String, ByVal v_sFundCode As String, _
                ByVal v_sEntStockCode As String, ByVal v_dtTradeDate As Date, _
                ByVal v_sTrnCode As String, ByVal v_sCounterPartyCode As String, ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, _
                ByVal v_dSCNetProceed As Double, ByVal v_dSCBrokerageFee As Double, _
                ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_OtherFee As Double, ByVal v_GSTRevCharge As Double, _
                ByVal v_sCustodianCode As String, _
                ByVal v_dSCCustodianFee As Double, ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, _
                ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, _
                ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, _
                ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, _
                ByVal v_bManualCal As Boolean, _
                 ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, _
                  ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double _
                , ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettCurr As String)

      ' Each branch sets the source master id (fund and stock joined by an asterisk), the source
      ' stock code, the stock the row is booked under, and the settlement currency. The currency
      ' must be set here because the payment-entity lookup below uses it.
      Select Case v_sTrnCode
         ' SR books the row under the entitlement stock while the source stays the portfolio
         ' stock.
         Case "SR"   'Stock Revision -Security 
            VarsSourceMasterID = v_sFundCode & "*" & v_sStockCode
            VarsSourceStockCode = v_sStockCode
            r_DRTran.qStockCode = v_sEntStockCode
            ' The entitlement's own currency is used when that security exists. Otherwise the
            ' source stock's currency is used.
            If CheckSecExist(r_DRTran.qStockCode) = True Then
               r_DRTran.SettCurrency = GetStockCurrency(r_DRTran.qStockCode) ''4 Mar 2016 Entitlement Not Exist
            Else
               r_DRTran.SettCurrency = GetStockCurrency(VarsSourceStockCode)
            End If
         ' For SM the source master is always the entitlement stock. Only the booked stock depends
         ' on the leg. For example, fund F1 with stock A and entitlement B gives source F1*B, and
         ' the row goes under A when VarbSourceStock is True and under B when it is False.
         Case "SM"    'Stock Merger - portfolio stock will be adjusted to entitlement stock
            If VarbSourceStock Then
               VarsSourceMasterID = v_sFundCode & "*" & v_sEntStockCode
               VarsSourceStockCode = v_sEntStockCode
               r_DRTran.qStockCode = v_sStockCode
            Else
               VarsSourceMasterID = v_sFundCode & "*" & v_sEntStockCode
               VarsSourceStockCode = v_sEntStockCode
               r_DRTran.qStockCode = v_sEntStockCode
            End If
            r_DRTran.SettCurrency = GetStockCurrency(r_DRTran.qStockCode)
         ' SD keeps the settlement currency it is given. The dividend rate is the unit count when
         ' the event id starts with DSC, 1 when the reinvestment price is zero, and otherwise
         ' price divided by reinvestment price. For example, 0.10 / 2.00 gives 0.05.
         Case "SD"
            varLive = v_sEvtDecID
            VarsSourceMasterID = v_sFundCode & "*" & v_sStockCode
            VarsSourceStockCode = v_sStockCode
            r_DRTran.qStockCode = v_sStockCode
            r_DRTran.SettCurrency = v_sSettCurr
            varReinvestPrice = v_dReinvestPrice
            If varLive Like "DSC*" Then
               varDividendRate = v_dTrnUnitFaceValue
            ElseIf v_dReinvestPrice = 0 Then
               varDividendRate = 1
            Else
               varDividendRate = v_dTranPrice / v_dReinvestPrice
            End If
         ' SI books under the given stock and keeps the settlement currency passed in, without a
         ' lookup.
         Case "SI"
            r_DRTran.SettCurrency = v_sSettCurr
            VarsSourceMasterID = v_sFundCode & "*" & v_sStockCode
            VarsSourceStockCode = v_sStockCode
            r_DRTran.qStockCode = v_sStockCode
         Case Else
            ' An SP purchase in a fund whose EQTProcess setting is 0 gets a new event id. Its
            ' master id is built from that id instead of the stock code, so each such purchase has
            ' its own master.
            If v_sTrnCode = "SP" And (CInt(GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode)) = 0) Then
               r_DRTran.qEventTrxID = RiskkRunNo(g_CompanyID, "EQT")
               VarsSourceMasterID = v_sFundCode & "*" & r_DRTran.qEventTrxID
            Else
               VarsSourceMasterID = v_sFundCode & "*" & v_sStockCode
            End If

            VarsSourceStockCode = v_sStockCode
            r_DRTran.qStockCode = v_sStockCode
            r_DRTran.SettCurrency = GetStockCurrency(r_DRTran.qStockCode)
      End Select
      r_DRTran.qTrnCode = v_sTrnCode
      r_DRTran.qFundCode = v_sFundCode
      r_DRTran.qCPCode = v_sCounterPartyCode
      ' The bank account is always the fixed code DF here.
      r_DRTran.qBankAccNo = "DF"
      ' The CDS account depends on the fund and counterparty just assigned. The payment entity
      ' depends on the fund and the settlement currency chosen above.
      r_DRTran.qCDSAcc = GetCDSAcc(r_DRTran.qFundCode, r_DRTran.qCPCode)
      r_DRTran.PaymentEntity = EqtTrn.GetPaymentEnt(r_DRTran.qFundCode, r_DRTran.SettCurrency)
      ' The same SP test is repeated so that qMasterID agrees with VarsSourceMasterID. Otherwise
      ' it is fund*stock, for example F1*S1.
      If v_sTrnCode = "SP" And (CInt(GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode)) = 0) Then
         r_DRTran.qMasterID = r_DRTran.qFundCode & "*" & r_DRTran.qEventTrxID
      Else
         r_DRTran.qMasterID = r_DRTran.qFundCode & "*" & r_DRTran.qStockCode
      End If
      r_DRTran.ExchgRateSF = v_dTrnExchangeRate
      r_DRTran.UnitFaceValue = v_dTrnUnitFaceValue
      ' For SD, net proceeds are units times reinvestment price, and v_dSCNetProceed is ignored.
      ' For example, 1,000 units at 2.50 give 2,500.
      If v_sTrnCode = "SD" Then
         r_DRTran.SCNetProceed = (v_dTrnUnitFaceValue * v_dReinvestPrice)
      Else
         r_DRTran.SCNetProceed = v_dSCNetProceed
      End If


      r_DRTran.BrokerageFee = v_dSCBrokerageFee
      r_DRTran.ClearingFee = v_dSCClearingFee
      r_DRTran.StampDuty = v_dSCStampDuty
      r_DRTran.OtherFee = v_OtherFee
      r_DRTran.VAT = v_dVAT
      r_DRTran.VATF = v_dVATF
      r_DRTran.SalesTax = v_dSalesTax
      r_DRTran.TransactionLevy = v_dTransactionLevy
      r_DRTran.GSTRevCharge = v_GSTRevCharge
      r_DRTran.CustodianCode = v_sCustodianCode
      ' A custodian fee of zero means the fee is looked up from the custodian settings for this
      ' stock, fund and custodian.
      If v_dSCCustodianFee = 0 Then
         r_DRTran.CustodianFeeCC = GetCustodianFee(r_DRTran.qStockCode, r_DRTran.qFundCode, r_DRTran.CustodianCode, v_sTrnCode)
      Else
         r_DRTran.CustodianFeeCC = v_dSCCustodianFee

      End If

      If v_dTrnExchangeRate = 0 Then
         v_dTrnExchangeRate = 1
      End If
      r_DRTran.MarriedDeal = v_sMarriedDeal
      ' SI's price is the manual price or the sum of the two dividend rates. In automatic mode
      ' those rates are already divided by 100, so 5 and 2 give 0.07. TradeDate is assigned again
      ' below for every code.
      If r_DRTran.qTrnCode = "SI" Then
         r_DRTran.TradeDate = v_dtTradeDate
         If v_bManualCal = True Then
            r_DRTran.TranPrice = v_dTranPrice
         Else
            r_DRTran.TranPrice = VardTaxDividendRate + VardTEDividendRate
         End If
         r_DRTran.MaturityDate = v_dtReinvestDate
      ElseIf r_DRTran.qTrnCode = "SD" Then
         ' SD is priced at the reinvestment price, matching the net proceeds computed above.
         r_DRTran.TranPrice = v_dReinvestPrice
         r_DRTran.MaturityDate = v_dtMaturityDate
      Else
         r_DRTran.TranPrice = v_dTranPrice
         r_DRTran.MaturityDate = v_dtMaturityDate
      End If

      r_DRTran.TradeDate = v_dtTradeDate
      r_DRTran.PayDate = v_dtSettlementDate
      ' The voucher is created from the booked stock and trade date. Both must be set before this
      ' line.
      r_DRTran.qVoucherID = CreateVouTran(r_DRTran.qStockCode, r_DRTran.TradeDate)
      r_DRTran.fTranRefPrice = 0
      r_DRTran.WSPrice = v_dWSPrice
      r_DRTran.WSProfit = v_dWSProfit
      r_DRTran.WSSettledValue = v_dWSSettledValue

      r_DRTran.Remarks = v_sRemarks
      r_DRTran.DealerKeyInDate = v_dtDealerKeyInDate
      r_DRTran.DealerKeyInBy = v_sDealerKeyInBy
      ' Without a manual accounting date, the current business date for the fund and stock close
      ' cycle is used. ValueDate always follows AccDate.
      If v_bManAccDate Then
         r_DRTran.AccDate = v_dtAccDate
      Else
         r_DRTran.AccDate = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)
      End If
      r_DRTran.ValueDate = r_DRTran.AccDate
      r_DRTran.PurchaseDate = r_DRTran.TradeDate
      ' CapProcDate and ProcessDate both take the same system time value.
      r_DRTran.CapProcDate = G_dtSysNow
      r_DRTran.ProcessDate = r_DRTran.CapProcDate
      r_DRTran.qEvtDeclareID = v_sEvtDecID

      r_DRTran.ParcelID = ""
      ' The investment type lookup needs AccDate and qMasterID, so it must stay after both are
      ' assigned.
      r_DRTran.qInvType = GetTranInvType(r_DRTran.qFundCode, r_DRTran.qStockCode, "EQT", r_DRTran.AccDate, r_DRTran.qMasterID)

   End Sub

   ''' <summary>
   ''' Returns the stock code to use when reversing an event. SR gives the entitlement code, SM
   ''' gives the source stock when the flag is True and the entitlement otherwise, and every other
   ''' code gives v_sStockCode. The parameter has the same name as the VarbSourceStock field and
   ''' hides it inside this function.
   ''' </summary>
   Public Function GetEntStockCode(ByVal v_sTrnCode As String, ByVal VarbSourceStock As Boolean, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String) As String
      ''====================================================================================================
      '' * Purpose         : Assign variable for Reversal of corporate event   
      ''====================================================================================================
      Select Case v_sTrnCode
         Case "SR"   'Stock Revision -Security 
            GetEntStockCode = v_sEntStockCode
         Case "SM"   'Stock Merger  
            If VarbSourceStock Then
               GetEntStockCode = v_sStockCode
            Else
               GetEntStockCode = v_sEntStockCode
            End If
         Case Else
            GetEntStockCode = v_sStockCode
      End Select
   End Function

   ''' <summary>
   ''' Returns the fee from the first row found for fund, stock and custodian. SS and US take the CC
   ''' column and other codes the SC column. No row gives 0.
   ''' </summary>
   Private Function GetCustodianFee(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_sCustodianCode As String, Optional ByVal v_sTrnCode As String = "") As Double
      Dim m_DTMstrHst As New dsSDFCP.paaDORDAVIOCustodianSdfSelectCustodianFeeSCDataTable
      Dim Tadp As New dsSDFCPTableAdapters.paaDORDAVIOCustodianSdfSelectCustodianFeeSCTableAdapter

      Tadp.Connection = GetConnection()

      m_DTMstrHst = Tadp.GetData(v_sFundCode, v_sStockCode, v_sCustodianCode)
      If m_DTMstrHst.Rows.Count > 0 Then
         If v_sTrnCode = "SS" Or v_sTrnCode = "US" Then
            GetCustodianFee = m_DTMstrHst(0).CustodianFeeCC
         Else
            GetCustodianFee = m_DTMstrHst(0).CustodianFeeSC
         End If
      Else
         GetCustodianFee = 0
      End If
   End Function

   ''' <summary>
   ''' Builds an in-memory table with one row per fund holding the relevant stock on the holding
   ''' date, two rows per fund for SO and SM. It reruns the event through EqtAssignTrnValue and
   ''' CalTran with zero fees. Nothing here calls UpdateEqtTransaction or CommitTran.
   ''' </summary>
   Function GetAfterCorpEvtList(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String, ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, _
                        ByVal v_dRatio As Decimal, ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer, ByVal v_bLiveMode As Boolean, ByVal v_dDividendOtherFeeRate As Double _
                         , ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer) As DataTable

      ' Prev* columns hold the position before the event, worked out as total minus transaction.
      ' FreezeChecker always starts as False.
      Dim dTEqtHldDT As New DataTable("AfterCorpEventTable")
      Dim dtColAcc As DataColumn = New DataColumn("qFundCode", GetType(String)) 'v_sFundCode
      Dim drTable As DataRow
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("qStockCode", GetType(String)) 'v_sStockCode
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TranUFV", GetType(Double))   'Transaction Unit Face value
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("Holding", GetType(Double))   'Total unit holding
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TranCostSC", GetType(Double))   'Transation cost sc
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("CostSC", GetType(Double))   'Total cost sc
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("CostFC", GetType(Double))   'Total Cost fc
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TaxAProceed", GetType(Double)) 'Taxable Proceeds
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TaxExProceed", GetType(Double))  'Tax exempt proceeds
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("GrossProceed", GetType(Double))  ' gross proceeds
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("OthCharges", GetType(Double))  'Other Charges + Amortisation / Accretion
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("Tax", GetType(Double)) ' Tax
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("NetProceed", GetType(Double)) 'net proceed
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("ExRate", GetType(Double)) 'ex rate
      dTEqtHldDT.Columns.Add(dtColAcc)

      dtColAcc = New DataColumn("PrevUFV", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("PrevCostSC", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("PrevCostFC", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)

      dtColAcc = New DataColumn("IncomePur", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("FreezeChecker", GetType(Boolean))
      dTEqtHldDT.Columns.Add(dtColAcc)


      ' This replaces the EqtTrn and EqtMst fields, so any object a caller left in them is
      ' discarded.
      EqtTrn = New ClassEqtTransaction
      EqtMst = New ClassMaster

      Dim drCTran As DsProGenBo.BoDORDAVIOPositionTrnRow
      Dim drCEmstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
      Dim dmCTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
      Dim dmCEmstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

      Dim VarbDSCApplied As Boolean
      Dim varaFundRD As New Global.RiskkSvc.DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectCurCorpTableAdapter
      Dim varmBoDORDAVIOInvEventTrn As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectCurCorpDataTable
      ''SD fix
      Dim v_sTrnCodeConst As String
      Dim v_sStockCodeConst As String
      Dim v_sEntStkCodeConst As String
      Dim v_dtExDateConst As Date
      Dim v_bT1 As Boolean = False
      Dim v_DCapHoldings As Double
      Dim v_bLive As Boolean = False

      Dim varaTran As New Global.RiskkSvc.DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectCurCorpTableAdapter
      Dim varmTran As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectCurCorpDataTable
      ' 1 means the entitlement already has holders. Only the SR check below can set it to 0.
      Dim v_iTransMultiporposeExist As Integer = 1

      If v_iTBasis = 1 Then
         v_bT1 = True
      End If
      v_sStockCodeConst = v_sStockCode
      v_sTrnCodeConst = v_sTrnCode
      v_sEntStkCodeConst = v_sEntStokCode
      v_dtExDateConst = v_dtExDate
      ' The entitlement code is passed as code, name and description alike. Manual is False, so
      ' the dividend rates are divided by 100.
      AssignCorpEvtVar(v_dRatio, v_sEntStkCodeConst, v_sEntStkCodeConst, v_sEntStkCodeConst, v_dExePrice, v_dTaxRate, v_dTaxableRate, v_dTaxExemptRate, v_iRoundDecPoint, v_iRoundOption, v_iTBasis, False, v_dDividendOtherFeeRate)
      Dim v_dtHoldDate As Date

      varaFundRD.Connection = GetConnection()

      ' With T+1 basis the holding date is the ex-date. Otherwise it is one working day earlier on
      ' the company country's calendar.
      If v_bT1 Then
         'T+1 Trade Basis
         v_dtHoldDate = v_dtExDate
      Else
         'T+2 Trade Basis
         v_dtHoldDate = WorkDay(v_dtExDate, -1, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID))
      End If

      Dim v_bLiveHolding As Boolean
      ' Holdings are read live when the holding date is on or after the current business date
      ' (cycle 0). Earlier dates use history.
      If v_dtHoldDate < GetBoBizDate(0, 0) Then  'yes
         v_bLiveHolding = False
      Else
         v_bLiveHolding = True
      End If

      If v_bLiveMode Then
         v_bLive = True
      Else
         v_bLive = False
      End If

      'Set Current Holding for multi purpose.
      If v_sTrnCodeConst = "SR" And v_sEntStkCodeConst <> "" Then
         ' For SR, checks whether any fund already holds the entitlement stock. Only the resulting
         ' flag is kept, because the table is fetched again just below.
         varmBoDORDAVIOInvEventTrn = varaFundRD.GetCurEqtCorp(v_bLiveHolding, DBDate(v_dtHoldDate), v_sEntStkCodeConst, " ")
         If varmBoDORDAVIOInvEventTrn.Rows.Count < 1 Then
            v_iTransMultiporposeExist = 0
         Else
            v_iTransMultiporposeExist = 1
         End If
      End If
      ' SO and SM list holders of the entitlement stock. Every other code lists holders of the
      ' source stock.
      If v_sTrnCodeConst = "SO" Or v_sTrnCodeConst = "SM" Then
         varmBoDORDAVIOInvEventTrn = varaFundRD.GetCurEqtCorp(v_bLiveHolding, DBDate(v_dtHoldDate), v_sEntStkCodeConst, " ")
      Else
         varmBoDORDAVIOInvEventTrn = varaFundRD.GetCurEqtCorp(v_bLiveHolding, DBDate(v_dtHoldDate), v_sStockCodeConst, " ")
      End If

      ' Each holding row yields one fund's preview. The fund code is the only value taken from the
      ' holding row.
      For varJ = 0 To varmBoDORDAVIOInvEventTrn.Rows.Count - 1

         ' The new rows go into the same data tables on every pass, so each fund's calculation
         ' starts from fresh rows.
         drCTran = EqtTrn.InitTranDR(dmCTran)

         drCEmstHst = EqtMst.InitMasterHstDR(dmCEmstHst)

         ' SO and SM add a source-leg row and then an entitlement-leg row for the fund. Both are
         ' built with counterparty N/A, zero amounts and the ex-date as trade and settlement date.
         If v_sTrnCodeConst = "SO" Or v_sTrnCodeConst = "SM" Then
            VarbSourceStock = True
            EqtAssignTrnValue(v_sStockCodeConst, varmBoDORDAVIOInvEventTrn(varJ).qFundCode, v_sEntStkCodeConst, v_dtExDateConst, v_sTrnCodeConst, "N/A", 0, 0, _
               0, 0, _
               0, 0, 0, 0, _
               "", 0, v_dtExDateConst, "NO", 0, "", v_dtExDateConst, "", v_bLive, _
               v_dtAccDate, "", v_dtExDateConst, False, 0, 0, 0 _
               , 0, 0, 0, 0, drCTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettCurr)
            CalTran(drCTran, drCEmstHst, dmCEmstHst, VarbDSCApplied, True, , v_iByGrossProceed)

            drTable = dTEqtHldDT.NewRow
            drTable("qFundCode") = drCTran.qFundCode
            drTable("qStockCode") = drCTran.qStockCode
            ' The source leg stores absolute units. The entitlement leg below keeps the sign
            ' CalTran produced.
            drTable("TranUFV") = Math.Abs(CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption)))
            drTable("Holding") = drCEmstHst.UnitFaceValue
            drTable("TranCostSC") = CDec(CurrencyRound(drCTran.CostSC, drCTran.SettCurrency))
            drTable("CostSC") = drCEmstHst.CostSC
            drTable("CostFC") = drCEmstHst.CostFC
            drTable("TaxAProceed") = 0
            drTable("TaxExProceed") = 0
            drTable("GrossProceed") = 0
            drTable("OthCharges") = 0
            drTable("Tax") = 0
            drTable("NetProceed") = 0
            drTable("ExRate") = drCTran.ExchgRateSF
            ' Previous figures are totals minus the transaction. For example, holding 1,200 with
            ' 200 transacted gives PrevUFV 1,000. CostFC 5,000 with TranCostSC 800 at rate 4 gives
            ' PrevCostFC 4,800. A rate of zero makes the decimal division throw.
            drTable("PrevUFV") = CDec(drTable("Holding")) - CDec(drTable("TranUFV"))
            drTable("PrevCostSC") = CDec(drTable("CostSC")) - CDec(drTable("TranCostSC"))
            drTable("PrevCostFC") = CDec(drTable("CostFC")) - (CDec(drTable("TranCostSC")) / CDec(drTable("ExRate")))
            drTable("IncomePur") = 0
            drTable("FreezeChecker") = TriState.False
            dTEqtHldDT.Rows.Add(drTable)

            VarbSourceStock = False
            EqtAssignTrnValue(v_sStockCodeConst, varmBoDORDAVIOInvEventTrn(varJ).qFundCode, v_sEntStkCodeConst, v_dtExDateConst, v_sTrnCodeConst, "N/A", 0, 0, _
               0, 0, _
               0, 0, 0, 0, _
               "", 0, v_dtExDateConst, "NO", 0, "", v_dtExDateConst, "", v_bLive, _
               v_dtAccDate, "", v_dtExDateConst, False, 0, 0, 0 _
                , 0, 0, 0, 0, drCTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettCurr)
            CalTran(drCTran, drCEmstHst, dmCEmstHst, VarbDSCApplied, True, , v_iByGrossProceed)

            drTable = dTEqtHldDT.NewRow
            drTable("qFundCode") = drCTran.qFundCode
            drTable("qStockCode") = drCTran.qStockCode
            drTable("TranUFV") = CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption))
            drTable("Holding") = drCEmstHst.UnitFaceValue
            drTable("TranCostSC") = CDec(CurrencyRound(drCTran.CostSC, drCTran.SettCurrency))
            drTable("CostSC") = drCEmstHst.CostSC
            drTable("CostFC") = drCEmstHst.CostFC
            drTable("TaxAProceed") = 0
            drTable("TaxExProceed") = 0
            drTable("GrossProceed") = 0
            drTable("OthCharges") = 0
            drTable("Tax") = 0
            drTable("NetProceed") = 0
            drTable("ExRate") = drCTran.ExchgRateSF
            drTable("PrevUFV") = CDec(drTable("Holding")) - CDec(drTable("TranUFV"))
            drTable("PrevCostSC") = CDec(drTable("CostSC")) - CDec(drTable("TranCostSC"))
            drTable("PrevCostFC") = CDec(drTable("CostFC")) - (CDec(drTable("TranCostSC")) / CDec(drTable("ExRate")))
            drTable("IncomePur") = 0
            drTable("FreezeChecker") = TriState.False
            dTEqtHldDT.Rows.Add(drTable)
         Else
            ' Every other code adds a single row per fund, with proceeds, tax and charges taken
            ' from CalTran's figures.
            EqtAssignTrnValue(v_sStockCodeConst, varmBoDORDAVIOInvEventTrn(varJ).qFundCode, v_sEntStkCodeConst, v_dtExDateConst, v_sTrnCodeConst, "N/A", 0, 0, _
               0, 0, _
               0, 0, 0, 0, _
               "", 0, v_dtExDateConst, "NO", 0, "", v_dtExDateConst, "", v_bLive, _
               v_dtAccDate, "", v_dtExDateConst, False, 0, 0, 0 _
                , 0, 0, 0, 0, drCTran, v_dReinvestPrice, v_dtReinvestDate, v_sSettCurr)
            CalTran(drCTran, drCEmstHst, dmCEmstHst, VarbDSCApplied, True, , v_iByGrossProceed)

            drTable = dTEqtHldDT.NewRow
            drTable("qFundCode") = drCTran.qFundCode
            drTable("qStockCode") = drCTran.qStockCode
            ' SD capitalised units are ((taxable% + exempt% − fee%) − taxable% × taxRate) /
            ' reinvestPrice × holding. For example, 10% taxable, 0 exempt, 0 fee, tax 0.25, price
            ' 2 and 1,000 held give (0.10 − 0.025) / 2 × 1,000 = 37.5 units costing 75. A zero
            ' price gives 0 units.
            If drCTran.qTrnCode = "SD" Then
               If v_dReinvestPrice <> 0 Then
                  v_DCapHoldings = ((v_dTaxableRate / 100) + (v_dTaxExemptRate / 100) - (v_dDividendOtherFeeRate / 100) - ((v_dTaxableRate / 100) * v_dTaxRate)) / v_dReinvestPrice * drCEmstHst.UnitFaceValue
               Else
                  v_DCapHoldings = 0
               End If
               drTable("TranUFV") = Math.Abs(CDec(CustomRound(CDec(v_DCapHoldings), v_iRoundDecPoint, v_iRoundOption)))
               drTable("TranCostSC") = CDec(CurrencyRound(CDec(v_DCapHoldings * v_dReinvestPrice), drCTran.SettCurrency))
               drTable("NetProceed") = CDec(CurrencyRound(CDec(v_DCapHoldings * v_dReinvestPrice), drCTran.SettCurrency))
               ' The reinvestment cost is added to CostFC, divided by the exchange rate unless
               ' that rate is exactly 1.
               If Not drCTran.ExchgRateSF = 1 Then
                  drTable("CostFC") = drCEmstHst.CostFC + CDec(CurrencyRound(CDec(v_DCapHoldings * v_dReinvestPrice / drCTran.ExchgRateSF), drCTran.SettCurrency))
               Else
                  drTable("CostFC") = drCEmstHst.CostFC + CDec(CurrencyRound(CDec(v_DCapHoldings * v_dReinvestPrice), drCTran.SettCurrency))
               End If
            Else
               ' SQ and SU keep signed unit figures. Every other code stores absolute units.
               If drCTran.qTrnCode = "SQ" Then
                  drTable("TranUFV") = CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption))
               ElseIf drCTran.qTrnCode = "SU" Then
                  drTable("TranUFV") = CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption))
               Else
                  drTable("TranUFV") = Math.Abs(CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption)))
               End If

               drTable("TranCostSC") = CDec(CurrencyRound(drCTran.CostSC, drCTran.SettCurrency))
               drTable("NetProceed") = CDec(CurrencyRound(drCTran.SCNetProceed, drCTran.SettCurrency))
               drTable("CostFC") = drCEmstHst.CostFC
            End If
            ' CalTran's income, gains and charges are negated and converted with the exchange
            ' rate. For example, TranIncome −100 at rate 4 gives TaxAProceed 400. Tax is converted
            ' without negation.
            drTable("TaxAProceed") = CDec(CurrencyRound(CDec(-drCTran.TranIncome * drCTran.ExchgRateSF), drCTran.SettCurrency))
            drTable("TaxExProceed") = CDec(CurrencyRound(CDec(-drCTran.TranGains * drCTran.ExchgRateSF), drCTran.SettCurrency))
            drTable("GrossProceed") = CDec(CurrencyRound(drCTran.SCGrossProceed, drCTran.SettCurrency))
            drTable("OthCharges") = CDec(CurrencyRound(CDec(-drCTran.TranAmortAccre * drCTran.ExchgRateSF), drCTran.SettCurrency))
            drTable("Tax") = CDec(CurrencyRound(CDec(drCTran.TranExpenses * drCTran.ExchgRateSF), drCTran.SettCurrency))
            drTable("ExRate") = drCTran.ExchgRateSF

            'C.03 Tran Value
            If v_iTransMultiporposeExist = 0 Then
               ' With no existing holders of the SR entitlement, the fund is treated as starting
               ' from zero. Holding and cost equal the transaction, and all previous figures are
               ' 0.
               drTable("PrevUFV") = 0
               drTable("PrevCostSC") = 0
               drTable("PrevCostFC") = 0
               drTable("Holding") = Math.Abs(CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption)))
               drTable("CostSC") = CDec(CurrencyRound(drCTran.CostSC, drCTran.SettCurrency))
               drTable("TranUFV") = Math.Abs(CDec(CustomRound(CDbl(drCTran.UnitFaceValue), v_iRoundDecPoint, v_iRoundOption)))
            Else
               ' For SD the holding and cost include the capitalised units and their cost. Other
               ' codes take the history row's totals as they are.
               If drCTran.qTrnCode = "SD" Then
                  drTable("Holding") = drCEmstHst.UnitFaceValue + Math.Abs(CDec(CustomRound(CDec(v_DCapHoldings), v_iRoundDecPoint, v_iRoundOption)))
                  drTable("CostSC") = drCEmstHst.CostSC + CDec(CurrencyRound(CDec(v_DCapHoldings * v_dReinvestPrice), drCTran.SettCurrency))
               Else
                  drTable("Holding") = drCEmstHst.UnitFaceValue
                  drTable("CostSC") = drCEmstHst.CostSC
               End If
               drTable("PrevUFV") = CDec(drTable("Holding")) - CDec(drTable("TranUFV"))
               drTable("PrevCostSC") = CDec(drTable("CostSC")) - CDec(drTable("TranCostSC"))
               drTable("PrevCostFC") = CDec(drTable("CostFC")) - (CDec(drTable("TranCostSC")) / drCTran.ExchgRateSF)
            End If
            ' Only SI fills IncomePur, from the transaction's buy capital. Every other code stores
            ' 0.
            If v_sTrnCodeConst = "SI" Then
               drTable("IncomePur") = CDec(CurrencyRound(drCTran.TranBuyCapital, drCTran.SettCurrency))
            Else
               drTable("IncomePur") = 0
            End If
            drTable("FreezeChecker") = TriState.False

            dTEqtHldDT.Rows.Add(drTable)
         End If
      Next
      Return dTEqtHldDT
   End Function

   ''' <summary>
   ''' Books a deal and reports the outcome through the return value, True when the scope completed,
   ''' with any exception text left in v_sErrMsg. A positive v_Delete with an event id first
   ''' reverses that event, and 1 stops there. 0 writes a front-office row when the accounting date
   ''' is today's business date, then posts through ExecuteEqtTran.
   ''' </summary>
   Public Function EqtDeal(ByVal v_Delete As Integer, _
            ByVal v_qTrnCode As String _
            , ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String _
            , ByVal v_qCPCode As String, ByVal v_CustodianCode As String _
            , ByVal v_UnitFaceValue As Double _
            , ByVal v_TranPrice As Double _
            , ByVal v_WSPrice As Double _
            , ByVal v_WSProfit As Double _
            , ByVal v_WSSettledValue As Double _
            , ByVal v_SCGrossProceed As Double _
            , ByVal v_SCNetProceed As Double _
            , ByVal v_MarriedDeal As String _
            , ByVal v_TradeDate As Date, ByVal v_PayDate As Date _
            , ByVal v_AccDate As Date _
            , ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double _
            , ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_VATF As Double, ByVal v_SalesTax As Double _
            , ByVal v_TransactionLevy As Double, ByVal v_GSTRevCharge As Double _
            , ByVal v_CustodianFeeCC As Double _
            , ByVal v_SettCurrency As String _
            , ByVal v_ExchgRateSF As Double _
            , ByVal v_Status As String _
            , ByRef v_sErrMsg As String _
            ) As Boolean


      Dim ts As TransactionScope
      Dim tso As TransactionScopeOption
      Dim EqtDeal_ret As Boolean = False


      ' Nothing for the scope option is the enumeration's zero value, Required, so the scope joins
      ' an ambient transaction if one exists. The timeout is five minutes.
      tso = Nothing
      Dim tst As New TimeSpan(0, 5, 0)
      ts = New TransactionScope(tso, tst)

      Using (ts)
         Try

            Dim vRoundDecPoint As Integer
            Dim vRoundOption As Integer

            Dim sTradeDate As Date

            ' The rounding settings come from the company settings and are passed on to
            ' ExecuteEqtTran.
            vRoundDecPoint = GetSetting(g_CompanyID, "RoundDecPoint")
            vRoundOption = GetSetting(g_CompanyID, "RoundOption")

            Dim EqtTran As New ClassEqtTransaction
            Dim vOrderGrpID1 As String
            vOrderGrpID1 = Nothing
            Dim vqOrderBreachID As String
            Dim vqcodetran As String
            Dim vqfundcode As String
            Dim vqstockcode As String

            Dim vTrnDate As Date = v_AccDate
            Dim vTrnGroup As String = ""
            Dim vEventGrp As String
            vEventGrp = v_qEventTrxID
            vqstockcode = v_qStockCode
            vqfundcode = v_qFundCode
            vqcodetran = v_qTrnCode
            ' sTradeDate holds the current business date for the close cycle, not the deal's trade
            ' date. It is used as the reversal date, the comparison date and the dealer key-in
            ' date.
            sTradeDate = GetBoBizDate(GetCloseCycle(vqfundcode, vqstockcode), 0)
            ' Reversal runs only when both an event id and a positive v_Delete are given. The new
            ' entries are then written in the same scope as the reversal.
            If Len(vEventGrp) > 0 And v_Delete > 0 Then

               Dim clsReverse As New ClassReverse
               ' Reverse transactions in new arrangement
               ' Reverse EQT 
               clsReverse.TranReverse(vEventGrp, vTrnDate, sTradeDate)

               ' With v_Delete equal to 1, only the reversal is kept. The jump skips posting and
               ' goes straight to completing the scope.
               If v_Delete = 1 Then
                  GoTo CommitTran
               End If

               ' After an SS reversal, that stock's positions are rolled again from the deal's
               ' trade date.
               If vqcodetran = "SS" Then
                  RollEQT(v_TradeDate, vqfundcode, vqstockcode, "", True, False, 0)
               End If

            End If

            ' A front-office row is written only for a new deal whose accounting date is the
            ' current business date. Any other case posts with an empty group id.
            If vTrnDate = sTradeDate And v_Delete = 0 Then

               '***************************************
               '** Insert EQT TRANSACTION RECORD **
               '***************************************
               Dim drEqtFo As DsProEqtFo.FoEqtPositionTrnRow
               drEqtFo = EqtTran.InitFOTranRow
               vqOrderBreachID = "N/A"

               ' LOADING DATA INTO TRANSACTION DATATABLE (Equity)
               If vOrderGrpID1 Is Nothing Then
                  ' vOrderGrpID1 is still Nothing at this point, so every call draws a new order
                  ' group number.
                  vOrderGrpID1 = RiskkRunNo(g_CompanyID, "SOG")
               End If
               With drEqtFo

                  .qOrderID = RiskkRunNo(g_CompanyID, "SOR")
                  .OrderGrpID = vOrderGrpID1
                  .qInstructionID = "N/A"
                  .qTrnCode = vqcodetran
                  .qFundCode = vqfundcode
                  .qStockCode = vqstockcode

                  '********** QUANTITY **********
                  .SettCurrency = v_SettCurrency
                  .OrderQty = v_UnitFaceValue
                  ' Market value and cost are stored with the opposite sign. For example, gross
                  ' proceeds of 10,000 give OrderMV −10,000. The allocation fields copy the order
                  ' fields.
                  .OrderMV = (-1 * v_SCGrossProceed)
                  .OrderCost = (-1 * v_SCNetProceed)
                  .OrderPrice = v_TranPrice
                  .AlloQty = .OrderQty
                  .AlloCost = .OrderCost
                  .AlloMv = .OrderMV
                  .AlloPrice = .OrderPrice
                  .WSPrice = CDec(v_WSPrice)
                  .WSProfit = v_WSProfit
                  .WSSettledValue = v_WSSettledValue
                  .GrossProceed = v_SCGrossProceed
                  .NetProceed = v_SCNetProceed
                  '********** OTHER MASTER DETAILS **********

                  .TradeDate = v_TradeDate
                  .ValueDate = .TradeDate
                  .CrossTrade = 0
                  .CDOrder = 0
                  'MARRIED DEAL
                  .MarriedDeal = v_MarriedDeal.ToUpper()
                  .MarriedBroRate = 0
                  .qCPCode = v_qCPCode
                  .ExchgRateSF = v_ExchgRateSF
                  .BrokerageFee = v_BrokerageFee
                  .ClearingFee = v_ClearingFee
                  .StampDuty = v_StampDuty
                  .OtherFee = v_OtherFee
                  .VAT = v_VAT
                  .VATF = v_VATF
                  .SalesTax = v_SalesTax
                  .TransactionLevy = v_TransactionLevy
                  .GSTRevCharge = v_GSTRevCharge
                  .CustodianCode = v_CustodianCode
                  .Remark = ""
                  .VWAP = ""
                  ' The FX pair is the settlement currency against itself at rate 1, so
                  ' FXNetProceed equals NetProceed.
                  .FXCurrency = .SettCurrency & "/" & .SettCurrency
                  .FXRate = 1
                  .FXNetProceed = .NetProceed
                  .Uploaded = "BT"
                  .OmgeoFlag = "M"
                  .SettleDate = v_PayDate
                  .qOrderBreachID = vqOrderBreachID
               End With
               ' The row is attached to its table before saving if it is still detached.
               ' UpdateFoEqtTrn then writes it, and qStkTrnID is read afterwards.
               If drEqtFo.RowState = DataRowState.Detached Then
                  drEqtFo.Table.Rows.Add(drEqtFo)
               End If
               EqtTran.UpdateFoEqtTrn(drEqtFo)

               ' The saved front-office transaction id becomes the group id passed to
               ' ExecuteEqtTran.
               If CStr(drEqtFo.qStkTrnID) <> Nothing Or CStr(drEqtFo.qStkTrnID) <> "" Then
                  vTrnGroup = drEqtFo.qStkTrnID
               End If

            End If

            ' Posts the deal with ratio 1, which passes the zero-ratio check, and with no
            ' entitlement, event or reinvestment data. The dealer is the caller's service
            ' identity. The settlement currency is passed as an empty string, so v_SettCurrency
            ' only reaches the front-office row.
            ExecuteEqtTran(vTrnGroup, vqcodetran, vqfundcode, vqstockcode, v_TradeDate _
                , v_ExchgRateSF, CDec(v_UnitFaceValue), CDec(v_SCNetProceed), v_qCPCode _
                , CDec(v_BrokerageFee), CDec(v_ClearingFee), CDec(v_StampDuty), CDec(v_OtherFee), CDec(v_GSTRevCharge), v_CustodianCode _
                , CDec(v_CustodianFeeCC), v_PayDate _
                , v_MarriedDeal, v_TranPrice, "", sTradeDate, ServiceSecurityContext.Current.PrimaryIdentity.Name _
                , False, vTrnDate, 1 _
                , "", "", "", 0, 0, 0 _
                , 0, "", g_dtDefaultDate _
                , vRoundDecPoint, vRoundOption _
                , 0, False, CDec(v_WSPrice), CDec(v_WSProfit), CDec(v_WSSettledValue), CDec(v_VAT), CDec(v_VATF), CDec(v_SalesTax) _
                , CDec(v_TransactionLevy), 0, 0, g_dtDefaultDate, "", 0, "")

' Reached both by the jump after a delete-only reversal and after normal posting. Completing the
' scope here commits everything done above.
CommitTran:
            ts.Complete()

            EqtDeal_ret = True

         Catch ex As Exception
            ' Any exception is turned into a False return with its message. The scope is disposed
            ' without Complete, so its work is rolled back.
            ts.Dispose()
            v_sErrMsg = ex.Message
         End Try

      End Using


      Return EqtDeal_ret


   End Function

   ''' <summary>
   ''' Returns the country of the first exchange record matching the code, or an empty string when
   ''' there is none.
   ''' </summary>
   Private Shared Function GetExchangeCountry(ByVal v_strExchange As String) As String
      Dim dmBoDORDAVIOExchangeSdf As New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
      Dim tdaBoDORDAVIOExchangeSdf As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter

      tdaBoDORDAVIOExchangeSdf.Connection = GetConnection()
      dmBoDORDAVIOExchangeSdf = tdaBoDORDAVIOExchangeSdf.GetDataByExchgCode(v_strExchange)
      If dmBoDORDAVIOExchangeSdf.Rows.Count > 0 Then

         GetExchangeCountry = dmBoDORDAVIOExchangeSdf(0).qCountryID
      Else
         GetExchangeCountry = ""
      End If

   End Function

   ''' <summary>
   ''' Maps a breach flag and breach type to an upload status. With a breach, M and BO give BB.
   ''' Without one, M gives OM and BO gives BT. Everything else gives A.
   ''' </summary>
   Private Function GetFoEqtTrnUploadedStr(ByVal v_bBreach As Boolean, Optional ByVal v_strBreachType As String = "") As String

      GetFoEqtTrnUploadedStr = "A"

      If v_bBreach Then
         Select Case v_strBreachType
            Case "M", "BO"
               GetFoEqtTrnUploadedStr = "BB"
            Case Else
               GetFoEqtTrnUploadedStr = "A"
         End Select

      Else
         Select Case v_strBreachType
            Case "M"
               GetFoEqtTrnUploadedStr = "OM"
            Case "BO"
               GetFoEqtTrnUploadedStr = "BT"
            Case Else
               GetFoEqtTrnUploadedStr = "A"
         End Select

      End If

   End Function

   ''' <summary>
   ''' Chooses a transaction code from the requested code and the current holding. An SP or SZ
   ''' request stays SP unless the holding is negative, which gives SZ. Any other request gives SS
   ''' for a positive holding and SY for zero, negative or missing. For example, −500 with SP gives
   ''' SZ.
   ''' </summary>
   Private Function ChkHoldingShortSellBuyBack(ByVal v_qTrnCode As String, ByVal v_intCycle As Integer, ByVal v_strFundCode As String, ByVal v_strStockCode As String) As String
      Dim clsPosition As New ClassMaster
      Dim dtBoDORDAVIOPositionMstHst As DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable
      Dim blShortSell As Boolean = False
      Dim dblHoldingQty As Decimal
      ChkHoldingShortSellBuyBack = ""
      ' A far-future as-of date is used to get the latest holding for the fund and stock on that
      ' close cycle.
      dtBoDORDAVIOPositionMstHst = clsPosition.GetEqtHolding(CDate("1-Jan-3000"), v_intCycle, v_strFundCode, v_strStockCode)

      Select Case v_qTrnCode
         Case "SP", "SZ"
            blShortSell = True
         Case "SS", "SY"
            blShortSell = False
         Case Else
      End Select

      If dtBoDORDAVIOPositionMstHst.Rows.Count = 0 Then
         If blShortSell Then
            ChkHoldingShortSellBuyBack = "SP" 'short sell
         Else
            ChkHoldingShortSellBuyBack = "SY" 'buy to cover or sell before maturity/redemption
         End If
      Else
         dblHoldingQty = dtBoDORDAVIOPositionMstHst(0).UnitFaceValue
         If dblHoldingQty = 0 Then
            If blShortSell Then
               ChkHoldingShortSellBuyBack = "SP" 'short sell
            Else
               ChkHoldingShortSellBuyBack = "SY" 'buy to cover or sell before maturity/redemption
            End If
         ElseIf dblHoldingQty > 0 Then

            If blShortSell Then
               ChkHoldingShortSellBuyBack = "SP" 'short sell
            Else
               ChkHoldingShortSellBuyBack = "SS" ' buy to cover
            End If
         ElseIf dblHoldingQty < 0 Then
            If blShortSell Then
               ChkHoldingShortSellBuyBack = "SZ" 'recall for short selling/ continue for short selling
            Else
               ChkHoldingShortSellBuyBack = "SY" 'sell before maturity
            End If
         End If
      End If

   End Function

   ''' <summary>
   ''' Inserts or updates one event header per input row, inside one scope, and returns "done" after
   ''' completing. A blank main id creates a row with a new main id under the group id. A filled id
   ''' updates the stored row but leaves its group unchanged. Key-in user and time are refreshed in
   ''' both cases.
   ''' </summary>
   Public Function UpdateInvEventTrn(ByVal v_DTInvEvt As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable, ByVal v_sGroupID As String) As String
      Dim t_timespan As New TimeSpan(0, 0, 50)
      Dim transOptions As New System.Transactions.TransactionOptions()
      transOptions.IsolationLevel = System.Transactions.IsolationLevel.Serializable

      ' The scope becomes ambient as soon as it is created, so the connection and every row update
      ' below run inside it.
      Dim ts As TransactionScope = New TransactionScope()
      Dim dtBoDORDAVIOInvEventTrn As New DsProEqtBo.BoDORDAVIOInvEventTrnDataTable
      Dim tdaBoDORDAVIOInvEventTrn As New DsProEqtBoTableAdapters.BoDORDAVIOInvEventTrnTableAdapter
      Dim drBoDORDAVIOInvEventTrn As DsProEqtBo.BoDORDAVIOInvEventTrnRow
      Dim RowCount As Integer = 0
      Dim varJ As Integer = 0
      Dim vrgroupID As String = v_sGroupID
      Dim vSD As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable

      '***************************
      '** Tran Structure **
      '***************************

      UpdateInvEventTrn = ""

      tdaBoDORDAVIOInvEventTrn.Connection = GetConnection()

      RowCount = v_DTInvEvt.Rows.Count
      ' A new group id is drawn once for the whole batch, so every newly inserted row in this call
      ' shares it.
      If v_sGroupID = "" Then
         vrgroupID = RiskkRunNo(g_CompanyID, "EGP")
      End If

      Using ts
         For varJ = 0 To RowCount - 1
            '********************************************
            '** CHECKING FOR RECORD EXISTENCE **
            '********************************************
            vSD = tdaBoDORDAVIOInvEventTrn.GetDataByMainID(v_DTInvEvt(varJ).qEventMainID)
            ' For a blank id, the table fetched above only serves as the owner of the new row. For
            ' a filled id, its first row is updated, and a filled id with no stored row makes that
            ' lookup throw, rolling everything back.
            If Trim(v_DTInvEvt(varJ).qEventMainID) = "" Then
               drBoDORDAVIOInvEventTrn = vSD.NewBoDORDAVIOInvEventTrnRow()
               drBoDORDAVIOInvEventTrn.qEventMainID = RiskkRunNo(g_CompanyID, "EGM")
               drBoDORDAVIOInvEventTrn.qEventGroupID = vrgroupID
               drBoDORDAVIOInvEventTrn.qEventType = v_DTInvEvt(varJ).qEventType
               drBoDORDAVIOInvEventTrn.EventName = v_DTInvEvt(varJ).EventName
               drBoDORDAVIOInvEventTrn.EventGrpName = v_DTInvEvt(varJ).EventGrpName
               drBoDORDAVIOInvEventTrn.qProductType = v_DTInvEvt(varJ).qProductType
               drBoDORDAVIOInvEventTrn.Exchange = v_DTInvEvt(varJ).Exchange
               drBoDORDAVIOInvEventTrn.qStockCode = v_DTInvEvt(varJ).qStockCode
               drBoDORDAVIOInvEventTrn.DateEx = v_DTInvEvt(varJ).DateEx
               drBoDORDAVIOInvEventTrn.ExpiryDate = v_DTInvEvt(varJ).ExpiryDate
               drBoDORDAVIOInvEventTrn.qActionCode = v_DTInvEvt(varJ).qActionCode
               drBoDORDAVIOInvEventTrn.CPContactPerson = v_DTInvEvt(varJ).CPContactPerson
               drBoDORDAVIOInvEventTrn.CPTel = v_DTInvEvt(varJ).CPTel
               drBoDORDAVIOInvEventTrn.CPEmail = v_DTInvEvt(varJ).CPEmail
               drBoDORDAVIOInvEventTrn.Description = v_DTInvEvt(varJ).Description
               drBoDORDAVIOInvEventTrn.KeyInDate = G_dtSysNow
               drBoDORDAVIOInvEventTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

               vSD.Rows.Add(drBoDORDAVIOInvEventTrn)

            Else

               drBoDORDAVIOInvEventTrn = vSD(0)
               drBoDORDAVIOInvEventTrn.qEventType = v_DTInvEvt(varJ).qEventType
               drBoDORDAVIOInvEventTrn.EventName = v_DTInvEvt(varJ).EventName
               drBoDORDAVIOInvEventTrn.EventGrpName = v_DTInvEvt(varJ).EventGrpName
               drBoDORDAVIOInvEventTrn.qProductType = v_DTInvEvt(varJ).qProductType
               drBoDORDAVIOInvEventTrn.Exchange = v_DTInvEvt(varJ).Exchange
               drBoDORDAVIOInvEventTrn.qStockCode = v_DTInvEvt(varJ).qStockCode
               drBoDORDAVIOInvEventTrn.DateEx = v_DTInvEvt(varJ).DateEx
               drBoDORDAVIOInvEventTrn.ExpiryDate = v_DTInvEvt(varJ).ExpiryDate
               drBoDORDAVIOInvEventTrn.qActionCode = v_DTInvEvt(varJ).qActionCode
               drBoDORDAVIOInvEventTrn.CPContactPerson = v_DTInvEvt(varJ).CPContactPerson
               drBoDORDAVIOInvEventTrn.CPTel = v_DTInvEvt(varJ).CPTel
               drBoDORDAVIOInvEventTrn.CPEmail = v_DTInvEvt(varJ).CPEmail
               drBoDORDAVIOInvEventTrn.Description = v_DTInvEvt(varJ).Description
               drBoDORDAVIOInvEventTrn.KeyInDate = G_dtSysNow
               drBoDORDAVIOInvEventTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            End If
            ' Each row is written as soon as it is filled. All writes still commit or roll back
            ' together through the scope.
            tdaBoDORDAVIOInvEventTrn.Update(drBoDORDAVIOInvEventTrn)

         Next
         ' Reached only when every row saved. An exception leaves the scope uncompleted and rolls
         ' back all rows.
         ts.Complete()
      End Using
      Return "done"
   End Function
   ''' <summary>
   ''' Lists each fund holding the stock on the holding date, with total units and cost and the
   ''' fund-to-stock currency rate at the accounting date. The transaction, proceeds and expense
   ''' columns start at zero.
   ''' </summary>
   Function GetMultiPurposeCorpEvtHolding(ByVal v_sStockCode As String, _
   ByVal v_iBasis As Integer, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date) As DataTable

      Dim dTEqtHldDT As New DataTable("MultiPurposeCorpEvtTable")
      Dim dtColAcc As DataColumn = New DataColumn("FundCode", GetType(String)) 'v_sFundCode
      Dim drTable As DataRow
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TotalHolding", GetType(Double))   'Total unit holding
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TotalCost", GetType(Double))   'Total cost
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TranUnitFaceValue", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TranCostSC", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TranCostFC", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("Proceed", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("Gains", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("TaxFreeIncomeRatio", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("ExchangeRate", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)
      dtColAcc = New DataColumn("Expenses", GetType(Double))
      dTEqtHldDT.Columns.Add(dtColAcc)


      Dim drCTran As DsProGenBo.BoDORDAVIOPositionTrnRow
      Dim drCEmstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
      Dim dmCTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
      Dim dmCEmstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

      Dim VarbDSCApplied As Boolean
      Dim varaFundRD As New Global.RiskkSvc.DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectCurCorpTableAdapter
      Dim varmBoDORDAVIOInvEventTrn As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectCurCorpDataTable
      Dim v_bT1 As Boolean = False
      Dim v_dtValueDate2 As Date
      Dim v_sStockCodeTemp As String
      Dim v_sSettCurr As String
      Dim v_dtAccDateTemp As Date

      v_sStockCodeTemp = v_sStockCode
      ' The stock's currency is the target currency of every fund's exchange rate lookup.
      v_sSettCurr = GetStockCurrency(v_sStockCodeTemp)
      v_dtValueDate2 = v_dtValueDate
      v_dtAccDateTemp = v_dtAccDate
      If v_iBasis = 1 Then
         v_bT1 = True
      End If

      varaFundRD.Connection = GetConnection()

      ' The holding date follows the same rule as GetAfterCorpEvtList: the value date for T+1, and
      ' one working day earlier otherwise.
      If v_bT1 Then
         'T+1 Trade Basis
         v_dtValueDate2 = v_dtValueDate
      Else
         'T+2 Trade Basis
         v_dtValueDate2 = WorkDay(v_dtValueDate, -1, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID))
      End If

      Dim v_bLiveHolding As Boolean
      ' Live holdings are used when the holding date is on or after the current business date.
      ' Otherwise history is read.
      If v_dtValueDate2 < GetBoBizDate(0, 0) Then  'yes
         v_bLiveHolding = False
      Else
         v_bLiveHolding = True
      End If

      varmBoDORDAVIOInvEventTrn = varaFundRD.GetCurEqtCorp(v_bLiveHolding, DBDate(v_dtValueDate2), v_sStockCode, " ")

      For varJ = 0 To varmBoDORDAVIOInvEventTrn.Rows.Count - 1

         drTable = dTEqtHldDT.NewRow
         drTable("FundCode") = varmBoDORDAVIOInvEventTrn(varJ).qFundCode
         drTable("TotalHolding") = varmBoDORDAVIOInvEventTrn(varJ).UnitFaceValue
         drTable("TotalCost") = varmBoDORDAVIOInvEventTrn(varJ).CostSC
         drTable("TranUnitFaceValue") = 0
         drTable("TranCostSC") = 0
         drTable("TranCostFC") = 0
         drTable("Proceed") = 0
         drTable("Gains") = 0
         drTable("TaxFreeIncomeRatio") = 0
         drTable("Expenses") = 0
         drTable("ExchangeRate") = GetExchgRate(v_dtAccDateTemp, GetFundCurrency(varmBoDORDAVIOInvEventTrn(varJ).qFundCode), v_sSettCurr, 1, "T", 3, VarsMesg, VarsErrMesg, GetFundFxSource(varmBoDORDAVIOInvEventTrn(varJ).qFundCode))

         ' A non-blank VarsErrMesg after the rate lookup stops the whole method with that message,
         ' so no partial table is returned.
         If Trim(VarsErrMesg) <> "" Then
            Throw New Exception(VarsErrMesg)
         End If
         dTEqtHldDT.Rows.Add(drTable)
      Next
      Return dTEqtHldDT
   End Function


   ''' <summary>
   ''' Split mode reverses each listed event and re-enters one new transaction per input row,
   ''' carrying the edited units, costs and income. Non-split mode only edits the counterparty,
   ''' contract note and remarks of the first row's event in place. Both run in one five-minute
   ''' scope and return True only when no exception occurred.
   ''' </summary>
   Public Function SaveSplitCorpEvtTrn(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sRemarks As String, ByVal v_bSplit As Boolean, ByVal v_bBatch As Boolean) As Boolean
      Dim rev As New ClassReverse
      Dim trn As New ClassTransaction
      Dim dtBoDORDAVIOPositionTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
      Dim tdaBoDORDAVIOPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
      Dim dtCalled As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
      Dim drCalled As DsProGenBo.BoDORDAVIOPositionTrnRow
      Dim dtEventList As New DataTable
      Dim dtCapEventList As New DataTable

      SaveSplitCorpEvtTrn = False

      tdaBoDORDAVIOPositionTrn.Connection = GetConnection()

      Dim settCcy As String

      Using ts As TransactionScope = New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
         If v_bSplit Then

            ' Distinct event ids are taken so each event is reversed once. For example, rows for
            ' E1, E1 and E2 give two reversals and three new transactions.
            dtEventList = v_DT.DefaultView.ToTable(True, "EventID")
            For varJ = 0 To dtEventList.Rows.Count - 1
               rev.TranReverse(dtEventList(varJ)("EventID").ToString, v_dtAccDate, v_dtRevDate)
            Next
            'Now Insert New Capitalised Transaction
            For varJ = 0 To v_DT.Rows.Count - 1

               dtBoDORDAVIOPositionTrn = New DsProGenBo.BoDORDAVIOPositionTrnDataTable
               ' The original transaction is fetched by event id. Anything other than exactly one
               ' row throws, which rolls back all reversals already made.
               dtBoDORDAVIOPositionTrn = tdaBoDORDAVIOPositionTrn.GetDataByEventID(v_DT(varJ)("EventID").ToString)

               If dtBoDORDAVIOPositionTrn.Rows.Count = 1 Then
                  ' The fund's currency is compared below with the copied transaction's settlement
                  ' currency.
                  settCcy = GetFundCurrency(dtBoDORDAVIOPositionTrn(0).qFundCode)

                  drCalled = dtCalled.NewBoDORDAVIOPositionTrnRow
                  ' The new row starts as a full copy of the original. The lines that follow
                  ' override its id, settlement fields, dates and the figures supplied in the
                  ' input row.
                  drCalled.ItemArray = dtBoDORDAVIOPositionTrn(0).ItemArray
                  drCalled.qEventTrxID = RiskkRunNo(g_CompanyID, "PTR")
                  drCalled.SettleID = ""
                  drCalled.SettleGroup = ""
                  ' The new row is booked on the given accounting date and gets the default
                  ' reversal date.
                  drCalled.AccDate = v_dtAccDate
                  drCalled.RevDate = g_dtDefaultDate
                  ' Batch mode takes remarks from each input row. Single mode applies v_sRemarks
                  ' to every row.
                  drCalled.Remarks = If(Not v_bBatch, v_sRemarks, v_DT(varJ)("Remarks").ToString)
                  drCalled.qCPCode = v_DT(varJ)("qCPCode")
                  drCalled.ContractNote = IIf(IsDBNull(v_DT(varJ)("ContractNote")), "", v_DT(varJ)("ContractNote"))
                  drCalled.qTranMethod = 1 'Manual

                  ' For SI, the dividend amounts are stored in the fee columns: taxable dividend
                  ' in BrokerageFee, exempt dividend in ClearingFee, tax in OtherFee, other
                  ' charges in StampDuty and income purchased in VAT. Other codes take units and
                  ' costs and zero those fees.
                  If drCalled.qTrnCode = "SI" Then
                     drCalled.CummFV = v_DT(varJ)("UFV")
                     drCalled.TranBuyCapital = v_DT(varJ)("FCIncPur")
                     drCalled.BrokerageFee = v_DT(varJ)("SCTaxDiv")
                     drCalled.ClearingFee = v_DT(varJ)("SCTEDiv")
                     drCalled.OtherFee = v_DT(varJ)("SCTaxAmt")
                     drCalled.StampDuty = v_DT(varJ)("SCOthCharges")
                     drCalled.VAT = v_DT(varJ)("SCIncPur")
                  Else
                     drCalled.UnitFaceValue = v_DT(varJ)("UFV")
                     drCalled.CostSC = v_DT(varJ)("CostSC")
                     drCalled.CostFC = v_DT(varJ)("CostFC")
                     drCalled.TranBuyCapital = v_DT(varJ)("CostFC")
                     drCalled.TranPreAcq = 0.0
                     drCalled.BrokerageFee = 0.0
                     drCalled.ClearingFee = 0.0
                     drCalled.OtherFee = 0.0
                     drCalled.StampDuty = 0.0
                     drCalled.VAT = 0.0
                  End If

                  drCalled.SCGrossProceed = v_DT(varJ)("SCGrossProceed")
                  drCalled.SCNetProceed = v_DT(varJ)("SCNetProceed")
                  ' The FC income, gains, tax, charges and purchased income are stored negated for
                  ' every code. This overrides the zero TranPreAcq set above for non-SI rows.
                  drCalled.TranIncome = -CDec(v_DT(varJ)("FCTaxDiv"))
                  drCalled.TranGains = -CDec(v_DT(varJ)("FCTEDiv"))
                  drCalled.TranExpenses = -CDec(v_DT(varJ)("FCTaxAmt"))
                  drCalled.TranAmortAccre = -CDec(v_DT(varJ)("FCOthCharges"))
                  drCalled.TranPreAcq = -CDec(v_DT(varJ)("FCIncPur"))

                  ' When the settlement currency differs from the fund currency, control and
                  ' proceeds are recomputed. For example, gains −10, income −90, other terms 0 and
                  ' buy capital 500 give TranProceed −400.
                  If drCalled.SettCurrency <> settCcy Then
                     drCalled.TranSCControl = -(drCalled.SCNetProceed)
                     drCalled.TranProceed = -(drCalled.TranGains + drCalled.TranIncome + drCalled.TranExpenses + drCalled.TranAmortAccre + drCalled.TranPreAcq + drCalled.TranBuyCapital)
                  End If
                  ' Each new row is marked normal and unsettled, with key-in user and time taken
                  ' from the current caller and system time.
                  drCalled.ReversalFlag = ReversalStatus.Normal
                  drCalled.SettFlag = SettlementStatus.Unsettle
                  drCalled.ProcessDate = G_dtSysNow
                  drCalled.DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                  drCalled.DealerKeyInDate = G_dtSysNow
                  drCalled.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                  drCalled.KeyInDate = G_dtSysNow
                  dtCalled.Rows.Add(drCalled)
               Else
                  Throw New Exception("Transaction " & v_DT(varJ)("EventID").ToString & " not found!")
               End If
            Next
            ' All new rows are committed together after the loop, once every event has been found.
            trn.CommitTran(dtCalled)
         Else
            ' Outside split mode only the first input row is read. Its event must match exactly
            ' one transaction.
            dtBoDORDAVIOPositionTrn = tdaBoDORDAVIOPositionTrn.GetDataByEventID(v_DT(0)("EventID").ToString)
            If dtBoDORDAVIOPositionTrn.Rows.Count = 1 Then
               dtBoDORDAVIOPositionTrn(0).qCPCode = v_DT(0)("qCPCode")
               dtBoDORDAVIOPositionTrn(0).ContractNote = IIf(IsDBNull(v_DT(0)("ContractNote")), "", v_DT(0)("ContractNote"))
               dtBoDORDAVIOPositionTrn(0).Remarks = v_sRemarks
               dtBoDORDAVIOPositionTrn(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
               dtBoDORDAVIOPositionTrn(0).KeyInDate = G_dtSysNow
               tdaBoDORDAVIOPositionTrn.Update(dtBoDORDAVIOPositionTrn)
            Else
               Throw New Exception("Transaction " & v_DT(0)("EventID").ToString & " not found!")
            End If
         End If
         ts.Complete()
      End Using
      ' True is returned only after the scope has completed. An exception skips this line and
      ' passes to the caller.
      SaveSplitCorpEvtTrn = True
   End Function
End Class
End Namespace
#End If
