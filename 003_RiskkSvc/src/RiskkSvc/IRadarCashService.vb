' Declares the WCF service contract for cash work. It covers report and projection queries keyed
' by fund, dates, cycle and currency; bank-detail and buffer-setting reads and updates; and
' operations that upload or change placement and proposed-deal tables and return a Boolean. As in
' the bond contract, every operation is request-reply with ServiceFault as its fault contract, and
' ExceptionShielding routes implementation exceptions through an Enterprise Library policy into
' faults. Several reads return the typed table that a matching write accepts, such as
' FoCshProposeTrnDataTable and _FoCshBankDetailDataTable.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports RemoteServer.RiskkSvc

Namespace RiskkSvc
''' <summary>
''' No contract or action names are set explicitly, so renaming this interface or its methods
''' changes the names clients bind to.
''' </summary>
<ServiceContract, ExceptionShielding> _
Public Interface IRadarCashService

#Region "Service Functions"
#Region "Cash Function"

#Region "Print Cash Flow Report"

    ''' <summary>
    ''' v_sPlaceFlag is a String while v_iPrintPageFlag is an Integer, and the reply is a typed
    ''' report table.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetRptCashFlowDetails(ByVal v_sPlaceFlag As String, _
                                ByVal v_sFundCode As String, _
                                ByVal v_dtBizDate As Date, _
                                ByVal v_iPrintPageFlag As Integer) As dsProCshFo.sp_RptRCCashFlowDetailsDataTable
#End Region

#Region "Cash Management"
#Region "Bank Details"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetMaxPrintPage() As Integer

    ''' <summary>
    ''' v_iPlaceFlag is declared String despite its prefix, so callers pass text; the same holds in
    ''' GetCashPoolFundComponent. The two operations share their first five parameters in the same
    ''' order, but GetCashPoolFundComponent inserts the print-page flag before the cycle, so reused
    ''' positional arguments must shift.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetRCBankDetails(ByVal v_dtBizDate As Date, _
                                     ByVal v_dtLastBizDate As Date, _
                                     ByVal v_sFundCode As String, _
                                     ByVal v_sTrustee As String, _
                                     ByVal v_iPlaceFlag As String, _
                                     ByVal v_iCycle As Integer, _
                                     ByVal v_sCurrency As String) As dsProCshFo.sp_GenRCBankDetailDataTable
#End Region

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashPoolFund() As dsProCshFo.CashPoolFundDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashPoolFundComponent(ByVal v_dtBizDate As Date, _
                             ByVal v_dtLastBizDate As Date, _
                             ByVal v_sFundCode As String, _
                             ByVal v_sTrustee As String, _
                             ByVal v_iPlaceFlag As String, _
                             ByVal v_iPrintPageFlag As Integer, _
                             ByVal v_iCycle As Integer, _
                             ByVal v_sCurrency As String, _
                             ByVal v_sStockCode As String) As dsProCshFo.sp_GenCashPoolFundComponentDataTable

    ''' <summary>
    ''' GetGLBankBalance and GetGLBankBalance_NonSelectedCurrency have identical parameters and
    ''' return type, so swapping one for the other compiles silently. The two
    ''' Get_FoCshBankDetailByFund getters are paired the same way.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetGLBankBalance(ByVal v_sFundCode As String, _
                                            ByVal v_dtTBDate As Date, _
                                            ByVal v_sCurrency As String) As dsProCshFo.sp_GetGLBankBalanceDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, _
                                            ByVal v_dtTBDate As Date, _
                                            ByVal v_sCurrency As String) As dsProCshFo.sp_GetGLBankBalanceDataTable

#Region "Other Cash Functions"
    ''' <summary>
    ''' FoCshProposeTrnDataTable is the input here and to UploadProposeTrn and
    ''' DeleteFoCshProposeDeal, and the result of GetDataByFundAndValuedDate and
    ''' GetFoCshProposeTrnByCshTrnID. Its columns are therefore part of all five operations' wire
    ''' shape.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoCshProposeTrn(ByVal DT As dsProCshFo.FoCshProposeTrnDataTable)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, _
                                       ByVal v_iFOIncludeFlag As Integer, _
                                       ByVal v_dtBizDate As Date, _
                                       ByVal v_sCurrency As String) As dsProCshFo.sp_GenRCSODCashAvailableDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashByFundCode(ByVal v_strFundCode As String) As dsProCshFo.FoCshPositionTrnDataTable
#End Region

#End Region

#End Region
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCshMstFundView(ByVal v_sFundGrpCode As String, _
                                ByVal v_dtHistoryDate As Date) As dsProCshFo.GetCshMstFundViewDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashByFundGrp(ByVal v_sFundGrp As String) As dsProCshFo.FoCshFundViewDataTable

    ''' <summary>
    ''' v_dHistoryDate is a Date despite its prefix. The reply uses the general position history
    ''' table from DsProGenBo, not a cash dataset table.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

