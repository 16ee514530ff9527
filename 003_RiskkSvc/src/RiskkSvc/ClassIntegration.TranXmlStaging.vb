' Stages a feed of trade transactions for one batch: each row of the incoming DataTable is copied
' into a typed FoIntBloombergAIMTrn row, and any field whose column is absent or null gets a fixed
' default. All rows share one batch id from RiskkRunNo and one upload timestamp. After the copy, a
' second pass marks rows as "Cancelled" when they share a transaction number with a record of type
' 102 or 112. The adapter then saves the whole table, and only after that is the batch id handed
' back through the ByRef parameter.
Imports System.Data
Imports System.Data.SqlClient
Imports RiskkSvc.DsResult
Imports RiskkSvc.DsResultTableAdapters
Imports ValmeLor.RiskkCommon
Imports ValmeLor.ClassExcelFunctions
Namespace RiskkSvc
Partial Public Class ClassIntegration

#Region "FundPort Methods"

#Region "Transaction Import"

#Region "Integration Adapter"

#Region "Standard Codes"

    ''' <summary>
    ''' Builds the staging rows in memory, so a bad value in any row throws before Update runs and
    ''' leaves nothing saved for that call. The caller reads r_sBatchID to find the inserted rows.
    ''' </summary>
    Private Shared Sub ImportAllTranXML(ByVal v_dtTran As DataTable, ByRef r_sBatchID As String)
        Dim dsIntgTrans As DsProGenFo.FoIntBloombergAIMTrnDataTable = New DsProGenFo.FoIntBloombergAIMTrnDataTable
        Dim adptr As New Global.RiskkSvc.DsProGenFoTableAdapters.FoIntBloombergAIMTrnTableAdapter
        ' The adapter needs a connection before the Update at the end of the method, because that
        ' call writes every staged row through it.
        adptr.Connection = GetConnection()
        ' The batch id is fetched once, outside the loop, so every row of this call is stamped
        ' with the same qBatchID. An empty source table still uses up a batch id and returns it,
        ' even though nothing is inserted.
        Dim sBatchID As String = RiskkRunNo(g_CompanyID, "SEC")
        ' Captured once so that all rows in the batch carry an identical UploadTime, not times
        ' that drift while the loop runs.
        Dim dtmUploadTime As DateTime = DateTime.Now
        For X As Int32 = 0 To v_dtTran.Rows.Count - 1

            Dim dr As DsProGenFo.FoIntBloombergAIMTrnRow = dsIntgTrans.NewFoIntBloombergAIMTrnRow
            dr.qBatchID = sBatchID

            ' Each field follows the same rule. If the source table has no such column, or the
            ' value is DBNull, the field gets a default: an empty string for text, 0 for numbers,
            ' or g_dtDefaultDate for dates. The source schema may therefore omit any of these
            ' columns.
            If v_dtTran(X).Table.Columns.Contains("TransactionNumber") Then
                If IsDBNull(v_dtTran(X).Item("TransactionNumber")) Then
                    dr.TransactionNumber = ""
                Else
                    dr.TransactionNumber = v_dtTran(X).Item("TransactionNumber").ToString
                End If
            Else
                dr.TransactionNumber = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("SecurityProductKey") Then
                If IsDBNull(v_dtTran(X).Item("SecurityProductKey")) Then
                    dr.SecurityProductKey = 0
                Else
                    ' Goes through ToString and then CInt, so text that is not numeric raises a
                    ' cast exception and aborts the whole import.
                    dr.SecurityProductKey = CInt(v_dtTran(X).Item("SecurityProductKey").ToString)
                End If
            Else
                dr.SecurityProductKey = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("AsOfTradeDate") Then
                If IsDBNull(v_dtTran(X).Item("AsOfTradeDate")) Then
                    dr.AsOfTradeDate = g_dtDefaultDate
                Else
                    ' .Date drops the time of day, so a trade stamped mid-afternoon is stored at
                    ' midnight of the same day. The same applies to every date field below.
                    dr.AsOfTradeDate = CDate(v_dtTran(X).Item("AsOfTradeDate")).Date
                End If
            Else
                dr.AsOfTradeDate = g_dtDefaultDate
            End If

            If v_dtTran(X).Table.Columns.Contains("RecordType") Then
                If IsDBNull(v_dtTran(X).Item("RecordType")) Then
                    dr.RecordType = 0
                Else
                    dr.RecordType = CInt(v_dtTran(X).Item("RecordType").ToString)
                End If
            Else
                dr.RecordType = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("SecurityIdentifier") Then
                If IsDBNull(v_dtTran(X).Item("SecurityIdentifier")) Then
                    dr.SecurityIdentifier = ""
                Else
                    dr.SecurityIdentifier = v_dtTran(X).Item("SecurityIdentifier").ToString
                End If
            Else
                dr.SecurityIdentifier = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("BuySellCoverShortFlag") Then
                If IsDBNull(v_dtTran(X).Item("BuySellCoverShortFlag")) Then
                    dr.BuySellCoverShortFlag = ""
                Else
                    dr.BuySellCoverShortFlag = v_dtTran(X).Item("BuySellCoverShortFlag").ToString
                End If
            Else
                dr.BuySellCoverShortFlag = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("TradeDate") Then
                If IsDBNull(v_dtTran(X).Item("TradeDate")) Then
                    dr.TradeDate = g_dtDefaultDate
                Else
                    dr.TradeDate = CDate(v_dtTran(X).Item("TradeDate")).Date
                End If
            Else
                dr.TradeDate = g_dtDefaultDate
            End If

            If v_dtTran(X).Table.Columns.Contains("SettlementDate") Then
                If IsDBNull(v_dtTran(X).Item("SettlementDate")) Then
                    dr.SettlementDate = g_dtDefaultDate
                Else
                    dr.SettlementDate = CDate(v_dtTran(X).Item("SettlementDate")).Date
                End If
            Else
                dr.SettlementDate = g_dtDefaultDate
            End If

            If v_dtTran(X).Table.Columns.Contains("TradeAmount") Then
                If IsDBNull(v_dtTran(X).Item("TradeAmount")) Then
                    dr.TradeAmount = 0
                Else
                    ' The value is converted to Double first and then to Decimal, so amounts carry
                    ' only Double precision before they become Decimal.
                    dr.TradeAmount = CDec(CDbl(v_dtTran(X).Item("TradeAmount")))
                End If
            Else
                dr.TradeAmount = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("SettlementCurrencyRate") Then
                If IsDBNull(v_dtTran(X).Item("SettlementCurrencyRate")) Then
                    dr.SettlementCurrencyRate = 0
                Else
                    dr.SettlementCurrencyRate = CDbl(v_dtTran(X).Item("SettlementCurrencyRate"))
                End If
            Else
                dr.SettlementCurrencyRate = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("SeriesExchangeCode") Then
                If IsDBNull(v_dtTran(X).Item("SeriesExchangeCode")) Then
                    dr.SeriesExchangeCode = ""
                Else
                    dr.SeriesExchangeCode = v_dtTran(X).Item("SeriesExchangeCode").ToString
                End If
            Else
                dr.SeriesExchangeCode = ""
            End If


            If v_dtTran(X).Table.Columns.Contains("Ticker") Then
                If IsDBNull(v_dtTran(X).Item("Ticker")) Then
                    dr.Ticker = ""
                Else
                    dr.Ticker = v_dtTran(X).Item("Ticker").ToString
                End If
            Else
                dr.Ticker = ""
            End If

            ' This field is never read from the source. It is always blank for rows created here.
            dr.MasterTicketNumber = ""

            If v_dtTran(X).Table.Columns.Contains("TransactionType") Then
                If IsDBNull(v_dtTran(X).Item("TransactionType")) Then
                    dr.TransactionType = ""
                Else
                    dr.TransactionType = v_dtTran(X).Item("TransactionType").ToString
                End If
            Else
                dr.TransactionType = ""
            End If

            ' Every row starts as "Excluded". The cancellation pass below only ever changes this
            ' to "Cancelled", so no other remark is produced here.
            dr.Remark = "Excluded"
            dr.UploadTime = dtmUploadTime

            If v_dtTran(X).Table.Columns.Contains("SalespersonLogin") Then
                If IsDBNull(v_dtTran(X).Item("SalespersonLogin")) Then
                    dr.SalespersonLogin = ""
                Else
                    dr.SalespersonLogin = v_dtTran(X).Item("SalespersonLogin").ToString
                End If
            Else
                dr.SalespersonLogin = ""
            End If

            ' Not taken from the source; always blank.
            dr.KeyInBy = ""

            If v_dtTran(X).Table.Columns.Contains("SettlementCurrencyISOCode") Then
                If IsDBNull(v_dtTran(X).Item("SettlementCurrencyISOCode")) Then
                    dr.SettlementCurrencyISOCode = ""
                Else
                    dr.SettlementCurrencyISOCode = v_dtTran(X).Item("SettlementCurrencyISOCode").ToString
                End If
            Else
                dr.SettlementCurrencyISOCode = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("TradeFeed_ID") Then
                If IsDBNull(v_dtTran(X).Item("TradeFeed_ID")) Then
                    dr.TradeFeed_ID = ""
                Else
                    dr.TradeFeed_ID = v_dtTran(X).Item("TradeFeed_ID").ToString
                End If
            Else
                dr.TradeFeed_ID = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("PrincipalLoanAmount") Then
                If IsDBNull(v_dtTran(X).Item("PrincipalLoanAmount")) Then
                    dr.PrincipalLoanAmount = 0
                Else
                    dr.PrincipalLoanAmount = CDec(CDbl(v_dtTran(X).Item("PrincipalLoanAmount")))
                End If
            Else
                dr.PrincipalLoanAmount = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("SettlementAmount") Then
                If IsDBNull(v_dtTran(X).Item("SettlementAmount")) Then
                    dr.SettlementAmount = 0
                Else
                    dr.SettlementAmount = CDec(CDbl(v_dtTran(X).Item("SettlementAmount")))
                End If
            Else
                dr.SettlementAmount = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("TraderAccountName") Then
                If IsDBNull(v_dtTran(X).Item("TraderAccountName")) Then
                    dr.TraderAccountName = ""
                Else
                    dr.TraderAccountName = v_dtTran(X).Item("TraderAccountName").ToString
                End If
            Else
                dr.TraderAccountName = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("Price") Then
                If IsDBNull(v_dtTran(X).Item("Price")) Then
                    dr.Price = 0
                Else
                    dr.Price = CDbl(v_dtTran(X).Item("Price"))
                End If
            Else
                dr.Price = 0
            End If

            ' Worked example: a source Yield of 4.25 is stored as 0.0425. A null or missing Yield
            ' stays 0 and is not divided.
            If v_dtTran(X).Table.Columns.Contains("Yield") Then
                If IsDBNull(v_dtTran(X).Item("Yield")) Then
                    dr.Yield = 0
                Else
                    ' Convert Percent Value To Decimal
                    dr.Yield = CDbl(v_dtTran(X).Item("Yield")) / 100
                End If
            Else
                dr.Yield = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("CustomerAccountCounterParty") Then
                If IsDBNull(v_dtTran(X).Item("CustomerAccountCounterParty")) Then
                    dr.CustomerAccountCounterParty = ""
                Else
                    dr.CustomerAccountCounterParty = v_dtTran(X).Item("CustomerAccountCounterParty").ToString
                End If
            Else
                dr.CustomerAccountCounterParty = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("AccruedInterestRepoInterest") Then
                If IsDBNull(v_dtTran(X).Item("AccruedInterestRepoInterest")) Then
                    dr.AccruedInterestRepoInterest = 0
                Else
                    dr.AccruedInterestRepoInterest = CDbl(v_dtTran(X).Item("AccruedInterestRepoInterest"))
                End If
            Else
                dr.AccruedInterestRepoInterest = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("CouponStrikePrice") Then
                If IsDBNull(v_dtTran(X).Item("CouponStrikePrice")) Then
                    dr.CouponStrikePrice = 0
                Else
                    dr.CouponStrikePrice = CDbl(v_dtTran(X).Item("CouponStrikePrice"))
                End If
            Else
                dr.CouponStrikePrice = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("MaturityDateExpirationDate") Then
                If IsDBNull(v_dtTran(X).Item("MaturityDateExpirationDate")) Then
                    dr.MaturityDateExpirationDate = g_dtDefaultDate
                Else
                    dr.MaturityDateExpirationDate = CDate(v_dtTran(X).Item("MaturityDateExpirationDate")).Date
                End If
            Else
                dr.MaturityDateExpirationDate = g_dtDefaultDate
            End If

            If v_dtTran(X).Table.Columns.Contains("DaysToMaturity") Then
                If IsDBNull(v_dtTran(X).Item("DaysToMaturity")) Then
                    dr.DaysToMaturity = 0
                Else
                    ' CInt rounds a fractional day count to the nearest whole number, with halves
                    ' going to the even number. For example, 30.5 becomes 30 and 31.5 becomes 32.
                    dr.DaysToMaturity = CInt(CDbl(v_dtTran(X).Item("DaysToMaturity")))
                End If
            Else
                dr.DaysToMaturity = 0
            End If

            If v_dtTran(X).Table.Columns.Contains("TransactionCosts_Id") Then
                If IsDBNull(v_dtTran(X).Item("TransactionCosts_Id")) Then
                    dr.TransactionCosts_Id = ""
                Else
                    dr.TransactionCosts_Id = v_dtTran(X).Item("TransactionCosts_Id").ToString
                End If
            Else
                dr.TransactionCosts_Id = ""
            End If

            If v_dtTran(X).Table.Columns.Contains("Type") Then
                If IsDBNull(v_dtTran(X).Item("Type")) Then
                    dr.Type = ""
                Else
                    dr.Type = v_dtTran(X).Item("Type").ToString
                End If
            Else
                dr.Type = ""
            End If

            ' Added rows get the Added state, which is what makes the adapter Update insert them.
            dsIntgTrans.Rows.Add(dr)
        Next

        ' The second pass runs only after all rows exist, so a type 102 or 112 row can cancel rows
        ' that appear before it as well as after it.
        For X As Int32 = 0 To dsIntgTrans.Rows.Count - 1
            ' Or evaluates both comparisons, which has no effect here because neither has side
            ' effects. Rows of any other record type never trigger a cancellation, but they can
            ' still be cancelled by a matching row.
            If (dsIntgTrans(X).RecordType = 102) Or (dsIntgTrans(X).RecordType = 112) Then
                ' Skips a row that an earlier trigger already cancelled, because scanning its
                ' transaction number again would change nothing.
                If Not dsIntgTrans(X).Remark = "Cancelled" Then
                    Dim sVariableAmendmentTransactionNumber As String = dsIntgTrans(X).TransactionNumber
                    ' The inner scan covers every row, including X itself, so the triggering row
                    ' is cancelled too. Example: A (T1, type 101), B (T1, type 102) and C (T2,
                    ' type 101) give A and B "Cancelled", while C stays "Excluded". The nested
                    ' loops make this pass quadratic in the row count.
                    For Y As Int32 = 0 To dsIntgTrans.Rows.Count - 1
                        ' Matching is plain string equality on TransactionNumber. Because a
                        ' missing number was defaulted to an empty string, a type 102 or 112 row
                        ' with no number cancels every other row whose number is also empty.
                        If dsIntgTrans(Y).TransactionNumber = sVariableAmendmentTransactionNumber And Not dsIntgTrans(Y).Remark = "Cancelled" Then
                            dsIntgTrans(Y).Remark = "Cancelled"
                        End If
                    Next
                End If
            End If
        Next

        ' A single Update inserts all staged rows. If it throws, the exception propagates and
        ' r_sBatchID is left unchanged.
        adptr.Update(dsIntgTrans)
        ' The batch id is returned only after a successful save, so a caller that receives it can
        ' rely on the rows being stored under that id.
        r_sBatchID = sBatchID
    End Sub

#End Region

#End Region

#End Region

#End Region

End Class
End Namespace
