''' <summary>The start: the hosts FendarenServer.Run opens answer over the wire.</summary>
<Collection("Service")>
Public Class StartTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SecurityService_GetServerTime_AnswersWithThisMachinesTime()
        Dim dtServer As Date = r_Host.Channel(Of ISecurityService)("SecurityService").GetServerTime()
        Assert.InRange(dtServer, Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub SDFTranService_GetStrategySdf_ReadsTheStrategies()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) r_DT = c.GetStrategySdf(), "^SELECT aaDORDAVIOStrategySdf\.\*\s+FROM\s+aaDORDAVIOStrategySdf$"))
        Assert.Empty(r_DT.Rows)
    End Sub
    ' The client onboarding host answers REST (JSON over HTTP), and only to the credentials
    ' RestAuthorizationManager names: none gives 401 asking for Basic, a wrong password is refused.
    <Fact>
    Public Sub RestClientOnBoardingService_TestConnection_AnswersJsonToItsCredentialsOnly()
        Using r_Client As New Net.Http.HttpClient With {.BaseAddress = New Uri(r_Host.Address & "/RestClientOnboardingService.svc/"), .Timeout = TimeSpan.FromMinutes(5)}
            Dim r_Answer = r_Client.GetAsync("TestConnection").Result
            Assert.Equal(Net.HttpStatusCode.Unauthorized, r_Answer.StatusCode)
            Assert.Equal("Basic", r_Answer.Headers.WwwAuthenticate.Single().Scheme)
            r_Client.DefaultRequestHeaders.Authorization = BasicAuthorization(RestCredentials(0), "wrong")
            Assert.Equal(Net.HttpStatusCode.Forbidden, r_Client.GetAsync("TestConnection").Result.StatusCode)
            r_Client.DefaultRequestHeaders.Authorization = BasicAuthorization(RestCredentials(0), RestCredentials(1))
            r_Answer = r_Client.GetAsync("TestConnection").Result
            Assert.Equal(Net.HttpStatusCode.OK, r_Answer.StatusCode)
            Assert.StartsWith("""Test success - RiskkServer - ", r_Answer.Content.ReadAsStringAsync().Result)
        End Using
    End Sub

    ' A wrapped JSON body reaches SubmitNewClientOnBoard's own code: it looks up the fund the body
    ' names, then the currency of its model, and answers its 400 with the message where there is none.
    <Fact>
    Public Sub RestClientOnBoardingService_SubmitNewClientOnBoard_TakesTheWrappedJsonBody()
        Using r_Client As New Net.Http.HttpClient With {.BaseAddress = New Uri(r_Host.Address & "/RestClientOnboardingService.svc/"), .Timeout = TimeSpan.FromMinutes(5)}
            r_Client.DefaultRequestHeaders.Authorization = BasicAuthorization(RestCredentials(0), RestCredentials(1))
            Dim iFrom As Integer = r_Host.Sql.Statements.Length
            Dim r_Answer = r_Client.PostAsync("SubmitNewClientOnBoard", New Net.Http.StringContent("{""mainAccount"":""{\""QFundCode\"":\""F9\"",\""Model\"":\""MYR-Growth\"",\""PrimaryClient\"":{\""Fullname\"":\""Jane Doe\""}}""}", Text.Encoding.UTF8, "application/json")).Result
            Assert.Equal(Net.HttpStatusCode.BadRequest, r_Answer.StatusCode)
            Assert.Equal("""Currency not found  MYR for model :MYR-Growth""", r_Answer.Content.ReadAsStringAsync().Result)
            Assert.Contains(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.Contains("aaDORDAVIOFundSdf") AndAlso s.Contains("'F9'"))
        End Using
    End Sub

    ' A wrapped JSON body of two members reaches SubmitNewTransaction's own code: it takes its two run
    ' numbers, inserts the transaction of the fund the body names and answers its ID; a transaction that is
    ' not JSON gets its 400 with the message.
    <Fact>
    Public Sub RestClientOnBoardingService_SubmitNewTransaction_TakesBothMembersOfTheWrappedJsonBody()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate", "0|2024-03-05")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|ResetByMth|RunNoLength|CurRunNo", "TID|-|0|0|6|7", "SEC|-|0|0|6|3")
        Using r_Client As New Net.Http.HttpClient With {.BaseAddress = New Uri(r_Host.Address & "/RestClientOnboardingService.svc/"), .Timeout = TimeSpan.FromMinutes(5)}
            r_Client.DefaultRequestHeaders.Authorization = BasicAuthorization(RestCredentials(0), RestCredentials(1))
            Dim iFrom As Integer = r_Host.Sql.Statements.Length
            Dim r_Answer = r_Client.PostAsync("SubmitNewTransaction", New Net.Http.StringContent("{""transactionJson"":""{\""QTranCode\"":\""UP\"",\""Amount\"":5000,\""ReferenceId\"":\""R1\"",\""TranDate\"":\""2024-03-05\"",\""Currency\"":\""MYR\"",\""BankAccDeposit\"":\""B1\""}"",""fundCode"":""PS0001""}", Text.Encoding.UTF8, "application/json")).Result
            Assert.Equal(Net.HttpStatusCode.OK, r_Answer.StatusCode)
            Assert.Equal("""TID-000007""", r_Answer.Content.ReadAsStringAsync().Result)
            Assert.Contains(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.StartsWith("INSERT INTO [FoDORDAVIOTransactionTrn]") AndAlso s.Contains("@qTempTrnID='TID-000007', @qBatchID='SEC-000003', @qFundCode='PS0001'"))
            r_Answer = r_Client.PostAsync("SubmitNewTransaction", New Net.Http.StringContent("{""transactionJson"":""x"",""fundCode"":""PS0001""}", Text.Encoding.UTF8, "application/json")).Result
            Assert.Equal(Net.HttpStatusCode.BadRequest, r_Answer.StatusCode)
            Assert.StartsWith("""Unexpected character encountered while parsing value: x.", r_Answer.Content.ReadAsStringAsync().Result)
        End Using
    End Sub

    ''' <summary>The user name and password RestAuthorizationManager lets through.</summary>
    Private Shared ReadOnly RestCredentials() As String = {"<ADMIN_USER_NAME>", "<ADMIN_PASSWORD>"}

    Private Shared Function BasicAuthorization(ByVal v_sUser As String, ByVal v_sPassword As String) As Net.Http.Headers.AuthenticationHeaderValue
        Return New Net.Http.Headers.AuthenticationHeaderValue("Basic", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(v_sUser & ":" & v_sPassword)))
    End Function
End Class
