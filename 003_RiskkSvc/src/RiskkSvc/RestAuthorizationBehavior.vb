' Hooks into service dispatch in one pass. ApplyDispatchBehavior gives some JSON operations their
' own body formatter, then registers this one instance as error handler and message inspector
' everywhere. Each request is checked against the host's authorization manager before its
' operation runs. Any exception raised along the way reaches ProvideFault, which turns the reply
' into a JSON string body with an HTTP status. The instance keeps no per-call state, so one
' instance serves every endpoint.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace RiskkSvc
    ''' <summary>
    ''' Puts a host's ServiceAuthorizationManager (RestAuthorizationManager) in front of every call of
    ''' its endpoints, where the framework does not ask it by itself: Mono never does. Answers a
    ''' WebFaultException with its HTTP status (and its message as JSON), which Mono's webHttp does not.
    ''' Reads a wrapped JSON request body of more than one member into the operation's parameters by name,
    ''' where Mono's webHttp formatter fails on it (ClsWrappedJsonFormatter).
    ''' </summary>
    Public Class RestAuthorizationBehavior
        Implements IServiceBehavior, IDispatchMessageInspector, IErrorHandler

        Public Sub ApplyDispatchBehavior(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.ApplyDispatchBehavior
            For Each r_Endpoint As ServiceEndpoint In serviceDescription.Endpoints
                For Each r_Operation As OperationDescription In r_Endpoint.Contract.Operations
                    ' Find returns Nothing for operations without WebInvoke, such as WebGet ones,
                    ' so those keep the default formatter.
                    Dim r_Invoke As Web.WebInvokeAttribute = r_Operation.Behaviors.Find(Of Web.WebInvokeAttribute)()
                    ' Messages(0) is the request message. A request body with a single part is
                    ' left to webHttp.
                    If r_Invoke IsNot Nothing AndAlso r_Invoke.RequestFormat = Web.WebMessageFormat.Json AndAlso r_Operation.Messages(0).Body.Parts.Count > 1 AndAlso
                        (r_Invoke.BodyStyle = Web.WebMessageBodyStyle.Wrapped OrElse r_Invoke.BodyStyle = Web.WebMessageBodyStyle.WrappedRequest) Then
                        r_Operation.Behaviors.Add(New ClsWrappedJsonFormatter)
                    End If
                Next
            Next
            ' Error handlers are added per channel dispatcher, while inspectors are added per
            ' endpoint dispatcher.
            For Each r_Dispatcher As ChannelDispatcher In serviceHostBase.ChannelDispatchers
                r_Dispatcher.ErrorHandlers.Add(Me)
                For Each r_Endpoint As EndpointDispatcher In r_Dispatcher.Endpoints
                    r_Endpoint.DispatchRuntime.MessageInspectors.Add(Me)
                Next
            Next
        End Sub

        Public Function AfterReceiveRequest(ByRef request As Message, channel As IClientChannel, instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
            ' CheckAccess is asked explicitly for every request, before the operation is invoked.
            If Not OperationContext.Current.Host.Authorization.ServiceAuthorizationManager.CheckAccess(OperationContext.Current, request) Then
                Throw New Web.WebFaultException(Of String)("Access is denied.", Net.HttpStatusCode.Forbidden)
            End If
            ' The returned Nothing becomes the correlation state passed to BeforeSendReply, which
            ' ignores it.
            Return Nothing
        End Function

        Public Sub BeforeSendReply(ByRef reply As Message, correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply
        End Sub

        Public Function HandleError([error] As Exception) As Boolean Implements IErrorHandler.HandleError
            ' Returning False leaves the framework's own error handling in place. It does not
            ' affect the fault message built in ProvideFault.
            Return False
        End Function

        Public Sub ProvideFault([error] As Exception, version As MessageVersion, ByRef fault As Message) Implements IErrorHandler.ProvideFault
            Dim r_Fault As Web.WebFaultException = TryCast([error], Web.WebFaultException)
            ' Any exception that is not a WebFaultException gets status 500.
            Dim r_Response As New HttpResponseMessageProperty With {.StatusCode = Net.HttpStatusCode.InternalServerError}
            If r_Fault IsNot Nothing Then
                r_Response.StatusCode = r_Fault.StatusCode
                ' Headers held by the fault's outgoing response are copied first, so the content
                ' type set below overrides any copied one.
                r_Response.Headers.Add(r_Fault.Context.OutgoingResponse.Headers)
            End If
            r_Response.Headers(Net.HttpResponseHeader.ContentType) = "application/json; charset=utf-8"
            ' The body is the exception's Message serialized as a JSON string literal, so a
            ' message of Denied is sent as "Denied", with the quotes.
            fault = Message.CreateMessage(version, Nothing, [error].Message, New Runtime.Serialization.Json.DataContractJsonSerializer(GetType(String)))
            ' Without this property the webHttp encoder would write the body as XML rather than
            ' JSON.
            fault.Properties(WebBodyFormatMessageProperty.Name) = New WebBodyFormatMessageProperty(WebContentFormat.Json)
            fault.Properties(HttpResponseMessageProperty.Name) = r_Response
        End Sub

        Public Sub AddBindingParameters(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase, endpoints As System.Collections.ObjectModel.Collection(Of ServiceEndpoint), bindingParameters As BindingParameterCollection) Implements IServiceBehavior.AddBindingParameters
        End Sub

        Public Sub Validate(serviceDescription As ServiceDescription, serviceHostBase As ServiceHostBase) Implements IServiceBehavior.Validate
        End Sub

        ''' <summary>
        ''' Takes the operation's parameters from the members of its wrapped JSON request body of the same
        ''' names (Newtonsoft.Json); the reply goes out through the formatter webHttp gave the operation.
        ''' </summary>
        Private Class ClsWrappedJsonFormatter
            Implements IOperationBehavior, IDispatchMessageFormatter

            ''' <summary>
            ''' The body parts of the request, in the same order as the operation's parameters
            ''' array.
            ''' </summary>
            Private r_Parts As MessagePartDescriptionCollection
            ''' <summary>
            ''' The formatter that was in place before this one. It is kept so that replies still go
            ''' through it.
            ''' </summary>
            Private r_Formatter As IDispatchMessageFormatter

            Public Sub ApplyDispatchBehavior(operationDescription As OperationDescription, dispatchOperation As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior
                r_Parts = operationDescription.Messages(0).Body.Parts
                ' This formatter must already be set when this runs, because SerializeReply hands
                ' every reply to it.
                r_Formatter = dispatchOperation.Formatter
                dispatchOperation.Formatter = Me
            End Sub

            Public Sub DeserializeRequest(message As Message, parameters() As Object) Implements IDispatchMessageFormatter.DeserializeRequest
                ' Writing the body through a JSON writer turns the message's body back into JSON
                ' text.
                Dim r_Json As New IO.MemoryStream
                ' Disposing the writer flushes it, so the stream is complete before it is read.
                Using r_Writer = Runtime.Serialization.Json.JsonReaderWriterFactory.CreateJsonWriter(r_Json)
                    message.WriteBodyContents(r_Writer)
                End Using
                ' The body must be a JSON object, otherwise Parse throws.
                Dim r_Body As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(Text.Encoding.UTF8.GetString(r_Json.ToArray()))
                For i As Integer = 0 To r_Parts.Count - 1
                    ' Members are matched to parameters by exact name. A missing member leaves the
                    ' parameter Nothing, and extra members are ignored. For example, {"id":7} with
                    ' parts id As Integer and name As String gives {7, Nothing}.
                    parameters(i) = r_Body(r_Parts(i).Name)?.ToObject(r_Parts(i).Type)
                Next
            End Sub

            Public Function SerializeReply(messageVersion As MessageVersion, parameters() As Object, result As Object) As Message Implements IDispatchMessageFormatter.SerializeReply
                ' Only request reading is replaced; the reply format stays whatever webHttp
                ' produces.
                Return r_Formatter.SerializeReply(messageVersion, parameters, result)
            End Function

            ''' <summary>
            ''' Each of the three remaining members is left empty, because this formatter changes
            ''' only server-side dispatch.
            ''' </summary>
            Public Sub AddBindingParameters(operationDescription As OperationDescription, bindingParameters As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters
            End Sub

            Public Sub ApplyClientBehavior(operationDescription As OperationDescription, clientOperation As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
            End Sub

            Public Sub Validate(operationDescription As OperationDescription) Implements IOperationBehavior.Validate
            End Sub
        End Class
    End Class
End Namespace
