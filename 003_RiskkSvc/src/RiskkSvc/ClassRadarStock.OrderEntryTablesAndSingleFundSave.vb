' Builds the working tables for equity order entry and saves the orders entered for one fund.
' GetUnsatisfiedOrderDT seeds a table from a fund list and GetInstructionOrderDT seeds one from
' instruction rows. Each wraps its source in a named table, adds working columns and fills every
' row with default values. SaveOrderSingleFund takes such a table back after the screen edits it.
' It turns each vetoed BUY/SELL row into one position order per positive Broker1..Broker5 column,
' and Broker1..Broker5 map by position to the calling user's five favourite brokers. When a row's
' quantity exceeds its limit it also records breach approval and breach detail rows, and it writes
' all three tables in one transaction.
Imports System.Net.Mail
Imports System.ServiceModel
Imports DevExpress.Spreadsheet
Imports ValmeLor.MdlFormat
Imports ValmeLor.MdlGlobalVariable
Imports ValmeLor.MdlValidation
Imports ValmeLor.FendarenConstant
Imports ValmeLor.FendarenCustomMessage
Imports ValmeLor.FendarenCustomMessageException
Imports ValmeLor.FendarenEnums

Namespace RiskkSvc
Partial Public Class ClassRadarStock

    ''' <summary>
    ''' Returns one row per fund from GetFundListByTradingMode("C", fund code), with the whole
    ''' unsatisfied quantity placed on Broker1. Each row also gets the fund's NAV for the stock and
    ''' its top two brokers by exposure. For example, an unsatisfied quantity of 5000 gives Quantity
    ''' 5000, Broker1 5000 and Broker2 to Broker5 all 0 on every row.
    ''' </summary>
    Public Shared Function GetUnsatisfiedOrderDT(ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_dUnsatisfiedQty As Double, ByVal v_dOriOrderID As String) As DataTable
        Dim l_dt As DataTable

        l_dt = GetFundListByTradingMode("C", v_strFundCode)

        ' The working columns below are added to the converted table named "UnsatisfiedTable", and
        ' that table is what the caller receives.
        Dim QueryDT As DataTable = FendarenUtility.ConvertTableSerialization("UnsatisfiedTable", l_dt)

        Dim FundValue As New DataColumn("FundValue", GetType(Double))
        QueryDT.Columns.Add(FundValue)
        Dim Broker1 As New DataColumn("Broker1", GetType(Double))
        QueryDT.Columns.Add(Broker1)
        Dim Broker2 As New DataColumn("Broker2", GetType(Double))
        QueryDT.Columns.Add(Broker2)
        Dim Broker3 As New DataColumn("Broker3", GetType(Double))
        QueryDT.Columns.Add(Broker3)
        Dim Broker4 As New DataColumn("Broker4", GetType(Double))
        QueryDT.Columns.Add(Broker4)
        Dim Broker5 As New DataColumn("Broker5", GetType(Double))
        QueryDT.Columns.Add(Broker5)
        Dim TPercent As New DataColumn("TPercent", GetType(Double))
        QueryDT.Columns.Add(TPercent)
        Dim CPercent As New DataColumn("CPercent", GetType(Double))
        QueryDT.Columns.Add(CPercent)
        Dim Veto As New DataColumn("Veto", GetType(String))
        QueryDT.Columns.Add(Veto)
        Dim Quantity As New DataColumn("Quantity", GetType(Double))
        QueryDT.Columns.Add(Quantity)
        Dim RuleMax As New DataColumn("RuleMax", GetType(Double))
        QueryDT.Columns.Add(RuleMax)

        ' The 1StVolBroker, 1StVolPerc, 2ndVolBroker and 2ndVolPerc columns are not given defaults
        ' in the loop, so they stay DBNull unless broker exposure rows exist.
        Dim t_1stVolBroker As New DataColumn("1StVolBroker", GetType(String))
        QueryDT.Columns.Add(t_1stVolBroker)
        Dim t_1stVolPerc As New DataColumn("1StVolPerc", GetType(Double))
        QueryDT.Columns.Add(t_1stVolPerc)
        Dim t_2ndVolBroker As New DataColumn("2ndVolBroker", GetType(String))
        QueryDT.Columns.Add(t_2ndVolBroker)
        Dim t_2ndVolPerc As New DataColumn("2ndVolPerc", GetType(Double))
        QueryDT.Columns.Add(t_2ndVolPerc)
        Dim currentHolding As New DataColumn("CurrentHolding", GetType(Double))
        QueryDT.Columns.Add(currentHolding)
        Dim t_OriOrderID As New DataColumn("OriOrderID", GetType(String))
        QueryDT.Columns.Add(t_OriOrderID)
        Dim t_InstructionID As New DataColumn("InstructionID", GetType(String))
        QueryDT.Columns.Add(t_InstructionID)
        Dim t_Remark As New DataColumn("Remark", GetType(String))
        QueryDT.Columns.Add(t_Remark)
        Dim t_ERate As New DataColumn("ERate", GetType(Double))
        QueryDT.Columns.Add(t_ERate)

        ' An empty fund list returns the table with all working columns but no rows.
        If QueryDT.Rows.Count > 0 Then

            For count As Integer = 0 To QueryDT.Rows.Count - 1

                QueryDT(count)("Remark") = ""
                QueryDT(count)("Veto") = "False"
                QueryDT(count)("TPercent") = 0
                QueryDT(count)("CPercent") = 0
                ' Quantity and Broker1 both receive the full unsatisfied quantity, so the save
                ' step sends everything to the first favourite broker unless the user changes the
                ' split.
                QueryDT(count)("Quantity") = v_dUnsatisfiedQty
                QueryDT(count)("RuleMax") = 0
                QueryDT(count)("Broker1") = v_dUnsatisfiedQty
                QueryDT(count)("Broker2") = 0
                QueryDT(count)("Broker3") = 0
                QueryDT(count)("Broker4") = 0
                QueryDT(count)("Broker5") = 0
                ' Every row carries the same original order ID, so all funds in this table trace
                ' back to one source order.
                QueryDT(count)("OriOrderID") = v_dOriOrderID
                QueryDT(count)("InstructionID") = "N/A"
                QueryDT(count)("CurrentHolding") = 0
                ' FundValue is looked up per row using that row's own qFundCode, not the
                ' v_strFundCode argument.
                QueryDT(count)("FundValue") = GetNAVByFundByStock(QueryDT(count)("qFundCode").ToString, v_strStockCode)
                QueryDT(count)("ERate") = 0

                Dim l_dtBroExp As New DataTable
                ' Exposure is read for product "EQT", from the fund's financial-year start up to
                ' the date given by GetBoBizDate(0, 0). Both dates are computed from that same
                ' call.
                l_dtBroExp = GetFundBroExp(QueryDT(count)("qFundCode").ToString, "EQT", GetFinYearStart(QueryDT(count)("qFundCode").ToString, FendarenUtility.GetBoBizDate(0, 0)), FendarenUtility.GetBoBizDate(0, 0))
                If l_dtBroExp.Rows.Count > 0 Then
                    ' The first two exposure rows are taken as returned, so the order produced by
                    ' GetFundBroExp decides which broker counts as first and second.
                    QueryDT(count)("1StVolBroker") = UCase(l_dtBroExp(0)("qCPCode").ToString)
                    ' CummAmount is rounded to 4 decimals, with midpoint values rounded away from
                    ' zero instead of to even.
                    QueryDT(count)("1StVolPerc") = Math.Round(CDbl(l_dtBroExp(0)("CummAmount")), 4, MidpointRounding.AwayFromZero)
                    ' The second broker is filled only when at least two exposure rows exist; with
                    ' one row, the 2nd columns remain DBNull.
                    If l_dtBroExp.Rows.Count > 1 Then
                        QueryDT(count)("2ndVolBroker") = UCase(l_dtBroExp(1)("qCPCode").ToString)
                        QueryDT(count)("2ndVolPerc") = Math.Round(CDbl(l_dtBroExp(1)("CummAmount")), 4, MidpointRounding.AwayFromZero)
                    End If
                End If
            Next
        End If

        Return QueryDT

    End Function

    ''' <summary>
    ''' Loads the instruction rows matching the given ID string through GetDataByMultipleID and
    ''' converts them into a table named "InstructionTable". The function then adds working columns
    ''' and fills them with defaults. Unlike the unsatisfied table, it has no broker split columns,
    ''' and Quantity comes from each instruction's Unit.
    ''' </summary>
    Public Shared Function GetInstructionOrderDT(ByVal v_sInstructionID As String) As DataTable
        Dim DAFoDORDAVIOInstructionTrn As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        DAFoDORDAVIOInstructionTrn.Connection = FendarenCommon.GetConnection()

        Dim DTFoDORDAVIOInstructionTrn As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable

        DTFoDORDAVIOInstructionTrn = DAFoDORDAVIOInstructionTrn.GetDataByMultipleID(v_sInstructionID)

        Dim QueryDT As DataTable = FendarenUtility.ConvertTableSerialization("InstructionTable", DTFoDORDAVIOInstructionTrn)

        Dim FundName As New DataColumn("FundName", GetType(String))
        QueryDT.Columns.Add(FundName)
        Dim Veto As New DataColumn("Veto", GetType(String))
        QueryDT.Columns.Add(Veto)
        Dim RuleMax As New DataColumn("RuleMax", GetType(Double))
        QueryDT.Columns.Add(RuleMax)
        Dim FundValue As New DataColumn("FundValue", GetType(Double))
        QueryDT.Columns.Add(FundValue)
        Dim Quantity As New DataColumn("Quantity", GetType(Double))
        QueryDT.Columns.Add(Quantity)
        Dim currentHolding As New DataColumn("CurrentHolding", GetType(Double))
        QueryDT.Columns.Add(currentHolding)
        Dim CPercent As New DataColumn("CPercent", GetType(Double))
        QueryDT.Columns.Add(CPercent)
        Dim t_ERate As New DataColumn("ERate", GetType(Double))
        QueryDT.Columns.Add(t_ERate)

        ' No matching instructions returns the columns with no rows.
        If QueryDT.Rows.Count > 0 Then

            For idx As Integer = 0 To QueryDT.Rows.Count - 1

                QueryDT(idx)("FundValue") = 0
                QueryDT(idx)("Veto") = "False"
                QueryDT(idx)("RuleMax") = 0
                ' Quantity starts as the instruction's Unit value, so the screen begins from the
                ' instructed size.
                QueryDT(idx)("Quantity") = QueryDT(idx)("Unit")
                QueryDT(idx)("CurrentHolding") = 0
                QueryDT(idx)("CPercent") = 0
                ' The column was added as "FundName". DataTable resolves column names
                ' case-insensitively when only one column matches, so "Fundname" fills it. The
                ' name comes from aaDORDAVIOFundSdf by qFundCode.
                QueryDT(idx)("Fundname") = FendarenUtility.GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", QueryDT(idx)("qFundCode").ToString, "")
                QueryDT(idx)("ERate") = 0
            Next
        End If
        Return QueryDT
    End Function

    ''' <summary>
    ''' Creates position orders for v_sFundCode from the rows of v_DT. The table needs the columns
    ''' BuySell, Veto, OrderQty, RuleMax, Broker1 to Broker5, qStockCode, Price, TradeDate,
    ''' SettleDate and ERate. Any conversion or database error escapes as an exception. Otherwise
    ''' the function returns True, including when no row qualifies and nothing is written.
    ''' </summary>
    Public Shared Function SaveOrderSingleFund(v_DT As DataTable, ByVal v_sFundCode As String) As Boolean

        Dim DTFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim DAFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        DAFoEqtPositionTrn.Connection = FendarenCommon.GetConnection()

        ' The calling user's favourite-broker row is read by identity name. Row 0 is indexed
        ' later, so a user with no such row fails as soon as a qualifying order row is reached.
        Dim dtFoEqtFavBrokerPdf As New dsSDFEquity._FoEqtFavBrokerPdfDataTable
        Dim daFoEqtFavBrokerPdf As New dsSDFEquityTableAdapters._FoEqtFavBrokerPdfTableAdapter
        daFoEqtFavBrokerPdf.Connection = FendarenCommon.GetConnection
        'Get current user Info
        dtFoEqtFavBrokerPdf = daFoEqtFavBrokerPdf.GetDataByUserID(ServiceSecurityContext.Current.PrimaryIdentity.Name)

        ' Breach approval and detail rows collect in memory across all input rows and are written
        ' only in the transaction at the end.
        Dim DTFoDORDAVIOBreachAprTrn As New DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        Dim DAFoDORDAVIOBreachAprTrn As New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter
        DAFoDORDAVIOBreachAprTrn.Connection = FendarenCommon.GetConnection()

        Dim DTFoDORDAVIOBreachDetailTrn As New DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        Dim DAFoDORDAVIOBreachDetailTrn As New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter
        DAFoDORDAVIOBreachDetailTrn.Connection = FendarenCommon.GetConnection()

        For ix As Integer = 0 To v_DT.Rows.Count - 1

            ' Only rows marked BUY or SELL with Veto exactly "True" are turned into orders. Rows
            ' with any other values are skipped.
            If (v_DT(ix)("BuySell").ToString = "BUY" Or v_DT(ix)("BuySell").ToString = "SELL") AndAlso v_DT(ix)("Veto").ToString = "True" Then
                Dim l_blnBreach As Boolean = False
                ' The breach test is made once per input row and applies to every broker order
                ' split from it. For example, OrderQty 12000 against RuleMax 10000 flags each
                ' resulting broker order as a breach.
                If CDbl(v_DT(ix)("OrderQty")) > CDbl(v_DT(ix)("RuleMax")) Then
                    l_blnBreach = True
                End If
                ' The loop index picks both the user's favourite broker code and the table column
                ' holding the quantity for that broker.
                For idx As Integer = 1 To 5
                    Dim l_sBroker As String
                    Dim l_sDORDAVIOFund As String
                    If idx = 1 Then
                        l_sBroker = dtFoEqtFavBrokerPdf(0).Broker1
                        l_sDORDAVIOFund = "Broker1"
                    ElseIf idx = 2 Then
                        l_sBroker = dtFoEqtFavBrokerPdf(0).Broker2
                        l_sDORDAVIOFund = "Broker2"
                    ElseIf idx = 3 Then
                        l_sBroker = dtFoEqtFavBrokerPdf(0).Broker3
                        l_sDORDAVIOFund = "Broker3"
                    ElseIf idx = 4 Then
                        l_sBroker = dtFoEqtFavBrokerPdf(0).Broker4
                        l_sDORDAVIOFund = "Broker4"
                    ElseIf idx = 5 Then
                        l_sBroker = dtFoEqtFavBrokerPdf(0).Broker5
                        l_sDORDAVIOFund = "Broker5"
                    Else
                        l_sBroker = ""
                        l_sDORDAVIOFund = ""
                    End If
                    ' Only brokers with a positive quantity get an order. For example, Broker1
                    ' 3000, Broker2 2000 and the rest 0 produce two position rows for this input
                    ' row.
                    If CDbl(v_DT(ix)(l_sDORDAVIOFund)) > 0 Then
                        Dim DrFoEqtPositionTrn As DsProEqtFo.FoEqtPositionTrnRow = DTFoEqtPositionTrn.NewFoEqtPositionTrnRow

                        ' Each broker order draws a new order number and reuses it as the stock
                        ' transaction ID. It also draws its own order group number, so split
                        ' orders do not share a group.
                        DrFoEqtPositionTrn.qOrderID = FendarenUtility.RiskkRunNo(g_CompanyID, "SOR")
                        DrFoEqtPositionTrn.qStkTrnID = DrFoEqtPositionTrn.qOrderID
                        DrFoEqtPositionTrn.OrderGrpID = FendarenUtility.RiskkRunNo(g_CompanyID, "SOG")
                        DrFoEqtPositionTrn.qInstructionID = "N/A"
                        ' BUY maps to transaction code "SP"; every other row reaching here is SELL
                        ' and maps to "SS".
                        If v_DT(ix)("BuySell").ToString = "BUY" Then
                            DrFoEqtPositionTrn.qTrnCode = "SP"
                        Else
                            DrFoEqtPositionTrn.qTrnCode = "SS"
                        End If
                        DrFoEqtPositionTrn.qFundCode = v_sFundCode
                        DrFoEqtPositionTrn.qStockCode = v_DT(ix)("qStockCode").ToString
                        DrFoEqtPositionTrn.SettCurrency = GetSettleCurrency(v_DT(ix)("qStockCode").ToString)
                        ' The order quantity is this broker's share, not the row's total OrderQty.
                        DrFoEqtPositionTrn.OrderQty = CDec(v_DT(ix)(l_sDORDAVIOFund).ToString)
                        ' Market value and cost both use the absolute quantity times price. For
                        ' example, 3000 at 1.25 gives 3750 for each.
                        DrFoEqtPositionTrn.OrderMV = Math.Abs(DrFoEqtPositionTrn.OrderQty) * CDbl(v_DT(ix)("Price"))
                        DrFoEqtPositionTrn.OrderCost = Math.Abs(DrFoEqtPositionTrn.OrderQty) * CDbl(v_DT(ix)("Price"))
                        DrFoEqtPositionTrn.OrderPrice = CDbl(v_DT(ix)("Price"))
                        DrFoEqtPositionTrn.WSPrice = 0
                        DrFoEqtPositionTrn.qIssuerCode = FendarenUtility.GetDesc("qIssuerCode", "aaDORDAVIOSecuritySdf", "qStockCode", DrFoEqtPositionTrn.qStockCode, "")
                        ' The issuer group lookup uses the issuer code found on the line above, so
                        ' these two assignments must stay in this order.
                        DrFoEqtPositionTrn.qIssuerGrpCode = FendarenUtility.GetDesc("qIssuerGrpCode", "aaDORDAVIOIssuerSdf", "qIssuerCode", DrFoEqtPositionTrn.qIssuerCode, "")
                        DrFoEqtPositionTrn.AlloQty = 0
                        DrFoEqtPositionTrn.AlloMv = 0
                        DrFoEqtPositionTrn.AlloCost = 0
                        DrFoEqtPositionTrn.AlloPrice = 0
                        DrFoEqtPositionTrn.WSProfit = 0
                        DrFoEqtPositionTrn.WSSettledValue = 0
                        DrFoEqtPositionTrn.GrossProceed = 0
                        DrFoEqtPositionTrn.NetProceed = 0
                        DrFoEqtPositionTrn.TradeDate = CDate(v_DT(ix)("TradeDate"))
                        DrFoEqtPositionTrn.SettleDate = CDate(v_DT(ix)("SettleDate"))
                        DrFoEqtPositionTrn.ValueDate = DrFoEqtPositionTrn.TradeDate
                        DrFoEqtPositionTrn.qManagerCode = FendarenUtility.GetDesc("qManagerCode", "aaDORDAVIOFundSdf", "qFundCode", DrFoEqtPositionTrn.qFundCode, "")
                        DrFoEqtPositionTrn.GTC = 0
                        DrFoEqtPositionTrn.CrossTrade = 0
                        DrFoEqtPositionTrn.MarriedDeal = "NO"
                        DrFoEqtPositionTrn.MarriedBroRate = 0
                        DrFoEqtPositionTrn.qCPCode = l_sBroker
                        DrFoEqtPositionTrn.ExchgRateSF = CDbl(v_DT(ix)("ERate"))
                        DrFoEqtPositionTrn.BrokerageFee = 0
                        DrFoEqtPositionTrn.ClearingFee = 0
                        DrFoEqtPositionTrn.StampDuty = 0
                        DrFoEqtPositionTrn.OtherFee = 0
                        DrFoEqtPositionTrn.VAT = 0
                        DrFoEqtPositionTrn.GSTRevCharge = 0
                        DrFoEqtPositionTrn.CustodianCode = FendarenUtility.GetDesc("qCpCode", "aaDORDAVIOFundSdf", "qFundCode", DrFoEqtPositionTrn.qFundCode, "")
                        DrFoEqtPositionTrn.OmgeoFlag = "MF"
                        ' A non-breaching order is stored with status "A" and breach ID "N/A". A
                        ' breaching one gets status "OB" and a new "BRT" number that links it to
                        ' its approval and detail rows.
                        If l_blnBreach = False Then
                            DrFoEqtPositionTrn.Uploaded = "A"
                            DrFoEqtPositionTrn.qOrderBreachID = "N/A"
                        Else
                            DrFoEqtPositionTrn.Uploaded = "OB"
                            'To get qBreachID
                            DrFoEqtPositionTrn.qOrderBreachID = FendarenUtility.RiskkRunNo(g_CompanyID, "BRT")

                            'Insert FoDORDAVIOBreachAprTrn table
                            Dim DrFoDORDAVIOBreachAprTrn As DsProRskMo._FoDORDAVIOBreachAprTrnRow = DTFoDORDAVIOBreachAprTrn.New_FoDORDAVIOBreachAprTrnRow()
                            ' Each breaching broker order gets its own pending ("P") approval row
                            ' under its own breach ID.
                            DrFoDORDAVIOBreachAprTrn.TradeDate = DrFoEqtPositionTrn.TradeDate
                            DrFoDORDAVIOBreachAprTrn.qBreachID = DrFoEqtPositionTrn.qOrderBreachID
                            DrFoDORDAVIOBreachAprTrn.qFundCode = v_sFundCode
                            DrFoDORDAVIOBreachAprTrn.qStockCode = DrFoEqtPositionTrn.qStockCode
                            DrFoDORDAVIOBreachAprTrn.qProductType = "EQT"
                            DrFoDORDAVIOBreachAprTrn.BreachType = "ORD"
                            DrFoDORDAVIOBreachAprTrn.Price = DrFoEqtPositionTrn.OrderPrice
                            DrFoDORDAVIOBreachAprTrn.ExchangeRate = DrFoEqtPositionTrn.ExchgRateSF
                            DrFoDORDAVIOBreachAprTrn.ApprovalFlag = "P"
                            DrFoDORDAVIOBreachAprTrn.Remarks = "N/A"
                            DrFoDORDAVIOBreachAprTrn.ApprovedTime = CDate("01-Jan-3000")
                            DrFoDORDAVIOBreachAprTrn.ApprovedBy = "N/A"
                            DrFoDORDAVIOBreachAprTrn.KeyInDate = FendarenUtility.G_dtSysNow()
                            DrFoDORDAVIOBreachAprTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            ' FaceValue records the input row's full OrderQty, not the broker
                            ' share on this order.
                            DrFoDORDAVIOBreachAprTrn.FaceValue = CDec(v_DT(ix)("OrderQty"))
                            DTFoDORDAVIOBreachAprTrn.Rows.Add(DrFoDORDAVIOBreachAprTrn)

                            ' Limit breaches are recomputed from the whole input table for every
                            ' breaching broker order. Only the rows whose Code matches this row's
                            ' stock are kept, so each breach ID receives its own copy of the same
                            ' detail rows.
                            Dim l_DT As DataTable = GetLimitBreachesSingleFund(v_DT, v_sFundCode)

                            If l_DT.Rows.Count > 0 Then
                                For id As Integer = 0 To l_DT.Rows.Count - 1
                                    If l_DT(id)("Code").ToString = v_DT(ix)("qStockCode").ToString Then
                                        Dim DrFoDORDAVIOBreachDetailTrn As DsProRskMo._FoDORDAVIOBreachDetailTrnRow = DTFoDORDAVIOBreachDetailTrn.New_FoDORDAVIOBreachDetailTrnRow()
                                        DrFoDORDAVIOBreachDetailTrn.qBreachID = DrFoEqtPositionTrn.qOrderBreachID
                                        DrFoDORDAVIOBreachDetailTrn.LimitType = l_DT(id)("LimitType").ToString
                                        DrFoDORDAVIOBreachDetailTrn.Attribute = l_DT(id)("Attribute").ToString
                                        DrFoDORDAVIOBreachDetailTrn.qFundCode = v_sFundCode
                                        DrFoDORDAVIOBreachDetailTrn.qStockCode = l_DT(id)("Code").ToString
                                        ' RuleMax and the used order amount are rounded to 2
                                        ' decimals, with midpoints rounded away from zero.
                                        DrFoDORDAVIOBreachDetailTrn.RuleMax = Math.Round(CDbl(l_DT(id)("RuleMax")), 2, MidpointRounding.AwayFromZero)
                                        DrFoDORDAVIOBreachDetailTrn.OrderUsed = Math.Round(CDbl(l_DT(id)("OrderAmount")), 2, MidpointRounding.AwayFromZero)
                                        DrFoDORDAVIOBreachDetailTrn.KeyInDate = FendarenUtility.G_dtSysNow()
                                        DrFoDORDAVIOBreachDetailTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                                        DTFoDORDAVIOBreachDetailTrn.Rows.Add(DrFoDORDAVIOBreachDetailTrn)

                                    End If
                                Next
                            End If
                        End If

                        ' These status, approval and key-in fields are the same for every order,
                        ' breaching or not.
                        DrFoEqtPositionTrn.Inactive = 0
                        DrFoEqtPositionTrn.ErrDesc = ""
                        DrFoEqtPositionTrn.Remark = ""
                        DrFoEqtPositionTrn.VWAP = ""
                        DrFoEqtPositionTrn.qAlloBreachID = "N/A"
                        DrFoEqtPositionTrn.ApprovedDate = CDate("01-Jan-1900")
                        DrFoEqtPositionTrn.ApprovedBy = "N/A"
                        DrFoEqtPositionTrn.OrderChannel = "Manual"
                        DrFoEqtPositionTrn.DealerKeyInDate = FendarenUtility.G_dtSysNow()
                        DrFoEqtPositionTrn.DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        DrFoEqtPositionTrn.KeyInDate = FendarenUtility.G_dtSysNow()
                        DrFoEqtPositionTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' The row is only added to the in-memory table here and is written in the
                        ' transaction below.
                        DTFoEqtPositionTrn.Rows.Add(DrFoEqtPositionTrn)
                    End If
                Next
            End If
        Next
        ' Approvals are written first, then details, then positions. If any Update throws,
        ' Complete is not reached and disposing the scope rolls back the enlisted work. Empty
        ' tables are skipped so no adapter call is made for them.
        Using objcheckTS As New Transactions.TransactionScope
            If DTFoDORDAVIOBreachAprTrn.Rows.Count > 0 Then
                DAFoDORDAVIOBreachAprTrn.Update(DTFoDORDAVIOBreachAprTrn)
            End If
            If DTFoDORDAVIOBreachDetailTrn.Rows.Count > 0 Then
                DAFoDORDAVIOBreachDetailTrn.Update(DTFoDORDAVIOBreachDetailTrn)
            End If

            If DTFoEqtPositionTrn.Rows.Count > 0 Then
                DAFoEqtPositionTrn.Update(DTFoEqtPositionTrn)
            End If
            objcheckTS.Complete()
        End Using

        Return True

    End Function

End Class
End Namespace
