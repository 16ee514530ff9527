' Creates the IIS-activated WCF host for CommonService and lets IISConfiguration add its
' ICommonService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc
Public Class IISCommonService
    Inherits ServiceHostFactory

    Dim commonServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        commonServiceHost = New ServiceHost(GetType(CommonService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(commonServiceHost, GetType(ICommonService), baseAddresses(0).ToString)
        Return commonServiceHost
    End Function
End Class
End Namespace
