' Declares a WCF service contract with two request-reply operations: a connection check that
' answers a Boolean, and a new-order submission that answers a String.
Option Strict On
Option Explicit On

Namespace RiskkSvc.FIXService
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in configuration must use to
    ''' refer to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FIXService.IFIXService")>  _
    Public Interface IFIXService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFIXService/CheckConnection", ReplyAction:="http://tempuri.org/IFIXService/CheckConnectionResponse")>  _
        Function CheckConnection() As Boolean
        
        ''' <summary>
        ''' The fifteen arguments are matched by their position in this declaration, so callers must
        ''' keep this order. The order type is a single Char.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFIXService/NewOrderRequest", ReplyAction:="http://tempuri.org/IFIXService/NewOrderRequestResponse")>  _
        Function NewOrderRequest(ByVal v_sOrderRefID As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_StockCode As String, ByVal v_sCurrCode As String, ByVal v_dOrderQty As Double, ByVal v_dOrderPrice As Double, ByVal v_sBrokerCode As String, ByVal v_sAccount As String, ByVal v_sHandInst As String, ByVal v_sIDSource As String, ByVal v_cOrdType As Char, ByVal v_sSettCurr As String, ByVal v_sSecureExchg As String) As String
        
    End Interface
    
End Namespace
