' Defines the WCF contract through which clients read and change user security data, role,
' permission and fund-group assignments, dashboards, password history, authentication and audit
' logs, processing-cycle state and application settings. Most reads return a typed DataTable from
' the dsClSecurity, dsClSetting or dsSDFGeneral datasets, and the matching Update operation
' accepts a table of the same type, so one table type carries a set of rows in both directions.
' Get_UserSessions is the one read that returns a generic list instead of a table. Every operation
' declares ServiceFault as its fault contract, and the interface is marked for exception
' shielding, so service-side failures reach clients as faults rather than as raw exceptions.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports ValmeLor
Imports System.Transactions
Imports Renci.SshNet

Namespace RiskkSvc
	''' <summary>
	''' ServiceContract exposes the interface as a WCF endpoint contract; the Enterprise Library
	''' ExceptionShielding attribute catches unhandled exceptions from the implementation and turns
	''' them into faults through an exception-handling policy, which is the library's default
	''' shielding policy here because no policy name is given.
	''' </summary>
	<ServiceContract()> _
	<ExceptionShielding()> _
	Public Interface ISettingService
		''' <summary>
		''' Get_UserList and Update_User share the same table type, so rows read here can be edited
		''' and passed straight back.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserList() As dsClSecurity._UserDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserByUserID(ByVal v_UserID As String) As dsClSecurity._UserDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_User(ByVal v_DT As dsClSecurity._UserDataTable)
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserSessions() As System.Collections.Generic.List(Of ValmeLor.UserSecurityInfo)
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))>
		Function RemoveUserSession(UserId As String, clientIpAddress As String) As Boolean
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserRoleList() As dsClSecurity._UserRoleDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._UserRoleDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_UserRole(ByVal v_DT As dsClSecurity._UserRoleDataTable)
		''' <summary>
		''' Role permissions can be read from either side: all items for one role here, or all roles
		''' for one item in the next operation, both as the same table type.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_RolePermissionByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_RolePermissionDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_RolePermissionByItemID(ByVal v_sItemID As String) As dsClSecurity._User_RolePermissionDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_User_RolePermission(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable)
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_UserFundGrpByID(ByVal v_sID As String) As dsClSecurity._User_UserFundGrpDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_UserFundGrpByID_FundGrp(ByVal v_sID As String, ByVal v_sFundGrp As String) As dsClSecurity._User_UserFundGrpDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_UserFundGrp() As dsClSecurity._User_UserFundGrpDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_User_UserFundGrp(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable)

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_UserRoleDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_UserRoleByUserID(UserID As String) As dsClSecurity._User_UserRoleDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_User_UserRole(ByVal v_DT As dsClSecurity._User_UserRoleDataTable)

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_DashBoardByID_Type(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As dsClSecurity._User_DashBoardDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_DashBoardByID_Item(ByVal v_sUID As String, ByVal v_sItemID As String) As dsClSecurity._User_DashBoardDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_User_DashBoard(ByVal v_DT As dsClSecurity._User_DashBoardDataTable)


		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserPermission() As dsClSecurity._UserPermissionDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
		''' <summary>
		''' Returns the same table type as Get_UserPasswordHstByUserID, so a caller can switch
		''' between the two reads without changing how it handles rows.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_UserPasswordHst(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable)

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_UserRestrictedPassword() As dsClSecurity._UserRestrictedPasswordDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetRSTPasswordByName(ByVal Pass As String) As dsClSecurity._UserRestrictedPasswordDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_UserRestrictedPassword(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable)

		' Log User Authentification Set nd Failure
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub Update_UserAuthenticationLog(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable)

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal v_sUser As String, ByVal v_sEventType As String) As dsClSecurity._UserAuthenticationLogDataTable

		''' <summary>
		''' Date parameters map to DateTime, so any time part the caller sets is sent with the range
		''' bounds.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_User_AUthenticationLogByDateRange(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable

		''' <summary>
		''' The four audit-log reads filter by date range alone, then add a user, a user and a
		''' table, or a table alone.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetaaDORDAVIOAuditLogByDateRange(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetaaDORDAVIOAuditLogByDateRangeUser(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetaaDORDAVIOAuditLogByDateRangeUserTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetaaDORDAVIOAuditLogByDateRangeTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable

		''' <summary>
		''' Adds one exception entry from three strings; GetSODEODExcpByDateType reads entries back
		''' by type and log date.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub AddSODEODExcp(ByVal v_sSeqNo As String, ByVal v_sExcpType As String, ByVal v_sException As String)
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSODEODExcpByDateType(ByVal v_sType As String, ByVal v_sLogDate As Date) As dsClSecurity.BoAAASEODExcpLogDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetCycleDetails(v_iCycle As Integer) As dsClSetting._aaDORDAVIOCycleSdfDataTable
		''' <summary>
		''' Writes cycle fields as separate arguments, covering the business date, the two previous
		''' business dates, the sequence text, the current sequence number and the EOD lock flag,
		''' instead of taking a table like UpdateCycle.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub UpdateCycleSequence(v_iCycle As Integer, v_sDesc As String, v_dtBizDate As Date, v_dtLstBizDate As Date, v_dtLstLstBizDate As Date, v_sSeq As String, v_iCurrSeq As Integer, v_bEODLock As Boolean)

		''' <summary>
		''' GetCycle and UpdateCycle form a whole-table round trip for cycle rows, while
		''' GetCycleDetails reads only the rows for one cycle number.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetCycle() As dsClSetting._aaDORDAVIOCycleSdfDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub UpdateCycle(v_DT As dsClSetting._aaDORDAVIOCycleSdfDataTable)


		''' <summary>
		''' Settings can be read in full, by setting name, by type, or as the email subset, all as
		''' the same _SettingDataTable type.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSetting() As dsClSetting._SettingDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSettingBySettingName(ByVal v_sSettingName As String) As dsClSetting._SettingDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function Get_SettingCategoryByType(ByVal v_sType As String) As dsClSetting._SettingCategoryDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSettingByType(ByVal v_sType As String) As dsClSetting._SettingDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSettingForEmail() As dsClSetting._SettingDataTable

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetSettingOption(ByVal v_SettingName As String) As dsClSetting._SettingOptionDataTable

		''' <summary>
		''' Takes a type as well as the table, unlike UpdateSetting, which takes the table alone.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub UpdateSettingByType(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable)

		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub UpdateSetting(ByVal DT As dsClSetting._SettingDataTable)

		''' <summary>
		''' Passes the start/end-of-day value as a string together with the cycle number it applies
		''' to.
		''' </summary>
		<OperationContract()>
		<FaultContract(GetType(ServiceFault))>
		Sub UpdateSODEOD(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)

		''' <summary>
		''' The caller passes the key on every call, so the key is never part of the contract's
		''' state; DecryptString has the same string-and-key shape.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function EncryptString(v_sString As String, v_sKey As String) As String
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function DecryptString(v_sString As String, v_sKey As String) As String
		''' <summary>
		''' Answers a single user-and-item permission check with a Boolean instead of returning
		''' permission rows.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean
		''' <summary>
		''' Sends end-of-month values as plain arguments: a close date, a sequence number, an update
		''' type, a withholding tax rate as Double and a sales-charge calculation method as Integer.
		''' </summary>
		<OperationContract()> _
		<FaultContract(GetType(ServiceFault))> _
		Sub UpdateAgencyEOMGloablData(ByVal v_dtCloseDate As Date, ByVal v_iSeq As Integer, ByVal v_sUpType As String, ByVal v_dWTHTaxRate As Double, ByVal v_iSalesChrgCalcMethod As Integer)

	End Interface

End Namespace
