' Declares the WCF service contract for bond work: operations that take dates, integer frequency
' and basis codes and rates and return a Double; queries that return typed or untyped DataTables
' of transactions, holdings, settlements, repo and view data; and Subs that send tables or long
' scalar lists to the server. Every operation is request-reply with ServiceFault as its fault
' contract. ExceptionShielding on the interface routes exceptions from the implementation through
' an Enterprise Library exception-handling policy, so callers receive faults. ByRef parameters
' return to the caller in the reply message, and the contract imposes no call order.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports RemoteServer.RiskkSvc


Namespace RiskkSvc
''' <summary>
''' No Name or Namespace is set, so the contract name comes from the interface name and each
''' operation's action comes from its method name. Renaming either changes what existing clients
''' bind to, and parameter names become message element names that must match on both sides.
''' </summary>
<ServiceContract, ExceptionShielding> _
Public Interface IRadarBondService
#Region "Service Functions"

#Region "Helper Function"
    ''' <summary>
    ''' Returns one Double from the valuation and maturity dates, the frequency and basis codes, the
    ''' coupon rate, the yield, a Boolean and a purchase date. The contract fixes no units, ranges
    ''' or valid code values, so caller and implementation must agree on them.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBondPrice(ByVal v_dtValuedate As Date, _
                          ByVal v_dtMaturityDate As Date, _
                          ByVal v_iFreq As Integer, _
                          ByVal v_iBasis As Integer, _
                          ByVal v_dCouponR As Double, _
                          ByVal v_dY As Double, _
                          ByVal v_bLCDNCDHol As Boolean, _
                          ByVal v_dtPurchDate As Date) As Double

    ''' <summary>
    ''' FoBndPositionTrnDataTable is also returned by the trade-date, uploaded-flag, breach-ID, add
    ''' and pending-approval operations, and it is the input type of UpdateFoBndTransaction.
    ''' Changing that typed table's columns changes the wire shape of every one of these operations
    ''' at once.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable

    ''' <summary>
    ''' Unlike GetBondPrice, this takes no frequency or coupon, only the two dates, the basis code
    ''' and a yield. GetShortTermBndYield takes the same dates and basis with a price in place of
    ''' the yield.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, _
                                  ByVal v_dtMaturityDate As Date, _
                                  ByVal v_iBasis As Integer, _
                                  ByVal v_dYTM As Double) As Double

    ''' <summary>
    ''' The first seven positions line up with GetBondPrice, with the price v_dP where the yield
    ''' was. The purchase date is dropped, so GetBondPrice's arguments can be reused positionally up
    ''' to the Boolean.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBondYield(ByVal v_dtValdate As Date, _
                          ByVal v_dtMatDate As Date, _
                          ByVal v_iFreq As Integer, _
                          ByVal v_iBasis As Integer, _
                          ByVal v_dCouponR As Double, _
                          ByVal v_dP As Double, _
                          ByVal v_dLCDNCDHol As Boolean) As Double

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetShortTermBndYield(ByVal v_dtValueDate As Date, _
                                  ByVal v_dtMaturityDate As Date, _
                                  ByVal v_iBasis As Integer, _
                                  ByVal v_dPrice As Double) As Double

    ''' <summary>
    ''' v_dE and v_da are ByRef, so their values go out in the request and the values the
    ''' implementation leaves in them come back in the reply. The caller therefore receives three
    ''' numbers. Because they sit between inputs, a positional call must keep the declared order:
    ''' value date, LCD, NCD, coupon, frequency, basis, the two ByRef values, then maturity,
    ''' purchase and issue dates.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBndAccrInterest(ByVal v_dtValueDate As Date, _
                          ByVal v_dtLCD As Date, _
                          ByVal v_dtNCD As Date, _
                          ByVal v_dCouponR As Double, _
                          ByVal v_iFreq As Integer, _
                          ByVal v_iBasis As Integer, _
                          ByRef v_dE As Double, _
                          ByRef v_da As Double, _
                          ByVal v_dtMatDate As Date, _
                          ByVal v_dtPurchDate As Date, _
                          ByVal v_dtIssueDate As Date) _
            As Double

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable

    ''' <summary>
    ''' This is a Sub but not one-way: the caller waits for the implementation to finish and still
    ''' receives any ServiceFault. Every argument is ByVal, so nothing else comes back. Neighbouring
    ''' arguments often share a type, such as the run of Doubles from face value to accrued interest
    ''' and the three Dates after it, so a positional caller that shifts one argument still compiles
    ''' and sends wrong values.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub BondEVT(ByVal v_sMasterID As String, _
       ByVal v_sSettGroupID As String, _
       ByVal v_sFundcode As String, _
       ByVal v_sStockCode As String, _
       ByVal v_dtTradeDate As Date, _
       ByVal v_sTrnCode As String, _
       ByVal v_sTrnID As String, _
       ByVal v_dFaceValue As Double, _
       ByVal v_dCost As Double, _
       ByVal v_dTranPrice As Double, _
       ByVal v_dPurchYTM As Double, _
       ByVal v_dGrossProceed As Double, _
       ByVal v_dNetProceed As Double, _
       ByVal v_dAccInt As Double, _
       ByVal v_dtPurchaseDt As Date, _
       ByVal v_dtValueDt As Date, _
       ByVal v_dtAccDate As Date, _
       ByVal v_sSettCurrency As String, _
       ByVal v_sParcelID As String, _
       ByVal v_dCustodianFee As Double, _
       ByVal v_sCustodianCode As String, _
       ByVal v_iTranMethod As Integer, _
       ByVal v_dtDealerKeyInDate As Date, _
       ByVal v_sDealerKeyInBy As String, _
       ByVal v_iCrossTrade As Integer, _
       ByVal v_sCounterParty As String, _
       ByVal v_sRemarks As String, _
       ByVal v_dtLCD As Date, _
       ByVal v_dtNCD As Date, _
       ByVal v_dExchgRate As Double, _
       ByVal v_dWSPrice As Double, _
       ByVal v_WSYield As Double, _
       ByVal v_dWSProfit As Double, _
       ByVal v_dWSSettledValue As Double, _
       ByVal v_dOtherFees As Double, _
       ByVal v_sInvtType As String)


    ''' <summary>
    ''' Returns an untyped DataTable, so its columns are not part of the contract and the client
    ''' must know them. The table also needs a TableName to be serialized into the reply.
    ''' LoadBondHoldingbyStocknFund adds a fund code and drops v_iBackDate.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, _
                               ByVal v_dtAccDate As Date, _
                               ByVal v_iRange As Integer, _
                               ByVal v_sAction As String, _
                               ByVal v_iBackDate As Integer) As DataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, _
                                        ByVal v_sFundCode As String, _
                                        ByVal v_dtAccDate As Date, _
                                        ByVal v_iRange As Integer, _
                                        ByVal v_sAction As String) As DataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable

    ''' <summary>
    ''' Besides the ServiceFault channel, r_sErrMsg is ByRef and its final value is returned in the
    ''' reply, so a caller has two error channels to check. v_DTBnd is ByVal, so changes the
    ''' implementation makes to it are not sent back.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As DataTable, _
                       ByVal v_sStock As String, _
                        ByVal v_sSettCurr As String, _
                       ByVal v_iFrequency As Integer, _
                        ByVal v_dtTradeDate As Date, _
                        ByVal v_dtValueDate As Date, _
                        ByVal v_sCPCode As String, _
                        ByVal v_dYield As Double, _
                        ByVal v_dPrice As Double, _
                        ByVal v_dMaxPrice As Double, _
                        ByVal v_dtLCD As Date, _
                        ByVal v_dtNCD As Date, _
                        ByVal v_iTranMethod As Integer, _
                        ByVal v_dWSPrice As Double, _
                        ByVal v_iCrossTrade As Integer, _
                        ByVal v_sRemark As String, _
                        ByVal v_sDealerName As String, ByRef r_sErrMsg As String)

    ''' <summary>
    ''' Parameters without a ByVal keyword are still passed by value, which is VB's default, so
    ''' nothing returns to the caller. The same holds for BondTranId in UpdateBondTranOmgeoFlag.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoBndTranUploadedFlag(v_sWhere As String, v_sFlag As String)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateBondTranOmgeoFlag(BondTranId As String, ByVal omgeoFlag As String)

    ''' <summary>
    ''' Takes four strings (flag, transaction code, stock and fund).
    ''' GetFoBndTranbyUploadedFlagwithHolding takes the same four but returns a different typed
    ''' table, so results of the two are not one table type.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable

    ''' <summary>
    ''' Whatever column, table, field, sign, value and extra-condition strings are passed, the reply
    ''' is always typed as pBondTransactionsDynamicDataTable.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, _
                                      ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As DataTable

    ''' <summary>
    ''' r_DT is ByRef. Over WCF the table is serialized into the request, and the table in the reply
    ''' is assigned back to the caller's variable, so the caller ends up holding a new instance
    ''' rather than its original object changed in place. Other references to the original table
    ''' will not see the server's changes. Cross trade is a Boolean here, while BondEVT,
    ''' UpdateFoBndTrnbyDT and AddFoBndTransaction take an Integer.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub AssignVetoandLimitTable(ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, _
                                ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean)

    ''' <summary>
    ''' The ByRef table behaves as in AssignVetoandLimitTable. Optional defaults are not carried in
    ''' service metadata, so ov_bLimit = True and ov_bCrossTrade = False hold only for callers
    ''' compiled against this interface; clients built from metadata must pass both.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub BndDTwithLimit(ByRef v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, _
                                ByVal v_dtTradeDate As Date, ByVal v_sAction As String, _
                                Optional ByVal ov_bLimit As Boolean = True, _
                                Optional ByVal ov_bCrossTrade As Boolean = False)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
