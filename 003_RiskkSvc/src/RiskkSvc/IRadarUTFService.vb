' Declares a WCF service contract for UTF order positions, where clients list positions by fund
' group or fetch them by fund, trade date and upload status, or by order ID. Clients also save and
' cancel individual transactions and read a current holding. Queries return
' DsProUTFFo.FoUTFPositionTrnDataTable rows, while writes and the holding lookup return scalars.
' ExceptionShielding routes unhandled service exceptions through the Enterprise Library shielding
' policy, and every operation declares ServiceFault as the fault clients may receive.
Imports System.ServiceModel
Imports ValmeLor
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
<ServiceContract()>
<ExceptionShielding()>
Public Interface IRadarUTFService


#Region "UTF Order"

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetUTFOrderList(vs_FundGrp As String) As DsProUTFFo.FoUTFPositionTrnDataTable

    ''' <summary>
    ''' The rows arrive as an untyped DataTable next to the scalar order, date, price and
    ''' counterparty fields, so the contract does not enforce their column layout; the Boolean
    ''' result is the only success signal apart from a ServiceFault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveUTFFoTrn(ByVal v_DT As System.Data.DataTable,
                        ByVal v_sUTFOrderID As String,
                        ByVal v_sStockCode As String,
                        ByVal v_sTrnCode As String,
                        ByVal v_dtTradeDate As Date,
                        ByVal v_dtValueDate As Date,
                        ByVal v_dtSettleDate As Date,
                        ByVal v_dPrice As Double,
                        ByVal v_sUploaded As String,
                        ByVal v_sRemarks As String,
                        ByVal v_sCPCode As String) As Boolean

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFOUTFTrnByFundNDateNStatus(ByVal v_sFundCode As String, v_dtTradeDate As Date, v_sUploaded As String) As DsProUTFFo.FoUTFPositionTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFOUTFTrnByOrderID(ByVal v_sOrderID As String) As DsProUTFFo.FoUTFPositionTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function CancelFOUTFTrn(ByVal v_sUTFTrnID As String) As Boolean

    ''' <summary>
    ''' Unlike the other queries, this returns a single Decimal for one fund and stock pair rather
    ''' than a table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurentUTFHolding(v_sFundCode As String, v_sStockCode As String) As Decimal

#End Region


End Interface
End Namespace
