' Exposes capital transaction, capital injection and CYDATRA withdrawal operations through
' ICapitalService. Most methods create a fresh ClassCapital for the call and pass their arguments
' straight through, so no state is kept between calls. The withdrawal queries and the delete each
' build their own TmpCYDATRAWithdrawalProcess table adapter on FendarenCommon.GetConnection. Batch
' methods take a DataTable of rows and, where shown, write each row's outcome back into its Upload
' column. Deleting a withdrawal first undoes its side effect, either a cash reservation or a
' fund's withdrawal flag, and then removes the temporary row.
Namespace RiskkSvc
Public Class CapitalService
    Implements ICapitalService

#Region "TransactionDriver"

    ''' <summary>
    ''' Currency TransactionDriver (Single Entry Only )
    ''' </summary>
    ''' <param name="v_sFundCode"></param>
    ''' <param name="v_sCurrencyCode"></param>
    ''' <param name="v_sFI"></param>
    ''' <param name="v_sBankAccNo"></param>
    ''' <param name="v_dbAmount"></param>
    ''' <param name="v_sRemarks"></param>
    ''' <param name="v_sTrnCode">Transaction Code</param>
    ''' <param name="v_sCurrencyCodeFor">For BOND and EQT requires currency stockcode</param>
    ''' <param name="v_dbAmountFor">For BOND and EQT Requires qty/currency amount for buy or sell</param>
    ''' <param name="v_dbExchangeRate">For BOND and EQT Requires conversion rate between the stock currency and fund currency</param>
    ''' <param name="v_sTrnCodeFor">For BOND and EQT requires BYL,BYS,BYE, SEL,SES,SEE</param>
    ''' <param name="v_bAutoSettle">Manually pass in T or F to auto settle transaction</param>
    ''' <param name="v_bAutoSettleFor">For BOND EQT, this side is False as only cash perform auto settlement</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CurrencyTransactionDriver(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String, ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String, ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double) As Boolean Implements ICapitalService.CurrencyTransactionDriver

        Dim dCapital As New ClassCapital
        Dim bRetVal As Boolean = False

        ' All arguments are forwarded in the same order. The result is True only when ClassCapital
        ' reports success, and any exception from that call reaches the caller unchanged.
        If dCapital.CurrencyTransactionDriver(v_sFundCode, v_sCurrencyCode, v_sFI, v_sBankAccNo, v_dbAmount, v_sRemarks, v_sTrnCode, v_sCurrencyCodeFor, v_sFIFor, v_sBankAccNoFor, v_dbAmountFor, v_dbExchangeRate, v_sTrnCodeFor, v_bAutoSettle, v_bAutoSettleFor, v_iCycle, v_dtTradeDate, v_dtSettleDate, v_dbWSSettleValueCommodity, v_dbWSSettleValue, v_dbWsExchangeRate, v_dbWsExchangeRateRetailPrice, v_dbWSProfit) Then
            bRetVal = True
        End If

        Return bRetVal
    End Function
#End Region


