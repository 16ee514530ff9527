Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Security

Imports Microsoft.ServiceModel.Samples


Namespace RiskkSvc
Public Class IISConfiguration

    Dim Va As New ClsValidation
    Dim Ba As New ServiceMetadataBehavior()
    Dim customBinding1 As New CustomBinding("FendarenBinding")
    Dim elzip As New GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement())
    Dim elTran As New HttpTransportBindingElement

    Dim ServiceTimeout As UInteger = My.Settings.ServiceTimeout

    Dim throttlingBehavior As ServiceThrottlingBehavior

    Public Sub SetServiceHostSetting(ByRef SH As ServiceHost, ByVal ServiceInterface As System.Type, ByVal Address As String)

        '------Metadata-------
        Ba.HttpGetEnabled = True '----
        '----Message Encodings
        customBinding1.Elements.Add(elzip)
        '---Transport Elements
        elTran.MaxReceivedMessageSize = 67108864
        customBinding1.Elements.Add(elTran)
        customBinding1.CloseTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        customBinding1.SendTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        customBinding1.OpenTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        customBinding1.ReceiveTimeout = TimeSpan.FromMinutes(ServiceTimeout)

        '-----
        SH.Description.Behaviors.Add(Ba)
        '----
        SH.AddServiceEndpoint(ServiceInterface, customBinding1, "").Address = New EndpointAddress(New Uri(Address), EndpointIdentity.CreateDnsIdentity("FendarenCA"))
        '---
        SH.Credentials.UserNameAuthentication.UserNamePasswordValidationMode = UserNamePasswordValidationMode.Custom '---
        SH.Credentials.UserNameAuthentication.CustomUserNamePasswordValidator = Va ' Set username and password
        '-----Msx
        SH.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpBinding, "MEX")
        '----Certificate

        SH.Credentials.ServiceCertificate.SetCertificate(StoreLocation.LocalMachine, _
                                                         StoreName.My, X509FindType.FindBySubjectName, _
                                                         "FendarenCA") '------Certificate Name




        '---Throttling
        ' Get the ServiceThrottlingBehavior to check if the behavior was specified in the config.
        throttlingBehavior = SH.Description.Behaviors.Find(Of ServiceThrottlingBehavior)()
        If throttlingBehavior Is Nothing Then
            ' No ServiceThrottlingBehavior was specified so create one and set defaults.
            throttlingBehavior = New ServiceThrottlingBehavior()
            SH.Description.Behaviors.Add(throttlingBehavior)
        End If
        ' Set the throttling behavior to control the throughput to hundreds of calls a second.
        throttlingBehavior.MaxConcurrentCalls = 100
        throttlingBehavior.MaxConcurrentInstances = 500
        throttlingBehavior.MaxConcurrentSessions = 400

    End Sub
    Public Sub SetServiceHostDuplex(ByRef SH As ServiceHost, ByVal ServiceInterface As System.Type, ByVal Address As String)
        '------Metadata-------
        Ba.HttpGetEnabled = True '----


        '================
        Dim wsDual As New WSDualHttpBinding()
        wsDual.Security.Mode = WSDualHttpSecurityMode.Message
        wsDual.Security.Message.ClientCredentialType = MessageCredentialType.UserName
        '----Message Encodings

        wsDual.CreateBindingElements().Add(elzip) '------Seem to cause some problem
        '----Transport
        elTran.MaxReceivedMessageSize = 67108864
        wsDual.MaxReceivedMessageSize = elTran.MaxReceivedMessageSize

        wsDual.CloseTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        wsDual.SendTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        wsDual.OpenTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        wsDual.ReceiveTimeout = TimeSpan.FromMinutes(ServiceTimeout)
        '================

        '-----
        SH.Description.Behaviors.Add(Ba)
        '----
        SH.AddServiceEndpoint(ServiceInterface, wsDual, "").Address = New EndpointAddress(New Uri(Address), EndpointIdentity.CreateDnsIdentity("FendarenCA"))
        '---
        SH.Credentials.UserNameAuthentication.UserNamePasswordValidationMode = UserNamePasswordValidationMode.Custom '---
        SH.Credentials.UserNameAuthentication.CustomUserNamePasswordValidator = Va ' Set username and password
        '-----Msx
        SH.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpBinding, "MEX")

        '----Certificate

        SH.Credentials.ServiceCertificate.SetCertificate(StoreLocation.LocalMachine, StoreName.My, X509FindType.FindBySubjectName, "FendarenCA") '------Certificate Name


        '---Throttling
        ' Get the ServiceThrottlingBehavior to check if the behavior was specified in the config.
        throttlingBehavior = SH.Description.Behaviors.Find(Of ServiceThrottlingBehavior)()
        If throttlingBehavior Is Nothing Then
            ' No ServiceThrottlingBehavior was specified so create one and set defaults.
            throttlingBehavior = New ServiceThrottlingBehavior()
            SH.Description.Behaviors.Add(throttlingBehavior)
        End If
        ' Set the throttling behavior to control the throughput to hundreds of calls a second.
        throttlingBehavior.MaxConcurrentCalls = 100
        throttlingBehavior.MaxConcurrentInstances = 500
        throttlingBehavior.MaxConcurrentSessions = 400

    End Sub
End Class
End Namespace
