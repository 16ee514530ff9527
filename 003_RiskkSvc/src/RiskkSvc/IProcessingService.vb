' Defines the WCF contract through which callers start processing runs and record transactions,
' grouped into regions for uploads, event creation, rolling, revaluation, NAV, trial balance and
' accruals. Every operation is a request-reply OperationContract that declares ServiceFault as its
' fault detail, and the ExceptionShielding attribute on the interface sends unhandled exceptions
' through an Enterprise Library exception-handling policy so callers get faults, not raw
' exceptions. Results come back as a Boolean or String return value or through ByRef parameters,
' which WCF carries in both the request and the reply. Several groups of operations share one
' parameter shape, so a change to one member of a group usually has to be mirrored in the others.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports System.Data.SqlClient

Namespace RiskkSvc
''' <summary>
''' ServiceContract gives no Name or Namespace, so WCF uses the interface name and its default
''' namespace; renaming the interface changes the contract that clients bind to. ExceptionShielding
''' with no argument uses its default policy name, and that policy must exist in configuration for
''' the shielding to convert exceptions. WCF names each operation after its method, so adding a
''' second overload with the same name makes the service host fail when it builds the contract.
''' </summary>
<ServiceContract(), ExceptionShielding()>
Public Interface IProcessingService

#Region "Pre-EOD"

    ''' <summary>
    ''' Takes no arguments and returns nothing. Because no operation here sets IsOneWay, the caller
    ''' still blocks until the call ends, and a failure reaches it only as a ServiceFault.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateSettleBankAcc()

    ''' <summary>
    ''' Results come back three ways: the Boolean return and the three ByRef text parameters. The
    ''' Optional defaults (True, 0 and an empty string) are filled in by the VB compiler at the call
    ''' site. WSDL carries no default values, so a proxy generated from metadata has to pass every
    ''' argument. When a VB caller omits the Optional ByRef r_sSODEODExp, the compiler passes a
    ''' temporary, so any text the service puts there is dropped before it reaches that caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ExecFunction(ByVal v_sFunctionName As String, ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByVal bSkip As Boolean, Optional ByVal v_bCheckUpdSeq As Boolean = True, Optional ByVal v_iAdHocSODEODFlag As Integer = 0, Optional ByRef r_sSODEODExp As String = "") As Boolean

    ''' <summary>
    ''' Takes the same function-name string and cycle number that ExecFunction takes first, but
    ''' returns no status, so errors surface only as faults.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateSODEOD(ByVal strFunction As String, ByVal iCycle As Integer)

    ''' <summary>
    ''' Date and DateTime are the same System.DateTime type in VB, so mixing them across this
    ''' contract changes nothing on the wire. The DateTime Kind is serialized with the value,
    ''' though, so a Local date read on a host in another time zone can arrive shifted.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AdhocPriceUpload(ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, v_dtPriceDate As DateTime)

    ''' <summary>
    ''' Takes no input other than its two ByRef strings. WCF still sends the caller's starting
    ''' values for them in the request, so callers should pass empty strings if the service is not
    ''' meant to see old text.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AdhocUploadIndex(ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    ''' <summary>
    ''' Shares its shape with UploadCcySCBVCAMTranProc below: a process date in, then message and
    ''' error text out through ByRef strings.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UploadPriceSCBVCAMTranProc(ByVal dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMsg As String)

    ''' <summary>
    ''' Unlike the two SCBVCAM uploads, this one also takes a cycle number, and it puts the cycle
    ''' before the date.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UploadPriceDP(v_iCycle As Integer, ByVal dtPriceDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UploadCcySCBVCAMTranProc(ByVal dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    ''' <summary>
    ''' This operation and the next two have the same shape: no inputs, and only a message and an
    ''' error string returned by reference.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateBetaXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateRatingBondWeb(ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateIssuerSizeXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String)

    ''' <summary>
    ''' The DataTable is ByVal, so rows the service adds or changes are not sent back. Text comes
    ''' back twice, as the String return value and through r_sMsg. DataContractSerializer refuses to
    ''' serialize a DataTable whose TableName is empty, so the caller must name the table before
    ''' calling.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function ImportMarketCapNYield(ByVal v_dtimport As DataTable, ByRef r_sMsg As String) As String

    ''' <summary>
    ''' Unlike most operations here, the error text comes before the message. Both are String, so
    ''' swapping the arguments compiles without a warning.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub ImportBndSecFrmBloombergTxt(ByVal v_sPath As String, ByRef r_sErrMsg As String, ByRef r_sMsg As String)

