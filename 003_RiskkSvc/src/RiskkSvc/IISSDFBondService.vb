' Creates the IIS-activated WCF host for SDFBondService and lets IISConfiguration add its
' ISDFBondService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFBondService
    Inherits ServiceHostFactory

    Dim SDFBondServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        SDFBondServiceHost = New ServiceHost(GetType(SDFBondService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFBondServiceHost, GetType(ISDFBondService), baseAddresses(0).ToString)
        Return SDFBondServiceHost
    End Function
End Class
End Namespace
