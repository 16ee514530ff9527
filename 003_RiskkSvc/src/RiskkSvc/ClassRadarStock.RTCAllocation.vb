' Saves trade allocations for one stock into the equity position transaction table, and reads a
' freeze unit value by master ID. SaveRTCAllocation walks the input grid rows. Rows flagged as
' withdrawals update the existing withdrawal transaction for that fund and stock, and each one is
' written at once through its own adapter. All other rows become new transaction rows that collect
' in one table and are written in a single Update after the loop. GetTotalFreezeUnitByMasterID
' returns the freeze unit of the first matching row, or zero.
Namespace RiskkSvc
Partial Public Class ClassRadarStock
    ''' <summary>
    ''' Amounts are rounded in the stock's currency. Net proceed and brokerage fee are divided by
    ''' v_dExchangeRate. True is returned whenever no exception is thrown, and any exception from
    ''' the adapters passes to the caller.
    ''' </summary>
    Public Shared Function SaveRTCAllocation(v_DT As DataTable, v_sStockCode As String, v_sPoolFundCode As String, v_dExchangeRate As Double) As Boolean

        Dim g_db_Common As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        g_db_Common.Connection = GetConnection()
        g_db_Common.CommandTimeout = 3600

        Dim DT_FO As New DsProEqtFo.FoEqtPositionTrnDataTable

        ' Row indexes 0 and 1 of v_DT are skipped. With fewer than three rows nothing is
        ' processed, but the empty DT_FO is still passed to Update and True is returned.
        For iCnt As Integer = 2 To v_DT.Rows.Count - 1
            ' The flag is compared in upper case, so "yes" also matches. Any other value,
            ' including an empty one, creates a new transaction instead.
            If v_DT(iCnt)("Is Withdrawal").ToString.ToUpper = "YES" Then

                Dim g_db_Withdrawal As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
                g_db_Withdrawal.Connection = GetConnection()

                Dim DT_Withdrawal As DsProEqtFo.FoEqtPositionTrnDataTable = g_db_Withdrawal.GetWithdrawalTrnByFundStock(v_DT(iCnt)("Fund Code").ToString, v_sStockCode)

                ' Only the first withdrawal row returned is changed. If the query finds none, this
                ' grid row is skipped and nothing is saved for it.
                If DT_Withdrawal.Rows.Count > 0 Then
                    DT_Withdrawal(0).qInstructionID = RiskkRunNo(g_CompanyID, "STM")
                    DT_Withdrawal(0).AlloQty = v_DT(iCnt)("Allocated Qty")
                    DT_Withdrawal(0).AlloMv = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                    DT_Withdrawal(0).AlloCost = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                    DT_Withdrawal(0).AlloPrice = v_DT(iCnt)("Deal Price")
                    ' When the transaction code is "SP", the proceeds are negated. For example,
                    ' Allocated Qty 1000 and Deal Price 2.5 give 2500, which is stored as -2500
                    ' for SP and +2500 otherwise.
                    DT_Withdrawal(0).GrossProceed = IIf(DT_Withdrawal(0).qTrnCode = "SP", CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode)) * (-1), CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode)))
                    DT_Withdrawal(0).NetProceed = IIf(DT_Withdrawal(0).qTrnCode = "SP", v_DT(iCnt)("Net Proceed") * (-1), v_DT(iCnt)("Net Proceed"))
                    ' The signed net proceed is divided by the exchange rate and then rounded. For
                    ' example, an SP net proceed of 2510 at rate 2 gives -1255.
                    DT_Withdrawal(0).WSSettledValue = CurrencyRound((IIf(DT_Withdrawal(0).qTrnCode = "SP", v_DT(iCnt)("Net Proceed") * (-1), v_DT(iCnt)("Net Proceed")) * 1) / v_dExchangeRate, GetStockCurrency(v_sStockCode))
                    DT_Withdrawal(0).BrokerageFee = CurrencyRound((v_DT(iCnt)("Brokerage Fee") * 1 / v_dExchangeRate), GetStockCurrency(v_sStockCode))
                    DT_Withdrawal(0).Uploaded = "F"
                    ' Rates above 1 are stored as their reciprocal, rounded to 10 decimals, so 4
                    ' becomes 0.25. Rates of 1 or less, such as 0.8, are stored as given.
                    DT_Withdrawal(0).ExchgRateSF = IIf(v_dExchangeRate > 1, Math.Round(1 / v_dExchangeRate, 10), v_dExchangeRate)
                    DT_Withdrawal(0).KeyInDate = G_dtSysNow()
                    DT_Withdrawal(0).KeyInBy = GetPrimaryIdentity()
                    ' Each withdrawal is written here, separately from the batch Update at the end
                    ' of the method.
                    g_db_Withdrawal.Update(DT_Withdrawal)
                End If
            Else
                ' One run number serves as both the order ID and the stock transaction ID. A
                ' second run number from the "STM" series becomes the instruction ID.
                Dim sID As String = RiskkRunNo(g_CompanyID, "EQT")
                ' "BUY" in any letter case maps to "SP", and every other value maps to "SS". This
                ' code then drives the sign of the proceeds below.
                Dim strTrnCode As String = IIf(v_DT(iCnt)("Buy|Sell").ToString.ToUpper = "BUY", "SP", "SS")
                ' Trade date and value date both come from the pool fund's business date at offset
                ' 0, not from the allocated fund.
                Dim dtCurrentDateEqt As Date = GetBoBizDate(GetFundCycle(v_sPoolFundCode), 0)
                Dim rData As DsProEqtFo.FoEqtPositionTrnRow = DT_FO.NewFoEqtPositionTrnRow()
                rData.qOrderID = sID
                rData.qStkTrnID = sID
                rData.OrderGrpID = ""
                rData.qInstructionID = RiskkRunNo(g_CompanyID, "STM")
                rData.qTrnCode = strTrnCode
                rData.qManagerCode = ""
                rData.qFundCode = v_DT(iCnt)("Fund Code").ToString
                rData.qStockCode = v_sStockCode
                rData.SettCurrency = GetStockCurrency(v_sStockCode)
                rData.OrderQty = v_DT(iCnt)("Allocated Qty")
                rData.OrderMV = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                rData.OrderCost = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                rData.OrderPrice = v_DT(iCnt)("Deal Price")
                rData.WSPrice = 0
                rData.qIssuerCode = "N/A"
                rData.qIssuerGrpCode = "N/A"
                rData.AlloQty = v_DT(iCnt)("Allocated Qty")
                rData.AlloMv = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                rData.AlloCost = CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode))
                rData.AlloPrice = v_DT(iCnt)("Deal Price")
                rData.WSProfit = 0
                rData.WSSettledValue = CurrencyRound((IIf(strTrnCode = "SP", v_DT(iCnt)("Net Proceed") * (-1), v_DT(iCnt)("Net Proceed")) * 1) / v_dExchangeRate, GetStockCurrency(v_sStockCode))
                rData.GrossProceed = IIf(strTrnCode = "SP", CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode)) * (-1), CurrencyRound(v_DT(iCnt)("Allocated Qty") * v_DT(iCnt)("Deal Price"), GetStockCurrency(v_sStockCode)))
                rData.NetProceed = IIf(strTrnCode = "SP", v_DT(iCnt)("Net Proceed") * (-1), v_DT(iCnt)("Net Proceed"))
                rData.TradeDate = dtCurrentDateEqt
                ' The settle date is derived from the trade date and the stock.
                rData.SettleDate = GetSettleDate(rData.TradeDate, v_sStockCode)
                rData.ValueDate = dtCurrentDateEqt
                rData.CrossTrade = 1
                rData.CDOrder = 0
                rData.GTC = 1
                rData.CustodianCode = ""
                rData.qCPCode = "INTERNAL"
                rData.MarriedDeal = "NO"
                rData.MarriedBroRate = 0
                rData.ExchgRateSF = IIf(v_dExchangeRate > 1, Math.Round(1 / v_dExchangeRate, 10), v_dExchangeRate)
                rData.BrokerageFee = CurrencyRound((v_DT(iCnt)("Brokerage Fee") * 1 / v_dExchangeRate), GetStockCurrency(v_sStockCode))
                rData.ClearingFee = 0
                rData.StampDuty = 0
                rData.OtherFee = 0
                rData.VAT = 0
                rData.VATF = 0
                rData.SalesTax = 0
                rData.TransactionLevy = 0
                rData.GSTRevCharge = 0
                rData.Uploaded = "F"
                rData.OmgeoFlag = "MF"
                rData.Inactive = 0
                rData.ErrDesc = ""
                rData.Remark = ""
                rData.VWAP = ""
                rData.OrderChannel = "Manual"
                rData.qOrderBreachID = "N/A"
                rData.qAlloBreachID = "N/A"
                ' The FX currency equals the settlement currency at rate 1. Apart from brokerage,
                ' all fees are zero.
                rData.FXCurrency = rData.SettCurrency
                rData.FXRate = 1
                rData.FXNetProceed = 0
                rData.ApprovedDate = g_dtDefaultDate
                rData.ApprovedBy = ""
                rData.DealerKeyInDate = G_dtSysNow()
                rData.DealerKeyInBy = GetPrimaryIdentity()
                rData.KeyInDate = G_dtSysNow()
                rData.KeyInBy = GetPrimaryIdentity()
                ' Rows are only added to DT_FO here and reach the database in the single Update
                ' below.
                DT_FO.Rows.Add(rData)
            End If

        Next

        g_db_Common.Update(DT_FO)
        Return True
    End Function
    ''' <summary>
    ''' Only the FreezeUnit of the first row returned is used, and any further rows are not added.
    ''' The method returns 0 when no row matches.
    ''' </summary>
    Public Shared Function GetTotalFreezeUnitByMasterID(v_sMasterID As String) As Double
        Dim DT_Freeze As New DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
        Dim g_db As New DsProEqtBoTableAdapters.aaEqtBonusFreezeUnitTrnTableAdapter With {.Connection = GetConnection()}

        DT_Freeze = g_db.GetDataByMasterID(v_sMasterID)

        Dim dFreezeUnit As Double = 0
        If DT_Freeze.Rows.Count > 0 Then
            dFreezeUnit = DT_Freeze(0).FreezeUnit
        End If
        Return dFreezeUnit
    End Function

End Class
End Namespace