#End Region

#Region "Cash"

    ''' <summary>
    ''' LastColValue has no ByVal or ByRef keyword, and VB parameters default to ByVal. All eighteen
    ''' parameters are inputs, so the caller learns the outcome only from a normal return or a
    ''' fault.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CreateMargin(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sFacilityID As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, LastColValue As Double)

    ''' <summary>
    ''' The table and the start and end dates go in by value, and only error text comes back. The
    ''' DataTable needs a TableName to serialize.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateSpecialIndex(ByVal v_DT As DataTable, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sErrMsg As String)

    ''' <summary>
    ''' The table, the new-record flag, the integer flag and the status string are all inputs. With
    ''' nothing returned, a change the service makes to the table does not reach the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SaveGSTPmt(ByVal v_DT As DataTable, ByVal v_bNew As Boolean, ByVal v_iUPFlag As Integer, ByVal v_sAppStat As String)

    ''' <summary>
    ''' iRec is the only output, an Integer passed ByRef. WCF also sends the caller's starting value
    ''' of it to the service.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SplitServNGSTFee(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_sPmtType As String, ByVal v_dtPayDate As Date, ByVal v_bPayment As Boolean, ByVal v_iUTFlag As Integer, ByRef iRec As Integer)

    ''' <summary>
    ''' All three arguments are passed by value and nothing comes back, so success can only be
    ''' inferred from the absence of a fault.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateGAFTrn(ByVal v_SQL As String, ByVal v_bdtEnd As Date, ByVal v_GSTSQL As String)

    ''' <summary>
    ''' This Boolean function and the next two each return their status twice: as the Boolean result
    ''' and as text through ByRef parameters.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GenerateBloombergIntegrationUnits(ByVal v_dtHistDate As Date, ByRef r_sRemark As String) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GenerateDistributionEqualisationtoMJ(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundGrpCode As String, ByRef r_sRemark As String, ByRef r_sErrMsg As String) As Boolean

    ''' <summary>
    ''' v_dtAccDate is declared DateTime here and Date elsewhere; both are the same type.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function TransferRealFX(ByVal v_sFundCode As String, ByVal v_dtAccDate As DateTime, ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean

    ''' <summary>
    ''' Only the message comes back. The stock cycle number is the only input.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SodGenTranCsh(ByVal v_iStkCycle As Integer, ByRef r_sMesg As String)

    ''' <summary>
    ''' v_sErrMsg is the one ByRef parameter, so it carries error text back even though its prefix
    ''' matches the inputs. The other twenty-eight values are inputs. A long positional list like
    ''' this is easy to misalign, and many neighbouring parameters share the Double type, so a
    ''' swapped argument will not be caught at compile time.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function SaveUTFPositionTrn(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As DateTime, ByVal v_PayDate As DateTime, ByVal v_AccDate As DateTime, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByRef v_sErrMsg As String) As Boolean

    ''' <summary>
    ''' Takes the same three inputs as RollExchange below, but only this operation returns error
    ''' text.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollExchangeRate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByRef r_sErrMsg As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollExchange(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String)

    ''' <summary>
    ''' Three separate dates are taken for accounting, settlement and billing. They are all the same
    ''' DateTime type, so argument order is the only protection against mixing them up.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateSBLBillingArchiveMst(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dtBillDate As Date, ByVal v_sRemarks As String)

#End Region

