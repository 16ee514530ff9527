' Creates the IIS-activated WCF host for SDFCommonService and lets IISConfiguration add its
' ISDFCommonService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFCommonService
    Inherits ServiceHostFactory

    Dim SDFCommonServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        ' A fresh IISConfiguration per call gives this host its own binding and behavior objects,
        ' and only baseAddresses(0) is used.
        Dim IISConfig As New IISConfiguration
        SDFCommonServiceHost = New ServiceHost(GetType(SDFCommonService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFCommonServiceHost, GetType(ISDFCommonService), baseAddresses(0).ToString)
        Return SDFCommonServiceHost
    End Function
End Class
End Namespace
