' Creates the IIS-activated WCF host for CapitalService and lets IISConfiguration add its
' ICapitalService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISCapitalService
    Inherits ServiceHostFactory

    Dim capitalServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        ' A fresh IISConfiguration per call gives this host its own binding and behavior objects,
        ' and only baseAddresses(0) is used.
        Dim IISConfig As New IISConfiguration
        capitalServiceHost = New ServiceHost(GetType(CapitalService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(capitalServiceHost, GetType(ICapitalService), baseAddresses(0).ToString)
        Return capitalServiceHost
    End Function
End Class
End Namespace
