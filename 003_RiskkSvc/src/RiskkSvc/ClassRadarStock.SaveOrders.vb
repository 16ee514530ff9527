' Builds equity order rows for the FoEqtPositionTrn table and saves them through typed table
' adapters. Order, group and instruction identifiers come from RiskkUtility.RiskkRunNo.
' SaveRTCOrder writes one order for a fund and stock, plus a FundWithdrawal report attribute for
' that fund. SaveInstructionOrder turns caller-supplied instruction rows into orders and moves
' those instructions to IN_QUEUE. SaveDiscreationarOrder turns allocation rows into orders and
' creates one new discretionary instruction that all of them point to. The last two save orders
' and instruction rows together inside a TransactionScope, while SaveRTCOrder saves its two tables
' separately.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Transactions
Imports ValmeLor
Imports RiskkSvc.dsClReportWizardTableAdapters

Namespace RiskkSvc

    Partial Public Class ClassRadarStock

        ''' <summary>
        ''' Creates a single order for one fund and stock, with no instruction behind it. It also
        ''' records in the report attributes whether the order is a withdrawal, and it takes
        ''' direction from the sign of v_dUnit.
        ''' </summary>
        Public Shared Function SaveRTCOrder(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_bWithdrawal As Boolean) As Boolean
            Dim loDs As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim loTa As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
            loTa.Connection = RiskkCommon.GetConnection()

            Dim lsOrderID As String = ""
            ' One SOR running number serves as both the order ID and the stock transaction ID. The
            ' group stays empty because this order belongs to no instruction group.
            lsOrderID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "SOR")

            Dim liTranMode As Integer

            Dim loDr As DsProEqtFo.FoEqtPositionTrnRow = loDs.NewFoEqtPositionTrnRow
            loDr.qOrderID = lsOrderID
            loDr.qStkTrnID = lsOrderID
            loDr.OrderGrpID = ""
            loDr.qInstructionID = "N/A"

            ' Nothing compared with a Double is 0, so a positive unit count gives a purchase (SP,
            ' mode 1). Zero or a negative count gives a sale (SS, mode 2). The mode is passed on
            ' to GetExchgRate further down.
            If v_dUnit > Nothing Then
                loDr.qTrnCode = "SP"
                liTranMode = 1
            Else
                loDr.qTrnCode = "SS"
                liTranMode = 2
            End If

            loDr.qManagerCode = ""
            loDr.qFundCode = v_sFundCode
            loDr.qStockCode = v_sStockCode
            loDr.SettCurrency = RiskkUtility.GetStockCurrency(loDr.qStockCode)
            ' The quantity is stored unsigned, so direction is held only in qTrnCode. For example,
            ' -500 units at 10 gives OrderQty 500 and OrderMV 5000.
            loDr.OrderQty = Math.Abs(v_dUnit)
            loDr.OrderMV = Math.Abs(loDr.OrderQty) * v_dPrice
            loDr.OrderCost = 0
            loDr.OrderPrice = v_dPrice
            loDr.WSPrice = 0
            loDr.qIssuerCode = "N/A"
            loDr.qIssuerGrpCode = "N/A"
            loDr.AlloQty = 0
            loDr.AlloMv = 0
            loDr.AlloCost = 0
            loDr.AlloPrice = 0
            loDr.WSProfit = 0
            loDr.WSSettledValue = 0

            ' Gross proceeds are negative for a purchase and positive for a sale, rounded for the
            ' settlement currency. So -500 at 10 yields +5000, and +500 at 10 yields -5000.
            If loDr.qTrnCode = "SP" Then
                loDr.GrossProceed = RiskkUtility.CurrencyRound(loDr.OrderQty * loDr.OrderPrice, loDr.SettCurrency) * -1
            Else
                loDr.GrossProceed = RiskkUtility.CurrencyRound(loDr.OrderQty * loDr.OrderPrice, loDr.SettCurrency)
            End If

            loDr.NetProceed = 0
            ' Trade date and value date both use the back-office business date. The settle date is
            ' derived from that trade date and the stock.
            loDr.TradeDate = RiskkUtility.GetBoBizDate()
            loDr.SettleDate = RiskkUtility.GetSettleDate(loDr.TradeDate, loDr.qStockCode)
            loDr.ValueDate = RiskkUtility.GetBoBizDate()
            loDr.CrossTrade = 1
            loDr.CDOrder = 0
            If v_bWithdrawal = True Then
                loDr.GTC = 2 'withdrawal
            Else
                loDr.GTC = 1 'full subscription/redemption
            End If
            loDr.CustodianCode = ""
            loDr.qCPCode = "N/A"
            loDr.MarriedDeal = "NO"
            loDr.MarriedBroRate = 0
            ' Converts from the fund's currency to the settlement currency on the trade date,
            ' using the fund's own FX source. The rate is rounded to 12 decimal places, with
            ' midpoints rounded away from zero.
            loDr.ExchgRateSF = Math.Round(RiskkUtility.GetExchgRate(loDr.TradeDate, RiskkUtility.GetFundCurrency(loDr.qFundCode), loDr.SettCurrency, liTranMode, "T", 1, "", "", RiskkUtility.GetFundFxSource(loDr.qFundCode)), 12, MidpointRounding.AwayFromZero)
            loDr.BrokerageFee = 0
            loDr.ClearingFee = 0
            loDr.StampDuty = 0
            loDr.OtherFee = 0
            loDr.VAT = 0
            loDr.VATF = 0
            loDr.SalesTax = 0
            loDr.TransactionLevy = 0
            loDr.GSTRevCharge = 0
            loDr.Uploaded = "A"
            loDr.OmgeoFlag = "MF"
            loDr.Inactive = 0
            loDr.ErrDesc = ""
            loDr.Remark = ""
            loDr.VWAP = ""
            loDr.OrderChannel = "Manual"
            loDr.qOrderBreachID = "N/A"
            loDr.qAlloBreachID = "N/A"
            loDr.FXCurrency = ""
            loDr.FXRate = 1
            loDr.FXNetProceed = 0
            loDr.ApprovedDate = "01-Jan-1900"
            loDr.ApprovedBy = "N/A"
            loDr.DealerKeyInDate = RiskkUtility.G_dtSysNow()
            ' ServiceSecurityContext.Current is only populated inside a WCF call that carries a
            ' security context, so this method must run within such an operation.
            loDr.DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            loDr.KeyInDate = RiskkUtility.G_dtSysNow()
            loDr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            'Rpt Attribute
            Dim loTaAtt As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
            loTaAtt.Connection = RiskkCommon.GetConnection
            Dim loDsAtt As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
            ' The FundWithdrawal attribute is inserted when the fund has none. Its value follows
            ' v_bWithdrawal, and an existing row is set to match the order.
            loDsAtt = loTaAtt.GetDataByFundCode_Attribute(v_sFundCode, "FundWithdrawal")
            If loDsAtt.Rows.Count = 0 Then
                'add a record
                Dim loDrAtt = loDsAtt.NewaaDORDAVIORptAttributeSdfRow
                loDrAtt.qRptAttGrp = "FUND"
                loDrAtt.qStockCode = "N/A"
                loDrAtt.qFundCode = v_sFundCode
                loDrAtt.Attribute = "FundWithdrawal"
                ' Boolean.ToString stores the text True or False as the attribute value.
                loDrAtt.Value = v_bWithdrawal.ToString
                loDrAtt.KeyInDate = RiskkUtility.G_dtSysNow
                loDrAtt.KeyInBy = RiskkUtility.GetPrimaryIdentity
                loDsAtt.Rows.Add(loDrAtt)
                ' The attribute is saved before the order row, and no transaction spans the two
                ' saves. If saving the order fails, the attribute change stays.
                loTaAtt.Update(loDsAtt)
            Else
                loDsAtt(0).Value = v_bWithdrawal.ToString
                loDsAtt(0).KeyInDate = RiskkUtility.G_dtSysNow
                loDsAtt(0).KeyInBy = RiskkUtility.GetPrimaryIdentity
                loTaAtt.Update(loDsAtt)
            End If
            ' The order row is added to the table only now, so the single Update call inserts it.
            loDs.Rows.Add(loDr)
            loTa.Update(loDs)

            ' Every path that does not throw returns True, so failures reach the caller only as
            ' exceptions.
            Return True
        End Function

        ''' <summary>
        ''' Runs the adapter's delete query filtered by stock code and transaction code. It returns
        ''' True whenever that call completes.
        ''' </summary>
        Public Shared Function DeletePoolAllocationByStock_TrnCode(ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As Boolean
            Dim loTa As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
            loTa.Connection = RiskkCommon.GetConnection()
            loTa.DeletePoolAllocationByStock_TrnCode(v_sStockCode, v_sTrnCode)
            Return True
        End Function

        ''' <summary>
        ''' Creates one order per row of v_DT, reading the columns qInstructionID, qFundCode,
        ''' qStockCode, Quantity, ERate and Remark. Price, dates, counterparty, currency and
        ''' cross-trade flag are shared by every row. It also marks the source instructions as
        ''' IN_QUEUE and returns the group ID.
        ''' </summary>
        Public Shared Function SaveInstructionOrder(ByVal v_DT As DataTable,
                                                    v_sTranMode As String,
                                                    v_dTranPrice As Double,
                                                    v_dtTradeDate As Date,
                                                    v_dtSettleDate As Date,
                                                    v_sCPCode As String,
                                                    v_sSettleCurrency As String,
                                                    v_iCrossTrade As Integer) As String

            Dim loDs As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim loTa As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
            loTa.Connection = RiskkCommon.GetConnection()

            'get instruction id
            Dim loDsIns As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim loTaIns As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
            loTaIns.Connection = RiskkCommon.GetConnection()

            Dim lsInstructionID As String = ""
            Dim lsOrderID As String
            ' A single SOG number is used as OrderGrpID for every order created in this call, and
            ' it is also the return value.
            lsInstructionID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "SOG")

            If v_DT.Rows.Count > 0 Then
                For nRow As Integer = 0 To v_DT.Rows.Count - 1
                    lsOrderID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "SOR")
                    Dim loDr As DsProEqtFo.FoEqtPositionTrnRow = loDs.NewFoEqtPositionTrnRow
                    loDr.qOrderID = lsOrderID
                    loDr.qStkTrnID = lsOrderID
                    loDr.OrderGrpID = lsInstructionID
                    loDr.qInstructionID = v_DT(nRow)("qInstructionID").ToString
                    ' The mode is compared case-insensitively, and any text other than BUY
                    ' produces a sale.
                    If v_sTranMode.ToUpper = "BUY" Then
                        loDr.qTrnCode = "SP"
                    Else
                        loDr.qTrnCode = "SS"
                    End If
                    loDr.qFundCode = v_DT(nRow)("qFundCode").ToString
                    loDr.qStockCode = v_DT(nRow)("qStockCode").ToString
                    loDr.SettCurrency = v_sSettleCurrency
                    ' The Quantity text is converted implicitly and keeps whatever sign the caller
                    ' gave. Market value and cost both use its absolute value, so 200 at 12.5
                    ' gives 2500 for each.
                    loDr.OrderQty = v_DT(nRow)("Quantity").ToString
                    loDr.OrderMV = Math.Abs(loDr.OrderQty) * v_dTranPrice
                    loDr.OrderCost = Math.Abs(loDr.OrderQty) * v_dTranPrice
                    loDr.OrderPrice = v_dTranPrice
                    loDr.WSPrice = 0
                    ' The issuer is looked up from the security table by stock code. The issuer
                    ' group is then looked up from the issuer table by that issuer.
                    loDr.qIssuerCode = RiskkUtility.GetDesc("qIssuerCode", "aaDORDAVIOSecuritySdf", "qStockCode", v_DT(nRow)("qStockCode").ToString)
                    loDr.qIssuerGrpCode = RiskkUtility.GetDesc("qIssuerGrpCode", "aaDORDAVIOIssuerSdf", "qIssuerCode", loDr.qIssuerCode, "")
                    loDr.AlloQty = 0
                    loDr.AlloMv = 0
                    loDr.AlloCost = 0
                    loDr.AlloPrice = 0
                    loDr.WSProfit = 0
                    loDr.WSSettledValue = 0
                    ' Proceeds stay zero on instruction orders, unlike in SaveRTCOrder, which
                    ' computes gross proceeds.
                    loDr.GrossProceed = 0
                    loDr.NetProceed = 0
                    loDr.TradeDate = v_dtTradeDate
                    loDr.SettleDate = v_dtSettleDate
                    loDr.ValueDate = v_dtTradeDate
                    loDr.qManagerCode = RiskkUtility.GetDesc("qManagerCode", "aaDORDAVIOFundSdf", "qFundCode", loDr.qFundCode, "")
                    loDr.CrossTrade = v_iCrossTrade
                    loDr.MarriedDeal = "NO"
                    loDr.MarriedBroRate = 0
                    loDr.qCPCode = v_sCPCode
                    loDr.ExchgRateSF = v_DT(nRow)("ERate").ToString
                    loDr.BrokerageFee = 0
                    loDr.ClearingFee = 0
                    loDr.StampDuty = 0
                    loDr.OtherFee = 0
                    loDr.VAT = 0
                    loDr.GSTRevCharge = 0
                    ' The custodian is taken from the fund's qCpCode column.
                    loDr.CustodianCode = RiskkUtility.GetDesc("qCpCode", "aaDORDAVIOFundSdf", "qFundCode", loDr.qFundCode.ToString)
                    loDr.Uploaded = "A"
                    loDr.OmgeoFlag = "MF"
                    loDr.Inactive = 0
                    loDr.ErrDesc = ""
                    'L-2016-003 R
                    loDr.Remark = v_DT(nRow)("Remark").ToString
                    loDr.VWAP = ""
                    loDr.qOrderBreachID = "N/A"
                    loDr.qAlloBreachID = "N/A"
                    loDr.ApprovedDate = "01-Jan-1900"
                    loDr.ApprovedBy = "N/A"
                    ' GTC is 0 for instruction orders, whereas SaveRTCOrder sets 1 or 2.
                    loDr.GTC = 0
                    loDr.OrderChannel = "Manual"
                    loDr.DealerKeyInDate = RiskkUtility.G_dtSysNow()
                    loDr.DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    loDr.KeyInDate = RiskkUtility.G_dtSysNow()
                    loDr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    loDs.Rows.Add(loDr)
                Next
            End If

            'update instruction status=INDIS
            Dim lsInsListStr As String = ""
            ' Builds a quoted, comma-separated ID list and doubles any single quotes. For example,
            ' IDs A1 and B'2 become 'A1','B''2', once the trailing comma is trimmed below.
            For nDr As Integer = 0 To loDs.Rows.Count - 1
                lsInsListStr = lsInsListStr & "'" & loDs(nDr)("qInstructionID").ToString.Replace("'", "''") & "',"
            Next
            ' Removes the final comma, so at least one row is required. With an empty v_DT the
            ' string is empty, Substring receives length -1 and throws ArgumentOutOfRangeException
            ' before anything is saved.
            lsInsListStr = lsInsListStr.Substring(0, lsInsListStr.Length - 1)

            ' Each instruction matched by the list is stamped with the IN_QUEUE status, the
            ' current time and the calling user.
            loDsIns = loTaIns.GetDataByMultipleID(lsInsListStr)
            If loDsIns.Rows.Count > 0 Then
                For nDRIns As Integer = 0 To loDsIns.Rows.Count - 1
                    loDsIns(nDRIns).Status = "IN_QUEUE"
                    loDsIns(nDRIns).Executed_TimeStamp = RiskkUtility.G_dtSysNow
                    loDsIns(nDRIns).Executed_User = ServiceSecurityContext.Current.PrimaryIdentity.Name
                Next
            End If

            ' Complete is reached only if both updates succeed. If either throws, the scope is
            ' disposed without completing and neither table keeps its changes.
            Using scope As New TransactionScope()
                If loDs.Rows.Count > 0 Then
                    loTa.Update(loDs)
                End If
                If loDsIns.Rows.Count > 0 Then
                    loTaIns.Update(loDsIns)
                End If
                scope.Complete()
            End Using

            Return lsInstructionID

        End Function

        ''' <summary>
        ''' Creates one order per allocation row with a positive Quantity, all for v_sStockCode. It
        ''' then creates one PENDING discretionary instruction carrying the total quantity and the
        ''' price limit, links every order to it, and returns the new instruction ID.
        ''' </summary>
        Public Shared Function SaveDiscreationarOrder(ByVal v_DT As DataTable,
                                                    v_sTranMode As String,
                                                    v_dTranPrice As Double,
                                                    v_dtTradeDate As Date,
                                                    v_dtSettleDate As Date,
                                                    v_sCPCode As String,
                                                    v_sSettleCurrency As String,
                                                    v_dPriceLimit As Double,
                                                    v_sStockCode As String,
                                                    v_iCrossTrade As Integer) As String

            Dim loDs As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim loTa As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
            loTa.Connection = RiskkCommon.GetConnection()

            Dim lsGrpInstructionID As String = ""
            Dim lsOrderID As String
            lsGrpInstructionID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "SOG")

            If v_DT.Rows.Count > 0 Then
                For nRow As Integer = 0 To v_DT.Rows.Count - 1
                    ' Quantity text is parsed with CDec, so non-numeric text throws. Rows with
                    ' zero or negative quantity are skipped and produce no order.
                    If CDec(v_DT(nRow)("Quantity").ToString) > 0 Then
                        lsOrderID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "SOR")
                        Dim loDr As DsProEqtFo.FoEqtPositionTrnRow = loDs.NewFoEqtPositionTrnRow
                        loDr.qOrderID = lsOrderID
                        loDr.qStkTrnID = lsOrderID
                        loDr.OrderGrpID = lsGrpInstructionID
                        ' Every order starts with N/A here, and this is overwritten with the new
                        ' instruction ID once that ID is generated below.
                        loDr.qInstructionID = "N/A"
                        If v_sTranMode.ToUpper = "BUY" Then
                            loDr.qTrnCode = "SP"
                        Else
                            loDr.qTrnCode = "SS"
                        End If
                        loDr.qFundCode = v_DT(nRow)("qFundCode").ToString
                        loDr.qStockCode = v_sStockCode
                        loDr.SettCurrency = v_sSettleCurrency
                        loDr.OrderQty = v_DT(nRow)("Quantity").ToString
                        loDr.OrderMV = Math.Abs(loDr.OrderQty) * v_dTranPrice
                        loDr.OrderCost = Math.Abs(loDr.OrderQty) * v_dTranPrice
                        loDr.OrderPrice = v_dTranPrice
                        loDr.WSPrice = 0
                        loDr.qIssuerCode = RiskkUtility.GetDesc("qIssuerCode", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode)
                        loDr.qIssuerGrpCode = RiskkUtility.GetDesc("qIssuerGrpCode", "aaDORDAVIOIssuerSdf", "qIssuerCode", loDr.qIssuerCode, "")
                        loDr.AlloQty = 0
                        loDr.AlloMv = 0
                        loDr.AlloCost = 0
                        loDr.AlloPrice = 0
                        loDr.WSProfit = 0
                        loDr.WSSettledValue = 0
                        loDr.GrossProceed = 0
                        loDr.NetProceed = 0
                        loDr.TradeDate = v_dtTradeDate
                        loDr.SettleDate = v_dtSettleDate
                        loDr.ValueDate = v_dtTradeDate
                        loDr.qManagerCode = RiskkUtility.GetDesc("qManagerCode", "aaDORDAVIOFundSdf", "qFundCode", loDr.qFundCode, "")
                        loDr.CrossTrade = v_iCrossTrade
                        loDr.MarriedDeal = "NO"
                        loDr.MarriedBroRate = 0
                        loDr.qCPCode = v_sCPCode
                        loDr.ExchgRateSF = v_DT(nRow)("ERate").ToString
                        loDr.BrokerageFee = 0
                        loDr.ClearingFee = 0
                        loDr.StampDuty = 0
                        loDr.OtherFee = 0
                        loDr.VAT = 0
                        loDr.GSTRevCharge = 0
                        loDr.CustodianCode = RiskkUtility.GetDesc("qCpCode", "aaDORDAVIOFundSdf", "qFundCode", loDr.qFundCode.ToString)
                        loDr.Uploaded = "A"
                        loDr.OmgeoFlag = "MF"
                        loDr.Inactive = 0
                        loDr.ErrDesc = ""
                        'L-2016-003 R
                        loDr.Remark = v_DT(nRow)("Remark").ToString
                        loDr.VWAP = ""
                        loDr.qOrderBreachID = "N/A"
                        loDr.qAlloBreachID = "N/A"
                        loDr.ApprovedDate = "01-Jan-1900"
                        loDr.ApprovedBy = "N/A"
                        loDr.GTC = 0
                        loDr.OrderChannel = "Manual"
                        loDr.DealerKeyInDate = RiskkUtility.G_dtSysNow()
                        loDr.DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        loDr.KeyInDate = RiskkUtility.G_dtSysNow()
                        loDr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        loDs.Rows.Add(loDr)
                    End If
                Next
            End If

            'prepare discretionary ID including total quantity and priceLimit
            Dim liTotalQty As Double = 0
            ' Sums the quantities of the orders actually created. Rows of 100, 0 and 250 give two
            ' orders and a total of 350.
            For nRow As Integer = 0 To loDs.Rows.Count - 1
                liTotalQty = liTotalQty + loDs(nRow).OrderQty
            Next
            Dim lsDISid As String
            ' The INS number becomes the instruction's ID and the method's return value. It is
            ' separate from the SOG group ID kept in OrderGrpID.
            lsDISid = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "INS")
            Dim loDsIns As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim loTaIns As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
            loTaIns.Connection = RiskkCommon.GetConnection()
            Dim loDrIns As DsProGenFo.FoDORDAVIOInstructionTrnRow = loDsIns.NewFoDORDAVIOInstructionTrnRow
            loDrIns.qInstructionID = lsDISid
            loDrIns.qRepresentativeID = "N/A"
            loDrIns.TradeDate = v_dtTradeDate
            loDrIns.SettleDate = v_dtSettleDate
            ' The header fields are copied from the first order, so at least one row must have
            ' passed the quantity filter. Otherwise loDs(0) throws before anything is saved. The
            ' code maps SP back to BUY and any other code to SELL.
            If loDs(0).qTrnCode = "SP" Then
                loDrIns.qTrnCode = "BUY"
            Else
                loDrIns.qTrnCode = "SELL"
            End If
            loDrIns.DCI_BaseCurrency = loDs(0).SettCurrency
            loDrIns.qStockCode = loDs(0).qStockCode
            loDrIns.qProductType = "DIS"
            loDrIns.qCPCode = loDs(0).qCPCode
            loDrIns.Unit = liTotalQty
            loDrIns.Price = loDs(0).OrderPrice
            loDrIns.DIS_FundManager = loDs(0).qManagerCode
            ' The market is the Exchange column of aaEqtSecurityPdf, matched on qEqtLink against
            ' the stock code.
            loDrIns.DIS_Market = RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", loDs(0).qStockCode)
            loDrIns.DIS_PriceLimit = v_dPriceLimit
            loDrIns.Status = "PENDING"
            loDrIns.Remark = loDs(0).Remark
            loDrIns.Created_TimeStamp = RiskkUtility.G_dtSysNow
            loDrIns.Created_User = ServiceSecurityContext.Current.PrimaryIdentity.Name
            loDsIns.Rows.Add(loDrIns)
            ' Points every order at the new instruction. This has to happen before the Update, so
            ' the orders are inserted with the link already set.
            For nRow As Integer = 0 To loDs.Rows.Count - 1
                loDs(nRow).qInstructionID = lsDISid
            Next

            ' The orders and the instruction row commit together or not at all, as in
            ' SaveInstructionOrder.
            Using scope As New TransactionScope()
                If loDs.Rows.Count > 0 Then
                    loTa.Update(loDs)
                End If
                If loDsIns.Rows.Count > 0 Then
                    loTaIns.Update(loDsIns)
                End If
                scope.Complete()
            End Using

            ' Returns the discretionary instruction ID, not the SOG group ID that
            ' SaveInstructionOrder returns.
            Return lsDISid

        End Function
    End Class

End Namespace
