' Books derivative trades into the position, master and, for the DRS type, swap cash-flow tables,
' and then rolls the holding forward. ExecDEVTran is the entry point and runs in one transaction
' scope. It reverses any earlier event for the row, then InitClass loads the security, the master
' holding and the cash-flow schedule, and CalcValue derives the trade amounts and the new holding.
' CreateTrn and CreateMstExt then write rows and RollDerivative rolls the position. Trade,
' holding, cash-flow and zero-rate state all live in class fields, so each step relies on
' InitClass having filled them in order. GetCashFlow and the II, IO and IC branches of CalcValue
' value swap flows with discount factors interpolated from the zero-rate table.
Imports ValmeLor.ClassFendarenDB
Imports ValmeLor.ClassCommon
Imports ValmeLor.ClassUtility
Imports DevExpress.Spreadsheet
Imports System.Transactions
Imports ValmeLor.TableDefinition.TableDefinitionProduct

Namespace RiskkSvc
''' <summary>
''' All working values are instance fields that InitClass and CalcValue overwrite for each trade
''' row, so values from one row stay in place until the next row replaces them.
''' </summary>
Public Class ClassDerivative
    Dim clsMst As New ClassMaster
    ''' <summary>
    ''' Back-office business date for the fund's close cycle, set in InitClass; GetMst and
    ''' DailyRollDerivative compare dates against it to choose between the current holding and a
    ''' historical one.
    ''' </summary>
    Dim dtBizDt As Date
    Dim iNoOfSettDay As Integer
    ''' <summary>
    ''' Stays 0 unless the incoming row has a ReversalFlag column; when it is 1, CalcValue swaps the
    ''' bid/offer side and undoes II and IC cash-flow settlements.
    ''' </summary>
    Dim iReversalFlag As Integer

    Dim sFundCode As String
    Dim sStockCode As String
    Dim sMasterID As String
    Dim sCustodianCode As String
    Dim sTrnCode As String
    Dim sTrnID As String
    Dim sExchgCode As String
    Dim sCallPut As String
    Dim sDerType As String
    Dim sUnderlyingAsset As String
    Dim sDigitalBarrierInOut As String
    Dim dtTradeDate As Date
    Dim dtPayDate As Date
    Dim dtAccDate As Date
    Dim dtMaturityDate As Date
    Dim dtNCD As Date
    Dim dtLCD As Date
    Dim dtPurchaseDate As Date

    ''' <summary>
    ''' Holds the single master row for the current fund, stock and master ID. GetMst reloads it,
    ''' CalcValue overwrites its quantity, cost, price and value with the post-trade position, and
    ''' every later reader uses row 0.
    ''' </summary>
    Dim DT_Mst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
    ''' <summary>
    ''' Security details from GetDevSec; row 0 supplies the derivative type, basis, frequency, price
    ''' multiple, country and coupon dates used by every calculation.
    ''' </summary>
    Dim DT_DevDetail As New dsSDFDer.pvaaDerSecurityPDFSelectDataTable
    ''' <summary>
    ''' The trade row currently being processed; CalcValue and CreateTrn read raw amounts and dates
    ''' from it.
    ''' </summary>
    Dim DR_Trn As DataRow

    ''' <summary>
    ''' Swap cash-flow schedule for the current master ID. CalcValue indexes it by CashFlowNo, which
    ''' matches the row order in which GetCashFlow builds it; row 0 carries the face value in
    ''' ImpCashFlow and later rows hold the periodic flows.
    ''' </summary>
    Dim DT_IRSCashFlow As New DsProDevBo.BoAAAIRSCashFlowTrnDataTable

    Dim dCostSC As Double
    Dim dSCGrossProceed As Double
    Dim dSCNetProceed As Double
    Dim dCostFC As Double
    Dim dTranProceed As Double
    Dim dTranBuyCapital As Double
    Dim dFixRate As Double
    Dim dFloatRate As Double
    Dim dCashFlowAmt As Double
    Dim dGnL As Double
    Dim dFXGain As Double
    Dim dBrokerageFee As Double
    Dim dClearingFee As Double
    Dim dCustodianFee As Double
    Dim dStampDuty As Double
    Dim dTranYTM As Double
    Dim dCostPrice As Double
    Dim dRefPrice As Double

    Dim dUnitFaceValue As Double
    Dim dCapValue As Double
    Dim dFloorValue As Double
    Dim dStrikePrice As Double

    ''' <summary>
    ''' Zero-rate curve built by GetZeroRateTable: one row per tenor in days, with bid, offer and
    ''' the per-day slope to the next tenor, read by GetDiscountFactor.
    ''' </summary>
    Dim DTZRate As New DataTable
    Dim sInvType As String

    ''' <summary>
    ''' Processes one uploaded trade row atomically. A row flagged Delete, or one that already
    ''' carries an event ID, first has its earlier event reversed and the position rerolled from the
    ''' accounting date. A row not flagged Delete is then booked afresh. Status and success count
    ''' change only after Scope.Complete, so an exception leaves both untouched and rolls back every
    ''' write made within the five-minute scope.
    ''' </summary>
    Public Sub ExecDEVTran(ByVal v_DR As DataRow, ByRef v_iSuccessCount As Integer, ByRef v_strStatus As String, ByRef r_sTrnID As String)
        Using Scope As New TransactionScope(TransactionScopeOption.Required, New System.TimeSpan(0, 5, 0))
            r_sTrnID = ""

            ' The reversal changes the stored holdings, so InitClass must run again before the
            ' roll to reload the master and cash flows from the reversed state.
            If CInt(v_DR("Delete")) = 1 Or v_DR("qEventTrxID").ToString <> "" Then
                Dim clsRev As New ClassReverse
                clsRev.TranReverse(v_DR("qEventTrxID").ToString, v_DR("AccDate"), v_DR("AccDate"))
                Call InitClass(v_DR)
                Call RollDerivative(dtAccDate, sFundCode, sStockCode, sMasterID, "", True)
                ' For a delete the caller gets back the reversed event ID; for an amendment the
                ' new ID assigned by CreateTrn replaces it below.
                If CInt(v_DR("Delete")) = 1 Then
                    r_sTrnID = v_DR("qEventTrxID").ToString
                End If
            End If

            ' Order matters here. CreateTrn needs the values CalcValue derived inside InitClass,
            ' and CreateMstExt uses the sTrnID and sMasterID that CreateTrn assigned. Revaluation
            ' is skipped because the last argument is True.
            If CInt(v_DR("Delete")) <> 1 Then
                Call InitClass(v_DR)
                Call CreateTrn(r_sTrnID)
                Call CreateMstExt(v_DR)
                Call RollDerivative(dtAccDate, sFundCode, sStockCode, sMasterID, "", True)
            End If

            Scope.Complete()
            v_strStatus = "Uploaded"
            v_iSuccessCount = v_iSuccessCount + 1
        End Using

    End Sub

    ''' <summary>
    ''' Loads everything one trade needs into fields, then derives the trade amounts. The security
    ''' must be loaded before exchange and settle days; dtBizDt and sMasterID must be set before
    ''' GetMst; and both the master row and the cash flows must exist before CalcValue. With an
    ''' empty stock code nothing is loaded and the other fields keep the previous row's values.
    ''' </summary>
    Private Sub InitClass(ByVal v_DR As DataRow)
        DR_Trn = v_DR
        sTrnID = DR_Trn("qEventTrxID").ToString
        sStockCode = DR_Trn("qStockCode").ToString
        ' Reset on every call so a flag from a previous row does not carry over; rows without a
        ' ReversalFlag column count as not reversed.
        iReversalFlag = 0

        If Len(sStockCode) > 0 Then
            Call GetDevSec(sStockCode)
            sFundCode = DR_Trn("qFundCode").ToString
            ' Custodian and exchange come from the security, not from the trade row; the exchange
            ' then drives the settlement-day count.
            sCustodianCode = DT_DevDetail(0).qCPCode
            sExchgCode = DT_DevDetail(0).Exchange
            dtTradeDate = v_DR("TradeDate")
            dtPayDate = v_DR("PayDate")
            dtAccDate = v_DR("AccDate")
            dtMaturityDate = v_DR("MaturityDate")
            dtPurchaseDate = v_DR("PurchaseDate")
            sTrnCode = DR_Trn("qTrnCode").ToString
            ' Blank for the first trade of a chain, in which case CreateTrn uses the new event ID
            ' as the master ID.
            sMasterID = DR_Trn("MasterBuyID").ToString
            iNoOfSettDay = FendarenUtility.GetNoOfSettleDays(sExchgCode, Nothing)
            dtBizDt = FendarenUtility.GetBoBizDate(FendarenUtility.GetCloseCycle(sFundCode, sStockCode), 0)
            dtNCD = DR_Trn("NCD")
            dtLCD = DR_Trn("LCD")

            If DR_Trn.Table.Columns.IndexOf("ReversalFlag") > -1 Then
                iReversalFlag = DR_Trn("ReversalFlag")
            End If

            Call GetMst(dtAccDate)
            Call GetCashFlow(sMasterID)

            Call CalcValue()
        End If

    End Sub

    ''' <summary>
    ''' Loads the derivative security by its link code and throws when nothing is found, which
    ''' guarantees row 0 exists for every later DT_DevDetail(0) access.
    ''' </summary>
    Private Sub GetDevSec(ByVal v_sStockCode As String)
        Dim da As New dsSDFDerTableAdapters.pvaaDerSecurityPDFSelectTableAdapter
        da.Connection = FendarenCommon.GetConnection
        DT_DevDetail = da.GetDataByDerLink(v_sStockCode)

        If DT_DevDetail.Rows.Count = 0 Then
            Throw New Exception("Stock Code not found")
        End If

    End Sub

    ''' <summary>
    ''' Writes one position transaction row from the values CalcValue left in fields and commits it
    ''' through ClassTransaction. Cumulative face value and cost come from DT_Mst after CalcValue
    ''' updated it, so they reflect the post-trade holding.
    ''' </summary>
    Private Sub CreateTrn(ByRef r_sTrnID As String)
        Dim clsTrn As New ClassTransaction
        Dim DT_Trn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DR_NewTrn As DsProGenBo.BoDORDAVIOPositionTrnRow = clsTrn.InitTranDR(DT_Trn)

        sTrnID = FendarenUtility.RiskkRunNo(g_CompanyID, "DEV")
        ' The first trade in a chain opens its own master, so its event ID doubles as the master
        ' ID.
        sMasterID = IIf(sMasterID = "", sTrnID, sMasterID)

        With DR_NewTrn
            .qEventTrxID = sTrnID
            .MasterBuyID = sMasterID
            .qTrnCode = sTrnCode
            .qFundCode = sFundCode
            .qMasterID = .MasterBuyID
            .qProductType = "DEV"
            .qStockCode = sStockCode
            .qCPCode = DR_Trn("qCPCode").ToString
            .CustodianCode = sCustodianCode
            .CostFC = dCostFC
            .CostSC = dCostSC
            .SCNetProceed = dSCNetProceed
            .UnitFaceValue = dUnitFaceValue
            .TranPrice = dCostPrice
            .TranProceed = dTranProceed
            .TranGains = dGnL
            .SCGrossProceed = dSCGrossProceed
            .ValueDate = dtTradeDate
            .TradeDate = dtTradeDate
            .PayDate = dtPayDate
            .MaturityDate = DR_Trn("MaturityDate")
            .AccDate = dtAccDate
            .SettCurrency = DR_Trn("SettCurrency").ToString
            .ExchgRateSF = CDec(DR_Trn("ExchgRateSF"))
            .TranBuyCapital = dCostFC
            .CummFV = DT_Mst(0).UnitFaceValue
            .CummCost = DT_Mst(0).CostSC
            ' Stock-currency cost converted at the trade rate minus the foreign cost. For DO, II
            ' and IC this is essentially zero, since CalcValue sets CostFC to CostSC divided by
            ' the same rate; for IO both are 0; for DC and the reducing DF branch it follows from
            ' the pro-rated costs.
            .TranFXGnL = .CostSC / CDec(.ExchgRateSF) - .CostFC
            ' The control amount mirrors the net proceed with the opposite sign.
            .TranSCControl = .SCNetProceed * -1
            .PaymentEntity = clsTrn.GetPaymentEnt(sFundCode, .SettCurrency)
            .qTranMethod = 0
            .fTranRefPrice = dRefPrice
            .WSPrice = CDec(DR_Trn("WSPrice"))
            .WSProfit = DR_Trn("WSProfit")
            .WSSettledValue = DR_Trn("WSSettledValue")
            .PurchaseDate = dtPurchaseDate
            .LCD = dtLCD
            .NCD = dtNCD
            ' TranYTM stores the trade row's StrikePrice value, not dTranYTM.
            .TranYTM = DR_Trn("StrikePrice")
            .CapProcDate = G_dtSysNow
            .ProcessDate = .CapProcDate
            ' DF trades are marked as averaged and all others as parcel-based, in line with the
            ' weighted-average reference price CalcValue keeps for DF.
            .ParcelAveFlag = IIf(.qTrnCode = "DF", "Ave", "Parcel")
            .DealerKeyInDate = G_dtSysNow
            .DealerKeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = G_dtSysNow

            ' A settle flag of -1 is set when there is no settle ID and no net proceed; DF trades
            ' get it regardless of amount.
            If (.SettleID = "" And .SCNetProceed = 0) Or .qTrnCode = "DF" Then
                .SettFlag = -1
            End If

            .qInvType = FendarenUtility.GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, .qMasterID, False)

        End With

        Call clsTrn.AddTran(DT_Trn, DR_NewTrn, True, "", "")
        Call clsTrn.CommitTran(DT_Trn)

        r_sTrnID = sTrnID

    End Sub

    ''' <summary>
    ''' Fills DT_Mst with one master row for the current fund, stock and master ID as at the given
    ''' date. Dates before the business date read history and later ones read the current holding.
    ''' If that is empty, it copies the previous weekday's history row, and if that is empty too, it
    ''' creates a zero holding. sFundCode, sStockCode, sMasterID and dtBizDt must be set first.
    ''' </summary>
    Private Sub GetMst(Optional ByVal ov_dtDate As Date = Nothing)
        Dim DT_MstTemp As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        DT_Mst.Clear()

        If IsNothing(ov_dtDate) Then
            ov_dtDate = g_dtDefaultDate
        End If

        'If DT size = 0 Then we get from BOAAAHistoricalHolding
        If ov_dtDate < dtBizDt Then
            DT_Mst = clsMst.GetHistoryHolding(sFundCode, sStockCode, sMasterID, ov_dtDate)
        Else
            'get from curr holding
            DT_Mst = clsMst.GetCurrenctHolding(sFundCode, sStockCode, sMasterID)
        End If

        'if no currenct holding then get previous date
        If DT_Mst.Rows.Count = 0 Then
            ' Carry forward: the previous weekday's snapshot becomes the starting position,
            ' flagged as the current master when the date is the business date.
            DT_MstTemp = clsMst.GetHistoryHolding(sFundCode, sStockCode, sMasterID, FendarenUtility.GetWeekDay(ov_dtDate, -1))

            If DT_MstTemp.Rows.Count <> 0 Then
                Dim DR_Mst As DsProGenBo.BoDORDAVIOPositionMstHstRow = DT_Mst.NewBoDORDAVIOPositionMstHstRow
                DR_Mst.ItemArray = DT_MstTemp(0).ItemArray

                With DR_Mst
                    .qMasterFlag = IIf(ov_dtDate = dtBizDt, 1, 0)
                    .HistoryDate = IIf(ov_dtDate = dtBizDt, g_dtDefaultDate, ov_dtDate)

                    ' Once the carried position reaches its next coupon date, the coupon window
                    ' moves one period: the old NCD becomes the LCD and a new NCD is walked from
                    ' the purchase date.
                    If ov_dtDate >= .NCD Then
                        .LCD = .NCD
                        .NCD = GetLCDNCD(.PurchaseDate, "NCD", .LCD)
                    End If

                    If .RowState = DataRowState.Detached Then
                        .Table.Rows.Add(DR_Mst)
                    End If

                End With
            End If
        End If

        ' With no prior holding at all, a new master starts at zero quantity, cost and price,
        ' using the trade-level dates and the security's price multiple.
        If DT_Mst.Rows.Count = 0 Then
            Dim DR_Mst As DsProGenBo.BoDORDAVIOPositionMstHstRow = clsMst.InitMasterHstDR(DT_Mst)
            With DR_Mst
                .qMasterFlag = IIf(ov_dtDate = dtBizDt, 1, 0)
                .HistoryDate = IIf(ov_dtDate = dtBizDt, g_dtDefaultDate, ov_dtDate)
                .qMasterID = sMasterID
                .qProductType = "DEV"
                .qFundCode = sFundCode
                .qStockCode = sStockCode
                .PurchaseDate = ov_dtDate
                .MaturityDate = dtMaturityDate
                .UnitFaceValue = 0
                .CostFC = 0
                .CostSC = 0
                .fRefPrice = 0
                .LCD = dtLCD
                .NCD = dtNCD
                .PurchaseYTM = dTranYTM
                .CloseCycle = FendarenUtility.GetCloseCycle(.qFundCode, .qStockCode)
                .fPriceMultiple = DT_DevDetail(0).fPriceMultiple
                .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                .KeyInDate = G_dtSysNow
            End With
            DR_Mst.Table.Rows.Add(DR_Mst)

        End If

    End Sub

    ''' <summary>
    ''' Derives the trade amounts and the resulting holding according to the transaction code, then
    ''' writes the holding into DT_Mst(0). The dNominal variables carry the post-trade quantity,
    ''' cost and reference price. For an unrecognised code they stay 0, so the master's quantity,
    ''' cost, price and value are zeroed. DR_Trn, DT_DevDetail and DT_Mst must be loaded, plus
    ''' DT_IRSCashFlow for II, IO and IC.
    ''' </summary>
    Private Sub CalcValue()
        Dim dNominalSC As Double, dNominalFC As Double, dNominalUnit, dNominalRefPrice, dPurchaseYTM, dMV As Double
        Dim sType As String = DT_DevDetail(0).qDerType
        Dim dFXRate As Decimal = DR_Trn("ExchgRateSF")
        Dim iNoOfDay As Integer
        Dim clsValn As New ClassValuation
        ' Day count for the year under the security's basis; when the basis is not 1, period day
        ' counts are divided by it to get a year fraction.
        iNoOfDay = clsValn.GetDayCount(DR_Trn("MaturityDate"), DT_DevDetail(0).Basis)
        dTranYTM = 0

        Dim iCashFlowNo As Integer = 0
        Dim sDiscFactType As String
        Dim iFreq As Integer = DT_DevDetail(0).iFrecuency

        dPurchaseYTM = dTranYTM
        dGnL = 0

        'Trn based Varaibles
        dUnitFaceValue = CDec(DR_Trn("UnitFaceValue"))
        dBrokerageFee = DR_Trn("BrokerageFee")
        dClearingFee = DR_Trn("ClearingFee")
        dCustodianFee = DR_Trn("CustodianFeeCC")
        dStampDuty = DR_Trn("StampDuty")
        dCostPrice = CDec(DR_Trn("TranPrice"))
        dRefPrice = CDec(DR_Trn("fTranRefPrice"))
        dCostSC = CDec(DR_Trn("CostSC"))
        ' Example: CostSC 4,000 at rate 4 gives CostFC 1,000. DC and DF may replace both figures
        ' with pro-rated master costs below.
        dCostFC = dCostSC / dFXRate
        dMV = 0

        ' Negative face value discounts at bid rates and positive at offer rates; a reversal takes
        ' the opposite side.
        If dUnitFaceValue < 0 Then
            sDiscFactType = IIf(iReversalFlag = 0, "BID", "OFFER")
        Else
            sDiscFactType = IIf(iReversalFlag = 0, "OFFER", "BID")
        End If

        Dim dtValDate As Date

        Select Case UCase(sTrnCode)
            ' DO adds the trade's face value and costs to the holding, and the trade's own
            ' reference price becomes the holding's.
            Case "DO"
                dSCGrossProceed = CDec(DR_Trn("SCGrossProceed"))
                dTranProceed = dSCGrossProceed / dFXRate
                dSCNetProceed = CDec(DR_Trn("SCNetProceed"))

                dNominalRefPrice = CDec(DR_Trn("fTranRefPrice"))
                dNominalUnit = CDec(dUnitFaceValue) + DT_Mst(0).UnitFaceValue
                dNominalSC = DT_Mst(0).CostSC + dCostSC
                dNominalFC = DT_Mst(0).CostFC + dCostFC
                dPurchaseYTM = dTranYTM
            ' DC relieves cost pro rata to the holding. Example: a holding of 100 units costing
            ' 5,000 and a trade of -40 give dCostSC = 5,000 / 100 * -40 = -2,000; with net proceed
            ' 2,500 and rate 1, dGnL = -(2,500 - 2,000) = -500. With no holding, the trade's own
            ' costs are kept.
            Case "DC"
                If DT_Mst(0).UnitFaceValue <> 0 Then
                    dCostSC = DT_Mst(0).CostSC / DT_Mst(0).UnitFaceValue * dUnitFaceValue
                    dCostFC = DT_Mst(0).CostFC / DT_Mst(0).UnitFaceValue * dUnitFaceValue
                End If

                dFXGain = Math.Round(dCostSC / dFXRate, 2) - dCostFC
                dSCGrossProceed = CDec(DR_Trn("SCGrossProceed"))
                dSCNetProceed = CDec(DR_Trn("SCNetProceed"))
                dTranProceed = dSCNetProceed / dFXRate
                dGnL = ((dSCNetProceed + dCostSC) * -1) / dFXRate
                dNominalRefPrice = CDec(DT_Mst(0).fRefPrice)
                dNominalUnit = DT_Mst(0).UnitFaceValue + dUnitFaceValue
                dNominalSC = DT_Mst(0).CostSC + dCostSC
                dNominalFC = DT_Mst(0).CostFC + dCostFC
            ' A same-sign ratio, including an empty holding, grows the position with a
            ' quantity-weighted reference price: 10 at 100 plus 5 at 106 gives (1,000 + 530) / 15
            ' = 102. An opposite sign goes to the reducing branch.
            Case "DF"
                If DT_Mst(0).UnitFaceValue / dUnitFaceValue >= 0 Then
                    dNominalUnit = DT_Mst(0).UnitFaceValue + dUnitFaceValue
                    dNominalRefPrice = (DT_Mst(0).fRefPrice * DT_Mst(0).UnitFaceValue + dRefPrice * dUnitFaceValue) / dNominalUnit
                    dGnL = 0
                    dSCGrossProceed = CDec(DR_Trn("SCGrossProceed"))
                    dSCNetProceed = CDec(DR_Trn("SCNetProceed"))
                Else
                    If DT_Mst(0).UnitFaceValue <> 0 Then
                        dCostSC = DT_Mst(0).CostSC / DT_Mst(0).UnitFaceValue * dUnitFaceValue
                        dCostFC = DT_Mst(0).CostFC / DT_Mst(0).UnitFaceValue * dUnitFaceValue
                    End If
                    dFXGain = Math.Round(dCostSC / dFXRate, 2) - dCostFC

                    ' A partial reduction realises gain on the trade quantity against the average:
                    ' holding 10 at 100, multiple 50, trade -4 at 105 gives -4 * 5 * 50 = -1,000.
                    ' Otherwise the whole holding is taken at the trade price: a trade of -10
                    ' gives 10 * (100 - 105) * 50 = -2,500.
                    If Math.Abs(DT_Mst(0).UnitFaceValue) > Math.Abs(dUnitFaceValue) Then
                        'Using Avg Price
                        dNominalRefPrice = DT_Mst(0).fRefPrice
                        dGnL = dUnitFaceValue * (dRefPrice - DT_Mst(0).fRefPrice) * DT_Mst(0).fPriceMultiple
                    Else
                        'Using current Price
                        dNominalRefPrice = dRefPrice
                        dGnL = DT_Mst(0).UnitFaceValue * (DT_Mst(0).fRefPrice - dRefPrice) * DT_Mst(0).fPriceMultiple
                    End If

                    ' Proceeds are the negated gain, so in this branch gain and proceeds always
                    ' have opposite signs.
                    dSCGrossProceed = -dGnL
                    dSCNetProceed = -dGnL
                End If

                dTranProceed = dSCNetProceed / dFXRate
                ' Recomputed after both branches, so the quantity is always the simple sum however
                ' the reference price was set.
                dNominalUnit = DT_Mst(0).UnitFaceValue + dUnitFaceValue
                dNominalSC = DT_Mst(0).CostSC + dCostSC
                dNominalFC = DT_Mst(0).CostFC + dCostFC
            ' IO carries no cost or proceeds; the holding quantity is the face value and its value
            ' comes only from the discounted cash flows. Row 0 is zeroed, and row 1 takes the
            ' first rates: fixed from fTranRefPrice, floating from TranYTM.
            Case "IO"
                dCostFC = 0
                dCostSC = 0
                dSCGrossProceed = 0
                dSCNetProceed = 0
                dTranProceed = 0
                dTranBuyCapital = 0
                dGnL = 0
                dCostPrice = 0
                dRefPrice = DR_Trn("fTranRefPrice")
                dNominalRefPrice = dRefPrice
                dFixRate = DR_Trn("fTranRefPrice")
                dFloatRate = DR_Trn("TranYTM")
                dTranYTM = dFloatRate

                'Init Tran amt
                iCashFlowNo = 0
                With DT_IRSCashFlow(iCashFlowNo)
                    .fFloatRate = 0
                    dtLCD = .dtLCD
                    dtNCD = .dtNCD
                    .fFixRate = 0
                    .mnCashFlow = 0
                End With

                iCashFlowNo = iCashFlowNo + 1
                dFixRate = DR_Trn("fTranRefPrice")
                dFloatRate = DR_Trn("TranYTM")
                dTranYTM = dFloatRate
                With DT_IRSCashFlow(iCashFlowNo)
                    dtLCD = .dtLCD
                    dtNCD = .dtNCD
                    ' Floating minus fixed on the face value for one period: 1,000,000 at float 5
                    ' and fix 4 gives 10,000. At basis 1 with frequency 2 that becomes 5,000;
                    ' other bases scale it by the LCD-to-NCD days over the year day count.
                    dCashFlowAmt = dUnitFaceValue * (dFloatRate - dFixRate) / 100
                    If DT_DevDetail(0).Basis <> 1 Then
                        dCashFlowAmt *= CDec(DateDiff(DateInterval.Day, dtLCD, dtNCD) / iNoOfDay)
                    Else
                        dCashFlowAmt /= CDec(DT_DevDetail(0).iFrecuency)
                    End If

                    .mnCashFlow = Math.Round(dCashFlowAmt, 2)
                    ' The face value is added before discounting from the purchase-date curve to
                    ' this row's NCD.
                    .ValnCashFlow = (.mnCashFlow + dUnitFaceValue) * GetDiscountFactor(dtPurchaseDate, dtLCD, .dtNCD, DT_DevDetail(0).iFrecuency, sDiscFactType)
                    .fFloatRate = dFloatRate
                    .iActiveFlag = 0
                End With

                ' Market value sums every row's discounted value, including rows generated by
                ' GetCashFlow that this branch left untouched.
                For iCnt As Integer = 0 To DT_IRSCashFlow.Rows.Count - 1
                    dMV += DT_IRSCashFlow(iCnt).ValnCashFlow
                Next

                dPurchaseYTM = dFixRate

                dNominalRefPrice = 0
                dNominalUnit = CDec(dUnitFaceValue)
                dNominalSC = 0
                dNominalFC = 0

            ' II settles the period whose NCD equals the trade date, skipping row 0, and uses the
            ' matched CashFlowNo as the row index. A trade on the maturity date is refused with a
            ' message pointing to closing.
            Case "II"
                If dtTradeDate <> dtMaturityDate Then
                    ' The filter embeds the trade date as text, so only rows whose stored NCD
                    ' equals the trade date are found.
                    If DT_IRSCashFlow.Select("dtNCD='" & dtTradeDate & "' And CashFlowNo<>0").Length > 0 Then
                        iCashFlowNo = DT_IRSCashFlow.Select("dtNCD='" & dtTradeDate & "' And CashFlowNo<>0")(0).Item("CashFlowNo")
                    Else
                        Throw New Exception("Cash flow not found")
                    End If
                Else
                    Throw New Exception("No fixing available for current derivative. Please proceed to closing")
                End If

                With DT_IRSCashFlow(iCashFlowNo)
                    ' Without reversal, the matched period's flow becomes the proceed. The row is
                    ' then zeroed, marked active and tagged with this event. Later rows are
                    ' revalued from the trade date, and dMV starts from this row's value of 0.
                    If iReversalFlag = 0 Then
                        'Reserse positon
                        dSCGrossProceed = .mnCashFlow
                        dCostPrice = CDec(.fFloatRate)
                        dSCNetProceed = dSCGrossProceed
                        dTranProceed = dSCNetProceed / dFXRate
                        dGnL = dTranProceed * -1

                        .mnCashFlow = 0
                        .ValnCashFlow = 0
                        .iActiveFlag = 1
                        .qEventTrxID = sTrnID
                        dtValDate = dtTradeDate
                        dMV = .ValnCashFlow
                    Else
                        .iActiveFlag = 0
                        .qEventTrxID = ""
                        .mnCashFlow = DR_Trn("TranGains")
                        .ValnCashFlow = (.mnCashFlow + .UnitFaceValue) * GetDiscountFactor(dtPurchaseDate, .dtLCD, .dtNCD, iFreq, sDiscFactType)
                        dtValDate = .dtLCD
                        dMV = .ValnCashFlow
                    End If
                End With

                iCashFlowNo = iCashFlowNo + 1

                dFixRate = DR_Trn("fTranRefPrice")
                dFloatRate = DR_Trn("TranYTM")
                dTranYTM = dFloatRate

                With DT_IRSCashFlow(iCashFlowNo)
                    dtLCD = .dtLCD
                    dtNCD = .dtNCD

                    ' On reversal the next period's floating rate is reset to 0 and the face value
                    ' negated. For 1,000,000 at fix 4, the flow becomes -1,000,000 * (0 - 4) / 100
                    ' = 40,000 before period scaling. The negated value also becomes the holding
                    ' quantity below.
                    If iReversalFlag = 1 Then
                        'Set Market rate to 0, since next float rate ane last fixing date is updated
                        dFloatRate = 0
                    End If

                    If iReversalFlag = 1 Then
                        dUnitFaceValue = dUnitFaceValue * -1
                    End If

                    dCashFlowAmt = dUnitFaceValue * (dFloatRate - dFixRate) / 100
                    If DT_DevDetail(0).Basis <> 1 Then
                        dCashFlowAmt *= CDec(DateDiff(DateInterval.Day, dtLCD, dtNCD) / iNoOfDay)
                    Else
                        dCashFlowAmt /= CDec(DT_DevDetail(0).iFrecuency)
                    End If

                    .fFloatRate = dFloatRate
                    .mnCashFlow = Math.Round(dCashFlowAmt, 2)
                    .iActiveFlag = 0
                End With


                ' The rest of the schedule is revalued from dtValDate. The first row after an
                ' active period is discounted with its face value added. Later rows add their own
                ' ImpCashFlow, which GetCashFlow sets only on the final generated row.
                For iCnt As Integer = iCashFlowNo To DT_IRSCashFlow.Rows.Count - 1
                    With DT_IRSCashFlow(iCnt)
                        If iCnt = iCashFlowNo And DT_IRSCashFlow(iCnt - 1).iActiveFlag = 1 Then
                            .ValnCashFlow = (.mnCashFlow + .UnitFaceValue) * GetDiscountFactor(dtPurchaseDate, dtValDate, .dtNCD, iFreq, sDiscFactType)
                        Else
                            .ValnCashFlow = (.mnCashFlow + .ImpCashFlow) * GetDiscountFactor(dtPurchaseDate, dtValDate, .dtNCD, iFreq, sDiscFactType)
                        End If
                        dMV += .ValnCashFlow
                    End With
                Next

                ' The holding keeps its purchase rate; the trade records that rate as its
                ' reference price and the new floating rate as its YTM.
                dRefPrice = DT_Mst(0).PurchaseYTM
                dTranYTM = dFloatRate

                dPurchaseYTM = DT_Mst(0).PurchaseYTM
                dNominalRefPrice = 0
                dNominalUnit = CDec(dUnitFaceValue)
                dNominalSC = 0
                dNominalFC = 0

            ' IC selects every period from the trade date onward. Without reversal, each is zeroed
            ' and marked active, the first is tagged with this event, and the proceed is the
            ' maturity row's flow less its face value, or 0 if no selected NCD equals maturity. On
            ' reversal each flow is rebuilt from its stored rates, and the proceed ends as the
            ' last rebuilt flow.
            Case "IC"
                Dim DR_CashFlow() As DataRow = DT_IRSCashFlow.Select("dtNCD>='" & dtTradeDate & "' And CashFlowNo<>0")
                If DR_CashFlow.Length = 0 Then
                    Throw New Exception("Cash Flow not found")
                End If

                dCashFlowAmt = 0
                For iCnt As Integer = 0 To DR_CashFlow.Length - 1
                    Dim dr As DataRow = DR_CashFlow(iCnt)
                    If iReversalFlag = 0 Then
                        If CDate(dr("dtNCD")) = dtMaturityDate Then
                            dCashFlowAmt = CDec(dr("mnCashFlow")) - CDec(dr("UnitFaceValue"))
                        End If

                        dr("mnCashFlow") = 0
                        dr("iActiveFlag") = 1
                        If iCnt = 0 Then
                            dr("qEventTrxID") = sTrnID
                        End If
                    Else
                        dtLCD = dr("dtLCD")
                        dtNCD = dr("dtNCD")

                        dFloatRate = CDec(dr("fFloatRate"))
                        dFixRate = CDec(dr("fFixRate"))
                        dCashFlowAmt = dUnitFaceValue * (dFloatRate - dFixRate) / 100
                        If DT_DevDetail(0).Basis <> 1 Then
                            dCashFlowAmt *= CDec(DateDiff(DateInterval.Day, dtLCD, dtNCD) / iNoOfDay)
                        Else
                            dCashFlowAmt /= CDec(DT_DevDetail(0).iFrecuency)
                        End If

                        dr("mnCashFlow") = CDec(Math.Round(dCashFlowAmt, 2))
                        dr("iActiveFlag") = 0
                        dr("qEventTrxID") = ""

                    End If
                Next

                ' Both coupon dates collapse to the first selected period's LCD.
                dtLCD = DR_CashFlow(0)("dtLCD")
                dtNCD = dtLCD

                dSCGrossProceed = dCashFlowAmt
                ' Fees are deducted only in this branch; the other codes take SCNetProceed
                ' directly from the trade row.
                dSCNetProceed = dSCGrossProceed - (dBrokerageFee + dStampDuty + dClearingFee + dCustodianFee)
                dTranProceed = dSCNetProceed / dFXRate
                dGnL = dTranProceed * -1
                dCostPrice = DR_Trn("TranPrice")
                dRefPrice = DR_Trn("fTranRefPrice")
                dNominalRefPrice = DT_Mst(0).fRefPrice
                dFixRate = DR_Trn("fTranRefPrice")

                dFloatRate = 0
                dPurchaseYTM = DT_Mst(0).PurchaseYTM

                dNominalRefPrice = CDec(DT_Mst(0).fRefPrice)
                ' The quantity adds the trade's face value, while cost stays as held.
                dNominalUnit = DT_Mst(0).UnitFaceValue + dUnitFaceValue
                dNominalSC = DT_Mst(0).CostSC
                dNominalFC = DT_Mst(0).CostFC

            Case Else
        End Select

        ' Single write-back point: every branch's results land in DT_Mst(0), which CreateTrn and
        ' the master updates read afterwards. Market value is stored unchanged in both currency
        ' columns.
        DT_Mst(0).PurchaseYTM = dPurchaseYTM
        DT_Mst(0).LCD = dtLCD
        DT_Mst(0).NCD = dtNCD

        DT_Mst(0).UnitFaceValue = dNominalUnit
        DT_Mst(0).CostSC = dNominalSC
        DT_Mst(0).CostFC = dNominalFC
        DT_Mst(0).fRefPrice = dNominalRefPrice
        DT_Mst(0).MarketValueFC = dMV
        DT_Mst(0).MarketValueSC = dMV

    End Sub

    ''' <summary>
    ''' Rebuilds one master for one date inside its own transaction scope. It deletes that date's
    ''' rolled rows, then either carries the holding forward when there are no transactions or
    ''' replays each transaction through InitClass, saving the master, swap cash flows and refreshed
    ''' transaction totals. Zero-quantity masters are deleted, and a nonzero holding on the business
    ''' date is also copied into history.
    ''' </summary>
    Private Sub DailyRollDerivative(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String)
        Dim da As New DsProDevBoTableAdapters.pDEVBoDORDAVIOPositionTrnSelectTableAdapter
        Dim DT_Trn As DsProDevBo.pDEVBoDORDAVIOPositionTrnSelectDataTable

        Using Scope As New TransactionScope(TransactionScopeOption.Required, New System.TimeSpan(0, 5, 0))
            Dim Dt_TrnAll As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim da_Trn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim da_ZeroRate As New Global.RiskkSvc.DsProDevBoTableAdapters.BoAAAIRSCashFlowTrnTableAdapter
            Dim da_Mst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            da_Mst.Connection = FendarenCommon.GetConnection

            da.Connection = FendarenCommon.GetConnection
            da_Trn.Connection = FendarenCommon.GetConnection
            da_ZeroRate.Connection = FendarenCommon.GetConnection

            DT_Trn = da.GetDEVTransaction(g_CompanyID, v_sFundCode, v_sStockCode, v_sMasterID, v_dtDate, v_dtDate)
            sFundCode = v_sFundCode
            sStockCode = v_sStockCode
            sMasterID = v_sMasterID

            da_Mst.DeleteForRollAsset(v_dtDate, g_CompanyID, v_sFundCode, v_sStockCode, "DEV", v_sMasterID)
            If DT_Trn.Rows.Count = 0 Then
                ' With no transactions InitClass does not run, so coupon and maturity dates come
                ' from DT_DevDetail, which must already hold the security from an earlier load.
                dtNCD = DT_DevDetail(0).dtNCD
                dtLCD = DT_DevDetail(0).dtLCD
                dtMaturityDate = DT_DevDetail(0).MaturityDate
                Call GetMst(v_dtDate)

                If v_dtDate = dtBizDt Then
                    Call clsMst.UpdateCurrentMaster(DT_Mst)

                    If DT_Mst(0).UnitFaceValue = 0 Then
                        Call clsMst.DeleteRecord(v_dtDate, DT_Mst(0).qFundCode, DT_Mst(0).qStockCode, DT_Mst(0).qMasterID)
                    End If
                Else
                    Call clsMst.UpdateHistoryMaster(DT_Mst)
                    If DT_Mst(0).UnitFaceValue = 0 Then
                        Call clsMst.DeleteRecord(DT_Mst(0).HistoryDate, DT_Mst(0).qFundCode, DT_Mst(0).qStockCode, DT_Mst(0).qMasterID)
                    End If
                End If
            Else
                ' Each InitClass call reloads the master through GetMst after the previous
                ' iteration saved it, so the day's transactions accumulate in order.
                For i As Integer = 0 To DT_Trn.Rows.Count - 1
                    Call InitClass(DT_Trn(i))

                    If CDate(DT_Trn(i)("AccDate")) = dtBizDt Then
                        Call clsMst.UpdateCurrentMaster(DT_Mst)
                    Else
                        Call clsMst.UpdateHistoryMaster(DT_Mst)
                    End If

                    Dt_TrnAll = da_Trn.GetDataByEventID(DT_Trn(i).qEventTrxID)
                    If DT_IRSCashFlow.Rows.Count > 0 Then
                        da_ZeroRate.Update(DT_IRSCashFlow)
                    End If

                    ' Totals are refreshed from the recalculated master; only II trades also take
                    ' gain and proceed from CalcValue.
                    With Dt_TrnAll(0)
                        .CostFC = DT_Trn(i).CostFC
                        .CostSC = DT_Trn(i).CostSC
                        .CummCost = DT_Mst(0).CostFC
                        .CummFV = DT_Mst(0).UnitFaceValue

                        If sTrnCode = "II" Then
                            .TranGains = dGnL
                            .TranProceed = dTranProceed
                        End If

                        'this to resolve commit rate issue, when control account  update and we the rate same as current
                        'control account upate with latest rate
                        If .SettleID = "" Then
                            .SettFlag = SettlementStatus.Unsettle

                            If .SCNetProceed = 0 Then
                                .SettFlag = -1
                            End If
                        End If
                    End With

                    Call da_Trn.Update(Dt_TrnAll)
                Next

                If v_dtDate = dtBizDt Then
                    If DT_Mst(0).UnitFaceValue = 0 Then
                        Call clsMst.DeleteRecord(v_dtDate, DT_Mst(0).qFundCode, DT_Mst(0).qStockCode, DT_Mst(0).qMasterID)
                    End If
                Else
                    If DT_Mst(0).UnitFaceValue = 0 Then
                        Call clsMst.DeleteRecord(DT_Mst(0).HistoryDate, DT_Mst(0).qFundCode, DT_Mst(0).qStockCode, DT_Mst(0).qMasterID)
                    End If
                End If
            End If

            ' On the business date a surviving holding is re-read and copied into a history row
            ' dated the business date, with the master flag cleared.
            If dtBizDt = v_dtDate AndAlso DT_Mst(0).UnitFaceValue <> 0 Then
                Dim DT_MstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                Call GetMst(v_dtDate)
                If DT_Mst.Rows.Count = 1 And DT_Mst(0).UnitFaceValue <> 0 Then
                    Dim DR_Hst As DsProGenBo.BoDORDAVIOPositionMstHstRow = DT_MstHst.NewBoDORDAVIOPositionMstHstRow
                    DR_Hst.ItemArray = DT_Mst(0).ItemArray
                    DR_Hst.qMasterFlag = 0
                    DR_Hst.HistoryDate = dtBizDt
                    DT_MstHst.Rows.Add(DR_Hst)
                    Call clsMst.UpdateHistoryMaster(DT_MstHst)
                End If
            End If

            Scope.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Rolls the position from v_dtDate with the generic roller for product DEV. Unless skipped, it
    ''' then runs DEVRevaluation twice, with first argument 0 and then 1. The business date here
    ''' comes from GetBoBizDate(0, 0) in a local variable, not from the fund-specific cycle stored
    ''' in the field.
    ''' </summary>
    Public Sub RollDerivative(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByRef r_sWarningMsg As String, Optional ByVal ov_bSkipVal As Boolean = False)
        Dim dtBizDt As Date = FendarenUtility.GetBoBizDate(0, 0)

        Dim clsRoll As New ClassGenRoll

        clsRoll.Roll(v_dtDate, "DEV", v_sFundCode, v_sStockCode, v_sMasterID)

        If Not ov_bSkipVal Then
            Dim clsDEVVal As New ClassDevValuation
            clsDEVVal.DEVRevaluation(0, 2, v_dtDate, dtBizDt, r_sWarningMsg, v_sFundCode, v_sStockCode)
            clsDEVVal.DEVRevaluation(1, 2, v_dtDate, dtBizDt, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If

    End Sub


    ''' <summary>
    ''' Lists the distinct fund, stock and master ID combinations for DEV in the current company at
    ''' the date; filters that are left out are passed on as Nothing.
    ''' </summary>
    Public Function GetDistinctFundStockMstID(ByVal v_dtDate As Date, Optional ByVal ov_sFundCode As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing, Optional ov_sMasterID As String = Nothing) As DsProDevBo.sp_GetMstTrnDistinctByFundStockMasterIDDataTable
        Dim da As New DsProDevBoTableAdapters.sp_GetMstTrnDistinctByFundStockMasterIDTableAdapter
        da.Connection = FendarenCommon.GetConnection

        Return da.GetDistinctMstTrn_qFundCodeqStockCodeqMasterID(v_dtDate, ov_sFundCode, ov_sStockCode, ov_sMasterID, "DEV", g_CompanyID)

    End Function

    ''' <summary>
    ''' For DRS securities only, loads the stored swap schedule for the master, or generates one
    ''' when none exists. An IO trade deletes the stored schedule first, so it is always
    ''' regenerated. Generation adds row 0, which is active and tagged with this event, then years
    ''' times frequency periodic rows. The zero-rate curve is rebuilt first because valuation here
    ''' and in CalcValue reads it.
    ''' </summary>
    Private Sub GetCashFlow(ByVal v_sMasterID As String)
        If DT_DevDetail(0)("qDerType").ToString = "DRS" Then
            Dim da As New DsProDevBoTableAdapters.BoAAAIRSCashFlowTrnTableAdapter
            ' Coupon anchor: the maturity's month and day in the accounting year, with the day
            ' clamped to that month's length, so a maturity on the 31st anchors on the 30th in a
            ' 30-day month.
            Dim dtLCDFix As Date = New Date(dtAccDate.Year, dtMaturityDate.Month, Math.Min(dtMaturityDate.Day, Date.DaysInMonth(dtAccDate.Year, dtMaturityDate.Month)))
            Dim clsValn As New ClassValuation
            Dim iNoOfDay As Integer
            iNoOfDay = clsValn.GetDayCount(DR_Trn("MaturityDate"), DT_DevDetail(0).Basis)

            Dim DR As DsProDevBo.BoAAAIRSCashFlowTrnRow
            Dim DR_New As DsProDevBo.BoAAAIRSCashFlowTrnRow
            Dim iFreq As Integer = DT_DevDetail(0).iFrecuency
            Dim iNoOfCashFlow As Integer = 0
            Dim dDiscFactor As Double = 1

            da.Connection = FendarenCommon.GetConnection

            DR = DT_IRSCashFlow.NewBoAAAIRSCashFlowTrnRow
            DR.qMasterID = v_sMasterID
            DR.qEventTrxID = ""
            DR.CashFlowNo = 0
            DR.qFundCode = sFundCode
            DR.qStockCode = sStockCode
            DR.qEventTrxID = ""
            DR.dtLCD = dtAccDate
            DR.dtNCD = dtAccDate
            DR.mnCashFlow = 0
            DR.ImpCashFlow = 0
            DR.ValnCashFlow = 0
            DR.UnitFaceValue = DR_Trn("UnitFaceValue")
            DR.fFixRate = CDec(DR_Trn("fTranRefPrice"))
            DR.fFloatRate = CDec(DR_Trn("TranPrice"))
            DR.iActiveFlag = 0
            DR.dtGenerateOn = G_dtSysNow()
            DR.dtLastModified = G_dtSysNow()
            DR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            Dim sFloatIndex As String = DT_DevDetail(0).vaFloatIndex

            GetZeroRateTable(dtPurchaseDate, sFloatIndex)

            If sTrnCode = "IO" Then
                da.DeleteByMasterID(v_sMasterID)
            End If

            DT_IRSCashFlow = da.GetDataByMasterID(v_sMasterID)
            If DT_IRSCashFlow.Rows.Count = 0 Then

                DR_New = DT_IRSCashFlow.NewBoAAAIRSCashFlowTrnRow
                DR_New.ItemArray = DR.ItemArray
                DR_New.ImpCashFlow = DR_New.UnitFaceValue
                DR_New.fFloatRate = 0
                DR_New.iActiveFlag = 1
                DR_New.qEventTrxID = sTrnID
                DT_IRSCashFlow.Rows.Add(DR_New)

                dtLCD = dtLCDFix

                ' DateDiff by year counts calendar-year boundaries crossed; a two-year span at
                ' frequency 2 gives 4 periods.
                iNoOfCashFlow = DateDiff(DateInterval.Year, dtPurchaseDate, dtMaturityDate) * iFreq

                For i As Integer = 0 To iNoOfCashFlow - 1
                    dtNCD = GetLCDNCD(dtLCDFix, "NCD", dtLCD)

                    DR_New = DT_IRSCashFlow.NewBoAAAIRSCashFlowTrnRow

                    With DR_New
                        .ItemArray = DR.ItemArray
                        .CashFlowNo = DT_IRSCashFlow.Rows.Count
                        .dtLCD = dtLCD
                        .dtNCD = dtNCD
                        .fFloatRate = 0
                        ' Fixed rate on the face value with a negative sign: 1,000,000 at 4 gives
                        ' -40,000, which becomes -20,000 per period at basis 1 with frequency 2.
                        ' Other bases scale it by period days over the year day count, and the
                        ' result is rounded to 2 decimals.
                        .mnCashFlow = -(.fFixRate / 100 * .UnitFaceValue)

                        If DT_DevDetail(0).Basis = 1 Then
                            .mnCashFlow /= iFreq
                        Else
                            .mnCashFlow *= CDec(DateDiff(DateInterval.Day, dtLCD, dtNCD) / iNoOfDay)
                        End If

                        .mnCashFlow = Math.Round(.mnCashFlow, 2)

                        ' Only the final period carries the face value in ImpCashFlow, with the
                        ' sign opposite to row 0.
                        If i = iNoOfCashFlow - 1 Then
                            .ImpCashFlow = -.UnitFaceValue
                        End If

                        If .UnitFaceValue < 0 Then
                            dDiscFactor = GetDiscountFactor(dtPurchaseDate, dtLCDFix, .dtNCD, iFreq, "BID")
                        Else
                            dDiscFactor = GetDiscountFactor(dtPurchaseDate, dtLCDFix, .dtNCD, iFreq, "OFFER")
                        End If

                        .ValnCashFlow = (.mnCashFlow + .ImpCashFlow) * dDiscFactor
                    End With

                    ' Each period starts where the previous one ended, keeping the schedule
                    ' contiguous.
                    dtLCD = dtNCD
                    DT_IRSCashFlow.Rows.Add(DR_New)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Walks the schedule from v_dtPurchaseDate in steps of 12 / frequency months, each moved by
    ''' WorkDay for the security's country; frequency 4 gives 3, 6, 9 months. For LCD it returns the
    ''' first date not before v_dtDate, and for NCD the first date strictly after it. Non-DRS
    ''' securities get g_dtDefaultDate.
    ''' </summary>
    Private Function GetLCDNCD(ByVal v_dtPurchaseDate As Date, ByVal v_sType As String, ByVal v_dtDate As Date) As Date
        Dim dNewDate As Date
        Dim iNoOfCoupon As Integer = DT_DevDetail(0).iFrecuency
        Dim iCntr As Integer = 0

        If DT_DevDetail(0).qDerType <> "DRS" Then
            Return g_dtDefaultDate
        End If

        Select Case UCase(v_sType)
            Case "LCD"
                ' dNewDate starts at the Date default, so the loop runs at least once for any
                ' later target.
                While dNewDate < v_dtDate
                    dNewDate = WorkDay(DateAdd(DateInterval.Month, (12 / iNoOfCoupon) * (iCntr + 1), v_dtPurchaseDate), 0, DT_DevDetail(0)("qCountryID").ToString)
                    iCntr = iCntr + 1
                End While
            Case "NCD"
                While dNewDate <= v_dtDate
                    dNewDate = WorkDay(DateAdd(DateInterval.Month, (12 / iNoOfCoupon) * (iCntr + 1), v_dtPurchaseDate), 0, DT_DevDetail(0)("qCountryID").ToString)
                    iCntr = iCntr + 1
                End While
        End Select

        Return dNewDate

    End Function

    ''' <summary>
    ''' Looks up the rate for the days from purchase date to NCD by linear interpolation, then
    ''' discounts over the days from valuation date to NCD. Tenors of 30 and 90 days with bids 3.0
    ''' and 3.6 give a slope of 0.01, so 60 days yields 3.3. At basis 1, frequency 2 and 365 days
    ''' this gives (1 + 0.033 / 2) ^ -2, about 0.968; other bases use 1 / (1 + 0.033 * days / 365).
    ''' Without a bracketing tenor, 1 is returned.
    ''' </summary>
    Private Function GetDiscountFactor(ByVal v_dtPurchaseDate As Date, ByVal v_dtValDate As Date, ByVal v_dtNCD As Date, ByVal v_iFreq As Integer, ByVal v_sBidOffer As String) As Double
        Dim dDiscFactor As Double = 1
        Dim iNoOfDay As Integer = DateDiff(DateInterval.Day, v_dtPurchaseDate, v_dtNCD)
        Dim iNewNoOfDay As Integer = DateDiff(DateInterval.Day, v_dtValDate, v_dtNCD)

        Dim iDiffDay As Integer
        Dim iTenor0, iTenor As Integer
        Dim iCnt As Integer

        For iCnt = 0 To DTZRate.Rows.Count - 1
            iTenor = DTZRate(iCnt).Item("Tenor")
            ' The last tenor pairs with itself, so beyond it only an exact day match is found.
            If iCnt = DTZRate.Rows.Count - 1 Then
                iTenor0 = iTenor
            Else
                iTenor0 = DTZRate(iCnt + 1).Item("Tenor")
            End If

            If iNoOfDay >= iTenor And iNoOfDay <= iTenor0 Then
                iDiffDay = iNoOfDay - iTenor
                If v_sBidOffer.ToUpper = "BID" Then
                    dDiscFactor = CDbl(DTZRate(iCnt).Item("Bid")) + (iDiffDay * CDbl(DTZRate(iCnt).Item("BidDelta")))
                    If DT_DevDetail(0).Basis = 1 Then
                        dDiscFactor = (1 + (dDiscFactor * 0.01 / v_iFreq)) ^ (-(v_iFreq * iNewNoOfDay) / 365)
                    Else
                        dDiscFactor = (1 + (dDiscFactor * 0.01 * iNewNoOfDay / 365)) ^ -1
                    End If
                    Exit For
                ElseIf v_sBidOffer.ToUpper = "OFFER" Then
                    dDiscFactor = CDbl(DTZRate(iCnt).Item("Offer")) + (iDiffDay * CDbl(DTZRate(iCnt).Item("OfferDelta")))
                    If DT_DevDetail(0).Basis = 1 Then
                        dDiscFactor = (1 + (dDiscFactor * 0.01 / v_iFreq)) ^ (-(v_iFreq * iNewNoOfDay) / 365)
                    Else
                        dDiscFactor = (1 + (dDiscFactor * 0.01 * iNewNoOfDay / 365)) ^ -1
                    End If
                    Exit For
                End If
            End If
        Next

        Return dDiscFactor

    End Function

    ''' <summary>
    ''' Rebuilds DTZRate from the float index rates as at the purchase date. Tenor labels carry the
    ''' unit D, M or Y either before or after the number; each is turned into days from the purchase
    ''' date, and each row stores the per-day bid and offer change to the next tenor.
    ''' </summary>
    Private Sub GetZeroRateTable(ByVal v_dtPurchaseDate As Date, ByVal v_sFloatIndex As String)
        Dim iNoOfDay As Integer
        Dim sTemp As String
        Dim da As New Global.RiskkSvc.dsSDFRateRefTableAdapters.paaDORDAVIOFloatIndexRateSDFSelectTableAdapter
        Dim DT As New dsSDFRateRef.paaDORDAVIOFloatIndexRateSDFSelectDataTable
        Dim dtNewDate As Date

        da.Connection = FendarenCommon.GetConnection
        DT = da.GetData(v_dtPurchaseDate, v_sFloatIndex)
        iNoOfDay = DT.Rows.Count

        Dim ArrTenor(iNoOfDay) As Integer
        Dim iTenorUOM As Integer

        With DTZRate
            .TableName = "ZeroRateTable"

            ' Columns are created once per instance; later calls only clear and refill the rows.
            If .Columns.Count = 0 Then

                Dim col1 As New DataColumn("Tenor", GetType(Integer))
                .Columns.Add(col1)

                Dim col2 As New DataColumn("Bid", GetType(Double))
                .Columns.Add(col2)

                Dim col3 As New DataColumn("Offer", GetType(Double))
                .Columns.Add(col3)

                Dim col4 As New DataColumn("BidDelta", GetType(Double))
                .Columns.Add(col4)

                Dim col5 As New DataColumn("OfferDelta", GetType(Double))
                .Columns.Add(col5)

            End If

            For iCnt As Integer = 0 To iNoOfDay - 1
                sTemp = Left(DT(iCnt).t, 1).ToUpper
                If sTemp = "D" Or sTemp = "M" Or sTemp = "Y" Then

                Else
                    sTemp = Right(DT(iCnt).t, 1).ToUpper
                End If

                If Left(DT(iCnt).t, 1).ToUpper = sTemp Then
                    iTenorUOM = DT(iCnt).t.Substring(1)
                Else
                    iTenorUOM = DT(iCnt).t.Substring(0, DT(iCnt).t.Length - 1)
                End If

                Select Case sTemp
                    Case "D"
                        ' Day tenors count one day fewer than the label, so 7D becomes 6 days,
                        ' while M and Y are calendar additions.
                        dtNewDate = DateAdd(DateInterval.Day, iTenorUOM - 1, v_dtPurchaseDate)
                    Case "M"
                        dtNewDate = DateAdd(DateInterval.Month, iTenorUOM, v_dtPurchaseDate)
                    Case "Y"
                        dtNewDate = DateAdd(DateInterval.Year, iTenorUOM, v_dtPurchaseDate)
                End Select

                ArrTenor(iCnt) = DateDiff(DateInterval.Day, v_dtPurchaseDate, dtNewDate)
            Next

            .Rows.Clear()

            For iCnt As Integer = 0 To iNoOfDay - 1
                Dim DR As DataRow = .NewRow
                DR("Tenor") = ArrTenor(iCnt)
                DR("Bid") = DT(iCnt).Bid
                DR("Offer") = DT(iCnt).Offer
                If iCnt = iNoOfDay - 1 Then
                    DR("BidDelta") = 0
                    DR("OfferDelta") = 0
                Else
                    ' Slope per day between neighbouring tenors; bids of 3.0 and 3.6 at 30 and 90
                    ' days give 0.6 / 60 = 0.01. The last row has zero slope.
                    DR("BidDelta") = (DT(iCnt + 1).Bid - DT(iCnt).Bid) / (ArrTenor(iCnt + 1) - ArrTenor(iCnt))
                    DR("OfferDelta") = (DT(iCnt + 1).Offer - DT(iCnt).Offer) / (ArrTenor(iCnt + 1) - ArrTenor(iCnt))
                End If
                .Rows.Add(DR)
            Next

        End With


    End Sub

    ''' <summary>
    ''' Inserts one master extension row that links the master and event IDs assigned by CreateTrn
    ''' to the upload row's CallPut, DerType, UnderlyingAsset, cap, floor and barrier values, so it
    ''' must run after CreateTrn.
    ''' </summary>
    Private Sub CreateMstExt(ByVal v_DR As DataRow)
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter
        Dim DT As New DsProGenBo.BoDORDAVIOMasterExtDataTable
        da.Connection = FendarenCommon.GetConnection

        Dim DR As DsProGenBo.BoDORDAVIOMasterExtRow = DT.NewBoDORDAVIOMasterExtRow
        DR = clsMst.InitMasterExtDR(DT)
        DR.qMasterID = sMasterID
        DR.qEventTrxID = sTrnID

        DR.CallPut = v_DR("CallPut").ToString
        DR.DerType = v_DR("DerType").ToString
        DR.UnderlyingAsset = v_DR("UnderlyingAsset").ToString
        DR.CapValue = v_DR("CapValue").ToString
        DR.FloorValue = v_DR("FloorValue").ToString
        DR.DigitalBarrierInOut = v_DR("DigitalBarrierInOut").ToString
        DT.Rows.Add(DR)

        da.Update(DT)

    End Sub

End Class
End Namespace
