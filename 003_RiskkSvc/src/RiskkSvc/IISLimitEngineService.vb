' Creates the IIS-activated WCF host for LimitEngineService and lets IISConfiguration add its
' ILimitEngineService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc
Public Class IISLimitEngineService
    Inherits ServiceHostFactory

    Dim limitEngineServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        ' A fresh IISConfiguration per call gives this host its own binding and behavior objects,
        ' and only baseAddresses(0) is used.
        Dim IISConfig As New IISConfiguration
        limitEngineServiceHost = New ServiceHost(GetType(LimitEngineService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(limitEngineServiceHost, GetType(ILimitEngineService), baseAddresses(0).ToString)
        Return limitEngineServiceHost
    End Function
End Class
End Namespace
