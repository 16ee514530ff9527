' Declares a shielded WCF contract of general operations. It runs SQL text and returns untyped
' DataSets, writes audit and process log entries, and reads audit-log tables. It also generates
' output files, runs imports and processes an uploaded file. Many generation and import operations
' return a Boolean with a ByRef message string that travels back in the reply, while exceptions
' surface as the ServiceFault declared on every member.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Imports ValmeLor
Imports DevExpress.Spreadsheet

Namespace RiskkSvc
<ServiceContract(), ExceptionShielding()>
Public Interface ICommonService

    ''' <summary>
    ''' The result is an untyped DataSet, so callers must read its tables and columns by name.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function RunQuery(ByVal SQL As String) As DataSet

    ''' <summary>
    ''' A Sub, so its only outputs are the ByRef message string and any fault.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String)
    ' Added on 20100223

    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetString(ByVal connect As String) As String  ''Added on 20100223

    ' Added on 20100330: executes any stored procedure directly.
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD As String()) As DataSet

    ' Added on 20100126
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, _
                       ByVal v_sTableName As String)


    ''' <summary>
    ''' Both audit-log reads return the same dsSDFGeneral audit table type; only this one also
    ''' filters by product type.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
     Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable

    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Function GetAuditLogLastAladdinExportPOS(ByVal v_dtStartDate As Date) _
    As dsSDFGeneral.aaDORDAVIOAuditLogDataTable

    ' Added on 20110116
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub AddProcessLog(ByVal v_sSource As String, ByVal v_iType As Int32, ByVal v_sDescription As String, _
           ByVal v_sProcessID As String)

    ''' <summary>
    ''' Unlike the NAV, INJWTD and consolidated EFM generators, this one takes no business date.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean

    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GenerateNAV_IncFile(v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean

    <OperationContract(), _
                FaultContract(GetType(ServiceFault))> _
    Function GenerateINJWTD_IncFile(v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean

    ' Added on 20110315 for Back Dated Engines -IR
    <OperationContract(), _
  FaultContract(GetType(ServiceFault))> _
    Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean

    ' Added on 20110809 Consolidated EFM
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GenerateConsolidatedEFMFile(v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean


    ' Added on 20150410
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As DsProGenFo.FoIntBloombergAIMTrnDataTable

    ''' <summary>
    ''' The Boolean is the only input, and as a Sub it returns nothing except a fault on failure.
    ''' </summary>
    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
    Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean)

    ' Added on 20220605 Xenos comodity
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Sub ImportXenosCycle1()


    ''' <summary>
    ''' Takes no arguments, like ImportXenosCycle1, so which cycle runs depends only on which
    ''' operation is called.
    ''' </summary>
    <OperationContract(), _
                     FaultContract(GetType(ServiceFault))> _
    Sub ImportXenosCycle2()

    ''' <summary>
    ''' The file is named by a string argument, and the message comes back ByRef.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function ProcessBloombergAIMUploadFile(ByVal v_sFileName As String, ByRef r_sMsg As String) As Boolean

    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GenerateAladdinDailyPositionFile(v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean


End Interface
End Namespace
