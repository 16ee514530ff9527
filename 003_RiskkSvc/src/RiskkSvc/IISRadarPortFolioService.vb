' Builds the WCF host for RadarPortFolioService when IIS activates it, then has IISConfiguration
' attach the IRadarPortFolioService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISRadarPortFolioService
    Inherits ServiceHostFactory

    Dim RadarPortFolioServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        RadarPortFolioServiceHost = New ServiceHost(GetType(RadarPortFolioService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(RadarPortFolioServiceHost, GetType(IRadarPortFolioService), baseAddresses(0).ToString)
        Return RadarPortFolioServiceHost
    End Function
End Class
End Namespace
