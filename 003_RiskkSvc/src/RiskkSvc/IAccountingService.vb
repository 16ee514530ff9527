' Declares a WCF contract for manual journal and NAV operations. The ExceptionShielding attribute,
' paired with each FaultContract(ServiceFault), makes exceptions in the implementation reach
' clients as ServiceFault faults under the configured exception-handling policy. Data moves as
' typed DsProGenBo tables. The table returned by lookup by journal ID is the same type the update
' operation accepts.
Imports System
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IAccountingService

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBoDORDAVIOManualJournalTrnByJournalID(ByVal v_sJournalID As String) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateBoDORDAVIOManualJournalTrn(ByVal v_DTMJTrn As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBoDORDAVIOManualJournalTrnByAccDate(ByVal v_dAccDate As Date) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        ''' <summary>
        ''' Returns nothing, so a caller learns of a failed approval only through a ServiceFault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub ApproveByJournalID(ByVal v_sJournalID As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function LoadNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        ''' <summary>
        ''' Returns the same table type as LoadNAVbyValueDate, but filters by fund code as well as
        ''' value date.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function LoadNAVDatabyFundCodeValueDate(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable

        ''' <summary>
        ''' Reports its outcome to the caller only as a Boolean.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function AddNewGLChart(ByVal v_sGLCode As String, ByVal v_bValuationGL As Boolean, ByVal v_sProdType As String) As Boolean
    End Interface

End Namespace
