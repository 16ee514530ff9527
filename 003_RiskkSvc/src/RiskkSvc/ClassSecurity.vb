' Authenticate checks a user ID and password against the user table, applies account-state rules
' in a fixed order and returns an AuthenticationResult. Every outcome it reaches goes through
' AuthenticationLog, which writes one audit row. For Authorized and PasswordExpired,
' AuthenticationLog also registers the session in FendarenServer's shared session collections.
' Wrong passwords raise a per-user counter until a configured maximum, after which the account is
' locked. GetUserInfo unpacks a two-layer encrypted token into date, user ID and password, and
' GetUserItemPermission reports whether a user-item permission row exists.
Imports System.Data.SqlClient
Imports ValmeLor

Namespace RiskkSvc
Public Class ClassSecurity
    ''' <summary>
    ''' Key1 and Key2 are used only by GetUserInfo: Key2 opens the outer layer, and Key1 is combined
    ''' with the token's hour and minute to open the inner layer.
    ''' </summary>
    Private Const Key1 As String = "FIRST_LAYER_KEY_PLACEHOLDER"
    Private Const Key2 As String = "SECOND_LAYER_KEY_PLACEHOLDER"

    Public Const AuthenticationPeriod As Integer = 1400
    <Serializable()>
    Public Enum AuthenticationResult
        WrongUserPass = 0
        Authorized = 1
        UserLocked = 2
        UserInActive = 3
        UserNotInValidPeriod = 4
        Canceled = 5
        ErrorHappened = 6
        LockNotActive = 7
        ClientVersionInValid = 8
        PasswordExpired = 9
        ExceedInactivePeriod = 10
        Dormant = 11
        Suspended = 12
    End Enum
    ''' <summary>
    ''' Set only when Authenticate catches an exception, so read it after an ErrorHappened result.
    ''' </summary>
    Public ErrorMessage As String
    Public Shared CurrentSessions As New SortedList()
    Public Connection As SqlConnection

    ''' <summary>
    ''' Writes one audit row per call, with its ID taken from RiskkRunNo under the "AUT" prefix. A
    ''' result with no Case below keeps the empty Event_Type and Event_Details assigned first.
    ''' </summary>
    Private Sub AuthenticationLog(ByVal v_Aut_Result As AuthenticationResult, ByVal v_UserID As String, ByVal v_IPAddress As String, ByVal v_MachineName As String)
        Dim dtAuthenticationLog As New dsClSecurity._UserAuthenticationLogDataTable()
        Dim adpAuthenticationLog As New dsClSecurityTableAdapters._UserAuthenticationLogTableAdapter()
        adpAuthenticationLog.Connection = GetConnection()
        Dim drAuthenticationLog As dsClSecurity._UserAuthenticationLogRow = dtAuthenticationLog.New_UserAuthenticationLogRow()
        drAuthenticationLog.qAutEvent_ID = RiskkRunNo(g_CompanyID, "AUT")
        drAuthenticationLog.Event_Time = G_dtSysNow()
        drAuthenticationLog.U_ID = v_UserID
        drAuthenticationLog.IP_Address = v_IPAddress
        drAuthenticationLog.Machine_Name = v_MachineName
        drAuthenticationLog.Event_Type = ""
        drAuthenticationLog.Event_Details = ""
        Select Case v_Aut_Result
            Case AuthenticationResult.Authorized
                drAuthenticationLog.Event_Type = "Login"
                drAuthenticationLog.Event_Details = "Login successfully at " & v_IPAddress & " (" & v_MachineName & ")"
                Dim newUserSessionInfo As New UserSecurityInfo
                newUserSessionInfo.U_ID = v_UserID
                newUserSessionInfo.clientIPAddress = v_IPAddress
                newUserSessionInfo.RequestTime = Date.Now()
                Dim existingSessionInfo As UserSecurityInfo = Nothing
                ' If the user already has a session from a different IP, that entry is removed and
                ' its user and IP are put in userSessionKicked. With the same IP the older entry
                ' stays, so the TryAdd that follows leaves it in place.
                If FendarenServer.userSessionList.TryGetValue(v_UserID, existingSessionInfo) Then
                    If Not existingSessionInfo.clientIPAddress.Equals(v_IPAddress) Then
                        Dim garbage As New UserSecurityInfo
                        If FendarenServer.userSessionList.TryRemove(v_UserID, garbage) Then
                            FendarenServer.userSessionKicked.TryAdd(garbage.U_ID, garbage.clientIPAddress)
                        End If
                    End If
                End If
                FendarenServer.userSessionList.TryAdd(v_UserID, newUserSessionInfo)

                ' Keeps one entry per user-and-IP pair. A repeat login from the same pair only
                ' refreshes RequestTime, so one user may hold entries for several IPs here but
                ' only one in userSessionList.
                If FendarenServer.userSessionConcurrentLogin.Any(Function(x) (x.U_ID = v_UserID AndAlso x.clientIPAddress = v_IPAddress)) Then
                    FendarenServer.userSessionConcurrentLogin.Where(Function(x) (x.U_ID = v_UserID AndAlso x.clientIPAddress = v_IPAddress)).FirstOrDefault().RequestTime = Date.Now()
                Else
                    FendarenServer.userSessionConcurrentLogin.Add(newUserSessionInfo)
                End If
            Case AuthenticationResult.UserLocked
                drAuthenticationLog.Event_Type = "Locked"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). User is Locked."
            Case AuthenticationResult.UserInActive
                drAuthenticationLog.Event_Type = "Inactive"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). User Inactive."
            Case AuthenticationResult.PasswordExpired
                drAuthenticationLog.Event_Type = "PasswordExpired"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). Password expired."

                ' Registers the session exactly as a successful login does, so a user sent on to
                ' change an expired or reset password is already tracked.
                Dim newUserSessionInfo As New UserSecurityInfo
                newUserSessionInfo.U_ID = v_UserID
                newUserSessionInfo.clientIPAddress = v_IPAddress
                newUserSessionInfo.RequestTime = Date.Now()
                Dim existingSessionInfo As UserSecurityInfo = Nothing
                If FendarenServer.userSessionList.TryGetValue(v_UserID, existingSessionInfo) Then
                    If Not existingSessionInfo.clientIPAddress.Equals(v_IPAddress) Then
                        Dim garbage As New UserSecurityInfo
                        If FendarenServer.userSessionList.TryRemove(v_UserID, garbage) Then
                            FendarenServer.userSessionKicked.TryAdd(garbage.U_ID, garbage.clientIPAddress)
                        End If
                    End If
                End If
                FendarenServer.userSessionList.TryAdd(v_UserID, newUserSessionInfo)

                If FendarenServer.userSessionConcurrentLogin.Any(Function(x) (x.U_ID = v_UserID AndAlso x.clientIPAddress = v_IPAddress)) Then
                    FendarenServer.userSessionConcurrentLogin.Where(Function(x) (x.U_ID = v_UserID AndAlso x.clientIPAddress = v_IPAddress)).FirstOrDefault().RequestTime = Date.Now()
                Else
                    FendarenServer.userSessionConcurrentLogin.Add(newUserSessionInfo)
                End If
            Case AuthenticationResult.ExceedInactivePeriod
                drAuthenticationLog.Event_Type = "ExceedInactivePeriod"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). User last login exceed inactive period."
            Case AuthenticationResult.UserNotInValidPeriod
                drAuthenticationLog.Event_Type = "UserNotInValidPeriod"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). User account expired."
            Case AuthenticationResult.WrongUserPass
                drAuthenticationLog.Event_Type = "WrongUserPass"
                drAuthenticationLog.Event_Details = "Login failed at " & v_IPAddress & " (" & v_MachineName & "). Invalid username or password."
            Case AuthenticationResult.Dormant
                drAuthenticationLog.Event_Type = "Dormant"
                drAuthenticationLog.Event_Details = "User is dormant at " & v_IPAddress & " (" & v_MachineName & "). Dormant User"
            Case AuthenticationResult.Suspended
                drAuthenticationLog.Event_Type = "Suspended"
                drAuthenticationLog.Event_Details = "User Suspended at " & v_IPAddress & " (" & v_MachineName & "). Suspended user."
        End Select
        ' The new row is added to the table first, so that Update has a pending insert to write.
        dtAuthenticationLog.Rows.Add(drAuthenticationLog)
        adpAuthenticationLog.Update(dtAuthenticationLog)
    End Sub

    ''' <summary>
    ''' The outer decrypt with Key2 yields "&lt;date&gt;@@@&lt;cipher&gt;", and the inner decrypt
    ''' yields "&lt;userID&gt;###&lt;password&gt;". InStr is 1-based: if a marker starts at
    ''' character 11, Substring(0, 10) takes the 10 characters before it, and Substring(13, Len -
    ''' 13) takes everything after the three-character marker.
    ''' </summary>
    Public Shared Function GetUserInfo(ByVal AuthenticationString As String) As UserSecurityInfo
        Try
            Dim sFirstLayerDecrypt As String
            Dim DateTimeValue As DateTime
            DateTimeValue = Nothing

            sFirstLayerDecrypt = CCryptorEngine.Decrypt(AuthenticationString, True, Key2)  'return something like Date@@@UserID###Password

            Dim position As Integer
            position = InStr(sFirstLayerDecrypt, "@@@") 'get first position of @ character
            If position > 0 Then
                DateTimeValue = Convert.ToDateTime(sFirstLayerDecrypt.Substring(0, position - 1))

                ' The inner key appends the hour and minute without zero padding, so 9:05
                ' contributes "95" and the same date string must be sent as was used to encrypt.
                Dim WholeString1 As String = CCryptorEngine.Decrypt(sFirstLayerDecrypt.Substring(position + 2, Len(sFirstLayerDecrypt) - position - 2), True, Key1 & "GGG" & DateTimeValue.Hour.ToString() & DateTimeValue.Minute.ToString())

                position = InStr(WholeString1, "###")
                If position > 0 Then
                    Dim UserID As String
                    Dim Password As String

                    UserID = WholeString1.Substring(0, position - 1)
                    Password = WholeString1.Substring(position + 2, Len(WholeString1) - position - 2)

                    ' NextAuthenticationTime carries the date parsed from the token.
                    Return (New UserSecurityInfo() With {.U_ID = UserID, .Password = Password, .NextAuthenticationTime = DateTimeValue})
                Else
                    Throw New Exception("Failed to authenticate, Authentication String is Wrong")
                End If
            Else
                Throw New Exception("Failed to authenticate, Authentication String is Wrong")
            End If
        Catch ex As Exception
            ' Any failure, including a failed decrypt or an unparsable date, surfaces as this one
            ' message, and the original exception is not passed on.
            Throw New Exception("Failed to authenticate, Authentication String is Wrong")

        End Try
        Return Nothing
    End Function

    'Authentication Service
    Public Function Authenticate(ByVal v_sUserID As String,
                                 ByVal Password As String,
                                 ByVal IPAddress As String,
                                 ByVal MachineName As String,
                                 ByVal v_sClientAppVersion As String) As AuthenticationResult
        ' The version check runs first. "DEBUG" or any version containing "UNITREG" bypasses it;
        ' otherwise the version must equal the ClientAppVersion setting. A Nothing version reaches
        ' Contains and ends as ErrorHappened.
        Try
            'Check Client App Version
            If v_sClientAppVersion <> "DEBUG" AndAlso Not v_sClientAppVersion.Contains("UNITREG") AndAlso
                GetDesc("S_Value", "_Setting", "S_Name", "ClientAppVersion", "") <> v_sClientAppVersion Then
                Return AuthenticationResult.ClientVersionInValid
            End If


            Dim adpUser As New dsClSecurityTableAdapters._UserTableAdapter
            Dim dtUser As New dsClSecurity._UserDataTable()
            adpUser.Connection = GetConnection()
            ' The password is encrypted with the user ID as a second input, so a row comes back
            ' only when both the ID and the password match.
            dtUser = adpUser.GetDataByUserID_Password(v_sUserID, EncryptString(Password, v_sUserID))

            If dtUser.Count > 0 Then 'Check userid and encrypted password match

                ' With a correct password the order is Dormant, Suspend, Locked and Active, then
                ' the StartDate to EndDate window, inclusive at both ends. The wrong-password
                ' branch tests Locked first.
                If dtUser(0).Dormant Then
                    AuthenticationLog(AuthenticationResult.Dormant, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.Dormant
                ElseIf dtUser(0).Suspend Then
                    AuthenticationLog(AuthenticationResult.Suspended, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.Suspended
                ElseIf dtUser(0).Locked Then
                    AuthenticationLog(AuthenticationResult.UserLocked, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.UserLocked
                ElseIf Not dtUser(0).Active Then
                    AuthenticationLog(AuthenticationResult.UserInActive, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.UserInActive
                ElseIf G_dtSysNow() >= dtUser(0).StartDate And G_dtSysNow() <= dtUser(0).EndDate Then 'Check if it is within the valid date of user

                    ' Inactivity and password-age checks apply only to users whose PasswordExpiry
                    ' flag is false.
                    If Not dtUser(0).PasswordExpiry Then  'Only user without password expiry will be checked
                        Dim IInactiveDay As Integer
                        ' Day count between now and the last login date, made positive. For
                        ' example, a login 40 days ago against a period of 30 gives 40 > 30, so
                        ' the account is locked and LastLogin is set to now.
                        IInactiveDay = Math.Abs(CInt(DateDiff(DateInterval.Day, G_dtSysNow(), dtUser(0).LastLogin.Date)))
                        Dim InactivePeriod As Integer
                        InactivePeriod = CType(GetSetting(g_CompanyID, "Security_InactiveAutoLockPeriod"), Integer)

                        ' The date comparison keeps a future LastLogin, whose absolute difference
                        ' could also be large, from triggering the lock.
                        If IInactiveDay > InactivePeriod And dtUser(0).LastLogin.Date < G_dtSysNow() Then 'Last login cannot be future date
                            dtUser(0).LastLogin = G_dtSysNow()
                            dtUser(0).Locked = True
                            adpUser.Update(dtUser)
                            AuthenticationLog(AuthenticationResult.ExceedInactivePeriod, v_sUserID, IPAddress, MachineName)
                            Return AuthenticationResult.ExceedInactivePeriod
                        ElseIf CType(GetSetting(g_CompanyID, "PasswordExpiration"), Boolean) Then
                            'Only system with password expiration will be checked
                            Dim ILPasswordChangeDay As Integer
                            ' Same day arithmetic for the last password change. With
                            ' PasswordExpirationDay 90, a change 91 days ago returns
                            ' PasswordExpired before LastLogin or the counter are touched.
                            ILPasswordChangeDay = Math.Abs(CInt(DateDiff(DateInterval.Day, G_dtSysNow(), dtUser(0).LastPasswordChange.Date)))
                            Dim PasswrodExpirationPeriod As Integer
                            PasswrodExpirationPeriod = CType(GetSetting(g_CompanyID, "PasswordExpirationDay"), Integer)

                            If ILPasswordChangeDay > PasswrodExpirationPeriod Then
                                AuthenticationLog(AuthenticationResult.PasswordExpired, v_sUserID, IPAddress, MachineName)
                                Return AuthenticationResult.PasswordExpired
                            End If
                        End If

                    End If

                    ' Runs before the Reset test, so a reset user still gets LastLogin updated and
                    ' the counter cleared, even though the result is PasswordExpired.
                    dtUser(0).LastLogin = G_dtSysNow()
                    dtUser(0).WrongPasswordCount = 0
                    adpUser.Update(dtUser)

                    If dtUser(0).Reset Then
                        AuthenticationLog(AuthenticationResult.PasswordExpired, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.PasswordExpired
                    End If

                    AuthenticationLog(AuthenticationResult.Authorized, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.Authorized
                Else
                    AuthenticationLog(AuthenticationResult.UserNotInValidPeriod, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.UserNotInValidPeriod
                End If

            Else  'Authentication failed
                ' The password did not match, so the user is read again by ID alone to tell an
                ' unknown ID from a wrong password.
                dtUser = adpUser.GetDataByUserID(v_sUserID)
                If dtUser.Count > 0 Then
                    If dtUser(0).Locked Then
                        AuthenticationLog(AuthenticationResult.UserLocked, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.UserLocked
                    ElseIf dtUser(0).Dormant Then
                        AuthenticationLog(AuthenticationResult.Dormant, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.Dormant
                    ElseIf dtUser(0).Suspend Then
                        AuthenticationLog(AuthenticationResult.Suspended, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.Suspended
                    ElseIf Not dtUser(0).Active Then
                        AuthenticationLog(AuthenticationResult.UserInActive, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.UserInActive
                    ElseIf dtUser(0).WrongPasswordCount >= CType(GetSetting(g_CompanyID, "Security_MaxWrongPasswordCount"), Integer) Then 'Lock user if maximum wrong password exceeded
                        ' The count is compared before it is raised. With a maximum of 3 and a
                        ' counter starting at 0, three failures take it to 3 and the fourth locks
                        ' the account.
                        dtUser(0).Locked = True
                        adpUser.Update(dtUser)
                        AuthenticationLog(AuthenticationResult.UserLocked, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.UserLocked
                    Else
                        dtUser(0).WrongPasswordCount += 1 'Increase wrong password count by 1
                        adpUser.Update(dtUser)
                        AuthenticationLog(AuthenticationResult.WrongUserPass, v_sUserID, IPAddress, MachineName)
                        Return AuthenticationResult.WrongUserPass
                    End If
                Else 'Invalid username
                    ' An unknown ID is logged with the same result as a wrong password and has no
                    ' counter to raise.
                    AuthenticationLog(AuthenticationResult.WrongUserPass, v_sUserID, IPAddress, MachineName)
                    Return AuthenticationResult.WrongUserPass
                End If

            End If
        Catch ex As Exception
            ' Any exception in the checks, the lookups or the logging ends here instead of
            ' reaching the caller.
            ErrorMessage = ex.Message
            Return AuthenticationResult.ErrorHappened
        End Try
        Return Nothing
    End Function

    'Find out whether user is allowed to perform this item
    Public Shared Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean

        ' The result is true whenever the view returns at least one row for this user and item
        ' pair.
        Dim adp As New dsClSecurityTableAdapters.v_UserRolePermissionTableAdapter()
        adp.Connection = GetConnection()
        Dim dt As New dsClSecurity.v_UserRolePermissionDataTable

        dt = adp.GetDataByUserID_ItemID(v_sUserID, v_sItemID)  'Only allow items with SubjectTypeID = "AP" and CCC_Subject.SubjectType = "PAGE"
        If dt.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
End Namespace