#Region "Equity"
    ''' <summary>
    ''' The two integer flags are passed through unchecked by the contract, so any Integer can
    ''' arrive.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollEQTExpenses(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iExpFlag As Integer, ByVal v_iGSTExpFlag As Integer)
#End Region

#Region "Bond"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateRadarAudit(ByVal ValueDate As Date, ByVal bClearFlag As Boolean)

    ''' <summary>
    ''' The Optional fund defaults to Nothing, not an empty string. A VB caller that omits it sends
    ''' a null string, which differs from the "" default that the revaluation operations use.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateBndCoupon(ByVal v_iCycle As Integer, ByRef r_sMsg As String, ByRef r_sErrMsg As String, ByVal v_dtNCDDate As Date, ByVal v_sStock As String, Optional ByVal ov_sFund As String = Nothing)

    ''' <summary>
    ''' Ends with the same two flags as FRXBatchUpload, v_bAutoSettle and v_bEdit, so the
    ''' single-deal and batch paths take the same switches.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub FRXEvent(ByVal v_DT As DataTable, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sBuyCurrCode As String, ByVal v_sSellCurrCode As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_dWSExchangeRate As Double, ByVal v_sStockCode As String, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)

    ''' <summary>
    ''' Takes only the table and the two flags, so each deal's details travel as rows in the
    ''' DataTable rather than as parameters.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub FRXBatchUpload(ByVal v_DT As DataTable, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)

#End Region

#Region "FX Position"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateCurrencyShadow(ByVal v_FundCode As String, ByVal v_dtStartDate As Date)

#End Region

#Region "UTF Position"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateAssetCode(ByVal v_StockCode As String, ByVal dt_StartDate As Date, ByVal dt_EndDate As Date, ByVal v_FundCode As String, ByVal v_AssetCode As String, ByVal v_KeyInBy As String)

#End Region

#Region "Roll Summarised GL to MemberXLS "

    ''' <summary>
    ''' Takes the same leading cycle number as the other cycle-driven operations, plus fund, stock
    ''' and product type as text.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub TargetEODCorrection(ByVal v_iCycle As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal r_sMesg As String, ByVal r_sErrMesg As String)

#End Region

#Region "Roll Forward"
    ''' <summary>
    ''' Begins a family of three operations that share cycle, valuation type, a DateTime range, and
    ''' an Optional fund and stock code that default to "". None of the three returns anything.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CSHReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

    ''' <summary>
    ''' Identical to CSHReDiminution except for the extra Optional o_bReCalcInt, which defaults to
    ''' False. The line continuation does not change the signature.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BondReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", _
                    Optional ByVal o_bReCalcInt As Boolean = False)
    ''' <summary>
    ''' Same shape as CSHReDiminution, so calls can be switched between the two by name alone.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BidRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

    ''' <summary>
    ''' The transaction ID array is ByVal, so the whole array is serialized in the request and
    ''' changes the service makes to it are not returned. The settled and failed totals come back
    ''' through ByRef Integers. A caller can check, for example, that 10 IDs sent gave totals of 8
    ''' and 2.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String, ByRef r_iSettTotal As Integer, ByRef r_iFailedTotal As Integer)

    ''' <summary>
    ''' v_bShowMsg is an input only. Warning text comes back through r_sWarningMsg whatever that
    ''' flag is set to.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollSBL(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_bShowMsg As Boolean, ByRef r_sWarningMsg As String)


    ''' <summary>
    ''' The second argument is a String, so the contract does not limit which placement case values
    ''' can be sent.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UploadAllTypeCashBatchUpload(ByVal v_DT As DataTable, ByVal casePlacement As String)
    ''' <summary>
    ''' All seven parameters are ByRef, so each DataTable is serialized in the request and again in
    ''' the reply, along with the error text and three completion counters. Three large tables
    ''' therefore cross the wire twice per call.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub NorrotorCashPlacementProcessing(ByRef v_DT As DataTable, ByRef v_sDTSettle As DataTable, ByRef v_sDTForeign As DataTable, ByRef v_sErrMsg As String, ByRef numDonePlacement As Integer, ByRef numDoneSettle As Integer, ByRef numDoneForeign As Integer)
    ''' <summary>
    ''' This is the single-table counterpart of the placement call. The table, the error text and
    ''' the completion count are all ByRef and come back in the reply.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub NorrotorCashMaturityProcessing(ByRef v_DT As DataTable, ByRef v_sErrMsg As String, ByRef numDone As Integer)


#End Region

#Region "Uplift"
    ''' <summary>
    ''' v_sTransfer is declared Boolean despite its prefix. All twenty-seven parameters are inputs,
    ''' so nothing comes back to the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpliftMM(ByVal v_sUpliftCshID As String, ByVal v_dbRate As Double, ByVal v_sTransfer As Boolean, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dIntReceive As Double, ByVal v_sParcelID As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sKeyInBy As String)
