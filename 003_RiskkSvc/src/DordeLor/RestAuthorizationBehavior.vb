Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace RiskkSvc
    ''' <summary>
    ''' Puts a host's ServiceAuthorizationManager (RestAuthorizationManager) in front of every call of
    ''' its endpoints, where the framework does not ask it by itself: Mono never does, and opens a
    ''' host that has no endpoint with a default one.
    ''' </summary>
    Public Class RestAuthorizationBehavior
        Implements IServiceBehavior, IDispatchMessageInspector

        Public Sub ApplyDispatchBehavior(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.ApplyDispatchBehavior
            For Each r_Dispatcher As ChannelDispatcher In serviceHostBase.ChannelDispatchers
                For Each r_Endpoint As EndpointDispatcher In r_Dispatcher.Endpoints
                    r_Endpoint.DispatchRuntime.MessageInspectors.Add(Me)
                Next
            Next
        End Sub

        Public Function AfterReceiveRequest(ByRef request As Message, channel As IClientChannel, instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
            Dim v_bAllowed As Boolean
            Try
                v_bAllowed = OperationContext.Current.Host.Authorization.ServiceAuthorizationManager.CheckAccess(OperationContext.Current, request)
            Catch
                ' A check that cannot be made (no credentials, or a framework that lacks what the
                ' manager throws) lets nobody through.
                v_bAllowed = False
            End Try
            If Not v_bAllowed Then
                Throw New FaultException("Access is denied.")
            End If
            Return Nothing
        End Function

        Public Sub BeforeSendReply(ByRef reply As Message, correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply
        End Sub

        Public Sub AddBindingParameters(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase, endpoints As System.Collections.ObjectModel.Collection(Of ServiceEndpoint), bindingParameters As BindingParameterCollection) Implements IServiceBehavior.AddBindingParameters
        End Sub

        Public Sub Validate(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.Validate
        End Sub
    End Class
End Namespace
