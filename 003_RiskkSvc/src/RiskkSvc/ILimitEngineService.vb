' Declares a shielded WCF contract for limit and breach checks. It returns limit amounts,
' thresholds and veto strings for a fund and stock, plus breach details for single or bulk
' transactions and dealer and SBL limits. It also reads and writes breach approval, breach detail
' and temporary working records. Many results come back through ByRef arguments rather than the
' return value, so callers must read those variables after the call. The read operations for
' breach approvals, breach details and temporary working rows return the same DsProRskMo table
' types that the matching update Subs accept.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Namespace RiskkSvc
''' <summary>
''' As with the other contracts, shielding turns implementation exceptions into faults, and
''' ServiceFault is declared on each operation.
''' </summary>
<ServiceContract(), ExceptionShielding()>
Public Interface ILimitEngineService

    ' Added on 20111021 for Limit Check Rule
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GetLimit(ByRef r_bLimitFlag As Boolean, _
                      ByVal v_strFundCode As String, _
                       ByVal v_strStockCode As String, _
                       ByVal v_strTrnMode As String, _
                       ByVal v_strOrderAllo As String, _
                       ByVal v_iSettleLeg As Integer, _
                       Optional ByVal iCashLimit As Integer = 1, _
                      Optional ByRef r_dThreshold As Double = 0.0) As Double

    ''' <summary>
    ''' A VB caller that omits v_iCashLimit and v_dTranPrice sends 1 and 0.0, but a proxy-generated
    ''' client gets no defaults and must pass both. Returns the same sp_LimitEngineDataTable type as
    ''' GetLimit_Batch.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetLimitDetails(ByVal v_sFundCode As String, _
                            ByVal v_sStockCode As String, _
                            ByVal v_sTranMode As String, _
                            ByVal v_sOrderAllo As String, _
                            ByVal v_iSettleLeg As Integer, _
                            Optional ByVal v_iCashLimit As Integer = 1, _
                            Optional ByVal v_dTranPrice As Double = 0.0) _
                            As DsProRskMo.sp_LimitEngineDataTable

    ' Added on 20120517 - Enhancement for Limit Check
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetLimit_Batch(ByVal v_OrderAllo As String, ByVal v_dTotalProceed As Double) As DsProRskMo.sp_LimitEngineDataTable


    ''' <summary>
    ''' A Sub whose only output is the ByRef table, which replaces the caller's table in the reply.
    ''' Because it is an untyped DataTable, it must carry a TableName for WCF to serialize it in
    ''' either direction.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub GetLimit_Batch_Cash(ByRef v_DataTable As System.Data.DataTable)


    ' Added on 20120720
    <OperationContract(), _
FaultContract(GetType(ServiceFault))> _
    Sub GetLimit_Cash(ByVal v_sFundCode As String, _
                                ByVal v_sStockCode As String, _
                                ByRef v_sVeto As String, _
                                ByRef v_iLimitTenor As Integer, _
                                ByRef v_dLimitThreshold As Double, _
                                ByRef v_dLimitRuleMax As Double, _
                                ByVal v_sTempTranID As String)
    ' Added on 20101224 for Limit Check
    <OperationContract(), _
            FaultContract(GetType(ServiceFault))> _
    Function GetBreachDetails_Transaction(ByVal v_strFundCode As String, _
                                          ByVal v_strStockCode As String, _
                                          ByVal v_dTranAmount As Double, _
                                          ByVal v_strTranMode As String, _
                                          ByVal v_strOrderAllo As String, _
                                          ByVal v_iSettleLeg As Integer, _
                                          ByVal v_iCashFlag As Integer, _
                                          ByVal v_sTempTranID As String) _
                                      As System.Data.DataTable

    ' Added on 20110331 for Bulk Trade
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetBreachDetails_DataTable(ByVal v_DT As System.Data.DataTable, _
                                        ByVal v_strStockCode As String, _
                                       ByVal v_strTranMode As String, _
                                       ByVal v_strOrderAllo As String, _
                                       ByVal v_iSettleLeg As Integer, _
                                       ByVal v_ProductType As String) As System.Data.DataTable

    ' Added on 20110408
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function GetDealerFOTotal(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sType As String, ByVal v_sDealer As String, ByVal v_sOrderAllo As String) As Double
    ' Added on 20110412
    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
    Function GetPriceLimitByStock_TranType(ByVal v_sStockCode As String, ByVal v_sTranType As String) As Double


    ' Added on 20120302 - Product Type Modification
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function GetTenorLimit(ByVal v_sFundCode As String, ByVal v_sProductType As String) As Integer

    ' Added on 20120608 for Optimization #Limit
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function GetDealerLimit(ByRef v_bLimitFlag As Boolean, _
                       ByVal v_sStockCode As String, _
                       ByVal v_sOrderAllo As String) As Double


    ''' <summary>
    ''' The trade date is ByRef, so the reply can overwrite the caller's date variable even though
    ''' it comes first among the inputs.
    ''' </summary>
    <OperationContract(), _
