' Exposes report-wizard records, report trees and groups, user-defined report templates and
' collate-task settings as a WCF service implementing IRadarReportService. Most methods create a
' typed TableAdapter from the dsSDFGeneral, dsClReportWizard, dsClSecurity or DsProBndBo datasets,
' set its Connection from FendarenCommon.GetConnection, run one query or stored procedure and
' return the typed DataTable. The others create a fresh ClassReport and forward their arguments to
' the method of the same name. The class holds no fields, so calls do not depend on one another;
' ordering matters only inside single methods that read before they insert, update or delete.
' Caller identity comes from ServiceSecurityContext.Current where a method needs it, and
' company-wide values come from g_CompanyID and FendarenUtility.GetSetting.
Imports System.ServiceModel

Namespace RiskkSvc
''' <summary>
''' No fields are declared, so each member builds its own adapters or ClassReport instance for the
''' length of one call.
''' </summary>
Public Class RadarReportService
    Implements IRadarReportService


    Public Function GetReportWizardRecord(qRepID As String) As dsSDFGeneral.aaDORDAVIORepWizSdfDataTable Implements IRadarReportService.GetReportWizardRecord
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIORepWizSdfTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORepWizSdfDataTable

        ' The connection is assigned before the query runs, and every adapter in this class gets
        ' it the same way immediately after creation.
        da.Connection = FendarenCommon.GetConnection
        dt = da.GetRpWzByqRepID(qRepID)
        Return dt
    End Function

    ''' <summary>
    ''' Splits the connection string at every semicolon, so "Server=a;Database=b;" yields three
    ''' items, the last one empty; each item stays as "Key=Value" and is not parsed further.
    ''' </summary>
    Public Function GetConnectionInfo() As String() Implements IRadarReportService.GetConnectionInfo
        Dim connstr As String = FendarenCommon.GetConnection.ConnectionString
        Return connstr.Split(";"c)
    End Function

    ''' <summary>
    ''' Updates the wizard record for RepID first, then copies v_sRepDesc into the title and tooltip
    ''' of every _ReportWizardTree row matching that ID, so the tree shows the same description as
    ''' the record.
    ''' </summary>
    Sub UpdateReportWizardRecord(sCaption As String, sCtlType As String, sDefValue As String, sParamName As String, sSubSearch As String, sVisible As String, KeyinDate As Date, KeyInBy As String, RepID As String, v_sRptPath As String, v_sRepDesc As String) Implements IRadarReportService.UpdateReportWizardRecord
        Dim dArc As New dsSDFGeneralTableAdapters._ReportWizardTreeTableAdapter
        Dim tbl As New dsSDFGeneral._ReportWizardTreeDataTable
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIORepWizSdfTableAdapter

        da.Connection = FendarenCommon.GetConnection
        dArc.Connection = FendarenCommon.GetConnection
        da.UpdateRpWzByqRepID(sCaption, sCtlType, sDefValue, sParamName, sSubSearch, sVisible, KeyinDate, KeyInBy, RepID, v_sRptPath, v_sRepDesc)
        ' When no tree row matches RepID, the loop does not run and the Update below has no
        ' changed rows to send.
        tbl = dArc.GetDataByAWT_AW_ID(RepID)
        For n = 0 To tbl.Rows.Count - 1
            tbl(n).AWT_ToolTip = v_sRepDesc
            tbl(n).AWT_Title = v_sRepDesc
        Next
        ' Sends the rows changed in the loop back through the adapter's update command in one
        ' call.
        dArc.Update(tbl)
    End Sub


    ''' <summary>
    ''' Works as an upsert keyed on sRepID: a new record is inserted with all given values, and an
    ''' existing one is updated through UpdateReportWizardRecord, which also refreshes the tree
    ''' titles.
    ''' </summary>
    Sub InsertReportWizardRecord(sRepID As String, sRepDesc As String, sCaption As String, sCtlType As String, sDefValue As String, sParamName As String, ByRef sRepPath As String, sSubSearch As String, sVisible As String, KeyinDate As Date, KeyInBy As String) Implements IRadarReportService.InsertReportWizardRecord
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIORepWizSdfTableAdapter
        Dim daUserGroup As New dsClSecurityTableAdapters.v_UserRolePermissionTableAdapter
        Dim tblRepWiz As New dsSDFGeneral.aaDORDAVIORepWizSdfDataTable

        da.Connection = FendarenCommon.GetConnection
        daUserGroup.Connection = FendarenCommon.GetConnection

        tblRepWiz = da.GetRpWzByqRepID(sRepID)
        If tblRepWiz.Rows.Count = 0 Then
            da.paaDORDAVIORepWizSDFInsert(sRepID, sRepDesc, sCaption, sCtlType, sDefValue, sParamName, sRepPath, sSubSearch, sVisible, KeyinDate, KeyInBy)
        Else
            ' In this branch the KeyinDate and KeyInBy arguments are not used; g_dtDefaultDate and
            ' the WCF caller's identity name are passed in their place.
            UpdateReportWizardRecord(sCaption, sCtlType, sDefValue, sParamName, sSubSearch, sVisible, g_dtDefaultDate, ServiceSecurityContext.Current.PrimaryIdentity.Name, sRepID, sRepPath, sRepDesc)
        End If
    End Sub


    ''' <summary>
    ''' The delete runs only when GetRpWzByqRepID finds at least one row, so an unknown ID costs one
    ''' read and issues no delete.
    ''' </summary>
    Sub DeleteReportWizardRecord(sRepID As String) Implements IRadarReportService.DeleteReportWizardRecord
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIORepWizSdfTableAdapter
        Dim dt As New dsSDFGeneral.aaDORDAVIORepWizSdfDataTable
        da.Connection = FendarenCommon.GetConnection
        dt = da.GetRpWzByqRepID(sRepID)
        If dt.Rows.Count <> 0 Then da.DeleteRepByID(sRepID)
    End Sub

    ''' <summary>
    ''' Returns lookup rows for a report, with an optional row-limit clause built from v_sSelectTop.
    ''' </summary>
    Function GetRepWizardLookUp(qRepID As String, v_sSelectTop As String) As dsSDFGeneral.paaDORDAVIORepWizLookUpDataTable Implements IRadarReportService.GetRepWizardLookUp
        Dim daRepWizLookUp As New dsSDFGeneralTableAdapters.paaDORDAVIORepWizLookUpTableAdapter
        Dim dtRepWizLookUp As New dsSDFGeneral.paaDORDAVIORepWizLookUpDataTable

        daRepWizLookUp.Connection = FendarenCommon.GetConnection
        ' For a non-empty value the company's LookUpCount setting is appended after a space, so
        ' "TOP" with a setting of 50 becomes "TOP 50". An empty string or Nothing passes through
        ' unchanged, because VB's <> treats Nothing as equal to "".
        If v_sSelectTop <> "" Then v_sSelectTop = v_sSelectTop + " " + FendarenUtility.GetSetting(g_CompanyID, "LookUpCount")
        dtRepWizLookUp = daRepWizLookUp.GetRepWizardLookUp(qRepID, v_sSelectTop)
        Return dtRepWizLookUp
    End Function

    ''' <summary>
    ''' Fills the whole _ReportWizardTree through the adapter's default Fill query, with no user
    ''' filter; GetReportWizardTreeWithPermission is the variant that filters by a user ID.
    ''' </summary>
    Function GetReportWizardTree() As dsClReportWizard._ReportWizardTreeDataTable Implements IRadarReportService.GetReportWizardTree
        Dim dRepWizTree As New dsClReportWizardTableAdapters._ReportWizardTreeTableAdapter
        Dim tblRepWizTree As New dsClReportWizard._ReportWizardTreeDataTable
        dRepWizTree.Connection = FendarenCommon.GetConnection
        dRepWizTree.Fill(tblRepWizTree)
        Return tblRepWizTree
    End Function

    Function GetReportWizardTreeWithPermission(userId As String) As dsClReportWizard._ReportWizardTreeDataTable Implements IRadarReportService.GetReportWizardTreeWithPermission
        Dim dRepWizTree As New dsClReportWizardTableAdapters._ReportWizardTreeTableAdapter
        dRepWizTree.Connection = FendarenCommon.GetConnection
        Return dRepWizTree.p_ReportWizardTreeSelectWithPermission(userId)
    End Function

    ''' <summary>
    ''' Forwards to ClassReport with the same defaults: all columns ("*"), and Nothing for the
    ''' parameter, value, operator, group-by and order lists when the caller omits them.
    ''' </summary>
    Function GetDynamicReportData(v_iType As Integer, v_sTableName As String, Optional v_sColList As String = "*", Optional v_sParamList As String = Nothing, Optional v_sParamValList As String = Nothing, Optional v_sOperatorList As String = Nothing, Optional v_sGroupByList As String = Nothing, Optional v_sOrderList As String = Nothing) As DataTable Implements IRadarReportService.GetDynamicReportData
        Dim CR As New ClassReport
        GetDynamicReportData = CR.GetDynamicReportData(v_iType, v_sTableName, v_sColList, v_sParamList, v_sParamValList, v_sOperatorList, v_sGroupByList, v_sOrderList)
    End Function


    Function GetUnGroupedReport() As dsSDFGeneral.paaDORDAVIORepWizSDFSelectUngroupReportIDDataTable Implements IRadarReportService.GetUnGroupedReport
        Dim dtRpComp As New dsSDFGeneral.paaDORDAVIORepWizSDFSelectUngroupReportIDDataTable
        Dim dRpComp As New dsSDFGeneralTableAdapters.paaDORDAVIORepWizSDFSelectUngroupReportIDTableAdapter
        dRpComp.Connection = FendarenCommon.GetConnection
        dtRpComp = dRpComp.GetData
        Return dtRpComp
    End Function

    ''' <summary>
    ''' Removes one group from _ReportWizardTree by its ID.
    ''' </summary>
    Function RemoveReportGroup(v_iRptID As Integer) As Boolean Implements IRadarReportService.RemoveReportGroup
        Dim dReportGroup As New dsSDFGeneralTableAdapters._ReportWizardTreeTableAdapter
        dReportGroup.Connection = FendarenCommon.GetConnection
        ' Only v_iRptID comes from the caller; fixed empty strings and zeros fill the adapter's
        ' other Delete parameters.
        dReportGroup.Delete(v_iRptID, "", 0, "", 0, "")
        ' True is returned whenever Delete does not throw, and the affected-row count is ignored,
        ' so an ID that matches nothing still reports True.
        Return True
    End Function

    ''' <summary>
    ''' The group rows and the report list for the group are passed together, so
    ''' ClassReport.SaveReportGroup receives both in one call.
    ''' </summary>
    Sub SaveReportGroup(ByVal v_DT As DataTable, v_DT_ReportList As DataTable) Implements IRadarReportService.SaveReportGroup
        Dim CR As New ClassReport
        CR.SaveReportGroup(v_DT, v_DT_ReportList)
    End Sub

    Function GetColumnList(v_sName As String) As DataTable Implements IRadarReportService.GetColumnList
        Dim CR As New ClassReport
        GetColumnList = CR.GetColumnList(v_sName)
    End Function

    Function GetReportType(v_sRptType As String) As dsSDFGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable Implements IRadarReportService.GetReportType
        Dim CR As New ClassReport
        Return CR.GetReportType(v_sRptType)
    End Function


    Sub UpdateRptType(v_sRptType As String, v_sDesc As String, v_sAssociate As String) Implements IRadarReportService.UpdateRptType
        Dim CR As New ClassReport
        CR.UpdateRptType(v_sRptType, v_sDesc, v_sAssociate)
    End Sub

    ''' <summary>
    ''' v_sFileStream defaults to an empty string, so a template can be created without file
    ''' content.
    ''' </summary>
    Sub CreateRptTemplate(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, v_sTableName As String, v_sProc As String, v_sParam As String, v_sDisplay As String, v_sOperator As String, v_sVal As String, v_sLink As String, Optional ByVal v_sFileStream As String = "") Implements IRadarReportService.CreateRptTemplate
        Dim CR As New ClassReport
        CR.CreateRptTemplate(v_sRptName, v_sRptType, v_sRptTitle, v_sTableName, v_sProc, v_sParam, v_sDisplay, v_sOperator, v_sVal, v_sLink, v_sFileStream)
    End Sub

    Sub DeleteRptTemplate(ByVal v_sRptName As String) Implements IRadarReportService.DeleteRptTemplate
        Dim CR As New ClassReport
        CR.DeleteRptTemplate(v_sRptName)
    End Sub

    ''' <summary>
    ''' Reads saved template rows by name straight from the adapter, while creating, deleting and
    ''' saving template files go through ClassReport.
    ''' </summary>
    Function GetReportTemplateByName(ByVal v_sRptName As String) As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable Implements IRadarReportService.GetReportTemplateByName
        Dim dRptTemp As New dsSDFGeneralTableAdapters.aaDORDAVIORptWizardTemplateSaveTableAdapter
        dRptTemp.Connection = FendarenCommon.GetConnection
        Return dRptTemp.GetDataByRptName(v_sRptName)
    End Function

    Sub SaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String) Implements IRadarReportService.SaveUserDefinedRptFile
        Dim CR As New ClassReport
        CR.SaveUserDefinedRptFile(v_sRptName, v_sFileStream)
    End Sub

    Sub UserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String) Implements IRadarReportService.UserReportParamTag
        Dim CR As New ClassReport
        CR.UserReportParamTag(v_sRptName, v_sParamList, v_sParamTag, v_sControl, v_sDefVal)
    End Sub

    Sub UserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String) Implements IRadarReportService.UserReportSecurityAssign
        Dim CR As New ClassReport
        CR.UserReportSecurityAssign(v_sRptName, v_sEditorList, v_sViewerList)
    End Sub

    ''' <summary>
    ''' Builds the caller's report list for v_sListType (upper-cased before the query) from one
    ''' GetDataList call per user row, keeping the first name seen for each report.
    ''' </summary>
    Function GetUserDefinedReportList(ByVal v_sListType As String) As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable Implements IRadarReportService.GetUserDefinedReportList
        Dim daRpt As New dsClReportWizardTableAdapters.paaDORDAVIORptWizardTemplateSaveGetListTableAdapter
        Dim daUser As New dsClSecurityTableAdapters._User_UserRoleTableAdapter
        Dim tblRpt As New dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
        Dim tblUser As New dsClSecurity._User_UserRoleDataTable

        daUser.Connection = FendarenCommon.GetConnection
        daRpt.Connection = FendarenCommon.GetConnection
        ' GetDesc finds the _User U_ID equal to the WCF caller's identity name, and that value
        ' keys the user-role query.
        tblUser = daUser.GetDataByUserID(FendarenUtility.GetDesc("U_ID", "_User", "U_ID", ServiceSecurityContext.Current.PrimaryIdentity.Name, ""))

        ' GetDataList runs once for each returned user row, using that row's U_ID; with no rows
        ' the loop is skipped and an empty table is returned.
        For i = 0 To tblUser.Rows.Count - 1
            If i = 0 Then
                ' The first result is merged as is, so any duplicate names within it are kept;
                ' later results add only names not already present.
                tblRpt.Merge(daRpt.GetDataList(tblUser(i).U_ID.ToString, UCase(v_sListType)))
            Else
                For Each r As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListRow In daRpt.GetDataList(tblUser(i).U_ID.ToString, UCase(v_sListType))
                    ' Single quotes are doubled so the name forms a valid literal in the
                    ' DataTable.Select filter; for example Q1's List becomes 'Q1''s List'.
                    If tblRpt.Select("vaRptName='" + r.vaRptName.Replace("'", "''") + "'").Length = 0 Then
                        tblRpt.ImportRow(r)
                    End If
                Next
            End If
        Next
        Return tblRpt
    End Function

    Function GetUserList() As DataTable Implements IRadarReportService.GetUserList
        Dim CR As New ClassReport
        Return CR.GetUserList
    End Function

    Function GetProcSetting(ByVal v_sProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable Implements IRadarReportService.GetProcSetting
        Dim CR As New ClassReport
        GetProcSetting = CR.GetProcSetting(v_sProcName)
    End Function

    Sub SaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String) Implements IRadarReportService.SaveProcSetting
        Dim CR As New ClassReport
        CR.SaveProcSetting(v_sProcName, v_sType, v_sExternalLink, v_sParam, v_sAutoValue, v_sPath, v_sTemplate, v_sFileFormat, v_sDefValue, v_sCaption)
    End Sub

    Sub DeleteRptType(ByVal v_sRptType As String) Implements IRadarReportService.DeleteRptType
        Dim CR As New ClassReport
        CR.DeleteRptType(v_sRptType)
    End Sub

    Sub DeleteProcSetting(ByVal v_sProc As String) Implements IRadarReportService.DeleteProcSetting
        Dim CR As New ClassReport
        CR.DeleteProcSetting(v_sProc)
    End Sub

    ''' <summary>
    ''' r_DT is optional and ByRef, so ClassReport.ReportTrack can pass a dependency-list table back
    ''' to the caller through it; when omitted it starts as Nothing.
    ''' </summary>
    Sub ReportTrack(v_sFunction As String, Optional ByRef r_DT As dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable = Nothing) Implements IRadarReportService.ReportTrack
        Dim CR As New ClassReport
        CR.ReportTrack(v_sFunction, r_DT)
    End Sub

    ''' <summary>
    ''' Filters dependency rows by report name and stored-procedure name together in one adapter
    ''' query.
    ''' </summary>
    Function GetRptDataDependencyList(v_sRptName As String, v_sSPName As String) As dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable Implements IRadarReportService.GetRptDataDependencyList
        Dim dtDep As New dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable
        Dim dDep As New dsSDFGeneralTableAdapters.aaDORDAVIORptDataDependencyListTableAdapter

        dDep.Connection = FendarenCommon.GetConnection
        dtDep = dDep.GetDataByRptNameNSP(v_sRptName, v_sSPName)
        Return dtDep
    End Function

    ''' <summary>
    ''' Returns a collate task's setting rows; GetCollateParambyTaskID returns the same task's
    ''' parameter rows, which carry a report ID and a sequence.
    ''' </summary>
    Function GetCollateParamSettingbyTaskID(ByVal v_iTaskID As Integer) As dsSDFGeneral._CollateParamSettingDataTable Implements IRadarReportService.GetCollateParamSettingbyTaskID
        Dim dt As New dsSDFGeneral._CollateParamSettingDataTable
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamSettingTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        Return dTable.GetDataByTaskID(v_iTaskID)
    End Function

    Function GetCollateParambyTaskID(ByVal v_iTaskID As Integer) As dsSDFGeneral._CollateParamDataTable Implements IRadarReportService.GetCollateParambyTaskID
        Dim dt As New dsSDFGeneral._CollateParamDataTable
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        Return dTable.GetDataByTaskID(v_iTaskID)
    End Function

    ''' <summary>
    ''' Returns the address rows of one mail group from _RptMailList.
    ''' </summary>
    Function GetCollateEmailByMailGroup(ByVal v_sMailGroup As String) As dsSDFGeneral._RptMailListDataTable Implements IRadarReportService.GetCollateEmailByMailGroup
        Dim dt As New dsSDFGeneral._RptMailListDataTable
        Dim dTable As New dsSDFGeneralTableAdapters._RptMailListTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        Return dTable.GetDataByMailGroup(v_sMailGroup)
    End Function

    ''' <summary>
    ''' Collate data lives in three tables: settings (_CollateParamSetting), parameter rows
    ''' (_CollateParam) and mail groups (_RptMailList). Each has insert and delete wrappers here,
    ''' and settings and mail groups also have update wrappers. Every wrapper issues one adapter
    ''' command and returns nothing to the caller.
    ''' </summary>
    Sub InsertCollateParamSetting(v_sUserID As String, v_sTaskName As String, v_sParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String) Implements IRadarReportService.InsertCollateParamSetting
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamSettingTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateParamSettingInsert(v_sUserID, v_sTaskName, v_sParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup)
    End Sub
    Sub InsertCollateParam(v_iTaskID As Integer, v_sReportID As String, v_sParameter As String, v_iSequence As Integer) Implements IRadarReportService.InsertCollateParam
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateParamInsert(v_iTaskID, v_sReportID, v_sParameter, v_iSequence)
    End Sub

    Sub InsertCollateEmail(v_sMailGroup As String, v_sDesc As String, v_sEmail As String, v_sType As String) Implements IRadarReportService.InsertCollateEmail
        Dim dTable As New dsSDFGeneralTableAdapters._RptMailListTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateEmailInsert(v_sMailGroup, v_sDesc, v_sEmail, v_sType)
    End Sub

    ''' <summary>
    ''' Both the new v_sMailGroup and v_sOriginalMailGroup are sent to the update command, so the
    ''' command receives the old group name as well as the new one.
    ''' </summary>
    Sub UpdateCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String) Implements IRadarReportService.UpdateCollateEmail
        Dim dTable As New dsSDFGeneralTableAdapters._RptMailListTableAdapter
        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateEmailUpdate(v_sMailGroup, v_sDesc, v_sEmail, v_sOriginalMailGroup, v_sType)
    End Sub


    ''' <summary>
    ''' The delete command takes both the task ID and the task name, and both are passed unchanged.
    ''' </summary>
    Sub DeleteCollateParamSetting(v_iTaskID As Integer, v_sTaskName As String) Implements IRadarReportService.DeleteCollateParamSetting
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamSettingTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateParamSettingDelete(v_iTaskID, v_sTaskName)
    End Sub
    Sub DeleteCollateParam(v_iTaskID As Integer) Implements IRadarReportService.DeleteCollateParam
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateParamDelete(v_iTaskID)
    End Sub

    Public Sub DeleteCollateEmail(v_sMailGroup As String) Implements IRadarReportService.DeleteCollateEmail
        Dim dTable As New dsSDFGeneralTableAdapters._RptMailListTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateEmailDelete(v_sMailGroup)
    End Sub

    Public Sub UpdateCollateParamSetting(v_sTaskName As String, v_sParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_iTaskID As Integer) Implements IRadarReportService.UpdateCollateParamSetting
        Dim dTable As New dsSDFGeneralTableAdapters._CollateParamSettingTableAdapter

        dTable.Connection = FendarenCommon.GetConnection
        dTable.CollateParamSettingUpdate(v_sTaskName, v_sParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_iTaskID)
    End Sub
    ''' <summary>
    ''' All fifteen arguments go to one stored-procedure call made through GetData. The returned
    ''' table is discarded, so callers see only what the procedure does in the database;
    ''' v_sFunction, v_iDelete and v_sOriginalTaskName are passed through for the procedure to
    ''' interpret.
    ''' </summary>
    Sub CollateParamUpdateInsert(v_iTaskID As Integer, v_sTaskName As String, v_sStandardParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_sUserID As String, v_sReportID As String, v_sParameter As String, v_iSequence As Integer, v_sFunction As String, v_iDelete As Integer, v_sOriginalTaskName As String) Implements IRadarReportService.CollateParamUpdateInsert
        Dim da As New dsSDFGeneralTableAdapters.sp_CollateParamInsertUpdateTableAdapter

        da.Connection = FendarenCommon.GetConnection
        da.GetData(v_iTaskID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_sUserID, v_sReportID, v_sParameter, v_iSequence, v_sFunction, v_iDelete, v_sOriginalTaskName)
    End Sub