#Region "Subfolio Cashflow Projection"
    ''' <summary>
    ''' The four summary operations below take fund code, start date and end date in that order.
    ''' Three of them add an Integer foreign flag, while GetCashProjectionSummaryByTodaySettFlag
    ''' takes a cycle and a currency instead. Unmarked parameters such as v_dtEndDate are still
    ''' passed by value.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As dsProCshFo.sp_GenCashProjectionDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As dsProCshFo.sp_GenCashProjectionSummaryDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashProjectionSummaryTotalSumSameDate(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As dsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As dsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashProjectionSummaryByTodaySettFlag(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, v_dtEndDate As Date, v_iCycle As Integer, v_sCurrency As String) As dsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
#End Region

#Region "Other Functions"

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date) As dsProCshFo.FoCshProposeTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As dsProCshFo.FoCshProposeTrnDataTable

    ''' <summary>
    ''' r_DTProposeTrn is ByRef, so the table in the reply replaces the caller's variable with a new
    ''' instance. The caller receives that table, the Boolean result and any ServiceFault.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As dsProCshFo.FoCshProposeTrnDataTable) As Boolean

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function AddTBFundBankDetails(ByVal DT As DsProGenBo.BoDORDAVIODailyTrialBalanceMstDataTable) As Boolean

    <OperationContract, FaultContract(GetType(ServiceFault))> _
   Function UploadCashPlacement(ByVal DT As dsProCshFo.FoCshPositionTrnDataTable) As Boolean

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function UploadProposeTrn(ByVal DT As dsProCshFo.FoCshProposeTrnDataTable) As Boolean

    ''' <summary>
    ''' v_TranIncome and v_Proceed are Decimal here, while amounts elsewhere in these contracts are
    ''' Double. Callers holding Double values must convert them, and Decimal keeps exact decimal
    ''' digits.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function UpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String) As Boolean

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String) As Boolean


#End Region

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

#Region "Bond Limit"
    ''' <summary>
    ''' v_Edit defaults to False only for callers compiled against this interface. The input is a
    ''' typed BreachDTDataTable, but the reply is an untyped DataTable whose columns the client must
    ''' know and which needs a TableName to serialize.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetCashLimitEngine(ByVal v_DT As dsProCshFo.BreachDTDataTable, Optional ByVal v_Edit As Boolean = False) As DataTable

#End Region


    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub ClearPlacements(ByVal flag As Integer)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub DeleteAllFoCshPositionTrn()

    ''' <summary>
    ''' v_sPrintPage is a String here, unlike the Integer print-page flags of the report and
    ''' pool-fund queries. v_iUTFlag in getDataForRptCshHolding is also a String.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, _
                                            ByVal v_sCPCode As String, _
                                            ByVal v_sPrintPage As String, _
                                            ByVal v_sUTFlag As String) As dsProCshFo.rptCshPlacementSlipToTrusteeDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, _
                                     ByVal v_dtMaturityDate As Date, _
                                     ByVal v_sFundCode As String, _
                                     ByVal v_iUTFlag As String) As dsProCshFo.sp_RptCshHoldingDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetGlobalLimit(ByVal v_dtBizDate As Date) As DsProCshBo.sp_GenGlobalLimitDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String) As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function CheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean

    ''' <summary>
    ''' The three bank-detail getters return _FoCshBankDetailDataTable, the type that
    ''' Update_FoCshBankDetail accepts. That Sub returns nothing, so it reports failure only as a
    ''' ServiceFault.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetAll_FoCshBankDetail() As dsProCshFo._FoCshBankDetailDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function Get_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As dsProCshFo._FoCshBankDetailDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As dsProCshFo._FoCshBankDetailDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub Update_FoCshBankDetail(ByVal v_DT As dsProCshFo._FoCshBankDetailDataTable)

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable

#Region "Fo Breach"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoCshTranByBreachID(ByVal v_sBreachID As String) As dsProCshFo.FoCshPositionTrnDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoCshPositionTrn(ByVal v_DT As dsProCshFo.FoCshPositionTrnDataTable)
#End Region
#Region "Fo Pending Approval"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProCshFo.FoCshPositionTrnDataTable


#End Region

#Region "Omnibus"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function EditPlacementOmnibus(ByVal DT As dsProCshFo.FoCshPositionTrnDataTable) As Boolean
#End Region


#Region "Cash Pool Fund"
    ''' <summary>
    ''' Mixes scalars with an untyped DataTable whose columns the contract does not describe.
    ''' Besides a fault, the Boolean reply is the only result.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function UploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As DataTable) As Boolean

#End Region

#Region "Cash placement Details ll"
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String) As dsProCshFo.FoCshPositionTrnDataTable
#End Region

#Region "Buffer Setting FO"
    ''' <summary>
    ''' The reads return FoCshBufferSettingSdfDataTable, while UpdateBufferSetting takes a fund code
    ''' and two values rather than a table. v_sBufferPert and v_sBufferAbso are Doubles despite
    ''' their prefix.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoCshBufferSetting() As dsProCshFo.FoCshBufferSettingSdfDataTable
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub DeleteBufferSetting(ByVal v_sqFundCode As String)
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As dsProCshFo.FoCshBufferSettingSdfDataTable
#End Region

#Region "Norrotor Cash Flow Upload"
    ''' <summary>
    ''' v_sDT is an untyped DataTable despite its prefix, so nothing in the contract fixes the
    ''' columns the implementation expects.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function UploadNorrotorCashFlow(ByVal v_sDT As DataTable) As Boolean
#End Region

#Region "Cash placement slip to Pool fund"
    ''' <summary>
    ''' Returns a String rather than a Boolean. v_sMode defaults to "PDF" only for callers compiled
    ''' against this interface. v_sLine3 to v_sLine5 lack ByVal but are still passed by value, and
    ''' the first parameter line ends with a comma and no underscore, which VB accepts as implicit
    ''' line continuation.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))> _
    Function EmailPlacementSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String,
                                ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, _
                                v_sLine3 As String, v_sLine4 As String, v_sLine5 As String, Optional ByVal v_sMode As String = "PDF") As String

#End Region
#End Region


End Interface
End Namespace
