' Builds an order-amendment table for one order group. It loads the group's position-transaction
' rows and copies them into a table named "OrderAmendment". It then appends fund, percentage, veto
' and holding columns and fills them row by row from helper lookups. Finally it hands the table to
' GetLatestLimitEngine, using the side and price of the first row. An order group with no rows
' skips all of this and comes back with only its original columns.
Imports RiskkSvc.DsProEqtFoTableAdapters


Namespace RiskkSvc
Partial Public Class ClassRadarStock


    Public Shared Function GetOrderDataTableForAmendment(v_strOrderGrpID As String) As DataTable

        Dim tbl As DsProEqtFo.FoEqtPositionTrnDataTable
        tbl = New DsProEqtFo.FoEqtPositionTrnDataTable

        Dim tadp As New FoEqtPositionTrnTableAdapter
        tadp.Connection = RiskkCommon.GetConnection()
        ' The table created above is discarded here; only the adapter's result is used.
        tbl = tadp.GetDataByOrderGrpID(v_strOrderGrpID)

        Dim strTblName As String = "OrderAmendment"

        Dim dt1 As DataTable
        dt1 = RiskkUtility.ConvertTableSerialization(strTblName, tbl)

        If dt1.Rows.Count > 0 Then
            Dim _colFundValue As New DataColumn("FundValue", GetType(Double))
            dt1.Columns.Add(_colFundValue)

            Dim _colFundName As New DataColumn("FundName", GetType(String))
            dt1.Columns.Add(_colFundName)

            Dim _colFundCurrency As New DataColumn("FundCurrency", GetType(String))
            dt1.Columns.Add(_colFundCurrency)

            Dim _colTPercent As New DataColumn("TPercent", GetType(Double))
            dt1.Columns.Add(_colTPercent)

            Dim _colCPercent As New DataColumn("CPercent", GetType(Double))
            dt1.Columns.Add(_colCPercent)

            Dim _colRuleMax As New DataColumn("RuleMax", GetType(Double))
            dt1.Columns.Add(_colRuleMax)

            Dim _colThreshold As New DataColumn("Threshold", GetType(Double))
            dt1.Columns.Add(_colThreshold)

            Dim _colVeto As New DataColumn("Veto", GetType(String))
            dt1.Columns.Add(_colVeto)

            Dim _colCurrentHolding As New DataColumn("CurrentHolding", GetType(Double))
            dt1.Columns.Add(_colCurrentHolding)

            Dim _colFreezeHolding As New DataColumn("FreezeHolding", GetType(Double))
            dt1.Columns.Add(_colFreezeHolding)

            Dim _colQuantity As New DataColumn("Quantity", GetType(Double))
            dt1.Columns.Add(_colQuantity)

            Dim _coleXrate As New DataColumn("ERate", GetType(Double))
            dt1.Columns.Add(_coleXrate)

            For i As Integer = 0 To dt1.Rows.Count - 1
                dt1.Rows(i).Item("Quantity") = dt1.Rows(i).Item("OrderQty")
                dt1.Rows(i).Item("FundValue") = GetNAVByFundByStock(dt1.Rows(i).Item("qFundCode").ToString(), dt1.Rows(i).Item("qStockCode").ToString())
                dt1.Rows(i).Item("ERate") = CDbl(dt1.Rows(i).Item("ExchgRateSF"))
                ' Order value as a percent of fund value, computed as quantity times price,
                ' divided by the exchange rate, times 100, divided by the fund value. For example,
                ' 1,000 at 5 with rate 1 against a fund of 50,000 gives 10.
                dt1.Rows(i).Item("TPercent") = (dt1.Rows(i).Item("Quantity").ToString() * dt1.Rows(i).Item("OrderPrice").ToString() / dt1.Rows(i).Item("ERate").ToString() * 100) / dt1.Rows(i).Item("FundValue").ToString()
                ' These columns start at zero so they hold numbers rather than DBNull when the
                ' table reaches GetLatestLimitEngine.
                dt1.Rows(i).Item("CPercent") = 0
                dt1.Rows(i).Item("RuleMax") = 0
                dt1.Rows(i).Item("Threshold") = 0
                ' Reset for every row so one row's veto details never carry into the next.
                Dim strDetails As String = ""
                ' VetoChecking returns the veto text and may fill strDetails through its argument.
                ' Any details are then appended as "veto - details".
                dt1.Rows(i).Item("Veto") = RiskkLimitEngine.VetoChecking(dt1.Rows(i).Item("qFundCode").ToString(), dt1.Rows(i).Item("qStockCode").ToString(), strDetails, "EQT", False, False)
                If strDetails <> "" Then
                    dt1.Rows(i).Item("Veto") = String.Format("{0} - {1}", dt1.Rows(i).Item("Veto"), strDetails)
                End If

                dt1.Rows(i).Item("CurrentHolding") = 0
                dt1.Rows(i).Item("FreezeHolding") = 0
                dt1.Rows(i).Item("FundName") = RiskkUtility.GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", dt1.Rows(i).Item("qFundCode").ToString(), "")
                dt1.Rows(i).Item("FundCurrency") = RiskkUtility.GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", dt1.Rows(i).Item("qFundCode").ToString(), "")
            Next

            Dim strBuySell As String = ""
            ' The side comes from the first row only: qTrnCode "SP" maps to "B", and every other
            ' code maps to "S". This relies on all rows in the group sharing one transaction code.
            If dt1.Rows(0).Item("qTrnCode").ToString() = "SP" Then
                strBuySell = "B"
            Else
                strBuySell = "S"
            End If

            ' The table returned by the limit engine replaces dt1, so the caller receives that
            ' table rather than the one built above.
            dt1 = GetLatestLimitEngine(strBuySell, "O", CDbl(dt1.Rows(0).Item("OrderPrice").ToString()), dt1.Rows(0).Item("qStockCode").ToString(), dt1, False, True)

        End If
        Return dt1
    End Function


End Class

End Namespace