#End Region

#Region "Bond"


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateInvestmentType(ByVal v_sMasterID As String, ByVal v_dtAccDate As Date, ByVal v_sInvType As String)

    ''' <summary>
    ''' Takes four dates and the v_bReverseFlag switch. The dates share one type, so only their
    ''' position tells them apart.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub UpdateBndLCDNCD(ByVal v_sStock As String, ByVal v_dtChgLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_dtRevDate As Date, ByVal v_dtBackDated As Date, ByVal v_bReverseFlag As Boolean)

#End Region

#Region "SBL"

    ''' <summary>
    ''' Opens the revaluation family used again for IRS, FWD, equity, DEV, DCI, cash and bond:
    ''' cycle, valuation type, a DateTime range, ByRef warning text, and an Optional fund and stock
    ''' code that default to "".
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SblRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "IRS"

    ''' <summary>
    ''' The only Optional parameter is the last one, ov_sEventTrxID, which defaults to "".
    ''' Everything before it must be passed in order, including the four float and swap rates and
    ''' the two float index codes.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SaveIRSTrn(ByVal v_DT As DataTable, ByVal v_sIRSType As String, ByVal v_sStockCode As String, _
                   ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, _
                   ByVal v_dtAccDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, _
                   ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_dWSCoupon As Double, _
                   ByVal v_iExcelBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sFloatIndex As String, ByVal v_dFloatRate As Double, ByVal v_dLCDFloatRate As Double, _
                   ByVal v_sRemarks As String, ByVal v_sValCode As String, _
                   ByVal v_dCCoRate As Double, ByVal v_dCSwapRate As Double, ByVal v_dCLCDCoRate As Double, ByVal v_dCLCDSwapRate As Double, ByVal v_sCCoFloatIndex As String, ByVal v_sCSwapFloatIndex As String, ByVal v_bIntInAdv As Boolean, Optional ByVal ov_sEventTrxID As String = "")

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub SaveCashTransfer(ByVal v_DT As DataTable)

    ''' <summary>
    ''' RollIRS, RollFWD and RollDerivative share this shape: one date, ByRef warning text, and an
    ''' Optional fund, stock and master ID that each default to Nothing. Omitted filters therefore
    ''' arrive as null strings, not as "".
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollIRS(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing, Optional ByVal ov_sMasterID As String = Nothing)

    ''' <summary>
    ''' Unlike RollIRS, fund and stock are required here, and there is no master ID.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollLNK(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String)


    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollFWD(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing, Optional ByVal ov_sMasterID As String = Nothing)

    ''' <summary>
    ''' v_dWithCostChange is declared Boolean despite its prefix. Warning text is returned after the
    ''' inputs.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollEQT(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dWithCostChange As Boolean, ByRef r_sWarningMsg As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollDerivative(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal v_sFundCode As String = Nothing, Optional ByVal v_sStockCode As String = Nothing, Optional ByVal v_sMasterID As String = Nothing)

    ''' <summary>
    ''' v_bSkipVal is Optional and defaults to False, so a VB call that leaves it out does not skip.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollCSHNew(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, Optional ByVal v_bSkipVal As Boolean = False)

    ''' <summary>
    ''' startDate is a nullable Date that defaults to Nothing, so when a VB caller omits it the
    ''' value arrives with HasValue False, not as a date. fundCode likewise arrives as a null
    ''' string.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollCashTran(ByVal v_TranID As String, Optional ByVal fundCode As String = Nothing, Optional ByVal startDate As Date? = Nothing)

    ''' <summary>
    ''' Same inputs as the Optional ones on RollIRS, but every parameter is required here, including
    ''' ov_bSkipVal.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollBondService(ByVal v_dtStartDate As Date, ByRef r_sWarningMsg As String, ByVal ov_sFund As String, ByVal ov_sStock As String, ByVal ov_sMstID As String, ByVal ov_bSkipVal As Boolean)


#End Region

#Region "Upliftment"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub ReverseUpliftment(ByVal v_sqMasterID As String)
#End Region

#Region "RR MODULE"


    ''' <summary>
    ''' The haircut travels as a Double, and collateral and margin rows travel as two separate ByVal
    ''' DataTables. Each table needs a TableName to serialize, and the service's changes to them are
    ''' not returned.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub ReverseRepoToCshEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, _
                              ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, _
                              ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, _
                              ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, _
                              ByVal v_sSettleGroupOmnibus As String, ByVal v_sHairCut As Double, ByVal RR As Boolean, ByVal DTCol As DataTable, ByVal DTMargin As DataTable)

#End Region

#Region "Re-creation FWD - Unwinding"
    ''' <summary>
    ''' The exchange rate and the two forward-point values are Decimal, which serializes as an exact
    ''' decimal. The amounts and reference prices are Double, so they carry binary floating-point
    ''' rounding.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RecreateFWDEvent(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtFixDate As Date, _
                          ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, ByVal v_sCPCode As String, ByVal v_dExRate As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, _
                          ByVal v_dClientRefPrice As Double, _
                          ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, _
                          ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_bReverse As Boolean, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, ByVal v_sValCode As String, _
                          ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As Date, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double)

#End Region

#Region "Re-creation Cash Event - Unwinding"
    ''' <summary>
    ''' EditReverseRollCashEvent below takes exactly the same twenty-three parameters in the same
    ''' order. Each back-dated flag is paired with its own explicit date.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RecreateCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer)

