' Declares three WCF service contracts, ISDFCashService, ISDFCommonService and ISDFCPService, with
' ISDFCPService also holding the agent, commission, payment and process-sequence operations. Most
' reads return typed DataTables from the dsSDFCash, dsSDFCommon, dsSDFCP and DsProAgyBo datasets.
' Every Update operation sends a whole table back, while Add, Insert and Delete operations take
' key values instead. No operation sets IsOneWay, so each call is request-reply and can return the
' declared ServiceFault. ExceptionShielding on each interface sends unhandled exceptions through
' the Enterprise Library shielding policy rather than passing raw exception details to callers.
Imports System.ServiceModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports GZipEncoder
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc

    ''' <summary>
    ''' ServiceContract is given no Name or Namespace, so the wire contract takes the interface
    ''' name. Renaming the interface, any operation or any parameter below changes the messages and
    ''' breaks clients built from older metadata. ExceptionShielding sits on the contract itself, so
    ''' every operation an implementing class exposes through it is shielded without further
    ''' attributes.
    ''' </summary>
    <ServiceContract()> _
    <ExceptionShielding()> _
    Public Interface ISDFCashService

        ''' <summary>
        ''' The table travels serialized with its schema and row states. If the implementation
        ''' relies on those states, a client that calls AcceptChanges before sending would leave no
        ''' rows marked as added, modified or deleted.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCshCounterParty(ByVal v_DT As dsSDFCash.aaCshCounterPartyPdfDataTable)

        ''' <summary>
        ''' Unlike the Update operations, a new row arrives here as six separate values. qCshCPType
        ''' is a Short, so it must fit in -32768 to 32767; Rating is a 32-bit Integer.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub InsertCshCounterParty(ByVal qCPCode As String, ByVal qCshCPType As Short, ByVal CshCP As String, ByVal qIssuerCode As String, ByVal Rating As Integer, ByVal BNMAcc As String)

        ''' <summary>
        ''' Returns the same aaCshCounterPartyPdfDataTable type that GetCshCounterPartyAll returns
        ''' and UpdateCshCounterParty accepts. A fetched table can therefore be edited and passed
        ''' straight back.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshCounterParty(ByVal CPCode As String) As dsSDFCash.aaCshCounterPartyPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshCounterPartyAll() As dsSDFCash.aaCshCounterPartyPdfDataTable

        ''' <summary>
        ''' The LookUp and List tables returned here and by GetCshCPList are their own paa types.
        ''' Their rows cannot be sent to UpdateCshCounterParty, which takes only the aa table.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshCPLookUp(ByVal CPCode As String) As dsSDFCash.paaCshCounterPartyPdfLookUpDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshCPList() As dsSDFCash.paaCshCounterPartyPdfListDataTable

        ''' <summary>
        ''' Takes a StockCode like GetCshSecurityByStockCode but returns the
        ''' pvaaCshSecurityPdfSelect type. UpdateCSHSecurity does not accept that type, so edits
        ''' must start from the aaCshSecurityPdf table instead.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshSecurityDataByStock(ByVal StockCode As String) As dsSDFCash.pvaaCshSecurityPdfSelectDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCSHSecurity(ByVal DT As dsSDFCash.aaCshSecurityPdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshSecuritys() As dsSDFCash.aaCshSecurityPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshSecurityByStockCode(ByVal StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCashType() As dsSDFCash.aaCshTypeSdfDataTable

        ''' <summary>
        ''' WCF matches operation names case-sensitively, so clients must call getCshTypeByPrefix
        ''' and getAllCshType with the lower-case first letter exactly as declared.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function getCshTypeByPrefix(ByVal v_sCshType As String) As dsSDFCash.paaCshTypeSdfListDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function getAllCshType() As dsSDFCash.paaCshTypeSdfListDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCshCPType() As dsSDFCash.aaCshCounterPartyTypePdfDataTable

        ''' <summary>
        ''' Read, write and validity lookups for groups form two pairs. Each Get returns the table
        ''' type its Update takes: FoCshCPGroupPdf here and FoCshValidCPGroupPdf further down.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetFoCshCPGroupPdfByCPGroup(ByVal CshGroup As String) As dsSDFCash.FoCshCPGroupPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateFoCshCPGroupPdfByCPGroup(ByVal DT As dsSDFCash.FoCshCPGroupPdfDataTable)

        ''' <summary>
        ''' Takes one CPGroup, while GetCashValidCounterGroup has no argument; both return
        ''' FoCshValidCPGroupPdfDataTable for UpdateCashValidCounterGroup to accept.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCashValidCounterGroupByID(ByVal CPGroup As String) As dsSDFCash.FoCshValidCPGroupPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCashValidCounterGroup() As dsSDFCash.FoCshValidCPGroupPdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCashValidCounterGroup(ByVal DT As dsSDFCash.FoCshValidCPGroupPdfDataTable)
    End Interface

    ''' <summary>
    ''' Second contract, over the dsSDFCommon tables. It follows the same rules as ISDFCashService:
    ''' request-reply, a ServiceFault declared per operation, and shielding applied to the whole
    ''' interface.
    ''' </summary>
    <ServiceContract()> _
    <ExceptionShielding()> _
    Public Interface ISDFCommonService

        ''' <summary>
        ''' Takes both CountryID and StateID, while GetState below takes only CountryID.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCity(ByVal CountryID As String, ByVal StateID As String) As dsSDFCommon.aaDORDAVIOCitySdfDataTable

        ''' <summary>
        ''' Like the other Update operations, takes the full typed table rather than key values.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCompany(ByVal DT As dsSDFCommon.aaDORDAVIOCompanySdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCompany() As dsSDFCommon.aaDORDAVIOCompanySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCompanyByID(ByVal v_strCompanyID As String) As dsSDFCommon.aaDORDAVIOCompanySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCurrency() As dsSDFCommon.aaDORDAVIOCurrencySdfDataTable

        ''' <summary>
        ''' v_sSelectTop is typed as String, so WCF passes whatever text the caller sends without
        ''' any numeric check. GetCounterPartyforLookUp and GetLookUpDataDynamically take their top
        ''' value the same way.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCurrencyLookUp(ByVal v_sCurrencyCode As String, ByVal v_sSelectTop As String) As dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable

        ''' <summary>
        ''' Returns the same LookUp table type as GetCurrencyLookUp but takes no filter arguments.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAllCurrency() As dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCountry() As dsSDFCommon.aaDORDAVIOCountrySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCommonHoliday(ByVal CountryID As String) As dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable

        ''' <summary>
        ''' HolidayDate is a Date, which travels as xs:dateTime, so any time of day the caller sets
        ''' goes with it. DeleteCommonHoliday takes the same CountryID and HolidayDate pair.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub AddCommonHoliday(ByVal CountryID As String, ByVal HolidayDate As Date, ByVal Description As String)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeleteCommonHoliday(ByVal CountryID As String, ByVal HolidayDate As Date)

        ''' <summary>
        ''' v_dtDate is a String here, unlike GetHolidayByCountryHol, which takes a Date. The text
        ''' reaches the implementation exactly as the client formatted it.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCommonHolidayByHol(ByVal CountryID As String, ByVal v_dtDate As String) As dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable

        ''' <summary>
        ''' GetHoliday and Get3YrsHoliday have the same three parameters and the same return type;
        ''' only the operation name tells them apart on the wire.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable

        ''' <summary>
        ''' Public holidays are keyed by CountryID, StateID and HolidayDate, while common holidays
        ''' use only CountryID and HolidayDate. The Add and Delete pairs follow that split.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub AddPublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date, ByVal Description As String)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeletePublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetHolidayByCountryHol(ByVal CountryID As String, ByVal v_dtDate As Date) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function Get3YrsHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetState(ByVal CountryID As String) As dsSDFCommon.aaDORDAVIOStateSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetSectorKLSE() As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetKLSESectorBySector(ByVal SectorCode As String) As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable

        ''' <summary>
        ''' The list arrives as one String; the contract fixes no separator or format for it.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetSectorDetailsbySectorList(ByVal v_sSectorList As String) As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetInternalSector() As dsSDFCommon.aaDORDAVIOSectorInternalSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetDataTypes() As dsSDFCommon.aaDORDAVIODataTypeSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetaaDORDAVIOExchangeSdf() As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetaaDORDAVIOExchangeSdfByExchangeCode(ByVal v_sExchangeCode As String) As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable

        ''' <summary>
        ''' All seven arguments are Strings. Because WCF wraps parameters by name, each parameter
        ''' name here is part of the message, so renaming one breaks existing clients.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetLookUpDataDynamically(ByVal v_sTableName As String, ByVal v_sCode As String, ByVal v_sDescription As String, ByVal v_sExtraColumn As String, ByVal v_sValue As String, _
                                          ByVal v_sOtherCondition As String, ByVal v_sSelectTop As String) As dsSDFCommon.pDynamicLookUpDataTable

        ''' <summary>
        ''' The return type is pExecQueryDataTable for any statement text passed in v_sSQL.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function ExecQuery(ByVal v_sSQL As String) As dsSDFCommon.pExecQueryDataTable
    End Interface

    ''' <summary>
    ''' Third contract, over the dsSDFCP tables plus the DsProAgyBo agent tables in the region
    ''' below. Every operation carries the same ServiceFault declaration as in the other two
    ''' contracts.
    ''' </summary>
    <ServiceContract()> _
    <ExceptionShielding()> _
    Public Interface ISDFCPService

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByPRILEDOR() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        ''' <summary>
        ''' The Cycle_TradeDate and Cycle_HistoryDate variants share an Integer and Date signature
        ''' and a return type. They differ only in name, so a client must pick the operation
        ''' explicitly.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByPRILEDOR_Cycle_TradeDate(ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByPRILEDOR_Cycle_HistoryDate(ByVal v_iCycle As Integer, ByVal v_dtHistoryDate As Date) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByPHM() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        ''' <summary>
        ''' CPType is a Short, and GetCounterPartyBy2Type takes two of them; values outside -32768
        ''' to 32767 cannot be sent.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByType(ByVal CPType As Short) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyBy2Type(ByVal CPType1 As Short, ByVal CPType2 As Short) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetBndCustodian() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetBndTrustee() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable


        ''' <summary>
        ''' Returns aaDORDAVIOCounterPartySdfDataTable, the type UpdateCounterParty accepts.
        ''' GetCounterPartyforLookUp and GetCounterPartyJoinType return other types that it does not
        ''' accept.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyByCPCode(ByVal CPCode As String) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCounterParty(ByVal DT As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyforLookUp(ByVal v_sCounterParty As String, ByVal v_sTop As String) As dsSDFCP.paaDORDAVIOCounterPartySdfLookUpDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterParty() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyJoinType() As dsSDFCP.aaDORDAVIOCounterPartySdfJoinTypeDataTable

        ''' <summary>
        ''' One of the few reads that returns a scalar String instead of a table.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyCodeByBICCode(ByVal v_sBICCode As String) As String

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetIssuer() As dsSDFCP.aaDORDAVIOIssuerSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetIssuerByIssuerCode(ByVal IssuerCode As String) As dsSDFCP.aaDORDAVIOIssuerSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateIssuer(ByVal v_DT As dsSDFCP.aaDORDAVIOIssuerSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterPartyType() As dsSDFCP.aaDORDAVIOCounterPartyTypeSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCounterGroup() As dsSDFCP.aaDORDAVIOCounterPartyGroupSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetNominee() As dsSDFCP.aaDORDAVIONomineeSdfDataTable

        ''' <summary>
        ''' UpdateCustodian takes aaDORDAVIOCustodianSdfDataTable, but GetCustodian returns a
        ''' different type, paaDORDAVIOCustodianSdfCountry_Select. GetCustodianFeeByCP_FC_CID is the
        ''' read that returns the updatable type.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateCustodian(ByVal v_DT As dsSDFCP.aaDORDAVIOCustodianSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCustodian() As dsSDFCP.paaDORDAVIOCustodianSdfCountry_SelectDataTable

        ''' <summary>
        ''' The Optional defaults, Nothing for v_sExchange and an empty string for v_sTrnCode, apply
        ''' only to VB code compiled against this interface. WCF metadata does not carry them, so
        ''' clients using generated proxies must pass both values. Those two defaults also differ,
        ''' so omitting each argument gives the service different inputs.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCustodianFee(ByVal v_sFundCode As String, ByVal v_qCountryID As String, ByVal v_sCustodianCode As String, Optional ByVal v_sExchange As String = Nothing, Optional ByVal v_sTrnCode As String = "") As Double

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCustodianFeeByCP_FC_CID(ByVal v_strCP As String, ByVal v_strFundCode As String, ByVal v_strCID As String) As dsSDFCP.aaDORDAVIOCustodianSdfDataTable

        ''' <summary>
        ''' DeleteCustodianFee takes CP, fund code and country, and DeleteAllByCPCode_CountryID
        ''' below drops the fund code from that key.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeleteCustodianFee(ByVal v_sCP As String, ByVal v_sFundCode As String, ByVal v_sCountry As String)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeleteAllByCPCode_CountryID(ByVal v_sCP As String, ByVal v_sCountry As String)

        ''' <summary>
        ''' The stock code comes with a start and end Date, both sent as xs:dateTime; the contract
        ''' does not check their order.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetSelectedIssueSize(ByVal v_qStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateaaDORDAVIOIssueSizeSdf(ByVal v_DT As dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable)

        ''' <summary>
        ''' DeleteIssueSize takes a stock code and a date, while DeleteIssueSizeByHistDate takes
        ''' only the date.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeleteIssueSize(ByVal v_qStockCode As String, ByVal v_dtDate As Date)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub DeleteIssueSizeByHistDate(ByVal v_dtDate As Date)

#Region "Agent Functions"
        ''' <summary>
        ''' Operations in this region use DsProAgyBo tables rather than dsSDFCP, yet they are part
        ''' of the same contract and endpoint.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentData(ByVal v_sAgentCode As String) As DsProAgyBo._AgentSdfDataTable


        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgent(ByVal v_DT As DsProAgyBo._AgentSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetTrailerCommByDateAgentCommNRank(ByVal v_dtEffectiveDate As Date, ByVal v_sAgentComm As String, ByVal v_iRank As Integer) As DsProAgyBo._AgentTrailerCommSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentTrailerComm(ByVal v_DT As DsProAgyBo._AgentTrailerCommSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetDataByCampaignCode(ByVal v_campaigncode As String) As DsProAgyBo._AgentCampaignSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetDataByAgentCommNStartEndDate(ByVal v_campaigncode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProAgyBo._AgentCampaignSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentCampaign(ByVal v_DT As DsProAgyBo._AgentCampaignSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetMasterAgentHst(ByVal v_dtHistoryDate As Date, ByVal v_sAgentCode As String, ByVal v_sSubAgentCode As String) As DsProAgyBo._AgentMasterHstDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateMasterAgentHst(ByVal v_DT As DsProAgyBo._AgentMasterHstDataTable)

        ''' <summary>
        ''' Takes a start Date and a category code only and returns nothing; any result has to be
        ''' read back through other operations.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub CreateAgentPair(ByVal v_stDate As Date, ByVal v_sAgentComCat As String)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetNonSelectedScriptByRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAllProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable

        ''' <summary>
        ''' v_DT is a plain DataTable, not a typed one. DataTable serialization over WCF fails when
        ''' TableName is empty, so callers must name the table before sending. The Boolean result is
        ''' the only outcome besides a fault.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function UpdateProcessSequenceSdf(ByVal v_DT As DataTable, ByVal v_sProcessTypeID As String) As Boolean

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentAccountSummary(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommSumDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentAccountDetails(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommDetailsDataTable

        ''' <summary>
        ''' AddAgentPayment, RevAgentPayment and UpdateAgentPmtReference also take plain DataTables,
        ''' so the same TableName requirement applies. The contract does not fix the expected column
        ''' layout.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub AddAgentPayment(ByVal v_DT As DataTable, ByVal v_dtPaymentDate As Date, ByVal v_dtCloseDate As Date)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub RevAgentPayment(ByVal v_DT As DataTable, ByVal v_dtRevDate As Date)

        ''' <summary>
        ''' GetAgentPaymentTran and GetAgentPaymentTranNotGeneratedFile return the same
        ''' _AgentPaymentTrnDataTable type; only the second lacks the close-date argument.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentPaymentTran(ByVal v_sAgentCode As String, ByVal v_dtCloseDate As Date) As DsProAgyBo._AgentPaymentTrnDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentPmtReference(ByVal v_DT As DataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentPaymentTranNotGeneratedFile(ByVal v_sAgentCode As String) As DsProAgyBo._AgentPaymentTrnDataTable
        
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentListing(ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentListingDataTable

        ''' <summary>
        ''' This and the three operations below take a last and a current close date as a pair, with
        ''' the earlier date first in each signature.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentAccountHist(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date) As DsProAgyBo.v_AgentAccountHstDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentOverrideHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date) As DsProAgyBo.v_AgentOverrideHistoryDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentTrailereHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date) As DsProAgyBo.v_AgentTrailerHstDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentTransaction(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date) As DsProAgyBo.AgentTransbyCloseDateDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgentComCategoryDetails(ByVal v_sAgentComm As String) As DsProAgyBo._AgentComCategorySdfDataTable


        ''' <summary>
        ''' Get and Update pairs in this region share a table type. For example,
        ''' GetAgentComCategoryDetails returns the type UpdateAgentComCategory accepts, and
        ''' GetChargeCodeDetails returns the type UpdateAgentChargeCodeSdf accepts.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentComCategory(ByVal v_DT As DsProAgyBo._AgentComCategorySdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetChargeCodeDetails(ByVal v_sChargeCode As String) As DsProAgyBo._AgentChargeCodeSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentChargeCodeSdf(ByVal v_DT As DsProAgyBo._AgentChargeCodeSdfDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCommChartByAgentComCat(ByVal v_sAgentComCat As String, ByVal v_dtEffectiveDate As Date) As DsProAgyBo._AgentCommChartSdfDataTable

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdateAgentCommChart(ByVal v_DT As DsProAgyBo._AgentCommChartSdfDataTable)

        ''' <summary>
        ''' Adds an Integer rank to GetCommChartByAgentComCat's arguments and returns the same
        ''' _AgentCommChartSdfDataTable type.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetCommChartByAgentComCatRankNEffDate(ByVal v_sAgentComCat As String, ByVal v_dtEffectiveDate As Date, ByVal v_iRank As Integer) As DsProAgyBo._AgentCommChartSdfDataTable


#End Region

        ''' <summary>
        ''' Amounts travel as Double (xs:double) both in and out, as does the result of
        ''' GetCustodianFee.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function CalcCapitalInjSalesCharge(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_dGrossProceed As Double, ByVal v_sCurr As String) As Double

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetAgencyClosingDateHstSortDesc() As DsProAgyBo.pvAgencyClosingDateHstSortDescDataTable


        ''' <summary>
        ''' UpdatePaymentFile takes BoDORDAVIOPaymentSettlementTrnDataTable, the same type that both
        ''' GetFPaymentFile operations return.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Sub UpdatePaymentFile(ByVal v_DT As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable)

        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetFPaymentFileByBatchID(ByVal v_sqBatchID As String) As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable


        ''' <summary>
        ''' The parameter is named v_sUploadDate but is a Date, so clients send a date value, not
        ''' text.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function GetFPaymentFileByUploadDate(ByVal v_sUploadDate As Date) As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable

        ''' <summary>
        ''' Takes a batch ID and a plain DataTable, which needs a TableName to serialize. The
        ''' Boolean is the only success signal apart from a ServiceFault.
        ''' </summary>
        <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
        Function UploadAgentPaymentFileBatch(ByVal v_sqBatchID As String, ByVal v_sDT As DataTable) As Boolean


    End Interface

End Namespace
