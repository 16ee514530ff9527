' Defines the WCF service contract for equity reference data: equity securities and types, CDS and
' CDS brokers, fund brokers per exchange, counterparty exchange fee rates and each user's
' favourite brokers. Reads return typed tables from the dsSDFEquity dataset. Writes either send
' back a table of the same type or delete by key strings without sending a table. All operations
' are shielded and declare the ServiceFault fault contract.
Imports System.ServiceModel
Imports System.ServiceModel.Web

Namespace RiskkSvc
<ServiceContract(), Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF.ExceptionShielding()> _
Public Interface ISDFEquityService

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub AddEQTSecurity(ByVal DT As dsSDFEquity.aaEqtSecurityPdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEqtSecuritys() As dsSDFEquity.aaEqtSecurityPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEqtSecurityByStockCode(ByVal StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable

    ''' <summary>
    ''' Returns the same v_aaEqtSecPdf table as GetEqtSecurityListByExchange, with an extra
    ''' v_sSearch string, so both can feed the same client code.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEqtSecurityListByExchangeByLookup(ByVal v_sExchange As String, ByVal v_sSearch As String) As dsSDFEquity.v_aaEqtSecPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEqtSecurityListByExchange(ByVal v_sExchange As String) As dsSDFEquity.v_aaEqtSecPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetCDS() As dsSDFEquity.aaAAACDSSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEquityType() As dsSDFEquity.aaEqtTypePdfDataTable

    ''' <summary>
    ''' Unlike most update subs, UpdateCDSBroker has no matching table-returning read without
    ''' arguments. Its read, GetCDSBrokerByCDSCPFund, needs the CDS, counterparty and fund code.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateCDSBroker(ByVal v_DT As dsSDFEquity.aaAAACDSBrokerSdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetCDSBrokerByCDSCPFund(ByVal v_strCDS As String, ByVal v_strCP As String, ByVal v_strFundCode As String) As dsSDFEquity.aaAAACDSBrokerSdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateFoEqtBrokerPdf(ByVal v_DT As dsSDFEquity.FoEqtBrokerPdfDataTable)

    ''' <summary>
    ''' The two delete subs take an exchange together with either a fund or a broker string. Since
    ''' both are plain strings, passing a broker to the fund version compiles without complaint.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub DeletAllByFund_Exchange(ByVal v_strFund As String, ByVal v_strExchange As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub DeletAllByBroker_Exchange(ByVal v_strBroker As String, ByVal v_strExchange As String)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEQTBrokerByCPFundExchange(ByVal v_strCPCode As String, ByVal v_strFundCode As String, ByVal v_strExchange As String) As dsSDFEquity.FoEqtBrokerPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetEQTBrokerByFCode(ByVal v_strFundCode As String) As dsSDFEquity.FoEqtBrokerPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateaaEqtCPExchangeFeeRatePdf(ByVal v_DT As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable)

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetaaEqtCPExchangeFeeRatePdf() As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal v_sCPCode As String, ByVal v_sExchgCode As String) As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable

    ''' <summary>
    ''' Removes fee-rate rows by exchange alone, with no counterparty filter.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal v_sExchange As String)

    ''' <summary>
    ''' The favourite-broker pair works by user ID: read a user's table, edit it, and send it back
    ''' through UpdateFavBroker.
    ''' </summary>
    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Function GetFavBrokerByUserID(ByVal UserID As String) As dsSDFEquity._FoEqtFavBrokerPdfDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
    Sub UpdateFavBroker(ByVal DT As dsSDFEquity._FoEqtFavBrokerPdfDataTable)

End Interface
End Namespace