#End Region

#Region "Create Buffer Account Event"
    ''' <summary>
    ''' Shares most parameters with RecreateCashEvent but has no transaction code first. It adds
    ''' v_sBACode and v_iPaidAmount, the latter declared Double despite its prefix.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CreateBAEvent(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sBACode As String, ByVal v_iPaidAmount As Double)

#End Region

#Region "Loan"
    ''' <summary>
    ''' Principal, interest, penalty, expenses and net proceeds are Decimal, while the rates are
    ''' Double. ov_bAutoSettle is Optional and defaults to False.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub LoanEVT(ByVal v_sEventID As String, ByVal v_sMasterID As String, ByVal v_dtTradeDate As DateTime, ByVal v_dtAccDate As DateTime, ByVal v_dtSettleDate As DateTime, ByVal v_dtValueDate As DateTime, ByVal v_sLoanAccCode As String,
                ByVal v_sFundCode As String, ByVal v_dSCNetProceed As Decimal, ByVal v_sTrnCode As String,
                ByVal v_dPrincipalAmt As Decimal,
                ByVal v_dIntRate As Double, ByVal v_dIntAmt As Decimal, ByVal v_dPenaltyRate As Double,
                ByVal v_dPenaltyAmt As Decimal,
                ByVal v_dExpenses As Decimal, ByVal v_dExRate As Double,
                ByVal v_dtLPD As DateTime, ByVal v_dtNPD As DateTime, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sParcelID As String, Optional ByVal ov_bAutoSettle As Boolean = False)

#End Region

#Region "LNK"
    ''' <summary>
    ''' Twenty-six inputs are passed by value, and only r_sMesg, the last parameter, returns text to
    ''' the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub LNKEvent(ByVal v_DT As DataTable, ByVal v_sParcelID As String,
                 ByVal v_sTrnCode As String,
                 ByVal v_sStockCode As String,
                 ByVal v_dtTradeDate As Date,
                 ByVal v_dtMaturityDate As Date,
                 ByVal v_dtSettleDate As Date,
                 ByVal v_dtExpiryDate As Date,
                 ByVal v_sCPCode As String,
                 ByVal v_sSettCur As String,
                 ByVal v_sCurrencyPair As String,
                 ByVal v_dYTBank As Double,
                 ByVal v_sRemarks As String,
                 ByVal v_bReplaceMatDate As Boolean,
                 ByVal v_bAutoSettle As Boolean,
                 ByVal v_dStrikeRate As Double,
                 ByVal v_dSpotRate As Double,
                 ByVal v_dtPlaceAccDate As Date,
                 ByVal v_dtMatAccDate As Date,
                 ByVal v_dExpRate As Double,
                 ByVal v_dPriceMultiple As Double,
                 ByVal v_sUnderlyingAsset As String,
                 ByVal v_iExcelBasis As Integer,
                 ByVal v_sValCode As String,
                 ByVal v_sDerType As String,
                 ByVal v_dLNPrice As Double,
                 ByRef r_sMesg As String)

#End Region

#Region "IRS Revaluation"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub IRSRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "Accrual / Expenses Generation"

    ''' <summary>
    ''' Unlike its neighbours, this operation takes its cash rows as a DataTable named CShDT, placed
    ''' after the cycle and the two text parameters.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenSpecialCshMaturity(ByVal v_iCycle As Integer, ByVal r_sMesg As String, ByVal r_sErrMsg As String, ByVal CShDT As DataTable)

    ''' <summary>
    ''' Only r_sMesg is ByRef here, so it is the only text that can reach the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenerateBndMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_dtMaturityDt As Date, ByVal v_sStock As String, ByVal v_sFund As String)

