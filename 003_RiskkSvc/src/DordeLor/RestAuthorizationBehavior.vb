Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace RiskkSvc
    ''' <summary>
    ''' Puts a host's ServiceAuthorizationManager (RestAuthorizationManager) in front of every call of
    ''' its endpoints, where the framework does not ask it by itself: Mono never does. Answers a
    ''' WebFaultException with its HTTP status (and its message as JSON), which Mono's webHttp does not.
    ''' </summary>
    Public Class RestAuthorizationBehavior
        Implements IServiceBehavior, IDispatchMessageInspector, IErrorHandler

        Public Sub ApplyDispatchBehavior(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.ApplyDispatchBehavior
            For Each r_Dispatcher As ChannelDispatcher In serviceHostBase.ChannelDispatchers
                r_Dispatcher.ErrorHandlers.Add(Me)
                For Each r_Endpoint As EndpointDispatcher In r_Dispatcher.Endpoints
                    r_Endpoint.DispatchRuntime.MessageInspectors.Add(Me)
                Next
            Next
        End Sub

        Public Function AfterReceiveRequest(ByRef request As Message, channel As IClientChannel, instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
            If Not OperationContext.Current.Host.Authorization.ServiceAuthorizationManager.CheckAccess(OperationContext.Current, request) Then
                Throw New Web.WebFaultException(Of String)("Access is denied.", Net.HttpStatusCode.Forbidden)
            End If
            Return Nothing
        End Function

        Public Sub BeforeSendReply(ByRef reply As Message, correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply
        End Sub

        Public Function HandleError([error] As Exception) As Boolean Implements IErrorHandler.HandleError
            Return False
        End Function

        Public Sub ProvideFault([error] As Exception, version As MessageVersion, ByRef fault As Message) Implements IErrorHandler.ProvideFault
            Dim r_Fault As Web.WebFaultException = TryCast([error], Web.WebFaultException)
            Dim r_Response As New HttpResponseMessageProperty With {.StatusCode = Net.HttpStatusCode.InternalServerError}
            If r_Fault IsNot Nothing Then
                r_Response.StatusCode = r_Fault.StatusCode
                r_Response.Headers.Add(r_Fault.Context.OutgoingResponse.Headers)
            End If
            r_Response.Headers(Net.HttpResponseHeader.ContentType) = "application/json; charset=utf-8"
            fault = Message.CreateMessage(version, Nothing, [error].Message, New Runtime.Serialization.Json.DataContractJsonSerializer(GetType(String)))
            fault.Properties(WebBodyFormatMessageProperty.Name) = New WebBodyFormatMessageProperty(WebContentFormat.Json)
            fault.Properties(HttpResponseMessageProperty.Name) = r_Response
        End Sub

        Public Sub AddBindingParameters(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase, endpoints As System.Collections.ObjectModel.Collection(Of ServiceEndpoint), bindingParameters As BindingParameterCollection) Implements IServiceBehavior.AddBindingParameters
        End Sub

        Public Sub Validate(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.Validate
        End Sub
    End Class
End Namespace
