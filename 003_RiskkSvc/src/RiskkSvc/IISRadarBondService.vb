' Creates the IIS-activated WCF host for RadarBondService and lets IISConfiguration add its
' IRadarBondService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISRadarBondService
    Inherits ServiceHostFactory

    Dim RadarBondServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        RadarBondServiceHost = New ServiceHost(GetType(RadarBondService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(RadarBondServiceHost, GetType(IRadarBondService), baseAddresses(0).ToString)
        Return RadarBondServiceHost
    End Function
End Class
End Namespace
