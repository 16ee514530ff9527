' Creates the IIS-activated WCF host for SDFCashService and lets IISConfiguration add its
' ISDFCashService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFCashService
    Inherits ServiceHostFactory

    Dim SDFCashServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        SDFCashServiceHost = New ServiceHost(GetType(SDFCashService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFCashServiceHost, GetType(ISDFCashService), baseAddresses(0).ToString)
        Return SDFCashServiceHost
    End Function
End Class
End Namespace
