' Creates the IIS-activated WCF host for RadarUTFService and lets IISConfiguration add its
' IRadarUTFService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISRadarUTFService
    Inherits ServiceHostFactory

    Dim RadarUTFServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        RadarUTFServiceHost = New ServiceHost(GetType(RadarUTFService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(RadarUTFServiceHost, GetType(IRadarUTFService), baseAddresses(0).ToString)
        Return RadarUTFServiceHost
    End Function
End Class
End Namespace