#End Region


    ''' <summary>
    ''' The two trailing Optional parameters default to False and "N/A" only for callers compiled
    ''' against this interface. v_iTranMethod has no ByVal keyword but is still passed by value.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function AddFoBndTransaction(ByVal v_DTdataGrid As DataTable, ByVal v_sStockCode As String, v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, Optional ByVal ov_bOrder As Boolean = False, Optional ByVal ov_sRepID As String = "N/A") As dsProBndFo.FoBndPositionTrnDataTable

    'Implement Impariment
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, _
                                Optional ByVal v_sFund As String = Nothing, _
                                Optional ByVal v_sStock As String = Nothing) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, _
                                                  ByVal v_sStock As String, _
                                                  ByVal v_sProdType As String, _
                                                  ByVal v_sTrnCode As String, _
                                                  ByVal v_dtTradedate As Date) _
            As DsProGenBo.pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable


    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, _
                                     ByVal v_dtAccDate As Date) _
            As DsProGenBo.BoDORDAVIOPositionTrnDataTable


    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, _
                                    ByVal v_sFundCode As String) _
            As DsProGenBo.BoDORDAVIOSettlementTrnDataTable


    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetSettbySettID(ByVal v_sSettleID As String) _
            As DsProGenBo.BoDORDAVIOSettlementTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBNDCounponTrn(ByVal v_sStock As String, _
                           ByVal v_dtLCD As Date) _
           As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, _
                                           ByVal v_sStock As String, _
                                           ByVal v_sFund As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    ''' <summary>
    ''' This dsProBndFo table shares its name with the DsProGenBo table returned by
    ''' GetHoldingbyHistDateStockFund. The two come from different dataset classes and are distinct
    ''' types, so one cannot be passed where the other is expected.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.BoDORDAVIOPositionMstHstDataTable

#Region "Repo"
    ''' <summary>
    ''' v_case is a plain Integer whose accepted values the contract does not state.
    ''' GetReverseRepoRDdata and GetReverseRepoREdata put the placement date before the fund code,
    ''' unlike this operation, and return different typed tables.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
#End Region
#Region "View"

    ''' <summary>
    ''' The fund and stock master views take the same argument shape (a code, a history date and a
    ''' product type) and differ in which code is passed and which typed table comes back.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable

#End Region
#Region "View"

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable

#End Region

#Region "Bond FO View"

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
#End Region

    ''' <summary>
    ''' Takes the same typed table the bond queries return. Because the table is ByVal, nothing the
    ''' implementation does to it is sent back.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)

#Region "Update Instruction DT"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateInstructionDT(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
#End Region

#Region "Update Breach Approval"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateBreachAppDT(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
#End Region

#Region "Update Breach Approval Detail"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateBreachAppDetDT(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
#End Region

#Region "Delete All Bnd Trn"
    ''' <summary>
    ''' Takes no arguments, so the caller cannot narrow what is deleted. The cash contract declares
    ''' a matching DeleteAllFoCshPositionTrn.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub DeleteAllFoBndPositionTrn()

#End Region

#Region "Round to nearest 1000"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetRoundBond(ByVal v_dAmount As Double) As Double
#End Region

#Region "Fo Pending Approval"
    ''' <summary>
    ''' Has the same argument shape as GetFoCshPositionTrnTranApproval in the cash contract: a CA
    ''' class string and a trade date, returning that side's position-transaction table.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
#End Region


#End Region

End Interface
End Namespace
