' Enforces per-user session rules on incoming calls using shared state in FendarenServer.
' AfterReceiveRequest reads a "sessionHeader" header of the form user-id;client-address and checks
' it under a lock against the concurrent-login list, the kicked and session dictionaries, the
' concurrency flag and the idle timeout. It then either refreshes stored request times or clears
' the request and returns a token. WCF hands that return value to BeforeSendReply as
' correlationState, which turns the token into a "SessionState" reply header.
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Channels
Imports System.ServiceModel



Namespace RiskkSvc.RiskSvc
Public Class MessageInspector
    Implements IDispatchMessageInspector

    ''' <summary>
    ''' "IdleTimeout" becomes header value "expired", while "sessionKicked" and "sessionMissing" are
    ''' sent unchanged; Nothing or any other value adds no header, and the header uses an empty
    ''' namespace.
    ''' </summary>
    Public Sub BeforeSendReply(ByRef reply As Message, correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply

        ' Comparisons are case-sensitive, so these strings must stay identical to the tokens
        ' AfterReceiveRequest returns.
        If correlationState IsNot Nothing AndAlso correlationState.ToString().Equals("IdleTimeout") Then
            Dim resHeader As MessageHeader = MessageHeader.CreateHeader("SessionState", String.Empty, "expired")
            reply.Headers.Add(resHeader)
        ElseIf correlationState IsNot Nothing AndAlso correlationState.ToString().Equals("sessionKicked") Then
            Dim resHeader As MessageHeader = MessageHeader.CreateHeader("SessionState", String.Empty, "sessionKicked")
            reply.Headers.Add(resHeader)
        ElseIf correlationState IsNot Nothing AndAlso correlationState.ToString().Equals("sessionMissing") Then
            Dim resHeader As MessageHeader = MessageHeader.CreateHeader("SessionState", String.Empty, "sessionMissing")
            reply.Headers.Add(resHeader)
        End If

    End Sub
    Public Function AfterReceiveRequest(ByRef request As Message, channel As IClientChannel, instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest


        Dim headers As MessageHeaders = OperationContext.Current.IncomingMessageHeaders
        Dim userInfo As New UserSecurityInfo()
        ' FindHeader gives -1 when the header is absent, so such requests skip every check, get no
        ' message property and pass unchanged.
        If headers.FindHeader("sessionHeader", "") >= 0 Then
            ' For example "abc;host1" gives U_ID "abc" and client address "host1"; a value with no
            ' semicolon yields one element, so only U_ID is set and all session checks are
            ' skipped.
            Dim sessionValue As String() = headers.GetHeader(Of String)("sessionHeader", "").Split(";"c)
            userInfo.U_ID = sessionValue(0)
            If sessionValue.Length > 1 Then
                userInfo.clientIPAddress = sessionValue(1)

                userInfo.RequestTime = DateTime.Now

                Dim tmpUsersecurityInfo As UserSecurityInfo = Nothing
                Dim ipAddress As String = ""

                ' Every request with a two-part header takes this one lock, so the shared
                ' collections below are read and updated by one call at a time.
                SyncLock FendarenServer.userSessionConcurrentLogin
                ' If user can concurrent login and session expiry setting is disabled
                If FendarenServer.ConcurrentSessionAllowed AndAlso FendarenServer.sessiontTimeoutPeriod <= 0 Then

                    ' Force certain service calls not to reset the request time
                    If Not request.Headers.Action.Equals("http://tempuri.org/ISDFSystemService/GetNotificationByU_ID") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ISDFSODEODService/GetMaxCycleSeq") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/IRadarPortFolioService/GetDashBoardInfo") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByUser") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ILimitEngineService/UpdateFoTempWorkingTrn") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ISettingService/Update_UserAuthenticationLog") Then

                        ' Check for session miss match
                        If Not FendarenServer.userSessionConcurrentLogin.Any(Function(client As UserSecurityInfo) client.U_ID = userInfo.U_ID) Then
                            ' In this mode the user needs at least one concurrent-login entry,
                            ' matched on U_ID alone whatever the address; six listed actions skip
                            ' this check and the refresh entirely.
                            request = Nothing
                            Return "sessionMissing"
                        End If

                        ' Update request time for the corresponding client that issued this request
                        Dim query2 = From client As UserSecurityInfo In FendarenServer.userSessionConcurrentLogin
                                     Where client.U_ID = userInfo.U_ID AndAlso client.clientIPAddress = userInfo.clientIPAddress
                                     Select client
                        ' Only the entry for the same user and address is refreshed; if the user
                        ' is listed under other addresses only, the call still passes unrefreshed.
                        Dim q2Item = query2.FirstOrDefault()
                        If q2Item IsNot Nothing Then
                            q2Item.RequestTime = DateTime.Now
                        End If

                    End If

                    ' Returning inside the lock skips the message property added further down, so
                    ' calls in this mode never receive it.
                    Return Nothing

                Else

                    ' Check for session on the same ip address kicked
                    If Not FendarenServer.ConcurrentSessionAllowed AndAlso FendarenServer.userSessionKicked.TryGetValue(userInfo.U_ID, ipAddress) AndAlso ipAddress.Equals(userInfo.clientIPAddress) Then
                        ' Applies only when concurrent logins are off and the kicked entry's
                        ' address matches; the entry is removed, so just the first later request
                        ' from that address gets this token and later ones go on to the checks
                        ' below.
                        request = Nothing
                        Dim removeSuccess As String = Nothing
                        FendarenServer.userSessionKicked.TryRemove(userInfo.U_ID, removeSuccess)
                        Return "sessionKicked"
                    End If

                    ' Idle-timeout handling runs only with a positive timeout and a stored session
                    ' for this user.
                    If FendarenServer.sessiontTimeoutPeriod > 0 AndAlso FendarenServer.userSessionList.TryGetValue(userInfo.U_ID, tmpUsersecurityInfo) Then

                        ' Remvoe session when idle timeout
                        If tmpUsersecurityInfo IsNot Nothing AndAlso tmpUsersecurityInfo.clientIPAddress.Equals(userInfo.clientIPAddress) AndAlso (DateDiff(DateInterval.Second, tmpUsersecurityInfo.RequestTime, DateTime.Now)) > (FendarenServer.sessiontTimeoutPeriod * 60) Then
                            ' Idle means more seconds since the stored RequestTime than timeout
                            ' minutes times 60, with the stored address matching; with 15 minutes,
                            ' 901 seconds expires it. Both the session entry and this user's
                            ' entries for this address are removed.
                            Dim removedInfo As UserSecurityInfo = Nothing
                            FendarenServer.userSessionList.TryRemove(userInfo.U_ID, removedInfo)
                            FendarenServer.userSessionConcurrentLogin.RemoveAll(Function(x As UserSecurityInfo) x.U_ID = userInfo.U_ID AndAlso x.clientIPAddress = userInfo.clientIPAddress)

                            request = Nothing
                            Return "IdleTimeout"
                        End If

                        ' Force certain service calls not to reset the request time, make them timeout after idle timeout
                        If tmpUsersecurityInfo IsNot Nothing AndAlso tmpUsersecurityInfo.clientIPAddress.Equals(userInfo.clientIPAddress) AndAlso (request.Headers.Action.Equals("http://tempuri.org/ISDFSystemService/GetNotificationByU_ID") OrElse request.Headers.Action.Equals("http://tempuri.org/ISDFSODEODService/GetMaxCycleSeq") OrElse request.Headers.Action.Equals("http://tempuri.org/IRadarPortFolioService/GetDashBoardInfo")) Then

                        ElseIf tmpUsersecurityInfo IsNot Nothing AndAlso tmpUsersecurityInfo.clientIPAddress.Equals(userInfo.clientIPAddress) Then
                            ' The empty branch above lets three polling actions through without
                            ' touching RequestTime, so polling alone never keeps a session alive;
                            ' other calls from the stored address refresh both the session entry
                            ' and the matching concurrent-login entry.
                            tmpUsersecurityInfo.RequestTime = DateTime.Now

                            Dim query2 = From client As UserSecurityInfo In FendarenServer.userSessionConcurrentLogin
                                         Where client.U_ID = userInfo.U_ID AndAlso client.clientIPAddress = userInfo.clientIPAddress
                                         Select client
                            Dim q2Item = query2.FirstOrDefault()
                            If q2Item Is Nothing Then

                            Else
                                q2Item.RequestTime = DateTime.Now
                            End If
                        ElseIf FendarenServer.ConcurrentSessionAllowed AndAlso FendarenServer.userSessionConcurrentLogin.Any(Function(x As UserSecurityInfo) x.U_ID = userInfo.U_ID AndAlso x.clientIPAddress = userInfo.clientIPAddress) Then
                            ' A different address is refreshed only through its own
                            ' concurrent-login entry when concurrency is allowed; otherwise the
                            ' call passes with nothing refreshed.
                            Dim query2 = From client As UserSecurityInfo In FendarenServer.userSessionConcurrentLogin
                                         Where client.U_ID = userInfo.U_ID AndAlso client.clientIPAddress = userInfo.clientIPAddress
                                         Select client
                            Dim q2Item = query2.FirstOrDefault()
                            If q2Item Is Nothing Then

                            Else
                                q2Item.RequestTime = DateTime.Now
                            End If
                        End If

                        ' Session missing
                    ElseIf Not FendarenServer.userSessionList.TryGetValue(userInfo.U_ID, tmpUsersecurityInfo) AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ISDFSystemService/GetNotificationByU_ID") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ISDFSODEODService/GetMaxCycleSeq") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/IRadarPortFolioService/GetDashBoardInfo") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByUser") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ILimitEngineService/UpdateFoTempWorkingTrn") AndAlso Not request.Headers.Action.Equals("http://tempuri.org/ISettingService/Update_UserAuthenticationLog") Then
                        ' Evaluated whenever the timeout branch above is skipped, including a
                        ' timeout of zero or less with concurrency off; it rejects users with no
                        ' stored session unless the action is one of the same six exempt ones.
                        request = Nothing
                        Return "sessionMissing"
                    End If

                End If
                End SyncLock


            End If

            If Not headers Is Nothing Then
                ' The whole incoming header collection is stored under "sessionHeader" so later
                ' code in the same call can read it from the message properties.
                OperationContext.Current.IncomingMessageProperties.Add("sessionHeader", headers)
            End If
        End If

        ' Reached when the header is absent or single-part, or when the checks in the lock let the
        ' call through.
        Return Nothing
    End Function


End Class
End Namespace