FaultContract(GetType(ServiceFault))> _
        Function GetDealerLimit_SBL(ByRef v_dtTradeDate As Date, ByVal v_sDealer As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As Double

    ' Added on 20130227 for SBL Unit Limit
    <OperationContract(), _
FaultContract(GetType(ServiceFault))> _
    Function GetSBLUnitLimitByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double

    ''' <summary>
    ''' The result comes back in two places: the Boolean return value and the ByRef Veto string,
    ''' which the caller must read after the call.
    ''' </summary>
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function GetVetoByFundStock(FundCode As String, StockCode As String, ByRef Veto As String, _
                                     ProductType As String) As Boolean

    ''' <summary>
    ''' Identical to GetVetoByFundStock except for one extra Boolean. Despite its ov_ prefix, that
    ''' Boolean is neither Optional nor ByRef, so it must always be sent and never comes back.
    ''' </summary>
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function GetVetoByFundStockWithSS(FundCode As String, StockCode As String, ByRef Veto As String, _
                                     ov_bShortSell As Boolean, _
                                     ProductType As String) As Boolean

    ''' <summary>
    ''' Both update operations are Subs with ByVal typed tables, so rows changed by the service do
    ''' not return to the caller.
    ''' </summary>
    <OperationContract(), _
         FaultContract(GetType(ServiceFault))> _
     Sub UpdateBreachAprTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)

    ''' <summary>
    ''' Takes the detail table type that GetBreachDetailByBreachID returns.
    ''' </summary>
    <OperationContract(), _
         FaultContract(GetType(ServiceFault))> _
     Sub UpdateBreachDetailTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)

    ''' <summary>
    ''' Approval reads filter by product type alone or together with a trade date; both return the
    ''' table type that UpdateBreachAprTrn takes.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GetBreachAprTrnByProductType(ByVal v_strProductType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable

    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetBreachAprTrnByProductType_TradeDate(ByVal v_strProductType As String, ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable

    ''' <summary>
    ''' All five filters are strings, including the approval flag, so the contract does not limit
    ''' their values.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(ByVal v_sDealer As String, ByVal v_sComplianceAssetClass As String, _
                                                                                  ByVal v_sBreachType As String, ByVal v_sApprovalFlag As String, _
                                                                                  ByVal v_sType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable

    ''' <summary>
    ''' The trade date is the only filter here.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetBreachAprTrnByAdditionalLimitRequestList(ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable

    ''' <summary>
    ''' Both this read and GetBreachDetailByBreachID take a breach ID string, so one ID fetches both
    ''' the approval rows and the detail rows in two calls.
    ''' </summary>
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function GetBreachAprTrnByBreachID(ByVal v_strBreachID As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable

    <OperationContract(), _
            FaultContract(GetType(ServiceFault))> _
    Function GetBreachDetailByBreachID(ByVal v_strBreachID As String) _
                As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable


    ' Added on 20110530
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GetRadarAuditTrn(ByVal CompanyID As String) As DsProGenBo._RadarAuditTrnDataTable

    ''' <summary>
    ''' The integer argument is the only input and the Boolean is the only output.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GenRadarAuditAttributes(ByVal intProceess As Integer) As Boolean

    ' Added on 20110622
    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoTempWorkingTrn(ByVal v_DT As DsProRskMo.FoTempWorkingTrnDataTable)

    ''' <summary>
    ''' Each read that follows returns the table type UpdateFoTempWorkingTrn accepts. They filter by
    ''' section, temp transaction ID, product type, user, or section with fund and stock.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetFoTempWorkingTrnBySectionID(ByVal v_sSectionID As String) As DsProRskMo.FoTempWorkingTrnDataTable

    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
    Function GetFoTempWorkingTrnByTempTrnID(ByVal v_sTempTrnID As String) As DsProRskMo.FoTempWorkingTrnDataTable

    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function GetFoTempWorkingTrnByProductType(ByVal v_sProductType As String) As DsProRskMo.FoTempWorkingTrnDataTable

    ''' <summary>
    ''' Selects by user alone, with no section, fund or stock filter.
    ''' </summary>
    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
Function GetFoTempWorkingTrnByUser(ByVal v_sUser As String) As DsProRskMo.FoTempWorkingTrnDataTable

    ''' <summary>
    ''' Narrows the section lookup by fund code and stock code as well.
    ''' </summary>
    <OperationContract(), _
                FaultContract(GetType(ServiceFault))> _
    Function GetFoTempWorkingTrnBySectionID_Fund_Stock(ByVal v_sSectionID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProRskMo.FoTempWorkingTrnDataTable

End Interface
End Namespace
