' Creates the IIS-activated WCF host for CashService and lets IISConfiguration add its
' ICashService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISCashService
    Inherits ServiceHostFactory

    Dim cashServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        cashServiceHost = New ServiceHost(GetType(CashService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(cashServiceHost, GetType(ICashService), baseAddresses(0).ToString)
        Return cashServiceHost
    End Function
End Class
End Namespace
