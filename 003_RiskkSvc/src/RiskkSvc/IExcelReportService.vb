' Declares a shielded WCF contract for stored-procedure-driven reports. A client can ask for a
' procedure's parameter list, fetch report data as a string with an optional ByRef table and
' string arguments, and send a table to a named function.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet

Namespace RiskkSvc
<ServiceContract(), ExceptionShielding()>
Public Interface IExcelReportService

    ' Added on 20110408
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function GetParamList(ByVal v_sStoredProcName As String) As SqlParameter()

    ''' <summary>
    ''' The Optional defaults exist only for VB callers bound directly to this interface; the
    ''' message always carries every argument.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetReportData(ByVal v_sStoreProcName As String, _
                          ByVal v_sReportName As String, _
                          Optional ByRef ov_DT As DataTable = Nothing, _
                          Optional ByVal ov_ObjParam() As String = Nothing) As String

    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub Multipurpose(ByVal v_sFunction As String, ByVal v_DT As DataTable)

End Interface
End Namespace