#Region "Capital Injection"
    Public Function CapitalInjectionDriver(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean Implements ICapitalService.CapitalInjectionDriver

        Dim dCapital As New ClassCapital
        Dim canContinue As Boolean = True

        ' Rows are processed one at a time with no shared transaction, so rows that succeeded stay
        ' posted even when a later row fails.
        For i As Integer = 0 To dtCapital.Rows.Count - 1
            ' Rows already marked "Done" are skipped, so calling again with the same table retries
            ' only rows that are new or "Failed".
            If dtCapital(i)("Upload") <> "Done" Then
                ' The account type is derived from the face value. A UnitFaceValue of 0 or less
                ' gives "CN" and a value of 2.5 gives "CR". The row's own AccType column is still
                ' passed alongside it.
                Dim tAccType As String = "CN"
                If dtCapital(i)("UnitFaceValue") > 0 Then
                    tAccType = "CR"
                End If

                Dim result As Boolean = dCapital.CapitalInjectionDriver(dtCapital(i)("qFundCode"), dtCapital(i)("qStockCode"), dtCapital(i)("BankCode"), dtCapital(i)("qBankAccNo"), dtCapital(i)("UnitFaceValue"), dtCapital(i)("TradeDate"), dtCapital(i)("AccDate"), dtCapital(i)("SettleDate"), dtCapital(i)("AccType"), tAccType, "", dtCapital(i)("Remark"), dtCapital(i)("SalesCharge"), "", False)

                If result = False Then
                    dtCapital(i)("Upload") = "Failed"
                    ' A failure does not stop the loop. Later rows are still attempted, and the
                    ' method returns False if any row failed.
                    canContinue = False
                Else
                    dtCapital(i)("Upload") = "Done"
                    ' doneNum is ByRef and is never reset here, so the caller's starting value is
                    ' added to. For example, a start of 3 plus two successful rows returns 5.
                    doneNum = doneNum + 1
                End If
            End If
        Next

        Return canContinue
    End Function

    Public Function CapitalInjectionToUOT(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean Implements ICapitalService.CapitalInjectionToUOT
        Dim dCapital As New ClassCapital
        Dim canContinue As Boolean = True
        ' The delegated call's outcome is not read. This method returns True unless that call
        ' throws.
        dCapital.CapitalInjectionToUOT(dtCapital, doneNum)
        Return canContinue
    End Function
#End Region

#Region "Capital Withdrawal"

#Region "WithdrawalFormGetDataBy"
    Public Function GetCYDATRAWithdrawalByStatus(ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable Implements ICapitalService.GetCYDATRAWithdrawalByStatus

        Dim ds As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        Dim ta As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The adapter returns a new table that replaces the empty one created above. The other
        ' three query methods follow the same pattern with different filters.
        ds = ta.GetDataByStatus(v_sStatus)

        Return ds
    End Function

    Public Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal v_sStatus As String, ByVal v_sNotificationDate As Date) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable Implements ICapitalService.GetCYDATRAWithdrawalByStatusNNotificationDate

        Dim ds As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        Dim ta As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ds = ta.GetDataByStatusNNotificationDate(v_sStatus, v_sNotificationDate)

        Return ds
    End Function

    Public Function GetCYDATRAWithdrawalByBatchID(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable Implements ICapitalService.GetCYDATRAWithdrawalByBatchID

        Dim ds As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        Dim ta As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ds = ta.GetDataByqBatchID(v_sBatchID)

        Return ds
    End Function
    Public Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal v_sBatchID As String, ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable Implements ICapitalService.GetCYDATRAWithdrawalByBatchIDNStatus

        Dim ds As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        Dim ta As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ds = ta.GetDataByBatchIDNStatus(v_sBatchID, v_sStatus)

        Return ds
    End Function

#End Region

#Region "Upload CYDATRA Withdrawal"

    Public Function UploadCYDATRAWithdrawal(ByRef dtCapital As DataTable, ByRef doneNum As Integer) As Boolean Implements ICapitalService.UploadCYDATRAWithdrawal
        Dim dCapital As New ClassCapital
        Dim canContinue As Boolean = True
        ' As with CapitalInjectionToUOT, the result is True whatever the upload does, unless it
        ' throws.
        dCapital.UploadCYDATRAWithdrawal(dtCapital, doneNum)
        Return canContinue
    End Function

    Public Function DeleteCYDATRAWithdrawal(ByVal v_sTempTrnID As String) As Boolean Implements ICapitalService.DeleteCYDATRAWithdrawal

        Dim bRetVal As Boolean = False
        Dim ta As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Dim ds As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        ' Only the first row found for the temporary ID is acted on.
        ds = ta.GetDataByqTempTrnID(v_sTempTrnID)
        If ds.Rows.Count > 0 Then
            ' A "PARTIAL" withdrawal undoes its cash reservation. Any other type instead clears
            ' the fund's WithdrawalFlag.
            If ds(0).Type = "PARTIAL" Then
                Dim taReserveCash As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
                taReserveCash.Connection = FendarenCommon.GetConnection
                Dim dsReserveCash As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
                ' The reservation is looked up by the company ID and the withdrawal's ChequeNo,
                ' which serves as the reserve ID here.
                dsReserveCash = taReserveCash.GetDataByqReserveID(g_CompanyID, ds(0).ChequeNo)

                dsReserveCash(0).Delete()
                taReserveCash.Update(dsReserveCash)
            Else
                Dim taFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
                taFund.Connection = FendarenCommon.GetConnection
                Dim dsFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
                dsFund = taFund.GetDataByCode(ds(0).qFundCode)
                ' If the fund code has no fund record, the flag reset is skipped and the
                ' withdrawal row is still deleted.
                If dsFund.Rows.Count > 0 Then
                    dsFund(0).WithdrawalFlag = 0
                    taFund.Update(dsFund)
                End If
            End If
            ' The withdrawal row is removed only after its reservation or fund flag has been
            ' handled.
            ds(0).Delete()
            ta.Update(ds)

            bRetVal = True
        Else
            ' An unknown temporary ID changes nothing and returns False.
            bRetVal = False
        End If

        Return bRetVal
    End Function

    Public Sub GenWithdrawalFigure(ByVal dtCapital As DataTable, ByVal v_sBatchNum As String) Implements ICapitalService.GenWithdrawalFigure
        Dim dWithdrawal As New ClassCapital
        ' This forwards to GenWithdrawalFees with the batch number unchanged.
        dWithdrawal.GenWithdrawalFees(dtCapital, v_sBatchNum)
    End Sub
#End Region

#Region "Upload CYDATRA Withdrawal Final"

    Public Function UploadCYDATRAWithdrawalFinal(ByRef dtCapital As DataTable, ByVal v_sCYDATRARate As Double, ByVal v_sClientRate As Double) As Boolean Implements ICapitalService.UploadCYDATRAWithdrawalFinal
        Dim dCapital As New ClassCapital
        ' Unlike UploadCYDATRAWithdrawal, this returns the delegated result directly.
        Return dCapital.UploadCYDATRAWithdrawalFinal(dtCapital, v_sCYDATRARate, v_sClientRate)
    End Function

    Public Sub CYDATRAWithdrawalBatchConfirmation(ByRef dtCapital As DataTable, ByRef v_sBatchID As String) Implements ICapitalService.CYDATRAWithdrawalBatchConfirmation
        Dim dWithdrawal As New ClassCapital
        ' The batch ID is passed ByRef, so any value ClassCapital assigns to it reaches the
        ' caller.
        dWithdrawal.CYDATRAWithdrawalBatchConfirmation(dtCapital, v_sBatchID)
    End Sub

    Public Sub UpdateReportDate(ByVal dtCapital As DataTable) Implements ICapitalService.UpdateReportDate
        Dim dWithdrawal As New ClassCapital
        dWithdrawal.UpdateReportDate(dtCapital)
    End Sub

    Public Sub WithdrawalApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String) Implements ICapitalService.WithdrawalApproveReject
        Dim dWithdrawal As New ClassCapital
        dWithdrawal.WithdrawalApproveReject(dtCapital, v_sStatus)
    End Sub
    Public Sub WithdrawalRequestApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String) Implements ICapitalService.WithdrawalRequestApproveReject
        Dim dWithdrawal As New ClassCapital
        dWithdrawal.WithdrawalRequestApproveReject(dtCapital, v_sStatus)
    End Sub
#End Region

#End Region

End Class
End Namespace
