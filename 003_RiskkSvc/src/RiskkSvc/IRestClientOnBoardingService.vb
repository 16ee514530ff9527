Namespace RiskkSvc
    ''' <summary>
    ''' REST (JSON over HTTP) contract the onboarding system calls. Errors come back as
    ''' WebFaultException with status 400 and the message, so no ServiceFault contract is declared.
    ''' Operations that carry a JSON document take it wrapped in the request body, e.g.
    ''' {"mainAccount":"{...}"}.
    ''' </summary>
    <System.ServiceModel.ServiceContract()>
    Public Interface IRestClientOnBoardingService

        <System.ServiceModel.OperationContract()>
        <System.ServiceModel.Web.WebGet(UriTemplate:="TestConnection", ResponseFormat:=System.ServiceModel.Web.WebMessageFormat.Json)>
        Function TestConnection() As String

        <System.ServiceModel.OperationContract()>
        <System.ServiceModel.Web.WebInvoke(Method:="POST", UriTemplate:="SendEmail_CapitalInjection_Receipt/{qTrnId}", ResponseFormat:=System.ServiceModel.Web.WebMessageFormat.Json)>
        Function SendEmail_CapitalInjection_Receipt(ByVal qTrnId As String) As String

        <System.ServiceModel.OperationContract()>
        <System.ServiceModel.Web.WebInvoke(Method:="POST", UriTemplate:="SubmitNewClientOnBoard", BodyStyle:=System.ServiceModel.Web.WebMessageBodyStyle.WrappedRequest,
            RequestFormat:=System.ServiceModel.Web.WebMessageFormat.Json, ResponseFormat:=System.ServiceModel.Web.WebMessageFormat.Json)>
        Function SubmitNewClientOnBoard(ByVal mainAccount As String) As String

        <System.ServiceModel.OperationContract()>
        <System.ServiceModel.Web.WebInvoke(Method:="POST", UriTemplate:="SubmitNewTransaction", BodyStyle:=System.ServiceModel.Web.WebMessageBodyStyle.WrappedRequest,
            RequestFormat:=System.ServiceModel.Web.WebMessageFormat.Json, ResponseFormat:=System.ServiceModel.Web.WebMessageFormat.Json)>
        Function SubmitNewTransaction(ByVal transactionJson As String, ByVal fundCode As String) As String

        <System.ServiceModel.OperationContract()>
        <System.ServiceModel.Web.WebGet(UriTemplate:="GetAllFunds", ResponseFormat:=System.ServiceModel.Web.WebMessageFormat.Json)>
        Function GetAllFunds() As List(Of ValueTuple(Of String, String))

    End Interface
End Namespace
