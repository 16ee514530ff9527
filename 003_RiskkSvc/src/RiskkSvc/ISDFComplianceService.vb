' Defines the WCF service contract for compliance limit data: fund-group and fund limits, stock
' attributes, vetoes, transaction, price, approval and tenor limits, email alert lists and
' threshold tiers. Most operations come in pairs: Get methods return a typed DataTable from the
' dsSDFCompliance dataset, and Update subs take a table of the same type back. A client usually
' fetches a table, edits its rows, then sends it to the matching Update. The DelegationazRiskk
' region uses tables from the separate DsProRskMo dataset and adds operations that return scalar
' totals or flags. Every operation declares the same ServiceFault fault contract.
Imports System.ServiceModel
Imports System.ServiceModel.Web

Namespace RiskkSvc
''' <summary>
''' ExceptionShielding sends exceptions escaping an operation through an Enterprise Library
''' exception-handling policy, so clients get a fault instead of the server's exception details.
''' Adding, renaming or re-typing any member below changes the published contract, and client
''' proxies must be regenerated to match.
''' </summary>
<ServiceContract(), Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF.ExceptionShielding()> _
Public Interface ISDFComplianceService

    ''' <summary>
    ''' The FaultContract on each operation is what allows a shielded ServiceFault to reach the
    ''' client as a typed fault. An operation without it would surface only as a generic fault. This
    ''' call takes no filter and returns the whole fund-group table.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_FundGrpSdf() As dsSDFCompliance._Limit_FundGrpSdfDataTable

    ''' <summary>
    ''' Returns the same table type as the unfiltered call, so client code that binds one can bind
    ''' the other unchanged.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_FundGrpSdfByFundGrpCode(ByVal v_sFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpSdfDataTable

    ''' <summary>
    ''' Update subs return nothing, so the client's table is not refreshed with any values the
    ''' server sets while saving. Callers that need current data must call a Get method afterwards.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_FundGrpSdf(ByVal DT As dsSDFCompliance._Limit_FundGrpSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_FundGrpAssignSdf() As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_FundGrpAssignSdfByFundGrpCode(ByVal v_sFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_FundGrpAssignSdfByFundCode(ByVal v_sFundCode As String) As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_FundGrpAssignSdf(ByVal DT As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable)

    ''' <summary>
    ''' The fund-group limit-type table can be looked up by limit type, by fund group, or by both
    ''' together. The fund-level set further down follows the same pattern.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundGrpLimitTypeByLimitType(ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_FundGrpLimitType(ByVal DT As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundGrpLimitTypeByFundGrpCode(ByVal v_strFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundLimitTypeByLimitType(ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_FundLimitType(ByVal DT As dsSDFCompliance._Limit_FundLimitTypeDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundLimitTypeByFundCode(ByVal v_strFundCode As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFundLimitTypeByFundCode_LimitType(ByVal v_strFundCode As String, ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable

    ''' <summary>
    ''' The stock-attribute lookups take only strings, so arguments passed in the wrong order still
    ''' compile. Keep to the declared order: limit type before attribute, and stock code first in
    ''' the three-key form.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetStockAttributeByLTAttribute(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsSDFCompliance._Limit_StockAttributeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetStockAttributeByStockCode(ByVal v_strStockCode As String) As dsSDFCompliance._Limit_StockAttributeDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_StockAttribute(ByVal DT As dsSDFCompliance._Limit_StockAttributeDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String) As dsSDFCompliance._Limit_StockAttributeDataTable

    ''' <summary>
    ''' Takes the same arguments as GetStockAttributeByLTAttribute but returns the
    ''' _Limit_StockAttribute_StockName table instead of _Limit_StockAttribute, so the two results
    ''' cannot be used in place of each other.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetStockAttributeByLTAttributeStockName(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsSDFCompliance._Limit_StockAttribute_StockNameDataTable

    ''' <summary>
    ''' The fund and stock veto lookups take a key and a value. GetVetoByCriteria puts an extra
    ''' v_sSign string between them, so a two-string call written for the other two will not match
    ''' it.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetVetoFundbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsSDFCompliance._VetoFundDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetVetoStockbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsSDFCompliance._VetoStockDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetVetoByCriteria(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String) As dsSDFCompliance._VetoDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateFundVeto(ByVal v_DTFundVeto As dsSDFCompliance._VetoFundDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateStockVeto(ByVal v_DTStockVeto As dsSDFCompliance._VetoStockDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetVetoStockByStockCode(ByVal v_strStockCode As String) As dsSDFCompliance._VetoStockDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TransactionLimit() As dsSDFCompliance._Limit_TransactionLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TransactionLimit_User(ByVal v_sUserID As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_TransactionLimit(ByVal v_DT As dsSDFCompliance._Limit_TransactionLimitSdfDataTable)

    ''' <summary>
    ''' The only transaction-limit lookup with a numeric argument: v_iCheckLevel is an Integer,
    ''' unlike the string type filter in the next overload.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable

    ''' <summary>
    ''' Returns a Boolean for the given user rather than a table, so callers get no row detail from
    ''' it.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function CheckDealerLimitByUser(ByVal v_sUser As String) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_PriceLimit() As dsSDFCompliance._Limit_PriceLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_PriceLimitByStockCode(ByVal v_sStockCode As String) As dsSDFCompliance._Limit_PriceLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_PriceLimit(ByVal v_DT As dsSDFCompliance._Limit_PriceLimitSdfDataTable)

    ''' <summary>
    ''' The three approval-limit lookups narrow step by step: user only, user plus CA class, then
    ''' user, CA class and company ID.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal v_sUserID As String, ByVal v_sCAClass As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_ApprovalLimitByUser(ByVal v_sUserID As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_ApprovalLimit(ByVal v_DT As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TenorLimit() As dsSDFCompliance._Limit_TenorLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_TenorLimit(ByVal v_DT As dsSDFCompliance._Limit_TenorLimitSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TenorLimitByFund_ProductType(ByVal v_sFundCode As String, ByVal v_sProductType As String) As dsSDFCompliance._Limit_TenorLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_TenorLimitByFund(ByVal v_sFundCode As String) As dsSDFCompliance._Limit_TenorLimitSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_EmailAlertListSdf() As dsSDFCompliance._Limit_EmailAlertListSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_EmailAlertListSdfByAlertType(ByVal v_sAlertType As String) As dsSDFCompliance._Limit_EmailAlertListSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_EmailAlertListSdfByEmail(ByVal v_sEmail As String, ByVal v_sAlertType As String) As dsSDFCompliance._Limit_EmailAlertListSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_EmailAlertListSdf(ByVal v_DT As dsSDFCompliance._Limit_EmailAlertListSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetaaDORDAVIOThresholdTierSdf() As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetaaDORDAVIOThresholdTierSdfByTierID(ByVal v_sTierID As String) As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable

    ''' <summary>
    ''' Takes no arguments, so any filtering this lookup applies is fixed inside the service and
    ''' cannot be changed by the caller.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetaaDORDAVIOThresholdTierSdfByActiveNoTrigger() As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateaaDORDAVIOThresholdTierSdf(ByVal v_DT As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable)

#Region "DelegationazRiskk"

    ''' <summary>
    ''' Operations from here to the end of the region use DsProRskMo table types, so clients need
    ''' that dataset's generated types as well as dsSDFCompliance.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByID(ByVal v_sID As String) As DsProRskMo._Limit_DelegationHstDataTable

    ''' <summary>
    ''' Besides five strings, takes a Date, v_dtCheckDate, placed between the CA class and the
    ''' company ID. Positional calls must keep that order.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByExistRecordCheck(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String) As DsProRskMo._Limit_DelegationHstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByDELUser(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String) As DsProRskMo._Limit_DelegationHstDataTable

    ''' <summary>
    ''' Returns a single Double rather than a table. v_dtStartDate has no ByVal keyword, but Visual
    ''' Basic passes it by value anyway, the same as its neighbours.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, v_dtStartDate As Date) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date) As DsProRskMo._Limit_DelegationHst_UserDataTable

    ''' <summary>
    ''' Takes the same argument shape as the previous call but returns a Boolean flag instead of a
    ''' number.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, v_dtStartDate As Date) As Boolean

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub Update_Limit_DelegationHst(ByVal v_DT As DsProRskMo._Limit_DelegationHstDataTable)

    ''' <summary>
    ''' Count results in this group are typed Double, not Integer, so callers compare or convert
    ''' them as floating-point values.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrnCountByID(ByVal v_sTrxID As String) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal v_sTranID As String, ByVal v_sApprovedBy As String) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal v_sID As String, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable

    ''' <summary>
    ''' Unlike its neighbours, looks up approval rows by the approval ID alone, with no approver or
    ''' date filter.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApproalTrnByApprovalID(v_sApprovalID As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable

    ''' <summary>
    ''' The BND total takes a CA class argument, which the EQT total above does not.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String) As Double

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoDORDAVIOApprovalTrn(ByVal v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)

    ''' <summary>
    ''' Takes only a transaction ID and returns nothing, so the caller learns of a failure only
    ''' through a fault.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub FoAAAAApprovalTrnReverseByEventTrxID(ByVal v_sTranID As String)

#End Region

End Interface
End Namespace
