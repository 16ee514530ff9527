' Attaches a MessageInspector to the endpoints of a service host. As a configuration extension
' element, it returns itself from CreateBehavior. When the host applies dispatch behaviors, it
' walks the channel dispatchers and adds one inspector per endpoint dispatcher. Validate and
' AddBindingParameters do nothing.
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel.Description
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Channels
Imports System.ServiceModel

Namespace RiskkSvc.RiskSvc
Public Class ExtractHeadersBehaviourExtension
    Inherits BehaviorExtensionElement
    Implements IServiceBehavior
    ''' <summary>
    ''' Reports its own type, matching the object that CreateBehavior hands back.
    ''' </summary>
    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(ExtractHeadersBehaviourExtension)
        End Get
    End Property
    ''' <summary>
    ''' The element instance doubles as the service behavior, so no separate behavior object is
    ''' built.
    ''' </summary>
    Protected Overrides Function CreateBehavior() As Object
        Return Me
    End Function
    Private Sub IServiceBehavior_Validate(ByVal serviceDescription As ServiceDescription, ByVal serviceHostBase As ServiceHostBase) Implements IServiceBehavior.Validate
    End Sub
    Private Sub IServiceBehavior_AddBindingParameters(ByVal serviceDescription As ServiceDescription, ByVal serviceHostBase As ServiceHostBase, ByVal endpoints As System.Collections.ObjectModel.Collection(Of ServiceEndpoint), ByVal bindingParameters As BindingParameterCollection) Implements IServiceBehavior.AddBindingParameters
    End Sub
    Private Sub IServiceBehavior_ApplyDispatchBehavior(ByVal serviceDescription As ServiceDescription, ByVal serviceHostBase As ServiceHostBase) Implements IServiceBehavior.ApplyDispatchBehavior

        For i As Integer = 0 To serviceHostBase.ChannelDispatchers.Count - 1
            Dim channelDispatcher As ChannelDispatcher = CType(serviceHostBase.ChannelDispatchers(i), ChannelDispatcher)
            ' Null entries in ChannelDispatchers are skipped.
            If channelDispatcher IsNot Nothing Then
                For Each endpointDispatcher As EndpointDispatcher In channelDispatcher.Endpoints
                    ' Each endpoint dispatcher gets its own inspector instance.
                    Dim inspector As New MessageInspector()
                    endpointDispatcher.DispatchRuntime.MessageInspectors.Add(inspector)
                Next
            End If

        Next
    End Sub

End Class
End Namespace
