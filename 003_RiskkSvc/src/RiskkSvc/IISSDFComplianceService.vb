' Creates the IIS-activated WCF host for SDFComplianceService and lets IISConfiguration add its
' ISDFComplianceService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISSDFComplianceService
    Inherits ServiceHostFactory

    Dim SDFComplianceServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        SDFComplianceServiceHost = New ServiceHost(GetType(SDFComplianceService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(SDFComplianceServiceHost, GetType(ISDFComplianceService), baseAddresses(0).ToString)
        Return SDFComplianceServiceHost
    End Function
End Class
End Namespace
