Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace RiskkSvc
    ''' <summary>
    ''' Answers a call that a message inspector refused (set its request to Nothing, as MessageInspector does
    ''' when the session is missing, expired or kicked) with a fault, which passes the inspectors'
    ''' BeforeSendReply, so it carries their SessionState header, as WCF does. Mono's dispatcher looks for the
    ''' operation of a request that is Nothing and sends no reply: this inspector, put after the others, gives
    ''' it instead a request for the operation added here, whose invoker fails the call.
    ''' </summary>
    Public Class ClsRefusedCall
        Implements IServiceBehavior, IDispatchMessageInspector, IOperationInvoker

        Private Const RefusedAction As String = "urn:RefusedCall"

        Public Sub ApplyDispatchBehavior(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.ApplyDispatchBehavior
            For Each r_Dispatcher As ChannelDispatcher In serviceHostBase.ChannelDispatchers
                For Each r_Endpoint As EndpointDispatcher In r_Dispatcher.Endpoints
                    r_Endpoint.DispatchRuntime.MessageInspectors.Add(Me)
                    r_Endpoint.DispatchRuntime.Operations.Add(New DispatchOperation(r_Endpoint.DispatchRuntime, "RefusedCall", RefusedAction, RefusedAction) With {.Invoker = Me, .DeserializeRequest = False, .SerializeReply = False})
                Next
            Next
        End Sub

        Public Function AfterReceiveRequest(ByRef request As Message, channel As IClientChannel, instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
            If request Is Nothing Then
                request = Message.CreateMessage(OperationContext.Current.IncomingMessageVersion, RefusedAction)
            End If
            Return Nothing
        End Function

        Public Sub BeforeSendReply(ByRef reply As Message, correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply
        End Sub

        ''' <summary>Fails the refused call the way Mono's own invoker passes on an operation's exception.</summary>
        Public Function Invoke(instance As Object, inputs() As Object, ByRef outputs() As Object) As Object Implements IOperationInvoker.Invoke
            Throw New Reflection.TargetInvocationException(New FaultException("The call was refused."))
        End Function

        Public Function AllocateInputs() As Object() Implements IOperationInvoker.AllocateInputs
            Return New Object() {}
        End Function

        Public ReadOnly Property IsSynchronous As Boolean Implements IOperationInvoker.IsSynchronous
            Get
                Return True
            End Get
        End Property

        Public Function InvokeBegin(instance As Object, inputs() As Object, callback As AsyncCallback, state As Object) As IAsyncResult Implements IOperationInvoker.InvokeBegin
            Throw New NotSupportedException()
        End Function

        Public Function InvokeEnd(instance As Object, ByRef outputs() As Object, result As IAsyncResult) As Object Implements IOperationInvoker.InvokeEnd
            Throw New NotSupportedException()
        End Function

        Public Sub AddBindingParameters(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase, endpoints As System.Collections.ObjectModel.Collection(Of ServiceEndpoint), bindingParameters As BindingParameterCollection) Implements IServiceBehavior.AddBindingParameters
        End Sub

        Public Sub Validate(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.Validate
        End Sub
    End Class
End Namespace
