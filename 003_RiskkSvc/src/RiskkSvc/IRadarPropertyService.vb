' Declares the WCF contract that clients use to read and save property valuation tables. Each
' table travels as a typed DataTable from dsProProFo. For each table, an Update_ sub takes a whole
' table of rows, and one or more Get functions return rows filtered by fund, stock, parcel,
' expense, transaction or date keys. Every operation declares ServiceFault as its fault type, so
' shielded failures reach the client as typed faults.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF


Namespace RiskkSvc
''' <summary>
''' ExceptionShielding routes exceptions leaving the implementation through the Enterprise Library
''' policy named "WCF Exception Shielding". That name must match a configured policy, and the
''' FaultContract on each operation lets the ServiceFault it produces reach the client as a typed
''' fault.
''' </summary>
<ServiceContract()>
<ExceptionShielding("WCF Exception Shielding")>
Public Interface IRadarPropertyService


#Region "Security Valuation"
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrentHoldPropertyByFund(ByVal v_sFundCode As String) As dsProProFo.BoDORDAVIOPositionMstHst_CurrentHoldPropertyDataTable


    ''' <summary>
    ''' Update subs are request-reply, not one-way, so the caller waits until the service finishes
    ''' and receives any fault it raises.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_aaProSecurityPdf(ByVal DT As dsProProFo.aaProSecurityPdfDataTable)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProSecurityPdf() As dsProProFo.aaProSecurityPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_aaProParcelPdf(ByVal DT As dsProProFo.aaProParcelPdfDataTable)
    ''' <summary>
    ''' This lookup returns the aaProParcelPdf table type even though Sdf appears in the operation
    ''' name. The lookup by stock and parcel code below returns the same type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProParcelSdfByStockCode(ByVal v_sStockCode As String) As dsProProFo.aaProParcelPdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProParcelSdfByStockCode_ParcelCode(ByVal v_sStockCode As String, ByVal v_sParcelCode As String) As dsProProFo.aaProParcelPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_aaProExpensesPdf(ByVal DT As dsProProFo.aaProExpensesPdfDataTable)
    ''' <summary>
    ''' The expense lookups add keys in the order fund, stock, expense code. WCF requires distinct
    ''' operation names, so each key combination gets its own name instead of an overload.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProExpensesPdfByFundCode(ByVal v_sFundCode As String) As dsProProFo.aaProExpensesPdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProExpensesPdfByFundCode_StockCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsProProFo.aaProExpensesPdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sExpenseCode As String) As dsProProFo.aaProExpensesPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_BoProValuationHst(ByVal DT As dsProProFo.BoProValuationHstDataTable)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoProValuationHst() As dsProProFo.BoProValuationHstDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoProValuationHstByCode(ByVal v_sStockCode As String) As dsProProFo.BoProValuationHstDataTable
    ''' <summary>
    ''' The value date is serialized with its DateTimeKind, so a Local value is converted to the
    ''' service's time zone on arrival, and its clock time can differ from what the client passed.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoProValuationHstByCode_ValueDate(ByVal v_sStockCode As String, ByVal v_dtValueDate As Date) As dsProProFo.BoProValuationHstDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub Update_BoProExpPaymentTrn(ByVal DT As dsProProFo.BoProExpPaymentTrnDataTable)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoProExpPaymentTrnByTrxID(ByVal v_sTrxID As String) As dsProProFo.BoProExpPaymentTrnDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoProExpPaymentTrnByStockCode(ByVal v_sStockCode As String) As dsProProFo.BoProExpPaymentTrnDataTable

#End Region
End Interface

End Namespace
