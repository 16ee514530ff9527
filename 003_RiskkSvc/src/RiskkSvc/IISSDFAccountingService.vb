' Creates the IIS-activated WCF host for SDFAccountingService and lets IISConfiguration add its
' ISDFAccountingService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFAccountingService
    Inherits ServiceHostFactory

    Dim SDFAccountingServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        SDFAccountingServiceHost = New ServiceHost(GetType(SDFAccountingService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFAccountingServiceHost, GetType(ISDFAccountingService), baseAddresses(0).ToString)
        Return SDFAccountingServiceHost
    End Function
End Class
End Namespace
