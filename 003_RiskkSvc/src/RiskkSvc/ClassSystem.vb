' Writes event log rows, user notifications and roll pending list changes to the database through
' typed dataset table adapters, each given a connection from RiskkCommon.GetConnection first. The
' logging and notification methods fill a new data table with added rows and send them with one
' Update call, which inserts them. DBEventLog, the notification methods and
' AddBoDORDAVIORollPendingList read the caller's name from the current WCF ServiceSecurityContext,
' so they must run inside a service operation that has one. WriteExceptionLogToLocalDB does not
' read it and swallows its own failures, so it can log from any path. The delete method picks one
' of several adapter queries depending on which filters are blank.
Option Explicit On
Option Strict On

Imports System.ServiceModel
Imports System.Text
Imports System.Transactions
Imports System.Data.Odbc
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports ValmeLor.RiskkGeneral

Namespace RiskkSvc
Public Class ClassSystem
    Public Sub DBEventLog(v_sEventType As String, v_sEventPC As String, v_sEventDesc As String, v_sMethod As String, v_sEventNum As String, v_sSource As String)

        Dim dt As New dsSDFGeneral.aaDORDAVIOEventLogDataTable
        Dim ta As New dsSDFGeneralTableAdapters.aaDORDAVIOEventLogTableAdapter

        ta.Connection = RiskkCommon.GetConnection

        Dim drEventLog As dsSDFGeneral.aaDORDAVIOEventLogRow
        drEventLog = dt.NewaaDORDAVIOEventLogRow

        ' The event id comes from RiskkRunNo, called with the global company id and "EVT".
        drEventLog.qEventId = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "EVT")
        drEventLog.qEventType = v_sEventType
        drEventLog.EventComputer = v_sEventPC
        drEventLog.EventDateTime = RiskkUtility.G_dtSysNow
        ' The event number goes into the description text, not the EventNum column. For example,
        ' number "52" and description "Timeout" give "ErrorMessage: 52 - Timeout".
        drEventLog.EventDesc = "ErrorMessage: " & v_sEventNum & " - " & v_sEventDesc
        drEventLog.EventMethod = v_sMethod      'function name
        drEventLog.EventNum = "0"
        drEventLog.EventSource = v_sSource
        ' ServiceSecurityContext.Current is Nothing outside a secured WCF call, and then this line
        ' throws.
        drEventLog.EventUserID = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
        dt.Rows.Add(drEventLog)
        ' Update inserts the single added row. Any database error goes to the caller, because this
        ' method has no handler.
        ta.Update(dt)
    End Sub


    ''' <summary>
    ''' Turns an exception into a text report and stores it as an APPERR event row with computer
    ''' "Server". The whole body is inside Try, so a failure while logging is dropped and never
    ''' reaches the caller.
    ''' </summary>
    Public Shared Sub WriteExceptionLogToLocalDB(ByVal ex As System.Exception, ByVal functionName As String)

        Try
            Dim errMsg As New StringBuilder
            If Not ex.GetType Is Nothing Then errMsg.AppendLine(String.Concat("ExceptionType: ", ex.GetType.Name))
            errMsg.AppendLine(String.Concat("ExceptionMessage: ", ex.Message))
            If Not ex.StackTrace Is Nothing Then errMsg.AppendLine(String.Concat("StackTrace: ", ex.StackTrace))

            ' Handle InnerException seperately to prevent nesting of errors
            If Not ex.InnerException Is Nothing Then
                ' Only the first inner exception is written. Exceptions nested deeper than that
                ' are not walked.
                Dim exInner As System.Exception = ex.InnerException
                errMsg.AppendLine()
                errMsg.AppendLine("---------------------------------------------------------------------------------------------------")
                errMsg.AppendLine("InnerException: ")
                errMsg.AppendLine("Exception Type : " & exInner.GetType.Name)
                errMsg.AppendLine("Source : " & exInner.Source)
                errMsg.AppendLine("Message : " & exInner.Message)
                errMsg.AppendLine()
                errMsg.AppendLine("Stack Trace : ")
                errMsg.AppendLine(exInner.StackTrace)
            End If

            ' This tests only the outer exception. A SqlException that is wrapped as an inner
            ' exception gets no SQL detail block.
            AppendSqlExceptionDetails(errMsg, ex)

            Dim dt As New dsSDFGeneral.aaDORDAVIOEventLogDataTable
            Dim ta As New dsSDFGeneralTableAdapters.aaDORDAVIOEventLogTableAdapter
            ta.Connection = RiskkCommon.GetConnection

            Dim drEventLog As dsSDFGeneral.aaDORDAVIOEventLogRow
            drEventLog = dt.NewaaDORDAVIOEventLogRow()
            drEventLog.qEventId = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "EVT")
            drEventLog.qEventType = "APPERR"
            drEventLog.EventComputer = "Server"
            drEventLog.EventDateTime = RiskkUtility.G_dtSysNow
            drEventLog.EventDesc = errMsg.ToString
            drEventLog.EventMethod = functionName
            drEventLog.EventNum = "0"
            ' Source and user id stay blank. This lets the method run without a service security
            ' context.
            drEventLog.EventSource = ""
            drEventLog.EventUserID = ""
            dt.Rows.Add(drEventLog)
            ta.Update(dt)
        Catch oEx As Exception
            ' Ignore exceptions at this point
        End Try
    End Sub


    ''' <summary>
    ''' Appends the error code, line, procedure, number, server and source of a SqlException, with
    ''' blank lines around them. Any other exception type leaves the buffer unchanged.
    ''' </summary>
    Private Shared Sub AppendSqlExceptionDetails(ByVal buffer As System.Text.StringBuilder, ByVal ex As System.Exception)
        If TypeOf ex Is System.Data.SqlClient.SqlException Then
            Dim exSql As SqlException = CType(ex, SqlException)
            buffer.AppendLine()
            buffer.AppendLine("SQL Exception Detail :")
            buffer.AppendLine(String.Format("Error Code : {0}", exSql.ErrorCode))
            buffer.AppendLine(String.Format("Line number : {0}", exSql.LineNumber))
            buffer.AppendLine(String.Format("Procedure : {0}", exSql.Procedure))
            buffer.AppendLine(String.Format("Number : {0}", exSql.Number))
            buffer.AppendLine(String.Format("Server : {0}", exSql.Server))
            buffer.AppendLine(String.Format("Source : {0}", exSql.Source))
            buffer.AppendLine()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the users tied to a function name and builds one notification row per user, all
    ''' with the same title and message. The whole batch is inserted by a single Update call.
    ''' </summary>
    Public Shared Sub GenerateNotificationGroupByFunction(ByVal v_sFunctionName As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
        Dim ta_aaDORDAVIONotification_UserList As New dsSDFSystemTableAdapters.aaDORDAVIONotification_UserListTableAdapter
        ta_aaDORDAVIONotification_UserList.Connection = RiskkCommon.GetConnection
        Dim dt_aaDORDAVIONotification_UserList As New dsSDFSystem.aaDORDAVIONotification_UserListDataTable
        dt_aaDORDAVIONotification_UserList = ta_aaDORDAVIONotification_UserList.GetDataByFunction(v_sFunctionName)

        Dim ta_aaDORDAVIONotification As New dsSDFSystemTableAdapters.aaDORDAVIONotificationTableAdapter
        ta_aaDORDAVIONotification.Connection = RiskkCommon.GetConnection
        Dim dt_aaDORDAVIONotification As New dsSDFSystem.aaDORDAVIONotificationDataTable
        Dim dr_aaDORDAVIONotification As dsSDFSystem.aaDORDAVIONotificationRow

        ' When no user is tied to the function, nothing is written and no error is raised.
        If dt_aaDORDAVIONotification_UserList.Rows.Count > 0 Then
            For cnt2 = 0 To dt_aaDORDAVIONotification_UserList.Rows.Count - 1
                dr_aaDORDAVIONotification = dt_aaDORDAVIONotification.NewaaDORDAVIONotificationRow
                dr_aaDORDAVIONotification.U_ID = dt_aaDORDAVIONotification_UserList(cnt2).U_ID
                dr_aaDORDAVIONotification.Title = v_sTitle
                dr_aaDORDAVIONotification.Message = v_sMessage
                dr_aaDORDAVIONotification.KeyInDate = RiskkUtility.G_dtSysNow
                ' Every row records the same caller identity as the person who keyed it in.
                dr_aaDORDAVIONotification.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                dt_aaDORDAVIONotification.Rows.Add(dr_aaDORDAVIONotification)
            Next

            ta_aaDORDAVIONotification.Update(dt_aaDORDAVIONotification)
        End If
    End Sub

    ''' <summary>
    ''' Inserts one notification for the given user id, stamped with the system time and the
    ''' caller's identity.
    ''' </summary>
    Public Shared Sub GenerateNotification(ByVal v_sUser As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
        Dim ta_aaDORDAVIONotification As New dsSDFSystemTableAdapters.aaDORDAVIONotificationTableAdapter
        ta_aaDORDAVIONotification.Connection = RiskkCommon.GetConnection
        Dim dt_aaDORDAVIONotification As New dsSDFSystem.aaDORDAVIONotificationDataTable
        Dim dr_aaDORDAVIONotification As dsSDFSystem.aaDORDAVIONotificationRow

        dr_aaDORDAVIONotification = dt_aaDORDAVIONotification.NewaaDORDAVIONotificationRow
        dr_aaDORDAVIONotification.U_ID = v_sUser
        dr_aaDORDAVIONotification.Title = v_sTitle
        dr_aaDORDAVIONotification.Message = v_sMessage
        dr_aaDORDAVIONotification.KeyInDate = RiskkUtility.G_dtSysNow
        dr_aaDORDAVIONotification.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
        dt_aaDORDAVIONotification.Rows.Add(dr_aaDORDAVIONotification)

        ta_aaDORDAVIONotification.Update(dt_aaDORDAVIONotification)
    End Sub

    Public Shared Sub AddBoDORDAVIORollPendingList(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dRollStartDate As Date, ByVal v_sTriggerFrom As String, Optional ByVal v_sUserDefinetType As String = "")
        Dim ta As New dsSDFSystemTableAdapters.sp_BoDORDAVIORollPendingListTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' The date and the False flag are wrapped as Nullable values for the adapter's parameters.
        ' The company id and caller identity are added here, so callers do not supply them.
        ta.AddBoDORDAVIORollPendingList(v_sFundCode, v_sStockCode, New Nullable(Of Date)(v_dRollStartDate), v_sTriggerFrom, v_sUserDefinetType, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, New Nullable(Of Boolean)(False), MdlGlobalVariable.g_CompanyID)
    End Sub

    ''' <summary>
    ''' Deletes pending roll entries for a roll index and start date, with the fund and stock
    ''' filters each either specific or all. When v_bFundGrp is set, the fund code is treated as a
    ''' fund group and is scoped by the global company id.
    ''' </summary>
    Public Shared Sub DeleteBoDORDAVIORollPendingListByKeyStartDate(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_bFundGrp As Boolean)
        Dim ta As New dsSDFSystemTableAdapters.BoDORDAVIORollPendingListTableAdapter
        ta.Connection = RiskkCommon.GetConnection

        ' An empty code and an explicit "%%" are handled the same way, meaning all values for that
        ' key.
        If v_sFundCode = "" Then v_sFundCode = "%%"
        If v_sStockCode = "" Then v_sStockCode = "%%"
        ' Example: fund "", stock "ABC" and no group give fund "%%", so
        ' DeleteByAllFund1StockRollStartDate runs with the stock filter only.
        If Not v_bFundGrp Then
            If v_sFundCode = "%%" Then
                If v_sStockCode = "%%" Then
                    ta.DeleteByAllFundAllStockRollStartDate(v_iRollIndex, v_dtRollStartDate)
                Else
                    ta.DeleteByAllFund1StockRollStartDate(v_iRollIndex, v_sStockCode, v_dtRollStartDate)
                End If
            Else
                If v_sStockCode = "%%" Then
                    ta.DeleteBy1FundAllStockRollStartDate(v_iRollIndex, v_sFundCode, v_dtRollStartDate)
                Else
                    ta.DeleteByKeyRollStartDate(v_iRollIndex, v_sFundCode, v_sStockCode, v_dtRollStartDate)
                End If
            End If
        Else
            ' In group mode, a blank group code is still passed on to the group queries as "%%";
            ' only the stock code chooses between the two queries.
            If v_sStockCode = "%%" Then
                ta.DeleteBy1FundGrpAllStockRollStartDate(MdlGlobalVariable.g_CompanyID, v_sFundCode, v_iRollIndex, v_dtRollStartDate)
            Else
                ta.DeleteBy1FundGrp1StockRollStartDate(MdlGlobalVariable.g_CompanyID, v_sFundCode, v_iRollIndex, v_dtRollStartDate, v_sStockCode)
            End If
        End If
    End Sub

End Class
End Namespace
