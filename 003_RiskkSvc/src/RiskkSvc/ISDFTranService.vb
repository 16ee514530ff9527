' Declares the WCF service contract through which clients read and write SDF reference data,
' grouped into regions for strategies, funds, report groups, securities, fund groups, impurity
' ratios, AMLA records, taxpayers, addresses, security wizards and per-product security reads.
' Nearly all data crosses the wire as strongly typed DataTables from dsSDFTran, dsSDFEquity,
' dsSDFBond, dsSDFCash, dsSDFDer, dsProProFo, dsClSetting, dsClReportWizard and dsSDFCompliance,
' so client and service must share the same dataset definitions. Every operation declares
' ServiceFault as its fault contract, and the ExceptionShielding attribute on the interface sends
' unhandled exceptions from the implementation through an Enterprise Library exception policy
' before they reach the caller. No operation sets IsOneWay, so even Sub operations block the
' client until the service finishes and can return a fault.
Imports System.ServiceModel

Imports Microsoft.Practices.EnterpriseLibrary.Common
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc

''' <summary>
''' With no policy name given, ExceptionShielding uses the Enterprise Library default shielding
''' policy, so the matching policy in service configuration decides whether an exception reaches the
''' client as the ServiceFault declared on each operation or as a generic fault.
''' </summary>
<ServiceContract, ExceptionShielding>
Public Interface ISDFTranService

#Region "Stratey SDF"

    ''' <summary>
    ''' The whole typed table is sent, and a DataTable crosses WCF as a DiffGram carrying each row's
    ''' state and original values, so rows the client has already accepted with AcceptChanges arrive
    ''' looking unchanged.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub UpdateStrategy(ByVal v_DT As dsSDFTran.aaDORDAVIOStrategySdfDataTable)

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategySdf() As dsSDFTran.aaDORDAVIOStrategySdfDataTable

    ''' <summary>
    ''' Returns the same table type as GetStrategySdf, so one client-side handler serves both the
    ''' full list and a single-code read.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyByCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaDORDAVIOStrategySdfDataTable

    ''' <summary>
    ''' Parameter names become element names in the WCF message, so renaming DT to match the v_DT
    ''' style of neighbouring operations would break clients generated from the current contract.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub UpdateStrategyStockSdf(ByVal DT As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable)

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyStockSdf() As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable

    ''' <summary>
    ''' Unlike the other strategy-stock reads, this returns the SelectByStrategyExchange table type,
    ''' so its rows can't be handled as aaDORDAVIOStrategyStockSdf rows without mapping them.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable

    ''' <summary>
    ''' Returns a bare Double, which has no null form on the wire, so the contract offers no
    ''' separate marker for a strategy and stock pair that has no value.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
#End Region
#Region "Fund"

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As dsSDFTran.aaDORDAVIOFundSdfDataTable

    ''' <summary>
    ''' All four arguments are value types with no optional form, so every call sends both Boolean
    ''' switches and both Integer values.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As dsSDFTran.aaDORDAVIOFundSdfLookUpDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundByCode(ByVal Code As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundByFundPrefix(ByVal FundPrefix As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub UpdateFund(ByVal DT As dsSDFTran.aaDORDAVIOFundSdfDataTable)

    ''' <summary>
    ''' v_sSelectTop is declared as String, so the contract accepts any text and no numeric range is
    ''' checked at the service boundary; the same holds for the Top arguments of the security and
    ''' fund-group lookups.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As dsSDFTran.paaDORDAVIOFundSdfLookUpDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetAllFundList() As dsSDFTran.paaDORDAVIOFundSdfListDataTable

    ''' <summary>
    ''' The outcome comes back only as a Boolean, and the four target values travel as plain strings
    ''' whose length and emptiness the contract doesn't check.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
#End Region

#Region "Report Grouping"

    ' Report Group
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundRptGrpByFundCode(ByVal FundCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable

    ''' <summary>
    ''' Adding and deleting a report-group assignment return nothing, so a caller learns of failure
    ''' only through a fault.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)

    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable

    ''' <summary>
    ''' Takes the assignment table, the same type the report-group reads return, whereas
    ''' UpdateaaDORDAVIOFundGrpSdf further down writes the fund-group table itself.
    ''' </summary>
    <OperationContract,
          FaultContract(GetType(ServiceFault))>
    Sub UpdateFundGroup(ByVal v_DT As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable)

#End Region

#Region "General"

    <OperationContract,
     FaultContract(GetType(ServiceFault))>
    Sub AddGeneralSecurity(ByVal DT As dsSDFTran.aaDORDAVIOSecuritySdfDataTable)

    ''' <summary>
    ''' The operation name, spelling included, forms the default WCF action clients call, so
    ''' changing it changes the contract for every existing client.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetSecuritysByProductType(ByVal ProductType As String) As dsSDFTran.aaDORDAVIOSecuritySdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetSecurityByStockCode(ByVal StockCode As String) As dsSDFTran.aaDORDAVIOSecuritySdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetProductTypeByStockCode(ByVal StockCode As String) As String

    ''' <summary>
    ''' v_strTop has no ByVal keyword, which in Visual Basic still means it is passed by value, so
    ''' it is a plain input like v_strStockCode.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetSecurityLookUp(ByVal v_strStockCode As String, v_strTop As String) As dsSDFTran.paaDORDAVIOSecuritySdfLookUpDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, v_sProductType As String, v_sSelectTop As String) As dsSDFTran.paaDORDAVIOSecuritySdfLookUpDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetSecurityByInactive99() As dsSDFTran.aaDORDAVIOSecuritySdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetValuationMethod(ByVal v_sProductType As String, v_sSecurityType As String) As String

    ''' <summary>
    ''' These two operations return a table from dsClSetting rather than dsSDFTran, so a client
    ''' needs that dataset's definitions as well.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetBoAAAUPricingField() As dsClSetting.BoAAAUPricingFieldDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As dsClSetting.BoAAAUPricingFieldDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetFundType() As dsSDFTran.aaDORDAVIOFundTypeSdfDataTable

#End Region

#Region "Fund Group"

    ''' <summary>
    ''' GetFundGroup and the filtered reads below return the same aaDORDAVIOFundGrpSdf table type,
    ''' while GetFundGroupLookUp returns a separate lookup table type.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetFundGroup() As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetFundGroupLookUp(ByVal v_sFundGrp As String, v_sTop As String) As dsSDFTran.paaDORDAVIOFundGrpSdfLookUpDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateaaDORDAVIOFundGrpSdf(ByVal v_DT As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable)

