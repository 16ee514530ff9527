' Declares the WCF contract for session, authentication, server information and user-role
' permission operations, with ServiceFault declared on each operation and exception shielding
' applied to the whole interface. Calls are request-reply, so Sub operations such as UpdateSession
' still block until the service completes.
Imports System.ServiceModel

Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc

<ServiceContract, ExceptionShielding>
Public Interface ISecurityService

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetAuthenticationPeriod() As Integer

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetServerTime() As DateTime

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub UpdateSession(ByVal AuthenticationString As String)

    ''' <summary>
    ''' WCF returns r_sErrMesg in the reply message, so text the service assigns reaches the caller
    ''' alongside the AuthenticationResult; the value the caller passes in is sent as well.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As ClassSecurity.AuthenticationResult

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As dsClSecurity.v_UserRolePermissionDataTable

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetClientAppVersion() As String

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetServerName() As String

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetServerLocal() As String

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetDomain() As String

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function GetRoleSource() As String

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String)

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub DelUserRoleByUserID(ByVal v_sUser As String)

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Function User_Role_ReportPermission_GetData(ByVal qRoleId As String) As dsClSecurity._User_Role_ReportPermission_GetDataDataTable

    ''' <summary>
    ''' An untyped DataTable serializes only if its TableName is set, so callers must name the table
    ''' before sending; unlike the typed tables elsewhere, the contract fixes no column layout here.
    ''' </summary>
    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub User_Role_ReportPermission_Update(ByVal data As System.Data.DataTable)

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub User_Role_ReportPermission_RefreshData()

    <OperationContract, FaultContract(GetType(ServiceFault))>
    Sub ExecuteIntegrationFunction(ByVal v_sFunction As String)

End Interface

End Namespace
