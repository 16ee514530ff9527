' Declares a WCF contract for unit funds, fund strategies, pool assignment and pricing runs, with
' exceptions shielded into ServiceFault faults. Most reads return typed DsProGenAc tables, and
' several updates take the same typed table back. Operations with a ByRef r_sMesg return both a
' Boolean and a message string, because WCF sends ByRef parameters back to the client in the
' reply. Operations that take an untyped DataTable rely on DataContract serialization of
' DataTable, which fails if the table's TableName is not set.
Imports System
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IAssetClassPricingService


        ''' <summary>
        ''' Returns the same table type as GetUFund and UpdateuFund, so a single-fund row set can be
        ''' read and written back through one schema.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetUFundList() As DsProGenAc.aaAAAACFundSdfDataTable
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetUFund(v_suFUndCode As String) As DsProGenAc.aaAAAACFundSdfDataTable
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateuFund(ByVal v_DT As DsProGenAc.aaAAAACFundSdfDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFundStrategy(ByVal v_dtStrategyDate As Date, ByVal v_sPoolID As String) As DsProGenAc.BoAAAACFundStrategyDataTable
        ''' <summary>
        ''' The strategy rows arrive as an untyped DataTable, not the typed BoAAAACFundStrategy
        ''' table that GetFundStrategy returns. r_sMesg is filled on the service side and returned
        ''' with the Boolean result.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateFundStrategy(ByVal v_dtValDate As Date, ByVal v_DT As DataTable, ByVal v_sPoolID As String,
                                    ByRef r_sMesg As String) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPoolDetails(ByVal v_sPoolID As String, ByVal v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable
        ''' <summary>
        ''' Returns an Integer, the same type as the v_iPoolNo parameter that CloseACPricingByFund,
        ''' ProcessInvPool and ProcessMACPricing take.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetTotPoolNo(ByVal v_sPoolID As String) As Integer
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub AddFundToPool(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String,
                          ByVal v_sFundCode As String, ByVal v_sDescription As String)
        ''' <summary>
        ''' Takes the same five strings as AddFundToPool, plus v_sUpdateType, whose allowed values
        ''' are defined by the implementation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFundPoolAssigned(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String,
                                   ByVal v_sFundCode As String, ByVal v_sDescription As String, ByVal v_sUpdateType As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPoolID(ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPoolIDPools(ByVal v_sPoolID As String, ByVal v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable
        ''' <summary>
        ''' Sends the assignments as an untyped DataTable, which needs a TableName to serialize. Any
        ''' message text comes back through r_sMesg.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function AssignFundToPool(ByVal v_DT As DataTable, ByRef r_sMesg As String) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetACPricingTrnMain(ByVal v_sFundCode As String, ByVal v_dtValDate As Date,
                                     ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACPricingTrnMainRecDataTable
        ''' <summary>
        ''' Takes the same three filters as GetACPricingTrnMain but returns the unit-pricing table
        ''' that UpdateUnitNCapital accepts.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetACPricingTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date,
                                 ByVal v_sPoolID As String) As DsProGenAc.BoAAAACUnitPricingTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub SaveParamToACTrn(ByVal v_suFundCode As String, ByVal v_dtValDate As Date, ByVal v_sFieldName As String,
                             ByVal v_dValue As Double, ByVal v_bFund As Boolean)

        ''' <summary>
        ''' The fund list is one String and the value date is a String. The pool date, by contrast,
        ''' is a Date, so callers must format v_sValDate to match what the implementation parses.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CloseACPricingByFund(ByVal v_suFundList As String, ByVal v_sValDate As String, ByRef r_sMesg As String,
                                      ByVal v_dtPoolDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateUnitNCapital(ByVal v_DT As DsProGenAc.BoAAAACUnitPricingTrnDataTable, ByRef r_sMesg As String) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CreateTrnNStrategy(ByVal v_suFundCode As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetAcTrnNStrategy(ByVal v_dtValueDate As Date, ByVal v_suFundCode As String,
                                   ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable

        ''' <summary>
        ''' The funds come as a String array, while CloseACPricingByFund and ProcessMACPricing take
        ''' them as one String.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ChangeTrnNStgyValDate(ByVal v_arrFundList() As String, ByVal v_dtCurValDate As Date,
                                       ByVal v_dtNewValDate As Date, ByRef r_sMesg As String) As Boolean

        ''' <summary>
        ''' Returns an untyped DataTable, so clients get no compile-time schema for the result.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ProcessInvPool(ByVal v_dtValDate As Date, ByVal v_bFund As Boolean, ByVal v_suFundCode As String,
                                ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer) As DataTable


        ''' <summary>
        ''' Here r_sMesg comes before v_sPoolID, the reverse of CloseACPricingByFund's order, so
        ''' positional callers must watch the argument order.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ProcessMACPricing(ByVal v_suFundList As String, ByVal v_dtValDate As Date, ByVal v_iPoolNo As Integer,
                                   ByRef r_sMesg As String, ByVal v_sPoolID As String) As Boolean

    End Interface

End Namespace
