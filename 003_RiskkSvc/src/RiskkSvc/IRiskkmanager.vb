' Service contract for three operations on the bond working rows: clear the caller's rows, upload
' text with a length, and save a typed dataset. Faults are shielded by Enterprise Library.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Web
Imports Newtonsoft.Json
Namespace RiskkSvc
<ServiceContract()>
<Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF.ExceptionShielding()>
Partial Public Interface IRiskkmanager

    <OperationContract()>
    Sub DeleteBondFo()
    <OperationContract()>
    Sub UploadBondFo(data As String, len As Integer)
    <OperationContract()>
    Sub UploadBondFoWrk(dst As dsProBndFo)

End Interface
End Namespace
