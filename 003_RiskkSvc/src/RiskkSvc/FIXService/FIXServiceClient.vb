' Client proxy for the remote IFIXService contract, built on WCF's ClientBase. Each method
' forwards its arguments to the underlying channel and returns the service's reply unchanged. The
' constructors only choose how the endpoint is found: from configuration by name, or from an
' explicit binding and address. ClientBase opens the channel on first use.
Option Strict On
Option Explicit On


Namespace RiskkSvc.FIXService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class FIXServiceClient
        Inherits System.ServiceModel.ClientBase(Of Global.RiskkSvc.FIXService.IFIXService)
        Implements Global.RiskkSvc.FIXService.IFIXService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the
        ''' application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function CheckConnection() As Boolean Implements Global.RiskkSvc.FIXService.IFIXService.CheckConnection
            Return MyBase.Channel.CheckConnection
        End Function
        
        ''' <summary>
        ''' Sends all fifteen order fields in the order shown, with the order type as a single Char.
        ''' The returned string is whatever the service sends back.
        ''' </summary>
        Public Function NewOrderRequest(ByVal v_sOrderRefID As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_StockCode As String, ByVal v_sCurrCode As String, ByVal v_dOrderQty As Double, ByVal v_dOrderPrice As Double, ByVal v_sBrokerCode As String, ByVal v_sAccount As String, ByVal v_sHandInst As String, ByVal v_sIDSource As String, ByVal v_cOrdType As Char, ByVal v_sSettCurr As String, ByVal v_sSecureExchg As String) As String Implements Global.RiskkSvc.FIXService.IFIXService.NewOrderRequest
            Return MyBase.Channel.NewOrderRequest(v_sOrderRefID, v_dtTradeDate, v_sTrnCode, v_sFundCode, v_StockCode, v_sCurrCode, v_dOrderQty, v_dOrderPrice, v_sBrokerCode, v_sAccount, v_sHandInst, v_sIDSource, v_cOrdType, v_sSettCurr, v_sSecureExchg)
        End Function
    End Class
End Namespace
