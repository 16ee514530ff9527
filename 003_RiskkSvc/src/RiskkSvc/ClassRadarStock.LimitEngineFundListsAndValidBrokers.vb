' Works out per-fund stock trading limits and the lookups that support them for a risk service. It
' fills one order row with holding percentages and with maximum and threshold quantities in shares
' taken from the limit engine, lists the funds a caller may see for a trading mode, and fetches a
' holding summary. It also marks which of a user's five favourite brokers can be used for each
' fund, and reports limit-engine breaches across several funds for one order. GetFundValidBrokers
' gets its fund rows from GetFundListByTradingMode, which uses IsSqlLiteralList to check the
' caller's selection before placing it into the query text. Every fund query is narrowed to the
' funds dbo.fn_GetFundListByUser returns for the current WCF caller, and the limit-engine calls
' pass that same identity name.
Imports System.Data.SqlClient
Imports System.Data
Imports Renci.SshNet
Imports System.Security.Cryptography
Imports ValmeLor.RiskkCommon
Imports ValmeLor.RiskkReporting
Imports ValmeLor.RiskkUtility
Imports ValmeLor.RiskkMOEngine
Imports ValmeLor.RiskkLimitEngine
Imports System.ServiceModel
Imports System.Security.Claims
Imports System.Web.Security.AntiXss
Imports DevExpress.Office.Utils
Imports seed
Imports twelve

Namespace RiskkSvc
Partial Public Class ClassRadarStock

