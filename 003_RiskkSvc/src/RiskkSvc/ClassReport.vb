' Runs report queries against SQL Server and stores report-wizard metadata: report tree groups,
' templates, report types, procedure settings and report-to-procedure dependencies. GetParamList
' asks sp_Help for a stored procedure's parameters, and GetReportData and GetDynamicReportData
' fill those parameters by position, so a procedure's declared parameter order is part of the
' contract. Typed table adapters do most writes as read-modify-Update upserts keyed by name, while
' Multipurpose builds INSERT, UPDATE or DELETE text per row and runs it through the dynamic SQL
' adapter. GenerateReportAutomationData exports a stored query to a CSV or TXT file and passes it
' to FtpUploadFile. Every method takes a fresh connection from RiskkCommon.GetConnection, and the
' class keeps no state between calls.
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Mail

Namespace RiskkSvc
Public Class ClassReport

    ''' <summary>
    ''' Win32 import that returns the ID of the thread that created window hWnd and writes the
    ''' owning process ID into lpdwProcessId. Because SetLastError is True, a caller can read
    ''' Marshal.GetLastWin32Error after a zero result.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowThreadProcessId", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
    Public Shared Function GetWindowThreadProcessId(ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    End Function

    ''' <summary>
    ''' remember to add the script if we need in the future, the Parameters must be declared in exactly the same order as they appear  in the stored procedure.
    ''' </summary>
    ''' <param name="v_sStoreProcName"></param>
    ''' <param name="v_sReportName"></param>
    ''' <param name="ov_DT"></param>
    ''' <param name="ov_ObjParam"></param>
    ''' <param name="ov_sSQLParam"></param>
    ''' <returns></returns>
    ''' <remarks></remarks> 
    Public Overloads Function GetReportData(ByVal v_sStoreProcName As String, ByVal v_sReportName As String,
                                            ByRef Optional ov_DT As DataTable = Nothing,
                                            Optional ByVal ov_ObjParam() As String = Nothing,
                                            Optional ByVal ov_sSQLParam() As SqlParameter = Nothing) As String

        ' All result sets of the procedure go into this DataSet. Either the first table or the XML
        ' of the whole set is handed back, depending on whether ov_DT was supplied.
        Dim dsData As New DataSet
        Dim daData As New SqlDataAdapter

        Dim sqlCmd As New SqlCommand
        Dim s_XmlData As String = ""

        With sqlCmd
            .CommandText = v_sStoreProcName
            .CommandType = CommandType.StoredProcedure
            .Connection = RiskkCommon.GetConnection()

            ' When ov_ObjParam is given, any ov_sSQLParam passed in is replaced by the parameters
            ' that sp_Help reports. Values are then matched by index, so ov_ObjParam(i) must
            ' belong to the i-th declared parameter, and the array must have at least as many
            ' entries.
            If Not ov_ObjParam Is Nothing Then
                ov_sSQLParam = GetParamList(v_sStoreProcName)
                For iCount As Integer = 0 To ov_sSQLParam.Length - 1
                    ' The SqlDbType seen here comes from the DbType that GetParamList set. For
                    ' example, sp_Help type "money" becomes DbType.Decimal, which reads back as
                    ' SqlDbType.Decimal, so the value is converted with CDec. Type "datetime"
                    ' becomes DbType.Date and lands in the date branch.
                    Select Case ov_sSQLParam(iCount).SqlDbType
                        Case SqlDbType.DateTime, SqlDbType.Date
                            If Not IsNothing(ov_ObjParam(iCount)) Then
                                ' Dates are sent as text in day, abbreviated-month,
                                ' four-digit-year form, and SQL Server converts that text to the
                                ' parameter type. CDate parses the input string under the current
                                ' culture first.
                                ov_sSQLParam(iCount).SqlValue = Format(CDate(ov_ObjParam(iCount)), "dd-MMM-yyyy")
                            Else
                                ov_sSQLParam(iCount).SqlValue = Nothing
                            End If
                        ' Float and Money values are also converted with CDec, and a string that
                        ' is not numeric raises InvalidCastException here.
                        Case SqlDbType.Decimal, SqlDbType.Float, SqlDbType.Money
                            ov_sSQLParam(iCount).SqlValue = CDec(ov_ObjParam(iCount))
                        Case SqlDbType.Bit
                            ov_sSQLParam(iCount).SqlValue = CBool(ov_ObjParam(iCount))
                        ' Any other type, including strings, integers and parameters whose type
                        ' GetParamList left unmapped, gets the raw string as its value.
                        Case Else
                            ov_sSQLParam(iCount).SqlValue = ov_ObjParam(iCount)
                    End Select
                Next
            End If
            ' When ov_ObjParam is Nothing, the caller's own parameter array is used unchanged.
            ' GetDynamicReportData relies on this path.
            If Not ov_sSQLParam Is Nothing Then .Parameters.AddRange(ov_sSQLParam)
        End With
        ' SqlDataAdapter.Fill opens a closed connection and closes it again afterwards, so the
        ' connection is never opened explicitly here.
        daData.SelectCommand = sqlCmd
        daData.Fill(dsData)
        ' ov_DT acts as a mode switch. If a table is passed, the first result set is returned
        ' through the ByRef argument and the function returns an empty string; if it is Nothing,
        ' the XML of all result sets is returned. When the procedure returns no result set, ov_DT
        ' is left untouched.
        If Not IsNothing(ov_DT) Then
            ' The ByRef reference is replaced with the filled table rather than loading rows into
            ' the caller's instance. Settings made on the passed table beforehand, such as
            ' TableName, do not carry over.
            If dsData.Tables.Count > 0 Then ov_DT = dsData.Tables(0)
        Else
            s_XmlData = dsData.GetXml
        End If
        Return s_XmlData
    End Function

    ''' <summary>
    ''' Builds one untyped-value SqlParameter for each parameter that sp_Help lists for the
    ''' procedure, in the order sp_Help returns them. That is the order GetReportData and
    ''' GetDynamicReportData fill by index.
    ''' </summary>
    Public Function GetParamList(ByVal v_sStoredProcName As String) As SqlParameter()
        Dim objParam() As SqlParameter = Nothing
        Dim dtSQLParamInfo As New DataTable
        Dim dsSQLParamInfo As New DataSet
        Dim daSQLParamInfo As New SqlDataAdapter

        Dim cmd As New SqlCommand
        With cmd
            .CommandText = "sp_Help"
            .CommandType = CommandType.StoredProcedure
            .Connection = RiskkCommon.GetConnection()
            .Parameters.AddWithValue("@ObjName", v_sStoredProcName)
            daSQLParamInfo.SelectCommand = cmd
            daSQLParamInfo.Fill(dsSQLParamInfo)
        End With
        ' The parameter list comes from sp_Help's last result set, read through its
        ' Parameter_Name, Type and Length columns. If that set has no rows, objParam stays Nothing
        ' and Nothing is returned.
        dtSQLParamInfo = dsSQLParamInfo.Tables(dsSQLParamInfo.Tables.Count - 1)
        For iCount As Integer = 0 To dtSQLParamInfo.Rows.Count - 1
            Dim tmpParam As SqlParameter = New SqlParameter
            With tmpParam
                .ParameterName = dtSQLParamInfo(iCount).Item("Parameter_Name").ToString
                ' Only the listed SQL type names are mapped. Any other type keeps SqlParameter's
                ' default type, and GetReportData then assigns its value as a plain string.
                Select Case dtSQLParamInfo(iCount).Item("Type").ToString
                    Case "nvarchar"
                        .DbType = DbType.String
                        .Size = CInt(dtSQLParamInfo(iCount).Item("Length"))
                    Case "datetime"
                        .DbType = DbType.Date
                    Case "smallint"
                        .DbType = DbType.Int16
                    Case "int"
                        .DbType = DbType.Int32
                    Case "money"
                        .DbType = DbType.Decimal
                    Case "float"
                        .DbType = DbType.Double
                    Case "varchar"
                        .DbType = DbType.String
                        .Size = CInt(dtSQLParamInfo(iCount).Item("Length"))
                End Select
                .SqlValue = Nothing
            End With
            ' The array grows by one slot per row, which keeps index i equal to the i-th row of
            ' sp_Help's parameter list.
            ReDim Preserve objParam(iCount)
            objParam(iCount) = tmpParam
        Next
        GetParamList = objParam
    End Function

    ''' <summary>
    ''' Fills the eight parameters of sp_RptDynamicSQL strictly by position, indexes 0 to 7. That
    ''' procedure must declare at least eight parameters in exactly this order, or values go to the
    ''' wrong parameter or an index error is raised.
    ''' </summary>
    Public Function GetDynamicReportData(ByVal v_iType As Integer, ByVal v_sTableName As String, Optional ByVal v_sColList As String = "*",
                                         Optional ByVal v_sParamList As String = Nothing, Optional ByVal v_sParamValList As String = Nothing,
                                         Optional ByVal v_sOperatorList As String = Nothing, Optional ByVal v_sGroupByList As String = Nothing,
                                         Optional ByVal v_sOrderList As String = Nothing) As DataTable
        Dim sProcName As String = "sp_RptDynamicSQL"
        Dim sSQLParam() As SqlParameter
        sSQLParam = GetParamList(sProcName)
        Dim dtData As New DataTable

        sSQLParam(0).SqlValue = v_iType
        sSQLParam(1).SqlValue = v_sTableName
        sSQLParam(2).SqlValue = v_sColList
        sSQLParam(3).SqlValue = v_sParamList
        sSQLParam(4).SqlValue = v_sParamValList
        sSQLParam(5).SqlValue = v_sOperatorList
        sSQLParam(6).SqlValue = v_sGroupByList
        sSQLParam(7).SqlValue = v_sOrderList

        dtData.TableName = "Dynamic"

        ' Passing Nothing for ov_ObjParam keeps the values set above, and passing a non-Nothing
        ' table selects table mode, so the XML string result is ignored.
        GetReportData(sProcName, "Dynamic", dtData, Nothing, sSQLParam)
        Return dtData
    End Function

    ''' <summary>
    ''' Saves one tree group and its report leaves in three phases: upsert the group rows, upsert
    ''' each report leaf under the group's ID, then delete leaves of that group that are absent from
    ''' v_DT_ReportList. Each phase sends its changes with separate Update calls, with no
    ''' transaction around them.
    ''' </summary>
    Public Sub SaveReportGroup(ByVal v_DT As DataTable, ByVal v_DT_ReportList As DataTable)
        Dim daData As New Global.RiskkSvc.dsSDFGeneralTableAdapters._ReportWizardTreeTableAdapter
        Dim dtData As New dsSDFGeneral._ReportWizardTreeDataTable
        daData.Connection = RiskkCommon.GetConnection
        Dim iNewID As Integer

        'group
        For iCount = 0 To v_DT.Rows.Count - 1
            ' Each group row is looked up by AWT_ID, and a blank row is added when none exists.
            ' Rows.Add() attaches the new row immediately, so its state is Added, not Detached.
            dtData = daData.GetDataByAWT_ID(v_DT(iCount).Item("AWT_ID"))
            If dtData.Rows.Count = 0 Then dtData.Rows.Add()
            With dtData(0)
                .AWT_Title = v_DT(iCount).Item("AWT_Title").ToString
                .AWT_ToolTip = v_DT(iCount).Item("AWT_ToolTip").ToString
                .AWT_Icon = v_DT(iCount).Item("AWT_Icon").ToString
                .AWT_AWT_ID = v_DT(iCount).Item("AWT_AWT_ID").ToString
                .AWT_AW_ID = v_DT(iCount).Item("AWT_AW_ID").ToString

                If .RowState = DataRowState.Detached Then .Table.Rows.Add(dtData(0))
            End With
            daData.Update(dtData)
        Next
        ' The parent ID is re-read by the title of the last row saved in the loop, which picks up
        ' the key the database assigned to a new row. This needs v_DT to have at least one row,
        ' and the title must match only the intended group, because the first match wins.
        dtData = daData.GetDataByAWT_Title(dtData(0).AWT_Title)
        iNewID = dtData(0).AWT_ID

        'report list
        For iCount = 0 To v_DT_ReportList.Rows.Count - 1
            ' Leaves are keyed by AWT_AW_ID. An existing leaf is reused and moved under the
            ' current group through AWT_AWT_ID, so a report appears only once in the tree.
            dtData = daData.GetDataByAWT_AW_ID(CStr(v_DT_ReportList(iCount).Item("AWT_AW_ID")))
            If dtData.Rows.Count = 0 Then dtData.Rows.Add()
            With dtData(0)
                .AWT_Title = CStr(v_DT_ReportList(iCount).Item("AWT_Title"))
                .AWT_ToolTip = .AWT_Title
                ' Every report leaf gets icon 1, and its tooltip repeats its title.
                .AWT_Icon = 1
                .AWT_AWT_ID = iNewID
                .AWT_AW_ID = CStr(v_DT_ReportList(iCount).Item("AWT_AW_ID"))

                If .RowState = DataRowState.Detached Then .Table.Rows.Add(dtData(0))
            End With
            daData.Update(dtData)
        Next

        'delete
        dtData = daData.GetDataByAWT_AWT_ID(iNewID)
        For iCount = dtData.Rows.Count - 1 To 0 Step -1
            ' A child row is kept only when some report-list row has the same AWT_AW_ID. Delete
            ' only marks the row, and the single Update below sends all the DELETEs together.
            If v_DT_ReportList.Select("AWT_AW_ID='" & dtData(iCount).Item("AWT_AW_ID").ToString & "' ").Length = 0 Then
                dtData(iCount).Delete()
            End If
        Next
        daData.Update(dtData)
    End Sub

    ''' <summary>
    ''' sp_Columns returns one row per column of the named table or view. The last result set is
    ''' returned as the column list.
    ''' </summary>
    Public Function GetColumnList(ByVal v_sName As String) As DataTable
        Dim dtData As New DataTable
        Dim dsData As New DataSet
        Dim daData As New SqlDataAdapter

        Dim cmd As New SqlCommand
        With cmd
            .CommandText = "sp_Columns"
            .CommandType = CommandType.StoredProcedure
            .Connection = RiskkCommon.GetConnection()
            .Parameters.AddWithValue("@table_name", v_sName)
            daData.SelectCommand = cmd
            daData.Fill(dsData)
        End With

        Return dsData.Tables(dsData.Tables.Count - 1)
    End Function

    ''' <summary>
    ''' Returns the report-type rows that match v_sRptType, read through the typed adapter's GetData
    ''' query.
    ''' </summary>
    Public Function GetReportType(ByVal v_sRptType As String) As dsSDFGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.paaDORDAVIORptTypeSelectByAssociateByRptTypeTableAdapter
        adt.Connection = RiskkCommon.GetConnection()
        Return adt.GetData(v_sRptType)
    End Function

    ''' <summary>
    ''' Upserts a report type keyed by qRptType: an existing row has its description and associate
    ''' overwritten, and otherwise a new detached row is created and attached before Update sends
    ''' the INSERT.
    ''' </summary>
    Public Sub UpdateRptType(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptTypeSDFTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptTypeSDFDataTable

        adt.Connection = RiskkCommon.GetConnection()
        dt = adt.GetDataByqRptType(v_sRptType)

        If dt.Rows.Count > 0 Then
            dt(0).qRptType = v_sRptType
            dt(0).vaDesc = v_sDesc
            dt(0).vaAssociate = v_sAssociate
        Else
            Dim dr As dsSDFGeneral.aaDORDAVIORptTypeSDFRow
            dr = dt.NewaaDORDAVIORptTypeSDFRow
            With dr
                .qRptType = v_sRptType
                .vaDesc = v_sDesc
                .vaAssociate = v_sAssociate

                If .RowState = DataRowState.Detached Then .Table.Rows.Add(dr)
            End With
        End If
        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Upserts the report template named v_sRptName. The editable definition columns and
    ''' dtLastModified are written on every call, and the file, creator and access/parameter columns
    ''' are written only when no row exists yet.
    ''' </summary>
    Public Sub CreateRptTemplate(ByVal v_sRptName As String,
                                 ByVal v_sRptType As String,
                                 ByVal v_sRptTitle As String,
                                 ByVal v_sTableName As String,
                                 ByVal v_sProc As String,
                                 ByVal v_sParam As String,
                                 ByVal v_sDisplay As String,
                                 ByVal v_sOperator As String,
                                 ByVal v_sVal As String,
                                 ByVal v_sLink As String,
                                 Optional v_sFileStream As String = "")

        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
        Dim dr As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveRow

        adt.Connection = RiskkCommon.GetConnection
        ' A detached new row is prepared before the lookup and is kept only when the lookup does
        ' not return exactly one row. Its .Table still points to the table that created it, not to
        ' the one returned below.
        dr = dt.NewaaDORDAVIORptWizardTemplateSaveRow

        dt = adt.GetDataByRptName(v_sRptName)

        If dt.Rows.Count = 1 Then
            dr = dt(0)
        End If

        With dr
            .vaRptTitle = v_sRptTitle
            .qRptType = v_sRptType
            .nvTableName = v_sTableName
            .nvProcedure = v_sProc
            .nvParam = v_sParam
            .nvOperator = v_sOperator
            .nvLink = v_sLink
            .nvVal = v_sVal
            .nvDisplay = v_sDisplay
            .dtLastModified = G_dtSysNow()

            ' Fields set only on creation: the initial file content, the WCF caller's identity as
            ' creator, the creation time, and empty strings for the editor, viewer and
            ' user-defined parameter columns. Later calls never reset these.
            If dt.Rows.Count = 0 Then
                .File = v_sFileStream
                .CreateBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .dtCreateOn = G_dtSysNow()

                .EditorList = ""
                .ViewerList = ""
                .UDParamControl = ""
                .UDParamDefVal = ""
                .UDParamList = ""
                .UDParamTag = ""
            End If

            ' The report name is written only on a new row, so the key of an existing template is
            ' never rewritten.
            If .RowState = DataRowState.Detached Then
                .vaRptName = v_sRptName
                .Table.Rows.Add(dr)
            End If
        End With
        ' Update(dr) sends just this row, as an INSERT when it was newly added or an UPDATE when
        ' it was loaded.
        adt.Update(dr)

    End Sub

    ''' <summary>
    ''' Deletes the first template row found by name. At least one row must exist, or dt(0) raises
    ''' an index error.
    ''' </summary>
    Public Sub DeleteRptTemplate(ByVal v_sRptName As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable

        adt.Connection = RiskkCommon.GetConnection()
        dt = adt.GetDataByRptName(v_sRptName)

        dt(0).Delete()
        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Replaces only the File column of an existing template and raises an exception when no
    ''' template has that name.
    ''' </summary>
    Public Sub SaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable

        adt.Connection = RiskkCommon.GetConnection()
        dt = adt.GetDataByRptName(v_sRptName)

        If dt.Rows.Count = 0 Then Throw New Exception("This record cannot be found in database.")

        dt(0).Item("File") = v_sFileStream

        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Overwrites the four user-defined parameter columns of an existing template, using the same
    ''' not-found guard as SaveUserDefinedRptFile.
    ''' </summary>
    Public Sub UserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable

        adt.Connection = RiskkCommon.GetConnection
        dt = adt.GetDataByRptName(v_sRptName)

        If dt.Rows.Count = 0 Then Throw New Exception("This record cannot be found in database.")

        With dt(0)
            .UDParamList = v_sParamList
            .UDParamTag = v_sParamTag
            .UDParamControl = v_sControl
            .UDParamDefVal = v_sDefVal
        End With
        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Overwrites the editor and viewer lists of an existing template. No rows are created here, so
    ''' CreateRptTemplate must have run first.
    ''' </summary>
    Public Sub UserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable

        adt.Connection = RiskkCommon.GetConnection
        dt = adt.GetDataByRptName(v_sRptName)

        If dt.Rows.Count = 0 Then Throw New Exception("This record cannot be found in database.")

        With dt(0)
            .EditorList = v_sEditorList
            .ViewerList = v_sViewerList
        End With
        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Returns the procedure-setting rows for one procedure name; SaveProcSetting calls it to
    ''' decide between insert and update.
    ''' </summary>
    Public Function GetProcSetting(ByVal v_sProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
        Dim adt As New Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptUserRptProcSettingTableAdapter
        adt.Connection = RiskkCommon.GetConnection
        Return adt.GetDataByProcName(v_sProcName)
    End Function

    ''' <summary>
    ''' Upserts a procedure's automation settings. The creator and creation time are set only on a
    ''' new row, while ModifiedBy is set to the WCF caller on every save. The settings table is read
    ''' through GetProcSetting, which uses its own adapter and connection.
    ''' </summary>
    Public Sub SaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, v_sTemplate As String, v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
        Dim dt As New dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
        Dim adt As New Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptUserRptProcSettingTableAdapter
        Dim dr As dsClReportWizard.aaDORDAVIORptUserRptProcSettingRow

        adt.Connection = RiskkCommon.GetConnection
        dt = GetProcSetting(v_sProcName)

        If dt.Rows.Count = 0 Then
            dr = dt.NewaaDORDAVIORptUserRptProcSettingRow
            dr.vaCreateBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            dr.dtCreateOn = G_dtSysNow()
        Else
            dr = dt(0)
        End If

        ' Nothing is turned into empty text, so DefValue and CaptionValue are always given a
        ' string value.
        If IsNothing(v_sDefValue) Then v_sDefValue = ""
        If IsNothing(v_sCaption) Then v_sCaption = ""

        With dr
            .qProcName = v_sProcName
            .Type = v_sType
            .vaExternalLink = v_sExternalLink
            .Param = v_sParam
            .AutoValue = v_sAutoValue
            .ModifiedBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            .TemplatePath = v_sPath
            .Template = v_sTemplate
            .FileType = v_sFileFormat
            .DefValue = v_sDefValue
            .CaptionValue = v_sCaption

            ' Only a row from NewaaDORDAVIORptUserRptProcSettingRow is detached at this point; a
            ' loaded row is already in dt.
            If .RowState = DataRowState.Detached Then dt.Rows.Add(dr)
        End With
        adt.Update(dr)
    End Sub

    ''' <summary>
    ''' Deletes a report type through the adapter's Delete, which takes the key and the current
    ''' description. The description is read from the stored row first, so that row must exist.
    ''' </summary>
    Public Sub DeleteRptType(ByVal v_sRptType As String)
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptTypeSDFTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptTypeSDFDataTable

        adt.Connection = RiskkCommon.GetConnection
        dt = adt.GetDataByqRptType(v_sRptType)

        adt.Delete(v_sRptType, dt(0).vaDesc)
    End Sub

    ''' <summary>
    ''' Marks every settings row for the procedure as deleted, and one Update sends all the DELETEs.
    ''' An unknown name deletes nothing.
    ''' </summary>
    Public Sub DeleteProcSetting(ByVal v_sProcName As String)
        Dim adt As New Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptUserRptProcSettingTableAdapter
        adt.Connection = RiskkCommon.GetConnection
        Dim dt As New dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable

        dt = adt.GetDataByProcName(v_sProcName)
        For iCount = 0 To dt.Rows.Count - 1
            dt.Rows(iCount).Delete()
        Next
        adt.Update(dt)
    End Sub

    ''' <summary>
    ''' Writes every row of v_DT to the table named by v_DT.TableName with one generated statement
    ''' per row, executed through the dynamic SQL adapter. v_sFunction must be exactly "UPDATE",
    ''' "DELETE" or "INSERT" in upper case.
    ''' </summary>
    Public Sub Multipurpose(ByVal v_sFunction As String, ByVal v_DT As DataTable)
        Dim v_sTableName As String = v_DT.TableName
        Dim v_sSQL As String = Nothing
        Dim sCommand() As String
        Dim sCondition() As String
        Dim iCount As Integer = 0
        Dim adt As New Global.RiskkSvc.dsSDFSystemTableAdapters.sp_DynamicSQLTableAdapter
        adt.Connection = RiskkCommon.GetConnection()
        Dim sInValue() As String
        ' Each dot-separated part of the name is bracket-quoted separately. For example,
        ' "dbo.Trades" becomes "[dbo].[Trades]".
        Dim sTableParts() As String = v_sTableName.Split("."c)

        For iPart = 0 To sTableParts.Length - 1
            sTableParts(iPart) = QuoteSqlName(sTableParts(iPart))
        Next
        v_sTableName = String.Join(".", sTableParts)

        sCommand = Nothing
        sCondition = Nothing
        sInValue = Nothing

        ' The command and condition arrays are reset for each row, so every statement is built
        ' from that row's values alone.
        For iRow = 0 To v_DT.Rows.Count - 1
            sCommand = Nothing
            sCondition = Nothing
            iCount = 0

            Select Case v_sFunction
                Case "UPDATE"
                    v_sSQL = "Update " & v_sTableName & " Set "
                Case "DELETE"
                    v_sSQL = "Delete From " & v_sTableName
                Case "INSERT"
                    v_sSQL = "Insert Into " & v_sTableName
            End Select

            For iCol = 0 To v_DT.Columns.Count - 1
                ReDim Preserve sCommand(iCol)
                Select Case v_sFunction
                    Case "UPDATE"
                        ' Every column, key columns included, goes into the SET list as a quoted
                        ' string literal with single quotes doubled. For example, it's becomes
                        ' 'it''s'.
                        sCommand(iCol) = QuoteSqlName(v_DT.Columns(iCol).ColumnName) & "='" & v_DT(iRow).Item(iCol).ToString.Replace("'", "''") & "' "
                    Case "INSERT"
                        ReDim Preserve sInValue(iCol)
                        sCommand(iCol) = QuoteSqlName(v_DT.Columns(iCol).ColumnName)
                        Select Case v_DT.Columns(iCol).ColumnName
                            Case "dtCreate", "KeyInDate"
                                ' These two columns are parsed with CDate and then turned back
                                ' into text by concatenation, so the literal's format follows the
                                ' service's current culture.
                                sInValue(iCol) = "'" & CDate(v_DT(iRow).Item(iCol).ToString) & "'"
                            Case Else
                                sInValue(iCol) = "'" & v_DT(iRow).Item(iCol).ToString.Replace("'", "''") & "'"
                        End Select
                End Select

                'remark : get sQL Condition to work with
                If v_sFunction <> "INSERT" Then
                    ' Key columns are those marked Unique or captioned "K". Each one adds an
                    ' equality test to the WHERE clause.
                    If v_DT.Columns(iCol).Unique Or v_DT.Columns(iCol).Caption = "K" Then
                        ReDim Preserve sCondition(iCount)
                        sCondition(iCount) = QuoteSqlName(v_DT.Columns(iCol).ColumnName) & "='" & v_DT(iRow).Item(iCol).ToString.Replace("'", "''") & "' "
                        iCount += 1
                    End If
                End If
            Next

            Select Case v_sFunction
                Case "UPDATE"
                    If Not IsNothing(sCommand) Then v_sSQL &= Join(sCommand, ",")
                    ' UPDATE and DELETE stop with an exception when no key column exists, so
                    ' neither can run without a WHERE clause. For example, key Code "A1" and Name
                    ' "X" give Update [t] Set [Code]='A1' ,[Name]='X'  Where 0=0 And [Code]='A1'.
                    If IsNothing(sCondition) Then Throw New Exception("No key column found for table " & v_sTableName & ".")
                    If Not IsNothing(sCondition) Then v_sSQL &= " Where 0=0 And " & Join(sCondition, " And ")
                Case "DELETE"
                    If IsNothing(sCondition) Then Throw New Exception("No key column found for table " & v_sTableName & ".")
                    If Not IsNothing(sCondition) Then v_sSQL &= " Where 0=0 And " & Join(sCondition, " And ")
                Case "INSERT"
                    ' INSERT lists the bracketed column names and then all values as quoted
                    ' literals, in the same column order.
                    If Not IsNothing(sCommand) Then v_sSQL &= "(" & Join(sCommand, ",") & ") "
                    If Not IsNothing(sInValue) Then v_sSQL &= "Values (" & Join(sInValue, ",") & ") "
            End Select
            ' Each row runs as soon as it is built, with no transaction around the loop. If a
            ' later row fails, the rows before it stay applied.
            adt.GetData(v_sSQL)

        Next
    End Sub

    ''' <summary>
    ''' Brackets one identifier part. One existing outer bracket pair is stripped and "]]" is
    ''' unescaped first, so an already quoted name is not wrapped twice. For example, "x" becomes
    ''' "[x]", and "[a]]b]" becomes "a]b" and then "[a]]b]" again.
    ''' </summary>
    Private Shared Function QuoteSqlName(ByVal v_sName As String) As String
        Dim sName As String = v_sName.Trim()
        If sName.Length >= 2 AndAlso sName.StartsWith("[") AndAlso sName.EndsWith("]") Then
            sName = sName.Substring(1, sName.Length - 2).Replace("]]", "]")
        End If
        Return "[" & sName.Replace("]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Quotes a CSV field only when it contains a comma, CR or LF, doubling any quotes inside. For
    ''' example, a,"b" becomes "a,""b""", while plain text is returned unchanged.
    ''' </summary>
    Private Shared Function CsvField(ByVal v_sValue As String) As String
        If v_sValue.IndexOfAny(New Char() {","c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & v_sValue.Replace("""", """""") & """"
        End If
        Return v_sValue
    End Function

    'remark : function to track report whether it is used by other report
    Public Sub ReportTrack(ByVal v_sFunction As String, ByRef Optional r_DT As dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable = Nothing)
        ' Keeps the report-name to procedure-name dependency list. For each row of r_DT, INSERT
        ' and EDIT add a missing pair, DELETE removes a pair, and READ replaces r_DT with the
        ' matching rows. v_sFunction is compared in upper case.
        Dim adt As New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIORptDataDependencyListTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable
        Dim sReportName As String
        Dim sProcName As String
        Dim dr() As DataRow
        adt.Connection = RiskkCommon.GetConnection()

        If Not IsNothing(r_DT) Then
            For iCount = 0 To r_DT.Rows.Count - 1
                sReportName = CStr(r_DT(iCount).qRptName)
                sProcName = CStr(r_DT(iCount).sp_Name)

                Select Case UCase(v_sFunction)
                    Case "INSERT", "EDIT"
                        ' Insertion is skipped when the report already has this procedure, so
                        ' repeated saves never duplicate a pair.
                        dr = adt.GetDataByRptName(sReportName).Select("sp_Name='" & sProcName & "'")
                        If dr.Length = 0 Then adt.Insert(sReportName, sProcName)

                    Case "DELETE"
                        adt.Delete(sReportName, sProcName)

                    Case "READ"
                        ' READ looks only at the first row of r_DT: by report name when one is
                        ' set, otherwise by procedure name, and it exits right after.
                        If Len(sReportName) > 0 Then
                            r_DT = adt.GetDataByRptName(sReportName)
                            Exit Sub
                        End If

                        If Len(sProcName) > 0 Then
                            r_DT = adt.GetDataBySPName(sProcName)
                            Exit Sub
                        End If

                        ' This lookup is reached only when both names are empty. The first match
                        ' is then appended to the caller's table.
                        dr = adt.GetDataByRptName(sReportName).Select("sp_Name='" & sProcName & "'")
                        r_DT.ImportRow(dr(0))
                        Exit Sub
                End Select
            Next iCount
        End If
        ' Every path except READ ends here, so after INSERT, EDIT, DELETE or an unknown function
        ' the caller's r_DT is cleared.
        r_DT = Nothing
    End Sub

    ''' <summary>
    ''' keep on taking the data
    ''' </summary>
    ''' <param name="sProcName"></param>
    ''' <remarks></remarks>
    Public Shared Sub GenerateReportAutomationData(ByVal sProcName As String)

        ' Produces one automated report file for a procedure. It reads the procedure's settings,
        ' chooses the reporting date, substitutes that date into the stored query, runs the query,
        ' writes CSV or TXT output to a folder and uploads the file by FTP. The procedure must
        ' have a settings row, and the cycle and script rows read below must exist.
        Try

            Dim dtData As New dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Dim daData As New Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptUserRptProcSettingTableAdapter
            daData.Connection = RiskkCommon.GetConnection()

            dtData = daData.GetDataByProcName(sProcName)
            Dim sPath As String
            Dim sFormat As String
            Dim sQuery As String

            ' TemplatePath is split on "/". Element 0 is the output folder, element 2 holds
            ' "|"-separated file-name parts, and element 1 is not read here. For example,
            ' "D:\out/x/Daily|Margin" writes "Daily Margin" into D:\out.
            Dim vaPath As String() = Split(dtData(0).TemplatePath, "/") 'remark for rootpath/$$$Date$$$/filename, rootpath, filename

            Dim vaParam() As String
            Dim iCount As Integer
            Dim dtqData As New dsSDFSystem.sp_DynamicSQLDataTable
            Dim datReportingDate As Date

            Dim daSetting As New Global.RiskkSvc.dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
            daSetting.Connection = RiskkCommon.GetConnection
            Dim dtSetting As New dsClSetting._aaDORDAVIOCycleSdfDataTable

            Dim daQuery As New Global.RiskkSvc.dsSDFSystemTableAdapters.sp_DynamicSQLTableAdapter
            daQuery.Connection = RiskkCommon.GetConnection()

            Dim daSODEOD As New Global.RiskkSvc.dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter
            daSODEOD.Connection = RiskkCommon.GetConnection()
            Dim dtSODEOD As New dsSDFSODEOD.BoAAASODEODSdfDataTable
            Dim iNextCurSeq As Integer
            Dim iBoEODFunID As Integer


            ' The reporting date depends on whether cycle 0's CurSeq is exactly one past the
            ' Sequence1 of the "sodUpdSOD" script row. For example, Sequence1 7 with CurSeq 8
            ' selects BoLstBizDate, while any other CurSeq selects BoBizDate.
            dtSODEOD = daSODEOD.GetDataByqScriptID("sodUpdSOD")
            dtSetting = daSetting.GetDataByqCycle(0)
            iNextCurSeq = dtSetting(0).CurSeq
            iBoEODFunID = dtSODEOD(0).Sequence1

            If iNextCurSeq = iBoEODFunID + 1 Then
                datReportingDate = dtSetting(0).BoLstBizDate
            Else
                datReportingDate = dtSetting(0).BoBizDate
            End If


            sFormat = Trim(dtData(0).FileType)
            sQuery = dtData(0).vaExternalLink

            Dim sFullPath As String
            Dim sOutputFileName As String

            sPath = vaPath(0)
            If sPath = "" Then Throw New Exception("Please set the file path.")



            ' Param holds "|"-separated entries. In each entry that contains DATEPICKER, the text
            ' before the first comma is a placeholder, and every occurrence of it in the query is
            ' replaced with the quoted reporting date. For example, "@D,DATEPICKER" replaces each
            ' "@D".
            If dtData(0).Param <> "" Then
                Dim sparamArr = Split(dtData(0).Param, "|")
                For i = 0 To sparamArr.Length - 1
                    If sparamArr(i).ToString Like "*DATEPICKER*" Then
                        Dim DatePicker = Split(sparamArr(i), ",")(0).ToString
                        ' The date is turned into text by implicit conversion, so the literal's
                        ' format follows the service's current culture.
                        sQuery = sQuery.Replace(DatePicker, "'" & datReportingDate & "'")
                    End If
                Next
            End If


            ' The settings row's vaExternalLink holds the full query text, which runs through the
            ' dynamic SQL adapter.
            dtqData = daQuery.GetData(sQuery)

            ' With no file-name part, ReDim to -1 leaves an empty array, and the default name is
            ' used below.
            If vaPath.Length > 2 Then
                iCount = Split(vaPath(2), "|").Length - 1
            Else
                iCount = -1
            End If
            ReDim vaParam(iCount)
            If vaPath.Length > 2 Then vaParam = Split(vaPath(2), "|")
            Dim sData As String

            If vaParam.Length > 0 Then
                For i = 0 To vaParam.Length - 1

                    If i = 0 Then
                        sData = vaParam(i)
                    Else
                        sData = sData & " " & vaParam(i)
                    End If

                Next

                sOutputFileName = sData

            Else
                ' The default file name is the procedure name followed by a space and the
                ' reporting date written as yyyyMMdd.
                sOutputFileName = dtData(0).qProcName & " " & Format(datReportingDate, "yyyyMMdd")

            End If

            ' Like without wildcards acts as an exact match here, so only "CSV" or "TXT" (after
            ' trimming) produce a file.
            If Trim(sFormat) Like "CSV" Or Trim(sFormat) Like "TXT" Then

                If Trim(sFormat) Like "CSV" Then

                    sOutputFileName = sOutputFileName & ".csv"
                    sFullPath = sPath & "\" & sOutputFileName
                Else
                    sOutputFileName = sOutputFileName & ".txt"
                    sFullPath = sPath & "\" & sOutputFileName
                End If

                ' File.CreateText overwrites any existing file of the same name.
                Dim outputfile As StreamWriter = File.CreateText(sFullPath)
                For j = 0 To dtqData.DefaultView.Table.Rows.Count - 1
                    For i = 0 To dtqData.DefaultView.Table.Columns.Count - 1
                        ' CSV fields are escaped through CsvField and separated by commas. TXT
                        ' fields are written raw and separated by single spaces, with no separator
                        ' after the last column.
                        outputfile.Write(If(Trim(sFormat) Like "CSV", CsvField(dtqData.DefaultView().Item(j)(i).ToString()), dtqData.DefaultView().Item(j)(i).ToString()))
                        If Trim(sFormat) Like "CSV" Then

                            If i < dtqData.DefaultView.Table.Columns.Count - 1 Then

                                outputfile.Write(",")
                            End If
                        Else
                            If i < dtqData.DefaultView.Table.Columns.Count - 1 Then

                                outputfile.Write(" ")
                            End If
                        End If
                    Next
                    outputfile.Write(outputfile.NewLine)
                Next
                outputfile.Close()
            End If



            Dim daftp As New Global.RiskkSvc.dsClSettingTableAdapters._SettingTableAdapter
            daftp.Connection = RiskkCommon.GetConnection()
            Dim dtftp As New dsClSetting._SettingDataTable
            Dim FTPdetail As String()
            ' The FTPUPLOAD setting holds a base URI, a user name and a password separated by ";".
            ' The file name is appended directly to the base URI, so the base must end with "/".
            dtftp = daftp.GetDataByType("FTPUPLOAD")
            FTPdetail = Split(dtftp(0).S_Value, ";")

            'remark to upload to server

            FtpUploadFile(sFullPath, FTPdetail(0) & sOutputFileName, FTPdetail(1), FTPdetail(2))
        Catch ex As Exception
            Throw ex
        End Try


    End Sub

    ''' <summary>
    ''' Uploads a local file with an FTP STOR command. The whole file is read into memory so that
    ''' ContentLength can be set before the request stream is written.
    ''' </summary>
    Public Shared Sub FtpUploadFile(ByVal filetoupload As String, ByVal ftpuri As String, ByVal ftpusername As String, ByVal ftppassword As String)
        Dim request As FtpWebRequest = FtpWebRequest.Create(ftpuri)
        Try
            request.Method = "STOR"
            request.Credentials = New System.Net.NetworkCredential(ftpusername, ftppassword)
            Dim fileData() As Byte = File.ReadAllBytes(filetoupload)
            request.ContentLength = fileData.Length
            Using strm As Stream = request.GetRequestStream()
                strm.Write(fileData, 0, fileData.Length)
                strm.Close()
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Import Market cap and yield data
    ''' </summary>
    ''' <remarks>
    ''' Changelog
    ''' 11 May 2020: [ver 20.04]  Initial version
    ''' </remarks>
    Public Function ImportMarketCapNYield(ByVal v_dtImport As DataTable, ByRef r_sMsg As String) As Boolean
        ' Replaces imported values row by row: any existing record with the same history date,
        ' stock code and category is deleted before the new value is inserted. The method returns
        ' True only when at least one input row was present.
        Dim bRst As Boolean = False
        Dim iCount As Integer
        Dim iSuccessCount As Integer = 0

        Try

            Dim dtHistorical As Date
            Dim sStockCode As String
            Dim sCategory As String
            Dim daTmpBloombergHst As New Global.RiskkSvc.dsClReportWizardTableAdapters.tmpBloombergDataHstTableAdapter
            Dim dtTmpBloombergHst As New dsClReportWizard.tmpBloombergDataHstDataTable
            Dim rowTmpBloombergHst As dsClReportWizard.tmpBloombergDataHstRow

            daTmpBloombergHst.Connection = RiskkCommon.GetConnection()

            ' An empty input table skips the loop, so the method returns False with the message "0
            ' Record Uploaded".
            If v_dtImport.Rows.Count > 0 Then
                For iCount = 0 To v_dtImport.Rows.Count - 1
                    dtHistorical = CDate(v_dtImport(iCount).Item("HistoryDate").ToString)
                    sStockCode = v_dtImport(iCount).Item("qStockCode").ToString
                    sCategory = v_dtImport(iCount).Item("Category").ToString

                    dtTmpBloombergHst = daTmpBloombergHst.GetDataByCatNDate(dtHistorical, sStockCode, sCategory)

                    ' Each row's delete and insert share one TransactionScope, so a value is
                    ' either fully replaced or left as it was. Rows completed before a failure
                    ' stay committed.
                    Using tScope As New Transactions.TransactionScope
                    If dtTmpBloombergHst.Rows.Count > 0 Then
                        daTmpBloombergHst.DeleteByCatNDate(dtHistorical, sStockCode, sCategory)
                    End If

                    dtTmpBloombergHst = New dsClReportWizard.tmpBloombergDataHstDataTable
                    rowTmpBloombergHst = dtTmpBloombergHst.NewtmpBloombergDataHstRow

                    rowTmpBloombergHst.Category = v_dtImport(iCount).Item("Category").ToString
                    rowTmpBloombergHst.HistoryDate = CDate(v_dtImport(iCount).Item("HistoryDate").ToString)
                    rowTmpBloombergHst.qStockCode = v_dtImport(iCount).Item("qStockCode").ToString
                    ' Value must parse as a Double, and HistoryDate as a date under the current
                    ' culture. Otherwise the row's scope is disposed without Complete and the
                    ' import stops.
                    rowTmpBloombergHst.Value = CDbl(v_dtImport(iCount).Item("Value").ToString)
                    ' The key-in time is taken from the service's local clock, not from
                    ' G_dtSysNow.
                    rowTmpBloombergHst.KeyInDate = DateTime.Now
                    rowTmpBloombergHst.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                    dtTmpBloombergHst.Rows.Add(rowTmpBloombergHst)

                        daTmpBloombergHst.Update(dtTmpBloombergHst)
                        dtTmpBloombergHst = New dsClReportWizard.tmpBloombergDataHstDataTable
                        iSuccessCount += 1
                        tScope.Complete()
                    End Using

                Next
                bRst = True
            End If

            ' The message counts only rows whose transaction completed. On failure it is replaced
            ' by the exception text before the exception is rethrown.
            r_sMsg = iSuccessCount & " Record Uploaded"

        Catch ex As Exception
            r_sMsg = ex.Message.ToString
            Throw ex
        End Try

        Return bRst
    End Function

    ''' <summary>
    ''' Copies each user role's ID and description into a plain DataTable named "User". The column
    ''' list is passed to QuickDTColumn as "|"-separated names.
    ''' </summary>
    Public Function GetUserList() As DataTable
        Dim dt As New dsClSecurity._UserRoleDataTable
        Dim da As New Global.RiskkSvc.dsClSecurityTableAdapters._UserRoleTableAdapter
        Dim dtU As New DataTable
        Dim dr As dsClSecurity._UserRoleRow

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetData()

        dtU = QuickDTColumn(dtU, "ID|Description")
        For Count = 0 To dt.Rows.Count - 1
            dr = dt(Count)
            ' Rows.Add fills columns by position, so the values must stay in the same order as the
            ' "ID|Description" list.
            dtU.Rows.Add(dr.qRoleID, dr.Description)
        Next
        dtU.TableName = "User"

        Return dtU
    End Function

End Class
End Namespace
