' Declares the WCF service contract through which clients run and query unit pricing. It covers
' starting, reopening and closing pricing runs, reading and writing the pricing, input, limit,
' switch, SDF and journal tables, and creating payment journals. Every operation is request-reply
' and lists ServiceFault as its declared fault, and the whole contract is marked for exception
' shielding. Data crosses the wire mostly as typed DataTables from the DsProGenUp and DsProGenBo
' datasets, and several operations also return results through ByRef parameters.
' CloseUnitPricingByFund is the only operation marked to accept a client transaction flowed in
' through the binding.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
''' <summary>
''' ExceptionShielding sends any exception that escapes an implementation through the Enterprise
''' Library exception-handling policy, so the client receives a fault shaped by that policy rather
''' than the server's exception details. Because each operation also lists ServiceFault, clients can
''' catch FaultException(Of ServiceFault) whenever the policy maps an error to that type.
''' </summary>
<ServiceContract(), ExceptionShielding()>
Public Interface IUnitPricingService

    'Provide Function for Unit Pricing
    'Function for Pricing New
    'Copy the Function from the old WCF only
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateBoAAAUPricingInputTrnLimit(v_DT As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
    ''' <summary>
    ''' The fund list travels as one string and the start date as text rather than a DateTime, so
    ''' the caller and the implementation must agree on the separator and the date format. The two
    ''' ByRef strings return to the client in the reply, beside the Boolean.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ProcessUnitPricing(ByVal v_sFundList As String, ByVal v_dtStartDate As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_bMultiClassUP As Boolean, ByVal v_bGenNewTrn As Boolean) As Boolean

    ''' <summary>
    ''' WCF copies the ByRef message strings back only when the call completes normally. If a fault
    ''' is raised, the caller's r_sMesg and r_sErrMesg keep whatever values they held before the
    ''' call.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UpdDormantUnitPricing(ByVal v_dtValDate As DateTime, ByVal v_sFundCode As String,
                                   ByVal v_dPrice As Double, ByVal v_dNAV As Double,
                                   ByVal v_dLstPrice As Double, ByVal v_dUnitInCir As Double, ByVal v_sDistStatus As String,
                                   ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

    ''' <summary>
    ''' Although it is a Sub, the operation is not one-way. The caller blocks until the reopen
    ''' finishes, and r_sMesg arrives in the reply. The date is sent as a string here too.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub ReOpenUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundList As String, ByRef r_sMesg As String)
    ''' <summary>
    ''' There are no parameters, so the Boolean cannot depend on anything the client passes in the
    ''' message body.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UPSeniorManager() As Boolean

    ''' <summary>
    ''' No caller-supplied filter. The ByDateByFund and ByValDate variants below return the same
    ''' table type, narrowed.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingTrn() As DsProGenUp.BoAAAUPricingTrnDataTable
    ''' <summary>
    ''' Parameters go fund first, then date, which is the reverse of GetUnitPricingInvDetail and
    ''' several other reads, so check positional calls against each signature.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingTrnByDateByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable
    '==========================================================================
    '   Get Latest Position for Unit Pricing 
    '==========================================================================
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInvDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable
    ''' <summary>
    ''' Same inputs as GetUnitPricingInvDetail plus a fund currency and v_sMCFundCode, but the
    ''' result is a different typed DataTable, so callers cannot reuse the non-MC binding.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInvDetailMC(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String, ByVal v_sFundCurr As String, ByVal v_sMCFundCode As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
    '==========================================================================

    '==========================================================================
    '   Get Latest GL for Cash/Bank Mgt 
    '==========================================================================
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetDailyTBByRptGrp2(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sRptGrp As String) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable
    ''' <summary>
    ''' Returns the same BoAAAUPricingTrnDataTable type as the pricing transaction reads, not a
    ''' dedicated fee table.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetFeeFormula(ByVal v_sFundCode As String, ByVal v_dtDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable
    '==========================================================================


    '==========================================================================
    '   Close Unit Pricing Function
    <OperationContract()>
    <TransactionFlow(TransactionFlowOption.Allowed)>
    <FaultContract(GetType(ServiceFault))>
    Function CloseUnitPricingByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As String) As String
    '==========================================================================

    ' <summary>
    ' Gets unit pricing fund by date.
    ' </summary>
    ' <param name="v_dtValDate">The v_dt val date.</param>
    ' <param name="v_sFundGroup">The v_s fund group.</param>
    ' <param name="v_iFundCycle">The v_i fund cycle.</param>
    ' <param name="v_sCloseFlag">The v_s close flag.</param>
    ' <param name="v_iGreaterFlag">The v_i greater flag.</param>
    ' <returns>DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable.</returns>
    ' <exception cref="FaultException(Of ServiceFault)">GetUnitPricingFundByDate</exception>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingFundByDate(ByVal v_dtValDate As Date, ByVal v_sFundGroup As String, ByVal v_iFundCycle As Integer, ByVal v_sCloseFlag As String, ByVal v_iGreaterFlag As Integer, ByVal v_sForeignFlag As String, ByVal v_sUTFlag As String) As DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable

    ''' <summary>
    ''' Same shape as GetUnitPricingtrnByDate: one DateTime in, BoAAAUPricingTrnDataTable out. WCF
    ''' tells the two apart only by operation name.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingTrnByValDate(ByVal v_qValDate As DateTime) As DsProGenUp.BoAAAUPricingTrnDataTable

    ''' <summary>
    ''' Same date input, but the result is the spRptPriceStandee table type rather than the pricing
    ''' transaction table.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingTrnByValDateWithFund(ByVal v_dtValDate As DateTime) As DsProGenUp.spRptPriceStandeeDataTable

    ''' <summary>
    ''' Date is a non-nullable value type, so v_pDate must be supplied even when v_bByDate is False.
    ''' The contract has no way to omit it.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingTrnByCompanyByState(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String,
                                               ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer,
                                               ByVal v_sForeignFlag As String, ByVal v_sMultiClassType As String,
                                               ByVal v_sUTFlag As String) As DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable

    ''' <summary>
    ''' Gives two results: the open-state count table as the return value, and a Boolean that is
    ''' copied back through r_bMultipleOpen in the same reply.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMultipleOpenStateUnitPricingList(ByRef r_bMultipleOpen As Boolean) As DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable

    ''' <summary>
    ''' There are no parameters, so which rows are removed is decided entirely on the server side of
    ''' the call.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function DeleteMultipleOpenStateUnitPricing() As Boolean

    ''' <summary>
    ''' WCF operation names are case-sensitive, so clients must use this exact casing of "trn", even
    ''' though VB itself ignores case.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingtrnByDate(ByVal v_dtValDate As DateTime) As DsProGenUp.BoAAAUPricingTrnDataTable

    ''' <summary>
    ''' Adds a v_sFile string to the date filter and returns the sp_RptUPricingTrnSelectByDate table
    ''' type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingtrnByDateNFile(ByVal v_dtValDate As DateTime, ByVal v_sFile As String) As DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable

    '==========================================================================
    '   Get Latest GL for Cash Mgt 
    '==========================================================================
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingCFDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable
    ''' <summary>
    ''' Counterpart of GetUnitPricingCFDetail. It takes the same four parameters followed by
    ''' v_sMCFundCode and returns its own MC table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingMCCFDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean, ByVal v_sMCFundCode As String) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable
    '==========================================================================

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRebateList(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As DsProGenBo.sp_GetRebateAmtListDataTable

    ''' <summary>
    ''' Returns a bare Double. The two Integer mode and type arguments are not restricted by the
    ''' contract, so any Integer value is transmitted as is.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitCreationMultipler(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iPricingMode As Integer, ByVal v_iPricingType As Integer) As Double

    ''' <summary>
    ''' Date-only read of the input table. The ByFund variants below add a fund filter.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInputTrnByDate(ByVal v_dtValDate As DateTime) As DsProGenUp.BoAAAUPricingInputTrnDataTable

    ''' <summary>
    ''' Both dates are full DateTime values, so any time-of-day part is sent along with the date.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInputTrnByFundValNSettleDate(ByVal v_sFundCode As String, ByVal v_dtValDate As DateTime, ByVal v_dSettleDate As DateTime) As DsProGenUp.BoAAAUPricingInputTrnDataTable

    ''' <summary>
    ''' Limit-table counterpart of GetUnitPricingInputTrnByDate, returning
    ''' BoAAAUPricingInputTrnLimitDataTable.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInputTrnLimitByDate(ByVal v_dtValDate As DateTime) As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable

    ''' <summary>
    ''' Parameters go date first, then fund, the opposite order to GetUnitPricingTrnByDateByFund.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInputTrnByFundByDate(ByVal v_dtValDate As DateTime, ByVal v_sFundCode As String) As DsProGenUp.BoAAAUPricingInputTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnitPricingInputTrnLimitByFundByDate(ByVal v_dtValDate As DateTime, ByVal v_sFundCode As String) As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable

    ''' <summary>
    ''' Takes the whole typed input table. Apart from a fault, the returned String is the only
    ''' status the caller gets back.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UpdateUnitPricingInputTrn(ByVal v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnDataTable) As String

    ''' <summary>
    ''' Takes the same table type as the Sub UpdateBoAAAUPricingInputTrnLimit, but this one returns
    ''' a String.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UpdateUnitPricingInputTrnLimit(ByVal v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable) As String

    ' <summary>
    ' Updates the fee formula.
    ' </summary>
    ' <param name="v_sFundCode">The v_s fund code.</param>
    ' <param name="v_dtDate">The v_dt date.</param>
    ' <param name="v_MngFeeRate">The v_MNG fee rate.</param>
    ' <param name="v_TrusteeFeeRate">The v_trustee fee rate.</param>
    ' <param name="v_CustodianFeeRate">The v_custodian fee rate.</param>
    ' <param name="v_BrokerageFeeRate">The v_brokerage fee rate.</param>
    ' <param name="v_OthCharges1Rate">The v_oth charges1 rate.</param>
    ' <param name="v_LicenseFeeRate">The v_license fee rate.</param>
    ' <exception cref="FaultException(Of ServiceFault)">UpdateFeeFormula</exception>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFeeFormula(ByVal v_sFundCode As String, ByVal v_dtDate As Date, ByVal v_MngFeeRate As String, ByVal v_TrusteeFeeRate As String, ByVal v_CustodianFeeRate As String, ByVal v_BrokerageFeeRate As String, ByVal v_OthCharges1Rate As String, ByVal v_LicenseFeeRate As String)

    ''' <summary>
    ''' Takes twenty-two positional arguments, with fund code and date in the middle. Many
    ''' neighbouring ones are Decimal, so a swapped pair still compiles. Unlike UpdateFeeFormula,
    ''' which takes rates as strings, the rates here are Decimal.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateUnitPricingTrnByDateByFund(ByVal UnitCreationMethod As String, ByVal BuySellDiff As Decimal, ByVal CloseFlag As String, ByVal MinFeeRate As Decimal, ByVal OtherFeeAmt As Decimal, ByVal FeeCalcMethod As String, ByVal BenchmarkIndex As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal CustodianFeeRate As Decimal, ByVal AuditorFeeAmt As Decimal, ByVal TrusteeFeeRate As Decimal, ByVal MngFeeRate As Decimal, ByVal TaxRate As Decimal, ByVal BrokerageFeeAmt As Decimal, ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sDistriStatus As String, ByVal v_dOthCharges1Rate As Decimal, ByVal v_dOthCharges2Rate As Decimal, ByVal v_dLicenseFeeRate As Decimal, ByVal v_dGSTFeeRate As Decimal)

    ''' <summary>
    ''' Takes one fund with its current and new valuation dates. Both dates are required, and the
    ''' result is a Boolean.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ChangeUnitPricingValDate(ByVal v_sFundCode As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date) As Boolean

    ''' <summary>
    ''' Parameters go date first, then fund. The result is a DsProGenUp table despite the
    ''' position-style name.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnSettleByFundCode(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As DsProGenUp.pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable

    ''' <summary>
    ''' Default values of optional parameters are not carried in WCF metadata. Clients generated
    ''' from the service description must pass v_bDirect and v_sExtraCondition explicitly; only
    ''' callers compiled against this interface get the declared defaults. Column and Value are both
    ''' strings, so every value is sent as text regardless of the column's type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateUnitPricingTrnByDateByFundDynamic(ByVal Column As String, ByVal Value As String, ByVal v_sFundCode As String,
                                                ByVal v_dtValDate As Date, Optional ByVal v_bDirect As Boolean = False, Optional ByVal v_sExtraCondition As String = "")

    ''' <summary>
    ''' Each charge and its GST amount are separate Double arguments. The journal identifier returns
    ''' through r_sJournalID, and the performance fee pair comes after that ByRef argument at the
    ''' very end of the list.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function CreatePaymentJournal(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date,
                                  ByVal v_dManagerFee As Double, ByVal v_dManagerRebate As Double, ByVal v_dTrusteeFee As Double,
                                  ByVal v_dTaxation As Double, ByVal v_dAuditorFee As Double, ByVal v_dCustodianFee As Double,
                                  ByVal v_dBrokerageFee As Double, ByVal v_dDistriInc As Double, ByVal v_dBankCharges As Double,
                                  ByVal v_dCDSTransfer As Double, ByVal v_dOthCharges1 As Double, ByVal v_dOthCharges2 As Double, ByVal v_dLicenseFee As Double,
                                  ByVal v_dGSTManagerFee As Double, ByVal v_dGSTTrusteeFee As Double, ByVal v_dGSTAuditorFee As Double,
                                  ByVal v_dGSTCustodianFee As Double, ByVal v_dGSTBrokerageFee As Double, ByVal v_GSTBankCharges As Double, ByVal v_dGSTOthCharges1 As Double, ByVal v_dGSTOthCharges2 As Double,
                                  ByVal v_dGSTLicenseFee As Double,
                                  ByVal v_iUTFlag As Integer, ByRef r_sJournalID As String, ByVal v_dPeformanceFee As Double, ByVal v_dGSTPeformanceFee As Double) As Boolean

    ''' <summary>
    ''' Takes one input amount and returns eight values through ByRef Doubles: FC and SC pairs plus
    ''' two rates. As with the other ByRef operations, these are updated only on a normal reply.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub GetSpecialRebateCalculator(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dOvrMngFeeAccrSC As Double, ByRef r_dMngFeeAccrFC As Double, ByRef r_dMngFeeAccrSC As Double, ByRef r_dTodayRebFC As Double, ByRef r_dTodayRebSC As Double, ByRef r_dCFRebFC As Double, ByRef r_dCFRebSC As Double, ByRef r_dTExRate As Double, ByRef r_dLstExRate As Double)

    ''' <summary>
    ''' Returns BoDORDAVIOUnitPricingTrnDataTable, a different type from the
    ''' BoAAAUPricingTrnDataTable returned by GetUnitPricingTrn.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetPricingTrnByDateFund(ByVal v_dtValDate As Date, ByVal v_sFund As String) As DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable

    ' <summary>
    ' Gets the settlement trn by fund n date.
    ' </summary>
    ' <param name="v_sFundCode">The v_s fund code.</param>
    ' <param name="v_dtSettleDate">The v_dt settle date.</param>
    ' <param name="v_bSettled">if set to <c>true</c> [v_b settled].</param>
    ' <returns>DsProGenUp.spChangeSettlementDateDataTable.</returns>
    ' <exception cref="FaultException(Of ServiceFault)">GetSettlementTrnByFundNDate
    ' or
    ' GetSettlementTrnByFundNDate</exception>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSettlementTrnByFundNDate(ByVal v_sFundCode As String, ByVal v_dtSettleDate As Date, ByVal v_bSettled As Boolean) As DsProGenUp.spChangeSettlementDateDataTable

    ''' <summary>
    ''' Takes the same four values as UpdateSettlementTrnBySettleDate, but with keyInBy and
    ''' keyInDate in the opposite order. Because one is a String and the other a Date, a positional
    ''' swap fails to compile.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdatePositionTrnByPayDate(ByVal v_PayDate As Date, ByVal v_keyInBy As String, ByVal v_keyInDate As Date, ByVal v_eventTrxID As String)

    ''' <summary>
    ''' Key-in date comes before key-in user here, unlike in UpdatePositionTrnByPayDate.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateSettlementTrnBySettleDate(ByVal v_PayDate As Date, ByVal v_keyInDate As Date, ByVal v_keyInBy As String, ByVal v_eventTrxID As String)

    ''' <summary>
    ''' Takes a fund and a base fund code. As a Sub, its only failure signal is a fault.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub AddMultiClass(ByVal v_sFund As String, ByVal v_sBaseFund As String)

    ''' <summary>
    ''' Takes the same input table type as UpdateUnitPricingInputTrn and
    ''' UpdateBoAAAUPricingInputTrn. Only the operation name tells them apart.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub AddUnitPricingInput(ByVal v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnDataTable)

    ''' <summary>
    ''' Filters on the pricing date alone and returns the sp_UnitPriceCheck table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUnitPriceCheckByDate(ByVal v_PricingDate As Date) As DsProGenUp.sp_UnitPriceCheckDataTable

    ''' <summary>
    ''' Takes fund, then date, the same order as GetUnitPricingTrnByDateByFund, but returns the Ext
    ''' table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUPricingTrnExtByDateByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnExtDataTable

    ''' <summary>
    ''' First of three reads that return the same SDF table type with different keys: fund with base
    ''' fund here, then base fund, then multi-class fund.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMCSDFByFundNBaseFund(ByVal v_sFund As String, ByVal v_sBaseFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable

    ''' <summary>
    ''' Second argument uses the Ex prefix as named. The result type matches the other two SDF
    ''' reads.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMCSDFByBaseFund(ByVal v_sBaseFund As String, ByVal v_sExBaseFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable

    ''' <summary>
    ''' Same result type as the two SDF reads above, keyed by multi-class fund.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMCSDFByMultiClassFund(ByVal v_sMultiClassFund As String, ByVal v_sExMultiClassFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable

    ''' <summary>
    ''' Returns nothing, whereas UpdateUnitPricingInputTrn takes the same table type and returns a
    ''' String.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateBoAAAUPricingInputTrn(v_DT As DsProGenUp.BoAAAUPricingInputTrnDataTable)

    ''' <summary>
    ''' Takes the same SDF table type returned by the three GetMCSDF operations above.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateMultiClassSDF(v_DT As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable)

    ''' <summary>
    ''' The two MC type parameters are Int16, so only values from -32768 to 32767 can be sent. Date
    ''' and Boolean must be supplied even when date filtering is off.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMultiClassUnitPricingTrn(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String,
                                         ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer,
                                         ByVal v_sForeignFlag As String, ByVal v_iGreaterFlag As Integer,
                                         ByVal v_iBaseFundMCType As Int16, ByVal v_iMCFundMCType As Int16) As DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable

    ''' <summary>
    ''' Returns Boolean and deletes by base fund, matching the key used by GetMCSDFByBaseFund.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function DeleteMCSDFByBaseFund(ByVal v_sBaseFundCode As String) As Boolean

    ''' <summary>
    ''' Returns Boolean and deletes by multi-class fund, matching the key used by
    ''' GetMCSDFByMultiClassFund.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function DeleteMCSDFByMultiClassFund(ByVal v_sMultiClassFund As String) As Boolean

    ''' <summary>
    ''' Reads the journal SDF table by group, and UpdateUPJournal takes the same type back.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUPJournalSdfByJournalGrp(ByVal v_sJournalGrp As String) As DsProGenUp.BoAAAUPricingJournalSdfDataTable

    ''' <summary>
    ''' Takes the journal SDF table type returned by GetUPJournalSdfByJournalGrp.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UpdateUPJournal(ByVal v_DT As DsProGenUp.BoAAAUPricingJournalSdfDataTable) As Boolean

    ''' <summary>
    ''' Messages return through r_sMsg and r_sErrMesg, which are updated only when the reply
    ''' completes normally.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function CreateMCCurUPTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sCurrCode As String, ByVal v_dUnitRatio As Double, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean

    ''' <summary>
    ''' Paired with CreateMCCurUPTrn, it takes fund and date and returns messages through the same
    ''' two ByRef strings.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function DeleteMCCurUPTrn(ByVal v_sFundCode As String, ByVal v_dtvaldate As Date, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean

    ''' <summary>
    ''' Returns the plain pricing transaction table type, keyed by v_sRefFundCode and date.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMCCurUPTrn(ByVal v_sRefFundCode As String, ByVal v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable

    ''' <summary>
    ''' Unlike every other table parameter, this is an untyped DataTable, so the contract fixes no
    ''' columns. DataTable serialization needs a TableName, or the call fails on the client before
    ''' it is sent. v_dtBulkSettleDate must be supplied even when v_bBulkChange is False.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UPChangeSettleDate(ByVal v_DT As DataTable, ByVal v_bSettled As Boolean, ByVal v_bBulkChange As Boolean, ByVal v_dtBulkSettleDate As Date) As Boolean

    ''' <summary>
    ''' Takes only a fund code, with no date, and returns the GetFundPrices table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUPFundPrices(ByVal v_sFundCode As String) As DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable

    ''' <summary>
    ''' Takes fund, then date, and returns the pGetMultiClassFWDMstHst table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetCurHedgeFWDMstList(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As DsProGenUp.pGetMultiClassFWDMstHstDataTable

    ''' <summary>
    ''' Takes fund, then date, and returns the MCR sum table type.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetMultiClassFundMCRSum(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As DsProGenUp.pBoAAAUPricingTrnGetMCRSumDataTable

    ''' <summary>
    ''' Date-only read of the switch table. GetUPSwithcTrnByFundNDate adds fund filters.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUPSwitchTrn(ByVal v_dtValDate As Date) As DsProGenUp.BoAAAUPricingSwitchTrnDataTable

    ''' <summary>
    ''' Clients must call it by this exact name. It takes the date first, then the from, to and base
    ''' fund codes.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function GetUPSwithcTrnByFundNDate(ByVal v_dtValDate As Date, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_sBaseFundCode As String) As DsProGenUp.BoAAAUPricingSwitchTrnDataTable

    ''' <summary>
    ''' Returns a String status, while UpdateUnitPricingSwtichTrn takes the same switch table type
    ''' and returns nothing.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function UpdateUPricingSwitchTrn(ByVal v_DTUPSwitchTrn As DsProGenUp.BoAAAUPricingSwitchTrnDataTable) As String

    ''' <summary>
    ''' Takes the same switch table type as UpdateUPricingSwitchTrn, but as a Sub its only failure
    ''' signal is a fault.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Sub UpdateUnitPricingSwtichTrn(ByVal v_DTUPSwitch As DsProGenUp.BoAAAUPricingSwitchTrnDataTable)


End Interface
End Namespace
