' Declares the WCF service contract for loans: sec agent and borrower reference data, loan
' applications with their master rows and collateral, holdings and transactions, reversals,
' projected repayment schedules, frequency and payment-structure lookups, and aging analysis.
' Every member is a request-reply operation that declares ServiceFault, and ExceptionShielding
' routes unhandled service exceptions into faults through Enterprise Library. The Get and Update
' pairs for sec agents and borrowers read and take the same typed table, so a client can send back
' a table it has read and edited.
Imports System.Data
Imports System.Data.SqlClient
Imports CALDANOProProject.DAL
Imports System.ServiceModel
Imports System.Transactions
Imports DSProLon
Imports RiskkSvc.DSProLonBo
Imports DSProLonT25
Imports DevExpress.Spreadsheet
Imports System.Math
Imports WeknowUdont
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IRadarLoanService
        '------------------------Sec Agency-------------------------------------
#Region "Sec Agency"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSecAgentCode(ByVal v_sSecAgentCode As String) As BoLonSecAgentSdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateSecAgentCode(ByVal v_DT As BoLonSecAgentSdfDataTable)
#End Region

        '------------------------Borrower-------------------------------------
#Region "Borrower"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBorrowerCode(ByVal v_sBorrowerCode As String) As BoLonBorrowerSdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateBorrowerCode(ByVal v_DT As BoLonBorrowerSdfDataTable)
#End Region

        '------------------------Application-------------------------------------
#Region "Application"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanAppDetails(ByVal v_sLoanAccCode As String) As BoLonApplicationSdfDataTable

        ''' <summary>
        ''' The Optional defaults are filled in by the VB compiler at the call site, so only callers
        ''' compiled against this interface get them. WCF sends whatever value arrives, Nothing
        ''' included, so ov_DTCollateral may be empty even when v_bUpdCollateral is True.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateLonApp(ByVal v_DT As BoLonApplicationSdfDataTable, ByVal v_bUpdCollateral As Boolean, Optional ByVal ov_sLoanAccCode As String = Nothing, Optional ByVal ov_DTCollateral As DSProLonBo.BoLonCollateralMstDataTable = Nothing)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanAppByLoanAccCodeNAppDate(ByVal v_sLoanAccCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date,
                                                 ByVal v_sStatus As String) As DSProLonBo.pvGetLoanAppDataForApprovalDataTable

        ''' <summary>
        ''' The application table and its master table travel together in one request message.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateLonAppMst(ByVal v_DTApp As BoLonApplicationSdfDataTable, ByVal v_DTAppMst As DSProLonBo.BoLonApplicationMstSdfDataTable) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanAppMstByAccCode(ByVal v_sLoanAccCode As String) As BoLonApplicationMstSdfDataTable

        ''' <summary>
        ''' Maps a frequency code to an Integer index. GetFreqDesc maps a code to display text, and
        ''' GetPymtStructure maps an index to a String.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFreqSelectedIndex(ByVal v_sCalcFreq As String) As Integer

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanAppMstByAccCodeView(ByVal v_sLoanAccCode As String) As DSProLonBo.pvBoLonApplicationMstSdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurLoanHolding(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable

        ''' <summary>
        ''' Takes the same arguments as GetCurLoanHolding plus a maturity date, and returns the same
        ''' table type.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurLoanHoldingForLoanMaturity(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dtMaturityDate As Date) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanTrn(ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sTrnCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        ''' <summary>
        ''' The untyped table needs a TableName to serialize. This takes both an accounting date and
        ''' a reversal date, while ReverseGENEvent takes only the reversal date.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ReverseLoanEvent(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

#End Region

        '------------------------Collateral-------------------------------------
#Region "Collateral"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCollateralMst(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonCollateralMstDataTable
#End Region

        '------------------------Repayment Schedule-------------------------------------
#Region "Repayment Schedule"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLoanProjSchedule(ByVal v_sLoanAccCode As String, ByVal v_dtCFDate As Date) As DSProLonBo.spGenLoanProjScheduleDataTable
#End Region

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFreqDesc(ByVal v_sFreq As String) As String

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPymtStructure(ByVal v_iPymtIndex As Integer) As String

        ''' <summary>
        ''' v_iTenor is a bare Integer with no unit or range fixed by the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GenAgingAnalysis(ByVal v_dtValueDate As Date, ByVal v_iTenor As Integer, ByVal v_sLoanAccCode As String) As DSProLonBo.spLonAgingAnalysisDataTable


    End Interface

End Namespace
