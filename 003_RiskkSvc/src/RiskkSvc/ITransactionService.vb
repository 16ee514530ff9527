' Declares the WCF service contract that clients call for transaction work: EqtDeal, PropDeal and
' SBL deals, corporate event declaration and generation, position and trading-loss queries, and
' the import rows handled at the end. Every operation is request-reply and declares ServiceFault.
' Because ExceptionShielding sits on the contract, exceptions thrown by the implementation go
' through the Enterprise Library shielding policy and reach callers as faults. Data moves mostly
' as typed DataTables from the project's datasets, so client and service must share those
' definitions. Any ByRef parameter is sent back to the caller in the reply.
Option Strict Off
Imports System.ServiceModel
Imports System.Transactions
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc

    ''' <summary>
    ''' ExceptionShielding has the Enterprise Library exception handling block catch exceptions from
    ''' the implementing class and map them to faults through a configured policy. The FaultContract
    ''' on each operation is what publishes ServiceFault to clients, so they can catch
    ''' FaultException(Of ServiceFault). Keep that line on every operation added here.
    ''' </summary>
    <ServiceContract(), ExceptionShielding()>
    Public Interface ITransactionService


        ''' <summary>
        ''' The Boolean result reports success, and v_sErrMsg is ByRef, so the service's message
        ''' comes back to the caller in the reply. Read it whenever the result is False. Each Date
        ''' parameter is a non-nullable value type, so a caller with no date must still send
        ''' something, such as Date.MinValue.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
         Function EqtDeal(v_Delete As Integer, v_qTrnCode As String, v_qEventTrxID As String, v_qFundCode As String, v_qStockCode As String, v_qCPCode As String, v_CustodianCode As String, v_UnitFaceValue As Double, v_TranPrice As Double, v_WSPrice As Double, v_WSProfit As Double, v_WSSettledValue As Double, v_SCGrossProceed As Double, v_SCNetProceed As Double, v_MarriedDeal As String, v_TradeDate As Date, v_PayDate As Date, v_AccDate As Date, v_BrokerageFee As Double, v_ClearingFee As Double, v_StampDuty As Double, v_OtherFee As Double, v_VAT As Double, v_VATF As Double, v_SalesTax As Double, v_TransactionLevy As Double, v_GSTRevCharge As Double, v_CustodianFeeCC As Double, v_SettCurrency As String, v_ExchgRateSF As Double, v_Status As String, ByRef v_sErrMsg As String) As Boolean


        ''' <summary>
        ''' Parameters are matched by name in the WCF message, while VB callers going through a
        ''' proxy pass them by position. Renaming, reordering or removing any of these roughly fifty
        ''' parameters changes the contract, and existing clients must be regenerated. The result is
        ''' a String, not a Boolean.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateEqtTransaction(ByVal v_sTrnID As String, ByVal v_sTrnCode As String,
          ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date,
          ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double,
          ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String,
          ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double,
          ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double,
          ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double,
          ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String,
          ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date,
          ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date,
          ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String,
          ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double,
          ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String,
          ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer,
          ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double,
          ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double,
          ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double,
          ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
          ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String) As String

        ''' <summary>
        ''' dtGridView is an untyped DataTable, and a DataTable with no TableName set cannot be
        ''' serialized, so callers must name it before sending. The Optional default on the ByRef
        ''' s_ErrMsg is not carried in the service metadata. Proxy callers therefore see it as a
        ''' required ByRef argument.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function TransferGridViewTable(ByVal dtGridView As DataTable, ByVal v_sTrnCode As String,
           ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date,
           ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String,
           ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String,
           ByVal v_dExercisePrice As Double, ByVal v_dtMaturityDate As Date, ByVal v_iTBasis As Integer, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
           ByVal v_sSettleCurr As String, ByVal v_sEvtID As String, ByVal v_iByGrossProceed As Integer, Optional ByRef s_ErrMsg As String = "") As Integer

        ''' <summary>
        ''' Even though this is a Sub, IsOneWay is not set, so the caller blocks until the event has
        ''' been rolled and still receives any ServiceFault. The two Boolean flags travel separately
        ''' from the dates.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub RollEQTCorpEvt(ByVal v_sEvtDecID As String, ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date,
          ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String, ByVal v_bManAccDate As Boolean,
          ByVal v_bManualCal As Boolean)


        ''' <summary>
        ''' Both this operation and the next take the same pair of dates, a valuation date and a
        ''' last valuation date. Each fills a different typed view table from DsProGenBo.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTranByUTAccPayDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' The result comes back as the daily TB master view table, not a transaction table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetUTTBBy2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIODailyTBMstDataTable


        ''' <summary>
        ''' v_sSelectTop is passed as text rather than an Integer, so its format is not enforced by
        ''' the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String, ByVal v_sSelectTop As String) As DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable


        ''' <summary>
        ''' This looks up a single declare ID and returns the full BoEqtEvtDeclareTrn table shape.
        ''' UpdateEqtCorpEvt accepts that same shape.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetEvtDeclareTrnByID(ByVal v_sEvtdeclareID As String) As DsProEqtBo.BoEqtEvtDeclareTrnDataTable


        ''' <summary>
        ''' The result is filtered by execution date and cycle number and comes back as the
        ''' status-selection table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable


        ''' <summary>
        ''' v_bMstHolding and v_dtHistoryDate select which holding data feeds the current corporate
        ''' list. Both codes are sent as strings.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurEqtCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String, ByVal v_sRightsCode As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectCurCorpDataTable


        ''' <summary>
        ''' v_dRatio is Decimal, the same type CalRatio returns, so a computed ratio can be passed
        ''' in without conversion. The result is an untyped DataTable, so its columns are not fixed
        ''' by the contract and callers must read them by name.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetAfterCorpEvtList(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String,
           ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, ByVal v_dRatio As Decimal,
           ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double,
           ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer,
           ByVal v_bLiveMode As Boolean, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
           ByVal v_dtAccDate As Date,
           ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer) As DataTable


        ''' <summary>
        ''' All four quantities and the result are Decimal, which keeps unit fractions exact where
        ''' Double would round. v_iRatioType chooses how the inputs are combined in the
        ''' implementation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CalRatio(ByVal v_iRatioType As Integer,
                           ByVal v_dOldUnit1 As Decimal,
                           ByVal v_dNewBonusUnit As Decimal,
                           ByVal v_dOldUnit2 As Decimal,
                           ByVal v_dTotalUnit As Decimal) As Decimal


        ''' <summary>
        ''' This takes a whole BoEqtEvtDeclareTrn table, serialized to the service, plus a flag for
        ''' new records. It returns a String.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateEqtCorpEvt(ByVal v_DTEqtCorpEvt As DsProEqtBo.BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean) As String

        ''' <summary>
        ''' This returns rows from the temporary event table, which has its own shape separate from
        ''' the declared-event table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetUnDeclareCorpEvt() As DsProEqtBo.BoEqtEvtDecTmpDataTable

        ''' <summary>
        ''' This deletes by v_sEvtID only. It is a Sub that returns nothing, so callers learn of
        ''' failure only through a fault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteUnDeclareCorpEvt(ByVal v_sEvtID As String)

        ''' <summary>
        ''' This has the same signature as DeleteUnDeclareCorpEvt but is a separate operation that
        ''' works on declared events.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteDeclareCorpEvt(ByVal v_sEvtID As String)


        ''' <summary>
        ''' This returns declared events for one business date, in the same table shape as
        ''' GetEvtDeclareTrnByID.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBoEqtEvtDeclareTrnByExeDate(ByVal v_dtCurBizDate As Date) As DsProEqtBo.BoEqtEvtDeclareTrnDataTable


        ''' <summary>
        ''' This pairs an event declare ID with a close cycle number and returns position
        ''' transaction rows.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTranByCycleEvtDecID(ByVal v_sEvtDecID As String, ByVal v_iCloseCycle As Integer) As DsProGenBo.BoDORDAVIOPositionTrnDataTable


        ''' <summary>
        ''' v_sEvtDecList carries several declarations in one String, and its separator is not
        ''' defined by the contract. sMesg is ByRef, so its final text returns to the caller. Note
        ''' that v_sSettleCurr comes after that ByRef parameter in the list.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub GenerateCorpEvt(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef sMesg As String, ByVal v_sSettleCurr As String)
        ''' <summary>
        ''' This sets the settlement currency for one event ID and returns nothing.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateSettleCurrByEvtID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)

        ''' <summary>
        ''' Only the event ID is sent. The new status value is not a parameter, so the service
        ''' chooses it.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateStatusByEvtID(ByVal v_sEvtID As String)


        ''' <summary>
        ''' This takes a source stock code and the code, name and description of the target.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DupEqtSecuritySdf(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String)

        ''' <summary>
        ''' v_dtTransfer is an untyped DataTable and needs a TableName to serialize. Its expected
        ''' columns are not described by the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub EqtTransfer(ByVal v_dtTransfer As DataTable)


        ''' <summary>
        ''' This returns a single String built from a fund code and a CP code.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCDSAcc(ByVal v_sFundCode As String, ByVal v_sCPCode As String) As String


        ''' <summary>
        ''' The five filter values are all required. Date cannot be Nothing, so every call filters
        ''' on some trade date.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                                                     ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' This filters on both a purchase date and a trade date, along with the fund, stock and CP
        ''' codes.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                                                     ByVal v_sCPCode As String, ByVal v_dtPurchaseDate As Date, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' This needs only a trade date and a CP code, and returns position transaction rows.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBoDORDAVIOPositionTrnByTradeDateCP_EQTSBL(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable


        ''' <summary>
        ''' v_sBatchProcess is a Boolean despite its prefix. r_sTrnIDNew is ByRef and is the only
        ''' way this Sub returns a transaction ID to the caller.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub ExecuteCshModule(ByVal v_sBatchProcess As Boolean, ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String,
                             ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date,
                             ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date,
                             ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double,
                             ByVal v_dTranYTM As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double,
                             ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double,
                             ByVal v_sCustodianCode As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String,
                             ByVal v_sSettleGroup As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double,
                             ByVal v_sRemarks As String, ByVal v_bManAccDate As Boolean, ByVal v_dIntReceive As Double, ByVal v_iRollOverFlag As Integer, ByVal v_bAutoSettleMaturity As Boolean,
                             ByVal v_iFoCshAccruedValuation As Integer,
                             ByRef r_sTrnIDNew As String)


        ''' <summary>
        ''' v_sErrMsg sits in the middle of the list, before v_TradeDate. Positional callers must
        ''' put their message variable in that slot. The Boolean result reports success.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function PropDeal(ByVal v_qFundCode As String,
        ByVal v_qStockCode As String, ByVal v_qParcelCode As String, ByVal v_qTrnCode As String,
        ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, ByVal v_RentPerSF As Double,
        ByVal v_GrossRent As Double, ByVal v_StartDate As Date, ByVal v_RentPeriod As Double,
        ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, ByVal v_RentDepositType As String,
        ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String,
        ByRef v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String,
        ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double,
        ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double,
        ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, ByVal v_Remarks As String, ByVal v_VAT As Double) As Boolean



        ''' <summary>
        ''' A caller-built string named v_sSQL is sent as is. The result uses the base transaction
        ''' table shape, not the view.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTransaction(ByVal v_sSQL As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' Contract metadata drops the Optional defaults, so proxy callers must pass every
        ''' argument. Direct callers get Nothing for strings, 0 for the Integer flags and
        ''' Date.MinValue for both trade dates, since Nothing for a Date is its minimum value.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTransactionView(Optional ByVal ov_sFundCode As String = Nothing,
                                    Optional ByVal ov_sProdType As String = Nothing,
                                    Optional ByVal ov_sAssetClass As String = Nothing,
                                    Optional ByVal ov_sTrnCode As String = Nothing,
                                    Optional ByVal ov_sMasterID As String = Nothing,
                                    Optional ByVal ov_iReversalFlag As Integer = 0,
                                    Optional ByVal ov_sEventTrxID As String = Nothing,
                                    Optional ByVal ov_dtTradeStart As Date = Nothing,
                                    Optional ByVal ov_dtTradeEnd As Date = Nothing,
                                    Optional ByVal ov_iSettFlag As Integer = 0,
                                    Optional ByVal ov_sSQL As String = Nothing) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable




        ''' <summary>
        ''' v_DT is an untyped DataTable. v_iDone is ByRef, so its value after processing goes back
        ''' to the caller.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub BatchTranProcess(ByVal v_DT As DataTable, ByRef v_iDone As Integer)


        ''' <summary>
        ''' The parameter is named TranID but the operation name says event ID. Pass whatever ID the
        ''' implementation matches on.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTranByEventID(ByVal TranID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable


        ''' <summary>
        ''' The whole typed table is serialized to the service. Row states travel with the
        ''' DataTable, so the service can tell new, changed and deleted rows apart.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateBoDORDAVIOPositionTrn(ByVal v_DT As DsProGenBo.BoDORDAVIOPositionTrnDataTable)

        ''' <summary>
        ''' This saves a FoDORDAVIOTradingLostTrn table and returns True or False.
        ''' UpdateFoTradingLossTrn takes the same table type.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SaveFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean


        ''' <summary>
        ''' This has the same table type and Boolean result as SaveFoTradingLossTrn, but is a
        ''' separate operation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean


        ''' <summary>
        ''' There are no parameters, so every filter on the result is decided by the service.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTradingLossTrn() As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable


        ''' <summary>
        ''' Unlike the other trading-loss calls, this one returns a view table from DsProEqtFo.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBndTradingLossTrn() As DsProEqtFo.v_FoTrdLossBndDataTable

        ''' <summary>
        ''' This returns the trading-loss table shape, filtered by a single ID.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTradingLostByID(ByVal qTradeLostID As String) As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable

        ''' <summary>
        ''' This takes a business date, a stock code and a fund code, and returns position
        ''' transaction rows.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBoDORDAVIOPositionTrn_SBL_Outstanding(ByVal v_dtBizDate As Date, ByVal v_sStockCode As String, ByVal v_sFundCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' v_sErrMsg is ByRef and sits before v_dtSettleDate, so the order matters for positional
        ''' callers. The fee rate and unit face value are Double.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SBLDeal(ByVal v_sqEventTrxID As String,
                 ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String,
                 ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date,
                 ByVal v_dUnitFaceValue As Double,
                 ByVal v_sCLACode As String,
                 ByVal v_dFeeRate As Double,
                 ByRef v_sErrMsg As String,
                 ByVal v_dtSettleDate As Date) As Boolean

        ''' <summary>
        ''' This takes a transaction ID, a cycle and a settle date, and reports success as a
        ''' Boolean.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SBLAdHodMaturity(ByVal v_sTrnID As String,
                                  ByVal v_iCycle As Integer, ByVal v_dtSettleDate As Date) As Boolean


        ''' <summary>
        ''' This returns a table from the dsBelnoVelBo dataset, not the DsProGenBo dataset.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLBillingTran(ByVal v_sCPCode As String, ByVal v_dtAccDate As Date) As dsBelnoVelBo.SBLBillingAmountTrnDataTable


        ''' <summary>
        ''' The total comes back as a Double, not a table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTotalSBLUnitByFundByStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double


        ''' <summary>
        ''' This filters by trade date, stock code and CP code, and returns the extra position view
        ''' table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLGeneratedTran(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As dsBelnoVelBo.v_BoDORDAVIOPositionTrnXtraDataTable

        ''' <summary>
        ''' v_iMode is an Integer selector whose values are not listed in the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLBillingDrillDown(ByVal v_dtBillDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer) As dsBelnoVelBo.pSBLBillingDrillDownDataTable

        ''' <summary>
        ''' PayDate is the only filter, and it is a required Date.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetUnsettleSBLTrn(ByVal PayDate As Date) As DsProGenBo.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable

        ''' <summary>
        ''' v_dBillAmount is Double and v_sMstID links the billing row. The Sub returns nothing to
        ''' the caller.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub AddSBLBillingTrn(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dBillAmount As Double, ByVal v_sMstID As String, ByVal v_sRemarks As String)

        ''' <summary>
        ''' v_iFlag is an Integer and carries the status value to write.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateSBLBillingStatus(ByVal v_iFlag As Integer, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_sMstID As String)

        ''' <summary>
        ''' This returns the history master table for one stock code.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetMstSBLByStock(ByVal v_sStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable


        ''' <summary>
        ''' v_dRecallQty is Double and v_iRecallReturn is an Integer selector. The Boolean result
        ''' reports whether the maturity ran.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ExecuteSBLMaturity(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer) As Boolean

        ''' <summary>
        ''' This returns a Double total for one master ID.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLTotalMaturedUnitByMasterID(ByVal v_sMasterID As String) As Double

        ''' <summary>
        ''' This returns a String for one parcel ID.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCLAByParcelID(ByVal v_sParcelID As String) As String

        ''' <summary>
        ''' There are no parameters, so the dates and rows used are chosen by the service. Being
        ''' request-reply, the caller waits until it finishes.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub RollSBLMaturityInterest()

        ''' <summary>
        ''' This takes a business date, a fund code and a stock code, and returns the stored
        ''' procedure's result table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLHoldingView(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsBelnoVelBo.sp_SBLHoldingViewDataTable

        ''' <summary>
        ''' v_dMaturedQuantity is part of the request, so the result depends on the quantity the
        ''' caller supplies as well as on the master ID and date.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSBLInterestByMasterIDDate(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double) As Double

        ''' <summary>
        ''' This has a parameter list identical to IncomeAdjSplitTran, so only the operation name
        ''' selects the behaviour. Keep the two lists in step when changing either one.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function IncomeAdjUpdateTran(ByVal v_sTrnID As String,
                           ByVal v_SCGrossProceed As Double,
                           ByVal v_SCNetProceed As Double,
                           ByVal v_BrokerageFee As Double,
                           ByVal v_ClearingFee As Double,
                           ByVal v_StampDuty As Double,
                           ByVal v_OtherFee As Double,
                           ByVal v_VAT As Double,
                           ByVal v_TranProceed As Double,
                           ByVal v_TranIncome As Double,
                           ByVal v_TranGains As Double,
                           ByVal v_TranAmortAccre As Double,
                           ByVal v_TranExpenses As Double,
                           ByVal v_TranBuyCapital As Double,
                           ByVal v_CummFV As Double,
                           ByVal v_TranPreAcq As Double,
                           ByVal v_CummCost As Double,
                           ByVal v_Remarks As String,
                           ByVal v_chkBackDated As Boolean,
                           ByVal v_AccDate As Date,
                           ByVal v_RevDate As Date) As String

        ''' <summary>
        ''' This has the same parameters and String result as IncomeAdjUpdateTran, but is a separate
        ''' operation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function IncomeAdjSplitTran(ByVal v_sTrnID As String,
                           ByVal v_SCGrossProceed As Double,
                           ByVal v_SCNetProceed As Double,
                           ByVal v_BrokerageFee As Double,
                           ByVal v_ClearingFee As Double,
                           ByVal v_StampDuty As Double,
                           ByVal v_OtherFee As Double,
                           ByVal v_VAT As Double,
                           ByVal v_TranProceed As Double,
                           ByVal v_TranIncome As Double,
                           ByVal v_TranGains As Double,
                           ByVal v_TranAmortAccre As Double,
                           ByVal v_TranExpenses As Double,
                           ByVal v_TranBuyCapital As Double,
                           ByVal v_CummFV As Double,
                           ByVal v_TranPreAcq As Double,
                           ByVal v_CummCost As Double,
                           ByVal v_Remarks As String,
                           ByVal v_chkBackDated As Boolean,
                           ByVal v_AccDate As Date,
                           ByVal v_RevDate As Date) As String

        '' Start: For Xenos Import
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoDORDAVIOTransactionTrn_Error() As DsProGenFo.FoDORDAVIOTransactionTrnDataTable

        ''' <summary>
        ''' The whole FoDORDAVIOTransactionTrn table, with its row states, is sent to the service.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFoDORDAVIOTransactionTrn(ByVal v_DT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable)

        ''' <summary>
        ''' The count is returned as a Double, whereas GetXenosSchedulerExceptionCount returns an
        ''' Integer.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double

        ''' <summary>
        ''' r_DT is ByRef, so the table is serialized to the service and a deserialized copy comes
        ''' back and replaces the caller's variable. Any reference to the old table no longer sees
        ''' the changes. v_bFix is a flag passed to the implementation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub ValidateXenosImportData(ByRef r_DT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean)

        ''' <summary>
        ''' This has no parameters and returns the same table type as the error query above.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC() As DsProGenFo.FoDORDAVIOTransactionTrnDataTable

        ''' <summary>
        ''' This returns a scheduler exception count as an Integer.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetXenosSchedulerExceptionCount() As Integer

        ''' <summary>
        ''' This returns rows in the audit log table shape from dsSDFGeneral, not a transaction
        ''' table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetXenosSchedulerException() As dsSDFGeneral.aaDORDAVIOAuditLogDataTable
        '' End: For Xenos Import

    End Interface

End Namespace
