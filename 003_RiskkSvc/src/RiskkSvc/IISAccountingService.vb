' Creates the IIS-activated WCF host for AccountingService and lets IISConfiguration add its
' IAccountingService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISAccountingService
    Inherits ServiceHostFactory

    Dim accountingServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        accountingServiceHost = New ServiceHost(GetType(AccountingService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(accountingServiceHost, GetType(IAccountingService), baseAddresses(0).ToString)
        Return accountingServiceHost
    End Function
End Class
End Namespace