#End Region

#Region "FWD Revaluation"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub FWDRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_strWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "Equity Revaluation"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub EQTRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "EOD Valuation"
    ''' <summary>
    ''' intRowBar is an Integer defaulting to Nothing, which VB turns into 0. o_bRecalcInt defaults
    ''' to False. The single history date replaces the date range used by the revaluation
    ''' operations.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub EodBndValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As DateTime, ByVal r_strMesg As String, ByVal r_strErrMesg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bRecalcInt As Boolean = False, Optional ByVal intRowBar As Integer = Nothing)

#End Region

#Region "Edit Mode Roll"
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub EditReverseRollCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer)

#End Region

#Region "DEV Revaluation"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub DEVRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef v_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")


    ''' <summary>
    ''' All three outputs are ByRef strings: message, status and transaction ID. The input deal
    ''' arrives as rows in a ByVal DataTable.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub DevDeal(ByVal v_DT As DataTable, ByRef r_sMsg As String, ByRef r_sStatus As String, ByRef r_sTrnID As String)

#End Region

#Region "DCI Revaluation"

    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub DCIRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "Cash Re-valuation"
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CSHRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "")

#End Region

#Region "Bond Re-valuation"
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BondRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByRef r_sWarningMsg As String, Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "", Optional ByVal o_bReCalcInt As Boolean = False)

#End Region

#Region "Adhoc accounting"
    ''' <summary>
    ''' The stock, transaction code and dates are passed once alongside the table, so they apply to
    ''' the call as a whole rather than per row.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BndSaveBackDatedTransactions(ByVal v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTran As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double,
                                             ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer,
                                             ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date)

    ''' <summary>
    ''' Takes exactly the same parameters as BndBackDatedTran below, plus v_sBNDTrnID at the end. A
    ''' parameter added to one of the two has to be added to the other to keep them aligned.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BndBackDatedTranwithUpdateStatus(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                           ByVal v_sBndBuyTrnID As String,
                                           ByVal v_dMarketValue As Double,
                                           ByVal v_dProceed As Double,
                                           ByVal v_dUnit As Double,
                                           ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date,
                                           ByVal v_dtValueDate As Date,
                                           ByVal v_dtAccDate As Date,
                                           ByVal v_dYield As Double,
                                           ByVal v_sCPCode As String,
                                           ByVal v_dPrice As Double,
                                           ByVal v_iCrossTrade As Integer,
                                           ByVal v_iTranMethod As Integer,
                                           ByVal v_sRemarks As String,
                                           ByVal v_dtLCD As Date,
                                           ByVal v_dtNCD As Date,
                                           ByVal v_dExchgRate As Double,
                                           ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double,
                                           ByVal v_dWSProfit As Double,
                                           ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String,
                                           ByVal v_sBNDTrnID As String)
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub BndBackDatedTran(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                           ByVal v_sBndBuyTrnID As String,
                                           ByVal v_dMarketValue As Double,
                                           ByVal v_dProceed As Double,
                                           ByVal v_dUnit As Double,
                                           ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date,
                                           ByVal v_dtValueDate As Date,
                                           ByVal v_dtAccDate As Date,
                                           ByVal v_dYield As Double,
                                           ByVal v_sCPCode As String,
                                           ByVal v_dPrice As Double,
                                           ByVal v_iCrossTrade As Integer,
                                           ByVal v_iTranMethod As Integer,
                                           ByVal v_sRemarks As String,
                                           ByVal v_dtLCD As Date,
                                           ByVal v_dtNCD As Date,
                                           ByVal v_dExchgRate As Double,
                                           ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double,
                                           ByVal v_dWSProfit As Double,
                                           ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String)

#End Region

#Region "Net Asset Value"
    ''' <summary>
    ''' Takes a DateTime range with fund and stock. r_RtnErr is passed by value.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollGains(ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByVal r_RtnErr As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String)

    ''' <summary>
    ''' The Boolean v_bFG is the last parameter, and RollTrialBalance takes the same switch.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollNAV(ByVal v_iCycle As Integer, ByVal v_dtNavDate As Date, ByVal v_sFundCode As String, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal v_bFG As Boolean)

#End Region

#Region "Trial Balance"
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollTrialBalance(ByVal v_dtStartDate As DateTime, ByVal v_sFundCode As String, ByVal v_bFG As Boolean)

#End Region

#Region "Roll all Services"
    ''' <summary>
    ''' The product type, fund, stock and master ID are all required Strings. The contract itself
    ''' does not stop an empty string from being sent for any of them.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollService(ByVal v_dtStartDate As DateTime, ByVal v_sProdType As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String)

    ''' <summary>
    ''' Only warning text comes back. The inputs are a start date and a fund code.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub RollCashFXAvgCost(ByVal v_dtStartDate As DateTime, ByVal v_sFundCode As String, ByRef r_sWarningMsg As String)

    ''' <summary>
    ''' r_iRec is the ByRef count returned. v_bPostJou is an input switch.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub GenFundAcrrualFee(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByVal v_bPostJou As Boolean, ByRef r_iRec As Integer)

