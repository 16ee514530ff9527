' Posts and reverses "GEN" product events, which open ("GO") or close ("GC") a position, and fills
' per-fund limit, exchange-rate and NAV figures for a dealing grid. GENEvent walks one table row
' per fund, reversing any earlier event on that row and then calling ExecuteGENModule.
' ExecuteGENModule builds one transaction row in a fixed order: GENAssignTrnValue copies the
' inputs, CalcGENTran derives cost, proceeds and FX figures, and UpdateGENTransaction adds the row
' before it is committed and RollGEN rolls the position forward. Reversal loads the stored row by
' event ID, reverses it and rolls the same position. Writes run inside TransactionScope blocks, so
' inner scopes join any outer one and fail or succeed with it.
Imports System.Data
Imports System.ServiceModel.Description
Imports System.Transactions
Imports ValmeLor.ValmeLor
Imports System.Data.SqlClient

Namespace RiskkSvc
Public Class ClassGenProduct
    ''' <summary>
    ''' Used only by GetGENMst to read the current or historical holding of a master position.
    ''' </summary>
    Dim ClsMaster As New ClassMaster
    ''' <summary>
    ''' Shared by every method of the instance: it supplies the blank transaction row, commits the
    ''' transaction table and sets currency-control fields.
    ''' </summary>
    Dim ClsTrn As New ClassTransaction

    ''' <summary>
    ''' Each row of v_DT is one fund's share of the trade and must carry qFundCode, qEventTrxID,
    ''' qMasterID, UnitFaceValue, GrossProceed, NetProceed, Expenses and ExchangeRate; trade terms
    ''' and dates are shared by all rows.
    ''' </summary>
    Public Sub GENEvent(v_DT As Data.DataTable, v_sParcelID As String, v_sTrnCode As String, v_sStockCode As String, v_sDerType As String,
                                v_dtTradeDate As Date, v_dtAccDate As Date, v_dtSettleDate As Date, v_dtMaturityDate As Date, v_dtPurchaseDate As Date,
                                v_sRiskCPCode As String, v_sTradeCPCode As String, v_sSettCur As String, v_sAssetAccType As String, v_sParcelAve As String, v_sValMethod As String, v_sInvType As String,
                                v_dPrice As Double, v_dYield As Double, v_iBasis As Integer, v_dIntRate As Double, v_iFreq As Integer,
                                v_dtLCD As Date, v_dtNCD As Date, v_dt1stPmtDate As Date, v_iPmtMethod As Integer, v_sRemarks As String, ByRef r_sMessage As String)
        Dim sCloseMstID As String = ""
        ' The default TransactionScope constructor uses Required, so scopes opened by
        ' ExecuteGENModule and ReverseGENEvent join this one. Nothing is kept unless every row
        ' gets through to Complete; an exception skips Complete and disposal rolls everything
        ' back.
        Dim tsGEN As New TransactionScope()
        Dim dtLastBizDate As Object
        Dim sMasterID As Object
        Using tsGEN


            For h1 As Integer = 0 To v_DT.Rows.Count - 1
                Dim sFundCode As String = v_DT(h1).Item("qFundCode")

                Dim dtBizDate As Date = GetBoBizDate(dtLastBizDate, 0)

                ' A non-empty event ID means the row already has a posted event. That event is
                ' reversed on the accounting date first, so re-submitting the row replaces the
                ' event rather than adding a second one.
                If v_DT(h1)("qEventTrxID") <> "" Then
                    ReverseGENEvent(v_DT(h1)("qEventTrxID"), v_dtAccDate, v_dtAccDate)
                End If
                ExecuteGENModule(sCloseMstID, v_DT(h1)("qMasterID"), sFundCode, v_sParcelID, v_sTrnCode, v_sStockCode, v_sDerType, v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtMaturityDate, v_dtPurchaseDate,
                              v_sRiskCPCode, v_sTradeCPCode, v_sSettCur, v_sAssetAccType, v_sParcelAve, v_sValMethod, v_sInvType, v_dPrice, v_dYield, v_DT(h1)("UnitFaceValue"), v_DT(h1)("GrossProceed"), v_DT(h1)("NetProceed"), v_DT(h1)("Expenses"), v_iBasis, v_dIntRate, v_iFreq,
                                v_dtLCD, v_dtNCD, v_dt1stPmtDate, v_iPmtMethod, v_sRemarks, v_DT(h1)("ExchangeRate"), r_sMessage)
                RollGEN(sMasterID, sFundCode, v_sStockCode, v_dtAccDate, "", True)
            Next
            tsGEN.Complete()

        End Using


        ' Trims whatever the called methods left in the by-reference message before it goes back
        ' to the caller.
        r_sMessage = Trim(r_sMessage)

    End Sub

    ''' <summary>
    ''' Only the codes "GO" and "GC" do anything; any other code returns without writing. Both
    ''' branches run the same steps: assign, calculate, then add, commit and roll inside one scope.
    ''' </summary>
    Public Sub ExecuteGENModule(v_sTrnID As String, v_sCloseMasterID As String, v_sFundCode As String, v_sParcelID As String, v_sTrnCode As String, v_sStockCode As String, v_sDerType As String,
                                v_dtTradeDate As Date, v_dtAccDate As Date, v_dtSettleDate As Date, v_dtMaturityDate As Date, v_dtPurchaseDate As Date,
                                v_sRiskCPCode As String, v_sTradeCPCode As String, v_sSettCur As String, v_sAssetAccType As String, v_sParcelAve As String, v_sValMethod As String, v_sInvType As String,
                                v_dPrice As Double, v_dYield As Double, v_dUnit As Decimal, v_dGrossProceed As Decimal, v_dNetProceed As Decimal, v_dExpenses As Decimal, v_iBasis As Integer, v_dIntRate As Double, v_iFreq As Integer,
                                v_dtLCD As Date, v_dtNCD As Date, v_dt1stPmtDate As Date, v_iPmtMethod As Integer, v_sRemarks As String, v_dExchgRate As Double, ByRef r_sMessage As String)
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim TACheck As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter
        TACheck.Connection = GetConnection()
        Dim DTCheck As New DsProGenBo.BoDORDAVIOMasterExtDataTable
        Dim tsGEN As TransactionScope

        Dim dtBizDate As Date = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)
        ' Every later step fills this one row, which belongs to DTTran, so committing DTTran
        ' writes it.
        DRTran = ClsTrn.InitTranDR(DTTran)

        If v_sTrnCode = "GO" Then
            GENAssignTrnValue(DRTran, v_sTrnID, v_sCloseMasterID, v_sFundCode, v_sParcelID, v_sTrnCode, v_sStockCode, v_sDerType,
                     v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtMaturityDate, v_dtPurchaseDate,
                     v_sRiskCPCode, v_sTradeCPCode, v_sSettCur, v_sAssetAccType, v_sParcelAve, v_sValMethod, v_sInvType,
                     v_dPrice, v_dYield, v_dUnit, v_dGrossProceed, v_dNetProceed, v_dExpenses, v_iBasis, v_dIntRate, v_iFreq,
                       v_dtLCD, v_dtNCD, v_dt1stPmtDate, v_iPmtMethod, v_sRemarks, v_dExchgRate, r_sMessage)
            ' Must follow GENAssignTrnValue, because the calculation reads the trade code,
            ' proceeds, fee, exchange rate and master ID set there.
            CalcGENTran(DRTran)
            tsGEN = New TransactionScope()
            Using tsGEN
                UpdateGENTransaction(DTTran, DRTran)
                ClsTrn.CommitTran(DTTran)
                ' Rolls the position from the accounting date, so holdings from that date onward
                ' include the new transaction. A failure here undoes the commit, since it runs in
                ' the same scope.
                RollGEN(DRTran.qMasterID, DRTran.qFundCode, DRTran.qStockCode, DRTran.AccDate, "", True)
                tsGEN.Complete()
            End Using

        ElseIf v_sTrnCode = "GC" Then
            ' Closes against the existing master passed in v_sCloseMasterID; CalcGENTran then
            ' reads that master's holding to price the cost.
            GENAssignTrnValue(DRTran, v_sTrnID, v_sCloseMasterID, v_sFundCode, v_sParcelID, v_sTrnCode, v_sStockCode, v_sDerType,
                    v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtMaturityDate, v_dtPurchaseDate,
                    v_sRiskCPCode, v_sTradeCPCode, v_sSettCur, v_sAssetAccType, v_sParcelAve, v_sValMethod, v_sInvType,
                    v_dPrice, v_dYield, v_dUnit, v_dGrossProceed, v_dNetProceed, v_dExpenses, v_iBasis, v_dIntRate, v_iFreq,
                    v_dtLCD, v_dtNCD, v_dt1stPmtDate, v_iPmtMethod, v_sRemarks, v_dExchgRate, r_sMessage)
            CalcGENTran(DRTran)
            tsGEN = New TransactionScope()
            Using tsGEN
                UpdateGENTransaction(DTTran, DRTran)
                ClsTrn.CommitTran(DTTran)
                RollGEN(DRTran.qMasterID, DRTran.qFundCode, DRTran.qStockCode, DRTran.AccDate, "", True)
                tsGEN.Complete()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' v_sTrnID is by reference. When it is empty, a new number is drawn from RiskkRunNo under the
    ''' "GEN" key and written back, and it becomes the event ID.
    ''' </summary>
    Public Sub GENAssignTrnValue(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef v_sTrnID As String, v_sCloseMstID As String, v_sFundCode As String, v_sParcelID As String, v_sTrnCode As String, v_sStockCode As String, v_sDerType As String,
                                v_dtTradeDate As Date, v_dtAccDate As Date, v_dtSettleDate As Date, v_dtMaturityDate As Date, v_dtPurchaseDate As Date,
                                v_sRiskCPCode As String, v_sTradeCPCode As String, v_sSettCur As String, v_sAssetAccType As String, v_sParcelAve As String, v_sValMethod As String, v_sInvType As String,
                                v_dPrice As Double, v_dYield As Double, v_dUnit As Decimal, v_dGrossProceed As Decimal, v_dNetProceed As Decimal, v_dExpenses As Decimal, v_iBasis As Integer, v_dIntRate As Double, v_iFreq As Integer,
                                v_dtLCD As Date, v_dtNCD As Date, v_dt1stPmtDate As Date, v_iPmtMethod As Integer, v_sRemarks As String, v_dExchgRate As Double, ByRef r_sMessage As String)
        If v_sTrnID = "" Then
            v_sTrnID = RiskkRunNo(g_CompanyID, "GEN")
        End If
        r_DRTran.qEventTrxID = v_sTrnID
        r_DRTran.qTrnCode = v_sTrnCode
        r_DRTran.qFundCode = v_sFundCode
        r_DRTran.TradeDate = v_dtTradeDate
        ' Value date is taken from the trade date, not the settlement date.
        r_DRTran.ValueDate = v_dtTradeDate
        r_DRTran.PayDate = v_dtSettleDate
        r_DRTran.MaturityDate = v_dtMaturityDate
        r_DRTran.AccDate = v_dtAccDate
        ' The net proceed is stored three times: as the settled value and as both
        ' settlement-currency net proceed fields.
        r_DRTran.WSSettledValue = v_dNetProceed
        r_DRTran.PaymentEntity = GetPaymetEntity(v_sFundCode, v_sSettCur)
        r_DRTran.qStockCode = v_sStockCode
        r_DRTran.qCPCode = v_sTradeCPCode
        r_DRTran.SettCurrency = v_sSettCur
        r_DRTran.Remarks = v_sRemarks
        r_DRTran.qAssetAccType = v_sAssetAccType
        r_DRTran.UnitFaceValue = v_dUnit
        r_DRTran.SCTranNetProceed = v_dNetProceed
        r_DRTran.SCNetProceed = v_dNetProceed
        r_DRTran.SCGrossProceed = v_dGrossProceed
        r_DRTran.OtherFee = v_dExpenses
        r_DRTran.TranPrice = v_dPrice
        r_DRTran.TranYTM = v_dYield
        r_DRTran.ExchgRateSF = v_dExchgRate

        ' Sets the master ID. For "Parcel" the event ID is used, so each purchase becomes its own
        ' position. Otherwise fund and stock are joined with "*", so fund "F1" with stock "S1"
        ' gives "F1*S1" and every averaged purchase shares one master.
        If r_DRTran.qTrnCode = "GO" Then
            'for GO, create Master
            If v_sParcelAve = "Parcel" Then
                r_DRTran.qMasterID = r_DRTran.qEventTrxID
            Else
                r_DRTran.qMasterID = r_DRTran.qFundCode & "*" & r_DRTran.qStockCode
            End If
            r_DRTran.MasterBuyID = r_DRTran.qMasterID
            r_DRTran.qInvType = v_sInvType
            ' Any value other than "Parcel", including empty, stores "Ave".
            r_DRTran.ParcelAveFlag = IIf(v_sParcelAve = "Parcel", "Parcel", "Ave")
        ElseIf r_DRTran.qTrnCode = "GC" Then
            'for GC, take the master passed in
            r_DRTran.qMasterID = v_sCloseMstID
            r_DRTran.MasterBuyID = r_DRTran.qMasterID
            r_DRTran.qInvType = GetTranInvType(r_DRTran.qFundCode, r_DRTran.qStockCode, "GEN", r_DRTran.AccDate, r_DRTran.qMasterID, False)
            ' The flag is inferred from the master ID format: an ID equal to fund*stock means
            ' "Ave", anything else "Parcel". This mirrors the rule GO uses to build the ID.
            r_DRTran.ParcelAveFlag = IIf(r_DRTran.qMasterID = r_DRTran.qFundCode & "*" & r_DRTran.qStockCode, "Ave", "Parcel")
        End If

        r_DRTran.ValMethod = v_sValMethod
        r_DRTran.ParcelID = v_sParcelID
        r_DRTran.PurchaseDate = v_dtPurchaseDate
        r_DRTran.CapProcDate = v_dt1stPmtDate
        ' Process date equals the capital process date, which is the first payment date.
        r_DRTran.ProcessDate = r_DRTran.CapProcDate
        r_DRTran.LCD = v_dtLCD
        r_DRTran.NCD = v_dtNCD
        r_DRTran.DealerKeyInDate = G_dtSysNow()
        ' Reads the caller's identity from the WCF security context.
        ' ServiceSecurityContext.Current is Nothing outside a secured service call, so this line
        ' then throws a NullReferenceException.
        r_DRTran.DealerKeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

    End Sub

    ''' <summary>
    ''' Stamps fixed defaults on the row: unsettled, normal (not reversed), no cross trade, no
    ''' custodian fee, and a fixed far-future reversal date. It then hands the row to AddTran.
    ''' </summary>
    Public Sub UpdateGENTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        Dim ClsTransaction As New ClassTransaction
        With r_DRTran
            .qProductType = "GEN"
            ' Several ID fields get a single space rather than an empty string, while
            ' CustodianCode gets an empty string.
            .SettleID = " "
            .SettleGroup = " "
            .qVoucherID = " "
            .qTranMethod = 0
            .qCDSAcc = "N/A"
            .RevDate = "1-1-3000"
            .MarriedDeal = "NO"
            .CustodianFeeCC = 0
            .CustodianFeeFC = 0
            .CustodianCode = ""
            .SettFlag = SettlementStatus.Unsettle
            .ReversalFlag = ReversalStatus.Normal
            .qEvtDeclareID = " "
            .CrossTrade = CrossTrade.No
        End With

        ClsTransaction.AddTran(r_DTTran, r_DRTran, True, "", "")
    End Sub

    ''' <summary>
    ''' With g_dtDefaultDate the date is passed through unchanged. Any other date is first adjusted
    ''' by GetWeekDay before the history-versus-current choice.
    ''' </summary>
    Private Sub GetGENMst(v_sFundCode As String, v_sStockCode As String, v_sMasterID As String, ByRef r_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, v_dtHistoryDate As Date)
        'check history or current position
        If v_dtHistoryDate <> g_dtDefaultDate Then
            v_dtHistoryDate = GetWeekDay(v_dtHistoryDate, 0)
        End If

        Dim dtHoldingDate As Date = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)
        ' Dates earlier than the fund/stock's business date read the history table; that date or
        ' later reads the live holding.
        If v_dtHistoryDate < dtHoldingDate Then
            r_DTMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
        Else
            r_DTMst = ClsMaster.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
        End If
    End Sub

    ''' <summary>
    ''' Delegates the roll to ClassGenRoll for product "GEN" from v_dtDate. It returns True whenever
    ''' Roll returns, so failures reach the caller only as exceptions.
    ''' </summary>
    Public Function RollGEN(v_sMasterID As String, v_sFundCode As String, v_sStockCode As String, v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ov_bSkipVal As Boolean = False) As Boolean
        Dim dtLastValDate As Date = GetBoBizDate(0, 0)

        Dim ct As New ClassGenRoll
        ct.Roll(v_dtDate, "GEN", v_sFundCode, v_sStockCode, v_sMasterID)
        Return True
    End Function

    Private Sub CalcGENTran(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        'get data
        Dim sFundCcy As String = GetFundCurrency(r_DRTran.qFundCode)
        Dim sStockCcy As String = GetStockCurrency(r_DRTran.qStockCode)

        ' A zero rate means the caller supplied none, so it is looked up on the accounting date
        ' for the fund and stock currencies. Text in sBuyFx is treated as an error and thrown,
        ' which abandons any enclosing scope.
        If r_DRTran.ExchgRateSF = 0 Then
            Dim sSellFx As String = ""
            Dim sBuyFx As String = ""
            r_DRTran.ExchgRateSF = GetExchgRate(r_DRTran.AccDate, sFundCcy, sStockCcy, 1, "T", 3, _
                                                          sSellFx, sBuyFx, GetFundFxSource(r_DRTran.qFundCode))

            If Trim(sBuyFx) <> "" Then
                Throw New Exception(sBuyFx)
            End If
        End If

        ' VB treats Nothing and "" as equal for strings, so an empty settlement currency also
        ' skips the control amount.
        If r_DRTran.SettCurrency <> Nothing Then
            r_DRTran.TranSCControl = r_DRTran.SCNetProceed * -1
        End If


        'For FX Difference = (Market Value * 2 order rate) – (Market Value * current order rate),
        'where Market Value = Last price*no of units.

        'GO
        'C book FC book
        'Buy Securities At Cost (Amortise - bond) Cost A/C (Amortise - bond)
        'Cash A/C (What the fund is paying for this deposit)   Gross Proceed / Order FX rate  CASH *ORDER FX
        'Other Fee / Order FX rate Other Expenses
        'Amortise - Other Fee Other Expenses

        'GC
        'Unit Proceed & Consideration (at the current market rate)   (Last Unit Price * Unit / Order FX rate)    (Last Post Unit Price * Unit)
        'Gain/ Loss From Disposal    (Last Unit Price * FX Rate) - Cost (Last Unit Price * Unit * FX Rate) - Buy Securities at Cost
        'Other Fee At Cost / Order FX rate Amortise - Other Fee Other Expenses

        If r_DRTran.qTrnCode = "GO" Then
            ' Example: gross 1000, rate 4, net 1010, fee 10. This gives CostSC -1000, CostFC 250,
            ' TranProceed 252.5 and TranExpenses 2.5, and the buy capital equals CostFC. GO books
            ' no gain, amortisation or FX result.
            r_DRTran.CostSC = -1 * r_DRTran.SCGrossProceed
            r_DRTran.CostFC = -1 * (r_DRTran.CostSC / r_DRTran.ExchgRateSF)
            r_DRTran.TranProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
            r_DRTran.TranExpenses = r_DRTran.OtherFee / r_DRTran.ExchgRateSF
            r_DRTran.TranBuyCapital = r_DRTran.CostFC
            r_DRTran.TranAmortAccre = 0
            r_DRTran.TranPreAcq = 0
            r_DRTran.TranGains = 0
            r_DRTran.TranFXGnL = 0

        ElseIf r_DRTran.qTrnCode = "GC" Then
            Dim DTCurMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Dim DRCurMst As DsProGenBo.BoDORDAVIOPositionMstHstRow

            ' Reads the holding of the master being closed. The default date is passed, so
            ' GetGENMst does not adjust it.
            GetGENMst(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qMasterID, DTCurMst, g_dtDefaultDate)

            ' When no holding row is found, none of the cost, proceed or gain fields are set here.
            If DTCurMst.Rows.Count > 0 Then
                DRCurMst = DTCurMst(0)

                If DRCurMst.UnitFaceValue <> 0 Then
                    ' Cost is taken in proportion to the units closed. A holding of 100 units with
                    ' CostSC -1000 and CostFC 250, closing 40, gives -400 and 100. A zero-unit
                    ' holding instead takes the whole cost with its sign flipped.
                    r_DRTran.CostSC = (DRCurMst.CostSC * r_DRTran.UnitFaceValue) / DRCurMst.UnitFaceValue
                    r_DRTran.CostFC = (DRCurMst.CostFC * r_DRTran.UnitFaceValue) / DRCurMst.UnitFaceValue
                Else
                    r_DRTran.CostSC = -1 * DRCurMst.CostSC
                    r_DRTran.CostFC = -1 * DRCurMst.CostFC
                End If

                r_DRTran.TranProceed = r_DRTran.SCNetProceed / r_DRTran.ExchgRateSF
                r_DRTran.TranExpenses = r_DRTran.OtherFee / r_DRTran.ExchgRateSF
                r_DRTran.TranBuyCapital = r_DRTran.CostFC
                r_DRTran.TranAmortAccre = 0
                r_DRTran.TranPreAcq = 0

                'apply FX L/G for GC
                'FX Difference = (Market Value * 2 order rate) – (Market Value * current order rate), where Market Value = Last price*no of units
                r_DRTran.TranFXGnL = -((r_DRTran.CostSC / r_DRTran.ExchgRateSF) + r_DRTran.CostFC)
                ' Gain is the balancing figure: the negated sum of every other leg, so that all
                ' legs of the transaction total zero.
                r_DRTran.TranGains = -(r_DRTran.TranProceed + r_DRTran.TranExpenses + r_DRTran.TranBuyCapital + r_DRTran.TranFXGnL + r_DRTran.SCNetProceed + r_DRTran.TranSCControl)
            End If
        End If


        ' Runs for both codes after the amounts are set, so currency-control fields reflect the
        ' final figures.
        ClsTrn.SetTranCurCtrl(r_DRTran.SettCurrency, sFundCcy, r_DRTran)

    End Sub

    ''' <summary>
    ''' Reverses every row's event using one date for both accounting and reversal, all in one
    ''' scope. A single failure, such as a missing event, rolls back all reversals, so True is
    ''' returned only when every reversal succeeds.
    ''' </summary>
    Public Function ReverseGENEventDT(v_DT As DataTable, v_dtRevDate As Date) As Boolean
        Dim blnReverse As Boolean = False
        Dim tsGEN As New TransactionScope()
        Using tsGEN
            For h = 0 To v_DT.Rows.Count - 1
                ReverseGENEvent(v_DT(h)("qEventTrxID"), v_dtRevDate, v_dtRevDate)
            Next

            tsGEN.Complete()
        End Using

        blnReverse = True
        Return blnReverse
    End Function

    ''' <summary>
    ''' Exactly one stored row must match the event ID; zero or several matches throw the "not
    ''' found" exception.
    ''' </summary>
    Public Function ReverseGENEvent(v_sEventID As String, v_dtRevAccDate As Date, v_dtRevDate As Date) As Boolean
        Dim blnReverse As Boolean = False
        Dim REV As New ClassReverse
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DTChkTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim TA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        TA.Connection = GetConnection()
        TA.Connection = GetConnection()
        DTTran = TA.GetDataByEventID(v_sEventID)
        Dim tsGEN As TransactionScope
        Dim sMasterID As String
        Dim sFundCode As String
        Dim sStockCode As String

        If DTTran.Rows.Count = 1 Then

            tsGEN = New TransactionScope()

            Using tsGEN
                ' The reversal runs before the roll, so the roll from the reversal accounting date
                ' sees it.
                REV.TranReverse(DTTran(0)("qEventTrxID"), v_dtRevAccDate, v_dtRevDate)
                sMasterID = DTTran(0)("qMasterID")
                sFundCode = DTTran(0)("qFundCode")
                sStockCode = DTTran(0)("qStockCode")
                ' Master, fund and stock come from the stored row rather than the caller, so the
                ' roll targets the position the original event touched.
                RollGEN(sMasterID, sFundCode, sStockCode, v_dtRevAccDate, "", True)

                tsGEN.Complete()
            End Using

        Else
            Throw New Exception("Transaction " & v_sEventID & " not found!")
        End If

        blnReverse = True
        Return blnReverse
    End Function

    ''' <summary>
    ''' Fills ExchangeRate, MaxLimit, Threshold, LimitFlag, MaxLimitAdj and NAV on each row.
    ''' Processing stops at the first row with an empty fund code, and any rows after it are left as
    ''' they are.
    ''' </summary>
    Public Sub AssignGENLimit(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtAccDate As Date, v_sAction As String)
        Dim DR As DataRow
        Dim blnLimitFlag As Boolean
        Dim dLimit As Double
        Dim sFundCcy As String
        Dim sStockCcy As String = GetStockCurrency(v_sStockCode)

        Dim TANav As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        Dim DTNav As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        TANav.Connection = GetConnection()

        For k As Integer = 0 To r_DT.Rows.Count - 1
            DR = r_DT(k)

            If DR("qFundcode").ToString = "" Then
                Exit For
            End If

            sFundCcy = GetFundCurrency(DR("qFundcode").ToString)

            DR("ExchangeRate") = GetExchgRate(v_dtAccDate, sFundCcy, sStockCcy, 1, "T", 2, "", "", GetFundFxSource(DR("qFundCode").ToString))
            ' A zero rate is replaced by 1, so the divisions below never divide by zero; with rate
            ' 1 the threshold equals the raw limit.
            DR("ExchangeRate") = CDbl(IIf(CDbl(DR("ExchangeRate")) = 0, 1, CDbl(DR("ExchangeRate"))))

            ' The value returned fills MaxLimit, while blnLimitFlag and dLimit, read after this
            ' call, fill LimitFlag and Threshold.
            DR("MaxLimit") = FendarenLimitEngine.GetLimit(blnLimitFlag, DR("qFundcode").ToString, v_sStockCode, v_sTrn, v_sAction, v_iRange, 1, dLimit, Nothing, "", "", 0)
            ' The limit is divided by the exchange rate: a limit of 4000 at rate 4 gives a
            ' threshold of 1000.
            DR("Threshold") = dLimit / CDbl(DR("ExchangeRate"))
            DR("LimitFlag") = blnLimitFlag

            ' A zero MaxLimit keeps the row's existing MaxLimitAdj; otherwise it becomes MaxLimit
            ' divided by the rate.
            DR("MaxLimitAdj") = IIf(CDbl(DR("MaxLimit")) <> 0, CDbl(DR("MaxLimit")) / CDbl(DR("ExchangeRate")), CDbl(DR("MaxLimitAdj")))

            ' NAV is the first NAV row for the fund at GetBoBizDate(0, -1), or 0 when none exists.
            DTNav = TANav.GetDataByFundDate(DR("qFundCode").ToString, GetBoBizDate(0, -1))

            If DTNav.Rows.Count > 0 Then
                DR("NAV") = DTNav(0).NAV
            Else
                DR("NAV") = 0
            End If

        Next

    End Sub

End Class
End Namespace
