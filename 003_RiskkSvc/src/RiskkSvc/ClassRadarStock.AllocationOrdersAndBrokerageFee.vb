' Builds the allocation grid for one order group. It loads the group's position transactions into
' a plain table and adds columns for fund details, trade exposure, veto text and holdings. For a
' new allocation it also prices fees for each row, treating rows in the same omnibus fund group as
' one block. The table then passes through GetLatestLimitEngine. GetBrokerageFeeByTable recomputes
' only brokerage, using a price and rate the caller supplies. Option Strict Off lets string cell
' values feed arithmetic and Double variables directly.
Option Strict Off

Imports ValmeLor
Imports System.Math

Namespace RiskkSvc
Partial Public Class ClassRadarStock




    Public Shared Function GetOrderDataTableForAllocation(ByVal v_strOrderGrpID As String, ByVal v_bAmend As Boolean) As Data.DataTable

        Dim dt As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFundGrp As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFundGrp.Connection = RiskkCommon.GetConnection

        dt = daFundGrp.GetDataByOrderGrpID(v_strOrderGrpID)
        ' All later columns are added to this converted table, not to the typed dt.
        Dim dt1 As DataTable = RiskkUtility.ConvertTableSerialization("OrderAllo", dt)


        ' An empty order group skips every step below and returns the converted table without the
        ' extra columns.
        If dt1.Rows.Count > 0 Then

            Dim dc4 As New DataColumn("FundName", GetType(String))
            dt1.Columns.Add(dc4)

            Dim dc1 As New DataColumn("FundValue", GetType(Double))
            dt1.Columns.Add(dc1)

            Dim dc5 As New DataColumn("FundCurrency", GetType(String))
            dt1.Columns.Add(dc5)

            Dim dc2 As New DataColumn("CPercent", GetType(Double))
            dt1.Columns.Add(dc2)

            Dim dc6 As New DataColumn("TPercent", GetType(Double))
            dt1.Columns.Add(dc6)

            Dim dc As New DataColumn("Quantity", GetType(Double))
            dt1.Columns.Add(dc)

            Dim dc3 As New DataColumn("Veto", GetType(String))
            dt1.Columns.Add(dc3)

            Dim dc7 As New DataColumn("RuleMax", GetType(Double))
            dt1.Columns.Add(dc7)

            Dim dc8 As New DataColumn("Threshold", GetType(Double))
            dt1.Columns.Add(dc8)

            Dim dc9 As New DataColumn("CurrentHolding", GetType(Double))
            dt1.Columns.Add(dc9)

            Dim dc10 As New DataColumn("FreezeHolding", GetType(Double))
            dt1.Columns.Add(dc10)

            Dim dc11 As New DataColumn("OmnibusGrp", GetType(String))
            dt1.Columns.Add(dc11)

            Dim dc12 As New DataColumn("ERate", GetType(Double))
            dt1.Columns.Add(dc12)

            ' The price comes from the first row only, so every row is valued at one price:
            ' AlloPrice when amending, OrderPrice otherwise.
            Dim dAlloPrice As Double = 0
            If v_bAmend Then
                dAlloPrice = dt1(0)("AlloPrice").ToString()
            Else
                dAlloPrice = dt1(0)("OrderPrice").ToString()
            End If

            For x As Integer = 0 To dt1.Rows.Count - 1
                dt1(x)("FundName") = RiskkUtility.GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", dt1(x)("qFundCode").ToString, "")
                dt1(x)("FundCurrency") = RiskkUtility.GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", dt1(x)("qFundCode").ToString, "")
                dt1(x)("FundValue") = GetNAVByFundByStock(dt1(x)("qFundCode").ToString, dt1(x)("qStockCode").ToString)
                dt1(x)("ERate") = CDbl(dt1(x)("ExchgRateSF"))
                dt1(x)("CPercent") = 0

                If v_bAmend Then
                    dt1(x)("Quantity") = CDbl(dt1(x)("AlloQty").ToString)
                Else
                    dt1(x)("Quantity") = CDbl(dt1(x)("OrderQty").ToString)
                End If

                ' Trade value in fund currency as a percent of fund value. With 1,000 shares at
                ' 2.50, ERate 0.5 and FundValue 100,000: 1,000 × 2.50 / 0.5 = 5,000, and 5,000 ×
                ' 100 / 100,000 = 5.
                dt1(x)("TPercent") = (dt1(x)("Quantity").ToString() * dAlloPrice / dt1(x)("ERate").ToString() * 100) / dt1(x)("FundValue").ToString()

                Dim v_strResultType As String = ""
                ' When v_strResultType comes back non-empty, it is appended so the cell reads
                ' "veto - type".
                dt1(x)("Veto") = RiskkLimitEngine.VetoChecking(dt1(x)("qFundCode").ToString, dt1(x)("qStockCode").ToString, v_strResultType, "EQT", False, False)
                If v_strResultType <> "" Then
                    dt1(x)("Veto") = String.Format("{0} - {1}", dt1(x)("Veto"), v_strResultType)
                End If

                ' Rule and holding columns start at zero for every row.
                dt1(x)("RuleMax") = 0
                dt1(x)("Threshold") = 0
                dt1(x)("CurrentHolding") = 0
                dt1(x)("FreezeHolding") = 0

                Dim dtFund As New DsProEqtFo.paaDORDAVIOFundGrpSdfSelectByOmnibusFundCodeDataTable
                Dim daFund As New DsProEqtFoTableAdapters.paaDORDAVIOFundGrpSdfSelectByOmnibusFundCodeTableAdapter
                daFund.Connection = RiskkCommon.GetConnection
                ' Only the first matching fund group is used. A fund with no group gets "N/A",
                ' which the fee loop treats as a separate deal.
                dtFund = daFund.GetDataByOmnibusFundCode(dt1(x)("qFundCode").ToString)
                If dtFund.Rows.Count > 0 Then
                    dt1(x)("OmnibusGrp") = dtFund(0).qFundGrpCode
                Else
                    dt1(x)("OmnibusGrp") = "N/A"
                End If
            Next


            Dim v_strBS As String = ""

            ' The direction comes from the first row: "SP" gives "B" and any other code gives "S".
            ' It is used only by the transaction levy and the limit engine.
            If dt1(0)("qTrnCode").ToString = "SP" Then
                v_strBS = "B"
            Else
                v_strBS = "S"
            End If

            ' Fees are computed only for new allocations. An amend keeps the fee values already on
            ' the rows.
            If Not v_bAmend Then
                For x As Integer = 0 To dt1.Rows.Count - 1

                    Dim v_strMD As String = ""
                    Dim v_dTotalQty As Double = 0
                    ' v_dTotalQty holds the total value of the block, not a quantity. If rows A
                    ' and B share group G with 100 and 300 shares at price 10, both get 4,000,
                    ' while their own values are 1,000 and 3,000. A separate row keeps 0.
                    If dt1(x)("OmnibusGrp").ToString = "N/A" Then
                        v_strMD = "SEPARATE"
                    Else
                        v_strMD = "BLOCK"
                        For i As Integer = 0 To dt1.Rows.Count - 1
                            If dt1(i)("OmnibusGrp").ToString = dt1(x)("OmnibusGrp").ToString Then
                                v_dTotalQty += CDbl(dt1(i)("Quantity")) * dAlloPrice
                            End If
                        Next
                    End If


                    dt1(x)("ClearingFee") = CDec(CalcClearingFee(v_strMD, dt1(x)("qCPCode").ToString, dt1(x)("qStockCode").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CStr(dt1(x)("SettCurrency"))))
                    dt1(x)("StampDuty") = CDec(CalcStampDuty(v_strMD, dt1(x)("qCPCode").ToString, dt1(x)("qStockCode").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CDec(dt1(x)("ExchgRateSF")), CStr(dt1(x)("SettCurrency"))))

                    dt1(x)("BrokerageFee") = CDec(CalcBrokerageFee(v_strMD, dt1(x)("qFundCode").ToString, dt1(x)("qStockCode").ToString, dt1(x)("qCPCode").ToString, dt1(x)("MarriedDeal").ToString, dt1(x)("MarriedBroRate").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CDbl(dt1(x)("Quantity")), CStr(dt1(x)("SettCurrency"))))

                    '20191202 - cater for foreign stock GST rules
                    Dim v_dGSTRate As Decimal = RiskkUtility.GetGSTRateByCountryNDate(RiskkUtility.GetDesc("qCountry", "aaDORDAVIOCounterPartySdf", "qCPCode", dt1(x)("qCPCode").ToString, ""),
                                                                         dt1(x)("SettCurrency"),
                                                                         dt1(x)("TradeDate"))
                    ' The GST rate is looked up from the counterparty's country, the settlement
                    ' currency and the trade date. The fee times the rate is rounded to two
                    ' places, with halves away from zero, and then rounded again for the
                    ' settlement currency. A fee of 100.25 at 0.06 gives 6.015, which becomes
                    ' 6.02.
                    dt1(x)("VAT") = RiskkUtility.CurrencyRound(CDbl(Round(CDec(dt1(x)("BrokerageFee")) * v_dGSTRate, 2, MidpointRounding.AwayFromZero)), dt1(x)("SettCurrency").ToString)
                    ' Reverse-charge GST is zero on every newly priced row.
                    dt1(x)("GSTRevCharge") = 0

                    dt1(x)("VATF") = CDec(CalcVATF(v_strMD, dt1(x)("qCPCode").ToString, dt1(x)("qStockCode").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CStr(dt1(x)("SettCurrency"))))
                    dt1(x)("SalesTax") = CDec(CalcSalesTax(v_strMD, dt1(x)("qCPCode").ToString, dt1(x)("qStockCode").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CStr(dt1(x)("SettCurrency"))))
                    dt1(x)("TransactionLevy") = CDec(CalcTransactionLevy(v_strBS, v_strMD, dt1(x)("qCPCode").ToString, dt1(x)("qStockCode").ToString, (CDbl(dt1(x)("Quantity")) * dAlloPrice), v_dTotalQty, CStr(dt1(x)("SettCurrency"))))
                    ' OtherFee keeps its loaded value, converted to Decimal.
                    dt1(x)("OtherFee") = CDec(dt1(x)("OtherFee"))

                Next
            End If

            ' The limit engine is called with mode "A" and the allocation price. Its result
            ' replaces dt1, so the caller receives the engine's table.
            dt1 = GetLatestLimitEngine(v_strBS, "A", dAlloPrice, dt1(0)("qStockCode").ToString, dt1, False, False)

        End If
        Return dt1

    End Function

    ''' <summary>
    ''' Updates the table in place and returns it. Only rows with a positive quantity get a new
    ''' brokerage fee, always priced as SEPARATE with a block total of 0 and no settlement currency.
    ''' The caller's married-deal flag and rate apply to every row. Rows with zero or negative
    ''' quantity keep their existing fee.
    ''' </summary>
    Public Shared Function GetBrokerageFeeByTable(ByVal v_DT As Data.DataTable,
                                                  ByVal v_strMarriedDeal As String,
                                                  ByVal v_dRate As Double, ByVal v_dPrice As Double) As Data.DataTable
        For y As Integer = 0 To v_DT.Rows.Count - 1

            If CDbl(v_DT(y)("Quantity")) > 0 Then

                v_DT(y)("BrokerageFee") = CDec(CalcBrokerageFee("SEPARATE", v_DT(y)("qFundCode").ToString, v_DT(y)("qStockCode").ToString, v_DT(y)("qCPCode").ToString, v_strMarriedDeal, v_dRate, (CDbl(v_DT(y)("Quantity")) * v_dPrice), 0, CDbl(v_DT(y)("Quantity")), Nothing))

            End If
        Next
        Return v_DT
    End Function


End Class
End Namespace
