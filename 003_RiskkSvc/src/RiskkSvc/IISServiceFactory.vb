' Builds WCF service hosts for IIS activation. Each class here is a ServiceHostFactory that IIS
' calls with the site's base addresses. Its CreateServiceHost creates a ServiceHost for one
' service type at the first address and returns it for IIS to open. The security factory wires its
' own endpoints: a BasicHttpBinding endpoint at the base address plus an HTTP metadata endpoint.
' Every other factory passes the new host, its contract type and the address text to
' IISConfiguration.SetServiceHostSetting, so their endpoint setup lives there. Each factory keeps
' the host it last built in an instance field.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Timers
Imports ValmeLor.ClassCommonLib
Imports SODEODTasks.Master
Imports ValmeLor.ClsDocument
Imports ValmeLor.ClassPrint
Imports Renci.SshNet
Imports DevExpress.Spreadsheet
Imports DevExpress.Office.Utils
Imports ValmeLor.IETPackage
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports Newtonsoft.Json
Imports ValmeLor.EmailNotification
Imports Renci.SshNet.Common
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports ValmeLor.ClassEmail
Imports ValmeLor.CdcPackage

Namespace RiskkSvc

    ''' <summary>
    ''' Unlike the other factories, this one configures its binding, endpoints and metadata itself
    ''' instead of going through IISConfiguration.
    ''' </summary>
    Public Class IISSecurityService
        Inherits ServiceHostFactory

        ''' <summary>
        ''' Set on each CreateServiceHost call; a later call replaces this reference but does not
        ''' affect a host already returned.
        ''' </summary>
        Dim securityServiceHost As ServiceHost

        Dim TmrSession As New System.Timers.Timer()


        ''' <summary>
        ''' Only baseAddresses(0) is used, so any further addresses IIS supplies get no endpoint,
        ''' and an empty array throws IndexOutOfRangeException; constructorString is not read.
        ''' </summary>
        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim newBinding As New BasicHttpBinding
            Dim newMexBehavior As New System.ServiceModel.Description.ServiceMetadataBehavior
            ' Lets clients fetch the WSDL with an HTTP GET on the base address, for example by
            ' appending ?wsdl.
            newMexBehavior.HttpGetEnabled = True

            securityServiceHost = New ServiceHost(GetType(SecurityService), baseAddresses(0))
            securityServiceHost.Description.Behaviors.Add(newMexBehavior)
            ' An empty relative address places the ISecurityService endpoint at the base address
            ' itself.
            securityServiceHost.AddServiceEndpoint(GetType(ISecurityService), newBinding, "")
            ' The relative address MEX resolves to the base address followed by /MEX; WCF accepts
            ' the IMetadataExchange contract only when the host carries a ServiceMetadataBehavior,
            ' which the Add above supplies.
            securityServiceHost.AddServiceEndpoint(GetType(System.ServiceModel.Description.IMetadataExchange),
               System.ServiceModel.Description.MetadataExchangeBindings.CreateMexHttpBinding(), "MEX")


            ' Returned unopened; the hosting environment opens it before requests are served.
            Return securityServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Same pattern for SettingService; the binding, endpoints and behaviors are whatever
    ''' SetServiceHostSetting applies.
    ''' </summary>
    Public Class IISSettingService
        Inherits ServiceHostFactory

        Dim SettingServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            ' A type is passed, not an instance, so WCF creates SettingService objects according
            ' to that type's instancing mode.
            SettingServiceHost = New ServiceHost(GetType(SettingService), baseAddresses(0))

            ' WCF rejects an endpoint whose contract the service type does not implement, so the
            ' service and interface pairs must stay matched; the address goes over as text through
            ' Uri.ToString.
            serviceHostConfig.SetServiceHostSetting(SettingServiceHost, GetType(ISettingService), baseAddresses(0).ToString)

            Return SettingServiceHost
        End Function
    End Class
    ''' <summary>
    ''' Hosts UnitPricingService under IUnitPricingService through the shared IISConfiguration
    ''' setup.
    ''' </summary>
    Public Class IISUnitPricingService
        Inherits ServiceHostFactory

        Dim UnitPricingServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            UnitPricingServiceHost = New ServiceHost(GetType(UnitPricingService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(UnitPricingServiceHost, GetType(IUnitPricingService), baseAddresses(0).ToString)

            Return UnitPricingServiceHost
        End Function
    End Class
    ''' <summary>
    ''' Host factory for TransactionService; keep the GetType pair in step if either type is
    ''' renamed.
    ''' </summary>
    Public Class IISTransactionService
        Inherits ServiceHostFactory

        Dim TransactionServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            TransactionServiceHost = New ServiceHost(GetType(TransactionService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(TransactionServiceHost, GetType(ITransactionService), baseAddresses(0).ToString)

            Return TransactionServiceHost
        End Function
    End Class
    ''' <summary>
    ''' Hosts UtilityService; as in every factory here, only the first base address gets a host.
    ''' </summary>
    Public Class IISUtilityService
        Inherits ServiceHostFactory

        Dim UtilityServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            UtilityServiceHost = New ServiceHost(GetType(UtilityService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(UtilityServiceHost, GetType(IUtilityService), baseAddresses(0).ToString)

            Return UtilityServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Builds the RadarCashService host; the returned instance is also kept in
    ''' RadarCashServiceHost.
    ''' </summary>
    Public Class IISRadarCashService
        Inherits ServiceHostFactory

        Dim RadarCashServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            RadarCashServiceHost = New ServiceHost(GetType(RadarCashService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(RadarCashServiceHost, GetType(IRadarCashService), baseAddresses(0).ToString)

            Return RadarCashServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts RadarReportService with IRadarReportService as its contract.
    ''' </summary>
    Public Class IISRadarReportService
        Inherits ServiceHostFactory

        Dim RadarReportServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            RadarReportServiceHost = New ServiceHost(GetType(RadarReportService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(RadarReportServiceHost, GetType(IRadarReportService), baseAddresses(0).ToString)

            Return RadarReportServiceHost
        End Function
    End Class

    ''' <summary>
    ''' This and the following SDF factories differ only in the service and contract they pair.
    ''' Adding one means copying a class, changing both GetType arguments and naming the class in
    ''' the .svc file's Factory attribute.
    ''' </summary>
    Public Class IISSDFEquityService
        Inherits ServiceHostFactory

        Dim SDFEquityServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFEquityServiceHost = New ServiceHost(GetType(SDFEquityService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFEquityServiceHost, GetType(ISDFEquityService), baseAddresses(0).ToString)

            Return SDFEquityServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFDerService under ISDFDerService.
    ''' </summary>
    Public Class IISSDFDerService
        Inherits ServiceHostFactory

        Dim SDFDerServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFDerServiceHost = New ServiceHost(GetType(SDFDerService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFDerServiceHost, GetType(ISDFDerService), baseAddresses(0).ToString)

            Return SDFDerServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFGeneralService under ISDFGeneralService.
    ''' </summary>
    Public Class IISSDFGeneralService
        Inherits ServiceHostFactory

        Dim SDFGeneralServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFGeneralServiceHost = New ServiceHost(GetType(SDFGeneralService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFGeneralServiceHost, GetType(ISDFGeneralService), baseAddresses(0).ToString)

            Return SDFGeneralServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFRateRefService under ISDFRateRefService.
    ''' </summary>
    Public Class IISSDFRateRefService
        Inherits ServiceHostFactory

        Dim SDFRateRefServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFRateRefServiceHost = New ServiceHost(GetType(SDFRateRefService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFRateRefServiceHost, GetType(ISDFRateRefService), baseAddresses(0).ToString)

            Return SDFRateRefServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFSODEODService under ISDFSODEODService.
    ''' </summary>
    Public Class IISSDFSODEODService
        Inherits ServiceHostFactory

        Dim SDFSODEODServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFSODEODServiceHost = New ServiceHost(GetType(SDFSODEODService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFSODEODServiceHost, GetType(ISDFSODEODService), baseAddresses(0).ToString)

            Return SDFSODEODServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFSystemService under ISDFSystemService.
    ''' </summary>
    Public Class IISSDFSystemService
        Inherits ServiceHostFactory

        Dim SDFSystemServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFSystemServiceHost = New ServiceHost(GetType(SDFSystemService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFSystemServiceHost, GetType(ISDFSystemService), baseAddresses(0).ToString)

            Return SDFSystemServiceHost
        End Function
    End Class

    ''' <summary>
    ''' Hosts SDFTranService under ISDFTranService, built the same way as the other SDF factories.
    ''' </summary>
    Public Class IISSDFTranService
        Inherits ServiceHostFactory

        Dim SDFTranServiceHost As ServiceHost

        Public Overrides Function CreateServiceHost(constructorString As String, baseAddresses As Uri()) As ServiceHostBase
            Dim serviceHostConfig As New IISConfiguration

            SDFTranServiceHost = New ServiceHost(GetType(SDFTranService), baseAddresses(0))

            serviceHostConfig.SetServiceHostSetting(SDFTranServiceHost, GetType(ISDFTranService), baseAddresses(0).ToString)

            ' Returned unopened for IIS to open, like every other factory here.
            Return SDFTranServiceHost
        End Function
    End Class

End Namespace
