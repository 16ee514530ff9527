' Builds the WCF host for AssetClassPricingService when IIS activates it, then has
' IISConfiguration attach the IAssetClassPricingService endpoint, metadata, credentials and
' throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISAssetClassPricingService
    Inherits ServiceHostFactory

    Dim assetClassPricingServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only baseAddresses(0) is used, so an empty array throws here, and constructorString
        ' plays no part.
        assetClassPricingServiceHost = New ServiceHost(GetType(AssetClassPricingService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(assetClassPricingServiceHost, GetType(IAssetClassPricingService), baseAddresses(0).ToString)
        Return assetClassPricingServiceHost
    End Function
End Class
End Namespace
