' Declares the WCF service contract for system reference data and housekeeping. It covers
' transaction-code, product-type, investment-type and charge lookups, fund charge assignment,
' diminution percentages, database event logging, user and group notifications with their
' function-role table, and the pending roll list. ExceptionShielding on the interface, together
' with the ServiceFault fault contract on each operation, means unhandled service errors reach
' clients as faults. Reads return typed DataTables from dsSDFSystem, and each Update operation
' takes a whole table of the same generated type, so client and service must agree on those
' schemas.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
<System.ServiceModel.ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFSystemService

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetTranCodeByProductType(ByVal ProductType As String) As dsSDFSystem.aaDORDAVIOTransactionSdfDataTable


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetTransactionLookUp(ByVal v_sProductType As String) As dsSDFSystem.paaDORDAVIOTransactionSdfListDataTable

    ''' <summary>
    ''' v_sSelectTop is a String, as is v_sTop in GetProductTypeLookUp, so any row limit travels as
    ''' text and the type system does not check it.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCorpTransactionLookup(ByVal v_sTranCode As String, ByVal v_sSelectTop As String) As dsSDFSystem.paaDORDAVIOTransactionSdfCorpLookUpDataTable


    ''' <summary>
    ''' Returns the same table type as GetTranCodeByProductType, narrowed further by v_sTranCode.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetTransactionCodeDetail(ByVal v_sPrdType As String, ByVal v_sTranCode As String) As dsSDFSystem.aaDORDAVIOTransactionSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetChargeByFundCode(ByVal FundCode As String) As dsSDFSystem.BoDORDAVIOChargesChartDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFundCharge(ByVal FundCode As String, ByVal ChargeType As String) As dsSDFSystem.BoDORDAVIOChargesChartDataTable

    ''' <summary>
    ''' AddFundCharge and DelFundCharge identify a charge only by the fund code and charge type pair
    ''' that GetFundCharge reads by, so that read can tell a caller whether the pair already exists.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub AddFundCharge(ByVal FundCode As String, ByVal ChargeType As String)

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub DelFundCharge(ByVal FundCode As String, ByVal ChargeType As String)

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetChargesCode() As dsSDFSystem.BoDORDAVIOChargesCodeDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetInvestmentType() As dsSDFSystem.aaDORDAVIOInvestmentTypeSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetProductType() As dsSDFSystem.aaDORDAVIOProductTypeSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetProductTypeLookUp(ByVal v_sProductType As String, v_sTop As String) As dsSDFSystem.paaDORDAVIOProductTypeSdfLookUpDataTable

    ''' <summary>
    ''' All six arguments are Strings, including v_sEventNum, so no caller-side type check guards
    ''' the event number's format.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub DBEventLog(ByVal v_sEventType As String, ByVal v_sEventPC As String, ByVal v_sEventDesc As String, ByVal v_sMethod As String, ByVal v_sEventNum As String, ByVal v_sSource As String)

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIODiminutionPctTrnByDate(ByVal v_dtDiminutionDate As Date) As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable

    ''' <summary>
    ''' Despite their s prefix, v_sStage and v_sSecured are Integer and v_sRank is Double. Callers
    ''' must pass numbers, not codes as text.
    ''' </summary>
    <OperationContract()> _
     <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIODiminutionPctTrnByDateStock(ByVal v_dtDiminutionDate As Date, ByVal v_sAgency As String, ByVal v_sStage As Integer, ByVal v_sSecured As Integer, ByVal v_sRank As Double) As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable

    ''' <summary>
    ''' Takes a whole dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable, the type that both date reads
    ''' above return, so a table read from them can be sent back here.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdateBoDORDAVIODiminutionPctTrn(ByVal v_DT As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable)

    '********************************NOTIFICATION********************************
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetNotificationByU_ID(ByVal v_sU_ID As String) As dsSDFSystem.aaDORDAVIONotificationDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdateaaDORDAVIONotification(ByVal v_DT As dsSDFSystem.aaDORDAVIONotificationDataTable)

    ''' <summary>
    ''' Addresses a single user by v_sUser, while GenerateNotificationGroup below takes a function
    ''' name in v_sFunction instead.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
      Sub GenerateNotification(ByVal v_sUser As String, ByVal v_sTitle As String, ByVal v_sMessage As String)

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub GenerateNotificationGroup(ByVal v_sFunction As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
    '********************************NOTIFICATION********************************

    '********************************aaDORDAVIONotification_FunctionRolePdf********************************
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
     Function GetaaDORDAVIONotification_FunctionRolePdf() As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable

    ''' <summary>
    ''' Narrows the full table returned by GetaaDORDAVIONotification_FunctionRolePdf to one function
    ''' and role pair.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
     Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal v_sFunction As String, ByVal v_sRole As String) As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable

    ''' <summary>
    ''' Takes the same table type that both FunctionRolePdf reads return, so a table read from them
    ''' can be sent back here.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal v_DT As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
    '********************************aaDORDAVIONotification_FunctionRolePdf********************************

    '*****************************BoDORDAVIORollPendingList********************************
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIORollPendingList() As dsSDFSystem.BoDORDAVIORollPendingListDataTable

    ''' <summary>
    ''' A delete is keyed by roll index, fund code, stock code and roll start date.
    ''' GetBoDORDAVIORollPendingListByKey takes only the first three keys, without the start date.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub DeleteBoDORDAVIORollPendingListByKeyStartDate(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_bFundGrp As Boolean)

    ''' <summary>
    ''' Returns only a row count, without transferring the rows that GetBoDORDAVIORollPendingList
    ''' returns.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIORollPendingListCount() As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIORollPendingListByKey(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsSDFSystem.BoDORDAVIORollPendingListDataTable

    ''' <summary>
    ''' Takes the same roll index, fund code, stock code and roll start date that the delete is
    ''' keyed by, plus v_sTriggerFrom. v_sUserDefinetType is optional and defaults to an empty
    ''' string.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub AddBoDORDAVIORollPendingList(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_sTriggerFrom As String,
                                Optional ByVal v_sUserDefinetType As String = "")
    '*****************************BoDORDAVIORollPendingList********************************

    '*****************************BoDORDAVIORollPendingListView********************************
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIORollPendingListView() As dsSDFSystem.BoDORDAVIORollPendingListViewDataTable

    '*****************************BoDORDAVIORollPendingListView********************************

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub RollPendingList(ByRef r_sMesg As String, ByVal v_sFundCode As String,
                                      ByVal v_sStockCode As String)

End Interface

End Namespace