#End Region

#Region "Online SDF"

    ''' <summary>
    ''' The reads in this region return the All table types, which differ from the aaDORDAVIOFundSdf
    ''' and aaDORDAVIOSecuritySdf types returned by the fund and security reads above.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetTbl_aaDORDAVIOFundSDF() As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetTbl_aaDORDAVIOFundSDFByFundCode(ByVal v_sFundCode As String) As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetTbl_aaDORDAVIOSecuritySDF() As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetTbl_aaDORDAVIOSecuritySDFByStockCode(ByVal v_sStockCode As String) As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable

#End Region

#Region "Impurity Ratio"

    ''' <summary>
    ''' The impurity-ratio reads return a dsSDFEquity table even though they belong to this
    ''' contract.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetImpRatioByFund(ByVal v_sFundCode As String) As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable

    ''' <summary>
    ''' UpdImpRatio and DeleteImpRatio act on one fund and stock pair given as key values instead of
    ''' a table, and report their result as a Boolean.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean

#End Region

#Region "AMLA"

    <OperationContract,
     FaultContract(GetType(ServiceFault))>
    Sub UpdateAmla(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable)

    <OperationContract,
     FaultContract(GetType(ServiceFault))>
    Function GetAmlaByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAMLAsdfDataTable

#End Region

#Region "Taxpayer"

    ''' <summary>
    ''' Like the other Update operations in the AMLA, taxpayer and address regions, this takes a
    ''' typed table and returns nothing, so success is known only by the absence of a fault.
    ''' </summary>
    <OperationContract,
     FaultContract(GetType(ServiceFault))>
    Sub UpdateTaxPayer(ByVal v_DT As dsSDFTran.aaDORDAVIOTaxPayerSdfDataTable)

    <OperationContract,
     FaultContract(GetType(ServiceFault))>
    Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As dsSDFTran.aaDORDAVIOTaxPayerSdfDataTable

#End Region

#Region "Amla Principal"

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateAmlaPrincipal(ByVal v_DT As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable

    <OperationContract,
    FaultContract(GetType(ServiceFault))>
    Function GetAmlaPrincipalSdf() As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable

#End Region

#Region "Amla Investment Criteria"

    <OperationContract,
    FaultContract(GetType(ServiceFault))>
    Function GetAmlaInvestmentCriteriaSdf() As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateAmlaInvestmentCriteria(ByVal v_DT As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaInvestmentCriteriaByFundCode(ByVal v_Code As String) As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable

#End Region

#Region "Amla Tagging"

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateAmlaTagging(ByVal v_DT As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable

#End Region

#Region "Amla Control Person"

    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Sub UpdateAmlaControlPerson(ByVal v_DT As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaControlPersonByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable

#End Region

#Region "Amla Tax Payer"

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateAmlaTaxPayer(ByVal v_DT As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaTaxPayerByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaTaxPayerByFundAndControlPerson(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable

#End Region

#Region "Address"

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Sub UpdateAddress(ByVal v_DT As dsSDFTran.aaDORDAVIOAddressSdfDataTable)

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAddressByFundCode(ByVal v_Code As String) As dsSDFTran.aaDORDAVIOAddressSdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaDORDAVIOAddressSdfDataTable

#End Region

#Region "Add Security Wizard"

    ''' <summary>
    ''' Each Add wizard call carries the product-specific table and the general security table in
    ''' one message, so both reach the service together in a single request and the Boolean reports
    ''' the outcome.
    ''' </summary>
    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Function AddCshStockSecurityWizard(DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean

    ''' <summary>
    ''' EffectMaturity is a DateTime; WCF writes Local-kind values with their offset and converts
    ''' them to the receiver's local time, so a client and service in different time zones can see a
    ''' different clock time or even a different date.
    ''' </summary>
    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Function AddBndStockSecurityWizard(DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, EffectMaturity As Date, v_qStockCode As String, v_qRadioIndex As Integer) As Boolean

    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Function AddEqtStockSecurityWizard(DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean

    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Function AddProStockSecurityWizard(DTPro As dsProProFo.aaProSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean

    <OperationContract,
             FaultContract(GetType(ServiceFault))>
    Function AddDerStockSecurityWizard(DTDer As dsSDFDer.aaDerSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean
#End Region

#Region "Dup Security Wizard"

    ''' <summary>
    ''' The Dup wizards also carry report-attribute and limit tables from dsClReportWizard and
    ''' dsSDFCompliance, so a client needs those dataset definitions to call them.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function DupCshStockSecurityWizard(ByVal DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, _
                                       ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, _
                                       ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, _
                                       ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean

    ''' <summary>
    ''' Only the bond variant adds a security-rating table, matching the rating table passed to
    ''' AddBndStockSecurityWizard.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function DupBndStockSecurityWizard(ByVal DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, _
                                       ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, _
                                       ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, _
                                       ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, _
                                       ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function DupEqtStockSecurityWizard(ByVal DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, _
                                       ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, _
                                       ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, _
                                       ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function DupDerStockSecurityWizard(ByVal DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, _
                                       ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, _
                                       ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, _
                                       ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean

#End Region

#Region "Security Budget"

    ''' <summary>
    ''' These reads return the per-product-type tables that the Add wizards take as input, one
    ''' operation per product type.
    ''' </summary>
    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetBndSecurityByStockCode(ByVal StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetCshSecurityByStockCode(ByVal StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetEqtSecurityByStockCode(ByVal StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetDerSecurityByStockCode(ByVal StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable

    <OperationContract,
         FaultContract(GetType(ServiceFault))>
    Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable

#End Region

End Interface

End Namespace
