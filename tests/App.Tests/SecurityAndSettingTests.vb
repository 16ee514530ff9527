' Runs the program's services end to end through the shared ServiceHostFixture: each test seeds
' rows into the SQL server the fixture runs with Give, calls a service over a channel as the
' fixture's user, and checks the statements that reached the database with AssertSends or the
' answer itself. The constructor clears every seeded row before each test, so a test sees only the
' rows it gives. FendarenServer keeps sessions in Shared collections and a Shared timeout period,
' so tests that change them restore them in Finally blocks. Token builds the two-layer login token
' from ClassSecurity's private keys, read through Key by reflection. ServerError turns a shielded
' fault back into the server exception the fixture's trace listener logged, so a test can assert
' why a call failed.
Imports System.Security.Cryptography
Imports System.Text
Imports ValmeLor

''' <summary>Sign-in and sessions, users and logs, settings and encryption, generic SQL, calendar and FX helpers, auto-wizard, notifications.</summary>
<Collection("Service")>
Public Class SecurityAndSettingTests
    ''' <summary>
    ''' One instance is shared by every class in the "Service" collection; xUnit runs tests of one
    ''' collection one at a time, which the Shared session state below relies on.
    ''' </summary>
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        ' xUnit builds a new instance for each test, so this clears the rows before every test.
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SecurityService_AnswersAuthenticationPeriodServerNameAndDatePattern()
        Dim r_Security = r_Host.Channel(Of ISecurityService)("SecurityService")
        ' The server runs in this process, so its machine name and culture are the test's own.
        Assert.Equal(ClassSecurity.AuthenticationPeriod, r_Security.GetAuthenticationPeriod())
        Assert.Equal(Environment.MachineName, r_Security.GetServerName())
        Assert.Equal(Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.ShortDatePattern, r_Security.GetServerLocal())
    End Sub

    <Fact>
    Public Sub Authentication_OpensTheSessionOfAValidUser_AndCountsThenLocksWrongPasswords()
        ' the log entry of each login takes a run number, drawn on the business date
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate", "0|2024-03-05")
        ' The log ID is the prefix, the separator and CurRunNo padded to RunNoLength digits: 7
        ' with length 6 gives AUT-000007, as the INSERT below expects.
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|FinYear|NoOfYear|ResetByMth|FinMth|RunNoLength|CurRunNo", "AUT|-|0|2024|0|0|3|6|7")
        r_Host.Give("_Setting", "S_Name|S_Value", "Security_MaxWrongPasswordCount|3")
        ' The stored password of USER01 is its plain text encrypted with the user ID as key.
        ' Starting counts are 1, 2 and 3 against a maximum of 3, so each user tests a different
        ' step of the counting.
        r_Host.Give("_User", "U_ID|Password|Dormant|Suspend|Locked|Active|StartDate|EndDate|PasswordExpiry|Reset|WrongPasswordCount",
                    "USER01|" & FendarenCommon.EncryptString("secret", "USER01") & "|False|False|False|True|2020-01-01|2099-12-31|True|False|1",
                    "USER02|other|False|False|False|True|2020-01-01|2099-12-31|True|False|2",
                    "USER03|other|False|False|False|True|2020-01-01|2099-12-31|True|False|3")
        Dim r_Security = r_Host.Channel(Of ISecurityService)("SecurityService")
        Dim r_Result As ClassSecurity.AuthenticationResult
        Try
            ' One login sends three statements in turn: the lookup by ID and encrypted password,
            ' an update that resets the wrong count to 0, and the Login log row.
            Assert.Null(r_Host.AssertSends(r_Security, Sub(c) r_Result = c.Authentication(Token("USER01", "secret", #3/5/2024 10:07:00 AM#), "127.0.0.1", "PC01", "", "DEBUG"),
                                           "^SELECT _User\.\*\s+FROM\s+_User\s+WHERE\s+\(\[U_ID\] = @UserID\) AND \(\[Password\] = @Password\) @UserID='USER01', @Password='",
                                           "^UPDATE \[_User\] SET .*@WrongPasswordCount=0, ",
                                           "^INSERT INTO \[_UserAuthenticationLog\] .* @qAutEvent_ID='AUT-000007', .*@U_ID='USER01', @IP_Address='127.0.0.1', @Machine_Name='PC01', @Event_Type='Login'"))
            Assert.Equal(ClassSecurity.AuthenticationResult.Authorized, r_Result)
            Assert.Equal("127.0.0.1", FendarenServer.userSessionList("USER01").clientIPAddress)
        Finally
            ' The session dictionary and concurrent-login list are Shared, so a left-over USER01
            ' session would leak into later tests.
            FendarenServer.userSessionList.TryRemove("USER01", Nothing)
            FendarenServer.userSessionConcurrentLogin.RemoveAll(Function(x) x.U_ID = "USER01")
        End Try
        ' a wrong password counts up to the setting's maximum, which locks the user
        Assert.Null(r_Host.AssertSends(r_Security, Sub(c) r_Result = c.Authentication(Token("USER02", "wrong", #3/5/2024 10:07:00 AM#), "127.0.0.1", "PC01", "", "DEBUG"),
                                       "^UPDATE \[_User\] SET .*@Locked=False, .*@WrongPasswordCount=3, ", "@Event_Type='WrongUserPass'"))
        Assert.Equal(ClassSecurity.AuthenticationResult.WrongUserPass, r_Result)
        ' USER03 is already at 3; the next wrong password sets Locked and keeps the count at 3.
        Assert.Null(r_Host.AssertSends(r_Security, Sub(c) r_Result = c.Authentication(Token("USER03", "wrong", #3/5/2024 10:07:00 AM#), "127.0.0.1", "PC01", "", "DEBUG"),
                                       "^UPDATE \[_User\] SET .*@Locked=True, .*@WrongPasswordCount=3, ", "@Event_Type='Locked'"))
        Assert.Equal(ClassSecurity.AuthenticationResult.UserLocked, r_Result)
        ' Text that does not decrypt as a token faults on the server; ServerError finds the logged
        ' reason.
        Dim r_Fault = Assert.ThrowsAny(Of FaultException)(Function() r_Security.Authentication("not a token", "127.0.0.1", "PC01", "", "DEBUG"))
        Assert.Contains("Authentication String is Wrong", ServerError(r_Fault))
    End Sub

    <Fact>
    Public Sub GetUserInfo_DecodesBothLayersAndRejectsAnyOtherToken()
        ' The password holds "@" and "###", and it still comes back whole.
        Dim r_Info As UserSecurityInfo = ClassSecurity.GetUserInfo(Token("USER01", "p@ss###word", #3/5/2024 10:07:00 AM#))
        Assert.Equal("USER01", r_Info.U_ID)
        Assert.Equal("p@ss###word", r_Info.Password)
        ' The time comes from the date written in the outer layer.
        Assert.Equal(#3/5/2024 10:07:00 AM#, r_Info.NextAuthenticationTime)
        ' the inner layer's key takes the hour and minute written in the outer layer
        Dim v_sInner As String = CCryptorEngine.Encrypt("USER01###secret", True, Key("Key1") & "GGG108")
        ' The mismatch of minute alone makes decoding throw.
        Assert.Throws(Of Exception)(Function() ClassSecurity.GetUserInfo(CCryptorEngine.Encrypt("2024-03-05 10:07:00@@@" & v_sInner, True, Key("Key2"))))
        ' With no "@@@" the outer layer cannot be split, so decoding throws.
        Assert.Throws(Of Exception)(Function() ClassSecurity.GetUserInfo(CCryptorEngine.Encrypt("2024-03-05 10:07:00 USER01 secret", True, Key("Key2"))))
        ' The key matches here, but the inner text lacks "###", so decoding still throws.
        Assert.Throws(Of Exception)(Function() ClassSecurity.GetUserInfo(CCryptorEngine.Encrypt("2024-03-05 10:07:00@@@" & CCryptorEngine.Encrypt("USER01 secret", True, Key("Key1") & "GGG107"), True, Key("Key2"))))
    End Sub

    <Fact>
    Public Sub UtilityService_GetUserSession_AnswersTheCallersSession()
        ' Call sends ServiceHostFixture.User in the sessionHeader, so the service answers this
        ' entry, not another user's.
        FendarenServer.userSessionList(ServiceHostFixture.User) = New UserSecurityInfo With {.U_ID = ServiceHostFixture.User, .clientIPAddress = "10.0.0.5", .RequestTime = Now}
        Try
            Dim r_Session As UserSecurityInfo = r_Host.Call(r_Host.Channel(Of IUtilityService)("UtilityService"), Function(c) c.GetUserSession())
            Assert.Equal(ServiceHostFixture.User, r_Session.U_ID)
            Assert.Equal("10.0.0.5", r_Session.clientIPAddress)
        Finally
            FendarenServer.userSessionList.TryRemove(ServiceHostFixture.User, Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub RemoveUserSession_DropsTheUsersSessionAtThatAddressOnce()
        Dim r_Setting = r_Host.Channel(Of ISettingService)("SettingService")
        Dim r_Session As New UserSecurityInfo With {.U_ID = "gone", .clientIPAddress = "127.0.0.1", .RequestTime = Now}
        FendarenServer.userSessionList.TryAdd("gone", r_Session)
        FendarenServer.userSessionConcurrentLogin.Add(r_Session)
        ' The session leaves both the dictionary and the concurrent-login list.
        Assert.True(r_Host.Call(r_Setting, Function(c) c.RemoveUserSession("gone", "127.0.0.1")))
        Assert.False(FendarenServer.userSessionList.ContainsKey("gone"))
        Assert.DoesNotContain(r_Session, FendarenServer.userSessionConcurrentLogin)
        ' A second removal finds nothing, so the answer is False.
        Assert.False(r_Host.Call(r_Setting, Function(c) c.RemoveUserSession("gone", "127.0.0.1")))
    End Sub

    ' with session checks on (a Security_SessionExpiredPeriod setting), a call of a user without a session
    ' gets a fault whose SessionState header says so; once Authentication has opened it, the same call answers
    <Fact>
    Public Sub SessionCheck_RefusesACallWithoutSessionUntilAuthenticationOpensIt()
        ' The period is Shared server state and is restored in Finally.
        Dim iPeriod As Integer = FendarenServer.sessiontTimeoutPeriod
        r_Host.Give("_Setting", "S_Name|S_Value", "Security_SessionExpiredPeriod|30")
        r_Host.Give("_User", "U_ID|Password|Active|Dormant|Suspend|Locked|Reset|PasswordExpiry|StartDate|EndDate", "jdoe|" & FendarenCommon.EncryptString("secret", "jdoe") & "|True|False|False|False|False|True|2024-01-01|2099-12-31")
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate", "0|2024-03-05")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|ResetByMth|RunNoLength|CurRunNo", "AUT|-|0|0|6|1")
        ' The Shared period stays at -1 only for this test; Finally puts the saved value back.
        FendarenServer.sessiontTimeoutPeriod = -1
        Try
            ' The call goes out as raw SOAP because a typed channel would turn the fault into an
            ' exception and hide its SessionState header.
            Dim r_Reply As Channels.Message = GetServerTime("jdoe;10.0.0.5")
            Assert.True(r_Reply.IsFault)
            Assert.Equal("sessionMissing", r_Reply.Headers.GetHeader(Of String)("SessionState", ""))
            ' The token and the sessionHeader name the same user and IP, so this login opens the
            ' session the next call is checked against.
            Assert.Equal(ClassSecurity.AuthenticationResult.Authorized, r_Host.Channel(Of ISecurityService)("SecurityService").Authentication(Token("jdoe", "secret", Now), "10.0.0.5", "PC01", "", "DEBUG"))
            r_Reply = GetServerTime("jdoe;10.0.0.5")
            Assert.False(r_Reply.IsFault)
            ' FindHeader answers -1 when no header of that name is present, so a served call
            ' carries no SessionState.
            Assert.Equal(-1, r_Reply.Headers.FindHeader("SessionState", ""))
        Finally
            FendarenServer.sessiontTimeoutPeriod = iPeriod
        End Try
    End Sub

    ''' <summary>SecurityService.GetServerTime sent over the wire with the sessionHeader v_sSession; the reply as it came back.</summary>
    Private Function GetServerTime(ByVal v_sSession As String) As Channels.Message
        ' The five-minute timeout matches the fixture's channels.
        Using r_Client As New Net.Http.HttpClient With {.Timeout = TimeSpan.FromMinutes(5)}
            ' SecurityService is served over BasicHttpBinding, which is SOAP 1.1 text, so a plain
            ' envelope works here. The sessionHeader sits in the empty namespace, as the fixture's
            ' Call sends it.
            Dim r_Request As New Net.Http.StringContent("<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Header><sessionHeader xmlns="""">" & v_sSession &
                                                        "</sessionHeader></s:Header><s:Body><GetServerTime xmlns=""http://tempuri.org/""/></s:Body></s:Envelope>", Encoding.UTF8, "text/xml")
            ' The SOAPAction selects the operation under the contract's default tempuri namespace.
            r_Request.Headers.Add("SOAPAction", """http://tempuri.org/ISecurityService/GetServerTime""")
            ' Blocking on Result keeps the helper synchronous, like the tests that call it.
            Dim v_sReply As String = r_Client.PostAsync(r_Host.Address & "/SecurityService.svc", r_Request).Result.Content.ReadAsStringAsync().Result
            ' The reply is parsed as a SOAP 1.1 message so IsFault and its headers can be read.
            ' Integer.MaxValue lifts the header size limit.
            Return Channels.Message.CreateMessage(System.Xml.XmlReader.Create(New IO.StringReader(v_sReply)), Integer.MaxValue, Channels.MessageVersion.Soap11)
        End Using
    End Function

    <Fact>
    Public Sub SettingService_Update_UserPasswordHst_InsertsTheNewPasswordOfTheUser()
        Dim r_Hst As New dsClSecurity._UserPasswordHstDataTable
        ' The row is the user ID and the password cipher, in the table's column order.
        r_Hst.Rows.Add("tester", "hst-cipher")
        ' The pattern is anchored at both ends, so the INSERT must carry exactly these two
        ' parameters.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISettingService)("SettingService"), Sub(c) c.Update_UserPasswordHst(r_Hst),
                                       "^INSERT INTO \[_UserPasswordHst\] \(\[UserID\], \[Password\]\) VALUES \(@UserID, @Password\) @UserID='tester', @Password='hst-cipher'$"))
    End Sub

    <Fact>
    Public Sub SettingService_Get_User_AuthenticationLogByU_ID_Event_Type_ReadsTheUsersEvents()
        Dim r_Log As dsClSecurity._UserAuthenticationLogDataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISettingService)("SettingService"), Sub(c) r_Log = c.Get_User_AuthenticationLogByU_ID_Event_Type("tester", "Login"),
                                       "FROM\s+_UserAuthenticationLog\s+WHERE\s+\(\[U_ID\] = @U_ID\) AND \(\[Event_Type\] = @Event_Type\) @U_ID='tester', @Event_Type='Login'"))
        ' Nothing was given for the log table, so the read answers an empty table.
        Assert.Empty(r_Log)
    End Sub

    <Fact>
    Public Sub SettingService_EncryptString_DecryptString_RoundTrip()
        Dim r_Setting = r_Host.Channel(Of ISettingService)("SettingService")
        ' The same key text must go to both calls; DecryptString with another key is tested below.
        Dim v_sCipher As String = r_Host.Call(r_Setting, Function(c) c.EncryptString("smtp-password", "Fendaren"))
        Assert.NotEqual("smtp-password", v_sCipher)
        Assert.Equal("smtp-password", r_Host.Call(r_Setting, Function(c) c.DecryptString(v_sCipher, "Fendaren")))
    End Sub

    <Fact>
    Public Sub EncryptString_KeepsItsKeyFromMD5_AndDecryptStringGivesEmptyOnWrongKeyOrText()
        ' AES-256-ECB whose key is the key text's MD5 hash at bytes 0-15 and again at 15-30: text stored so must still decrypt
        Dim r_Hash As Byte() = MD5.Create().ComputeHash(Encoding.ASCII.GetBytes("Fendaren"))
        ' The key is 32 bytes. The second copy starts at 15 and overwrites byte 15 with hash byte
        ' 0, so bytes 0 to 14 are hash bytes 0 to 14, bytes 15 to 30 are hash bytes 0 to 15, and
        ' byte 31 stays 0.
        Dim r_Key(31) As Byte
        Array.Copy(r_Hash, 0, r_Key, 0, 16)
        Array.Copy(r_Hash, 0, r_Key, 15, 16)
        ' RijndaelManaged defaults to 128-bit blocks and PKCS7 padding, so with this 32-byte key
        ' it is AES-256. ECB uses no IV, so equal input always gives equal output.
        Dim r_Aes As New RijndaelManaged With {.Key = r_Key, .Mode = CipherMode.ECB}
        Dim r_Plain As Byte() = Encoding.ASCII.GetBytes("smtp-password")
        Dim v_sStored As String = Convert.ToBase64String(r_Aes.CreateEncryptor().TransformFinalBlock(r_Plain, 0, r_Plain.Length))
        Dim r_Setting = r_Host.Channel(Of ISettingService)("SettingService")
        ' Because ECB is deterministic, the service's cipher must equal this one byte for byte.
        Assert.Equal(v_sStored, r_Host.Call(r_Setting, Function(c) c.EncryptString("smtp-password", "Fendaren")))
        ' A wrong key answers an empty string, not a fault.
        Assert.Equal("", r_Host.Call(r_Setting, Function(c) c.DecryptString(v_sStored, "Fendaren2")))
        ' Text that is not Base64 answers an empty string too.
        Assert.Equal("", r_Host.Call(r_Setting, Function(c) c.DecryptString("not base64!", "Fendaren")))
    End Sub

    <Fact>
    Public Sub CommonService_ExecuteSP_CallsTheProcedureWithItsParsedParameters()
        Dim r_Result As DataSet = Nothing
        ' Each parameter is "name|type|value". In the logged call the VarChar value appears quoted
        ' and the int value bare.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICommonService)("CommonService"), Sub(c) r_Result = c.ExecuteSP("usp_GetFund", {"@FundCode|VarChar|F001", "@Cycle|int|1"}),
                                       "^usp_GetFund @FundCode='F001', @Cycle=1$"))
        ' The answer holds at least one table, here with no rows.
        Assert.Empty(r_Result.Tables(0).Rows)
    End Sub

    <Fact>
    Public Sub ExecuteSP_RejectsAnUnknownTypeOrMissingValueBeforeTheDatabase()
        Dim r_Common = r_Host.Channel(Of ICommonService)("CommonService")
        ' An unknown type name faults with an ArgumentException on the server.
        Dim r_Fault = Assert.ThrowsAny(Of FaultException)(Function() r_Host.Call(r_Common, Function(c) c.ExecuteSP("usp_GetFund", {"@FundCode|Text2|F001"})))
        Assert.Contains("ArgumentException", ServerError(r_Fault))
        ' A parameter without its third field faults with an IndexOutOfRangeException.
        r_Fault = Assert.ThrowsAny(Of FaultException)(Function() r_Host.Call(r_Common, Function(c) c.ExecuteSP("usp_GetFund", {"@FundCode|VarChar"})))
        Assert.Contains("IndexOutOfRangeException", ServerError(r_Fault))
    End Sub

    <Fact>
    Public Sub CommonService_AddProcessLog_StoresTheGivenType()
        ' The \b keeps a longer number such as 20 from matching.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICommonService)("CommonService"), Sub(c) c.AddProcessLog("EOD", 2, "Step done", "P1"),
                                       "^INSERT INTO \[BoDORDAVIOProcessLog\] .*@Type=2\b"))
    End Sub

    <Fact>
    Public Sub SecurityService_User_Role_ReportPermission_Update_SavesARowWithoutAllowedFlagAndTheRest()
        Dim r_DT As New DataTable("Permission")
        r_DT.Columns.Add("qRoleId", GetType(String))
        r_DT.Columns.Add("ReportType", GetType(String))
        r_DT.Columns.Add("qRepID", GetType(String))
        r_DT.Columns.Add("IsAllowed", GetType(Boolean))
        ' A DBNull flag must still reach the procedure, as NULL.
        r_DT.Rows.Add("ROLE1", "RPT", "R1", DBNull.Value)
        r_DT.Rows.Add("ROLE1", "RPT", "R2", True)
        ' Each row makes one call of the procedure, and True is sent as the text 'True'.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISecurityService)("SecurityService"), Sub(c) c.User_Role_ReportPermission_Update(r_DT),
                                       "_User_Role_ReportPermission_Update @qRoleID='ROLE1', @ReportType='RPT', @qRepID='R1', @IsAllowed=NULL",
                                       "_User_Role_ReportPermission_Update @qRoleID='ROLE1', @ReportType='RPT', @qRepID='R2', @IsAllowed='True'"))
    End Sub

    <Fact>
    Public Sub UtilityService_GetBoBizDate_GetWeekDay_AnswerTheCyclesAndTheCalendarsDates()
        ' GetBoBizDate takes the cycle and an offset: 0 answers BoBizDate, -1 BoLstBizDate, -2
        ' BoLstLstBizDate, each from the cycle's own row.
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-03-05|2024-03-04|2024-03-01", "1|2024-03-06|2024-03-05|2024-03-04")
        ' These rows are what the procedure answers for any begin date; with 2 days the expected
        ' answer is the WeekDays given with NoOfDay 2.
        r_Host.Give("sp_GetWeekDays", "NoOfDay|WeekDays", "1|2024-03-11", "2|2024-03-12")
        Dim r_Utility = r_Host.Channel(Of IUtilityService)("UtilityService")
        Dim dtDate As Date
        Assert.Null(r_Host.AssertSends(r_Utility, Sub(c) dtDate = c.GetBoBizDate(1, 0), "FROM\s+_aaDORDAVIOCycleSdf\s+WHERE\s+\(\[qCycle\] = @Cycle\) @Cycle=1$"))
        Assert.Equal(#3/6/2024#, dtDate)
        Assert.Equal(#3/4/2024#, r_Host.Call(r_Utility, Function(c) c.GetBoBizDate(0, -1)))
        Assert.Equal(#3/1/2024#, r_Host.Call(r_Utility, Function(c) c.GetBoBizDate(0, -2)))
        ' [^']* lets the begin date carry a time part.
        Assert.Null(r_Host.AssertSends(r_Utility, Sub(c) dtDate = c.GetWeekDay(#3/8/2024#, 2), "sp_GetWeekDays @BeginDate='2024-03-08[^']*', @NoOfDay=2, @CompanyID="))
        Assert.Equal(#3/12/2024#, dtDate)
    End Sub

    ' A holiday of the country is "Hol"; any other day the first three letters of its weekday.
    <Fact>
    Public Sub DayOfWeek_IsHolOnTheCountrysHoliday_ElseTheWeekday()
        ' The typed-table overload fills the holiday table's other non-null columns, so the typed
        ' read accepts the row.
        r_Host.Give("aaDORDAVIOHolidaySdf", New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable, "qCountryID|HolidayDate", "MY|2024-03-11")
        ' Only the first date is a holiday of the country; the next day gives "Tue".
        Assert.Equal({"Hol", "Tue"}, {RiskkUtility.DayOfWeek(#3/11/2024#, "MY"), RiskkUtility.DayOfWeek(#3/12/2024#, "MY")})
    End Sub

    <Fact>
    Public Sub UtilityService_GetCounterPartyCode_ReadsTheBankAccountsCounterparty()
        r_Host.Give("aaDORDAVIOBankAccountSdf", "qCPCode|qBankAccNo", "MBB|5140-1234-5678", "CIMB|5140-0000-0000")
        Dim v_sCPCode As String = Nothing
        ' Two accounts are given, and the WHERE picks the one whose counterparty is expected.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUtilityService)("UtilityService"), Sub(c) v_sCPCode = c.GetCounterPartyCode("5140-1234-5678"),
                                       "^SELECT qCPCode FROM aaDORDAVIOBankAccountSdf WHERE \(qBankAccNo = @qBankAccNo\) @qBankAccNo='5140-1234-5678'$"))
        Assert.Equal("MBB", v_sCPCode)
    End Sub

    <Fact>
    Public Sub LastDayOfMonth_CheckEOMDate_GetMaxDate()
        Assert.Equal(#1/31/2024#, RiskkUtility.LastDayOfMonth(#1/31/2024#))
        ' 2024 is a leap year, so February ends on the 29th; in 2023 it ends on the 28th.
        Assert.Equal(#2/29/2024#, RiskkUtility.LastDayOfMonth(#2/15/2024#))
        Assert.Equal(#2/28/2023#, RiskkUtility.LastDayOfMonth(#2/1/2023#))
        Assert.Equal(#12/31/2023#, RiskkUtility.LastDayOfMonth(#12/15/2023#))
        ' the next date is held to the month end unless the previous date is the month end
        Assert.Equal(#6/30/2024#, RiskkUtility.CheckEOMDate(#6/28/2024#, #7/1/2024#))
        ' Both dates fall inside one month, so the next date stays.
        Assert.Equal(#6/28/2024#, RiskkUtility.CheckEOMDate(#6/27/2024#, #6/28/2024#))
        ' Previous is the month end, so the next date in July stands.
        Assert.Equal(#7/1/2024#, RiskkUtility.CheckEOMDate(#6/30/2024#, #7/1/2024#))
        ' dates compare as dates, not as text
        Assert.Equal(#1/15/2024#, RiskkUtility.GetMaxDate("01-Dec-2023,15-Jan-2024,02-Jan-2024"))
        Assert.Equal(#3/9/2024#, RiskkUtility.GetMaxDate("09-Mar-2024"))
    End Sub

    <Fact>
    Public Sub UtilityService_CalcCcyPairExchgRate_QuotesThePairTo2Decimals_GetAmountByCcyPairExchg_ConvertsByIt()
        Dim r_Utility = r_Host.Channel(Of IUtilityService)("UtilityService")
        ' The rate is the second currency's amount over the first's, 420 / 100 = 4.2, whichever
        ' order the amounts come in.
        Assert.Equal(4.2, r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USD/MYR", "USD", 100, "MYR", 420)))
        Assert.Equal(4.2, r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USD/MYR", "MYR", 420, "USD", 100)))
        ' 33 / 8 = 4.125 becomes 4.13, so an exact half is not rounded to even.
        Assert.Equal(4.13, r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USD/MYR", "USD", 8, "MYR", 33)))
        ' a matching currency converts into the other one, rounded by that currency's decimals and option (1 down, 2 up)
        r_Host.Give("aaDORDAVIOCurrencySdf", "qCurrencyCode|RoundDecPoint|RoundOption", "MYR|2|1", "USD|2|2")
        Dim v_dAmount As Double
        ' 100.123 × 4.2 = 420.5166 in MYR. MYR has 2 decimals and option 1, so it rounds down to
        ' 420.51.
        Assert.Null(r_Host.AssertSends(r_Utility, Sub(c) v_dAmount = c.GetAmountByCcyPairExchg("USD/MYR", "USD", 100.123, 4.2),
                                       "FROM\s+aaDORDAVIOCurrencySdf\s+WHERE\s+\(qCurrencyCode = @qCurrencyCode\) @qCurrencyCode='MYR'$"))
        Assert.Equal(420.51, v_dAmount)
        ' Going the other way divides: 100 / 4.2 = 23.8095 in USD. USD uses option 2, so it rounds
        ' up to 23.81.
        Assert.Equal(23.81, r_Host.Call(r_Utility, Function(c) c.GetAmountByCcyPairExchg("USD/MYR", "MYR", 100, 4.2)))
    End Sub

    <Fact>
    Public Sub CcyPairExchg_ZeroForNoAmountRateOrCurrency_AndFaultsOnABadPair()
        Dim r_Utility = r_Host.Channel(Of IUtilityService)("UtilityService")
        ' A zero amount answers 0.
        Assert.Equal(0.0, r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USD/MYR", "USD", 0, "MYR", 420)))
        ' A currency outside the pair answers 0.
        Assert.Equal(0.0, r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USD/MYR", "SGD", 100, "MYR", 420)))
        ' A zero rate answers 0 even for a pair without a slash, so that check comes before the
        ' pair is read.
        Assert.Equal(0.0, r_Host.Call(r_Utility, Function(c) c.GetAmountByCcyPairExchg("USDMYR", "USD", 100, 0)))
        Assert.Equal(0.0, r_Host.Call(r_Utility, Function(c) c.GetAmountByCcyPairExchg("USD/MYR", "SGD", 100, 4.2)))
        ' With a non-zero amount and a matching currency, a pair without "/" faults.
        Dim r_Fault = Assert.ThrowsAny(Of FaultException)(Function() r_Host.Call(r_Utility, Function(c) c.CalcCcyPairExchgRate("USDMYR", "USD", 100, "MYR", 420)))
        Assert.Contains("Invalid Currency Pair", ServerError(r_Fault))
        r_Fault = Assert.ThrowsAny(Of FaultException)(Function() r_Host.Call(r_Utility, Function(c) c.GetAmountByCcyPairExchg("USD-MYR", "USD", 100, 4.2)))
        Assert.Contains("Invalid Currency Pair", ServerError(r_Fault))
    End Sub

    <Fact>
    Public Sub UtilityService_CustomRound_With99TakesTheRoundDecPointSetting()
        ' 99 as the decimals argument makes CustomRound take this setting.
        r_Host.Give("_Setting", "S_Name|S_Value", "RoundDecPoint|2")
        Dim r_Utility = r_Host.Channel(Of IUtilityService)("UtilityService")
        ' The third argument 1 rounds down: 2.345 becomes 2.34; with 2 it rounds up: 2.341 becomes
        ' 2.35.
        Assert.Equal("2.34", r_Host.Call(r_Utility, Function(c) c.CustomRound(2.345, 99, 1)))
        Assert.Equal("2.35", r_Host.Call(r_Utility, Function(c) c.CustomRound(2.341, 99, 2)))
    End Sub

    <Fact>
    Public Sub CurrencyRound_RoundsDownToTheCurrencysThreeDecimalPlaces()
        r_Host.Give("aaDORDAVIOCurrencySdf", "qCurrencyCode|RoundDecPoint|RoundOption", "KWD|3|1")
        ' KWD has 3 decimals and option 1, so 1.2347 rounds down to 1.234.
        Assert.Equal(1.234, RiskkUtility.CurrencyRound(1.2347, "KWD"))
    End Sub

    <Fact>
    Public Sub GetCharByNo_NamesColumnsAsSpreadsheetsDo()
        ' The numbering has no zero digit: 27 = 1×26 + 1 gives AA, 52 = 1×26 + 26 gives AZ, 702 =
        ' 26×26 + 26 gives ZZ.
        Assert.Equal({"A", "Z", "AA", "AZ", "ZZ"}, {RiskkUtility.GetCharByNo(1), RiskkUtility.GetCharByNo(26), RiskkUtility.GetCharByNo(27), RiskkUtility.GetCharByNo(52), RiskkUtility.GetCharByNo(702)})
    End Sub

    <Fact>
    Public Sub SDFCommonService_DeleteCommonHoliday_DeletesTheGivenCountrysHoliday()
        ' Holiday dates are stored day then month, so 9 August is "0908". The MY row shares the
        ' date but not the country.
        r_Host.Give("aaDORDAVIOCommonHolidaySdf", New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable, "qComHolidayID|qCountryID|ComHolidayDate|ComHolidayDesc", "CH1|SG|0908|National Day", "CH2|MY|0908|Other")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFCommonService)("SDFCommonService"), Sub(c) c.DeleteCommonHoliday("SG", #8/9/2024#),
                                       "^DELETE FROM \[aaDORDAVIOCommonHolidaySdf\] .*@Original_qComHolidayID='CH1'"))
    End Sub

    <Fact>
    Public Sub AutoWizardService_GetAutoWizardTree_ReadsTheWholeTree()
        Dim r_Tree As dsClAutoWizard._AutoWizardTreeDataTable = Nothing
        ' The trailing $ proves the read has no WHERE.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAutoWizardService)("AutoWizardService"), Sub(c) r_Tree = c.GetAutoWizardTree(),
                                       "^SELECT _AutoWizardTree\.\*\s+FROM\s+_AutoWizardTree$"))
        Assert.Empty(r_Tree)
    End Sub

    <Fact>
    Public Sub SDFSystemService_GetNotificationByU_ID_ReadsTheUsersNotifications()
        Dim r_Notes As dsSDFSystem.aaDORDAVIONotificationDataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSystemService)("SDFSystemService"), Sub(c) r_Notes = c.GetNotificationByU_ID("tester"),
                                       "FROM\s+aaDORDAVIONotification\s+WHERE U_ID = @U_ID @U_ID='tester'$"))
        ' No notifications were given, so the answer is empty.
        Assert.Empty(r_Notes)
    End Sub

    ''' <summary>The exception the server logged under the error ID a shielded fault names.</summary>
    Private Shared Function ServerError(ByVal r_Fault As FaultException) As String
        ' The shielded fault names its error after the word "ID". First throws when none is
        ' present, so this helper is only for calls expected to fault.
        Dim v_sId As String = r_Fault.Message.Split(" "c).SkipWhile(Function(w) w <> "ID").Skip(1).First()
        ' The fixture's private Shared list is filled by its trace listener, which the server
        ' writes to as it shields an exception.
        Dim r_Logged = CType(GetType(ServiceHostFixture).GetField("r_Shielded", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), List(Of String))
        ' Server threads add to the list under this same lock.
        SyncLock r_Logged
            ' Nothing comes back when no logged line holds the ID.
            Return r_Logged.LastOrDefault(Function(s) s.Contains(v_sId))
        End SyncLock
    End Function

    Private Shared Function Key(ByVal v_sName As String) As String
        ' The private Shared field is read by name and its value returned as the key text.
        Return GetType(ClassSecurity).GetField(v_sName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>The login token a client sends: date@@@(user###password under the first key, the hour and the minute), under the second key.</summary>
    Private Shared Function Token(ByVal v_sUser As String, ByVal v_sPassword As String, ByVal dtToken As Date) As String
        ' Hour and minute are joined unpadded, so 10:07 gives "107". GetUserInfo's test builds
        ' "108" to force a mismatch.
        Dim v_sInner As String = CCryptorEngine.Encrypt(v_sUser & "###" & v_sPassword, True, Key("Key1") & "GGG" & dtToken.Hour & dtToken.Minute)
        ' The outer layer carries the same time in full, so the server can rebuild the inner key
        ' from it.
        Return CCryptorEngine.Encrypt(dtToken.ToString("yyyy-MM-dd HH:mm:ss") & "@@@" & v_sInner, True, Key("Key2"))
    End Function
End Class