#Region "HA3397_User Report"

    ''' <summary>
    ''' The company comes from g_CompanyID rather than from the caller, and is passed third, between
    ''' the fund group and the product type.
    ''' </summary>
    Function PortfolioTrnDetails(v_dtValDate As Date, v_sFundGrp As String, v_sProductType As String) As DsProBndBo.sp_RPTMSTTRNDetailsDataTable Implements IRadarReportService.PortfolioTrnDetails
        Dim da As New DsProBndBoTableAdapters.sp_RPTMSTTRNDetailsTableAdapter
        Dim dt As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
        da.Connection = FendarenCommon.GetConnection
        dt = da.GetData(v_dtValDate, v_sFundGrp, g_CompanyID, v_sProductType)
        Return dt
    End Function

    Public Function GetaaDORDAVIORptQuerySdfByRepID(v_sRepID As String) As dsClReportWizard.aaDORDAVIORptQuerySdfDataTable Implements IRadarReportService.GetaaDORDAVIORptQuerySdfByRepID
        Dim dTable As New dsClReportWizardTableAdapters.aaDORDAVIORptQuerySdfTableAdapter
        Dim tblSdf As dsClReportWizard.aaDORDAVIORptQuerySdfDataTable
        dTable.Connection = FendarenCommon.GetConnection
        tblSdf = dTable.GetDataByRepID(v_sRepID)
        Return tblSdf
    End Function

    ''' <summary>
    ''' Replaces the query row for a report. If a row exists for this report and table name, all
    ''' rows for sRepID are deleted, because DeleteTableNSource takes only the report ID, and then
    ''' the new row is inserted.
    ''' </summary>
    Sub InsertReportTableRecord(sRepID As String, sTableName As String, sQuery As String, sType As String, KeyinDate As Date, KeyInBy As String) Implements IRadarReportService.InsertReportTableRecord
        Dim daRepTable As New dsClReportWizardTableAdapters.aaDORDAVIORptQuerySdfTableAdapter
        Dim daUserGroup As New dsClSecurityTableAdapters.v_UserRolePermissionTableAdapter
        daRepTable.Connection = FendarenCommon.GetConnection
        daUserGroup.Connection = FendarenCommon.GetConnection

        Dim tblRepTable As New dsClReportWizard.aaDORDAVIORptQuerySdfDataTable

        tblRepTable = daRepTable.GetDataByIdNTable(sRepID, sTableName)
        ' If the report has rows only under a different table name, nothing is deleted and the
        ' insert adds a row next to them.
        If tblRepTable.Rows.Count <> 0 Then
            daRepTable.DeleteTableNSource(sRepID)
        End If
        daRepTable.InsertReportNSource(sRepID, sTableName, sQuery, sType, KeyinDate, KeyInBy)
    End Sub

    ''' <summary>
    ''' Deletes only after GetDataByRepID finds at least one row for sRepID.
    ''' </summary>
    Sub DeleteReportTableRecord(sRepID As String) Implements IRadarReportService.DeleteReportTableRecord
        Dim daReportTable As New dsClReportWizardTableAdapters.aaDORDAVIORptQuerySdfTableAdapter

        daReportTable.Connection = FendarenCommon.GetConnection
        Dim tblRepTable As New dsClReportWizard.aaDORDAVIORptQuerySdfDataTable
        tblRepTable = daReportTable.GetDataByRepID(sRepID)
        If tblRepTable.Rows.Count <> 0 Then daReportTable.DeleteTableNSource(sRepID)
    End Sub

    Public Function GetReportQueryData(v_sQuery As String) As dsClReportWizard.RepQueryDataTable Implements IRadarReportService.GetReportQueryData
        Dim dRepQry As New dsClReportWizardTableAdapters.RepQueryTableAdapter
        Dim tblRepQry As dsClReportWizard.RepQueryDataTable
        dRepQry.Connection = FendarenCommon.GetConnection
        tblRepQry = dRepQry.GetData(v_sQuery)
        Return tblRepQry
    End Function

    ''' <summary>
    ''' Concatenates the company's CrystalReportPath setting with the stored path and adds no
    ''' separator, so one of them must supply it; for example "Reports\" plus "Sales.rpt" gives
    ''' "Reports\Sales.rpt".
    ''' </summary>
    Public Function GetReportPathByRepID(v_sRepID As String) As String Implements IRadarReportService.GetReportPathByRepID
        Dim daRepPath As New dsSDFGeneralTableAdapters.aaDORDAVIORepWizSdfTableAdapter
        daRepPath.Connection = FendarenCommon.GetConnection
        GetReportPathByRepID = FendarenUtility.GetSetting(g_CompanyID, "CrystalReportPath") + daRepPath.GetReportPathByRepID(v_sRepID)
    End Function

#End Region

    ''' <summary>
    ''' Calls the same procedure as GetDxReportTreeListWithPermission, but passes an empty user ID
    ''' instead of one supplied by the caller.
    ''' </summary>
    Function GetDxReportTreeList() As dsClReportWizard._ReportWizardTreeDataTable Implements IRadarReportService.GetDxReportTreeList
        Dim dRepWizTree As New dsClReportWizardTableAdapters._ReportWizardTreeTableAdapter
        Dim tblRepWizTree As dsClReportWizard._ReportWizardTreeDataTable

        dRepWizTree.Connection = FendarenCommon.GetConnection
        tblRepWizTree = dRepWizTree.p_ReportWizardTree_GetDxReportWithPermission("")

        Return tblRepWizTree
    End Function

    Function GetDxReportTreeListWithPermission(UserId As String) As dsClReportWizard._ReportWizardTreeDataTable Implements IRadarReportService.GetDxReportTreeListWithPermission
        Dim dRepWizTree As New dsClReportWizardTableAdapters._ReportWizardTreeTableAdapter
        Dim tblRepWizTree As dsClReportWizard._ReportWizardTreeDataTable

        dRepWizTree.Connection = FendarenCommon.GetConnection
        tblRepWizTree = dRepWizTree.p_ReportWizardTree_GetDxReportWithPermission(UserId)

        Return tblRepWizTree
    End Function
End Class
End Namespace
