' Creates the IIS-activated WCF host for AutoWizardService and lets IISConfiguration add its
' IAutoWizardService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISAutoWizardService
    Inherits ServiceHostFactory

    Dim autoWizardServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        autoWizardServiceHost = New ServiceHost(GetType(AutoWizardService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(autoWizardServiceHost, GetType(IAutoWizardService), baseAddresses(0).ToString)
        Return autoWizardServiceHost
    End Function
End Class
End Namespace