#Region "Limit Engine Calculation"

    ''' <summary>
    ''' Updates the passed order row in place: it reads qStockCode, Price, ERate, OrderQty, BuySell
    ''' and Veto, and writes CurrentHolding, FreezeHolding, CPercent, sometimes TPercent, RuleMax
    ''' and Threshold. RuleMax and Threshold are quantities in shares, found by dividing the limit
    ''' engine's base-currency amounts by the unit price in base currency. Every path that does not
    ''' reach a valid buy or sell limit leaves both at zero.
    ''' </summary>
    Public Shared Sub GetLatestLimitEngineSingleRow(ByRef v_DR As DataRow, ByVal v_sFundCode As String, ByVal v_DT As DataTable)

        Dim dQNavHome As Double
        ' The NAV that divides CPercent is looked up per fund and per stock.
        dQNavHome = GetNAVByFundByStock(v_sFundCode, v_DR("qStockCode").ToString)
        v_DR("CurrentHolding") = GetCurrentHolding(v_sFundCode, v_DR("qStockCode").ToString, True)
        ' Frozen units are keyed by fund code and stock code joined with an asterisk, so fund "F1"
        ' and stock "S1" give "F1*S1".
        v_DR("FreezeHolding") = GetTotalFreezeUnitByMasterID(v_sFundCode & "*" & v_DR("qStockCode").ToString)

        ' CPercent counts frozen units as part of the position. Example: holding 1000, frozen 200,
        ' Price 50 and ERate 2 give a unit base price of 25.0000, so with a NAV of 120000 the
        ' result is 1200 × 25 / 120000 × 100 = 25.0000. A zero or negative current holding gives 0
        ' even when frozen units exist.
        If CDbl(v_DR("CurrentHolding")) > 0 Then
            v_DR("CPercent") = Math.Round((CDbl(v_DR("CurrentHolding")) + CDbl(v_DR("FreezeHolding"))) * Math.Round(CDbl(v_DR("Price")) / CDbl(v_DR("ERate")), 4, MidpointRounding.AwayFromZero) / dQNavHome * 100, 4, MidpointRounding.AwayFromZero)
        Else
            v_DR("CPercent") = 0
        End If


        ' TPercent is copied from CPercent only when the order quantity is at most one; for larger
        ' orders the value already in the row is kept.
        If CDbl(v_DR("OrderQty")) <= 1 Then
            v_DR("TPercent") = CDbl(v_DR("CPercent").ToString)
        End If

        ' Only the exact uppercase strings "BUY" and "SELL" map to a mode; anything else leaves
        ' the mode empty and falls to the branch that zeroes both limits.
        Dim sTranMode As String = ""
        If v_DR("BuySell").ToString = "BUY" Then
            sTranMode = "B"
        ElseIf v_DR("BuySell").ToString = "SELL" Then
            sTranMode = "S"
        End If

        If sTranMode <> "" Then
            If CDbl(v_DR("Price")) > 0 Then
                Dim bVeto As Boolean
                Dim dEstCommision As Double = 0#
                Dim dRuleMax As Double
                Dim dThreshold As Double
                Dim nSettleDays As Integer
                ' Settlement days come from the stock's exchange, looked up in aaEqtSecurityPdf by
                ' qEqtLink.
                nSettleDays = GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_DR("qStockCode").ToString, ""))
                ' The limit engine is consulted only when the row's Veto value converts to the
                ' string "True"; any other value, including "False", zeroes both limits.
                If CStr(v_DR("Veto")) = "True" Then
                    ' The amount GetLimit returns is increased by the order's own value in base
                    ' currency, then turned into units by dividing by the rounded unit base price.
                    ' Example: a returned 5000 with OrderQty 100, Price 50 and ERate 2 gives (5000
                    ' + 100 × 50 / 2) / 25 = 300.
                    dRuleMax = (RiskkLimitEngine.GetLimit(bVeto, v_sFundCode, v_DR("qStockCode").ToString, sTranMode, "O", nSettleDays, 1, dEstCommision, v_DT, v_DR("BuySell").ToString, "", CDbl(v_DR("Price"))) + CDbl(v_DR("OrderQty")) * CDbl(v_DR("Price")) / CDbl(v_DR("ERate"))) / (Math.Round(CDbl(v_DR("Price")) / CDbl(v_DR("ERate")), 4, MidpointRounding.AwayFromZero))
                    ' dEstCommision starts at zero and is passed to GetLimit along with bVeto. The
                    ' threshold in units is whatever value it holds after that call, divided by
                    ' the same unit base price, so 1000 / 25 gives 40.
                    dThreshold = dEstCommision / (Math.Round(CDbl(v_DR("Price")) / CDbl(v_DR("ERate")), 4, MidpointRounding.AwayFromZero))

                    ' For buys, negative results are raised to zero; sells are bounded by the
                    ' holding further down instead.
                    If sTranMode = "B" Then
                        If dRuleMax < 0 Then dRuleMax = 0
                        If dThreshold < 0 Then dThreshold = 0
                    End If

                    ' Truncation drops fractional units toward zero, so 300.9 becomes 300 and −2.5
                    ' becomes −2.
                    v_DR("RuleMax") = Math.Truncate(dRuleMax)
                    v_DR("Threshold") = Math.Truncate(dThreshold)
                    ' For a sell with nothing held, both limits are zero whatever bVeto holds.
                    If sTranMode = "S" Then
                        If CDbl(v_DR("CurrentHolding")) = 0 Then
                            v_DR("RuleMax") = 0
                            v_DR("Threshold") = 0
                            Exit Sub
                        Else
                            ' When bVeto is False, a sell maximum is brought into the range zero
                            ' to current holding: a value above the holding, or exactly zero,
                            ' becomes the holding; a positive value within the holding is kept; a
                            ' negative value becomes 0. Example: holding 500 with RuleMax 800
                            ' gives 500. When bVeto is True the truncated value stays as computed.
                            If (CDbl(v_DR("RuleMax")) > CDbl(v_DR("CurrentHolding")) Or CDbl(v_DR("RuleMax")) = 0) Then
                                If Not bVeto Then
                                    v_DR("RuleMax") = CDbl(v_DR("CurrentHolding"))
                                End If
                            ElseIf CDbl(v_DR("RuleMax")) > 0 Then
                                If Not bVeto Then
                                    v_DR("RuleMax") = v_DR("RuleMax")
                                End If
                            ElseIf (Not bVeto) Then
                                v_DR("RuleMax") = 0
                            End If

                            ' redmption threshold <= holding
                            If (CDbl(v_DR("Threshold")) > CDbl(v_DR("CurrentHolding")) Or CDbl(v_DR("Threshold")) = 0) Then
                                ' Without bVeto, a threshold above the holding or equal to zero is
                                ' replaced by the holding, so holding 500 with threshold 0 gives
                                ' 500. Every non-veto branch here returns at once.
                                If Not bVeto Then
                                    v_DR("Threshold") = CDbl(v_DR("CurrentHolding"))
                                    Exit Sub
                                End If
                            ElseIf CDbl(v_DR("Threshold")) > 0 Then
                                If Not bVeto Then
                                    v_DR("Threshold") = CDbl(v_DR("Threshold"))
                                    Exit Sub
                                End If
                            ElseIf (Not bVeto) Then
                                v_DR("Threshold") = 0
                                Exit Sub
                            End If
                        End If

                    End If
                Else
                    ' Reached when Veto is not "True".
                    v_DR("RuleMax") = 0
                    v_DR("Threshold") = 0
                    Exit Sub
                End If

            Else
                ' Both limits are reset here. This branch
                ' also keeps a zero price out of the divisions above.
                v_DR("RuleMax") = 0
                v_DR("Threshold") = 0
                Exit Sub
            End If
        Else
            ' Reached when BuySell is neither "BUY" nor "SELL".
            v_DR("RuleMax") = 0
            v_DR("Threshold") = 0
            Exit Sub
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Returns the funds the current service caller may see for a trading mode, with manager code,
    ''' fund code, name and currency. Mode "F" picks funds by the manager codes in v_sSelection,
    ''' "FG" by fund group codes, and "S" ignores the selection and returns fund type 9. All three
    ''' keep only active, non-shadow funds.
    ''' </summary>
    Public Shared Function GetFundListByTradingMode(ByVal v_sTradingMode As String, ByVal v_sSelection As String) As DataTable

        Dim ds As New DataSet
        ds.Tables.Clear()
        ' The selection is spliced into an IN (...) list, so for the two modes that use it the
        ' text is first checked with IsSqlLiteralList. A value that fails raises ArgumentException
        ' before any query runs.
        If (v_sTradingMode = "F" OrElse v_sTradingMode = "FG") AndAlso Not IsSqlLiteralList(v_sSelection) Then
            Throw New ArgumentException("Selection must be a comma-separated list of values.", "v_sSelection")
        End If
        If v_sTradingMode = "F" Then
            ' Manager mode excludes fund types '9' and '10' and orders by manager, then fund. The
            ' caller's identity name has its apostrophes doubled because it is embedded as a
            ' quoted literal.
            ds = (RunQuery("SELECT qManagerCode, qFundCode, FundName, FundCurrency " _
                         & "FROM   aaDORDAVIOFundSdf " _
                         & "WHERE qFundType NOT IN ('9','10') " _
                         & "AND Inactive = 0 " _
                         & "AND ShadowFlag = 0 " _
                         & "AND qManagerCode IN (" & v_sSelection & ") " _
                         & "AND qFundCode IN (SELECT qFundCode FROM dbo.fn_GetFundListByUser('" & ServiceSecurityContext.Current.PrimaryIdentity.Name.Replace("'", "''") & "')) " _
                         & "ORDER BY qManagerCode, qFundCode"))
        ElseIf v_sTradingMode = "FG" Then
            ' Group mode reaches funds through the assignments of groups typed 'Stock'. Because
            ' the WHERE clause tests columns of F, a group with no matching fund yields no rows
            ' despite the LEFT JOINs. Only fund type 9 is excluded here, so type 10 funds can
            ' appear, and rows are ordered by fund code alone.
            ds = RunQuery("SELECT F.qManagerCode, F.qFundCode, F.FundName, F.FundCurrency " _
                          & "FROM	aaDORDAVIOFundGrpSdf FG " _
                          & "LEFT JOIN aaDORDAVIOFundGrpAssignSdf FGA ON FG.qFundGrpCode = FGA.qFundGrpCode " _
                          & "LEFT JOIN aaDORDAVIOFundSdf F On FGA.qFundCode = F.qFundCode " _
                          & "WHERE FG .FundGrpType =  'Stock' " _
                          & "AND F.qFundType <> 9 " _
                          & "AND F.Inactive = 0 " _
                          & "AND F.ShadowFlag = 0 " _
                          & "AND FG.qFundGrpCode  IN (" & v_sSelection & ") " _
                          & "AND F.qFundCode IN (SELECT qFundCode FROM dbo.fn_GetFundListByUser('" & ServiceSecurityContext.Current.PrimaryIdentity.Name.Replace("'", "''") & "')) " _
                          & "ORDER BY F.qFundCode")
        ElseIf v_sTradingMode = "S" Then
            ' Mode "S" returns only fund type 9 and does not read v_sSelection.
            ds = RunQuery("SELECT qManagerCode, qFundCode, FundName, FundCurrency " _
                          & "FROM   aaDORDAVIOFundSdf " _
                          & "WHERE Inactive = 0 " _
                          & "AND ShadowFlag = 0 " _
                          & "AND qFundType = 9 " _
                          & "AND qFundCode IN (SELECT qFundCode FROM dbo.fn_GetFundListByUser('" & ServiceSecurityContext.Current.PrimaryIdentity.Name.Replace("'", "''") & "')) " _
                          & "ORDER BY qManagerCode, qFundCode")

        End If

        ' Only the three modes above give ds a query result.
        Return ds.Tables(0)

    End Function

    ''' <summary>
    ''' Accepts one or more comma-separated items. Each item is either a single-quoted literal whose
    ''' inner apostrophes are doubled, or a run of letters, digits, underscores and dots, with
    ''' optional spaces around commas and at both ends. Example: "'A1', B.2" matches, "A B" and an
    ''' empty string do not, and Nothing returns False.
    ''' </summary>
    Private Shared Function IsSqlLiteralList(ByVal v_sList As String) As Boolean
        If v_sList Is Nothing Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(v_sList, "^\s*(?:'(?:[^']|'')*'|[\w.]+)(?:\s*,\s*(?:'(?:[^']|'')*'|[\w.]+))*\s*$")
    End Function

    ''' <summary>
    ''' Fetches the RTC holding summary for the business date GetBoBizDate(0, -1) returns. It
    ''' filters by fund when a fund code is given and by strategy list otherwise. v_sFundCode must
    ''' not be Nothing, since its Length is read.
    ''' </summary>
    Public Shared Function GetRTCHoldingSummary(ByVal v_sStrategyList As String, ByVal v_sFundCode As String) As DsProEqtFo.GetRTCHoldingSummaryDataTable

        Dim dtRTCHolding As DsProEqtFo.GetRTCHoldingSummaryDataTable

        If v_sFundCode.Length > 0 Then
            ' Each call creates its own table adapter, bound to a connection from
            ' RiskkCommon.GetConnection.
            dtRTCHolding = New Global.RiskkSvc.DsProEqtFoTableAdapters.GetRTCHoldingSummaryTableAdapter With {.Connection = RiskkCommon.GetConnection}.GetDataByFundCode(GetBoBizDate(0, -1), v_sFundCode)
        Else
            dtRTCHolding = New Global.RiskkSvc.DsProEqtFoTableAdapters.GetRTCHoldingSummaryTableAdapter With {.Connection = RiskkCommon.GetConnection}.GetDataByStrategyList(GetBoBizDate(0, -1), v_sStrategyList)

        End If

        Return dtRTCHolding

    End Function

    ''' <summary>
    ''' Builds a grid with a FundCode column and five Boolean columns, one per favourite-broker slot
    ''' saved for v_strUserId, and one row per fund from GetFundListByTradingMode. A cell is True
    ''' only when the broker has a FoEqtBrokerPdf record for that fund and v_sExchange, and the
    ''' broker's Inactive value in aaDORDAVIOCounterPartySdf is 0. The table comes back without
    ''' columns or rows when the selection is one character or shorter, when the user has no
    ''' favourite-broker row, or when no funds match.
    ''' </summary>
    Public Shared Function GetFundValidBrokers(ByVal v_strUserId As String, ByVal v_sSelection As String, ByVal v_sTradingMode As String, ByVal v_sExchange As String) As DataTable

        Dim dtValidBroker As New DataTable("ValidBroker")
        Dim strB1 As String = ""
        Dim strB2 As String = ""
        Dim strB3 As String = ""
        Dim strB4 As String = ""
        Dim strB5 As String = ""
        Dim drFavBroker As New Global.RiskkSvc.dsSDFEquity._FoEqtFavBrokerPdfDataTable

        ' Only the first favourite row is used below.
        drFavBroker = New Global.RiskkSvc.dsSDFEquityTableAdapters._FoEqtFavBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByUserID(v_strUserId)

        ' v_sSelection must not be Nothing; a one-character selection is treated the same as none.
        If v_sSelection.Length > 1 Then

            If drFavBroker.Rows.Count > 0 Then

                Dim dtFund As DataTable = GetFundListByTradingMode(v_sTradingMode, v_sSelection)

                If dtFund.Rows.Count > 0 Then

                    ' Column order matters: FundCode is index 0 and the slots follow as indexes 1
                    ' to 5, which the row filling addresses by position.
                    Dim dtcEmpty As DataColumn = New DataColumn("FundCode", GetType(String))
                    dtValidBroker.Columns.Add(dtcEmpty)

                    ' A blank slot still gets a column, named DefaultBroker1 to DefaultBroker5, so
                    ' the grid always has six columns. Other slot columns are named after the
                    ' broker code, and DataTable column names must be unique, so the same code in
                    ' two slots makes the second Add throw DuplicateNameException.
                    If drFavBroker(0).Broker1 <> "" Then
                        Dim dtcB1 As DataColumn = New DataColumn(drFavBroker(0).Broker1.ToString, GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB1)
                    Else
                        Dim dtcB1 As DataColumn = New DataColumn("DefaultBroker1", GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB1)

                    End If

                    If drFavBroker(0).Broker2 <> "" Then
                        Dim dtcB2 As DataColumn = New DataColumn(drFavBroker(0).Broker2.ToString, GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB2)
                    Else
                        Dim dtcB2 As DataColumn = New DataColumn("DefaultBroker2", GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB2)

                    End If

                    If drFavBroker(0).Broker3 <> "" Then
                        Dim dtcB3 As DataColumn = New DataColumn(drFavBroker(0).Broker3.ToString, GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB3)
                    Else
                        Dim dtcB3 As DataColumn = New DataColumn("DefaultBroker3", GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB3)

                    End If

                    If drFavBroker(0).Broker4 <> "" Then
                        Dim dtcB4 As DataColumn = New DataColumn(drFavBroker(0).Broker4.ToString, GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB4)
                    Else
                        Dim dtcB4 As DataColumn = New DataColumn("DefaultBroker4", GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB4)

                    End If

                    If drFavBroker(0).Broker5 <> "" Then
                        Dim dtcB5 As DataColumn = New DataColumn(drFavBroker(0).Broker5.ToString, GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB5)
                    Else
                        Dim dtcB5 As DataColumn = New DataColumn("DefaultBroker5", GetType(Boolean))
                        dtValidBroker.Columns.Add(dtcB5)

                    End If

                    ' The broker codes are kept for reuse in the per-fund loop.
                    strB1 = drFavBroker(0).Broker1.ToString
                    strB2 = drFavBroker(0).Broker2.ToString
                    strB3 = drFavBroker(0).Broker3.ToString
                    strB4 = drFavBroker(0).Broker4.ToString
                    strB5 = drFavBroker(0).Broker5.ToString


                    ' Each fund costs up to five adapter queries plus five GetDesc lookups, one
                    ' pair per non-blank slot.
                    For i As Integer = 0 To dtFund.Rows.Count - 1
                        Dim dr As DataRow = dtValidBroker.NewRow
                        dr("FundCode") = dtFund(i).Item("qFundCode").ToString
                        ' A blank slot is always False.
                        If strB1 = "" Then
                            dr(1) = False
                        Else
                            Dim dtBrokerChecking As New dsSDFEquity.FoEqtBrokerPdfDataTable
                            dtBrokerChecking = New Global.RiskkSvc.dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByPKeys(dtFund(i).Item("qFundCode").ToString, strB1, v_sExchange)
                            If dtBrokerChecking.Rows.Count > 0 Then
                                ' GetDesc returns the counterparty's Inactive value, which must
                                ' convert to an Integer; 0 marks the broker as usable.
                                If CInt(GetDesc("Inactive", "aaDORDAVIOCounterPartySdf", "qCPCode", strB1, "")) = 0 Then
                                    dr(1) = True
                                Else
                                    dr(1) = False
                                End If
                            Else
                                dr(1) = False
                            End If

                        End If

                        If strB2 = "" Then
                            dr(2) = False
                        Else
                            Dim dtBrokerChecking As New dsSDFEquity.FoEqtBrokerPdfDataTable
                            dtBrokerChecking = New Global.RiskkSvc.dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByPKeys(dtFund(i).Item("qFundCode").ToString, strB2, v_sExchange)
                            If dtBrokerChecking.Rows.Count > 0 Then
                                If CInt(GetDesc("Inactive", "aaDORDAVIOCounterPartySdf", "qCPCode", strB2, "")) = 0 Then
                                    dr(2) = True
                                Else
                                    dr(2) = False
                                End If
                            Else
                                dr(2) = False
                            End If
                        End If
                        If strB3 = "" Then
                            dr(3) = False
                        Else
                            Dim dtBrokerChecking As New dsSDFEquity.FoEqtBrokerPdfDataTable
                            dtBrokerChecking = New Global.RiskkSvc.dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByPKeys(dtFund(i).Item("qFundCode").ToString, strB3, v_sExchange)
                            If dtBrokerChecking.Rows.Count > 0 Then
                                If CInt(GetDesc("Inactive", "aaDORDAVIOCounterPartySdf", "qCPCode", strB3, "")) = 0 Then
                                    dr(3) = True
                                Else
                                    dr(3) = False
                                End If
                            Else
                                dr(3) = False
                            End If
                        End If
                        If strB4 = "" Then
                            dr(4) = False
                        Else
                            Dim dtBrokerChecking As New dsSDFEquity.FoEqtBrokerPdfDataTable
                            dtBrokerChecking = New Global.RiskkSvc.dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByPKeys(dtFund(i).Item("qFundCode").ToString, strB4, v_sExchange)
                            If dtBrokerChecking.Rows.Count > 0 Then
                                If CInt(GetDesc("Inactive", "aaDORDAVIOCounterPartySdf", "qCPCode", strB4, "")) = 0 Then
                                    dr(4) = True
                                Else
                                    dr(4) = False
                                End If
                            Else
                                dr(4) = False
                            End If
                        End If
                        If strB5 = "" Then
                            dr(5) = False
                        Else
                            Dim dtBrokerChecking As New dsSDFEquity.FoEqtBrokerPdfDataTable
                            dtBrokerChecking = New Global.RiskkSvc.dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter With {.Connection = GetConnection}.GetDataByPKeys(dtFund(i).Item("qFundCode").ToString, strB5, v_sExchange)
                            If dtBrokerChecking.Rows.Count > 0 Then
                                If CInt(GetDesc("Inactive", "aaDORDAVIOCounterPartySdf", "qCPCode", strB5, "")) = 0 Then
                                    dr(5) = True
                                Else
                                    dr(5) = False
                                End If
                            Else
                                dr(5) = False
                            End If
                        End If
                        dtValidBroker.Rows.Add(dr)
                    Next

                End If

            End If

        End If

        Return dtValidBroker

    End Function

    ''' <summary>
    ''' For each fund allocation row in v_DT, compares the order quantity with the row's RuleMax and
    ''' Threshold. When one is exceeded, it asks sp_LimitEngine for that fund's limits and records
    ''' each limit that the order's base-currency amount breaches. Returns fund code, name, limit
    ''' type, attribute, available limit, amount and threshold, each number rounded to two decimals.
    ''' </summary>
    Public Shared Function GetLimitBreachesMultiFund(ByVal v_DT As DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_dOrderPrice As Double, ByVal v_strOrderAllo As String) As DataTable

        Dim dv_DT As DataTable = New DataTable("LimitBreaches")
        Dim dtc_Code As DataColumn = New DataColumn("Code", GetType(String))
        dv_DT.Columns.Add(dtc_Code)
        Dim dtc_Name As DataColumn = New DataColumn("Name", GetType(String))
        dv_DT.Columns.Add(dtc_Name)
        Dim dtc_LimitType As DataColumn = New DataColumn("LimitType", GetType(String))
        dv_DT.Columns.Add(dtc_LimitType)
        Dim dtc_Attribute As DataColumn = New DataColumn("Attribute", GetType(String))
        dv_DT.Columns.Add(dtc_Attribute)
        Dim dtc_RuleMax As DataColumn = New DataColumn("RuleMax", GetType(Double))
        dv_DT.Columns.Add(dtc_RuleMax)
        Dim dtc_OrderAmount As DataColumn = New DataColumn("OrderAmount", GetType(Double))
        dv_DT.Columns.Add(dtc_OrderAmount)
        Dim dtc_Threshold As DataColumn = New DataColumn("Threshold", GetType(Double))
        dv_DT.Columns.Add(dtc_Threshold)


        For i As Integer = 0 To v_DT.Rows.Count - 1

            Dim dPosition As Double

            ' With allocation "O" the position is the sum of the five broker quantity columns.
            ' Otherwise it is the row's Quantity, and the order price is replaced by the row's
            ' AlloPrice.
            If v_strOrderAllo = "O" Then
                dPosition = CDbl(v_DT(i).Item("Broker1")) + CDbl(v_DT(i).Item("Broker2")) + CDbl(v_DT(i).Item("Broker3")) + CDbl(v_DT(i).Item("Broker4")) + CDbl(v_DT(i).Item("Broker5"))
            Else
                dPosition = CDbl(v_DT(i).Item("Quantity"))
                v_dOrderPrice = CDec(v_DT(i).Item("AlloPrice"))
            End If
            ' The RuleMax test comes first: a position above RuleMax is checked only against
            ' Available_Limit, and the Threshold branch runs only when RuleMax is not exceeded.
            ' Example: RuleMax 300, Threshold 100 and position 250 take the threshold branch.
            If dPosition > CDbl(v_DT(i).Item("RuleMax")) Then
                ' Converts units to a base-currency amount, so 250 units at price 50 with ERate 2
                ' give 6250.
                Dim dHoldingBase As Double = (dPosition * v_dOrderPrice) / CDbl(v_DT(i).Item("ERate"))

                Dim dgLimitEngine As New DsProRskMo.sp_LimitEngineDataTable
                Dim daTranMapping As New Global.RiskkSvc.DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                Dim nSettleDays As Integer
                nSettleDays = GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode, ""))

                daTranMapping.Connection = RiskkCommon.GetConnection
                ' The business date is derived from the fund's and stock's close cycle, and the
                ' caller's identity name fills two parameters.
                dgLimitEngine = daTranMapping.GetData(GetBoBizDate(GetCloseCycle(v_DT(i).Item("qFundCode").ToString, v_strStockCode), -1), v_DT(i).Item("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, nSettleDays, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, v_dOrderPrice)

                If dgLimitEngine.Rows.Count > 0 Then
                    For j As Integer = 0 To dgLimitEngine.Rows.Count - 1
                        ' A row is added for every limit whose available amount is below the order
                        ' amount, so one fund can produce several rows.
                        If dHoldingBase > dgLimitEngine(j).Available_Limit Then
                            Dim dr_Dashboard As DataRow = dv_DT.NewRow
                            dr_Dashboard("Code") = v_DT(i).Item("qFundCode").ToString
                            dr_Dashboard("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i).Item("qFundCode").ToString, "")
                            dr_Dashboard("LimitType") = dgLimitEngine(j).LimitType
                            dr_Dashboard("Attribute") = dgLimitEngine(j).Attribute
                            dr_Dashboard("Threshold") = Math.Round(CDbl(dgLimitEngine(j).Limit_Threshold), 2, MidpointRounding.AwayFromZero)
                            dr_Dashboard("RuleMax") = Math.Round(CDbl(dgLimitEngine(j).Available_Limit), 2, MidpointRounding.AwayFromZero)
                            dr_Dashboard("OrderAmount") = Math.Round(dHoldingBase, 2, MidpointRounding.AwayFromZero)
                            dv_DT.Rows.Add(dr_Dashboard)
                        End If
                    Next
                End If
            ElseIf dPosition > CDbl(v_DT(i).Item("Threshold")) Then
                Dim dHoldingBase As Double = (dPosition * v_dOrderPrice) / CDbl(v_DT(i).Item("ERate"))

                Dim dgLimitEngine As New DsProRskMo.sp_LimitEngineDataTable
                Dim daTranMapping As New Global.RiskkSvc.DsProRskMoTableAdapters.sp_LimitEngineTableAdapter

                Dim nSettleDays As Integer
                nSettleDays = GetNoOfSettleDays(GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_strStockCode, ""))

                daTranMapping.Connection = RiskkCommon.GetConnection
                dgLimitEngine = daTranMapping.GetData(GetBoBizDate(GetCloseCycle(v_DT(i).Item("qFundCode").ToString, v_strStockCode), -1), v_DT(i).Item("qFundCode").ToString, v_strStockCode, v_strTranMode, v_strOrderAllo, nSettleDays, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, 1, v_dOrderPrice)

                If dgLimitEngine.Rows.Count > 0 Then
                    For j As Integer = 0 To dgLimitEngine.Rows.Count - 1
                        ' Here each engine row is tested against its Limit_Threshold instead of
                        ' Available_Limit, while the recorded columns are the same as in the
                        ' RuleMax branch.
                        If dHoldingBase > dgLimitEngine(j).Limit_Threshold Then
                            Dim dr_Dashboard As DataRow = dv_DT.NewRow

                            dr_Dashboard("Code") = v_DT(i).Item("qFundCode").ToString
                            dr_Dashboard("Name") = GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i).Item("qFundCode").ToString, "")
                            dr_Dashboard("LimitType") = dgLimitEngine(j).LimitType
                            dr_Dashboard("Attribute") = dgLimitEngine(j).Attribute
                            dr_Dashboard("RuleMax") = Math.Round(CDbl(dgLimitEngine(j).Available_Limit), 2, MidpointRounding.AwayFromZero)
                            dr_Dashboard("Threshold") = Math.Round(CDbl(dgLimitEngine(j).Limit_Threshold), 2, MidpointRounding.AwayFromZero)
                            dr_Dashboard("OrderAmount") = Math.Round(dHoldingBase, 2, MidpointRounding.AwayFromZero)
                            dv_DT.Rows.Add(dr_Dashboard)
                        End If
                    Next
                End If
            End If
        Next

        ' An empty table means no row exceeded its RuleMax or Threshold, or no engine limit was
        ' breached.
        Return dv_DT

    End Function

End Class
End Namespace
