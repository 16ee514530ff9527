''' <summary>The start: the hosts FendarenServer.Run opens answer over the wire.</summary>
<Collection("Service")>
Public Class StartTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
    End Sub

    <Fact>
    Public Sub SecurityService_GetServerTime_AnswersWithThisMachinesTime()
        Dim dtServer As Date = r_Host.Channel(Of ISecurityService)("SecurityService").GetServerTime()
        Assert.InRange(dtServer, Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub SDFTranService_GetStrategySdf_ReachesTheDatabase()
        r_Host.AssertReachesDatabase(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) c.GetStrategySdf())
    End Sub
    ' I3: the client onboarding host lets no caller through without its credentials.
    <Fact>
    Public Sub RestClientOnBoardingService_RefusesACallerWithoutCredentials()
        Dim r_Channel = New ChannelFactory(Of IRestClientOnBoardingService)(New BasicHttpBinding(), New EndpointAddress(r_Host.Address & "/RestClientOnboardingService.svc")).CreateChannel()
        Dim r_Fault = Assert.Throws(Of FaultException)(Sub() r_Channel.TestConnection())
        Assert.Contains("Access is denied", r_Fault.Message)
    End Sub
End Class
