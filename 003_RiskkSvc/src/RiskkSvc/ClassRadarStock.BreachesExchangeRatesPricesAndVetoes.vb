' Prepares per-row risk data for equity orders held in DataTables. Each row is marked with a veto
' result. Rows whose Veto text is exactly "True" then get an exchange rate and a market price, and
' the limit-breach check compares order amounts against limit-engine results. The veto, rate and
' price functions write into the caller's table and return that same table.
' GetLimitBreachesSingleFund reads the Price and ERate columns those functions fill.
' GetBreachApprovalStatus separately reports which approval statuses currently exist among
' position transactions.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Web

Namespace RiskkSvc
Partial Public Class ClassRadarStock

    ''' <summary>
    ''' Builds a breach list for one fund from order rows carrying BuySell, OrderQty, RuleMax,
    ''' Threshold, Price, ERate and qStockCode. Each order can add one breach row per limit-engine
    ''' result it exceeds, or none.
    ''' </summary>
    Public Shared Function GetLimitBreachesSingleFund(v_DT As DataTable, v_sFundCode As String) As DataTable

        Dim DT_LimitBr As New DataTable("LimitBreaches")

        Dim DC_Code As New DataColumn("Code", GetType(String))
        DT_LimitBr.Columns.Add(DC_Code)

        Dim DC_Name As New DataColumn("Name", GetType(String))
        DT_LimitBr.Columns.Add(DC_Name)

        Dim DC_LimitType As New DataColumn("LimitType", GetType(String))
        DT_LimitBr.Columns.Add(DC_LimitType)

        Dim DC_Attribute As New DataColumn("Attribute", GetType(String))
        DT_LimitBr.Columns.Add(DC_Attribute)

        Dim DC_RuleMax As New DataColumn("RuleMax", GetType(Double))
        DT_LimitBr.Columns.Add(DC_RuleMax)

        Dim DC_Threshold As New DataColumn("Threshold", GetType(Double))
        DT_LimitBr.Columns.Add(DC_Threshold)

        Dim DC_OrderAmount As New DataColumn("OrderAmount", GetType(Double))
        DT_LimitBr.Columns.Add(DC_OrderAmount)

        ' Settlement days and order amount are reassigned for each order before use, so nothing
        ' carries over between rows.
        Dim i_iSettleLength As Integer
        Dim s_sBuySell As String = ""
        Dim dOrdAmt As Double = 0

        For i = 0 To v_DT.Rows.Count - 1

            s_sBuySell = ""

            ' Only exact upper-case "BUY" or "SELL" is mapped. Any other text leaves the code
            ' empty, and the row is skipped below.
            If v_DT(i)("BuySell").ToString = "BUY" Then
                s_sBuySell = "B"
            End If
            If v_DT(i)("BuySell").ToString = "SELL" Then
                s_sBuySell = "S"
            End If

            If s_sBuySell = "" Then
            Else

                ' Quantity above RuleMax queries the engine with the order's own price and tests
                ' against Available_Limit. Otherwise only quantity above Threshold triggers a
                ' query, and that query tests against Limit_Threshold.
                If CDbl(v_DT(i)("OrderQty")) > CDbl(v_DT(i)("RuleMax")) Then
                    ' Converts the order to fund terms. For example, 1000 shares at 5.00 with
                    ' ERate 4 give 1000 * 5 / 4 = 1250.
                    dOrdAmt = CDbl(v_DT(i)("OrderQty")) * CDbl(v_DT(i)("Price")) / CDbl(v_DT(i)("ERate"))
                    Dim DT As DsProRskMo.sp_LimitEngineDataTable = New DsProRskMo.sp_LimitEngineDataTable
                    Dim ADP As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
                    ' Settlement length comes from the stock's exchange looked up through
                    ' qEqtLink.
                    i_iSettleLength = GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_DT(i)("qStockCode").ToString, ""))
                    ADP.Connection = FendarenCommon.GetConnection()
                    ' The business date is derived from the fund/stock close cycle with offset -1.
                    ' The current service caller's identity name is passed twice.
                    DT = ADP.GetData(FendarenUtility.GetBoBizDate(GetCloseCycle(v_sFundCode, v_DT(i)("qStockCode").ToString), -1), v_sFundCode, v_DT(i)("qStockCode").ToString, s_sBuySell, "O", i_iSettleLength, g_CompanyID, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, CDbl(v_DT(i)("Price")))
                    If DT.Rows.Count > 0 Then
                        For j = 0 To DT.Rows.Count - 1
                            ' With the 1250 example, an Available_Limit of 1000 adds a breach row
                            ' and one of 2000 does not.
                            If dOrdAmt > Convert.ToDouble(DT(j).Available_Limit) Then
                                Dim DR As DataRow = DT_LimitBr.NewRow
                                DR.Item("Code") = v_DT(i)("qStockCode").ToString
                                DR.Item("Name") = GetDesc("StockName", "aaDORDAVIOSecuritySdf", "qStockCode", v_DT(i)("qStockCode").ToString, "")
                                DR.Item("LimitType") = DT(j).LimitType
                                DR.Item("Attribute") = DT(j).Attribute
                                ' All numeric output columns are rounded to 2 places, with halves
                                ' going away from zero. The output RuleMax column holds the
                                ' engine's Available_Limit, not the input RuleMax.
                                DR.Item("Threshold") = Math.Round(Convert.ToDouble(DT(j).Limit_Threshold), 2, MidpointRounding.AwayFromZero)
                                DR.Item("RuleMax") = Math.Round(Convert.ToDouble(DT(j).Available_Limit), 2, MidpointRounding.AwayFromZero)
                                DR.Item("OrderAmount") = Math.Round(dOrdAmt, 2, MidpointRounding.AwayFromZero)
                                DT_LimitBr.Rows.Add(DR)
                            End If
                        Next
                    End If

                Else
                    ' Orders at or below both RuleMax and Threshold produce no engine query and no
                    ' breach rows.
                    If CDbl(v_DT(i)("OrderQty")) > CDbl(v_DT(i)("Threshold")) Then
                        dOrdAmt = CDbl(v_DT(i)("OrderQty")) * CDbl(v_DT(i)("Price")) / CDbl(v_DT(i)("ERate"))
                        Dim DT As DsProRskMo.sp_LimitEngineDataTable = New DsProRskMo.sp_LimitEngineDataTable
                        Dim ADP As New DsProRskMoTableAdapters.sp_LimitEngineTableAdapter
                        i_iSettleLength = GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_DT(i)("qStockCode").ToString, ""))
                        ADP.Connection = FendarenCommon.GetConnection()
                        ' Unlike the RuleMax branch, this query passes a price of 0.0 instead of
                        ' the order price.
                        DT = ADP.GetData(FendarenUtility.GetBoBizDate(GetCloseCycle(v_sFundCode, v_DT(i)("qStockCode").ToString), -1), v_sFundCode, v_DT(i)("qStockCode").ToString, s_sBuySell, "O", i_iSettleLength, g_CompanyID, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, 0.0)
                        If DT.Rows.Count > 0 Then
                            For j = 0 To DT.Rows.Count - 1
                                ' Here the amount is compared with Limit_Threshold, but the output
                                ' row layout matches the first branch.
                                If dOrdAmt > Convert.ToDouble(DT(j).Limit_Threshold) Then
                                    Dim DR As DataRow = DT_LimitBr.NewRow
                                    DR.Item("Code") = v_DT(i)("qStockCode").ToString
                                    DR.Item("Name") = GetDesc("StockName", "aaDORDAVIOSecuritySdf", "qStockCode", v_DT(i)("qStockCode").ToString, "")
                                    DR.Item("LimitType") = DT(j).LimitType
                                    DR.Item("Attribute") = DT(j).Attribute
                                    DR.Item("Threshold") = Math.Round(Convert.ToDouble(DT(j).Limit_Threshold), 2, MidpointRounding.AwayFromZero)
                                    DR.Item("RuleMax") = Math.Round(Convert.ToDouble(DT(j).Available_Limit), 2, MidpointRounding.AwayFromZero)
                                    DR.Item("OrderAmount") = Math.Round(dOrdAmt, 2, MidpointRounding.AwayFromZero)
                                    DT_LimitBr.Rows.Add(DR)
                                End If
                            Next
                        End If

                    End If
                End If

            End If
        Next

        Return DT_LimitBr

    End Function

    ''' <summary>
    ''' Returns a single-row table of three flags. Each flag is True when at least one position
    ''' transaction has the matching status.
    ''' </summary>
    Public Shared Function GetBreachApprovalStatus(v_strOrderAllo As String) As DataTable

        Dim DT_Status As DataTable = New DataTable("ApprovalStatus")

        Dim DC_OrderApproved As New DataColumn("OrderApproved", GetType(Boolean))
        DT_Status.Columns.Add(DC_OrderApproved)

        Dim DC_OrderPending As New DataColumn("OrderPending", GetType(Boolean))
        DT_Status.Columns.Add(DC_OrderPending)

        Dim DC_OrderCancelled As New DataColumn("OrderCancelled", GetType(Boolean))
        DT_Status.Columns.Add(DC_OrderCancelled)

        Dim DT As DsProEqtFo.FoEqtPositionTrnDataTable
        DT = New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim ADP As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ADP.Connection = FendarenCommon.GetConnection()


        Dim DR As DataRow = DT_Status.NewRow

        ' "ORDER" is matched case-insensitively and uses the OB/OA/OC codes. Any other value,
        ' including empty, falls to the AB/AA/AC codes.
        If v_strOrderAllo.ToUpper = "ORDER" Then
            ' Codes ending in B feed OrderPending, A feeds OrderApproved and C feeds
            ' OrderCancelled. Each status needs its own database query.
            If ADP.GetDataByStatus("OB").Rows.Count > 0 Then
                DR.Item("OrderPending") = (True)
            Else
                DR.Item("OrderPending") = (False)
            End If

            If ADP.GetDataByStatus("OA").Rows.Count > 0 Then
                DR.Item("OrderApproved") = (True)
            Else
                DR.Item("OrderApproved") = (False)
            End If

            If ADP.GetDataByStatus("OC").Rows.Count > 0 Then
                DR.Item("OrderCancelled") = (True)
            Else
                DR.Item("OrderCancelled") = (False)
            End If

            DT_Status.Rows.Add(DR)
        Else

            If ADP.GetDataByStatus("AB").Rows.Count > 0 Then
                DR.Item("OrderPending") = True
            Else
                DR.Item("OrderPending") = False
            End If

            If ADP.GetDataByStatus("AA").Rows.Count > 0 Then
                DR.Item("OrderApproved") = True
            Else
                DR.Item("OrderApproved") = False
            End If

            If ADP.GetDataByStatus("AC").Rows.Count > 0 Then
                DR.Item("OrderCancelled") = True
            Else
                DR.Item("OrderCancelled") = False
            End If

            DT_Status.Rows.Add(DR)
        End If

        Return DT_Status

    End Function

    ''' <summary>
    ''' Settlement days for a stock are resolved through its exchange, using the same lookup that
    ''' the breach check performs per order.
    ''' </summary>
    Public Shared Function GetSettlementLength(v_strStockCode As String) As Integer

        Return GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode, ""))

    End Function

    ''' <summary>
    ''' Fills ERate for every fund row against a single stock. The stock's currency is looked up per
    ''' row, and the fund currency and FX source come from each row.
    ''' </summary>
    Public Shared Function GetExchangeRateMultiFund(v_DT As DataTable, v_sStockCode As String, v_sTranMode As String, v_dtTradeDate As Date) As DataTable

        For i = 0 To v_DT.Rows.Count - 1

            If v_DT(i)("Veto").ToString = "True" Then
                Dim iBuySell As Integer

                ' The transaction mode applies to all rows. Anything other than "BUY" in any
                ' letter case is treated as a sell.
                If v_sTranMode.ToUpper = "BUY" Then
                    iBuySell = 1
                Else
                    iBuySell = 2
                End If

                ' The rate is rounded to 12 places before the inversion check.
                v_DT(i)("ERate") = CDbl(Math.Round(FendarenUtility.GetExchgRate(v_dtTradeDate, v_DT(i)("FundCurrency").ToString, FendarenUtility.GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode, ""), iBuySell, "T", 1, "", "", GetFundFxSource(v_DT(i)("qFundCode").ToString)), 12, MidpointRounding.AwayFromZero))

                ' Rates below 1 are inverted so the stored value is at least 1. For example, 0.25
                ' becomes 1 / 0.25 = 4, rounded to 8 places; 1.3 stays as it is.
                If CDbl(v_DT(i)("ERate")) < 1 Then
                    v_DT(i)("ERate") = Math.Round(1 / CDbl(v_DT(i)("ERate")), 8)
                End If

            Else
                ' Rows without an exact "True" veto, including those with an appended veto
                ' message, get ERate 0.
                v_DT(i)("ERate") = 0
            End If
        Next

        Return v_DT

    End Function

    ''' <summary>
    ''' Same per-row rate fill for one fund currency. Each row supplies its own stock currency and
    ''' BuySell, and no inversion is applied here.
    ''' </summary>
    Public Shared Function GetExchangeRateSingleFund(v_DT As DataTable, v_sFundCurrency As String, v_dtTradeDate As Date) As DataTable

        For i = 0 To v_DT.Rows.Count - 1

            If v_DT(i)("Veto").ToString = "True" Then
                Dim iBuySell As Integer

                ' BuySell is compared case-sensitively here, so values such as "buy" are priced as
                ' sells.
                If v_DT(i)("BuySell").ToString = "BUY" Then
                    iBuySell = 1
                Else
                    iBuySell = 2
                End If

                v_DT(i)("ERate") = Math.Round(FendarenUtility.GetExchgRate(v_dtTradeDate, v_sFundCurrency, v_DT(i)("StockCurrency").ToString, iBuySell, "T", 1, "", "", GetFundFxSource(v_DT(i)("qFundCode").ToString)), 12, MidpointRounding.AwayFromZero)

            Else
                v_DT(i)("ERate") = 0
            End If

        Next

        Return v_DT
    End Function

    ''' <summary>
    ''' Recomputes ERate only for rows whose qStockCode equals the given code. Other rows keep
    ''' whatever ERate they already had.
    ''' </summary>
    Public Shared Function GetExchangeRateSingleRow(v_DT As DataTable, v_sFundCurrency As String, v_sStockCode As String, v_dtTradeDate As Date) As DataTable

        For i = 0 To v_DT.Rows.Count - 1
            If v_DT(i)("qStockCode").ToString = v_sStockCode Then
                If v_DT(i)("Veto").ToString = "True" Then
                    Dim iBuySell As Integer

                    If v_DT(i)("BuySell").ToString = "BUY" Then
                        iBuySell = 1
                    Else
                        iBuySell = 2
                    End If

                    v_DT(i)("ERate") = Math.Round(FendarenUtility.GetExchgRate(v_dtTradeDate, v_sFundCurrency, v_DT(i)("StockCurrency").ToString, iBuySell, "T", 1, "", "", GetFundFxSource(v_DT(i)("qFundCode").ToString)), 12, MidpointRounding.AwayFromZero)

                Else
                    v_DT(i)("ERate") = 0
                End If
            End If

        Next

        Return v_DT

    End Function

    ''' <summary>
    ''' Sets Price per row from the price table, using the stock's own cycle date with offset -1.
    ''' </summary>
    Public Shared Function GetMultiStockPriceSingleFund(v_DT As DataTable) As DataTable

        Dim dtStockPrice As DsSDFRateRef.aaDORDAVIOPriceSdfDataTable

        For i = 0 To v_DT.Rows.Count - 1
            ' Only rows whose Veto is exactly "True" are priced; all others get 0.0.
            If v_DT(i)("Veto").ToString = "True" Then
                dtStockPrice = New DsSDFRateRef.aaDORDAVIOPriceSdfDataTable
                Dim ADP As New Global.RiskkSvc.dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
                ADP.Connection = FendarenCommon.GetConnection()
                ' A new adapter and connection are created for each qualifying row. Only the first
                ' returned row's price is used.
                dtStockPrice = ADP.GetDataByDateCodeTopSource(FendarenUtility.GetBoBizDate(GetDesc("StockCycle", "aaDORDAVIOSecuritySdf", "qStockCode", v_DT(i)("qStockCode").ToString, ""), -1), v_DT(i)("qStockCode").ToString)
                If dtStockPrice.Rows.Count > 0 Then
                    v_DT(i)("Price") = dtStockPrice(0).Price
                Else
                    ' A stock with no price for that date gets 0.0.
                    v_DT(i)("Price") = 0.0
                End If
            Else
                v_DT(i)("Price") = 0.0
            End If

        Next

        Return v_DT

    End Function

    ''' <summary>
    ''' Checks one stock against every fund row, passing the cross-trade flag through to the limit
    ''' engine.
    ''' </summary>
    Public Shared Function GetVetoMultiFund(v_DT As DataTable, v_sStockCode As String, v_bCrossTrade As Boolean) As DataTable

        'multiple funds, single stockCode
        If v_sStockCode = "" Then
            ' With no stock code, every row is marked "False" without calling the engine.
            For i = 0 To v_DT.Rows.Count - 1
                v_DT(i)("Veto") = "False"
            Next
        Else

            For i = 0 To v_DT.Rows.Count - 1
                Dim sVetoMsg As String = ""

                ' The engine's result is stored as text. Any message returned through sVetoMsg is
                ' appended as "result - message", so that row no longer equals "True" for the rate
                ' and price functions.
                v_DT(i)("Veto") = FendarenLimitEngine.VetoChecking(v_DT(i)("qFundCode").ToString, v_sStockCode, sVetoMsg, "EQT", False, v_bCrossTrade)

                If sVetoMsg <> "" Then
                    v_DT(i)("Veto") = String.Format("{0} - {1}", v_DT(i)("Veto"), sVetoMsg)
                End If

            Next

        End If

        Return v_DT


    End Function

    ''' <summary>
    ''' Checks every stock row against one fund. Cross-trade is always passed as False here.
    ''' </summary>
    Public Shared Function GetVetoSingleFund(v_DT As DataTable, v_sFundCode As String) As DataTable

        ' An empty fund code marks all rows "False" without calling the engine.
        If v_sFundCode = "" Then
            For i = 0 To v_DT.Rows.Count - 1
                v_DT(i)("Veto") = "False"
            Next
        Else

            For i = 0 To v_DT.Rows.Count - 1
                Dim sVetoMsg As String = ""
                ' Each row is checked with "EQT" and both flags False. Any message is appended in
                ' the same way as in the multi-fund version.
                v_DT(i)("Veto") = FendarenLimitEngine.VetoChecking(v_sFundCode, v_DT(i)("qStockCode").ToString, sVetoMsg, "EQT", False, False)
                If sVetoMsg <> "" Then
                    v_DT(i)("Veto") = String.Format("{0} - {1}", v_DT(i)("Veto"), sVetoMsg)
                End If

            Next

        End If

        Return v_DT


    End Function


End Class
End Namespace
