' Splits a fund's stock unit movement across brokers in proportion to the units each broker
' already holds, and later removes those split rows by the event transaction id they were tagged
' with. It also works out a fund's current usable holding of a stock by combining the stored
' position, allocated buys and sells, bonus freeze units and optionally SBL units. Finally, it
' builds fund lists by strategy, manager or fund group, adding working columns with default
' values. Each method opens its own adapter connection through GetConnection. Reversal only finds
' rows written under the same event transaction id that populate stored.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.Spreadsheet
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassRadarStock

    ''' <summary>
    ''' Writes one broker position row per existing broker holding of this fund and stock. Each
    ''' row's unit is v_dTotalUnit scaled by that broker's share of the fund's total broker units.
    ''' Nothing is written when the RSKeepHoldingByBroker setting is off or when the fund has no
    ''' broker holding rows.
    ''' </summary>
    Public Shared Sub AutoPopulateUnit_BrokerHolding(v_sFundCode As String, v_sStockCode As String, v_dTotalUnit As Double, v_dtTradeDate As Date, v_sqEventTrxID As String)

        If CBool(GetSetting(g_CompanyID, "RSKeepHoldingByBroker")) = True Then

            Dim dtFundPositionBroker As New DsProEqtFo.sp_FoEqtHoldingMst_BrokerDataTable
            Dim adpFundPositionBroker As New DsProEqtFoTableAdapters.sp_FoEqtHoldingMst_BrokerTableAdapter
            Dim dTotalHolding As Double = 0
            adpFundPositionBroker.Connection = GetConnection()
            ' The adapter takes the stock code first and the fund code second, the reverse of this
            ' method's parameter order.
            dtFundPositionBroker = adpFundPositionBroker.GetDataByFundByStock(v_sStockCode, v_sFundCode)

            If dtFundPositionBroker.Rows.Count > 0 Then
                ' First pass: sum all broker units so that each broker's share can be computed in
                ' the second pass.
                For i = 0 To dtFundPositionBroker.Rows.Count - 1
                    dTotalHolding += CDbl(dtFundPositionBroker(i).Unit)
                Next

                Dim dtUnitPositionBroker As New DsProEqtFo.FoEqtPositionMst_BrokerDataTable
                Dim drUnitPositionBroker As DsProEqtFo.FoEqtPositionMst_BrokerRow
                Dim adpUnitPositionBroker As New DsProEqtFoTableAdapters.FoEqtPositionMst_BrokerTableAdapter
                adpUnitPositionBroker.Connection = GetConnection()

                For i = 0 To dtFundPositionBroker.Rows.Count - 1

                    ' dTotalHolding is fixed for the whole loop, so either every broker gets a row
                    ' or none does. If the sum is zero or negative, no rows are added and the
                    ' Update below has nothing to insert.
                    If dTotalHolding > 0 Then
                        ' The share is rounded to 6 decimals. For example, broker units of 300 and
                        ' 700 give 0.3 and 0.7. With three brokers of 1 unit each, every share is
                        ' 0.333333, so a 100-unit movement becomes 33, 33 and 33, which totals 99
                        ' rather than 100.
                        Dim dPercent As Double = Math.Round(CDbl(dtFundPositionBroker(i).Unit) / dTotalHolding, 6, MidpointRounding.AwayFromZero)
                        drUnitPositionBroker = dtUnitPositionBroker.NewFoEqtPositionMst_BrokerRow

                        ' Each row takes a fresh id from the "EPB" run number sequence for this
                        ' company.
                        drUnitPositionBroker.qID = RiskkRunNo(g_CompanyID, "EPB")
                        ' Tagging every row with the event transaction id is what lets
                        ' AutoReverseBrokerHoldingByTranID find and delete this batch later.
                        drUnitPositionBroker.qEventTrxID = v_sqEventTrxID
                        drUnitPositionBroker.qFundCode = v_sFundCode
                        drUnitPositionBroker.qStockCode = v_sStockCode
                        drUnitPositionBroker.qCPCode = dtFundPositionBroker(i).qCPCode
                        ' The unit is rounded to a whole number away from zero. A negative
                        ' v_dTotalUnit therefore yields negative broker units in the same
                        ' proportions; for example, -1000 at 0.3 gives -300.
                        drUnitPositionBroker.Unit = CDec(Math.Round(v_dTotalUnit * dPercent, 0, MidpointRounding.AwayFromZero))
                        drUnitPositionBroker.StartFlag = False
                        drUnitPositionBroker.TradeDate = v_dtTradeDate
                        drUnitPositionBroker.KeyInDate = G_dtSysNow()
                        ' ServiceSecurityContext.Current is only set inside a secured WCF
                        ' operation, so this method must run within one, or reading
                        ' PrimaryIdentity fails.
                        drUnitPositionBroker.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        dtUnitPositionBroker.Rows.Add(drUnitPositionBroker)
                    End If

                Next

                ' A single batch Update sends an insert for every row added above.
                adpUnitPositionBroker.Update(dtUnitPositionBroker)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Deletes all broker position rows tagged with the given event transaction id, undoing an
    ''' earlier AutoPopulateUnit_BrokerHolding call for that id.
    ''' </summary>
    Public Shared Sub AutoReverseBrokerHoldingByTranID(v_sqEventTrxID As String)
        ' In VB string comparison Nothing equals "", so both an empty and a Nothing id skip the
        ' lookup entirely.
        If v_sqEventTrxID <> "" Then

            Dim dtUnitPositionBroker As New DsProEqtFo.FoEqtPositionMst_BrokerDataTable
            Dim adpUnitPositionBroker As New DsProEqtFoTableAdapters.FoEqtPositionMst_BrokerTableAdapter

            adpUnitPositionBroker.Connection = GetConnection()

            dtUnitPositionBroker = adpUnitPositionBroker.GetDataByTrxID(v_sqEventTrxID)

            If dtUnitPositionBroker.Rows.Count > 0 Then
                For i = 0 To dtUnitPositionBroker.Rows.Count - 1
                    ' Delete only marks the loaded rows as deleted and leaves them in the
                    ' collection, so indexing by i stays valid throughout the loop. The Update
                    ' call then issues the DELETE statements.
                    dtUnitPositionBroker(i).Delete()
                Next
                adpUnitPositionBroker.Update(dtUnitPositionBroker)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns stored holding + SP allocated quantity - SS allocated quantity - freeze units + SBL
    ''' units. For example, 10000 + 2000 - 500 - 1000 + 300 gives 10800. Passing v_bSBL = False
    ''' drops the SBL term.
    ''' </summary>
    Public Shared Function GetCurrentHolding(v_sFundCode As String, v_sStockCode As String, Optional v_bSBL As Boolean = True) As Double
        Dim dHolding As Double = 0
        Dim dAllocatedBuy As Double = 0
        Dim dAllocatedSell As Double = 0
        Dim dFreezeHolding As Double = 0
        Dim dSBLHolding As Double = 0

        '========== Get current holding ==========
        Dim adpHolding As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        adpHolding.Connection = GetConnection()
        dHolding = CDbl(adpHolding.GetCurrentHoldingByFundStock(v_sFundCode, v_sStockCode).Value)

        '========== Get allocated buy quantity for SP type ==========
        Dim dtAllocatedQtyBuy As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim adpAllocatedQtyBuy As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        adpAllocatedQtyBuy.Connection = GetConnection()
        ' Every SP allocation row for this fund and stock is summed as quantity added to the
        ' holding.
        dtAllocatedQtyBuy = adpAllocatedQtyBuy.GetDataByStockAllocated(v_sFundCode, v_sStockCode, "SP")
        If dtAllocatedQtyBuy.Rows.Count > 0 Then
            For i = 0 To dtAllocatedQtyBuy.Rows.Count - 1
                dAllocatedBuy += CDbl(dtAllocatedQtyBuy(i).AlloQty)
            Next
        End If

        '========== Get allocated sell quantity for SS type ==========
        Dim dtAllocatedQtySell As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim adpAllocatedQtySell As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        adpAllocatedQtySell.Connection = GetConnection()
        ' Every SS allocation row is summed and then subtracted from the holding.
        dtAllocatedQtySell = adpAllocatedQtySell.GetDataByStockAllocated(v_sFundCode, v_sStockCode, "SS")
        If dtAllocatedQtySell.Rows.Count > 0 Then
            For i = 0 To dtAllocatedQtySell.Rows.Count - 1
                dAllocatedSell += CDbl(dtAllocatedQtySell(i).AlloQty)
            Next
        End If

        '========== Get total freeze holding ==========
        Dim dtFreezeHolding As New DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
        Dim adpFreezeHolding As New DsProEqtBoTableAdapters.aaEqtBonusFreezeUnitTrnTableAdapter
        adpFreezeHolding.Connection = GetConnection()
        ' Freeze records are keyed by "fund*stock". When several rows match, only the first row's
        ' FreezeUnit is used; when none match, the freeze stays 0.
        dtFreezeHolding = adpFreezeHolding.GetDataByMasterID(v_sFundCode & "*" & v_sStockCode)
        If dtFreezeHolding.Rows.Count > 0 Then
            dFreezeHolding = CDbl(dtFreezeHolding(0).FreezeUnit)
        End If

        '=========== Get SBL Quantity============
        If v_bSBL Then
            ' GetTotalSBLUnit is only queried when SBL is requested, so callers that pass False
            ' avoid that lookup.
            dSBLHolding = GetTotalSBLUnit(v_sFundCode, v_sStockCode)
        End If

        Return dHolding + dAllocatedBuy - dAllocatedSell - dFreezeHolding + dSBLHolding
    End Function
    ''' <summary>
    ''' Lists funds for trading mode "S" with the given strategy, converted into a "FundDataTable"
    ''' table. It then adds working columns and sets each row to defaults. Unlike the manager and
    ''' fund group lists, this one adds GrossProceed and fills RuleMax with the fund's available
    ''' pool cash.
    ''' </summary>
    Public Shared Function GetFundsByStrategy(v_sStrategy As String) As DataTable

        Dim dtFunds As DataTable = GetFundListByTradingMode("S", v_sStrategy)
        ' The converted table is the one that gets extended and returned; dtFunds itself is left
        ' without the extra columns.
        Dim dtAllFundList As DataTable = RiskkUtility.ConvertTableSerialization("FundDataTable", dtFunds)
        Dim columnData As DataColumn
        columnData = New DataColumn("FundValue", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker1", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker2", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker3", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker4", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker5", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("TPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("CPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Veto", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Quantity", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("BuySell", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("RuleMax", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Threshold", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("CurrentHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("FreezeHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)


        columnData = New DataColumn("InstructionID", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Remark", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("ERate", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("GrossProceed", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        ' When no funds match, the table is returned with all the added columns but no rows.
        If dtAllFundList.Rows.Count > 0 Then
            For iFundIndex As Integer = 0 To dtAllFundList.Rows.Count - 1
                ' Veto is a string column, so the default is the text "False" rather than a
                ' Boolean value.
                dtAllFundList(iFundIndex)("Veto") = "False"
                dtAllFundList(iFundIndex)("TPercent") = 0
                dtAllFundList(iFundIndex)("CPercent") = 0
                dtAllFundList(iFundIndex)("Quantity") = 0
                ' Each fund makes a separate database call to get its available cash, with
                ' front-office movement included (1) and order/allocation mode "O". This value
                ' seeds RuleMax, whereas the other list builders leave RuleMax at 0.
                dtAllFundList(iFundIndex)("RuleMax") = GetPoolFundCashAvailable(CStr(dtAllFundList(iFundIndex)("qFundCode")), 1, "O")
                dtAllFundList(iFundIndex)("Threshold") = 0
                dtAllFundList(iFundIndex)("BuySell") = 0
                dtAllFundList(iFundIndex)("Broker1") = 0
                dtAllFundList(iFundIndex)("Broker2") = 0
                dtAllFundList(iFundIndex)("Broker3") = 0
                dtAllFundList(iFundIndex)("Broker4") = 0
                dtAllFundList(iFundIndex)("Broker5") = 0
                dtAllFundList(iFundIndex)("CurrentHolding") = 0
                dtAllFundList(iFundIndex)("FreezeHolding") = 0
                dtAllFundList(iFundIndex)("FundValue") = 0

                ' "N/A" is the default InstructionID for every fund row.
                dtAllFundList(iFundIndex)("InstructionID") = "N/A"
                dtAllFundList(iFundIndex)("Remark") = ""
                dtAllFundList(iFundIndex)("ERate") = 0
                dtAllFundList(iFundIndex)("GrossProceed") = 0
            Next
        End If


        Return dtAllFundList
    End Function

    ''' <summary>
    ''' Asks the adapter for a pool fund's available cash for the current company. The total comes
    ''' back through the adapter's last argument and is returned as a Double. It stays 0 if the
    ''' adapter does not set it.
    ''' </summary>
    Public Shared Function GetPoolFundCashAvailable(v_sPoolFundCode As String, v_iWithFrontOfficeMovement As Integer, v_sOrderAllo As String) As Double
        Dim adpCash As New Global.RiskkSvc.DsProEqtFoTableAdapters.GenFundListWithCashAvailableTableAdapter
        adpCash.Connection = GetConnection()
        Dim dTotalCash As Double = 0
        ' Upper-casing the order/allocation flag makes "o" and "O" select the same mode.
        adpCash.GetPoolFundCashAvailable(g_CompanyID, v_sPoolFundCode, v_iWithFrontOfficeMovement, v_sOrderAllo.ToUpper(), dTotalCash)
        Return dTotalCash
    End Function


    ''' <summary>
    ''' Same column set and defaults as GetFundsByStrategy, but it selects funds by manager under
    ''' trading mode "F". There is no GrossProceed column, and RuleMax is left at 0 instead of being
    ''' read from pool cash.
    ''' </summary>
    Public Shared Function GetFundsByManager(v_sManager As String) As DataTable
        Dim dtFunds As DataTable = GetFundListByTradingMode("F", v_sManager)
        Dim dtAllFundList As DataTable = RiskkUtility.ConvertTableSerialization("FundDataTable", dtFunds)
        Dim columnData As DataColumn


        columnData = New DataColumn("FundValue", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker1", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker2", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker3", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker4", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker5", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("TPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("CPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Veto", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Quantity", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("BuySell", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("RuleMax", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Threshold", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("CurrentHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("FreezeHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)


        columnData = New DataColumn("InstructionID", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Remark", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)


        columnData = New DataColumn("ERate", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        ' With no matching funds, the table comes back with its added columns but no rows.
        If dtAllFundList.Rows.Count > 0 Then
            For iFundIndex As Integer = 0 To dtAllFundList.Rows.Count - 1
                dtAllFundList(iFundIndex)("Veto") = "False"
                dtAllFundList(iFundIndex)("TPercent") = 0
                dtAllFundList(iFundIndex)("CPercent") = 0
                dtAllFundList(iFundIndex)("Quantity") = 0
                ' RuleMax defaults to 0 here, with no per-fund cash lookup.
                dtAllFundList(iFundIndex)("RuleMax") = 0
                dtAllFundList(iFundIndex)("Threshold") = 0
                dtAllFundList(iFundIndex)("BuySell") = 0
                dtAllFundList(iFundIndex)("Broker1") = 0
                dtAllFundList(iFundIndex)("Broker2") = 0
                dtAllFundList(iFundIndex)("Broker3") = 0
                dtAllFundList(iFundIndex)("Broker4") = 0
                dtAllFundList(iFundIndex)("Broker5") = 0
                dtAllFundList(iFundIndex)("CurrentHolding") = 0
                dtAllFundList(iFundIndex)("FreezeHolding") = 0
                dtAllFundList(iFundIndex)("FundValue") = 0

                dtAllFundList(iFundIndex)("InstructionID") = "N/A"
                dtAllFundList(iFundIndex)("Remark") = ""
                dtAllFundList(iFundIndex)("ERate") = 0
            Next
        End If

        Return dtAllFundList
    End Function

    ''' <summary>
    ''' Same column set and defaults as GetFundsByManager, but it selects funds by fund group under
    ''' trading mode "FG". RuleMax is left at 0 and there is no GrossProceed column.
    ''' </summary>
    Public Shared Function GetFundsByFundGrps(v_sFundGrps As String) As DataTable

        Dim dtFunds As DataTable = GetFundListByTradingMode("FG", v_sFundGrps)
        Dim dtAllFundList As DataTable = RiskkUtility.ConvertTableSerialization("FundDataTable", dtFunds)
        Dim columnData As DataColumn


        columnData = New DataColumn("FundValue", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker1", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Broker2", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker3", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker4", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Broker5", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("TPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("CPercent", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Veto", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("Quantity", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("BuySell", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("RuleMax", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Threshold", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        columnData = New DataColumn("CurrentHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("FreezeHolding", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)


        columnData = New DataColumn("InstructionID", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)
        columnData = New DataColumn("Remark", GetType(System.String))
        dtAllFundList.Columns.Add(columnData)


        columnData = New DataColumn("ERate", GetType(System.Double))
        dtAllFundList.Columns.Add(columnData)

        ' With no matching funds, the table comes back with its added columns but no rows.
        If dtAllFundList.Rows.Count > 0 Then
            For iFundIndex As Integer = 0 To dtAllFundList.Rows.Count - 1
                dtAllFundList(iFundIndex)("Veto") = "False"
                dtAllFundList(iFundIndex)("TPercent") = 0
                dtAllFundList(iFundIndex)("CPercent") = 0
                dtAllFundList(iFundIndex)("Quantity") = 0
                ' RuleMax starts at 0 for every fund group row, with no per-fund cash lookup.
                dtAllFundList(iFundIndex)("RuleMax") = 0
                dtAllFundList(iFundIndex)("Threshold") = 0
                dtAllFundList(iFundIndex)("BuySell") = 0
                dtAllFundList(iFundIndex)("Broker1") = 0
                dtAllFundList(iFundIndex)("Broker2") = 0
                dtAllFundList(iFundIndex)("Broker3") = 0
                dtAllFundList(iFundIndex)("Broker4") = 0
                dtAllFundList(iFundIndex)("Broker5") = 0
                dtAllFundList(iFundIndex)("CurrentHolding") = 0
                dtAllFundList(iFundIndex)("FreezeHolding") = 0
                dtAllFundList(iFundIndex)("FundValue") = 0

                dtAllFundList(iFundIndex)("InstructionID") = "N/A"
                dtAllFundList(iFundIndex)("Remark") = ""
                dtAllFundList(iFundIndex)("ERate") = 0
            Next
        End If

        Return dtAllFundList
    End Function

End Class

End Namespace
