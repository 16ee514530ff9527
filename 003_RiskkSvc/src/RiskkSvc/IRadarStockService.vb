' Defines the WCF service contract through which clients read and update equity order, allocation,
' position, fee, limit, exchange-rate, price-alert, manual-event and pool-strategy data. Every
' operation carries OperationContract and declares ServiceFault as its typed fault, and the
' interface-level ExceptionShielding attribute has Enterprise Library turn unhandled service
' exceptions into faults under its shielding policy. Data moves mostly as DataTables, either typed
' tables from the DsProEqtFo, DsProGenBo and DsProEqtBo datasets or plain System.Data.DataTable.
' Several getters return the same typed table that an Update or Save operation accepts, so clients
' fetch, edit and send a table back. No operation is one-way, so each Sub still waits for a reply
' and can receive a fault.
Imports System.Data
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports ValmeLor

Namespace RiskkSvc
    ''' <summary>
    ''' The contract sets no Name or Namespace, so WCF takes the contract name from the interface
    ''' name and uses its default namespace; renaming the interface changes what existing clients
    ''' bind to. ExceptionShielding is given no policy name, so the library's default policy name
    ''' applies and must exist in configuration.
    ''' </summary>
    <ServiceContract()>
    <ExceptionShielding()>
Public Interface IRadarStockService
    ''' <summary>
    ''' No OperationContract here sets a Name, so WCF uses each method name as the operation name
    ''' and every method in the interface must keep a unique name. An untyped DataTable returned
    ''' here must have a TableName set, because DataTable serialization fails on an unnamed table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetInstructionOrderTable(ByVal v_sInstructionID As String) As System.Data.DataTable
    ''' <summary>
    ''' Equity and bond variants return different typed tables, so a client handles each result as
    ''' its own row type and cannot treat them as one.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrn_Instruction() As DsProEqtFo.FoEqtPositionTrn_InstructionDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoBndPositionTrn_Instruction() As DsProEqtFo.FoBndPositionTrn_InstructionDataTable
    ''' <summary>
    ''' This Sub and UpdateFoEqtPositionTrn take the same typed table that many getters below
    ''' return. DataTable serialization writes a diffgram, so the added, modified and deleted states
    ''' of the client's rows reach the service along with the values.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBreachTrnPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoEqtPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable)
    ''' <summary>
    ''' Takes no key and returns nothing, so the caller cannot narrow what is removed; it only
    ''' learns of a failure through a ServiceFault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteAllFoEqtPositionTrn()
    ''' <summary>
    ''' The Boolean result is the caller's only outcome signal apart from a fault; the withdrawal
    ''' flag travels as a separate argument beside the fund, stock, unit and price.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function AddRTCOrder(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_bWithdrawal As Boolean) As Boolean
    ''' <summary>
    ''' The trade is chosen by its ID string, and the allocated quantity plus five fee amounts
    ''' replace values as passed; nothing is returned, so the caller must read the row again to see
    ''' the stored result.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoEqtPositionTrnForRTCManualOverwriting(ByVal v_sTradeID As String, ByVal v_dAlloQty As Double, ByVal v_dBrokerage As Double, ByVal v_dClearingFee As Double, ByVal v_dStampDuty As Double, ByVal v_dSST As Double, ByVal v_dOtherFee As Double)
    ''' <summary>
    ''' Order-breach and allocation-breach lookups (GetFoEqtOrderByAlloBreachID) both return
    ''' FoEqtPositionTrn rows, differing only in which breach ID they are keyed by.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderByOrderBreachID(ByVal v_strOrderBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' A stock-keyed detail read; by signature it pairs with GetFoEqtCancellationStockList_CD,
    ''' which returns the pv_ security table and takes nothing.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByCancellation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The same pv_FoEqtPositionTrnSecuritySdfSelect table type is returned by the cancellation,
    ''' combination, amendment, reallocation and order stock lists, so client code that binds to one
    ''' can bind to all of them.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtCancellationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
    ''' <summary>
    ''' A single order ID string keys the read; an unknown ID gives back whatever rows the typed
    ''' table holds, so callers should check the row count rather than expect a fault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByOrderID(ByVal v_sOrderID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtCombinationStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
    ''' <summary>
    ''' Narrows position rows by three keys at once: stock, counterparty code and transaction type,
    ''' all passed as strings.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByStock_Broker_TranType(ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sTranType As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Returns the ByBroker variant of the security table rather than the plain one, so its columns
    ''' differ from the stock-list reads above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderData_BrokerByStock(ByVal v_sStockCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectByBrokerDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtAmendmentStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
    ''' <summary>
    ''' Stock-keyed detail read, matching in signature the amendment stock list declared just before
    ''' it.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByAmendment_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The amendment and allocation reads both take an order group ID and return untyped tables;
    ''' the allocation read adds a Boolean that selects amendment handling.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetOrderDataTableForAmendment(ByVal v_strOrderGrpID As String) As System.Data.DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetOrderDataTableForAllocation(ByVal v_strOrderGrpID As String, ByVal v_bAmend As Boolean) As System.Data.DataTable
    ''' <summary>
    ''' Both the input and the result are untyped DataTables, so the table name must be set on the
    ''' table the client sends and on the one the service returns; the married-deal flag, rate and
    ''' price apply to the whole table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBrokerageFeeByTable(ByVal v_DT As DataTable, ByVal v_strMarriedDeal As String, ByVal v_dRate As Double, ByVal v_dPrice As Double) As DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderByAlloBreachID(ByVal v_strAlloBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Returns a typed summary table with no arguments; it is the only read in the contract keyed
    ''' by nothing at all besides the list reads.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolFundAllocationSummary() As DsProEqtFo.PoolFundAllocationSummaryDataTable
    ''' <summary>
    ''' Takes no input and returns nothing, so a caller can learn what it produced only through
    ''' later reads or a ServiceFault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub GenerateMassAllocation()
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtReAllocationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
    ''' <summary>
    ''' Stock-keyed detail read that matches in signature the reallocation stock list just above it.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByReAllocation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Settlement date is derived from a trade date and a stock code; GetSettlementLength further
    ''' down takes only the stock code and returns an Integer.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSettleDate(ByVal v_dtTradeDate As DateTime, ByVal v_sStockCode As String) As DateTime
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetExchangeByStockCode(ByVal v_sStockCode As String) As [String]
    ''' <summary>
    ''' The average-cost reads differ by scope: all funds for a date and stock here, one fund next,
    ''' and a fund group with a history date after that.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAvgCostSCByAllFundDateStock(ByVal v_dtDate As DateTime, ByVal v_sStockCode As String) As [Double]
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAvgCostSCByDateFundStock(ByVal v_dtDate As DateTime, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As [Double]
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAvgCostFCEQT_ByDateFundGrpStock(ByVal v_dtHistoryDate As DateTime, ByVal v_sFundGrpCode As String, ByVal v_sStockCode As String) As [Double]
    ''' <summary>
    ''' Filters position rows by fund, stock and counterparty together.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByFundStockCP(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetNAVByFund(ByVal v_sFundCode As String) As [Double]

    ''' <summary>
    ''' The fund and company exposure reads share a product type and a start and end date; the
    ''' company read simply omits the fund code, and each returns its own typed DsProGenBo table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBrokerExpoByFund(ByVal FundCode As String, ByVal ProductType As String, ByVal StartDate As DateTime, ByVal EndDate As DateTime) As DsProGenBo.pBoDORDAVIOPositionTrnFundBrokerExpDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBrokerExpoByCompany(ByVal ProductType As String, ByVal StartDate As DateTime, ByVal EndDate As DateTime) As DsProGenBo.pBoDORDAVIOPositionTrnComBrokerExpDataTable
    ''' <summary>
    ''' Stock-keyed detail read; its list counterpart by signature is GetFoEqtOrderStockList_CD
    ''' below.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByStockCode_Allo_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
    ''' <summary>
    ''' Keyed by order group ID and omnibus fund group code together;
    ''' GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode takes the same pair but returns the
    ''' history table type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(ByVal v_sOrderGrpID As String, ByVal v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The order group ID alone selects rows here, without the omnibus group narrowing used by the
    ''' operation above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtOrderDataByOrdGrpID(ByVal OrderGrpID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The fee calculators take the method, counterparty and stock plus this line's amount and the
    ''' total amount; optional defaults are not carried in WSDL, so proxy-generated clients see the
    ''' settlement currency as required and passing Nothing reproduces the default.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalClearingFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As [Double], ByVal TotalTranAmount As [Double], Optional ByVal v_sSettCurr As String = Nothing) As [Double]
    ''' <summary>
    ''' Stamp duty additionally takes an exchange rate, which no other fee calculator in the
    ''' contract takes.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalStampDutyFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As [Double], ByVal TotalTranAmount As [Double], ByVal v_dExchgRate As [Double], Optional ByVal v_sSettCurr As String = Nothing) As [Double]
    ''' <summary>
    ''' Brokerage needs the most inputs of the fee family: fund code, married-deal flag and rate,
    ''' and unit count besides the two amounts; the optional settlement currency follows the same
    ''' WSDL rule as the other calculators.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalBrokerageFee(ByVal v_sMethod As String, ByVal FundCode As String, ByVal StockCode As String, ByVal CPCode As String, ByVal MarriedDeal As String, ByVal MarriedDealRate As [Double], ByVal TranAmount As [Double], ByVal TotalTranAmount As [Double], ByVal v_dUnit As [Double], Optional ByVal v_sSettCurr As String = Nothing) As [Double]
    ' Added on Feb 26, 2014 - Start
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalVATF(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As [Double], ByVal v_dTotTranAmt As [Double], Optional ByVal v_sSettCur As String = Nothing) As [Double]
    ''' <summary>
    ''' Same parameter shape as GetCalVATF, with a different operation name that WCF uses to tell
    ''' them apart.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalSalesTax(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As [Double], ByVal v_dTotTranAmt As [Double], Optional ByVal v_sSettCur As String = Nothing) As [Double]
    ''' <summary>
    ''' The only fee calculator whose first argument is a buy or sell indicator string; the other
    ''' parameters follow the shape of the sales-tax calculator.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCalTransactionLevy(ByVal v_sBuySell As String, ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As [Double], ByVal v_dTotTranAmt As [Double], Optional ByVal v_sSettCur As String = Nothing) As [Double]
    ' Added on Feb 26, 2014 - End
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetManagerAlloBreach_CD(ByVal v_strStatus As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' A fund group and a value date give a single total, while GetNAVTWRRByFundDate below returns
    ''' a whole typed history table for one fund.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetTotalNAVByFundGrpDate(ByVal v_dtValueDate As DateTime, ByVal v_strFundGrpCode As String) As [Double]
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetNAVTWRRByFundDate(ByVal v_dtValueDate As DateTime, ByVal v_strFundCode As String) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable
    ''' <summary>
    ''' The status is passed as a free string, so the value must match what the stored rows hold
    ''' exactly.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByStatus(ByVal v_Status As [String]) As DsProEqtFo.FoEqtPositionTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetManagerBreachOrderRequest_CD() As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Returns one Double for a stock, transaction code and fund, so a missing match can be told
    ''' apart from a zero holding only if the service signals it some other way, such as by a fault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetStockAllocatedHolding(ByVal v_strStockCode As String, ByVal v_strTrnCode As String, ByVal v_strFundCode As String) As [Double]
    ''' <summary>
    ''' The three fund-list reads return untyped tables keyed by manager, fund group or strategy.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundsByManager(ByVal v_strManager As String) As DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundsByFundGrp(ByVal v_sFundGrp As String) As DataTable
    ''' <summary>
    ''' The square brackets only escape the identifier in Visual Basic; the WCF operation name stays
    ''' GetFundsByStrategy.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function [GetFundsByStrategy](ByVal v_sStrategy As String) As DataTable
    ''' <summary>
    ''' Stock details depend on the transaction mode as well as the stock code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetStockDetails(ByVal v_strStockCode As String, ByVal v_strTranMode As String) As DataTable
    ' Start, 6.6.2012, Modified, MultiFund Trade Module
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLatestLimitEngine(ByVal v_strTranMode As [String], ByVal v_strOrderAllo As [String], ByVal v_dPrice As [Double], ByVal v_strStockCode As [String], ByVal v_DT As DataTable, Optional v_bSaveCheck As [Boolean] = False, Optional ByVal v_bAmendment As Boolean = False) As DataTable
    ''' <summary>
    ''' This operation and GetLatestLimitEngineSingleRow_Batch have identical parameters and return
    ''' type, so only their operation names separate them on the wire.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLatestLimitEngineSingleRow(ByVal v_DT As DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLatestLimitEngineSingleRow_Batch(ByVal v_DT As DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DataTable
    ''' <summary>
    ''' All four filters, including the user ID, are strings, and the result is an untyped table
    ''' that must carry a table name.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundValidBrokers(ByVal v_UID As String, ByVal v_sManagerStrategy As String, ByVal v_sFundORStrategy As String, ByVal v_sExchange As String) As DataTable
    ''' <summary>
    ''' The multi-fund breach check takes the whole client table plus stock, mode, price and
    ''' order-or-allocation flag, whereas the single-fund form below takes only the table and one
    ''' fund code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLimitBreachesMultiFund(ByVal v_DT As DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_dOrderPrice As Double, ByVal v_strOrderAllo As String) As DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLimitBreachesSingleFund(ByVal v_DT As DataTable, ByVal v_sFundCode As String) As DataTable
    ''' <summary>
    ''' Approval status is selected by the same order-or-allocation string that GetLatestLimitEngine
    ''' and GetLimitBreachesMultiFund accept.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBreachApprovalStatus(ByVal v_strOrderAllo As [String]) As DataTable
    ' End, 6.6.2012, Modified, MultiFund Trade Module
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveOrderSingleFund(ByVal v_DT As DataTable, ByVal v_sFundCode As String) As Boolean
    ' End, 6.6.2012, Modified, MultiFund Trade Module
    ' Start, 11.7.2012, Modified, MultiFund Trade Module
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveInstructionOrder(ByVal v_DT As DataTable, ByVal v_sTranMode As [String], ByVal v_dTranPrice As [Double], ByVal v_dtTradeDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_sCPCode As String, ByVal v_sSettleCurrency As [String], ByVal v_iCrossTrade As Integer) As [String]
    ''' <summary>
    ''' Takes the same arguments as SaveInstructionOrder plus a price limit and stock code, and
    ''' returns a String; cross trade is an Integer here while GetVetoMultiFund takes it as a
    ''' Boolean, so callers convert between the two.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveDiscreationarOrder(ByVal v_DT As DataTable, ByVal v_sTranMode As [String], ByVal v_dTranPrice As [Double], ByVal v_dtTradeDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_sCPCode As String, ByVal v_sSettleCurrency As [String], ByVal v_dPriceLimit As [Double], ByVal v_sStockCode As [String], ByVal v_iCrossTrade As Integer) As [String]
    ''' <summary>
    ''' Returns a length as an Integer for a stock, in contrast with GetSettleDate, which returns a
    ''' computed date.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSettlementLength(ByVal v_strStockCode As String) As Integer
    ' End, 11.7.2012, Modified, MultiFund Trade Module
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDataForPrintConfirmation(ByVal v_strTrnCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable

    ''' <summary>
    ''' Unlike GetFoEqtPositionTrnByStockCode_Active further down, this read applies no active
    ''' filter in its signature.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByStockCode(ByVal StockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The fund view takes a history date, product type and benchmark, and its result type comes
    ''' from DsProEqtFo even though its name matches the DsProGenBo position tables.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetMstFundView(ByVal v_strFundCode As String, ByVal v_dtHistoryDate As DateTime, ByVal v_sProductType As String, ByVal v_sIndexBenchmark As String) As DsProEqtFo.pBoDORDAVIOPositionMstHstSelectByFundViewDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFOTransByFund(ByVal v_strFundCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' The fund-group view returns a separate FundViewByFundGrp table, not the plain position table
    ''' that GetFOTransByFund returns.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoTransByFundGrp(ByVal v_strFundGrpCode As String, ByVal v_sBenchMark As String) As DsProEqtFo.FoEqtPositionTrn_FundViewByFundGrpDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetMstStockView(ByVal v_strStockCode As String, ByVal v_dtHistoryDate As DateTime) As DsProEqtFo.BoDORDAVIOPositionMstHstSelectByStockViewDataTable
    ' Start of RTC Equity

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByAll_F(ByVal v_strStockCode As String, ByVal v_sOmnibusGroup As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Active rows can be read across all stocks here or for one stock with the operation that
    ''' follows.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByActive() As DsProEqtFo.FoEqtPositionTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByStockCode_Active(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Fetches rows by one transaction ID; GetFoEqtPositionTrnByMultipleStkTrnID takes several IDs
    ''' packed into a single string.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByqStkTrnID(ByVal v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Parameterless delete; with UpdateFoEqtBatchTran and GetFoEqtBatchTrn it forms a clear,
    ''' write, read set, and each is its own request with no transaction shared between calls.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteAllTran()
    ''' <summary>
    ''' The batch table sent here is the same type GetFoEqtBatchTrn returns, so its row states
    ''' travel in the diffgram.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoEqtBatchTran(ByVal DT As DsProEqtFo.FoEqtBatchTrnDataTable)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtBatchTrn() As DsProEqtFo.FoEqtBatchTrnDataTable
    ''' <summary>
    ''' One closing price is returned per stock code as a Double.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceClosed(ByVal v_sStockCode As String) As [Double]
    ''' <summary>
    ''' The rate depends on stock, transaction mode and fund; the multi-fund and single-fund table
    ''' forms that follow take a trade date instead of a fund code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetERate(ByVal v_sStockCode As String, ByVal v_TranMode As String, ByVal v_sFundCode As String) As [Double]

    ' Start 20110715
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetExchangeRateMultiFund(ByVal v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_TranMode As String, ByVal v_dtTradeDate As Date) As DataTable
    ''' <summary>
    ''' Single-fund and single-row rate lookups both take the fund currency and a trade date; the
    ''' single-row form also takes a stock code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetExchangeRateSingleFund(ByVal v_DT As DataTable, ByVal v_sFundCurrency As String, ByVal v_dtTradeDate As Date) As DataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetExchangeRateSingleRow(ByVal v_DT As DataTable, ByVal v_sFundCurrency As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As DataTable
    ' End 20110715

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetVetoMultiFund(ByVal v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_bCrossTrade As Boolean) As DataTable
    ''' <summary>
    ''' Returns the holding for one fund and stock as a Double.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrentHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As [Double]
    ''' <summary>
    ''' The broker, trade date and Integer cycle keying matches the cycle used by the download
    ''' delete and count operations at the end of the contract.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrn_PRILEDOR_Broker_Date_Cycle(ByVal v_sCPCode As String, ByVal v_dtTradeDate As DateTime, ByVal v_iCycle As Integer) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
    ''' <summary>
    ''' Same broker and trade date keys as the cycle read, narrowed by stock code, and it returns
    ''' the general position table rather than the PRILEDOR table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrn_PRILEDOR_Broker_TradeDate_StockCode(ByVal v_sCPCode As String, ByVal v_dtTradeDate As DateTime, ByVal v_sStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable

    ''' <summary>
    ''' Only a trade date is taken, and the result is one Double.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrentPurchaseLevel(ByVal v_dtTradeDate As DateTime) As [Double]
    ''' <summary>
    ''' Takes no input and returns one Double.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrentThresholdTierAmt() As [Double]
    ''' <summary>
    ''' Rows are chosen by a Boolean start flag; the typed table returned is the one
    ''' UpdateEqtPositionMst_Broker takes back.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionMst_BrokerByStartFlag(ByVal v_bStartFlag As Boolean) As DsProEqtFo.FoEqtPositionMst_BrokerDataTable
    ''' <summary>
    ''' Accepts the broker master table the read above returns, so the client's edits and row states
    ''' travel back in the diffgram.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateEqtPositionMst_Broker(ByVal DT As DsProEqtFo.FoEqtPositionMst_BrokerDataTable)
    ''' <summary>
    ''' Broker view rows come back in the stored-procedure result table for a given stock code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBrokerViewByStockCode(ByVal v_StockCode As String) As DsProEqtFo.sp_FoEqtHoldingMst_BrokerViewDataTable
    ''' <summary>
    ''' Takes fund, stock, total units, a transaction date and an event ID, and returns nothing, so
    ''' any effect shows only in later reads.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub AutoPopulate_BrokerHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dTotalUnit As [Double], ByVal v_dtTranDate As DateTime, ByVal v_sqEventTrxId As String)

    ' End of RTC Equity
    '=================== Pricing Alert Start
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRadarStockOrderByFund_View(ByVal v_sFundCode As String) As DataTable
    ''' <summary>
    ''' Takes and returns untyped tables; the client's input table needs a table name for
    ''' serialization.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetMultiStockPriceSingleFund(ByVal v_DT As DataTable) As DataTable
    ''' <summary>
    ''' When the Boolean is set, the user ID narrows the view to that user's alerts; it is passed
    ''' either way.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceAlertView(ByVal v_sFundCode As String, ByVal v_bOnlyShowMyAlert As Boolean, ByVal v_sUserID As String) As DsProEqtFo.sp_GetPriceAlertViewDataTable
    ''' <summary>
    ''' The per-user-and-stock and per-user reads return the same Sdf table type that
    ''' UpdateFoEqtPriceAlertSdf accepts.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPriceAlertSdfByUserByStock(ByVal v_sUserID As String, ByVal v_sStockCode As String) As DsProEqtFo.FoEqtPriceAlertSdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPriceAlertSdfByUser(ByVal v_sUserID As String) As DsProEqtFo.FoEqtPriceAlertSdfDataTable
    ''' <summary>
    ''' Writes back the alert table a client fetched above, with row states carried in the diffgram.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoEqtPriceAlertSdf(ByVal v_DT As DsProEqtFo.FoEqtPriceAlertSdfDataTable)

    '=================== Pricing Alert End
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetManualByEventID(ByVal v_EventID As [String]) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
    ''' <summary>
    ''' Manual event rows can be read by event ID, ex-date or upload date, and all three reads
    ''' return the same typed table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetManualbyExDate(ByVal v_ExDate As DateTime) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
    ''' <summary>
    ''' An upload date selects rows here, as opposed to the ex-date keying of the read above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetManualbyUploadDate(ByVal v_UploadDate As DateTime) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
    ''' <summary>
    ''' Takes back the same manual-event table type the three reads return.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBoEqtEvtDeclareManualTrn(ByVal v_DT As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable)
    ''' <summary>
    ''' Removes by one event ID, while ClearOutdatedManualEvent below works from an ex-date instead.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteManualEventByEvtID(ByVal v_sEventID As String)
    ''' <summary>
    ''' Uses the ex-date passed in as its cutoff and returns nothing.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub ClearOutdatedManualEvent(ByVal v_ExDate As DateTime)
    ''' <summary>
    ''' Declared ByRef, so WCF sends the message string in both the request and the reply and the
    ''' caller's variable receives the service's value next to the Boolean result.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function ImportManualEventDec(ByRef v_ErrMsg As String) As Boolean

    '####################### CA Transaction Approval
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnForTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As DsProEqtFo.FoEqtPositionTrnDataTable
    '########################For Diplit List BBG START##########################
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBloombergExport(ByVal v_sStockCode As String) As DsProEqtFo.BloombergOrderExportDataTable
    '########################For Diplit List BBG END##########################
    ''##############################Equity STrategy START ######################################
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnHstByqStkTrnID(ByVal v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable
    ''' <summary>
    ''' Same keys as GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode, but it returns the Hst table
    ''' that UpdateFoEqtPositionTrnHst accepts.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(ByVal v_sOrderGrpID As String, ByVal v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable
    ''' <summary>
    ''' Accepts the history table type returned by the two Hst reads above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFoEqtPositionTrnHst(ByVal v_DT As DsProEqtFo.FoEqtPositionTrnHstDataTable)
    ''' <summary>
    ''' No inputs; the Boolean and any fault are the only results, and CheckExistStrategyOrder and
    ''' DeleteStrategyOrders below take no inputs either.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateStrategyOrder() As Boolean
    ''' <summary>
    ''' The strategy list is passed as one string together with stock, total units and a ratio.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateAdhocSellOrder(ByVal v_sStrategyList As String, ByVal v_sStockCode As String, ByVal v_dTotalUnit As Double, ByVal v_dRatio As Double) As Boolean
    ''' <summary>
    ''' The fund list returned here has the same type GenerateAdhocBuyOrder accepts, so a client can
    ''' edit this table and pass it straight back.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenFundListWithCashAvailable(ByVal v_sStrategyList As String, ByVal v_sStock As String) As DsProEqtFo.GenFundListWithCashAvailableDataTable
    ''' <summary>
    ''' Returns a single cash figure for one fund and stock.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundCashAvailable(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolOrderSummary() As DsProEqtFo.PoolOrderSummaryDataTable
    ''' <summary>
    ''' Full and partial withdrawal generation both take a fund code; the partial form also takes a
    ''' stock code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateFullWithdrawalOrders(ByVal v_sFundCode As String) As Boolean
    ''' <summary>
    ''' Returns a DsProGenBo master history table for one fund.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetMstEqtHoldingByFund(ByVal v_sFundCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GeneratePartialWithdrawalOrders(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRebalancingMasterView(ByVal v_sFundCode As String) As DsProEqtFo.RebalancingMasterViewDataTable
    ''' <summary>
    ''' Each check and its matching delete are separate requests with no shared transaction, so
    ''' another caller can change the orders between a check and the delete that follows it.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function CheckExistStrategyOrder() As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteStrategyOrders()
    ''' <summary>
    ''' Rebalance check and delete take a fund code, unlike the strategy pair above, which takes
    ''' none.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function CheckExistRebalanceOrder(ByVal v_sFundCode As String) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteRebalanceOrders(ByVal v_sFundCode As String)
    ''' <summary>
    ''' The withdrawal check and delete follow the same fund-keyed, two-request pattern as the
    ''' rebalance pair.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function CheckExistWithdrawalOrder(ByVal v_sFundCode As String) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteWithdrawalOrders(ByVal v_sFundCode As String)
    ''' <summary>
    ''' RTC order rows are read per stock code, while the pool RTC fund view below is read per fund
    ''' code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRTCOrderList(ByVal v_sStockCode As String) As DsProEqtFo.RTCOrderListDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolRTCFundView(ByVal v_sFundCode As String) As DsProEqtFo.PoolRTCFundViewDataTable
    ''' <summary>
    ''' Returns the fund's strategy as a plain string.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundStrategy(ByVal v_sFundCode As String) As String
    ''' <summary>
    ''' Sub-pool names and quantities arrive as two separate strings, so callers must build them in
    ''' matching order for the service to pair them.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolFundCashAvailableListing(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double, ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double, ByVal v_dTotalExpenses As Double, ByVal v_dExchangeRate As Double, ByVal v_dNetProceed As Double, ByVal v_sSubPoolList As String, ByVal v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_ListingDataTable
    ''' <summary>
    ''' The sell listing takes the buy listing's parameters plus a stock code and returns its own
    ''' _Sell table type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolFundCashAvailableListing_Sell(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double, ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double, ByVal v_dTotalExpenses As Double, ByVal v_sStockCode As String, ByVal v_dExchangeRate As Double, ByVal v_dNetProceed As Double, ByVal v_sSubPoolList As String, ByVal v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_Listing_SellDataTable
    ''' <summary>
    ''' Strategy list and fund code are both passed as strings.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRTCHoldingSummary(ByVal v_sStrategyList As String, ByVal v_sFundCode As String) As DsProEqtFo.GetRTCHoldingSummaryDataTable
    ''' <summary>
    ''' The input table is the type returned by GenFundListWithCashAvailable; quantity, ratio and
    ''' price apply to the whole order.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateAdhocBuyOrder(ByVal v_DT As DsProEqtFo.GenFundListWithCashAvailableDataTable, ByVal v_sStockCode As String, ByVal v_dOrderQty As Double, ByVal v_dRatio As Double, ByVal v_dOrderPrice As Double) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolRTCCurrentHolding(ByVal v_sPoolFundCode As String, ByVal v_sStockCode As String) As Double
    ''' <summary>
    ''' One pool holding figure is returned per fund and stock.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolSellHoldingCheck(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
    ''' <summary>
    ''' An Integer flag and an order-or-allocation string shape the cash figure for a pool fund.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPoolFundCashAvailable(ByVal v_sPoolFundCode As String, ByVal v_v_iWithFrontOfficeMovement As Integer, ByVal v_sOrderAllo As String) As Double
    ''' <summary>
    ''' The allocation table is untyped and must carry a table name; the exchange rate applies to
    ''' the whole save.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveRTCAllocation(ByVal v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String, ByVal v_dExchangeRate As Double) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetTotalRTCHolding(ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String) As Double
    ''' <summary>
    ''' The same stock and pool keys as GetTotalRTCHolding plus a percentage Double.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetTotalRTCHoldingByPctFloor(ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String, ByVal v_dPct As Double) As Double
    ''' <summary>
    ''' Pool allocation is removed by stock and transaction code, and the Boolean reports the
    ''' result; GetFoEqtPositionTrnPoolAllocationList takes the same two keys.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function DeletePoolAllocationByStock_TrnCode(ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As Boolean
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnPoolAllocationList(ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Several IDs travel in one String parameter, and the contract sets no separator, so client
    ''' and service must agree on the format.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFoEqtPositionTrnByMultipleStkTrnID(ByVal v_sMultipleStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
    ''' <summary>
    ''' Takes the same packed ID string as the read above and returns nothing.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateAllocatedPoolTradeByMultipleStkTrnID(ByVal v_sMultipleStkTrnID As String)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundWithdrawalList() As DsProEqtFo.sp_PoolWithdrawalListDataTable
    ''' <summary>
    ''' Sub-pool allocation view and the cash-or-holding figure below share the stock and buy/sell
    ''' string keys.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSubPoolFundAllocationView(ByVal v_sStockCode As String, ByVal v_sBuySell As String) As DsProEqtFo.sp_PoolSubPoolAllocationDataTable
    ''' <summary>
    ''' Returns one Double whose meaning depends on the buy/sell argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSubPoolFundCashAvailableOrHolding(ByVal v_sStockCode As String, ByVal v_sBuySell As String) As Double
    '################################### Equity Strategy End ##############################################
    '################################### PRILEDOR Download
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteAllPRILEDORDownloadByBrokerByCycle(ByVal v_sCPCode As String, ByVal v_iCycle As Integer)
    ''' <summary>
    ''' This count and DeleteAllPRILEDORDownloadByBrokerByCycle take the same broker and cycle pair. A
    ''' count read before the delete can be stale by the time the delete runs.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPRILEDORDownloadTradeCountByBrokerByCycle(ByVal v_sCPCode As String, ByVal v_iCycle As Integer) As Integer
End Interface
End Namespace
