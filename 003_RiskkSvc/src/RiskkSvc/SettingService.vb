' Serves user, role, permission, session, audit-log, cycle and setting data to clients through
' ISettingService. Almost every method follows the same path: it creates a typed table adapter,
' points it at FendarenCommon.GetConnection(), and then either returns the filled typed DataTable
' or writes back a table the client edited. Most update methods call ClassAudit.AuditLog with the
' adapter and the table before calling Update. Session methods share two stores on FendarenServer:
' userSessionList, keyed by user ID, and userSessionConcurrentLogin, a list guarded by SyncLock.
' ConcurrentSessionAllowed chooses which store is read, and UpdateSettingByType refreshes that
' flag and the session timeout after saving security settings.
Imports System.Data
Imports System.ServiceModel
Imports RiskkSvc.dsClSecurity
Imports RiskkSvc.dsClSetting
Imports RiskkSvc.dsSDFGeneral

Namespace RiskkSvc
''' <summary>
''' Holds no fields of its own. Every method opens its own adapter, so the only state that lasts
''' between calls is the FendarenServer session stores and cached security values that some methods
''' read or change.
''' </summary>
Public Class SettingService
    Implements ISettingService
    ''' <summary>
    ''' Returns every user row. The connection is assigned before querying, so the read goes through
    ''' FendarenCommon.GetConnection rather than whatever the adapter would use by default.
    ''' </summary>
    Public Function Get_UserList() As dsClSecurity._UserDataTable Implements ISettingService.Get_UserList
        Dim tadp_User As New dsClSecurityTableAdapters._UserTableAdapter()
        Dim DT As New dsClSecurity._UserDataTable()

        tadp_User.Connection = FendarenCommon.GetConnection()
        DT = tadp_User.GetData()
        Return DT
    End Function
    ''' <summary>
    ''' Same read as Get_UserList, narrowed to one user ID. An unknown ID gives back an empty table,
    ''' not Nothing.
    ''' </summary>
    Public Function Get_UserByUserID(ByVal v_UserID As String) As dsClSecurity._UserDataTable Implements ISettingService.Get_UserByUserID
        Dim tadp_User As New dsClSecurityTableAdapters._UserTableAdapter()
        Dim DT As New dsClSecurity._UserDataTable()

        tadp_User.Connection = FendarenCommon.GetConnection()
        DT = tadp_User.GetDataByUserID(v_UserID)
        Return DT
    End Function
    ''' <summary>
    ''' Saves the inserts, edits and deletes the client made to the user table. The audit call comes
    ''' first because a TableAdapter Update normally accepts the changes, so AuditLog is handed the
    ''' table while its rows still show what was added, modified or deleted.
    ''' </summary>
    Public Sub Update_User(ByVal v_DT As dsClSecurity._UserDataTable) Implements ISettingService.Update_User
        Dim tadp_User As New dsClSecurityTableAdapters._UserTableAdapter()

        tadp_User.Connection = FendarenCommon.GetConnection()
        ' Every audited security-table update in this class uses Category.Enquiry with an empty
        ' third argument. The cycle and setting updates pass Category.Setting instead.
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_User, "", v_DT, Nothing)
        tadp_User.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns a copy of the current sessions, read from the store that matches the
    ''' ConcurrentSessionAllowed mode. In concurrent mode the list can hold several entries with the
    ''' same user ID. It is copied inside SyncLock so the caller never enumerates it while logins or
    ''' logouts change it, and the lock is released when Return leaves the block.
    ''' </summary>
    Public Function Get_UserSessions() As List(Of UserSecurityInfo) Implements ISettingService.Get_UserSessions
        If FendarenServer.ConcurrentSessionAllowed Then
            SyncLock FendarenServer.userSessionConcurrentLogin
                Return New List(Of UserSecurityInfo)(FendarenServer.userSessionConcurrentLogin)
            End SyncLock
        Else
            Dim lstUserSession As New List(Of UserSecurityInfo)
            ' This store is keyed by user ID, so it yields at most one entry per user. Unlike the
            ' list branch, it is enumerated without taking a lock.
            For Each kvp As KeyValuePair(Of String, UserSecurityInfo) In FendarenServer.userSessionList
                lstUserSession.Add(kvp.Value)
            Next

            Return lstUserSession
        End If
    End Function

    ''' <summary>
    ''' Drops the user's entry from the keyed store whatever its IP, then removes every list entry
    ''' that matches both user and IP. The result reports only the list removal: if the user was
    ''' found only in the keyed store, that entry is removed but False is returned.
    ''' </summary>
    Public Function RemoveUserSession(UserId As String, clientIpAddress As String) As Boolean Implements ISettingService.RemoveUserSession
        Dim aUser As UserSecurityInfo = Nothing
        FendarenServer.userSessionList.TryRemove(UserId, aUser)

        SyncLock FendarenServer.userSessionConcurrentLogin
            ' RemoveAll returns how many entries matched. For example, two entries with the same
            ' user and IP give 2, so the method returns True.
            If FendarenServer.userSessionConcurrentLogin.RemoveAll(Function(x) x.U_ID = UserId AndAlso x.clientIPAddress = clientIpAddress) > 0 Then
                Return True
            Else
                Return False
            End If
        End SyncLock
    End Function

    ''' <summary>
    ''' Returns every role row, with no filter.
    ''' </summary>
    Public Function Get_UserRoleList() As dsClSecurity._UserRoleDataTable Implements ISettingService.Get_UserRoleList
        Dim tadp_UserRole As New dsClSecurityTableAdapters._UserRoleTableAdapter()
        Dim DT As New dsClSecurity._UserRoleDataTable()

        tadp_UserRole.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserRole.GetData()
        Return DT
    End Function
    Public Function Get_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._UserRoleDataTable Implements ISettingService.Get_UserRoleByRoleID
        Dim tadp_UserRole As New dsClSecurityTableAdapters._UserRoleTableAdapter()
        Dim DT As New dsClSecurity._UserRoleDataTable()

        tadp_UserRole.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserRole.GetDataByRoleID(v_sRoleID)
        Return DT
    End Function
    ''' <summary>
    ''' Saves client edits to roles, audited before Update for the same reason as Update_User.
    ''' </summary>
    Public Sub Update_UserRole(ByVal v_DT As dsClSecurity._UserRoleDataTable) Implements ISettingService.Update_UserRole
        Dim tadp_UserRole As New dsClSecurityTableAdapters._UserRoleTableAdapter()

        tadp_UserRole.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_UserRole, "", v_DT, Nothing)
        tadp_UserRole.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Reads the same permission table as Get_User_RolePermissionByItemID, filtered by role instead
    ''' of by item.
    ''' </summary>
    Public Function Get_User_RolePermissionByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_RolePermissionDataTable Implements ISettingService.Get_User_RolePermissionByRoleID
        Dim tadp_User_RolePermission As New dsClSecurityTableAdapters._User_RolePermissionTableAdapter()
        Dim DT As New dsClSecurity._User_RolePermissionDataTable()

        tadp_User_RolePermission.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_RolePermission.GetDataByRoleID(v_sRoleID)
        Return DT
    End Function
    Public Function Get_User_RolePermissionByItemID(ByVal v_sItemID As String) As dsClSecurity._User_RolePermissionDataTable Implements ISettingService.Get_User_RolePermissionByItemID
        Dim tadp_User_RolePermission As New dsClSecurityTableAdapters._User_RolePermissionTableAdapter()
        Dim DT As New dsClSecurity._User_RolePermissionDataTable()

        tadp_User_RolePermission.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_RolePermission.GetDataByItemID(v_sItemID)
        Return DT
    End Function
    ''' <summary>
    ''' Saves role-permission edits. The audit runs first, while the rows still carry their change
    ''' state.
    ''' </summary>
    Public Sub Update_User_RolePermission(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable) Implements ISettingService.Update_User_RolePermission
        Dim tadp_User_RolePermission As New dsClSecurityTableAdapters._User_RolePermissionTableAdapter()

        tadp_User_RolePermission.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_User_RolePermission, "", v_DT, Nothing)
        tadp_User_RolePermission.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Filters the user fund group table by its U_ID column. Get_User_UserFundGrpByID_FundGrp
    ''' narrows the result further to one fund group, and Get_User_UserFundGrp returns it
    ''' unfiltered.
    ''' </summary>
    Public Function Get_User_UserFundGrpByID(ByVal v_sID As String) As dsClSecurity._User_UserFundGrpDataTable Implements ISettingService.Get_User_UserFundGrpByID
        Dim tadp_User_UserFundGrp As New dsClSecurityTableAdapters._User_UserFundGrpTableAdapter()
        Dim DT As New dsClSecurity._User_UserFundGrpDataTable()

        tadp_User_UserFundGrp.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_UserFundGrp.GetDataByU_ID(v_sID)
        Return DT
    End Function
    Public Function Get_User_UserFundGrpByID_FundGrp(ByVal v_sID As String, ByVal v_sFundGrp As String) As dsClSecurity._User_UserFundGrpDataTable Implements ISettingService.Get_User_UserFundGrpByID_FundGrp
        Dim tadp_User_UserFundGrp As New dsClSecurityTableAdapters._User_UserFundGrpTableAdapter()
        Dim DT As New dsClSecurity._User_UserFundGrpDataTable()

        tadp_User_UserFundGrp.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_UserFundGrp.GetDataByU_ID_FundGrp(v_sID, v_sFundGrp)
        Return DT
    End Function
    Public Function Get_User_UserFundGrp() As dsClSecurity._User_UserFundGrpDataTable Implements ISettingService.Get_User_UserFundGrp
        Dim tadp_User_UserFundGrp As New dsClSecurityTableAdapters._User_UserFundGrpTableAdapter()
        Dim DT As New dsClSecurity._User_UserFundGrpDataTable()

        tadp_User_UserFundGrp.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_UserFundGrp.GetData()
        Return DT
    End Function
    Public Sub Update_User_UserFundGrp(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable) Implements ISettingService.Update_User_UserFundGrp
        Dim tadp_User_UserFundGrp As New dsClSecurityTableAdapters._User_UserFundGrpTableAdapter()

        tadp_User_UserFundGrp.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_User_UserFundGrp, "", v_DT, Nothing)
        tadp_User_UserFundGrp.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Reads the user-to-role links from the role side. Get_User_UserRoleByUserID reads the same
    ''' table from the user side.
    ''' </summary>
    Public Function Get_User_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_UserRoleDataTable Implements ISettingService.Get_User_UserRoleByRoleID
        Dim tadp_User_UserRole As New dsClSecurityTableAdapters._User_UserRoleTableAdapter()
        Dim DT As New dsClSecurity._User_UserRoleDataTable()

        tadp_User_UserRole.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_UserRole.GetDataByRoleID(v_sRoleID)
        Return DT
    End Function
    Public Function Get_User_UserRoleByUserID(ByVal UserID As String) As dsClSecurity._User_UserRoleDataTable Implements ISettingService.Get_User_UserRoleByUserID
        Dim tadp_User_UserRole As New dsClSecurityTableAdapters._User_UserRoleTableAdapter()
        Dim DT As New dsClSecurity._User_UserRoleDataTable()

        tadp_User_UserRole.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_UserRole.GetDataByUserID(UserID)
        Return DT
    End Function
    Public Sub Update_User_UserRole(ByVal v_DT As dsClSecurity._User_UserRoleDataTable) Implements ISettingService.Update_User_UserRole
        Dim tadp_User_UserRole As New dsClSecurityTableAdapters._User_UserRoleTableAdapter()

        tadp_User_UserRole.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_User_UserRole, "", v_DT, Nothing)
        tadp_User_UserRole.Update(v_DT)
    End Sub
    Public Function Get_UserPermission() As dsClSecurity._UserPermissionDataTable Implements ISettingService.Get_UserPermission
        Dim tadp_UserPermission As New dsClSecurityTableAdapters._UserPermissionTableAdapter()
        Dim DT As New dsClSecurity._UserPermissionDataTable()

        tadp_UserPermission.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserPermission.GetData()
        Return DT
    End Function
    ''' <summary>
    ''' Dashboard rows for one user, filtered by dashboard type. Get_User_DashBoardByID_Item filters
    ''' by item instead.
    ''' </summary>
    Public Function Get_User_DashBoardByID_Type(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As dsClSecurity._User_DashBoardDataTable Implements ISettingService.Get_User_DashBoardByID_Type
        Dim tadp_User_DashBoard As New dsClSecurityTableAdapters._User_DashBoardTableAdapter()
        Dim DT As New dsClSecurity._User_DashBoardDataTable()

        tadp_User_DashBoard.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_DashBoard.GetDataByUID_Type(v_sUID, v_sDashBoard_Type)
        Return DT
    End Function
    Public Function Get_User_DashBoardByID_Item(ByVal v_sUID As String, ByVal v_sItemID As String) As dsClSecurity._User_DashBoardDataTable Implements ISettingService.Get_User_DashBoardByID_Item
        Dim tadp_User_DashBoard As New dsClSecurityTableAdapters._User_DashBoardTableAdapter()
        Dim DT As New dsClSecurity._User_DashBoardDataTable()

        tadp_User_DashBoard.Connection = FendarenCommon.GetConnection()
        DT = tadp_User_DashBoard.GetDataByUID_ItemID(v_sUID, v_sItemID)
        Return DT
    End Function
    Public Sub Update_User_DashBoard(ByVal v_DT As dsClSecurity._User_DashBoardDataTable) Implements ISettingService.Update_User_DashBoard
        Dim tadp_User_DashBoard As New dsClSecurityTableAdapters._User_DashBoardTableAdapter()

        tadp_User_DashBoard.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tadp_User_DashBoard, "", v_DT, Nothing)
        tadp_User_DashBoard.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Returns only part of a user's password history. The size limit comes from the
    ''' PasswordBarPreviousGen setting of company g_CompanyID.
    ''' </summary>
    Public Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable Implements ISettingService.Get_UserPasswordHstByUserID
        Dim tadp_UserPasswordHst As New dsClSecurityTableAdapters._UserPasswordHstTableAdapter()
        Dim DT As New dsClSecurity._UserPasswordHstDataTable()

        tadp_UserPasswordHst.Connection = FendarenCommon.GetConnection()
        ' CInt throws if the setting is not numeric. For example, a value of "5" passes 5 as the
        ' first query argument, ahead of the user ID.
        DT = tadp_UserPasswordHst.GetDataByUserIDTop(CInt(FendarenUtility.GetSetting(MdlGlobalVariable.g_CompanyID, "PasswordBarPreviousGen")), v_sUserID)
        Return DT
    End Function
    ''' <summary>
    ''' Unlike Get_UserPasswordHstByUserID, no count from settings limits the rows. Every history
    ''' row for the user is returned.
    ''' </summary>
    Public Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable Implements ISettingService.Get_UserPasswordHstByUserIDAll
        Dim tadp_UserPasswordHst As New dsClSecurityTableAdapters._UserPasswordHstTableAdapter()
        Dim DT As New dsClSecurity._UserPasswordHstDataTable()

        tadp_UserPasswordHst.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserPasswordHst.GetDataByUID(v_sUserID)
        Return DT
    End Function
    ''' <summary>
    ''' Writes password history rows without the audit call that the other security-table updates
    ''' make.
    ''' </summary>
    Public Sub Update_UserPasswordHst(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable) Implements ISettingService.Update_UserPasswordHst
        Dim tadp_UserPasswordHst As New dsClSecurityTableAdapters._UserPasswordHstTableAdapter()

        tadp_UserPasswordHst.Connection = FendarenCommon.GetConnection()
        tadp_UserPasswordHst.Update(v_DT)
    End Sub
    Public Function Get_UserRestrictedPassword() As dsClSecurity._UserRestrictedPasswordDataTable Implements ISettingService.Get_UserRestrictedPassword
        Dim tadp_UserRestrictedPassword As New dsClSecurityTableAdapters._UserRestrictedPasswordTableAdapter()
        Dim DT As New dsClSecurity._UserRestrictedPasswordDataTable()

        tadp_UserRestrictedPassword.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserRestrictedPassword.GetData()
        Return DT
    End Function


    ''' <summary>
    ''' The Using block disposes the adapter even though Return leaves from inside it. The returned
    ''' table is not covered by Using, so the caller can still use it.
    ''' </summary>
    Public Function GetRSTPasswordByName(ByVal Pass As String) As dsClSecurity._UserRestrictedPasswordDataTable Implements ISettingService.GetRSTPasswordByName
        Using tadp_UserRestrictedPassword As New dsClSecurityTableAdapters._UserRestrictedPasswordTableAdapter()
            Dim DT As New dsClSecurity._UserRestrictedPasswordDataTable()

            tadp_UserRestrictedPassword.Connection = FendarenCommon.GetConnection()
            DT = tadp_UserRestrictedPassword.GetDataByPass(Pass)
            Return DT
        End Using

    End Function
    ''' <summary>
    ''' Saves changes to restricted passwords without an audit call, and disposes the adapter when
    ''' done.
    ''' </summary>
    Public Sub Update_UserRestrictedPassword(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable) Implements ISettingService.Update_UserRestrictedPassword

        Using tadp_UserRestrictedPassword As New dsClSecurityTableAdapters._UserRestrictedPasswordTableAdapter()
            tadp_UserRestrictedPassword.Connection = FendarenCommon.GetConnection()
            tadp_UserRestrictedPassword.Update(DT)
        End Using

    End Sub

    ''' <summary>
    ''' Writes the authentication log rows first, then treats a batch of exactly one Logout row as a
    ''' sign-out and clears the matching session. A batch of several rows, or a single row of any
    ''' other event type, leaves session state as it was.
    ''' </summary>
    Public Sub Update_UserAuthenticationLog(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable) Implements ISettingService.Update_UserAuthenticationLog
        Dim tadp_UserAuthenticationLog As New dsClSecurityTableAdapters._UserAuthenticationLogTableAdapter()
        tadp_UserAuthenticationLog.Connection = FendarenCommon.GetConnection()
        tadp_UserAuthenticationLog.Update(v_DT)

        ' Count is tested before v_DT(0) is read, so an empty table never indexes row 0.
        ' String.Equals compares ordinally, so only the exact text Logout matches. The keyed entry
        ' is removed only when its stored IP equals the log row's IP, so a logout from another
        ' address leaves that user's session in place.
        If v_DT.Count = 1 AndAlso v_DT(0).Event_Type.Equals("Logout") Then
            ' Clean Up
            If FendarenServer.userSessionList.ContainsKey(v_DT(0).U_ID) AndAlso _
                FendarenServer.userSessionList(v_DT(0).U_ID).clientIPAddress.Equals(v_DT(0).IP_Address) Then
                Dim aUser As UserSecurityInfo = Nothing
                FendarenServer.userSessionList.TryRemove(v_DT(0).U_ID, aUser)
            End If

            ' Clears the list under the same lock used by Get_UserSessions and RemoveUserSession,
            ' matching user and IP just as RemoveUserSession does.
            SyncLock FendarenServer.userSessionConcurrentLogin
                FendarenServer.userSessionConcurrentLogin.RemoveAll(Function(x) x.U_ID = v_DT(0).U_ID AndAlso x.clientIPAddress = v_DT(0).IP_Address)
            End SyncLock
        End If
    End Sub
    Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal v_sUser As String, ByVal v_sEventType As String) As dsClSecurity._UserAuthenticationLogDataTable Implements ISettingService.Get_User_AuthenticationLogByU_ID_Event_Type
        Dim tadp_UserAuthenticationLog As New dsClSecurityTableAdapters._UserAuthenticationLogTableAdapter()
        Dim DT As New dsClSecurity._UserAuthenticationLogDataTable()

        tadp_UserAuthenticationLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserAuthenticationLog.GetDataByU_ID_Event_Type(v_sUser, v_sEventType)
        Return DT
    End Function

    ''' <summary>
    ''' Authentication log rows for one user between two dates.
    ''' Get_User_AUthenticationLogByDateRange drops the user filter.
    ''' </summary>
    Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal v_sUser As String, ByVal v_DtStart As DateTime, ByVal v_DTEnd As DateTime) As dsClSecurity._UserAuthenticationLogDataTable Implements ISettingService.Get_User_AUthenticationLogByU_ID_DateRange
        Dim tadp_UserAuthenticationLog As New dsClSecurityTableAdapters._UserAuthenticationLogTableAdapter()
        Dim DT As New dsClSecurity._UserAuthenticationLogDataTable()

        tadp_UserAuthenticationLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserAuthenticationLog.GetDataByUserDateRange(v_sUser, v_DtStart, v_DTEnd)
        Return DT
    End Function

    Public Function Get_User_AUthenticationLogByDateRange(ByVal v_DtStart As DateTime, ByVal v_DTEnd As DateTime) As dsClSecurity._UserAuthenticationLogDataTable Implements ISettingService.Get_User_AUthenticationLogByDateRange
        Dim tadp_UserAuthenticationLog As New dsClSecurityTableAdapters._UserAuthenticationLogTableAdapter()
        Dim DT As New dsClSecurity._UserAuthenticationLogDataTable()

        tadp_UserAuthenticationLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_UserAuthenticationLog.GetDataByDateRange(v_DtStart, v_DTEnd)
        Return DT
    End Function

    ''' <summary>
    ''' The four audit-log readers share one adapter and differ only in their filters: dates alone,
    ''' dates and user, dates with user and table, or dates and table.
    ''' </summary>
    Public Function GetaaDORDAVIOAuditLogByDateRange(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ISettingService.GetaaDORDAVIOAuditLogByDateRange
        Dim tadp_aaDORDAVIOAuditLog As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter()
        Dim DT As New dsSDFGeneral.aaDORDAVIOAuditLogDataTable()

        tadp_aaDORDAVIOAuditLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOAuditLog.GetDataByDateRange(v_dtStart, v_dtEnd)
        Return DT
    End Function
    Public Function GetaaDORDAVIOAuditLogByDateRangeUser(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ISettingService.GetaaDORDAVIOAuditLogByDateRangeUser
        Dim tadp_aaDORDAVIOAuditLog As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter()
        Dim DT As New dsSDFGeneral.aaDORDAVIOAuditLogDataTable()

        tadp_aaDORDAVIOAuditLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOAuditLog.GetDataByDateRangeUser(v_dtStart, v_dtEnd, v_sUser)
        Return DT
    End Function
    Public Function GetaaDORDAVIOAuditLogByDateRangeUserTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ISettingService.GetaaDORDAVIOAuditLogByDateRangeUserTable
        Dim tadp_aaDORDAVIOAuditLog As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter()
        Dim DT As New dsSDFGeneral.aaDORDAVIOAuditLogDataTable()

        tadp_aaDORDAVIOAuditLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOAuditLog.GetDataByDateRangeUserTable(v_dtStart, v_dtEnd, v_sUser, v_sTable)
        Return DT
    End Function
    Public Function GetaaDORDAVIOAuditLogByDateRangeTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ISettingService.GetaaDORDAVIOAuditLogByDateRangeTable
        Dim tadp_aaDORDAVIOAuditLog As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter()
        Dim DT As New dsSDFGeneral.aaDORDAVIOAuditLogDataTable()

        tadp_aaDORDAVIOAuditLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOAuditLog.GetDataByDateRangeTable(v_dtStart, v_dtEnd, v_sTable)
        Return DT
    End Function
    ''' <summary>
    ''' Passes straight through to ClassAudit.AddSODEODExcp and reads nothing back.
    ''' </summary>
    Public Sub AddSODEODExcp(ByVal v_sSeqNo As String, ByVal v_sExcpType As String, ByVal v_sException As String) Implements ISettingService.AddSODEODExcp
        ClassAudit.AddSODEODExcp(v_sSeqNo, v_sExcpType, v_sException)
    End Sub
    Public Function GetSODEODExcpByDateType(ByVal v_sType As String, ByVal v_sLogDate As Date) As dsClSecurity.BoAAASEODExcpLogDataTable Implements ISettingService.GetSODEODExcpByDateType
        Dim tadp_BoAAASEODExcpLog As New dsClSecurityTableAdapters.BoAAASEODExcpLogTableAdapter()
        Dim DT As New dsClSecurity.BoAAASEODExcpLogDataTable()

        tadp_BoAAASEODExcpLog.Connection = FendarenCommon.GetConnection()
        DT = tadp_BoAAASEODExcpLog.GetDataByTypeDate(v_sType, v_sLogDate)
        Return DT
    End Function
    ''' <summary>
    ''' CShort narrows the cycle number, so a value outside -32768 to 32767 raises an
    ''' OverflowException before any query runs.
    ''' </summary>
    Public Function GetCycleDetails(ByVal v_iCycle As Integer) As dsClSetting._aaDORDAVIOCycleSdfDataTable Implements ISettingService.GetCycleDetails
        Dim tadp_aaDORDAVIOCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter()
        Dim DT As New dsClSetting._aaDORDAVIOCycleSdfDataTable()

        tadp_aaDORDAVIOCycleSdf.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOCycleSdf.GetDataByqCycle(CShort(v_iCycle))
        Return DT
    End Function
    ''' <summary>
    ''' Inserts or updates the settings row of one cycle from separate values. It reads the cycle,
    ''' adds a new row when none exists, and otherwise overwrites the first row returned. Both
    ''' branches stamp KeyInDate from FendarenUtility.G_dtSysNow and KeyInBy from the caller's WCF
    ''' security identity, so the method relies on running inside a service call that has one.
    ''' </summary>
    Public Sub UpdateCycleSequence(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean) Implements ISettingService.UpdateCycleSequence
        Dim tadp_aaDORDAVIOCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter()

        tadp_aaDORDAVIOCycleSdf.Connection = FendarenCommon.GetConnection()
        Dim DT As New dsClSetting._aaDORDAVIOCycleSdfDataTable()
        DT = tadp_aaDORDAVIOCycleSdf.GetDataByqCycle(CShort(v_iCycle))
        ' Zero rows means the cycle is new, so qCycle is set only on this branch and an existing
        ' row keeps its key. If several rows came back, only DT(0) is changed.
        If DT.Rows.Count = 0 Then
            'Add a new record
            Dim DR As dsClSetting._aaDORDAVIOCycleSdfRow = DT.New_aaDORDAVIOCycleSdfRow
            DR.qCycle = CShort(v_iCycle)
            DR.Description = v_sDesc
            DR.BoBizDate = v_dtBizDate
            DR.BoLstBizDate = v_dtLstBizDate
            DR.BoLstLstBizDate = v_dtLstLstBizDate
            DR.OptSeq = v_sSeq
            DR.CurSeq = v_iCurrSeq
            DR.EODLock = v_bEODLock
            DR.KeyInDate = FendarenUtility.G_dtSysNow()
            DR.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            DT.Rows.Add(DR)
        Else
            'Modify the existing record
            Dim DR As dsClSetting._aaDORDAVIOCycleSdfRow = DT(0)
            DR.Description = v_sDesc
            DR.BoBizDate = v_dtBizDate
            DR.BoLstBizDate = v_dtLstBizDate
            DR.BoLstLstBizDate = v_dtLstLstBizDate
            DR.OptSeq = v_sSeq
            DR.CurSeq = v_iCurrSeq
            DR.EODLock = v_bEODLock
            DR.KeyInDate = FendarenUtility.G_dtSysNow()
            DR.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End If
        ' Audited under Category.Setting before Update, so a newly inserted row is still seen as
        ' added.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tadp_aaDORDAVIOCycleSdf, "", DT, Nothing)
        tadp_aaDORDAVIOCycleSdf.Update(DT)
    End Sub
    Public Function GetCycle() As dsClSetting._aaDORDAVIOCycleSdfDataTable Implements ISettingService.GetCycle
        Dim tadp_aaDORDAVIOCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter()
        Dim DT As New dsClSetting._aaDORDAVIOCycleSdfDataTable()

        tadp_aaDORDAVIOCycleSdf.Connection = FendarenCommon.GetConnection()
        DT = tadp_aaDORDAVIOCycleSdf.GetData()
        Return DT
    End Function
    ''' <summary>
    ''' Saves a client-edited cycle table as it stands. Unlike UpdateCycleSequence, it does not
    ''' stamp KeyInDate or KeyInBy.
    ''' </summary>
    Public Sub UpdateCycle(ByVal v_DT As dsClSetting._aaDORDAVIOCycleSdfDataTable) Implements ISettingService.UpdateCycle
        Dim tadp_aaDORDAVIOCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter()

        tadp_aaDORDAVIOCycleSdf.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tadp_aaDORDAVIOCycleSdf, "", v_DT, Nothing)
        tadp_aaDORDAVIOCycleSdf.Update(v_DT)
    End Sub
    Public Function GetSetting() As dsClSetting._SettingDataTable Implements ISettingService.GetSetting
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT As New dsClSetting._SettingDataTable()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT = tadp_Setting.GetData()
        Return DT
    End Function
    Public Function GetSettingBySettingName(ByVal v_sSettingName As String) As dsClSetting._SettingDataTable Implements ISettingService.GetSettingBySettingName
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT As New dsClSetting._SettingDataTable()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT = tadp_Setting.GetDataBySettingName(v_sSettingName)
        Return DT
    End Function
    Public Function Get_SettingCategoryByType(ByVal v_sType As String) As dsClSetting._SettingCategoryDataTable Implements ISettingService.Get_SettingCategoryByType
        Dim tadp_SettingCategory As New dsClSettingTableAdapters._SettingCategoryTableAdapter()
        Dim DT As New dsClSetting._SettingCategoryDataTable()

        tadp_SettingCategory.Connection = FendarenCommon.GetConnection()
        DT = tadp_SettingCategory.GetDataByType(v_sType)
        Return DT
    End Function
    ''' <summary>
    ''' Returns every setting of one type, such as SECURITY, GLOBAL or AGENCY, as used elsewhere in
    ''' this class.
    ''' </summary>
    Public Function GetSettingByType(ByVal v_sType As String) As dsClSetting._SettingDataTable Implements ISettingService.GetSettingByType
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT As New dsClSetting._SettingDataTable()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT = tadp_Setting.GetDataByType(v_sType)
        Return DT
    End Function

    ''' <summary>
    ''' Returns the SECURITY settings with the EmailPassword value decrypted in the returned table
    ''' only. Nothing is written back, but that row is marked modified in the table the caller
    ''' receives.
    ''' </summary>
    Public Function GetSettingForEmail() As dsClSetting._SettingDataTable Implements ISettingService.GetSettingForEmail
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT As New dsClSetting._SettingDataTable()
        Dim iObj As Integer

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT = tadp_Setting.GetDataByType("SECURITY")

        ' Every row is scanned rather than stopping at the match. All other SECURITY settings are
        ' returned unchanged.
        For iObj = 0 To DT.Rows.Count - 1
            If DT(iObj).S_Name = "EmailPassword" Then
                DT(iObj).S_Value = FendarenCommon.DecryptString(DT(iObj).S_Value, "Fendaren")
            End If
        Next

        Return DT
    End Function
    ''' <summary>
    ''' Returns the options listed for one setting name.
    ''' </summary>
    Public Function GetSettingOption(ByVal v_SettingName As String) As dsClSetting._SettingOptionDataTable Implements ISettingService.GetSettingOption
        Dim tadp_SettingOption As New dsClSettingTableAdapters._SettingOptionTableAdapter
        tadp_SettingOption.Connection = FendarenCommon.GetConnection()

        Dim DT As New dsClSetting._SettingOptionDataTable
        DT = tadp_SettingOption.GetDataBySettingName(v_SettingName)

        Return DT
    End Function
    ''' <summary>
    ''' Saves only S_Value for the settings of one type. The current rows of that type are reloaded,
    ''' and each incoming row's value is copied onto the row with the same S_Name. Incoming names
    ''' outside that type are ignored, and any other column the client changed is dropped. For
    ''' example, incoming rows for one name of this type and one of another type update only the
    ''' first.
    ''' </summary>
    Public Sub UpdateSettingByType(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable) Implements ISettingService.UpdateSettingByType

        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        tadp_Setting.Connection = FendarenCommon.GetConnection()

        Dim P_DT As New dsClSetting._SettingDataTable()
        P_DT = tadp_Setting.GetDataByType(v_s_Type)

        Dim DR As dsClSetting._SettingRow
        Dim iObj As Integer
        For iObj = 0 To DT.Rows.Count - 1

            ' FindByS_Name looks the row up by primary key and returns Nothing when the name is
            ' absent from P_DT.
            DR = P_DT.FindByS_Name(DT(iObj).S_Name)
            If DR IsNot Nothing Then
                DR.S_Value = DT(iObj).S_Value
            End If

        Next

        ' P_DT is the freshly read table, so only the rows matched above are marked modified, and
        ' those are all the audit and the save see.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tadp_Setting, "", P_DT, Nothing)
        tadp_Setting.Update(P_DT)

        ' After SECURITY settings are saved, the server-wide session values are read again so the
        ' new timeout and concurrency rules apply to later calls. The comparison is ordinal, so
        ' only the exact text SECURITY triggers this.
        If v_s_Type.Equals("SECURITY") Then
            ' Reload Session Timeout Period
            Dim dt_Setting_Temp As dsClSetting._SettingDataTable = tadp_Setting.GetDataBySettingName("Security_SessionExpiredPeriod")
            ' A missing Security_SessionExpiredPeriod row sets the timeout to 0. A value that is
            ' present but not numeric makes CInt throw after the settings are already saved. For
            ' example, "30" sets 30.
            If dt_Setting_Temp.Count > 0 Then
                FendarenServer.sessiontTimeoutPeriod = CInt(dt_Setting_Temp(0).S_Value)
            Else
                FendarenServer.sessiontTimeoutPeriod = 0
            End If

            dt_Setting_Temp = tadp_Setting.GetDataBySettingName("Security_ConSession")
            If dt_Setting_Temp.Count > 0 Then
                ' TryParse accepts True or False in any letter case. On failure it leaves False in
                ' the shared flag, which the next line replaces with True. For example, "yes" and
                ' a missing row both allow concurrent sessions. Changing the flag also changes
                ' which store Get_UserSessions reads.
                If Not Boolean.TryParse(dt_Setting_Temp(0).S_Value, FendarenServer.ConcurrentSessionAllowed) Then
                    FendarenServer.ConcurrentSessionAllowed = True
                End If
            Else
                FendarenServer.ConcurrentSessionAllowed = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Saves the whole table as the client sent it, with an audit. Unlike UpdateSettingByType, it
    ''' neither filters by type nor reloads the server's cached security values.
    ''' </summary>
    Public Sub UpdateSetting(ByVal DT As dsClSetting._SettingDataTable) Implements ISettingService.UpdateSetting
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tadp_Setting, "", DT, Nothing)
        tadp_Setting.Update(DT)
    End Sub
    ''' <summary>
    ''' Records the progress of a start-of-day or end-of-day run for one cycle. For SOD, the cycle's
    ''' CurSeq is set one past the sequence number of the sodUpdSOD script. For EOD, CurSeq is set
    ''' to 99 and then an end-of-day flag setting is set to true. The mode text is compared
    ''' upper-cased, so sod and SOD behave the same; any other text leaves CurSeq as read, and the
    ''' unchanged table is still passed to Update.
    ''' </summary>
    Public Sub UpdateSODEOD(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer) Implements ISettingService.UpdateSODEOD
        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT_Set As New dsClSetting._SettingDataTable()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT_Set = tadp_Setting.GetDataByType("GLOBAL")

        Dim objSODEOD As New ClassSODEOD()
        Dim tadp_Seq As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter()
        tadp_Seq.Connection = FendarenCommon.GetConnection()
        Dim DT_Seq As New dsClSetting._aaDORDAVIOCycleSdfDataTable()
        Dim iScriptSeqNo As Integer
        Dim iCurrSeqNo As Integer
        Dim sCurrSeqDesc As String = ""

        ' A False result throws before anything is written. iCurrSeqNo is used as GetSODEODCycle
        ' leaves it; for example, 7 makes an SOD run store 8.
        If Not objSODEOD.GetSODEODCycle("sodUpdSOD", v_iCycle, iCurrSeqNo, sCurrSeqDesc) Then
            Throw New Exception("Unable to get SODEOD SDF: sodUpdSOD Script Sequence No.")
        End If

        ' Item(0) requires the cycle row to exist, so an unknown cycle throws here, after the
        ' sequence lookup has already succeeded.
        DT_Seq = tadp_Seq.GetDataByqCycle(CShort(v_iCycle))
        If UCase(v_strSODEOD) = "SOD" Then
            DT_Seq.Item(0).CurSeq = iCurrSeqNo + 1
        ElseIf UCase(v_strSODEOD) = "EOD" Then
            DT_Seq.Item(0).CurSeq = 99
        End If
        tadp_Seq.Update(DT_Seq)

        If UCase(v_strSODEOD) = "EOD" Then
            ' Cycle 0 sets EODFlag, while every other cycle number sets the single EODFlagDC1;
            ' cycles 1 and 2 both set it, for example. The names are matched against the GLOBAL
            ' settings loaded at the start, and no audit call is made.
            For iObj As Integer = 0 To DT_Set.Rows.Count - 1
                If v_iCycle = 0 Then
                    If DT_Set.Item(iObj).S_Name = "EODFlag" Then
                        DT_Set.Item(iObj).S_Value = "True"
                    End If
                Else
                    If DT_Set.Item(iObj).S_Name = "EODFlagDC1" Then
                        DT_Set.Item(iObj).S_Value = "True"
                    End If
                End If
            Next
            ' The cycle row has already been saved by this point, so a failure here leaves CurSeq
            ' at 99 while the flag keeps its old value.
            tadp_Setting.Update(DT_Set)
        End If

    End Sub

    ''' <summary>
    ''' Pass-throughs that let clients use FendarenCommon's encryption with a key they supply.
    ''' </summary>
    Public Function EncryptString(ByVal v_sString As String, ByVal v_sKey As String) As String Implements ISettingService.EncryptString
        Return FendarenCommon.EncryptString(v_sString, v_sKey)
    End Function
    Public Function DecryptString(ByVal v_sString As String, ByVal v_sKey As String) As String Implements ISettingService.DecryptString
        Return FendarenCommon.DecryptString(v_sString, v_sKey)
    End Function
    ''' <summary>
    ''' Delegates the permission check for one user and item to ClassSecurity.
    ''' </summary>
    Public Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean Implements ISettingService.GetUserItemPermission
        Dim bPermission As Boolean = ClassSecurity.GetUserItemPermission(v_sUserID, v_sItemID)
        Return bPermission
    End Function
    ''' <summary>
    ''' Updates existing AGENCY setting rows for a close run. The close sequence and the close date,
    ''' formatted with g_DefaultDateFormatString, are always set; unless v_sUpType is EOM, the
    ''' withholding tax rate and the sales charge method are set too. Rows missing from the AGENCY
    ''' settings are not created, and the save is not audited. For example, type EOM with sequence
    ''' 12 changes only AgencyCurrCloseSeq, to 12, and AgencyCurrCloseDate.
    ''' </summary>
    Public Sub UpdateAgencyEOMGloablData(ByVal v_dtCloseDate As Date, ByVal v_iSeq As Integer, ByVal v_sUpType As String, ByVal v_dWTHTaxRate As Double, ByVal v_iSalesChrgCalcMethod As Integer) Implements ISettingService.UpdateAgencyEOMGloablData

        Dim tadp_Setting As New dsClSettingTableAdapters._SettingTableAdapter()
        Dim DT_Set As New dsClSetting._SettingDataTable()

        tadp_Setting.Connection = FendarenCommon.GetConnection()
        DT_Set = tadp_Setting.GetDataByType("AGENCY")

        For iObj As Integer = 0 To DT_Set.Rows.Count - 1
            If DT_Set.Item(iObj).S_Name = "AgencyCurrCloseSeq" Then
                DT_Set.Item(iObj).S_Value = CStr(v_iSeq)
            End If

            If DT_Set.Item(iObj).S_Name = "AgencyCurrCloseDate" Then
                DT_Set.Item(iObj).S_Value = v_dtCloseDate.ToString(g_DefaultDateFormatString)
            End If

            If v_sUpType <> "EOM" Then
                If DT_Set.Item(iObj).S_Name = "AgencyWithholdingTax" Then
                    DT_Set.Item(iObj).S_Value = CStr(v_dWTHTaxRate)
                End If

                If DT_Set.Item(iObj).S_Name = "AgencySalesChrgCalcMethod" Then
                    DT_Set.Item(iObj).S_Value = CStr(v_iSalesChrgCalcMethod)
                End If
            End If
        Next


        tadp_Setting.Update(DT_Set)

    End Sub
End Class
End Namespace
