' Declares a WCF contract for currency transactions, capital injection and capital withdrawal
' batches, with exceptions shielded into ServiceFault faults. Uploads take the capital DataTable
' ByRef, and WCF returns ByRef parameters in the reply, so the caller receives the service's copy
' of the table and counters such as doneNum. Operations that take the table ByVal return no
' changes to it. Withdrawal reads all return the same TmpCYDATRAWithdrawalProcess table type.
Imports System
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface ICapitalService

#Region "Currency Transaction"

        ''' <summary>
        ''' All 23 parameters are positional. Most base settings have a matching "For" counterpart,
        ''' such as currency code, FI, bank account, amount, transaction code and auto-settle, so
        ''' swapping a pair still compiles but sends wrong values.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CurrencyTransactionDriver(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String,
                                       ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String,
                                       ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date,
                                       ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double) As Boolean

#End Region

#Region "Capital Injection"

        ''' <summary>
        ''' Both parameters are ByRef, so the table and the doneNum count the service sets come back
        ''' to the caller with the Boolean.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CapitalInjectionDriver(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean


        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CapitalInjectionToUOT(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean

#End Region

#Region "Capital Withdrawal"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCYDATRAWithdrawalByStatus(ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal v_sStatus As String, ByVal v_sNotificationDate As Date) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCYDATRAWithdrawalByBatchID(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal v_sBatchID As String, ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UploadCYDATRAWithdrawal(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function DeleteCYDATRAWithdrawal(ByVal v_sTempTrnID As String) As Boolean

        ''' <summary>
        ''' The table is ByVal, so any figures the service writes into it are not returned to the
        ''' caller.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub GenWithdrawalFigure(ByVal dtCapital As DataTable, ByVal v_sBatchNum As String)

        ''' <summary>
        ''' Both rates are Doubles. The table comes back to the caller because it is ByRef.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UploadCYDATRAWithdrawalFinal(ByRef dtCapital As DataTable, ByVal v_sCYDATRARate As Double, ByVal v_sClientRate As Double) As Boolean

        ''' <summary>
        ''' v_sBatchID is ByRef, so the caller gets back the batch ID value the service leaves in
        ''' it.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub CYDATRAWithdrawalBatchConfirmation(ByRef dtCapital As DataTable, ByRef v_sBatchID As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateReportDate(ByVal dtCapital As DataTable)

        ''' <summary>
        ''' Has the same signature as WithdrawalRequestApproveReject: a row table plus a status
        ''' string whose values are defined by the implementation.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub WithdrawalApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub WithdrawalRequestApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String)

#End Region

    End Interface

End Namespace
