' Creates the IIS-activated WCF host for SDFCPService and lets IISConfiguration add its
' ISDFCPService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFCPService
    Inherits ServiceHostFactory

    Dim SDFCPServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        SDFCPServiceHost = New ServiceHost(GetType(SDFCPService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFCPServiceHost, GetType(ISDFCPService), baseAddresses(0).ToString)
        Return SDFCPServiceHost
    End Function
End Class
End Namespace
