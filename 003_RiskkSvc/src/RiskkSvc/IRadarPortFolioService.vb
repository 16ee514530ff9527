' Declares the WCF service contract that clients use to read and write position master and history
' rows, transactions and settlements, reversals, bonus freeze records, account movements, GST rate
' and client tables, and collateral and facility records, and to start batch imports, processes
' and reports. Every operation carries OperationContract plus a FaultContract for ServiceFault.
' The interface is marked ExceptionShielding, so exceptions raised in the implementing class pass
' through the Enterprise Library shielding policy before the client sees them. Data travels mostly
' as typed DataTables from several typed DataSets, with a few untyped DataTable parameters and
' results. Results come back as return values or, for several operations, through ByRef parameters
' that WCF returns in the reply. No operation sets IsOneWay, so each Sub still blocks its caller
' until the service replies or faults.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Namespace RiskkSvc
''' <summary>
''' ExceptionShielding routes any exception thrown by the implementing service through the
''' configured exception handling policy, and that policy decides which fault the client receives.
''' Callers should therefore handle faults rather than expect server exception types, messages or
''' stack traces to cross the wire.
''' </summary>
<ServiceContract(), ExceptionShielding()> _
Public Interface IRadarPortFolioService


    ''' <summary>
    ''' FaultContract declares ServiceFault as the fault detail type, so a client can catch
    ''' FaultException(Of ServiceFault) for shielded failures. The same attribute pair appears on
    ''' every operation in this contract, and a new operation needs both to fail the same way.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOInstructionTrnByID(ByVal v_sID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable

    ''' <summary>
    ''' Unfiltered read that returns the same typed table as the ID lookup above, so rows from
    ''' either call share one schema and can be merged or passed to UpdateFoDORDAVIOInstructionTrn.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOInstructionTrn() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable

    ''' <summary>
    ''' Unlike its neighbours, this returns an untyped DataTable, so the contract does not fix its
    ''' columns and the client must read them by name. WCF can serialize a DataTable only when it
    ''' has a TableName, and the schema is sent along with the rows.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOInstructionTrnByProductType(ByVal v_sProductType As String) As DataTable

    ''' <summary>
    ''' DataTable serialization keeps each row's RowState, so the service receives added, modified
    ''' and deleted rows as distinct rows. The parameter is ByVal, so changes the service makes to
    ''' the table, such as accepted changes or generated keys, never reach the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoDORDAVIOInstructionTrn(ByVal v_DT As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOInstructionTrnByStatus() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable

    ''' <summary>
    ''' Several IDs travel as one string rather than an array, so the caller and the service must
    ''' agree on how they are packed into it.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal v_sMultipleID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable

    ''' <summary>
    ''' The next operation takes the same date and stock code in the same order. The two have
    ''' different names because a WCF contract cannot expose two operations with one name, so any
    ''' further variant needs its own name or an OperationContract Name.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateMstHstBNDMaturityDate(ByVal v_dtMaturityDate As Date,
                                    ByVal v_sStockCode As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateMstHstBNDMaturityDateMstFlagOne(ByVal v_dtMaturityDate As Date, _
                                              ByVal v_sStockCode As String)
    ''' <summary>
    ''' ParamArray only helps VB callers. On the wire the criteria are a plain string array with no
    ''' names, so each value's meaning comes from its position, and clients using a generated proxy
    ''' must build the array themselves.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetMstByCommonCriteria(ByVal ParamArray v_sParam() As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable

    ''' <summary>
    ''' Parameters written without ByVal are still passed by value, which is VB's default, so the
    ''' mixed styles in this contract make no difference to the messages.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetValuation2SpecDate(v_dtValDate As Date, v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable

    ''' <summary>
    ''' Parameter names become message element names. Renaming or reordering these five filters
    ''' changes the contract and breaks clients built against it, even though VB callers that pass
    ''' values by position would still compile.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetStock(ByVal qMasterFlag As Integer, _
                  ByVal qFundCode As String, _
                  ByVal qStockCode As String, _
                  ByVal qMasterID As String, _
                  ByVal qProductType As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetDataByStock(ByVal qStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub AddPositionMstHst(ByVal DT As DsProGenBo.BoDORDAVIOPositionMstHstDataTable)

    ''' <summary>
    ''' The uploaded rows arrive as an untyped DataTable, so the contract does not enforce their
    ''' columns, and v_iType is a bare Integer whose accepted values are defined only inside the
    ''' service.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateMstHst_UnderlyingUpload(ByVal v_dtHistoryDate As Date, ByVal v_iType As Integer, ByVal v_DT As DataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetDataByHistoryDateNMasterID(ByVal v_dtHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_iMasterFlag As Integer) _
        As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetBonusFreezeTrnBYStockCode(ByVal StockCode As String) As DsProEqtBo.pvaaEqtBonusFreezeUnitTrnViewDataTable


    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetTranSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable

    ''' <summary>
    ''' ishowrelatedGL here and showRelated in AccountMovDtl are Integers, not Booleans, so callers
    ''' pass numeric flags. The two operations take the same kind of inputs but in a different
    ''' order, so each call must follow its own signature.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GenAccountMov(ByVal coID As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fundcode As String, ByVal GLcode As String, ByVal ishowrelatedGL As Integer, ByVal tranID As String) As DsProGenBo.sp_GenAccountMovementDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function AccountMovement(ByVal fromDate As Date, ByVal toDate As Date, ByVal criteria As String, ByVal fund As String, ByVal coID As String) As DsProGenBo.sp_AccountMovementDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function AccountMovDtl(ByVal coID As String, ByVal GLcode As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fund As String, ByVal showRelated As Integer, ByVal TranID As String) As DsProGenBo.sp_AccMovementDtlDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionSettMasterDetailSelectDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetSettlementMasterDetails(ByVal SettleID As String, ByVal FundCode As String, ByVal CPCode As String, ByVal SettleDate As Date) As DsProGenBo.pBoDORDAVIOSettlementMasterDetailSelectDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetUnsettleTrnByPayDateandProductType(ByVal PayDate As Date, ByVal ProductType As String) As DsProGenBo.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetUnReversedTrnByTradeDateandProductType(ByVal TradeDate As Date, ByVal ProductType As String) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetTranByEventID(ByVal TranID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetSettBySettID(ByVal Sett As String) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable

    ''' <summary>
    ''' The optional filters default to the strings "%%" for fund and stock and "%%%" for product
    ''' type, not to Nothing. Defaults are compiled only into callers that program against this
    ''' interface directly. Service metadata carries no default values, so a generated proxy makes
    ''' every parameter required and its callers must pass these patterns themselves.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetTranByTradeDate(ByVal v_dtTradeDate As Date, Optional ByVal ov_sFundCode As String = "%%", Optional ByVal ov_sStockCode As String = "%%", Optional ByVal ov_sProductType As String = "%%%") As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetSettByAccDate(ByVal v_dtAccDate As Date, Optional ByVal ov_sFundCode As String = "%%", Optional ByVal ov_sStockCode As String = "%%", Optional ByVal ov_sProductType As String = "%%%") As DsProGenBo.pBoDORDAVIOSettTranDataTable

    ''' <summary>
    ''' UpdateTranReverse and UpdateSettReverse have identical signatures. Both IDs are plain
    ''' strings, so the contract cannot catch a settlement ID passed to the transaction operation or
    ''' the reverse.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateTranReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateSettReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateTranPayDate(ByVal v_sTranID As String, ByVal v_dtPayDate As Date)


    ''' <summary>
    ''' The proceed amount is Decimal, which serializes as xs:decimal and keeps exact base-ten
    ''' values, unlike the Double amounts taken by several operations further down.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateSettlementTrnBySettleIDForCshMaturity(ByVal v_sSettleID As String, ByVal v_dbProceed As Decimal)

    ''' <summary>
    ''' The optional fund and stock filters default to "%%", the same convention as
    ''' GetTranByTradeDate. The next operation adds a transaction code filter before the optional
    ''' filters.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetSettlementView(v_sProdType As String, v_dtAccDate As Date, Optional ov_sFund As String = "%%", Optional ov_sStock As String = "%%") As DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetSettlementViewbyTrnCode(v_sProdType As String, v_dtAccDate As Date, v_sTrnCode As String, Optional ov_sFund As String = "%%", Optional ov_sStock As String = "%%") As DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable

    ''' <summary>
    ''' The transaction IDs arrive as one array and the outcome comes back as a single Boolean, so a
    ''' False result does not say which ID was affected. An exception still reaches the caller as a
    ''' fault rather than as False.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function UpdateSettlementTrnbyTrnID(v_sTrnArr As String(), v_bBackDated As Boolean, v_dtAccDate As Date, v_sPayMode As String, v_sPayRef As String, v_sRemarks As String) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub TranReverse(v_sTranID As String, v_dtNewAccDate As Date, v_dtRevDate As Date)

    ''' <summary>
    ''' Takes the same three values as TranReverse plus v_sOriEventID. A caller switching between
    ''' the two must add or drop that argument.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CouponCapitaliseReverse(v_sTranID As String, v_dtNewAccDate As Date, v_dtRevDate As Date, v_sOriEventID As String)



    ''' <summary>
    ''' The table is ByRef, so WCF sends it in the request and again in the reply, and the client's
    ''' variable is replaced by the deserialized table the service returns. An object the client
    ''' captured before the call is not updated.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddAcc(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable)

    ''' <summary>
    ''' Same ByRef round trip and the same typed table as AddAcc. After the call, read results from
    ''' the variable that was passed, not from an earlier reference to the original table.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CommitTran(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetBonusFreezeTrnByMasterID(ByVal MasterID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetBonusFreezeTrnByqFreezeID(ByVal qFreezeID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddNewBonusFreezeTrn(ByVal DT As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable)

    ''' <summary>
    ''' ParamArray criteria again travel as a positional string array. The result is the view table
    ''' type also returned by GetUnReversedTrnByTradeDateandProductType.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetAllTrnByCommonCriteria(ByVal ParamArray v_sParam() As String) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' UTFlag is Int16. A caller holding an Integer must narrow it, and a value outside -32768 to
    ''' 32767 overflows in that conversion before any message is sent.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
     Function pPriceChangeCheck(ByVal date1 As Date, ByVal date2 As Date, ByVal companyID As String, ByVal fund As String, ByVal corpEvent As String, ByVal UTFlag As Int16) As DsProGenBo.pPriceChangeCheckDataTable

    ''' <summary>
    ''' This operation and GetPriceChangeLimitByCorpEvtType return the same typed table. One takes
    ''' no filter and the other takes a single event type string, so both results can feed the same
    ''' client code.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function pGetLimitPercentage() As DsProGenBo.pGetLimitPercentageDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
     Function GetPriceChangeLimitByCorpEvtType(ByVal ABFCorpEvent As String) As DsProGenBo.pGetLimitPercentageDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub AddPositionTrn(ByVal DT As DsProGenBo.BoDORDAVIOPositionTrnDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetCshTranLookUp(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnLookUpDataTable

    ''' <summary>
    ''' Returns only a Boolean, so the caller learns yes or no for the product type and trade date,
    ''' with no detail about which records decided it.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function CheckExtUpload(ByVal v_sProdType As String, ByVal v_dtTradeDate As Date) As Boolean

    ''' <summary>
    ''' Returns nothing directly. All fourteen parameters are ByRef and WCF sends them back in the
    ''' reply: five describe the first cycle, six describe the second cycle, headed by r_bCycle2,
    ''' and three are counts. Input values the caller sets are also sent in the request.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub GetDashBoardInfo(ByRef r_iCycleSeq1 As Integer, ByRef r_sCycleDesc1 As String, ByRef r_bEODFlagCycle1 As Boolean, ByRef r_dtBizDate1 As Date, ByRef r_iMaxCycle1 As Integer, _
                      ByRef r_bCycle2 As Boolean, ByRef r_iCycleSeq2 As Integer, ByRef r_sCycleDesc2 As String, ByRef r_bEODFlagCycle2 As Boolean, ByRef r_dtBizDate2 As Date, ByRef r_iMaxCycle2 As Integer, _
                      ByRef r_iInAppPending As Integer, ByRef r_iOutAppPending As Integer, ByRef r_iOutApp As Integer)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
     Sub UpdateMstLCDNCDByStock(ByVal v_strStockCode As String, ByVal v_dtNCD As Date, ByVal v_dtLCD As Date)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetsettleTrnByAccDate(ByVal AccDate As Date) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable

    ''' <summary>
    ''' The table is ByRef and the call also returns a Boolean, so the caller gets both a flag and
    ''' the table as it stands after the service's work, which replaces the client's reference.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function UpdateSettleTranByDate(ByRef r_DTSettleTran As DsProGenBo.BoDORDAVIOSettlementTrnDataTable) As Boolean

    ''' <summary>
    ''' This is a Sub with no results, but it is not one-way, so the caller waits for it to finish.
    ''' A long run is limited by the binding's send and receive timeouts on both sides.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub PerfAttrProcess(v_dtStartDate As Date, v_dtEndDate As Date, v_sFundCode As String, v_sStockCode As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetIRSCashFlow(v_sMasterID As String) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable

    ''' <summary>
    ''' Returns a Boolean where UpdateSettReverse returns nothing. It also takes a new accounting
    ''' date and a transaction code, so the two operations cannot be swapped without changing the
    ''' call.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function SettReverse(v_sSettleID As String, v_dtRevDate As Date, v_dtNewAccDate As Date, v_sTrnCode As String) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateHstStockCode(ByVal StockCode As String, ByVal OriginMasterID As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal MasterID As String)


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateBndTrnNCDduringSecurityChange(ByVal v_sStock As String, ByVal v_dtLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_iChk As Integer)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIOPositionTrnByStockCode(ByVal StockCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIOPositionTrnCPListByTradeDate(ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable

    ''' <summary>
    ''' The Integer result carries no meaning fixed by the contract. The old and new stock codes are
    ''' both plain strings, so their order in the call is the only thing that tells them apart.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function UpdateStockCode(ByVal v_sStockCode As String, ByVal v_sNewStockCode As String, ByVal v_sKeyInBy As String, ByVal v_sStockName As String, ByVal v_sDescription As String) As Integer

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateaaDORDAVIOSqlEnqSdf(v_dtTable As dsSDFGeneral.aaDORDAVIOSqlEnqSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOSqlEnqSdfByID(v_strID As String) As dsSDFGeneral.aaDORDAVIOSqlEnqSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIOEnquirySdfByID(v_strID As String) As dsSDFGeneral.aaDORDAVIOEnquirySdfDataTable

    ''' <summary>
    ''' r_DT is ByRef and untyped. The service can hand back a different table with different
    ''' columns, and the client's variable is replaced with it.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AssignIRSVetoandLimitTable(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtTradeDate As Date, v_sStockCurr As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function LoadIRSHoldingbyStock(v_sStockCode As String, v_sStockCurr As String, v_dtAccDate As Date, v_iRange As Integer) As DataTable

    ''' <summary>
    ''' v_DT is ByRef despite its prefix, so it makes the same round trip as r_DT above. ov_bLimit
    ''' defaults to True only for callers compiled against this interface.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub IRSDTwithLimit(ByRef v_DT As DataTable, v_sStockCode As String, v_sStockCurr As String, v_sTrnMode As String, v_iRange As Integer, v_dtTradeDate As Date, Optional ByVal ov_bLimit As Boolean = True)

    ''' <summary>
    ''' Two optional trailing parameters switch the lookup to a master ID. Proxy-based callers must
    ''' pass both explicitly, because defaults are not carried in service metadata.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetIRSTrnListing(v_sFundCode As String, v_sStockCode As String, v_dtStartDate As Date, v_dtEndDate As Date, v_sTrnCode As String, Optional ByVal ov_bGetByMasterID As Boolean = False, Optional ByVal ov_sMasterID As String = "") As DsProGenBo.pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ReverseIRSEvent(v_DT As DataTable, v_dtAccDate As Date, v_dtRevDate As Date, v_bReverseAll As Boolean) As Boolean

    ''' <summary>
    ''' Returns one Double. v_dtPayDate defaults to #12:00:00 AM#, which is the Date type's default
    ''' value, the same as Nothing for a Date. v_bPV and v_dDiscRate default to False and 0, so a
    ''' direct caller can omit all three trailing arguments.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function IRSInterest(v_sMasterID As String, v_dUnit As Double, v_dFloatRate As Double, v_dFixRate As Double, v_dtValDate As Date, v_dtLCD As Date, v_dtNCD As Date, v_dtPurchaseDate As Date, v_dtMatDate As Date, v_iBasis As Integer, v_iFrequency As Integer, v_sSettleCurr As String, Optional ByVal v_bPV As Boolean = False, Optional ByVal v_dtPayDate As Date = #12:00:00 AM#, Optional v_dDiscRate As Double = 0) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function LoadIRSHoldingbyFundNStock(v_sFundCode As String, v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable

    ''' <summary>
    ''' r_DT is ByRef and untyped, with two Boolean switches. The table the caller passes is
    ''' replaced by whatever table the service sends back.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub IRSFixing(ByRef r_DT As DataTable, v_dtFixDate As Date, v_bAutoSettle As Boolean, v_bIntInAdv As Boolean)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function LoadFWDHoldingbyFundNStock(v_sFundCode As String, v_sStockCode As String, v_MasterID As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetFWDTrnListing(v_sFundCode As String, v_sStockCode As String, v_dtStartDate As Date, v_dtEndDate As Date, v_sTrnCode As String) As DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable

    ''' <summary>
    ''' Returns a Boolean, like ReverseIRSEvent. Here the target is named by a master ID and stock
    ''' code rather than passed in a table.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ReverseFWDEvent(v_sMasterID As String, v_dtRevAccDate As Date, v_dtRevDate As Date, v_sStockCode As String) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function IRSCshFlow(v_sFundCode As String, v_sStockCode As String, v_sMasterID As String, v_sIRSType As String) As DsProDevBo.spGenIRSCashFlowDataTable

    ''' <summary>
    ''' Returns a String alongside the group ID passed in. Its content is decided by the service,
    ''' not by the contract.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function UpdateInvEventTrn(v_DTInvEvt As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable, v_sGroupID As String) As String

    ''' <summary>
    ''' v_sTop is declared Integer despite its prefix, so callers pass a number.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetInvEvtGrpIDLookup(v_sEvtDecID As String, v_sTop As Integer) As DsProEqtBo.InvEventLookupDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetInvEvtGrpRec(v_sGroupID As String) As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable

    ''' <summary>
    ''' v_iUploadFlag is an Integer, as in GetGSTByUploadFlag, so both operations take the same
    ''' numeric flag values.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTTrnByFundNPayDate(v_sFundCode As String, v_dtPayDate As Date, v_dtEndate As Date, v_iUploadFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(v_TBDate As Date, v_sqFundCode As String, v_sGLCode As String) As DsProGenBo.BoDORDAVIODailyTrialBalanceMstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTAmtNServAmtbyTBDateNShortGL(v_TBDate As Date, v_sGSTGL As String, v_sServGL As String) As DsProGenBo.pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTTrnByInvNo(v_sInv As String) As DsProGenGST.BoAAAGSTPaymentTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTByUploadFlag(v_iFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable

    ''' <summary>
    ''' The GST rate and client tables each have a full read, a keyed read and a ByVal update. A
    ''' client can load either table, edit rows and send it back, but it will not see keys or states
    ''' that the service changes.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTRateSdf() As DsProGenGST.aaAAAVATRateSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTClientSdf() As DsProGenGST.aaAAAGSTClientSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTRateSdfByCountryNDate(v_sCountry As String, v_EffectiveDate As Date) As DsProGenGST.aaAAAVATRateSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGSTClientSdfByClientCode(v_sClientCode As String) As DsProGenGST.aaAAAGSTClientSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateGSTRate(v_DT As DsProGenGST.aaAAAVATRateSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateGSTClient(v_DT As DsProGenGST.aaAAAGSTClientSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetGAFByDate(v_StartDate As Date, v_EndDate As Date) As DsProGenGST.sp_GenerateGAFTxtDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetEqtImpairmentHolding(v_sFundCode As String, v_sStockCode As String, v_dtDate As Date) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable

    ''' <summary>
    ''' Returns an untyped DataTable, so its columns are not fixed by the contract. v_iBasis is an
    ''' Integer whose values are defined by the service.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetMultiPurposeCorpEvtHolding(v_sStockCode As String, v_iBasis As Integer, v_dtValueDate As Date, v_dtAccDate As Date) As DataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetCollateralByMasterID(ByVal MasterID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetCollateralByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddNewCollateral(ByVal DT As DsProCshBo.BoCshCollateralMstTrnDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddNewFacility(ByVal DT As DsProCshBo.BoCshFacilityTrnDataTable)

    ''' <summary>
    ''' Takes only the facility ID string and returns nothing, so the caller sees failure only as a
    ''' fault.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub ReverseFacility(ByVal qFACID As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetFacilityByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshFacilityTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetCorpEvtSplitList(v_dtTradeDate As Date, v_sTrnCode As String, v_sFundCode As String, v_sStockCode As String) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetCorpEventAfterSplit(v_sEventID As String, v_dtStartDate As Date, v_dtEndDate As Date, v_sFundCode As String, v_sStockCode As String, v_sTrnCode As String) As DsProEqtBo.spGetCorpEvtSplitDataDataTable

    ''' <summary>
    ''' Two Booleans decide how the untyped v_DT is saved. Because they are positional and the same
    ''' type, swapping them still compiles.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function SaveSplitCorpEvtTrn(v_DT As DataTable, v_dtAccDate As Date, v_dtRevDate As Date, v_sRemarks As String, v_bSplit As Boolean, v_bBatch As Boolean) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetTranbyAssetClassTrnCodeFundStock(v_sAssetClass As String, v_sTrnCode As String, v_sFund As String, v_sStock As String, v_dtAccDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' Amounts, expenses, unit and price are all Double, so their order in the call is the only
    ''' thing that tells them apart.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddCouponCapitalisation(v_sEventID As String, v_dAmount As Double, v_dExpenses As Double, v_dtAccDate As Date,
                                v_dUnit As Double, v_dPrice As Double, v_sRemark As String)

    ''' <summary>
    ''' Takes 23 positional scalars, many of them Double. Swapping two arguments of the same type
    ''' compiles and sends wrong values without any error.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddBNDMultipurposeTrn(v_sFund As String, v_sStock As String, v_sMasterID As String, v_iTrnMode As Integer, v_dtAccDate As Date, v_dtValueDate As Date, v_dtReversalDate As Date, v_dUnit As Double, v_dPrice As Double, v_dYield As Double, v_dAmount As Double, v_dExpenses As Double, v_dAmorAccre As Double, v_dPreAcq As Double, v_sRemark As String, v_dtMaturityDate As Date, v_dExchangeRate As Double, v_dIncome As Double, v_sInvType As String, v_sParcelID As String, v_sCPCode As String, v_dCost As Double, v_dGains As Double)

    ''' <summary>
    ''' Takes the same 23 parameters as AddBNDMultipurposeTrn plus v_dDailyProfit and v_dtLCD at the
    ''' end, so one caller can share argument-building code between the two.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddBNDP2PTrn(v_sFund As String, v_sStock As String, v_sMasterID As String, v_iTrnMode As Integer, v_dtAccDate As Date, v_dtValueDate As Date, v_dtReversalDate As Date, v_dUnit As Double, v_dPrice As Double, v_dYield As Double, v_dAmount As Double, v_dExpenses As Double, v_dAmorAccre As Double, v_dPreAcq As Double, v_sRemark As String, v_dtMaturityDate As Date, v_dExchangeRate As Double, v_dIncome As Double, v_sInvType As String, v_sParcelID As String, v_sCPCode As String, v_dCost As Double, v_dGains As Double, v_dDailyProfit As Double, v_dtLCD As Date)
    
    ''' <summary>
    ''' v_DT is ByRef despite its prefix, so the FRX rows return to the caller after the service has
    ''' processed them.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddMultiFRXTrn(ByRef v_DT As DataTable, v_dtAccDate As Date)

    ''' <summary>
    ''' Amounts mix Decimal and Double. Three values each have a Boolean companion: the maturity
    ''' date, the valuation method and the Integer v_iCshMstAcrVal. The contract always carries the
    ''' value, so callers must supply one even when its companion flag is False.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AddMultipurposeTrn(v_DT As DataTable, v_sEditType As String, v_dtHstDate As Date, v_dtAccDate As Date, v_dUnit As Decimal, v_dExFaceValue As Decimal, v_dPrice As Double, v_dCostSC As Decimal, v_dPreAcqSC As Decimal, v_dIncome As Decimal, v_dExpenses As Decimal, v_dAmortAccre As Decimal, v_dGains As Decimal, v_bImpairment As Boolean, v_dGrossProceed As Decimal, v_dNetProceed As Decimal, v_dExchgRate As Double, v_dPurchaseYTM As Double, v_dAmortYTM As Double, v_dRefPrice As Double, v_dtMatDate As Date, v_bChgMatDate As Boolean, v_sValMethod As String, v_bChgValMethod As Boolean, v_iCshMstAcrVal As Integer, v_bChgCshMstAcrVal As Boolean, v_sCPCode As String, v_sRemarks As String, v_sRefNo As String)

    ''' <summary>
    ''' Returns nothing and has no ByRef parameter, so whatever it generates is not delivered to the
    ''' caller through this contract.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenCSVRamEcl(GenDate As Date)

    ''' <summary>
    ''' The message comes back through ByRef r_sMesg. This operation and UpdateMstWithPSECL share
    ''' one signature, and both report in that string rather than through a return value.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateMstWithSPPI(ByVal dtProcessDate As Date, ByRef r_sMesg As String)


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateMstWithPSECL(ByVal dtProcessDate As Date, ByRef r_sMesg As String)


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GenerateSPPIPassFailReport(v_dtReportDate As Date) As DsProBndBo.SPPIPassFailReportDataTable


    ''' <summary>
    ''' Reads the table type that UpdateBoAAASSPIHst accepts, so a client can fetch rows by date and
    ''' stock, edit them and send them back.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetBoAAASSPIHstByDateStock(ByVal v_dtDate As Date, ByVal v_sStockCode As String) As DsProBndBo.BoAAASPPIHstDataTable


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateBoAAASSPIHst(ByVal v_dt As DsProBndBo.BoAAASPPIHstDataTable)


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date)

    ''' <summary>
    ''' Returns a Boolean plus two ByRef strings, a message and an error message.
    ''' ImportECL_StagingPolicy uses the same shape, so callers can handle both imports the same
    ''' way.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ImportTmpBPAMERS_Staging(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ImportECL_StagingPolicy(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GenerateECLDiminutionReport(v_dtReportDate As Date) As DsProBndBo.ECLDiminutionReportDataTable

    ''' <summary>
    ''' Returns the same typed table as GetStock, GetDataByStock and GetDataByHistoryDateNMasterID,
    ''' so the results of all four can share client code and be merged.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GetMultiPurposeHolding(v_dtHistoryDate As Date, v_sFundCode As String, v_sStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

End Interface
End Namespace
