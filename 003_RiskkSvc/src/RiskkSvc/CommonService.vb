' Exposes the service contract's operations as thin wrappers over shared helpers. The operations
' cover ad hoc SQL, stored procedures, audit and process logging, audit-log lookups, and file
' imports and exports that ClassIntegration, ClassSODEOD and ClassGenRoll carry out. The class has
' no fields, so calls share no state, and the methods that touch the database here get a
' connection from FendarenCommon.GetConnection. Errors are handled differently per method.
' RunAction returns the message through r_ErrMsg, and the Xenos imports write exceptions to the
' audit log and swallow them. The rest let exceptions reach the caller or report through their own
' message argument.
Imports ValmeLor

Namespace RiskkSvc
Public Class CommonService
    Implements ICommonService

    ''' <summary>
    ''' Run a Select SQL and return a data set
    ''' </summary>
    ''' <param name="SQL">SQL Select Statement</param>
    ''' <returns>Data Set</returns>
    ''' <remarks></remarks>
    Public Function RunQuery(ByVal SQL As String) As DataSet Implements ICommonService.RunQuery
        ' The statement is passed on as given, and FendarenUtility.RunQuery builds and returns the
        ' data set.
        Return FendarenUtility.RunQuery(SQL)
    End Function
    ''' <summary>
    ''' Any exception from auditing, opening or executing is caught, and only its message comes back
    ''' in r_ErrMsg, so callers must test that argument. On success r_ErrMsg keeps whatever value
    ''' the caller passed in.
    ''' </summary>
    Public Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String) Implements ICommonService.RunAction
        Try
            ' The audit entry is written before the statement runs, so a statement that then fails
            ' still leaves an audit entry.
            ClassAudit.AuditLog(SQL)
            Using Conn As SqlClient.SqlConnection = FendarenCommon.GetConnection()
            Dim cmd As SqlClient.SqlCommand = Conn.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = SQL
            ' ExecuteNonQuery needs an open connection, unlike the adapter fill in ExecuteSP. The
            ' Using block closes it even when execution throws.
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            End Using
        Catch ex As Exception
            r_ErrMsg = ex.Message
        End Try
    End Sub
    Public Function GetString(ByVal connect As String) As String Implements ICommonService.GetString
        ' Returns the encrypted form of the given connection string from
        ' FendarenCommon.EncryptConnectionString and stores nothing.
        Return FendarenCommon.EncryptConnectionString(connect)
    End Function

    ''' <summary>
    ''' Any CMD given by the parameters will need to be provided 
    ''' </summary>
    ''' <param name="strSPName"></param>
    ''' <param name="sqlCMD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD() As String) As DataSet Implements ICommonService.ExecuteSP

        Dim cmd As New SqlClient.SqlCommand(strSPName)
        ' Each entry must be "name|type|value". For example, "@FundCode|VarChar|F1" adds @FundCode
        ' as VarChar with value "F1". The type name is matched to SqlDbType ignoring case, so
        ' "varchar" also works. An unknown type name makes Enum.Parse throw, and an entry with
        ' fewer than three parts throws on the index.
        For Each strCMD As String In sqlCMD
            Dim splitCMD() As String = Split(strCMD, "|")
            ' The value is always supplied as a string, so the provider converts it to the
            ' declared type when the command runs. For example, "Int" with "12" sends the number
            ' 12.
            cmd.Parameters.Add(splitCMD(0), CType([Enum].Parse(GetType(SqlDbType), splitCMD(1), True), SqlDbType)).Value = splitCMD(2)
        Next

        Dim ds As New DataSet()
        Dim conn As SqlClient.SqlConnection = FendarenCommon.GetConnection
        cmd.Connection = conn
        cmd.CommandType = CommandType.StoredProcedure
        Dim sda As New SqlClient.SqlDataAdapter(cmd)
        ' Fill opens the closed connection itself and closes it afterwards, so no Open call is
        ' needed before it.
        sda.Fill(ds)

        conn.Close()

        Return ds
    End Function

    ''' <summary>
    ''' For Audit Log
    ''' </summary>
    ''' <param name="v_sActionType"></param>
    ''' <param name="v_sQuery"></param>
    ''' <param name="v_sValue"></param>
    ''' <param name="v_sTableName"></param>
    Public Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String) Implements ICommonService.AuditLogManual

        ClassAudit.AuditLog_Manual(v_sActionType, v_sQuery, v_sValue, v_sTableName)
    End Sub

    Public Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ICommonService.GetAuditLogLastBloombergImport

        Dim dsSDFGeneral1 As dsSDFGeneral.aaDORDAVIOAuditLogDataTable
        Dim taaudit As Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter = New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
        taaudit.Connection = FendarenCommon.GetConnection
        ' BND, CSH and EQT use the adapter's LastBloombergImport queries, and BPAM, NAV, INJWTD
        ' and EFM use its LastBloombergExport queries, all filtered from v_dtStartDate. Any other
        ' code leaves the table unassigned, so the method returns Nothing.
        Select Case v_sProductType
            Case "BND"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergImportBND(v_dtStartDate)
            Case "CSH"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergImportCSH(v_dtStartDate)
            Case "EQT"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergImportEQT(v_dtStartDate)
            Case "BPAM"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergExportBPAM(v_dtStartDate)
            Case "NAV"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergExportNAV(v_dtStartDate)
            Case "INJWTD"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergExportINJWTD(v_dtStartDate)
            Case "EFM"
                dsSDFGeneral1 = taaudit.GetDataByLastBloombergExportEFM(v_dtStartDate)
        End Select

        Return dsSDFGeneral1
    End Function
    Public Function GetAuditLogLastAladdinExportPOS(ByVal v_dtStartDate As DateTime) As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ICommonService.GetAuditLogLastAladdinExportPOS

        Dim ds As New dsSDFGeneral.aaDORDAVIOAuditLogDataTable
        Dim ta As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The empty table created above is replaced by the query result, so the caller gets only
        ' the rows from v_dtStartDate's query.
        ds = ta.GetDataByLastAladdinExportPOS(v_dtStartDate)
        Return ds
    End Function

    Public Sub AddProcessLog(ByVal v_sSource As String, ByVal v_iType As Integer, ByVal v_sDescription As String, ByVal v_sProcessID As String) Implements ICommonService.AddProcessLog
        ClassAudit.AddProcessLog(v_sSource, v_iType, v_sDescription, v_sProcessID)
    End Sub
    ''' <summary>
    ''' These generate and import methods only forward to ClassIntegration, so success comes back as
    ''' its Boolean and failure text through r_sErrMsg.
    ''' </summary>
    Public Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean Implements ICommonService.GenerateBPAM_IncFile
        Return ClassIntegration.GenerateBPAM_Inc(r_sErrMsg)
    End Function

    Public Function GenerateNAV_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean Implements ICommonService.GenerateNAV_IncFile
        Return ClassIntegration.GenerateNAV_Inc(v_dtBizDate, r_sErrMsg)
    End Function
    Public Function GenerateINJWTD_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean Implements ICommonService.GenerateINJWTD_IncFile
        Return ClassIntegration.GenerateINJWTD_Inc(v_dtBizDate, r_sErrMsg)
    End Function
    Public Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean Implements ICommonService.ImportTranXML
        Return ClassIntegration.ImportTranXML(v_sProductType, v_dtBizDate, r_sErrMsg)
    End Function

    Public Function GenerateConsolidatedEFMFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean Implements ICommonService.GenerateConsolidatedEFMFile
        Return ClassIntegration.GenerateConsolidatedEFMFile(v_dtBizDate, r_sErrMsg)
    End Function


#Region "Bloomberg AIM"
    ''' <summary>
    ''' Returns the rows that GetDataByUploadDate gives for v_dtBizDate. The empty table created
    ''' first is discarded.
    ''' </summary>
    Public Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As DsProGenFo.FoIntBloombergAIMTrnDataTable Implements ICommonService.GetFoIntBloombergAIMTrnByDate
        Dim ds As New DsProGenFo.FoIntBloombergAIMTrnDataTable
        Dim ta As New DsProGenFoTableAdapters.FoIntBloombergAIMTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ds = ta.GetDataByUploadDate(v_dtBizDate)
        Return ds
    End Function

#End Region

    Public Function ProcessBloombergAIMUploadFile(ByVal v_sFileName As String, ByRef r_sMsg As String) As Boolean Implements ICommonService.ProcessBloombergAIMUploadFile

        ' The setting and the file name are joined with nothing between them, so the
        ' BloombergAIMPath_TradeFeed setting must already end with a path separator. The bare file
        ' name is passed separately as well.
        Return ClassIntegration.ImportBloombergTrades(FendarenUtility.GetSetting(g_CompanyID, "BloombergAIMPath_TradeFeed") & v_sFileName, v_sFileName, r_sMsg)

    End Function

    Public Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean) Implements ICommonService.ImportXenosStatic
        Dim emailHdr As Object, emailBody As Object, processID As Object
        Try
            Dim tAuditMsg As String = ""

            ' Clean the Audit Table with XENOS_STATIC
            Dim taaudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
            taaudit.Connection = FendarenCommon.GetConnection
            taaudit.DeleteXENOSRelatedByTableName("XENOS_STATIC")

            ' Import Files 
            ClassIntegration.ImportSecuritiesStaticFile()

            ' Import Securities 
            ClassSODEOD.ImportTmpBPAMERS(tAuditMsg, emailBody)   ' insert bpamers
            ' tAuditMsg is checked after each import call. Text without "Uploaded" is logged as an
            ' EXC entry under XENOS_STATIC, and processing still continues to the next step.
            If Not tAuditMsg.Contains("Uploaded") Then
                ClassAudit.AuditLog_Manual("EXC", "XENOS Import", processID & " - " & tAuditMsg, "XENOS_STATIC")
            End If

            ClassSODEOD.ImportTmpBPAMERP(tAuditMsg, emailBody)   ' insert bpamerp
            If Not tAuditMsg.Contains("Uploaded") Then
                ClassAudit.AuditLog_Manual("EXC", "XENOS Import", processID & " - " & tAuditMsg, "XENOS_STATIC")
            End If

            ' Update BPAMERS and BPAMERP
            ClassSODEOD.UpdFrmTmpSecSdf(tAuditMsg, emailHdr)    ' bpamers
            ' Both update calls run only after both temporary imports, so they work on what those
            ' imports loaded.
            ClassSODEOD.UpdFrmBPAMERS(tAuditMsg, emailHdr)  ' bpamerp


        Catch ex As Exception
            ' An exception skips the remaining steps and is recorded in the audit log under
            ' XENOS_STATIC instead of being rethrown, so the service caller sees the call complete
            ' normally.
            ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", processID & " - " & ex.Message, "XENOS_STATIC")

        End Try
    End Sub

    ''' <summary>
    ''' Cycle 1 and cycle 2 run the same steps. They differ only in the audit table name they clean
    ''' and log under, and in passing 0 or 1 to both LoopXenosDirToImport and DORDAVIOTrnProcess.
    ''' </summary>
    Public Sub ImportXenosCycle1() Implements ICommonService.ImportXenosCycle1
        Dim commitCycle As Object, todaysDate As Object, nextTrnSeq As Object, emailBody As Object
        Try
            Dim tAuditMsg As String = ""

            ' Clean the Audit Table with XENOS_CYCLE_1
            Dim taaudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
            taaudit.Connection = FendarenCommon.GetConnection
            taaudit.DeleteXENOSRelatedByTableName("XENOS_CYCLE_1")

            ' import Xenos file 
            ClassIntegration.LoopXenosDirToImport(0)

            ' XENOS Cycle 1 Process
            Dim cDordavioCycleNo As Integer = 0
            ' Cycle number 0 matches the directory index passed to LoopXenosDirToImport above. The
            ' transaction process runs only after the files are imported, and the TrnDef update
            ' and pending-list roll follow in that order.
            ClassSODEOD.DORDAVIOTrnProcess(cDordavioCycleNo, todaysDate, nextTrnSeq, commitCycle, tAuditMsg)


            ' Update TrnDef
            ClassGenRoll.UpdateTrnDefLCDNCDMatDate()

            ' Roll the pending list
            tAuditMsg = ""
            ' tAuditMsg is cleared first so the roll does not start from the text left by the
            ' cycle process. "%%" is passed for both filters.
            ClassGenRoll.RollPendingList(tAuditMsg, "%%", "%%")
        Catch ex As Exception
            ' As in the static import, an exception stops the remaining steps and is written to
            ' the audit log under this cycle's name without being rethrown.
            ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", emailBody & " - " & ex.Message, "XENOS_CYCLE_1")
        End Try
    End Sub

    Public Sub ImportXenosCycle2() Implements ICommonService.ImportXenosCycle2
        Dim commitCycle As Object, todaysDate As Object, nextTrnSeq As Object, emailBody As Object
        Try
            Dim tAuditMsg As String = ""

            ' Clean the Audit Table with XENOS_CYCLE_2
            Dim taaudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
            taaudit.Connection = FendarenCommon.GetConnection
            taaudit.DeleteXENOSRelatedByTableName("XENOS_CYCLE_2")

            ' import Xenos file 
            ClassIntegration.LoopXenosDirToImport(1)

            ' XENOS Cycle 2 Process
            Dim cDordavioCycleNo As Integer = 1
            ' Cycle number 1 pairs with directory index 1 above. Keeping these two equal is what
            ' separates this run from cycle 1.
            ClassSODEOD.DORDAVIOTrnProcess(cDordavioCycleNo, todaysDate, nextTrnSeq, commitCycle, tAuditMsg)

            ' Update TrnDef
            ClassGenRoll.UpdateTrnDefLCDNCDMatDate()

            ' Roll the pending list
            tAuditMsg = ""
            ClassGenRoll.RollPendingList(tAuditMsg, "%%", "%%")

        Catch ex As Exception
            ClassAudit.AuditLog_Manual("EXC", "OnePortfolioFunction Exception", emailBody & " - " & ex.Message, "XENOS_CYCLE_2")
        End Try
    End Sub

    Public Function GenerateAladdinDailyPositionFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean Implements ICommonService.GenerateAladdinDailyPositionFile
        Return ClassIntegration.GenerateAladdinDailyPositionFile(v_dtBizDate, r_sErrMsg)
    End Function



End Class
End Namespace
