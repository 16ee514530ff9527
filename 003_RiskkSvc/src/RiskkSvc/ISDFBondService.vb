' Declares a WCF service contract for bond reference data, covering bond securities and types,
' inflation index rates, rating scales, variable cashflow rates and per-security agency ratings.
' Reads return typed dsSDFBond tables. Most writes take a whole table back, while deletes and
' inserts take key values directly. Ratings are keyed by agency with a rank passed as Double.
' ExceptionShielding passes unhandled exceptions through the Enterprise Library shielding policy,
' and each operation declares ServiceFault.
Imports ValmeLor
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
<ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFBondService

#Region "BndSecurity"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub AddBNDSecurity(DT As dsSDFBond.aaBndSecurityPdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndSecuritys() As dsSDFBond.aaBndSecurityPdfDataTable
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndSecurityByStockCode(StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable
    ''' <summary>
    ''' Returns the viewaaBNDSecuritySDF table rather than aaBndSecurityPdf, so its rows cannot be
    ''' sent to AddBNDSecurity.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndSecuritysByStockCodeView(StockCode As String) As dsSDFBond.viewaaBNDSecuritySDFDataTable

#End Region

#Region "pvaaBndSecurityWithBndTypePdf"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndSecurityWithBndType(ByVal v_sStockCode As String) As dsSDFBond.pvaaBndSecurityWithBndTypePdfDataTable

#End Region

#Region "BndType"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndType() As dsSDFBond.aaBndTypePdfDataTable
    ''' <summary>
    ''' Looks up the bond type table by stock code and returns the same aaBndTypePdf shape as
    ''' GetBndType.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndTerm(StockCode As String) As dsSDFBond.aaBndTypePdfDataTable

#End Region

#Region "0025 Bond Inflation Index Rate"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSelectedIndexValue(ByVal v_qIndexCode As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFBond.aaBNDInflationIndexDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateaaBNDInflationIndexPdf(ByVal v_DT As dsSDFBond.aaBNDInflationIndexDataTable)

    ''' <summary>
    ''' Removes one index entry identified by the index code together with the history date.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteInflationIndex(ByVal v_sIndex As String, ByVal v_dthistdate As Date)

#End Region

#Region "0031 Bond Rating"


    ''' <summary>
    ''' Returns the FoBndRatingPdf table, while the other rating operations in this region return
    ''' and accept aaBndRatingPdf.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBndRating() As dsSDFBond.FoBndRatingPdfDataTable

    ''' <summary>
    ''' Rank is a Double here and in the delete and rank-only lookups, so callers must match it as a
    ''' numeric value rather than as text.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBNDRatingByRankAgency(ByVal v_sAgency As String, ByVal v_iRank As Double) As dsSDFBond.aaBndRatingPdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateaaBndRatingPdf(ByVal v_DT As dsSDFBond.aaBndRatingPdfDataTable)


    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteBNDRatingByAgencyRank(ByVal v_Agency As String, ByVal v_iRank As Double)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBNDRatingByRank(ByVal v_iRank As Double) As dsSDFBond.aaBndRatingPdfDataTable

#End Region

#Region "BNDCashflowRate"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBNDCashflowRate(ByVal v_sStock As String, ByVal v_dtHistDate As Date) As dsSDFBond.aaBNDVariableRateSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBNDCashflowRateDT(ByVal v_DT As dsSDFBond.aaBNDVariableRateSdfDataTable)
#End Region

#Region "0032 Bond Security Rating By Stock Code and Agency"

    ''' <summary>
    ''' The argument order is stock code then agency here but agency then stock code in
    ''' GetSecurityRatingByAgencyByStock, so positional callers must not swap them.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLatestDateRatingByStockCodeNAgency(ByVal v_qStockCode As String, ByVal v_Agency As String) As dsSDFBond.aaBNDSecurityRatingPDFDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSecurityRatingByAgencyByStock(ByVal v_Agency As String, ByVal v_qStockCode As String) As dsSDFBond.aaBNDSecurityRatingPDFDataTable


    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateaaBNDSecurityRatingPDF(ByVal v_DT As dsSDFBond.aaBNDSecurityRatingPDFDataTable)

    ''' <summary>
    ''' Takes only the agency and key-in details, with no stock code, so the set of securities it
    ''' covers is chosen by the implementation.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertAgencyForAllSecurity(ByVal v_Agency As String, ByVal v_KeyInDate As Date, ByVal v_KeyInBy As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub InsertaaBNDSecurityRatingPDF(ByVal v_HistoryDate As Date, ByVal v_qStockCode As String, ByVal v_Agency As String, ByVal v_qRank As Double, ByVal v_Rating As String, ByVal v_KeyInDate As Date, ByVal v_KeyInBy As String)

    ''' <summary>
    ''' Deletes by agency alone, so it has no stock or date filter, unlike the single-row insert
    ''' above.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteSecurityRatingByAgency(ByVal v_Agency As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAllAgency() As dsSDFBond.aaBndRatingAgencySdfDataTable

#End Region

End Interface
End Namespace
