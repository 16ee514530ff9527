' Declares a WCF service contract for SDF accounting reference data, including the GL chart, GL
' map library, payment modes, financial institutions, settlement codes, asset classes, bank
' accounts, fee accruals, GL asset financial groups and end-of-month PM fee accruals. Reads return
' typed dsSDFAccounting data tables. Writes either take a whole typed table and return nothing, or
' take scalar fields or a table and return a Boolean. ExceptionShielding on the interface passes
' unhandled exceptions through the Enterprise Library shielding policy, and each operation
' declares ServiceFault, so callers should treat that fault as the failure path.
Imports System.ServiceModel
Imports ValmeLor
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
''' <summary>
''' Adding an operation here needs both OperationContract and the FaultContract line to match the
''' rest, otherwise clients are not told that ServiceFault can arrive from it.
''' </summary>
<ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFAccountingService

#Region "GL Chart"
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLChart() As dsSDFAccounting.BoAAAGLChartSdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As dsSDFAccounting.BoAAAGLChartSdfDataTable

    ''' <summary>
    ''' Takes each GL chart column as a separate argument rather than a table. v_sValGL is a Boolean
    ''' despite its string-style prefix, and the three flags are Short values, so callers must pass
    ''' numbers rather than text for them.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean

    ''' <summary>
    ''' Both GL chart lookups for MJ return the same pBoAAAGLChartSdfSelectForMJ table shape, and
    ''' the _Search variant differs only by the extra v_strKey filter argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLChartForMJ(v_strFundCode As String, v_strCurrency As String) As dsSDFAccounting.pBoAAAGLChartSdfSelectForMJDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLChartForMJ_Search(v_strFundCode As String, v_strCurrency As String, v_strKey As String) As dsSDFAccounting.pBoAAAGLChartSdfSelectForMJDataTable
#End Region

#Region "GLMapLibrary"
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLMapLibCode(ByVal GLMapCode As String) As dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable

    ''' <summary>
    ''' Returns the same BoAAAGLMapLibrarySdf table as GetGLMapLibCode but is keyed by a prefix
    ''' string instead of a full map code.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDataByPrefix(ByVal prefix As String) As dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable
#End Region

#Region "PaymentMode"
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPaymentMode() As dsSDFAccounting.aaDORDAVIOPaymentModeSdfDataTable

    ''' <summary>
    ''' v_sTop is passed as a String, not a number, so any row-limit meaning is applied by the
    ''' implementation rather than by the contract type.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As dsSDFAccounting.paaDORDAVIOPaymentModeSdfLookUpDataTable
#End Region

#Region "Financial Institution"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFinancialInstitution() As dsSDFAccounting.aaDORDAVIOFinancialInstSdfDataTable

#End Region

#Region "Settlement Code"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSettlementCode() As dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable

#End Region

#Region "Asset Class"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAssetClass() As dsSDFAccounting.aaDORDAVIOAssetClassSdfDataTable

#End Region

#Region "BankAccount"
    ''' <summary>
    ''' The three bank account reads return three different table types, each tied to its own
    ''' dsSDFAccounting table, so results from one cannot be passed to UpdateBankAcc unless they are
    ''' the aaDORDAVIOBankAccountSdfSql table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As dsSDFAccounting.paaDORDAVIOBankAccountSdfSelectByPaymentEntityDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As dsSDFAccounting.paaDORDAVIOBankAccSdfLookupByPaymentEntityDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetDataByBankAcc(ByVal BankAcc As String) As dsSDFAccounting.aaDORDAVIOBankAccountSdfSqlDataTable

    ''' <summary>
    ''' Declared as a Sub, so a failed bank account update reaches the client only as a
    ''' ServiceFault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBankAcc(ByVal v_DT As dsSDFAccounting.aaDORDAVIOBankAccountSdfSqlDataTable)

#End Region

#Region "FeeAccrual"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFeeAccrualListByFund(v_sFundCode As String) As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable

    ''' <summary>
    ''' Takes the same BoDORDAVIOFeeAccrualSdf table type that GetFeeAccrualListByFund and
    ''' GetFeeAccrualDetByFundNFeeType return, so a fetched table can be edited and sent back here.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateFeeAccrualList(ByVal v_DT As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable

    ''' <summary>
    ''' Same parameters as GetTempAccrualDateByFundGrpFeeNDate. The two differ only in the returned
    ''' table, BoDORDAVIOFeeAccrualTrnHst here versus BoDORDAVIOFeeAccrualTempTrn there.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAccrualDateByFundGrpFeeNDate(v_sFundGrpCode As String, v_sFeeType As String, v_dtStartDate As Date, v_dtEndDate As Date) As dsSDFAccounting.BoDORDAVIOFeeAccrualTrnHstDataTable

    ''' <summary>
    ''' Takes its date range as a separate start date and end date passed as Date values.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetTempAccrualDateByFundGrpFeeNDate(v_sFundGrpCode As String, v_sFeeType As String, v_dtStartDate As Date, v_dtEndDate As Date) As dsSDFAccounting.BoDORDAVIOFeeAccrualTempTrnDataTable

#End Region

#Region "GLAssetFinGrpSDF"

    ''' <summary>
    ''' Get GL Base Data 
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLAssetFinGrpData(v_sGLCode As String, v_sAssetAccType As String, v_sRptGrp3ID As String) As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable

    ''' <summary>
    ''' Get GLAssetGrp Sdf Base By GLCode
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGLAssetFinGrpByGLNRptGrp(v_sGLCode As String, v_sRptGrp3ID As String) As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable

    ''' <summary>
    ''' Update to Sdf Table
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateGLAssetFinGrpSdf(v_DT As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable)

#End Region

#Region "PMFeeAccrual"

    ''' <summary>
    ''' Reads EOM fee accrual history by fund group and date range through the
    ''' pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate table, which has a different type from the
    ''' BoDORDAVIOFeeAccrualEOMTmpPmt table that CreatePMPmtJournal expects.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFAccounting.pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable

    ''' <summary>
    ''' Unlike the other table writes in this contract, this returns a Boolean, so callers get a
    ''' result flag as well as the ServiceFault path.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function CreatePMPmtJournal(v_DT As dsSDFAccounting.BoDORDAVIOFeeAccrualEOMTmpPmtDataTable) As Boolean

#End Region

End Interface
End Namespace
