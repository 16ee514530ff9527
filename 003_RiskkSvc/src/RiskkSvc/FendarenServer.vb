' Hosts the program's WCF services in one process. Run builds a single gzip-compressed,
' binary-encoded HTTP or HTTPS custom binding, one metadata behavior and one custom user-name
' validator, and hands these shared objects to SetServiceHostSetting for each host; that method
' adds the service endpoint, a MEX endpoint, the server certificate and throttling limits.
' SecurityService is set up inline on a basic HTTP binding and opened first, the other hosts
' follow in a fixed sequence, and StopService closes them all. The scheme of BaseWebServiceAddress
' sets the shared _HttpsEnabled flag, which Run must set before any host is configured. Shared
' properties hold process-wide session collections and two security settings that are read lazily
' through FendarenUtility.GetSetting and then cached.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.Collections.Concurrent
Imports System.Collections.Generic
Imports Microsoft.VisualBasic.FileIO
Namespace RiskkSvc
''' <summary>
''' One instance owns every ServiceHost of the process: Run creates and opens them, and StopService
''' closes them; the shared session members live for the whole process, independent of any instance.
''' </summary>
Public Class FendarenServer
    ''' <summary>
    ''' Holds the throttle of whichever host was configured last; it is overwritten on every call to
    ''' SetServiceHostSetting or SetServiceHostSettingDuplex and is not read anywhere else in this
    ''' class.
    ''' </summary>
    Private throttlingBehavior As ServiceThrottlingBehavior
    ''' <summary>
    ''' One ServiceHost field per hosted service; each is assigned in Run and closed in StopService,
    ''' so a host added here needs a line in both places.
    ''' </summary>
    Private svAccountingService As ServiceHost
    Private svSDFAccountingService As ServiceHost
    Private svRadarBondService As ServiceHost
    Private svSDFBondService As ServiceHost
    Private svSDFCashService As ServiceHost
    Private svSDFCommonService As ServiceHost
    Private svSDFComplianceService As ServiceHost
    Private svSDFCPService As ServiceHost
    Private svSDFDerService As ServiceHost
    Private svSDFEquityService As ServiceHost
    Private svSDFGeneralService As ServiceHost
    Private svSDFRateRefService As ServiceHost
    Private svSDFSODEODService As ServiceHost
    Private svSDFSystemService As ServiceHost
    Private svSDFTranService As ServiceHost
    Private svCommonService As ServiceHost
    Private svAutoWizardService As ServiceHost
    Private svLimitEngineService As ServiceHost
    Private svRadarPortFolioService As ServiceHost
    Private svRadarStockService As ServiceHost
    Private svSettingService As ServiceHost
    Private svTransactionService As ServiceHost
    Private svProcessingService As ServiceHost
    Private svUnitPricingService As ServiceHost
    Private svUtilityService As ServiceHost
    Private svSecurityService As ServiceHost
    Private svRadarReportService As ServiceHost
    Private svCashService As ServiceHost
    Private svCapitalService As ServiceHost
    Private svAssetClassPricingService As ServiceHost
    Private svRadarCashService As ServiceHost
    Private svExcelReportService As ServiceHost
    Private svRadarUTFService As ServiceHost
    Private svRadarLoanService As ServiceHost
    Private svRadarPropertyService As ServiceHost
    Private svRadarDerivativeService As ServiceHost
    Private svOmgeoService As ServiceHost
    Private svSvcBond As ServiceHost
    Private svMatchingEngineService As ServiceHost
    Private svClientOnBoardingService As ServiceHost

    ''' <summary>
    ''' Created once and shared across the process. The key type is String; which value it
    ''' holds is decided by callers not shown here.
    ''' </summary>
    Public Shared ReadOnly Property userSessionList() As ConcurrentDictionary(Of String, UserSecurityInfo)
        Get
            userSessionList = _userSessionList
        End Get
    End Property
    ''' <summary>
    ''' Shared, thread-safe map with string keys and string values; this class only creates it and
    ''' never reads or writes its entries.
    ''' </summary>
    Public Shared ReadOnly Property userSessionKicked() As ConcurrentDictionary(Of String, String)
        Get
            userSessionKicked = _userSessionKicked
        End Get
    End Property
    ''' <summary>
    ''' Both dictionaries are created when the class is first used and are never replaced, so every
    ''' caller of the properties above works on the same instance.
    ''' </summary>
    Private Shared _userSessionList As ConcurrentDictionary(Of String, UserSecurityInfo) = New ConcurrentDictionary(Of String, UserSecurityInfo)
    Private Shared _userSessionKicked As ConcurrentDictionary(Of String, String) = New ConcurrentDictionary(Of String, String)
    ''' <summary>
    ''' Unlike the two dictionaries this is a plain List; it is shared process-wide through the
    ''' read-only property below, which returns this same list object.
    ''' </summary>
    Private Shared _userSessionConcurrentLogin As List(Of UserSecurityInfo) = New List(Of UserSecurityInfo)
    Public Shared ReadOnly Property userSessionConcurrentLogin() As List(Of UserSecurityInfo)
        Get
            userSessionConcurrentLogin = _userSessionConcurrentLogin
        End Get
    End Property
    ''' <summary>
    ''' -1 marks the setting as not yet loaded; any value of 0 or more counts as cached, and the
    ''' getter below returns it without reading the setting again.
    ''' </summary>
    Private Shared _sessiontTimeoutPeriod As Integer = -1
    Public Shared Property sessiontTimeoutPeriod() As Integer
        Get
            ' The first read loads Security_SessionExpiredPeriod. For example "30" is parsed and
            ' cached as 30, while "abc" or an empty value fails TryParse and the Else branch
            ' caches 0. A parsed negative number such as "-5" is returned but stays below 0, so
            ' the next read loads the setting again.
            If _sessiontTimeoutPeriod >= 0 Then
                sessiontTimeoutPeriod = _sessiontTimeoutPeriod
            ElseIf Integer.TryParse(FendarenUtility.GetSetting(g_CompanyID, "Security_SessionExpiredPeriod"), _sessiontTimeoutPeriod) Then
                sessiontTimeoutPeriod = _sessiontTimeoutPeriod
            Else
                _sessiontTimeoutPeriod = 0
                sessiontTimeoutPeriod = _sessiontTimeoutPeriod
            End If

        End Get
        Set(value As Integer)
            ' Assigning any value of 0 or more bypasses the setting from then on; assigning -1
            ' makes the next read load the setting again.
            _sessiontTimeoutPeriod = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing means the setting has not been read yet; once HasValue is True, the getter returns
    ''' the cached value and the setting is not read again.
    ''' </summary>
    Private Shared _ConcurrentSessionAllowed As Boolean? = Nothing
    Public Shared Property ConcurrentSessionAllowed() As Boolean
        Get
            If _ConcurrentSessionAllowed.HasValue Then
                ConcurrentSessionAllowed = _ConcurrentSessionAllowed.Value
            Else
                Dim v_AL As String = FendarenUtility.GetSetting(g_CompanyID, "Security_ConSession")
                Dim v_ALB As Boolean = False
                ' Boolean.TryParse accepts "True" or "False" in any letter case, possibly with
                ' surrounding spaces; "true" caches True and "FALSE" caches False.
                If Boolean.TryParse(v_AL, v_ALB) Then
                    _ConcurrentSessionAllowed = v_ALB
                    ConcurrentSessionAllowed = _ConcurrentSessionAllowed.Value
                Else
                    ' Any value that does not parse, including a missing or empty one, is cached
                    ' as True, so concurrent sessions are allowed unless the setting says False.
                    _ConcurrentSessionAllowed = True
                    ConcurrentSessionAllowed = _ConcurrentSessionAllowed.Value
                End If
            End If

        End Get
        Set(value As Boolean)
            _ConcurrentSessionAllowed = value
        End Set
    End Property
    ''' <summary>
    ''' Set only in Run, from the scheme of the base address; SetServiceHostSetting reads it to pick
    ''' the MEX binding, so Run must set it before configuring any host.
    ''' </summary>
    Private Shared _HttpsEnabled As Boolean = False
    ''' <summary>
    ''' Does no work: the hosts are created only when Run is called, so StopService must not be
    ''' called before Run.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Configures one host that has been created but not opened. The same Ba, customBinding1 and Va
    ''' instances are passed in for every host, so a change to any of them affects all hosts that
    ''' use them. Address should be the host's base address, because the MEX endpoint below is
    ''' relative to that base.
    ''' </summary>
    Private Sub SetServiceHostSetting(ByRef SH As ServiceHost, ByVal ServiceInterface As Type, ByVal Ba As ServiceMetadataBehavior, ByVal customBinding1 As CustomBinding, ByVal Va As ClsValidation, ByVal Address As String)
        ' The behaviors collection is keyed by type, so adding a second behavior of the same type
        ' to one host throws; each host must pass through here only once.
        SH.Description.Behaviors.Add(Ba)
        SH.Description.Behaviors.Add(New Global.RiskkSvc.RiskSvc.ExtractHeadersBehaviourExtension)
        SH.Description.Behaviors.Add(New ClsRefusedCall)
        Dim ep As ServiceEndpoint
        ' The empty relative address places the endpoint at the base address; the line after next
        ' replaces that address with the same URI plus a DNS identity.
        ep = SH.AddServiceEndpoint(ServiceInterface, customBinding1, "")
        AddContractBehaviors(ep)
        ' The endpoint identity "FendarenCA" matches the subject name of the certificate loaded
        ' below. Clients that check the DNS identity need both to carry the same name.
        ep.Address = New EndpointAddress(New Uri(Address), System.ServiceModel.EndpointIdentity.CreateDnsIdentity("FendarenCA"))
        ' Every user-name credential on this host is checked by the shared ClsValidation instance
        ' rather than by Windows accounts.
        SH.Credentials.UserNameAuthentication.UserNamePasswordValidationMode = System.ServiceModel.Security.UserNamePasswordValidationMode.Custom
        SH.Credentials.UserNameAuthentication.CustomUserNamePasswordValidator = Va

        ' The MEX binding has to use the same scheme as the base address. With a base of
        ' "<base>/AccountingService.svc", metadata is served at
        ' "<base>/AccountingService.svc/MEX".
        If _HttpsEnabled Then
            SH.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpsBinding, "MEX")
        Else
            SH.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpBinding, "MEX")
        End If

        ' Searches the LocalMachine\My store by subject name, so a certificate whose subject
        ' matches "FendarenCA" must be installed there before any host is configured.
        SH.Credentials.ServiceCertificate.SetCertificate(System.Security.Cryptography.X509Certificates.StoreLocation.LocalMachine, System.Security.Cryptography.X509Certificates.StoreName.My, System.Security.Cryptography.X509Certificates.X509FindType.FindBySubjectName, "FendarenCA")


        ' Find returns the throttle that is already on this host, if there is one, so the limits
        ' below are applied to it rather than adding a duplicate behavior of the same type.
        throttlingBehavior = SH.Description.Behaviors.Find(Of ServiceThrottlingBehavior)()
        If throttlingBehavior Is Nothing Then
            throttlingBehavior = New ServiceThrottlingBehavior()
            SH.Description.Behaviors.Add(throttlingBehavior)
        End If
        ' These limits apply to each host separately: 100 concurrent calls, 500 service instances
        ' and 400 sessions per host.
        throttlingBehavior.MaxConcurrentCalls = 100
        throttlingBehavior.MaxConcurrentInstances = 500
        throttlingBehavior.MaxConcurrentSessions = 400
    End Sub
    ''' <summary>
    ''' Adds the behaviour attributes of the endpoint's contract interface (ExceptionShielding) to its
    ''' contract, where the framework has not done so already: Mono does not.
    ''' </summary>
    Private Sub AddContractBehaviors(ByVal ep As ServiceEndpoint)
        ' Reads the attributes that implement IContractBehavior from the contract interface,
        ' including inherited ones, and adds each one to the contract.
        For Each r_Behavior As IContractBehavior In ep.Contract.ContractType.GetCustomAttributes(GetType(IContractBehavior), True)
            ' Contains is checked by type, so an attribute whose type is already on the contract
            ' is skipped; this avoids the exception a second behavior of the same type would
            ' raise.
            If Not ep.Contract.Behaviors.Contains(r_Behavior.GetType()) Then
                ep.Contract.Behaviors.Add(r_Behavior)
            End If
        Next
    End Sub
    ''' <summary>
    ''' A variant of SetServiceHostSetting for a WSDualHttpBinding endpoint. Unlike that method, it
    ''' adds no ClsRefusedCall behavior, does not call AddContractBehaviors, and always uses an HTTP
    ''' MEX binding whatever _HttpsEnabled holds.
    ''' </summary>
    Private Sub SetServiceHostSettingDuplex(ByRef SH As ServiceHost, ByVal ServiceInterface As Type, ByVal Ba As ServiceMetadataBehavior, ByVal r_WSDualHttpBinding As WSDualHttpBinding, ByVal Va As ClsValidation, ByVal Address As String)
        SH.Description.Behaviors.Add(Ba)
        SH.Description.Behaviors.Add(New Global.RiskkSvc.RiskSvc.ExtractHeadersBehaviourExtension)
        Dim ep As ServiceEndpoint
        ep = SH.AddServiceEndpoint(ServiceInterface, r_WSDualHttpBinding, "")
        ep.Address = New EndpointAddress(New Uri(Address), System.ServiceModel.EndpointIdentity.CreateDnsIdentity("FendarenCA"))
        SH.Credentials.UserNameAuthentication.UserNamePasswordValidationMode = System.ServiceModel.Security.UserNamePasswordValidationMode.Custom
        SH.Credentials.UserNameAuthentication.CustomUserNamePasswordValidator = Va
        ' The MEX endpoint here is always plain HTTP, so it matches only a base address with the
        ' http scheme.
        SH.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpBinding, "MEX")
        SH.Credentials.ServiceCertificate.SetCertificate(System.Security.Cryptography.X509Certificates.StoreLocation.LocalMachine, System.Security.Cryptography.X509Certificates.StoreName.My, System.Security.Cryptography.X509Certificates.X509FindType.FindBySubjectName, "FendarenCA")


        ' As in SetServiceHostSetting, an existing throttle is reused and the same per-host limits
        ' of 100, 500 and 400 are set.
        throttlingBehavior = SH.Description.Behaviors.Find(Of ServiceThrottlingBehavior)()
        If throttlingBehavior Is Nothing Then
            throttlingBehavior = New ServiceThrottlingBehavior()
            SH.Description.Behaviors.Add(throttlingBehavior)
        End If

        throttlingBehavior.MaxConcurrentCalls = 100
        throttlingBehavior.MaxConcurrentInstances = 500
        throttlingBehavior.MaxConcurrentSessions = 400
    End Sub
    ''' <summary>
    ''' Creates, configures and opens every host, then returns while the hosts keep listening until
    ''' StopService closes them. The only effect of WriteToConsole is to control the progress
    ''' messages; any exception is logged and rethrown.
    ''' </summary>
    Public Sub Run(Optional ByVal WriteToConsole As Boolean = True)
        Try

            Dim serviceAddress As String = My.Settings.BaseWebServiceAddress
            If serviceAddress.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                _HttpsEnabled = True
            Else
                _HttpsEnabled = False
            End If
            ' One validator instance is shared by every host configured through
            ' SetServiceHostSetting.
            Dim va As New Global.RiskkSvc.ClsValidation
            Global.RiskkSvc.ClsCallerIdentity.Install()
            ' Despite its name, this binding carries SecurityService's own service endpoint; it is
            ' a BasicHttpBinding, or a BasicHttpsBinding when the base address is HTTPS.
            Dim basicMetadataExchangeBinding As HttpBindingBase
            ' Elements are added in a fixed order, the message encoder first and the transport
            ' last, because a WCF custom binding needs its transport element at the end of the
            ' stack.
            Dim customBinding As New CustomBinding("FendarenBinding")
            ' The gzip element wraps a binary encoder, so each message is binary-encoded and then
            ' compressed; clients must use a binding with the same stack.
            Dim zipEncoder As New Microsoft.ServiceModel.Samples.GZipMessageEncodingBindingElement(New Channels.BinaryMessageEncodingBindingElement())
            customBinding.Elements.Add(zipEncoder)
            ' Typed as HttpTransportBindingElement so that the HTTPS subclass can replace it
            ' below; the elements added later use whichever instance holds the variable by then.
            Dim httpBinding = New System.ServiceModel.Channels.HttpTransportBindingElement()
            Dim ba As New ServiceMetadataBehavior()
            ' HTTP GET metadata is always enabled; with HTTPS, HTTPS GET is enabled as well, and
            ' ServiceMetadataBehavior serves each of these only on a base address with the
            ' matching scheme.
            ba.HttpGetEnabled = True
            If _HttpsEnabled Then
                httpBinding = New System.ServiceModel.Channels.HttpsTransportBindingElement()
                ba.HttpsGetEnabled = True
                basicMetadataExchangeBinding = New BasicHttpsBinding()
            Else
                basicMetadataExchangeBinding = New BasicHttpBinding()
            End If
            ' 2147483647 is Int32.MaxValue, the largest size this property accepts. It is set
            ' after the possible switch to the HTTPS element, so it applies to the transport that
            ' is actually used.
            httpBinding.MaxReceivedMessageSize = 2147483647
            customBinding.Elements.Add(httpBinding)
            ' Mono takes a binding's scheme from the elements it is built with, so the binding is
            ' built again from its elements, under the same name.
            customBinding = New CustomBinding(customBinding.Elements) With {.Name = customBinding.Name}
            ' The setting is read in minutes; a value of 10 gives all four timeouts ten minutes
            ' each. These timeouts are set after the binding is rebuilt, so they apply to the
            ' binding that the hosts receive.
            Dim timeout As UInteger = My.Settings.ServiceTimeout
            customBinding.CloseTimeout = TimeSpan.FromMinutes(timeout)
            customBinding.SendTimeout = TimeSpan.FromMinutes(timeout)
            customBinding.OpenTimeout = TimeSpan.FromMinutes(timeout)
            customBinding.ReceiveTimeout = TimeSpan.FromMinutes(timeout)

            ' Each host gets the same string as both its base address and its endpoint address;
            ' for example "<base>/AccountingService.svc", with MEX at
            ' ".../AccountingService.svc/MEX".
            svAccountingService = New ServiceHost(GetType(AccountingService), New Uri(serviceAddress + "/AccountingService.svc"))
            SetServiceHostSetting(svAccountingService, GetType(IAccountingService), ba, customBinding, va, serviceAddress + "/AccountingService.svc")

            svSDFAccountingService = New ServiceHost(GetType(SDFAccountingService), New Uri(serviceAddress + "/SDFAccountingService.svc"))
            SetServiceHostSetting(svSDFAccountingService, GetType(ISDFAccountingService), ba, customBinding, va, serviceAddress + "/SDFAccountingService.svc")

            svRadarBondService = New ServiceHost(GetType(RadarBondService), New Uri(serviceAddress + "/RadarBondService.svc"))
            SetServiceHostSetting(svRadarBondService, GetType(IRadarBondService), ba, customBinding, va, serviceAddress + "/RadarBondService.svc")

            svSDFBondService = New ServiceHost(GetType(SDFBondService), New Uri(serviceAddress + "/SDFBondService.svc"))
            SetServiceHostSetting(svSDFBondService, GetType(ISDFBondService), ba, customBinding, va, serviceAddress + "/SDFBondService.svc")

            svSDFCashService = New ServiceHost(GetType(SDFCashService), New Uri(serviceAddress + "/SDFCashService.svc"))
            SetServiceHostSetting(svSDFCashService, GetType(ISDFCashService), ba, customBinding, va, serviceAddress + "/SDFCashService.svc")

            svSDFCommonService = New ServiceHost(GetType(SDFCommonService), New Uri(serviceAddress + "/SDFCommonService.svc"))
            SetServiceHostSetting(svSDFCommonService, GetType(ISDFCommonService), ba, customBinding, va, serviceAddress + "/SDFCommonService.svc")

            svSDFComplianceService = New ServiceHost(GetType(SDFComplianceService), New Uri(serviceAddress + "/SDFComplianceService.svc"))
            SetServiceHostSetting(svSDFComplianceService, GetType(ISDFComplianceService), ba, customBinding, va, serviceAddress + "/SDFComplianceService.svc")

            svSDFCPService = New ServiceHost(GetType(SDFCPService), New Uri(serviceAddress + "/SDFCPService.svc"))
            SetServiceHostSetting(svSDFCPService, GetType(ISDFCPService), ba, customBinding, va, serviceAddress + "/SDFCPService.svc")

            svSDFDerService = New ServiceHost(GetType(SDFDerService), New Uri(serviceAddress + "/SDFDerService.svc"))
            SetServiceHostSetting(svSDFDerService, GetType(ISDFDerService), ba, customBinding, va, serviceAddress + "/SDFDerService.svc")

            svSDFEquityService = New ServiceHost(GetType(SDFEquityService), New Uri(serviceAddress + "/SDFEquityService.svc"))
            SetServiceHostSetting(svSDFEquityService, GetType(ISDFEquityService), ba, customBinding, va, serviceAddress + "/SDFEquityService.svc")

            svSDFGeneralService = New ServiceHost(GetType(SDFGeneralService), New Uri(serviceAddress + "/SDFGeneralService.svc"))
            SetServiceHostSetting(svSDFGeneralService, GetType(ISDFGeneralService), ba, customBinding, va, serviceAddress + "/SDFGeneralService.svc")

            svSDFRateRefService = New ServiceHost(GetType(SDFRateRefService), New Uri(serviceAddress + "/SDFRateRefService.svc"))
            SetServiceHostSetting(svSDFRateRefService, GetType(ISDFRateRefService), ba, customBinding, va, serviceAddress + "/SDFRateRefService.svc")

            svSDFSODEODService = New ServiceHost(GetType(SDFSODEODService), New Uri(serviceAddress + "/SDFSODEODService.svc"))
            SetServiceHostSetting(svSDFSODEODService, GetType(ISDFSODEODService), ba, customBinding, va, serviceAddress + "/SDFSODEODService.svc")

            svSDFSystemService = New ServiceHost(GetType(SDFSystemService), New Uri(serviceAddress + "/SDFSystemService.svc"))
            SetServiceHostSetting(svSDFSystemService, GetType(ISDFSystemService), ba, customBinding, va, serviceAddress + "/SDFSystemService.svc")

            svSDFTranService = New ServiceHost(GetType(SDFTranService), New Uri(serviceAddress + "/SDFTranService.svc"))
            SetServiceHostSetting(svSDFTranService, GetType(ISDFTranService), ba, customBinding, va, serviceAddress + "/SDFTranService.svc")

            svCommonService = New ServiceHost(GetType(CommonService), New Uri(serviceAddress + "/CommonService.svc"))
            SetServiceHostSetting(svCommonService, GetType(ICommonService), ba, customBinding, va, serviceAddress + "/CommonService.svc")

            svAutoWizardService = New ServiceHost(GetType(AutoWizardService), New Uri(serviceAddress + "/AutoWizardService.svc"))
            SetServiceHostSetting(svAutoWizardService, GetType(IAutoWizardService), ba, customBinding, va, serviceAddress + "/AutoWizardService.svc")

            svLimitEngineService = New ServiceHost(GetType(LimitEngineService), New Uri(serviceAddress + "/LimitEngineService.svc"))
            SetServiceHostSetting(svLimitEngineService, GetType(ILimitEngineService), ba, customBinding, va, serviceAddress + "/LimitEngineService.svc")

            svRadarPortFolioService = New ServiceHost(GetType(RadarPortFolioService), New Uri(serviceAddress + "/RadarPortFolioService.svc"))
            SetServiceHostSetting(svRadarPortFolioService, GetType(IRadarPortFolioService), ba, customBinding, va, serviceAddress + "/RadarPortFolioService.svc")

            svRadarStockService = New ServiceHost(GetType(RadarStockService), New Uri(serviceAddress + "/RadarStockService.svc"))
            SetServiceHostSetting(svRadarStockService, GetType(IRadarStockService), ba, customBinding, va, serviceAddress + "/RadarStockService.svc")

            svSettingService = New ServiceHost(GetType(SettingService), New Uri(serviceAddress + "/SettingService.svc"))
            SetServiceHostSetting(svSettingService, GetType(ISettingService), ba, customBinding, va, serviceAddress + "/SettingService.svc")

            svTransactionService = New ServiceHost(GetType(TransactionService), New Uri(serviceAddress + "/TransactionService.svc"))
            SetServiceHostSetting(svTransactionService, GetType(ITransactionService), ba, customBinding, va, serviceAddress + "/TransactionService.svc")

            svProcessingService = New ServiceHost(GetType(ProcessingService), New Uri(serviceAddress + "/ProcessingService.svc"))
            SetServiceHostSetting(svProcessingService, GetType(IProcessingService), ba, customBinding, va, serviceAddress + "/ProcessingService.svc")

            svUnitPricingService = New ServiceHost(GetType(UnitPricingService), New Uri(serviceAddress + "/UnitPricingService.svc"))
            SetServiceHostSetting(svUnitPricingService, GetType(IUnitPricingService), ba, customBinding, va, serviceAddress + "/UnitPricingService.svc")

            svUtilityService = New ServiceHost(GetType(UtilityService), New Uri(serviceAddress + "/UtilityService.svc"))
            SetServiceHostSetting(svUtilityService, GetType(IUtilityService), ba, customBinding, va, serviceAddress + "/UtilityService.svc")

            svRadarReportService = New ServiceHost(GetType(RadarReportService), New Uri(serviceAddress + "/RadarReportService.svc"))
            SetServiceHostSetting(svRadarReportService, GetType(IRadarReportService), ba, customBinding, va, serviceAddress + "/RadarReportService.svc")

            svCashService = New ServiceHost(GetType(CashService), New Uri(serviceAddress + "/CashService.svc"))
            SetServiceHostSetting(svCashService, GetType(ICashService), ba, customBinding, va, serviceAddress + "/CashService.svc")

            svAssetClassPricingService = New ServiceHost(GetType(AssetClassPricingService), New Uri(serviceAddress + "/AssetClassPricingService.svc"))
            SetServiceHostSetting(svAssetClassPricingService, GetType(IAssetClassPricingService), ba, customBinding, va, serviceAddress + "/AssetClassPricingService.svc")

            svCapitalService = New ServiceHost(GetType(CapitalService), New Uri(serviceAddress + "/CapitalService.svc"))
            SetServiceHostSetting(svCapitalService, GetType(ICapitalService), ba, customBinding, va, serviceAddress + "/CapitalService.svc")

            svRadarCashService = New ServiceHost(GetType(RadarCashService), New Uri(serviceAddress + "/RadarCashService.svc"))
            SetServiceHostSetting(svRadarCashService, GetType(IRadarCashService), ba, customBinding, va, serviceAddress + "/RadarCashService.svc")

            svExcelReportService = New ServiceHost(GetType(ExcelReportService), New Uri(serviceAddress + "/ExcelReportService.svc"))
            SetServiceHostSetting(svExcelReportService, GetType(IExcelReportService), ba, customBinding, va, serviceAddress + "/ExcelReportService.svc")

            svRadarUTFService = New ServiceHost(GetType(RadarUTFService), New Uri(serviceAddress + "/RadarUTFService.svc"))
            SetServiceHostSetting(svRadarUTFService, GetType(IRadarUTFService), ba, customBinding, va, serviceAddress + "/RadarUTFService.svc")

            svRadarLoanService = New ServiceHost(GetType(RadarLoanService), New Uri(serviceAddress + "/RadarLoanService.svc"))
            SetServiceHostSetting(svRadarLoanService, GetType(IRadarLoanService), ba, customBinding, va, serviceAddress + "/RadarLoanService.svc")

            svRadarPropertyService = New ServiceHost(GetType(RadarPropertyService), New Uri(serviceAddress + "/RadarPropertyService.svc"))
            SetServiceHostSetting(svRadarPropertyService, GetType(IRadarPropertyService), ba, customBinding, va, serviceAddress + "/RadarPropertyService.svc")

            svRadarDerivativeService = New ServiceHost(GetType(RadarDerivativeService), New Uri(serviceAddress + "/RadarDerivativeService.svc"))
            SetServiceHostSetting(svRadarDerivativeService, GetType(IRadarDerivativeService), ba, customBinding, va, serviceAddress + "/RadarDerivativeService.svc")

            svOmgeoService = New ServiceHost(GetType(OmgeoService), New Uri(serviceAddress + "/OmgeoService.svc"))
            SetServiceHostSetting(svOmgeoService, GetType(IOmgeoService), ba, customBinding, va, serviceAddress + "/OmgeoService.svc")

            ' The host type, contract and path do not share one name here: ServiceFendaren
            ' implements IRiskkmanager and is served at SvcBond.svc.
            svSvcBond = New ServiceHost(GetType(ServiceFendaren), New Uri(serviceAddress + "/SvcBond.svc"))
            SetServiceHostSetting(svSvcBond, GetType(IRiskkmanager), ba, customBinding, va, serviceAddress + "/SvcBond.svc")

            svMatchingEngineService = New ServiceHost(GetType(MatchingEngineService), New Uri(serviceAddress + "/MatchingEngineService.svc"))
            SetServiceHostSetting(svMatchingEngineService, GetType(IMatchingEngineService), ba, customBinding, va, serviceAddress + "/MatchingEngineService.svc")
            ' SecurityService is configured inline and not through SetServiceHostSetting. It uses
            ' the basic binding, and no custom validator, certificate or throttle limits are set
            ' on it here.
            svSecurityService = New ServiceHost(GetType(SecurityService), New Uri(serviceAddress + "/SecurityService.svc"))
            ' The same ServiceMetadataBehavior instance given to every other host is added here
            ' too.
            svSecurityService.Description.Behaviors.Add(ba)
            ' AddContractBehaviors takes the endpoint that AddServiceEndpoint returns, so the
            ' behaviour attributes of ISecurityService are applied to this endpoint as well.
            AddContractBehaviors(svSecurityService.AddServiceEndpoint(GetType(ISecurityService), basicMetadataExchangeBinding, ""))

            ' No endpoint is added to this host here: its REST (webHttp) endpoint is declared in
            ' App.config. Its path also differs in case from the other .svc addresses.
            svClientOnBoardingService = New ServiceHost(GetType(RestClientOnBoardingService), New Uri(serviceAddress + "/RestClientOnboardingService.svc"))
            ' Every call must pass RestAuthorizationManager's basic-authentication check.
            svClientOnBoardingService.Authorization.ServiceAuthorizationManager = New RestAuthorizationManager
            ' Behaviors must be added before Open, because a host's description can no longer
            ' change once the host is open.
            svClientOnBoardingService.Description.Behaviors.Add(New RestAuthorizationBehavior)

            ' As in SetServiceHostSetting, the MEX binding follows the scheme of the base address,
            ' so metadata is served at "<base>/SecurityService.svc/MEX".
            If _HttpsEnabled Then
                svSecurityService.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpsBinding, "MEX")
            Else
                svSecurityService.AddServiceEndpoint(GetType(IMetadataExchange), MetadataExchangeBindings.CreateMexHttpBinding, "MEX")
            End If
            ' These are the same two extra behaviors that SetServiceHostSetting adds to the other
            ' hosts, but here they are added after the endpoints.
            svSecurityService.Description.Behaviors.Add(New Global.RiskkSvc.RiskSvc.ExtractHeadersBehaviourExtension)
            svSecurityService.Description.Behaviors.Add(New ClsRefusedCall)

            If WriteToConsole Then
                Console.WriteLine("Services initialized.")
            End If

            ' SecurityService is opened before every other host. If any Open call below throws,
            ' the hosts opened before it stay open, and the exception reaches the Catch block.
            svSecurityService.Open()


            If WriteToConsole Then
                Console.WriteLine("SecurityService started.")
            End If
            ' The hosts open one after another in a fixed order, so a failure partway through
            ' leaves the hosts later in the order unopened.
            svAccountingService.Open()
            If WriteToConsole Then
                Console.WriteLine("AccountingService started")
            End If

            svSDFAccountingService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFAccountingService started.")
            End If


            svRadarBondService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarBondService started.")
            End If

            svSDFBondService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFBondService started.")
            End If

            svSDFCashService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFCashService started.")
            End If

            svSDFCommonService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFCommonService started.")
            End If

            svSDFComplianceService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFComplianceService started.")
            End If

            svSDFCPService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFCPService started.")
            End If

            svSDFDerService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFDerService started.")
            End If

            svSDFEquityService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFEquityService started.")
            End If

            svSDFGeneralService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFGeneralService started.")
            End If

            svSDFRateRefService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFRateRefService started.")
            End If

            svSDFSODEODService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFSODEODService started.")
            End If

            svSDFSystemService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFSystemService started.")
            End If

            svSDFTranService.Open()
            If WriteToConsole Then
                Console.WriteLine("SDFTranService started.")
            End If

            svCommonService.Open()
            If WriteToConsole Then
                Console.WriteLine("CommonService started.")
            End If

            svAutoWizardService.Open()
            If WriteToConsole Then
                Console.WriteLine("AutoWizardService started.")
            End If

            svLimitEngineService.Open()
            If WriteToConsole Then
                Console.WriteLine("LimitEngineService started.")
            End If

            svRadarPortFolioService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarPortFolioService started.")
            End If

            svRadarStockService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarStockService started.")
            End If
            svSettingService.Open()
            If WriteToConsole Then
                Console.WriteLine("SettingService started.")
            End If
            svTransactionService.Open()
            If WriteToConsole Then
                Console.WriteLine("TransactionService started.")
            End If
            svProcessingService.Open()
            If WriteToConsole Then
                Console.WriteLine("ProcessingService started.")
            End If
            svUnitPricingService.Open()
            If WriteToConsole Then
                Console.WriteLine("UnitPricingService started.")
            End If
            svUtilityService.Open()
            If WriteToConsole Then
                Console.WriteLine("UtilityService started.")
            End If

            svRadarReportService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarReportService started.")
            End If

            svCashService.Open()
            If WriteToConsole Then
                Console.WriteLine("CashService started.")
            End If
            svAssetClassPricingService.Open()
            If WriteToConsole Then
                Console.WriteLine("AssetClassPricingService started.")
            End If
            svCapitalService.Open()
            If WriteToConsole Then
                Console.WriteLine("CapitalService started.")
            End If
            svRadarCashService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarCashService started.")
            End If
            svExcelReportService.Open()
            If WriteToConsole Then
                Console.WriteLine("ExcelReport started.")
            End If
            svRadarUTFService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarUTFService started.")
            End If
            svRadarLoanService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarLoanService started.")
            End If
            svRadarPropertyService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarPropertyService started.")
            End If
            svRadarDerivativeService.Open()
            If WriteToConsole Then
                Console.WriteLine("RadarDerivativeService started.")
            End If
            svOmgeoService.Open()
            If WriteToConsole Then
                Console.WriteLine("Omgeo Service started.")
            End If
            svSvcBond.Open()
            If WriteToConsole Then
                Console.WriteLine("SvcBond started.")
            End If
            ' This host listens only on the endpoint declared in configuration, so its Open
            ' depends on that configuration being present.
            svClientOnBoardingService.Open()
            If WriteToConsole Then
                Console.WriteLine("Client OnBoarding Service started")
            End If
            ' MatchingEngineService is opened last, although it was configured before
            ' SecurityService.
            svMatchingEngineService.Open()
            If WriteToConsole Then
                Console.WriteLine("Matching Engine Service started.")
            End If

            If WriteToConsole Then
                Console.WriteLine(vbCrLf & "All Services are active ..." & vbCrLf & "Press <Enter> to terminate the service")
            End If

            ' This success entry is written only after every Open call has returned. WriteEntry
            ' needs the event source to exist, or rights to register it.
            Using eventLog As New EventLog("Application")
                eventLog.Source = "FendarenOnePortFolioService"
                eventLog.WriteEntry("All RiskkonePortfolioservice start successfully")

            End Using


        Catch ex As Exception
            ' The failure entry goes to the same Application log and source, prefixed with "ex"
            ' and containing only the exception message.
            Using eventLog As New EventLog("Application") With {.Source = "FendarenOnePortFolioService"}
                eventLog.WriteEntry("ex" + ex.Message)
            End Using
            ' A bare Throw rethrows the same exception with its stack trace intact, so the caller
            ' still sees the original failure after it has been logged.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Closes each host in turn, in an order different from the opening order. Every field must
    ''' have been assigned by Run; a field that is still Nothing raises a NullReferenceException and
    ''' stops the remaining closes.
    ''' </summary>
    Public Sub StopService()
        Me.svAccountingService.Close()
        Me.svSDFAccountingService.Close()
        Me.svSDFBondService.Close()
        Me.svRadarBondService.Close()
        Me.svSDFCashService.Close()
        Me.svSDFCommonService.Close()
        Me.svSDFComplianceService.Close()
        Me.svSDFCPService.Close()
        Me.svSDFDerService.Close()
        Me.svSDFEquityService.Close()
        Me.svSDFGeneralService.Close()
        Me.svSDFRateRefService.Close()
        Me.svSDFSODEODService.Close()
        Me.svSDFSystemService.Close()
        Me.svSDFTranService.Close()
        Me.svCommonService.Close()
        Me.svAutoWizardService.Close()
        Me.svLimitEngineService.Close()
        Me.svRadarPortFolioService.Close()
        Me.svRadarStockService.Close()
        ' SecurityService, which Run opens first, is closed in the middle of this sequence.
        Me.svSecurityService.Close()
        Me.svSettingService.Close()
        Me.svTransactionService.Close()
        Me.svProcessingService.Close()
        Me.svUnitPricingService.Close()
        Me.svUtilityService.Close()
        Me.svRadarReportService.Close()
        Me.svCashService.Close()
        Me.svAssetClassPricingService.Close()
        Me.svCapitalService.Close()
        Me.svRadarCashService.Close()
        Me.svExcelReportService.Close()
        Me.svRadarUTFService.Close()
        Me.svRadarLoanService.Close()
        Me.svRadarPropertyService.Close()
        Me.svRadarDerivativeService.Close()
        Me.svOmgeoService.Close()
        Me.svSvcBond.Close()
        Me.svMatchingEngineService.Close()
        ' The REST onboarding host is closed last, after every other host.
        Me.svClientOnBoardingService.Close()


    End Sub
End Class
End Namespace
