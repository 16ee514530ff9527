' Exposes the security service's operations: authentication handed to ClassSecurity, upkeep of
' user and user-role records, reading and saving report permissions, a few server facts and
' company settings, and a dispatcher that runs scheduled integration jobs picked by a
' function-name string. Every data method builds its own typed table adapter and gives it a
' connection from FendarenCommon.GetConnection before it queries or updates. The class keeps no
' state between calls, so callers may invoke the methods in any order. The company-setting getters
' all read FendarenUtility.GetSetting keyed by g_CompanyID.
Imports ValmeLor

Namespace RiskkSvc
Public Class SecurityService
    Implements ISecurityService

    Public Function GetAuthenticationPeriod() As Integer Implements ISecurityService.GetAuthenticationPeriod
        ' Reads the shared value straight from ClassSecurity, so no ClassSecurity instance is
        ' needed.
        Return ClassSecurity.AuthenticationPeriod
    End Function

    Public Function GetServerTime() As Date Implements ISecurityService.GetServerTime
        ' Now is the server's local clock, so clients receive server time in the server's time
        ' zone.
        Return Now
    End Function

    Public Sub UpdateSession(ByVal AuthenticationString As String) Implements ISecurityService.UpdateSession
    End Sub

    ''' <summary>
    ''' GetUserInfo splits the authentication string into a user ID and password, which Authenticate
    ''' checks along with the client's address, machine and version. r_sErrMesg is set only when the
    ''' result is ErrorHappened; for any other result it keeps whatever the caller passed in.
    ''' </summary>
    Public Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As ClassSecurity.AuthenticationResult Implements ISecurityService.Authentication
        Dim pClassSecurity As New ClassSecurity
        Dim adata = ClassSecurity.GetUserInfo(AuthenticationString)
        Dim pAuthenticationResult As ClassSecurity.AuthenticationResult = pClassSecurity.Authenticate(adata.U_ID, adata.Password, v_sIPAddress, v_sMachineName, v_sClientAppVersion)
        If pAuthenticationResult = ClassSecurity.AuthenticationResult.ErrorHappened Then
            ' The error goes to the Windows event log under a fixed source, and the same text is
            ' then handed back to the caller.
            System.Diagnostics.EventLog.WriteEntry("FendarenOnePortFolio", pClassSecurity.ErrorMessage)
            r_sErrMesg = pClassSecurity.ErrorMessage
        End If
        Return pAuthenticationResult

    End Function

    Public Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As dsClSecurity.v_UserRolePermissionDataTable Implements ISecurityService.GetUserFormPermission
        Dim ads As New dsClSecurityTableAdapters.v_UserRolePermissionTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        ' Gives the caller this user's role permission rows for one form.
        Return ads.GetDataByUserID_WinForm(UserID, FormName)

    End Function

    Private Function GetClientAppVersion() As String Implements ISecurityService.GetClientAppVersion
        Return FendarenUtility.GetSetting(g_CompanyID, "ClientAppVersion")
    End Function

    Public Function GetServerName() As String Implements ISecurityService.GetServerName
        Return Environment.MachineName
    End Function

    Public Function GetServerLocal() As String Implements ISecurityService.GetServerLocal
        ' Sends the server culture's short date pattern, for example "M/d/yyyy" under en-US, so
        ' clients can read dates the way the server formats them.
        Return Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.ShortDatePattern.ToString()
    End Function

    Public Function GetDomain() As String Implements ISecurityService.GetDomain
        Return FendarenUtility.GetSetting(g_CompanyID, "Domain")
    End Function

    Public Function GetRoleSource() As String Implements ISecurityService.GetRoleSource
        Return FendarenUtility.GetSetting(g_CompanyID, "RoleSource")
    End Function

    ''' <summary>
    ''' Works as an upsert: an existing user gets new name, email and last-login values, and an
    ''' unknown user is inserted. The only return is True, so any failure reaches the caller as an
    ''' exception from the adapter.
    ''' </summary>
    Public Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean Implements ISecurityService.ValidateOnePortfolioUser
        Dim pdt As New dsClSecurity._UserDataTable
        Dim ads As New dsClSecurityTableAdapters._UserTableAdapter
        ads.Connection = FendarenCommon.GetConnection()

        pdt = ads.GetDataByUserID(v_sUsername)
        ' Only the first matching row is changed if the query returns more than one.
        If pdt.Rows.Count > 0 Then
            pdt(0).FirstName = v_sFirstName
            pdt(0).LastName = v_sLastname
            pdt(0).Email = v_sEmail
            pdt(0).LastLogin = FendarenUtility.G_dtSysNow
            ads.Update(pdt)
        Else
            ' A new user starts active, unlocked and unsuspended, with zero wrong-password
            ' attempts, false flags and g_dtDefaultDate for the start, end and
            ' last-password-change dates.
            Dim pr As dsClSecurity._UserRow = pdt.New_UserRow()
            pr.U_ID = v_sUsername
            pr.Password = ""
            pr.FirstName = v_sFirstName
            pr.LastName = v_sLastname
            pr.Email = v_sEmail
            pr.StartDate = g_dtDefaultDate
            pr.EndDate = g_dtDefaultDate
            pr.Active = True
            pr.Locked = False
            pr.MobilePhone = ""
            pr.LastLogin = FendarenUtility.G_dtSysNow
            pr.LastPasswordChange = g_dtDefaultDate
            pr.WrongPasswordCount = 0
            pr.Reset = False
            pr.LoggedOn = False
            pr.PasswordExpiry = False
            pr.Suspend = False
            pr.Dormant = False
            ' The row must be added to the table before Update, so the adapter sees it as Added
            ' and issues an insert.
            pdt.Rows.Add(pr)
            ads.Update(pdt)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds a single user-role link, never removes one, and ignores a role ID that has no record.
    ''' Calling it twice with the same pair still leaves one link. To replace a user's roles, call
    ''' DelUserRoleByUserID first.
    ''' </summary>
    Public Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String) Implements ISecurityService.UpdateUserRole
        Dim pdt As New dsClSecurity._User_UserRoleDataTable
        Dim ads As New dsClSecurityTableAdapters._User_UserRoleTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        Dim pdtRole As New dsClSecurity._UserRoleDataTable
        Dim adsRole As New dsClSecurityTableAdapters._UserRoleTableAdapter
        adsRole.Connection = FendarenCommon.GetConnection()
        pdtRole = adsRole.GetDataByRoleID(v_sRole)
        If pdtRole.Rows.Count > 0 Then
            pdt = ads.GetDataByUserID_RoleID(v_sUser, v_sRole)
            ' Checks for duplicates, so the user and role pair is inserted only when no link
            ' exists yet.
            If pdt.Rows.Count <= 0 Then
                Dim pr As dsClSecurity._User_UserRoleRow = pdt.New_User_UserRoleRow()
                pr.qRoleID = v_sRole
                pr.U_ID = v_sUser
                pdt.Rows.Add(pr)
                ads.Update(pdt)
            End If
        End If
    End Sub

    Public Sub DelUserRoleByUserID(ByVal v_sUser As String) Implements ISecurityService.DelUserRoleByUserID
        Dim ads As New dsClSecurityTableAdapters._User_UserRoleTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        ' Removes every role link for the user in a single adapter call.
        ads.DeleteByU_ID(v_sUser)
    End Sub

    Public Function User_Role_ReportPermission_GetData(ByVal qRoleId As String) As dsClSecurity._User_Role_ReportPermission_GetDataDataTable Implements ISecurityService.User_Role_ReportPermission_GetData
        Dim ads As New dsClSecurityTableAdapters._User_Role_ReportPermission_GetDataTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        Return ads.GetData(qRoleId:=qRoleId)
    End Function

    ''' <summary>
    ''' Sends rows to the stored update one at a time with no transaction, so an exception leaves
    ''' the earlier rows saved. qRoleId, ReportType and qRepID must be non-null, because CStr on
    ''' DBNull throws.
    ''' </summary>
    Public Sub User_Role_ReportPermission_Update(ByVal data As DataTable) Implements ISecurityService.User_Role_ReportPermission_Update
        Dim ads As New dsClSecurityTableAdapters._User_Role_ReportPermission_GetDataTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        For Each dr As DataRow In data.Rows
            ' A null IsAllowed is passed as Nothing. Otherwise the Boolean is turned into the
            ' string "True" or "False" by CStr.
            ads._User_Role_ReportPermission_Update(CStr(dr("qRoleId")), CStr(dr("ReportType")), CStr(dr("qRepID")), If(dr.IsNull("IsAllowed"), Nothing, CStr(CType(dr("IsAllowed"), Boolean?))))
        Next
    End Sub

    Public Sub User_Role_ReportPermission_RefreshData() Implements ISecurityService.User_Role_ReportPermission_RefreshData
        Dim ads As New dsClSecurityTableAdapters._User_Role_ReportPermission_GetDataTableAdapter
        ads.Connection = FendarenCommon.GetConnection()
        ads._User_Role_ReportPermission_RefreshData()
    End Sub

    ''' <summary>
    ''' Select Case True runs the first branch whose condition holds, so a name that contains more
    ''' than one keyword goes to the earliest one. Group keywords are matched by substring on the
    ''' upper-cased name, and exact names inside each group. A name that matches no group does
    ''' nothing and logs nothing.
    ''' </summary>
    Public Sub ExecuteIntegrationFunction(v_sFunction As String) Implements ISecurityService.ExecuteIntegrationFunction
        Select Case True
            Case v_sFunction.ToUpper.Contains("XENOS")
                ' Only this group catches exceptions, logging them to the audit trail with the
                ' upper-cased function name. The other groups let exceptions reach the caller.
                Try
                    Dim P_sErrMesg As String = ""
                    ' These have no type, so they are Object and only receive output values from
                    ' the calls below.
                    Dim P_oImportResult, P_oUpdateResult, P_oProcessCount1, P_oProcessCount2, P_oProcessCount3

                    Dim DORDAVIOAuditLogAdapter As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
                    DORDAVIOAuditLogAdapter.Connection = FendarenCommon.GetConnection()
                    ' Runs for any name in this group before the exact-name match. An unrecognised
                    ' name here still deletes past exceptions, then falls through the inner Select
                    ' with no Else.
                    DORDAVIOAuditLogAdapter.DeleteXenosPastException(FendarenUtility.GetBoBizDate(1, -1))
                    Select Case v_sFunction.ToUpper
                        Case "XENOS_CYCLE_1"
                            ClassIntegration.ImportSecuritiesStaticFile()
                            ClassSODEOD.ImportTmpBPAMERS(P_sErrMesg, P_oImportResult)
                            ' A message without "Uploaded" is logged as an exception, but the
                            ' cycle goes on. P_sErrMesg is reused, so each check sees only the
                            ' latest call's message.
                            If P_sErrMesg.Contains("Uploaded") = False Then
                                ClassAudit.AuditLog_Manual("EXC", "XENOS Import", v_sFunction & " - " & P_sErrMesg, "XENOS_STATIC")
                            End If

                            ClassSODEOD.ImportTmpBPAMERP(P_sErrMesg, P_oImportResult)
                            If P_sErrMesg.Contains("Uploaded") = False Then
                                ClassAudit.AuditLog_Manual("EXC", "XENOS Import", v_sFunction & " - " & P_sErrMesg, "XENOS_STATIC")
                            End If

                            ClassSODEOD.UpdFrmTmpSecSdf(P_sErrMesg, P_oUpdateResult)
                            ClassSODEOD.UpdFrmBPAMERS(P_sErrMesg, P_oUpdateResult)
                            ' Cycle 1 passes 0 here and to DORDAVIOTrnProcess, while cycle 2
                            ' passes 1 and skips the two temporary imports and the UpdFrmBPAMERS
                            ' step.
                            ClassIntegration.LoopXenosDirToImport(0)
                            ClassSODEOD.DORDAVIOTrnProcess(0, P_oProcessCount1, P_oProcessCount2, P_oProcessCount3, "")
                            ClassGenRoll.RollPendingList("", "%%", "%%")
                        Case "XENOS_CYCLE_2"
                            ClassIntegration.ImportSecuritiesStaticFile()
                            ClassSODEOD.UpdFrmTmpSecSdf(P_sErrMesg, P_oUpdateResult)
                            ClassIntegration.LoopXenosDirToImport(1)
                            ClassSODEOD.DORDAVIOTrnProcess(1, P_oProcessCount1, P_oProcessCount2, P_oProcessCount3, "")
                            ClassGenRoll.RollPendingList("", "%%", "%%")
                        Case "XENOS_DELETEOLDFILE"
                            ' Deletes files whose modified date is more than 30 days old. The
                            ' directory setting must end with a path separator, because "Backup\"
                            ' is joined to it directly.
                            ClassIntegration.DeleteOldFilesByModifiedDateMoreThanXDay(FendarenUtility.GetSetting(g_CompanyID, "SecuritiesStaticUploadDirectory") & "Backup\", 30)
                            ClassIntegration.DeleteOldFilesByModifiedDateMoreThanXDay(FendarenUtility.GetSetting(g_CompanyID, "XenosPathArchived"), 30)
                    End Select
                Catch ex As Exception
                    ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", v_sFunction & " - " & ex.Message, v_sFunction.ToUpper)
                End Try
            Case v_sFunction.ToUpper.Contains("BLOOMBERG"), v_sFunction.ToUpper.Contains("PRICEWEBSITE")
                Select Case v_sFunction.ToUpper
                    Case "BLOOMBERG_AIM_NAV"
                        ' GetBoBizDate(0, 0) gives the current business date. Only the UFV job
                        ' below uses (0, -1).
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.GenerateNAV_Inc(P_dtBizDate, "")
                    Case "BLOOMBERG_AIM_CNCR"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.GenerateINJWTD_Inc(P_dtBizDate, "")
                    Case "BLOOMBERG_AIM_BPAM"
                        ClassIntegration.GenerateBPAM_Inc("")
                    Case "BLOOMBERG_INEQT"
                        Dim P_sFundType As String = "EQT"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.ImportTranXML(P_sFundType, P_dtBizDate, "")
                    Case "BLOOMBERG_INBND"
                        Dim P_sFundType As String = "BND"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.ImportTranXML(P_sFundType, P_dtBizDate, "")
                    Case "BLOOMBERG_INCSH"
                        Dim P_sFundType As String = "CSH"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.ImportTranXML(P_sFundType, P_dtBizDate, "")
                    Case "BLOOMBERG_EFM"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
                        ClassIntegration.GenerateConsolidatedEFMFile(P_dtBizDate, "")
                    Case "BLOOMBERG_INT_UFV"
                        Dim P_dtBizDate As Date = FendarenUtility.GetBoBizDate(0, -1)
                        ClassIntegration.GenerateBloombergIntegrationUFV(P_dtBizDate, "")
                    ' Upper-casing the literal makes it match the upper-cased input, while the
                    ' mixed-case name is still passed on to the report generator.
                    Case "PriceWebsite_AM".ToUpper
                        ClassReport.GenerateReportAutomationData("PriceWebsite_AM")
                    Case "PriceWebsite_PM".ToUpper
                        ClassReport.GenerateReportAutomationData("PriceWebsite_PM")
                    ' Names that reach a known group but match no job are logged as not found
                    ' instead of being silently skipped.
                    Case Else
                        ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", "Function Name not found : " & v_sFunction, "EXC")
                End Select
            Case v_sFunction.ToUpper.Contains("ALD-")
                Select Case v_sFunction.ToUpper
                    Case "ALD-SFTP"
                        Dim v_sHostDirectory As String = FendarenUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound")

                        Dim v_sFileName As String = "pos_MY_DLY_"

                        ' The host path is the directory setting, then "pos_MY_DLY_", then
                        ' yesterday's server date as yyyyMMdd, then ".csv". The setting must
                        ' therefore end with a separator.
                        Dim v_sHostFullFilename As String = v_sHostDirectory & v_sFileName & DateTime.Now.AddDays(-1).ToString("yyyyMMdd") & ".csv"

                        Call ClassIntegration.SFTPFileUpdateAladdin(v_sHostFullFilename, "")
                    Case "ALD-GENERATE"

                        ' Generation uses the current server time, while the upload above names
                        ' yesterday's file.
                        Call ClassIntegration.GenerateAladdinDailyPositionFile(System.DateTime.Now, "")
                    ' Unknown names in this group are logged the same way as in the previous
                    ' group.
                    Case Else
                        ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", "Function Name not found : " & v_sFunction, "EXC")

                End Select
        End Select
    End Sub


End Class
End Namespace