#End Region

#Region "Generate GL Journal - All accounting entries for Cash Instrument type"
    ''' <summary>
    ''' Returns pending, done and failed counts plus a message, all ByRef. WCF sends the caller's
    ''' starting values too, so callers should start the counters at 0 to avoid confusion when
    ''' reading them back.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub TranProcessing(ByVal v_sProdType As String, ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String)

#End Region

#Region "Process NAV - Fee, Update Other Fees, Accrue Manual Fees"
    ''' <summary>
    ''' v_dtValDate is a String while v_dtDatePick is a DateTime. The valuation date therefore
    ''' reaches the service as text, in whatever format the caller used.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub CloseUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundCode As String, ByVal v_bIgnoreDeleteManJouWarning As Boolean, ByVal v_sBarRow As String, ByVal v_dtDatePick As DateTime, ByVal v_bMultiClassUP As Boolean, ByRef v_sMsg As String)

#End Region

#Region "Process G/L Code"
    ''' <summary>
    ''' The Boolean return is the only result, with no message text.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function RollGLCode(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As Boolean

#End Region

#Region "Process PM/EOM FEE Accrual"
    ''' <summary>
    ''' Takes the valuation date, the WDL notice date and the partial WDL amount. v_iPostjournal is
    ''' an Integer here, while GenFundAcrrualFee uses a Boolean for its posting switch.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Function GenPMEOMFeeAccrual(ByVal v_sFundGrpCode As String, ByVal v_dtValueDate As Date, ByVal v_iPostjournal As Integer, ByVal v_sWDLType As String, ByVal v_dtWDLhNoticeDate As Date, ByVal v_dPartialWDLAmt As Double) As Boolean

#End Region

#Region "Agency Comm Accrual"
    ''' <summary>
    ''' Takes both the current and the previous close dates, plus a sequence number and a script
    ''' string. Warning text is returned ByRef.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AgencyMonthEndExecution(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, ByVal v_dtCloseDate As DateTime, ByVal v_dtLastCloseDate As DateTime, ByRef r_sWarningMsg As String)

    ''' <summary>
    ''' The four trailing Booleans are positional and all the same type, so swapping two of them
    ''' compiles without complaint.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AgencyMonthEndRecalc(ByVal v_dtStartDate As DateTime, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String, ByVal v_bAgentAcc As Boolean, ByVal v_bAgentOvr As Boolean, ByVal v_bAgentTrailer As Boolean, ByVal v_bAgentPmt As Boolean)

    ''' <summary>
    ''' Takes a DateTime range with fund and agent, and returns message text ByRef.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))>
    Sub AgencyRecalcAgentBaseComm(ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String)

#End Region

End Interface
End Namespace
