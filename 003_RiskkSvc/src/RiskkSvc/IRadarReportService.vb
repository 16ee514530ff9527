' Declares the WCF contract behind a report wizard. Clients define reports with their parameters,
' queries, types, templates and procedure settings, arrange them in a tree that can be filtered by
' user, and fetch report data. A second group of operations manages collate tasks: a task's
' settings, its sequenced report parameters and mail groups with their email addresses, editable
' call by call or through one combined call. Results come back as typed tables from dsSDFGeneral,
' dsClReportWizard and DsProBndBo, or as an untyped DataTable where the columns are not fixed.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF


Namespace RiskkSvc
''' <summary>
''' As in the property contract, exceptions are mapped to ServiceFault only if a policy named "WCF
''' Exception Shielding" exists in configuration.
''' </summary>
<ServiceContract()>
<ExceptionShielding("WCF Exception Shielding")>
Public Interface IRadarReportService

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportWizardRecord(qRepID As String) As dsSDFGeneral.aaDORDAVIORepWizSdfDataTable
    ''' <summary>
    ''' Connection details come back as a bare string array, so callers depend on the element
    ''' positions the implementation fills.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetConnectionInfo() As String()
    ''' <summary>
    ''' Update and Insert take overlapping fields in different orders: the report ID is near the end
    ''' here and first in Insert. Most arguments are strings, so a swapped argument still compiles.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateReportWizardRecord(sCaption As String, sCtlType As String, sDefValue As String, sParamName As String, sSubSearch As String, sVisible As String, KeyinDate As Date, KeyInBy As String, RepID As String, v_sRptPath As String, v_sRepDesc As String)
    ''' <summary>
    ''' sRepPath is ByRef, so WCF sends its value with the request and returns the service's final
    ''' value in the reply. The caller's variable can therefore change after the call.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertReportWizardRecord(sRepID As String, sRepDesc As String, sCaption As String, sCtlType As String, sDefValue As String, sParamName As String, ByRef sRepPath As String, sSubSearch As String, sVisible As String, KeyinDate As Date, KeyInBy As String)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteReportWizardRecord(sRepID As String)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRepWizardLookUp(qRepID As String, v_sSelectTop As String) As dsSDFGeneral.paaDORDAVIORepWizLookUpDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportWizardTree() As dsClReportWizard._ReportWizardTreeDataTable

    ''' <summary>
    ''' Returns the same tree table type as GetReportWizardTree, with the user ID as the only input.
    ''' The Dx tree pair at the end follows the same pattern.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportWizardTreeWithPermission(userId As String) As dsClReportWizard._ReportWizardTreeDataTable

    ''' <summary>
    ''' The optional defaults ("*" for columns, Nothing for the rest) help only callers bound to
    ''' this interface in code. WSDL carries no default values, so generated proxies must pass every
    ''' argument. Each list travels as one string. The untyped DataTable result needs a TableName,
    ''' or DataContract serialization fails.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDynamicReportData(v_iType As Integer, v_sTableName As String, Optional v_sColList As String = "*", Optional v_sParamList As String = Nothing, Optional v_sParamValList As String = Nothing, Optional v_sOperatorList As String = Nothing, Optional v_sGroupByList As String = Nothing, Optional v_sOrderList As String = Nothing) As DataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUnGroupedReport() As dsSDFGeneral.paaDORDAVIORepWizSDFSelectUngroupReportIDDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function RemoveReportGroup(v_iRptID As Integer) As Boolean

    ''' <summary>
    ''' Both arguments are untyped DataTables, and each must have a TableName set before it can be
    ''' serialized over WCF.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SaveReportGroup(v_DT As DataTable, v_DT_ReportList As DataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetColumnList(v_sName As String) As DataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportType(v_sRptType As String) As dsSDFGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateRptType(v_sRptType As String, v_sDesc As String, v_sAssociate As String)

    ''' <summary>
    ''' v_sFileStream carries the template file content as a string and defaults to empty. The same
    ''' caveat about defaults and generated proxies applies here.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub CreateRptTemplate(v_sRptName As String, v_sRptType As String, v_sRptTitle As String, v_sTableName As String, v_sProc As String, v_sParam As String, v_sDisplay As String, v_sOperator As String, v_sVal As String, v_sLink As String, Optional v_sFileStream As String = "")

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteRptTemplate(v_sRptName As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportTemplateByName(v_sRptName As String) As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable

    ''' <summary>
    ''' The report file again travels as a single string, so its whole content goes in one message
    ''' and must fit the binding's message size limits.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SaveUserDefinedRptFile(v_sRptName As String, v_sFileStream As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UserReportParamTag(v_sRptName As String, v_sParamList As String, v_sParamTag As String, v_sControl As String, v_sDefVal As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UserReportSecurityAssign(v_sRptName As String, v_sEditorList As String, v_sViewerList As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUserDefinedReportList(v_sListType As String) As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetProcSetting(v_sProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub SaveProcSetting(v_sProcName As String, v_sType As String, v_sExternalLink As String, v_sParam As String, v_sAutoValue As String, v_sPath As String, v_sTemplate As String, v_sFileFormat As String, v_sDefValue As String, v_sCaption As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteRptType(v_sRptType As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteProcSetting(v_sProc As String)

    ''' <summary>
    ''' r_DT is Optional and ByRef, so WCF sends it both ways and the caller receives whatever table
    ''' the service leaves in it. Through a generated proxy it becomes a required ref argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub ReportTrack(v_sFunction As String, Optional ByRef r_DT As dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable = Nothing)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetRptDataDependencyList(v_sRptName As String, v_sSPName As String) As dsSDFGeneral.aaDORDAVIORptDataDependencyListDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCollateParamSettingbyTaskID(v_iTaskID As Integer) As dsSDFGeneral._CollateParamSettingDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCollateParambyTaskID(v_iTaskID As Integer) As dsSDFGeneral._CollateParamDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCollateEmailByMailGroup(v_iMailGroup As String) As dsSDFGeneral._RptMailListDataTable

    ''' <summary>
    ''' Insert takes a user ID but no task ID, while UpdateCollateParamSetting and
    ''' DeleteCollateParamSetting take v_iTaskID.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertCollateParamSetting(v_sUserID As String, v_sTaskName As String, v_sStandardParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertCollateParam(v_iTaskID As Integer, v_sReportID As String, v_sParameter As String, v_iSequence As Integer)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertCollateEmail(v_sMailGroup As String, v_sDesc As String, v_sEmail As String, v_sType As String)

    ''' <summary>
    ''' Takes both v_sMailGroup and v_sOriginalMailGroup, so the group name itself can be one of the
    ''' values changed.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateCollateEmail(v_sMailGroup As String, v_sDesc As String, v_sEmail As String, v_sOriginalMailGroup As String, v_sType As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteCollateParamSetting(v_iTaskID As Integer, v_sTaskName As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteCollateParam(v_iTaskID As Integer)

    ''' <summary>
    ''' The mail group arrives as a String despite the v_i prefix, matching
    ''' GetCollateEmailByMailGroup.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteCollateEmail(v_iMailGroup As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateCollateParamSetting(v_sTaskName As String, v_sParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_iTaskID As Integer)

    ''' <summary>
    ''' Combines the setting fields of InsertCollateParamSetting and the parameter fields of
    ''' InsertCollateParam with v_sFunction, v_iDelete and v_sOriginalTaskName. Its fifteen
    ''' positional arguments are mostly strings, so a misordered call still compiles.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub CollateParamUpdateInsert(v_iTaskID As Integer, v_sTaskName As String, v_sStandardParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_sUserID As String, v_sReportID As String, v_sParameter As String, v_iSequence As Integer, v_sFunction As String, v_iDelete As Integer, v_sOriginalTaskName As String)

    ''' <summary>
    ''' Another untyped DataTable result, which needs a TableName to serialize.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUserList() As DataTable

    ''' <summary>
    ''' Returns a table from DsProBndBo, filtered by valuation date, fund group and product type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function PortfolioTrnDetails(v_dtValDate As Date, v_sFundGrp As String, v_sProductType As String) As DsProBndBo.sp_RPTMSTTRNDetailsDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetaaDORDAVIORptQuerySdfByRepID(v_sRepID As String) As dsClReportWizard.aaDORDAVIORptQuerySdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertReportTableRecord(sRepID As String, sTableName As String, sQuery As String, sType As String, KeyinDate As Date, KeyInBy As String)
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteReportTableRecord(sRepID As String)
    ''' <summary>
    ''' Takes a query string but returns rows in the fixed RepQuery table shape, unlike
    ''' GetDynamicReportData's untyped result.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportQueryData(ByVal v_sQuery As String) As dsClReportWizard.RepQueryDataTable
    ''' <summary>
    ''' Returns the stored report path as a plain string for a single report ID.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetReportPathByRepID(v_sRepID As String) As String

    ''' <summary>
    ''' The Dx tree operations return the same _ReportWizardTree table type as the wizard tree pair
    ''' above, so one client binding can display either.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDxReportTreeList() As dsClReportWizard._ReportWizardTreeDataTable

    ''' <summary>
    ''' The user ID is the only input that separates this from GetDxReportTreeList, mirroring
    ''' GetReportWizardTreeWithPermission.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDxReportTreeListWithPermission(UserId As String) As dsClReportWizard._ReportWizardTreeDataTable
End Interface

End Namespace
