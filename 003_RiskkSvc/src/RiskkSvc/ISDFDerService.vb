' Defines the WCF service contract for derivative data: derivative securities, derivative types,
' currency hedge ratios and forward-curve history. Most members read or write typed tables from
' the dsSDFDer dataset and carry the same ServiceFault fault contract under exception shielding.
Imports System.ServiceModel
Imports System.ServiceModel.Web

Namespace RiskkSvc
<ServiceContract(), Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF.ExceptionShielding()> _
Public Interface ISDFDerService

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Sub AddDerSecurity(ByVal DT As dsSDFDer.aaDerSecurityPdfDataTable)

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetDerSecuritys() As dsSDFDer.aaDerSecurityPdfDataTable

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetDerSecurityByStockCode(ByVal StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetDerSecurityByStockCodeView(ByVal StockCode As String) As dsSDFDer.pvaaDerSecurityPDFSelectDataTable

   ''' <summary>
   ''' The only member here that uses a plain DataTable for both argument and result. The table must
   ''' have a TableName, or WCF cannot serialize it in either direction.
   ''' </summary>
   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function CreateDerivativeSecurity(ByVal v_DT As DataTable) As DataTable

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetDerType() As dsSDFDer.aaDerTypeSdfDataTable

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetHedgeCurrByFundCode(ByVal v_qFundCode As String) As dsSDFDer.aaDerCurHedgeRatioSdfDataTable

   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Sub UpdateaaDerCurHedgeRatioSdf(ByVal v_DT As dsSDFDer.aaDerCurHedgeRatioSdfDataTable)

   ''' <summary>
   ''' Deletes by fund code and hedge currency directly, without sending a table.
   ''' </summary>
   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Sub DeleteDataByFundByCurrency(ByVal v_qFundCode As String, ByVal v_sHedgeCurrency As String)

   ''' <summary>
   ''' v_Source is a Short, so values outside the 16-bit range cannot be passed.
   ''' </summary>
   <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Function GetDataByValDateAndCurrencyPairAndSource(ByVal v_dtValDate As Date, ByVal v_qCurrencyPair As String, ByVal v_Source As Short) As dsSDFDer.aaDORDAVIOFwdCurveHstDataTable

    <OperationContract(), FaultContract(GetType(ServiceFault))> _
   Sub UpdateaaDORDAVIOFwdCurveHst(ByVal v_DT As dsSDFDer.aaDORDAVIOFwdCurveHstDataTable)

End Interface
End Namespace
