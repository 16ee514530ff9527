' Creates the IIS-activated WCF host for RadarStockService and lets IISConfiguration add its
' IRadarStockService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISRadarStockService
    Inherits ServiceHostFactory

    Dim RadarStockServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        RadarStockServiceHost = New ServiceHost(GetType(RadarStockService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(RadarStockServiceHost, GetType(IRadarStockService), baseAddresses(0).ToString)
        Return RadarStockServiceHost
    End Function
End Class
End Namespace
