' Books capital injections, withdrawals and currency exchanges for funds as cash position
' transactions, and runs a staged withdrawal process held in a temporary withdrawal table. The
' driver methods work out the trade code, signed cost and exchange rate, then call
' ExecuteCapModule, which fills one position row through CapAssignTrnValue and CalValue and
' commits it through the shared CAPTrn member; most drivers then call ClassSettlement.AutoSettle
' inside the same TransactionScope. Withdrawal rows change status across separate calls: they are
' created as "W", given the caller's status and possibly "S" with a process date at request
' approval, grouped into a batch, given fee accruals by batch, approved or cancelled ("C"), and
' finally booked and marked "T". The fee, cancel and final steps roll the trial balance and NAV
' with RollTB and RollNav for each affected fund and date.
Option Explicit On
Imports System.Configuration.ConfigurationSettings
Imports System.Data.SqlClient
Imports System
Imports RiskkSvc.DsProGenBo
Imports ValmeLor.ClassCommonLib
Namespace RiskkSvc
''' <summary>
''' Extends ClassCapitalCalValue, whose members (CAPTrn, CalValue, GetCloseCycle and the rate and
''' currency lookups) this class uses without declaring them. CAPTrn is replaced on every
''' ExecuteCapModule call, so code that reads it, such as CapAssignTrnValue, must run after that
''' assignment.
''' </summary>
Public Class ClassCapital
    Inherits ClassCapitalCalValue

    Private Csh_TrnCode As String


    Public iBarRow As Integer

    ''' <summary>
    ''' Declares the user32 function that returns the ID of the thread that created the window hWnd
    ''' and writes the owning process ID into lpdwProcessId.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

    ''' <summary>
    ''' Builds, values and commits one capital or FRX position transaction. It resolves the close
    ''' cycle, stock currency and exchange rate, creates a fresh CAPTrn and row, forces the cost
    ''' sign for most trade codes, fills the row through CapAssignTrnValue, values it with CalValue,
    ''' saves it through the FRX or capital update path, optionally redirects the capital GL code,
    ''' and commits. The new transaction ID is returned through r_sTrxID. It returns True after
    ''' CommitTran; any failure propagates as an exception, because both catch blocks rethrow.
    ''' </summary>
    Function ExecuteCapModule(ByVal v_bTrnIDAssign As Boolean, _
                                ByVal v_sTrnID As String, _
                                ByVal v_iCycle As Integer, _
                                ByVal v_bManAccDate As Boolean, _
                                ByVal v_dtAccDate As Date, _
                                ByVal v_sTrnCode As String, _
                                ByVal v_sFundCode As String, _
                                ByVal v_sStockCode As String, _
                                ByVal v_dtTradeDate As Date, _
                                ByVal v_sProceedType As String, _
                                ByVal v_dProceed As Double, _
                                ByVal v_dtSettlementDate As Date, _
                                ByVal v_sSourceBankAccNo As String, _
                                ByVal v_dtDealerKeyInDate As Date, _
                                ByVal v_sRemarks As String, _
                                ByVal v_sDealerKeyInBy As String, _
                                ByVal v_dExchgRate As Double, _
                                ByVal v_dCostFC As Double, _
                                ByVal v_dbWSSettleValue As Double, _
                                ByVal v_dbWSExchangeRate As Double, _
                                ByVal v_dTrnExchangeRateRetailPrice As Double, _
                                ByVal v_dbWSProfit As Double, _
                                ByVal v_sFI As String, _
                                ByVal v_sProductType As String, _
                                ByRef r_sTrxID As String, _
                                Optional ByVal v_sContractNoteFund As String = "", _
                                Optional ByVal v_sSecondCurrency As String = "", _
                                Optional ByVal v_dUFV As Double = 0, _
                                Optional ByVal v_dSalesCharge As Double = 0, _
                                Optional ByRef r_sVouncherID As String = "", _
                                Optional ByVal v_bOvrCapAcctoFXDebAcc As Boolean = False _
                                ) As Boolean
        ' Set to True only after CommitTran returns, so any path that reaches the Return has
        ' committed.
        Dim l_bCalDrvStatus As Boolean
        l_bCalDrvStatus = False
        Try
            Dim l_DTDRCapTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim l_DRCapTrn As DsProGenBo.BoDORDAVIOPositionTrnRow
            Dim l_sErmsg2 As String = ""
            Dim l_sErrMsg As String = ""
            Dim l_dExchRate As Double
            Dim l_iCloseCycle As Integer
            Dim l_sStockCurrency As String = ""
            Dim l_sFundCurrency As String = ""
            Dim l_dbFXContractRate As Double = 0
            Dim l_sFxCode As String = ""
            ' The close cycle is looked up from the fund and stock. It later drives the accounting
            ' date when no manual date is given.
            l_iCloseCycle = GetCloseCycle(v_sFundCode, v_sStockCode)

            ' For FRX the traded currency is the caller's second currency; for any other product
            ' type it is taken from the stock record.
            If v_sProductType = "FRX" Then
                l_sStockCurrency = v_sSecondCurrency
            Else
                l_sStockCurrency = GetStockCurrency(v_sStockCode)
            End If
            ' A zero rate means "look it up": the trade-date rate from fund currency to stock
            ' currency, from the fund's FX source. A non-empty error text from the lookup aborts
            ' before any row is created.
            If v_dExchgRate = 0 Then
                l_dExchRate = GetExchgRate(v_dtTradeDate, GetFundCurrency(v_sFundCode), l_sStockCurrency, 1, "T", 3, l_sErmsg2, l_sErrMsg, GetFundFxSource(v_sFundCode))

                If Trim(l_sErrMsg) <> "" Then
                    Throw (New Exception(l_sErrMsg))
                End If
            Else
                l_dExchRate = v_dExchgRate
            End If

            ' A new transaction object is created on each call and stored in the shared CAPTrn
            ' member. CapAssignTrnValue calls CAPTrn.GetPaymentEnt, so it depends on this
            ' assignment happening first.
            CAPTrn = New ClassCapitalTransaction()

            l_DRCapTrn = CAPTrn.InitTranDR(l_DTDRCapTrn)
            ' The five codes CC, CB, CD, CE and CF keep the caller's cost sign. For every other
            ' code the sign is re-derived here: CN becomes positive and all others negative. For
            ' example, a cost of -250 stays 250 under CN and -250 under CR, whatever sign the
            ' driver computed.
            If v_sTrnCode <> "CC" And v_sTrnCode <> "CB" And v_sTrnCode <> "CD" And v_sTrnCode <> "CE" And v_sTrnCode <> "CF" Then
                If v_sTrnCode = "CN" Then
                    v_dCostFC = Math.Abs(v_dCostFC) 'Since there is logic to reverse the cashflow before getting the final result, we put positive value here.
                Else
                    v_dCostFC = Math.Abs(v_dCostFC) * -1 'Since there is logic to reverse the cashflow before getting the final result, we put negative value here.
                End If

            End If

            ' qProductType must be set before CapAssignTrnValue, whose last step passes
            ' r_DRTran.qProductType to GetTranInvType.
            l_DRCapTrn.qProductType = v_sProductType
            ' The proceed is passed for both the unit face value and the proceed parameters. Only
            ' the proceed one is read inside, and the separate v_dUFV is used for the five codes
            ' that keep their cost sign.
            CapAssignTrnValue(v_bTrnIDAssign, v_sTrnID, v_sTrnCode, v_sStockCode, v_sFundCode, v_dtTradeDate, l_sStockCurrency, l_dExchRate, v_dProceed, v_dProceed, v_dtSettlementDate, _
                v_sSourceBankAccNo, v_dCostFC, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sRemarks, v_bManAccDate, v_dtAccDate, l_iCloseCycle, v_dbWSSettleValue, v_dbWSExchangeRate, v_dbWSProfit, v_dTrnExchangeRateRetailPrice, v_sFI, r_sTrxID, l_DRCapTrn, v_sContractNoteFund, v_sSecondCurrency, v_dUFV, v_dSalesCharge)
            ' CapAssignTrnValue stores the second currency in qVoucherID. A non-empty voucher ID
            ' from the caller replaces it here, before valuation and saving.
            If r_sVouncherID <> "" Then
                l_DRCapTrn.qVoucherID = r_sVouncherID
            End If
            ' Values the filled row from the signed cost and proceed type. l_sFxCode is passed in
            ' empty.
            CalValue(l_DRCapTrn, v_dCostFC, v_sProceedType, l_sFxCode)

            ' FRX rows go through the FRX update path and all other product types through the
            ' capital one. Both receive the table, which may hold more rows than the single
            ' initialised one.
            If v_sProductType = "FRX" Then
                CAPTrn.UpdateFRXTransaction(l_DTDRCapTrn, l_DRCapTrn)
            Else
                CAPTrn.UpdateCapitalTransaction(l_DTDRCapTrn, l_DRCapTrn)
            End If


            ' When the override flag is set, every row in the table gets the same first two
            ' AccCapital segments (as SplitGLCode returns them for indexes 0 and 1) followed by
            ' the fund type's MCCashFXGnLControl GL item code. For example, segments A and B give
            ' "A-B-" plus that code. This runs after the update calls but before CommitTran, so
            ' the rewritten code is what is committed.
            If v_bOvrCapAcctoFXDebAcc Then
                Dim l_sFXGainLossesControlGLCode As String
                Dim clsTransact As New ClassTransaction
                For i As Integer = 0 To l_DTDRCapTrn.Rows.Count - 1

                    l_sFXGainLossesControlGLCode = FendarenUtility.GetGLItemCode(l_DTDRCapTrn(i).qInvType, "MCCashFXGnLControl")
                    l_DTDRCapTrn(i).AccCapital = clsTransact.SplitGLCode(l_DTDRCapTrn(i).AccCapital, 0) + "-" + clsTransact.SplitGLCode(l_DTDRCapTrn(i).AccCapital, 1) + "-" + l_sFXGainLossesControlGLCode

                Next
            End If

            ' Persists everything staged in the table. Callers wrap this in their own
            ' TransactionScope, so a later failure in the caller still rolls it back.
            CAPTrn.CommitTran(l_DTDRCapTrn)
            l_bCalDrvStatus = True


        Catch ex As SqlException
            Throw
        Catch ex As Exception
            Throw
        End Try
        Return l_bCalDrvStatus
    End Function
    ''' <summary>
    ''' Copies the caller's values and a set of derived values into the position row r_DRTran and
    ''' returns the transaction ID. The row must already carry qProductType, and CAPTrn must already
    ''' be set. The accounting date is fixed before the agent commission and the investment type
    ''' lookup, because both read it.
    ''' </summary>
    Sub CapAssignTrnValue(ByVal v_bTrnIDAssign As Boolean, _
                           ByVal v_sTrnID As String, _
                           ByVal v_sTrnCode As String, _
                           ByVal v_sStockCode As String, _
                           ByVal v_sFundCode As String, _
                           ByVal v_dtTradeDate As Date, _
                           ByVal v_sSettCurr As String, _
                           ByVal v_dTrnExchangeRate As Double, _
                           ByVal v_dTrnUnitFaceValue As Double, _
                           ByVal v_dProceed As Double, _
                           ByVal v_dtSettlementDate As Date, _
                           ByVal v_sSourceBankAccNo As String, _
                           ByVal v_dCostFC As Double, _
                           ByVal v_dtDealerKeyInDate As Date, _
                           ByVal v_sDealerKeyInBy As String, _
                           ByVal v_sRemarks As String, _
                           ByVal v_bManAccDate As Boolean, _
                           ByVal v_dtAccDate As Date, _
                           ByVal v_iCloseCycle As Integer, _
                           ByVal v_dbWSSettleValue As Double, _
                           ByVal v_dbWSExchangeRate As Double, _
                           ByVal v_dbWSProfit As Double, _
                           ByVal v_dTrnExchangeRateRetailPrice As Double, _
                           ByVal v_sFI As String, _
                           ByRef r_sTrnID As String, _
                           ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                           Optional ByVal v_sContractNoteFund As String = "", _
                           Optional ByVal v_sSecondCurrency As String = "", _
                           Optional ByVal v_dUFV As Double = 0, _
                           Optional ByVal v_dSalesCharge As Double = 0)
        Dim l_sBankAccNoClass As New DsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        l_sBankAccNoClass.Connection = FendarenCommon.GetConnection()
        ' New IDs take the next "CSH" running number plus a suffix: "I" for CR, CI, CB, CD and CE,
        ' and "W" for any other code. When v_bTrnIDAssign is False the caller's ID is used as
        ' given. CurrencyTransactionDriver uses that path to give both legs one stem.
        If v_bTrnIDAssign Then
            If v_sTrnCode = "CR" Or v_sTrnCode = "CI" Or v_sTrnCode = "CB" Or v_sTrnCode = "CD" Or v_sTrnCode = "CE" Then
                r_DRTran.qEventTrxID = FendarenUtility.RiskkRunNo(g_CompanyID, "CSH") + "I"
            Else
                r_DRTran.qEventTrxID = FendarenUtility.RiskkRunNo(g_CompanyID, "CSH") + "W"
            End If

        Else
            r_DRTran.qEventTrxID = v_sTrnID
        End If
        ' The ID is handed back through r_sTrnID so drivers can pass it to AutoSettle and pair
        ' legs.
        r_sTrnID = r_DRTran.qEventTrxID

        r_DRTran.qTrnCode = v_sTrnCode
        r_DRTran.qFundCode = v_sFundCode
        r_DRTran.qBankAccNo = v_sSourceBankAccNo
        r_DRTran.TranYTM = 0
        ' The payment entity is resolved from the fund and the settlement currency, which the
        ' caller set to the stock currency.
        r_DRTran.PaymentEntity = CAPTrn.GetPaymentEnt(v_sFundCode, v_sSettCurr)

        r_DRTran.qStockCode = v_sStockCode
        ' The second currency is parked in qVoucherID; ExecuteCapModule overwrites it when a
        ' voucher ID is supplied.
        r_DRTran.qVoucherID = v_sSecondCurrency
        r_DRTran.TradeDate = v_dtTradeDate
        r_DRTran.ExchgRateSF = v_dTrnExchangeRate
        r_DRTran.TranPrice = v_dTrnExchangeRateRetailPrice
        ' These five codes are the ones whose cost sign ExecuteCapModule leaves alone; for them
        ' the separate UFV argument is the face value, while every other code uses the proceed.
        If v_sTrnCode = "CB" Or v_sTrnCode = "CD" Or v_sTrnCode = "CC" Or v_sTrnCode = "CE" Or v_sTrnCode = "CF" Then
            r_DRTran.UnitFaceValue = v_dUFV
        Else
            r_DRTran.UnitFaceValue = v_dProceed
        End If

        r_DRTran.CostFC = v_dCostFC

        ' The net proceed after sales charge is computed in Decimal. For example, a proceed of
        ' 1000 with a sales charge of 12.5 gives 987.5.
        r_DRTran.SCNetProceed = (CDec(v_dProceed) - CDec(v_dSalesCharge))
        r_DRTran.qCPCode = v_sFI
        ' The custodian is the fund's qCPCode read through GetDesc, separate from the counterparty
        ' qCPCode taken from v_sFI above.
        r_DRTran.CustodianCode = GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
        r_DRTran.PayDate = v_dtSettlementDate
        r_DRTran.SettCurrency = v_sSettCurr
        r_DRTran.Remarks = v_sRemarks
        r_DRTran.SettleGroup = ""
        r_DRTran.DealerKeyInDate = v_dtDealerKeyInDate
        r_DRTran.DealerKeyInBy = v_sDealerKeyInBy
        ' The master key joins fund and stock with "*". For example, fund F1 and stock CAP*USD
        ' give "F1*CAP*USD".
        r_DRTran.qMasterID = v_sFundCode + "*" + v_sStockCode
        r_DRTran.ContractNote = v_sContractNoteFund
        r_DRTran.CustCurrency = v_sSettCurr
        r_DRTran.BrokerageFee = v_dSalesCharge


        r_DRTran.WSPrice = v_dbWSExchangeRate
        r_DRTran.WSSettledValue = v_dbWSSettleValue
        r_DRTran.WSProfit = v_dbWSProfit

        ' A manual date wins. Otherwise the accounting date is the business date GetBoBizDate
        ' returns for the fund and stock close cycle.
        If v_bManAccDate Then
            r_DRTran.AccDate = v_dtAccDate
        Else
            r_DRTran.AccDate = GetBoBizDate(v_iCloseCycle, 0)
        End If
        Dim clsAgency As New ClassAgency
        ' Only CR rows get an agent commission, stored in ClearingFee. It is computed from the
        ' accounting date, gross proceed, proceed net of sales charge and the sales charge itself.
        If v_sTrnCode = "CR" Then '---the agent base comm in exg cur
            r_DRTran.ClearingFee = clsAgency.CalcAgentBaseComm(r_DRTran.AccDate, v_sFundCode, v_dProceed, v_dProceed - v_dSalesCharge, v_dSalesCharge, v_sSettCurr)

        End If
        ' Value date follows the accounting date and purchase date follows the trade date. Capital
        ' and process dates both take the same system time.
        r_DRTran.ValueDate = r_DRTran.AccDate
        r_DRTran.PurchaseDate = r_DRTran.TradeDate
        r_DRTran.CapProcDate = FendarenUtility.G_dtSysNow
        r_DRTran.ProcessDate = r_DRTran.CapProcDate
        ' The investment type depends on fields set earlier in this method and on qProductType set
        ' by the caller, so this line must stay last.
        r_DRTran.qInvType = GetTranInvType(r_DRTran.qFundCode, r_DRTran.qStockCode, r_DRTran.qProductType, r_DRTran.AccDate, r_DRTran.qMasterID, True)

    End Sub

    ''' <summary>
    ''' Applies a cash transaction to its position master row, filling a fixed set of defaults first
    ''' when bNewRec is True and adding that new row through CapMst.AddMaster.
    ''' </summary>
    Private Sub UpdateCapMaster(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                                        ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, _
                                        ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, _
                                        ByRef bNewRec As Boolean)
        ' A new master copies its identity fields from the transaction and starts with status "A",
        ' valuation method "E01", ratio 1 and zero for the valuation, accrual and amortisation
        ' fields.
        If bNewRec Then
            r_DRMstHst.qMasterID = r_DRTran.qMasterID
            r_DRMstHst.qProductType = "CSH"
            r_DRMstHst.PurchaseDate = r_DRTran.TradeDate
            r_DRMstHst.MarketValueDate = r_DRTran.TradeDate
            r_DRMstHst.MaturityDate = r_DRTran.MaturityDate
            r_DRMstHst.qFundCode = r_DRTran.qFundCode
            r_DRMstHst.qStockCode = r_DRTran.qStockCode
            r_DRMstHst.ParcelID = r_DRTran.SettleGroup
            r_DRMstHst.Status = "A"
            r_DRMstHst.qBankAccNo = r_DRTran.qBankAccNo
            r_DRMstHst.PurchaseYTM = r_DRTran.TranYTM
            r_DRMstHst.DevCostFC = 0
            r_DRMstHst.LastMarketValue = 0
            r_DRMstHst.UnrealisedGainsStock = 0
            r_DRMstHst.UnrealisedGainsExchg = 0
            r_DRMstHst.ValGains = 0
            r_DRMstHst.CheckValReturn = 0
            r_DRMstHst.Ratio = 1
            r_DRMstHst.PriceCurr = 0
            r_DRMstHst.AmortYTM = 0
            r_DRMstHst.ValueYTM = 0
            r_DRMstHst.AccruedInterest = 0
            r_DRMstHst.AccruedInterestSC = 0
            r_DRMstHst.AccIntFx = 0
            r_DRMstHst.AmortAccreation = 0
            r_DRMstHst.AmortAccreationSC = 0
            r_DRMstHst.AmortAccreFX = 0
            r_DRMstHst.Diminution = 0
            r_DRMstHst.ECLTest = 0
            r_DRMstHst.ValMethod = "E01"
            r_DRMstHst.WTHTax = 0
            r_DRMstHst.qIntSector = 0
            r_DRMstHst.qRank = 0
            r_DRMstHst.Board = ""
            r_DRMstHst.LCD = g_dtDefaultDate
            r_DRMstHst.NCD = g_dtDefaultDate
            r_DRMstHst.BndCalc_c = 0
            r_DRMstHst.ExFaceValue = 0
            r_DRMstHst.ExPreAcq = 0
            r_DRMstHst.ExPreAcqSC = 0
            r_DRMstHst.PreAcqSC = 0
            r_DRMstHst.TestValue = 0

        End If

        ' The transaction's net proceed is subtracted from the stock-currency market value, and
        ' the foreign value is re-derived from the transaction rate. For example, 5000 less 1000
        ' gives 4000, and at a rate of 4 the FC value is 1000.
        r_DRMstHst.MarketValueSC = r_DRMstHst.MarketValueSC - r_DRTran.SCNetProceed
        r_DRMstHst.MarketValueFC = r_DRMstHst.MarketValueSC / r_DRTran.ExchgRateSF
        ' Both book value fields mirror CostSC, which this method never changes.
        r_DRMstHst.BookValue = r_DRMstHst.CostSC
        r_DRMstHst.BookValue1Int = r_DRMstHst.CostSC
        r_DRMstHst.Ratio = 1
        Dim l_iCloseCycle As Integer
        l_iCloseCycle = GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)
        r_DRMstHst.CloseCycle = l_iCloseCycle

        ' Only a new master is added here; changes to an existing row stay in the caller's table.
        If bNewRec = True Then
            CapMst.AddMaster(r_DTMstHst, r_DRMstHst, True)
        End If

    End Sub

    ''' <summary>
    ''' Books one capital injection or withdrawal and auto-settles it in a single TransactionScope.
    ''' It derives the stock currency, the trade-date rate and a rounded, signed cost, then builds
    ''' the remark. ExecuteCapModule creates a new ID that is returned through r_sTrxID, and
    ''' AutoSettle then settles that ID on the settlement date. It returns True or throws.
    ''' </summary>
    Function CapitalInjectionDriver(ByVal v_sFundCode As String, _
                                        ByVal v_sStockCode As String, _
                                        ByVal v_sFI As String, _
                                        ByVal v_sSourceBankAccNo As String, _
                                        ByVal v_dbAmount As Double, _
                                        ByVal v_dtTradeDate As Date, _
                                        ByVal v_dtAccDate As Date, _
                                        ByVal v_dtSettleDate As Date, _
                                                ByVal v_sAccType As String, _
                                                ByVal v_sTrnCode As String, _
                                        Optional ByRef r_sTrxID As String = "", _
                                        Optional ByRef r_sRemark As String = "", _
                                        Optional ByVal v_sSalesCharge As Double = 0, _
                                        Optional ByRef r_sVouncherID As String = "", _
                                        Optional ByVal v_bOvrCapAccToFXDebAcc As Boolean = False) As Boolean
        Dim l_iCloseCycle As Integer
        Dim l_sFundCurrency As String
        Dim l_sStockCurrency As String
        Dim l_dbExchangeRate As Double
        Dim l_sErrMsg As String = ""
        Dim l_sErrMsg2 As String = ""
        Dim l_dbCost As Double = 0
        Dim l_sRemark As String = ""
        Dim l_sVoucherID As String = ""
        Dim l_ExchRate As Double
        Dim l_dbFXContractRate As Double = 0
        Dim l_sFxCode As String = ""
        ' The currency is field 2 of the stock code split on "*"; callers here build stock codes
        ' as "CAP*" plus a currency. The rate runs from that currency to the fund currency, and
        ' its error text is not checked.
        l_iCloseCycle = GetCloseCycle(v_sFundCode, v_sStockCode)
        l_sFundCurrency = GetFundCurrency(v_sFundCode)
        l_sStockCurrency = GetParam(v_sStockCode, "*", 2)
        l_dbExchangeRate = GetExchgRate(v_dtTradeDate, l_sStockCurrency, l_sFundCurrency, 1, "T", 3, l_sErrMsg2, l_sErrMsg, GetFundFxSource(v_sFundCode))
        ' The cost is the amount converted to fund currency and rounded to two places away from
        ' zero. For example, 100 at 4.25 gives 425.00; with the same currency the amount is only
        ' rounded.
        If l_sStockCurrency <> l_sFundCurrency Then l_dbCost = System.Math.Round(v_dbAmount * l_dbExchangeRate, 2, MidpointRounding.AwayFromZero) Else l_dbCost = System.Math.Round(v_dbAmount, 2, MidpointRounding.AwayFromZero)
        ' CN keeps the cost positive, and the remark depends on account type CAPT; every other
        ' code negates the cost. ExecuteCapModule re-derives the sign for CN and CR anyway, so the
        ' sign computed here matters only for CC, CB, CD, CE and CF.
        If v_sTrnCode = "CN" Then
            l_dbCost = l_dbCost 'minus is not needed since there is logic to reverse the cashflow before getting the final result
            If v_sAccType = "CAPT" Then
                l_sRemark = "CAPITAL WITHDRAWAL"
            Else
                l_sRemark = "INCOME WITHDRAWAL"
            End If
        Else
            l_dbCost = l_dbCost * -1
            l_sRemark = "CAPITAL INJECTION"
        End If
        ' A caller remark is appended after a dash, e.g. "CAPITAL INJECTION-AUTO CAPITAL TRANSFER
        ' (FG1)".
        If r_sRemark <> "" Then
            l_sRemark = l_sRemark & "-" & r_sRemark
        End If
        ' The booking and its settlement share this scope. If AutoSettle throws, Complete is
        ' skipped and both are rolled back, unless an outer scope already owns the transaction.
        Dim l_Tran As Transactions.TransactionScope
        l_Tran = New Transactions.TransactionScope

        Using l_Tran
            ' The proceed is the absolute amount, the key-in user is the current service identity,
            ' and the product type is "CSH". The rate and cost computed here are passed in, so
            ' ExecuteCapModule skips its own rate lookup unless the rate is zero.
            ExecuteCapModule(True, "", l_iCloseCycle, True, v_dtAccDate, v_sTrnCode, v_sFundCode, v_sStockCode, _
            v_dtTradeDate, v_sAccType, Math.Abs(v_dbAmount), v_dtSettleDate, v_sSourceBankAccNo, FendarenUtility.G_dtSysNow, _
            l_sRemark, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, l_dbExchangeRate, l_dbCost, Math.Abs(v_dbAmount), 1, 1, 0, v_sFI, "CSH", r_sTrxID, "", "", 0, v_sSalesCharge, _
                           r_sVouncherID, v_bOvrCapAccToFXDebAcc)
            ' Withdrawals settle as a negative amount whatever the caller's sign; other codes
            ' settle with the amount as given.
            If v_sTrnCode = "CN" Then v_dbAmount = -1 * Math.Abs(v_dbAmount)
            Dim cls As New ClassSettlement
            cls.AutoSettle(r_sTrxID, v_dbAmount, 0, True, v_dtSettleDate, "DDT", "", "AUTO SETTLEMENT ", True)

            l_Tran.Complete()
        End Using
        Return True

    End Function

    ''' <summary>
    ''' Books the capital movement of each bank detail row whose CapitalInOut is not zero and not yet
    ''' uploaded ("F"), as the batch auto capital does: CR for money in, CN for money out, at the
    ''' business date through the fund's defaulted bank. Each booked row is marked "T" and the rows
    ''' are saved with their flags in the same scope, so the caller gets them back as saved.
    ''' </summary>
    Function SaveCapTrn(ByRef r_DTCAPTrn As DsProCshFo._FoCshBankDetailDataTable) As Boolean
        ' One business date is read once and used as trade, accounting and settlement date for
        ' every row booked in this call.
        Dim l_dtBizDate As Date = GetBoBizDate(0, 0)
        Dim l_dtSysNow As Date = FendarenUtility.G_dtSysNow
        Dim l_sCurrency As String
        Dim l_sBank As String
        Dim l_sTrnCode As String
        Dim l_taBankDetail As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        l_taBankDetail.Connection = FendarenCommon.GetConnection()

        Using l_Tran As New Transactions.TransactionScope
            For Each l_DR As DsProCshFo._FoCshBankDetailRow In r_DTCAPTrn
                ' Deleted rows, rows with no capital movement and rows already flagged "T" are
                ' skipped, so calling this twice on the same table books nothing new.
                If l_DR.RowState <> DataRowState.Deleted AndAlso l_DR.CapitalInOut <> 0 AndAlso l_DR.UploadedFlag = "F" Then
                    l_sCurrency = GetFundCurrency(l_DR.qFundCode)
                    ' The bank is the fund's defaulted bank for auto capital, looked up from the
                    ' payment entity for the fund's own currency.
                    l_sBank = GetFundDefaultedBankForAutoCapitalProcess(GetPaymetEntity(l_DR.qFundCode, l_sCurrency), l_sCurrency)
                    ' A positive movement is money in (CR); a negative one is money out (CN). Zero
                    ' never reaches here.
                    If l_DR.CapitalInOut > 0 Then
                        l_sTrnCode = "CR"
                    Else
                        l_sTrnCode = "CN"
                    End If
                    ' The bank goes in as the FI argument and "DF" as the bank account argument.
                    ' The nested scope inside CapitalInjectionDriver joins this outer one.
                    CapitalInjectionDriver(l_DR.qFundCode, "CAP*" & l_sCurrency, l_sBank, "DF", l_DR.CapitalInOut, l_dtBizDate, l_dtBizDate, l_dtBizDate, "CAPT", l_sTrnCode)
                    ' Flags are set only after a booking returns, so a row whose booking throws
                    ' keeps "F". Because the whole scope then rolls back, no rows are saved.
                    l_DR.UploadedFlag = "T"
                    l_DR.KeyInDate = l_dtSysNow
                    l_DR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                End If
            Next
            ' All flag and key-in changes are saved in the same transaction as the bookings.
            l_taBankDetail.Update(r_DTCAPTrn)
            l_Tran.Complete()
        End Using
        Return True

    End Function

    ''' <summary>
    ''' Opens a scope, reads the row count and a business date, completes the scope and returns
    ''' True. No rows of v_DTCAPTrn are read or written.
    ''' </summary>
    Function SaveBatchCapTrn(ByVal v_DTCAPTrn As DataTable) As Boolean
        Dim l_Tran As Transactions.TransactionScope
        l_Tran = New Transactions.TransactionScope()

        Using l_Tran
            Dim l_iTrnCount As Integer = v_DTCAPTrn.Rows.Count
            Dim l_iCloseCycle As Integer
            Dim l_dtBizDate As Date = GetBoBizDate(l_iCloseCycle, 0)
            l_Tran.Complete()
        End Using
        Return True

    End Function
    ''' <summary>
    ''' Books a currency exchange as two linked capital legs: an injection and a withdrawal, in the
    ''' order set by v_sTrnCode. Each leg can be auto-settled. Costs are worked out in the fund's
    ''' base currency from whichever leg is already in base currency. All four bookings and
    ''' settlements share one 10-minute TransactionScope. It returns True or throws.
    ''' </summary>
    Function CurrencyTransactionDriver(ByVal v_sFundCode As String, _
                                        ByVal v_sCurrencyCode As String, _
                                        ByVal v_sFI As String, _
                                        ByVal v_sBankAccNo As String, _
                                        ByVal v_dbAmount As Double, _
                                        ByVal v_sRemarks As String, _
                                        ByVal v_sTrnCode As String, _
                                        ByVal v_sCurrencyCodeFor As String, _
                                        ByVal v_sFIFor As String, _
                                        ByVal v_sBankAccNoFor As String, _
                                        ByVal v_dbAmountFor As Double, _
                                        ByVal v_dbExchangeRate As Double, _
                                        ByVal v_sTrnCodeFor As String, _
                                        ByVal v_bAutoSettle As Boolean, _
                                        ByVal v_bAutoSettleFor As Boolean, _
                                        ByVal v_iCycle As Integer, _
                                        ByVal v_dtTradeDate As Date, _
                                        ByVal v_dtSettleDate As Date, _
                                        ByVal v_dbWSSettleValueCommodity As Double, _
                                        ByVal v_dbWSSettleValueFor As Double, _
                                        ByVal v_dbWSExchangeRate As Double, _
                                        ByVal v_dTrnExchangeRateRetailPrice As Double, _
                                        ByVal v_dbWSProfit As Double) As Boolean

        Dim l_clsSettlement As New ClassSettlement
        Dim l_dbCost As Double = 0
        Dim l_dbCostFor As Double = 0
        Dim l_sRemark As String = ""
        Dim l_sCYDATRADummySource As String = ""
        Dim l_sErrMsg As String = ""
        Dim l_sErrMsg2 As String = ""
        Dim l_sTrxIDCmt As String = ""
        Dim l_sTrxIDFor As String = ""
        Dim l_sSettlementCurrency As String
        Dim l_sBaseCurrency As String
        Dim l_sSecCurrency As String
        Dim l_iExchgRateSource As Integer = 1
        Dim l_dbExchangeRate As Double = 0
        Dim l_dbExchangeRateFor As Double = 0
        ' The base currency is the fund's. The settlement and second currencies are field 2 of the
        ' two currency codes split on "*", and one FX source serves every rate lookup below.
        l_sBaseCurrency = GetFundCurrency(v_sFundCode)
        l_sSettlementCurrency = GetParam(v_sCurrencyCode, "*", 2) 'get cur 00 -- 1
        l_sSecCurrency = GetParam(v_sCurrencyCodeFor, "*", 2) 'get cur 01 -- 2
        l_iExchgRateSource = GetFundFxSource(v_sFundCode)
        ' The four checks below are mutually exclusive and cover every case. When only the second
        ' leg is in base currency, its amount is the cost of both legs; e.g. USD against a MYR
        ' base uses the MYR amount.
        If l_sSecCurrency = l_sBaseCurrency And l_sSettlementCurrency <> l_sBaseCurrency Then
            l_dbCost = v_dbAmountFor
            l_dbCostFor = v_dbAmountFor
        End If
        ' When only the first leg is in base currency, its amount is the cost of both legs,
        ' unrounded.
        If l_sSettlementCurrency = l_sBaseCurrency And l_sSecCurrency <> l_sBaseCurrency Then
            l_dbCost = v_dbAmount
            l_dbCostFor = v_dbAmount
        End If
        ' When neither leg is in base currency, the first amount is converted at the trade-date
        ' rate and rounded to two places. This is the only branch that fills l_sErrMsg.
        If l_sSettlementCurrency <> l_sBaseCurrency And l_sSecCurrency <> l_sBaseCurrency Then
            l_dbCost = Math.Round(v_dbAmount * GetExchgRate(v_dtTradeDate, l_sSettlementCurrency, l_sBaseCurrency, 1, "T", 3, l_sErrMsg2, l_sErrMsg, l_iExchgRateSource), 2, MidpointRounding.AwayFromZero)
            l_dbCostFor = l_dbCost
        End If
        ' When both legs are in base currency, the cost is the first amount rounded to two places.
        If l_sSettlementCurrency = l_sBaseCurrency And l_sSecCurrency = l_sBaseCurrency Then
            l_dbCost = Math.Round(v_dbAmount, 2, MidpointRounding.AwayFromZero)
            l_dbCostFor = l_dbCost
        End If
        If Trim(l_sErrMsg) <> "" Then
            Throw (New Exception(l_sErrMsg))
        End If
        ' A CW leg keeps a positive cost and any other leg is negated. ExecuteCapModule re-derives
        ' the sign for CI and CW, so this affects only the codes it leaves alone.
        If v_sTrnCode = "CW" Then
            l_dbCost = l_dbCost  'remove  minus because we have reverse the cashflow in execute module
        Else
            l_dbCost = l_dbCost * -1
        End If
        If v_sTrnCodeFor = "CW" Then
            l_dbCostFor = l_dbCostFor  'remove  minus because we have reverse the cashflow in execute module
        Else
            l_dbCostFor = l_dbCostFor * -1
        End If

        ' The leg rates come from the date GetLstBizDateByDate returns for the trade date, not the
        ' trade date itself. Error texts are not captured here.
        l_dbExchangeRate = GetExchgRate(GetLstBizDateByDate(v_dtTradeDate), l_sSettlementCurrency, l_sBaseCurrency, 1, "T", 3, "", "", l_iExchgRateSource)

        l_dbExchangeRateFor = GetExchgRate(GetLstBizDateByDate(v_dtTradeDate), l_sSecCurrency, l_sBaseCurrency, 1, "T", 3, "", "", l_iExchgRateSource)
        ' A 10-minute timeout is set because the scope spans four bookings and up to four
        ' settlements.
        Dim l_Tran As Transactions.TransactionScope
        Dim l_options As System.Transactions.TransactionOptions
        l_options = New System.Transactions.TransactionOptions
        l_options.Timeout = New System.TimeSpan(0, 10, 0)
        l_Tran = New Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, l_options)
        Using l_Tran
            ' CI first: the injection leg carries the second currency code. Its ID ends in "I"
            ' because CapAssignTrnValue gives CI that suffix, and its settlement is positive.
            If (v_sTrnCode = "CI") Then 'the easy path always do cap injection first
                ExecuteCapModule(True, "", v_iCycle, True, v_dtSettleDate, "CI", v_sFundCode, v_sCurrencyCode, v_dtTradeDate, "CAPT", Math.Abs(v_dbAmount), v_dtSettleDate, v_sBankAccNo, _
                                FendarenUtility.G_dtSysNow, v_sRemarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, l_dbExchangeRate, l_dbCost, v_dbWSSettleValueCommodity, v_dbWSExchangeRate, v_dTrnExchangeRateRetailPrice, v_dbWSProfit, v_sFI, "CSH", l_sTrxIDCmt, "", v_sCurrencyCodeFor, 0, 0, "", False)

                If v_bAutoSettle = True Then
                    l_clsSettlement.AutoSettle(l_sTrxIDCmt, Math.Abs(v_dbAmount), 0, True, v_dtSettleDate, "DDT", "", "AUTO SETTLEMENT ", True)
                End If
                ' The last character is dropped and the opposite suffix added, so both legs share
                ' one stem; e.g. an "I" ID stem123I yields stem123W for the withdrawal leg.
                l_sTrxIDCmt = Left(l_sTrxIDCmt, Len(l_sTrxIDCmt) - 1)
                ExecuteCapModule(False, l_sTrxIDCmt & "W", v_iCycle, True, v_dtSettleDate, "CW", v_sFundCode, v_sCurrencyCodeFor, v_dtTradeDate, "CAPT", Math.Abs(v_dbAmountFor), v_dtSettleDate, v_sBankAccNoFor, _
                                            FendarenUtility.G_dtSysNow, v_sRemarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, l_dbExchangeRateFor, l_dbCostFor, v_dbWSSettleValueFor, 0, 1, 0, v_sFIFor, "CSH", l_sTrxIDFor, "", "", 0, 0, "", False)
                If v_bAutoSettleFor = True Then
                    l_clsSettlement.AutoSettle(l_sTrxIDFor, -1 * Math.Abs(v_dbAmountFor), 0, True, v_dtSettleDate, "DDT", "", "AUTO SETTLEMENT ", True)
                End If
            Else
                ' Otherwise the withdrawal leg is booked first with a negative settlement. Its
                ' generated ID ends in "W" because CW is not among the "I" codes.
                ExecuteCapModule(True, "", v_iCycle, True, v_dtSettleDate, "CW", v_sFundCode, v_sCurrencyCode, v_dtTradeDate, "CAPT", Math.Abs(v_dbAmount), v_dtSettleDate, v_sBankAccNo, _
                                FendarenUtility.G_dtSysNow, v_sRemarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, l_dbExchangeRate, l_dbCost, v_dbWSSettleValueCommodity, v_dbWSExchangeRate, v_dTrnExchangeRateRetailPrice, v_dbWSProfit, v_sFI, "CSH", l_sTrxIDCmt, "", "", 0, 0, "", False)
                If v_bAutoSettle = True Then
                    l_clsSettlement.AutoSettle(l_sTrxIDCmt, -Math.Abs(v_dbAmount), 0, True, v_dtSettleDate, "DDT", "", "AUTO SETTLEMENT ", True)
                End If

                ' The same stem is reused with "I" for the injection leg, which settles as a
                ' positive amount.
                l_sTrxIDCmt = Left(l_sTrxIDCmt, Len(l_sTrxIDCmt) - 1)
                ExecuteCapModule(False, l_sTrxIDCmt & "I", v_iCycle, True, v_dtSettleDate, "CI", v_sFundCode, v_sCurrencyCodeFor, v_dtTradeDate, "CAPT", Math.Abs(v_dbAmountFor), v_dtSettleDate, v_sBankAccNoFor, _
                            FendarenUtility.G_dtSysNow, v_sRemarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, l_dbExchangeRateFor, l_dbCostFor, v_dbWSSettleValueFor, 0, 1, 0, v_sFIFor, "CSH", l_sTrxIDFor, "", "", 0, 0, "", False)

                If v_bAutoSettleFor = True Then
                    l_clsSettlement.AutoSettle(l_sTrxIDFor, Math.Abs(v_dbAmountFor), 0, True, v_dtSettleDate, "DDT", "", "AUTO SETTLEMENT ", True)
                End If
            End If




            l_Tran.Complete()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' When the company setting AutoCapBetweenFund is True, this moves each fund's trial-balance
    ''' bank amount to its FG1 fund as two injection or withdrawal bookings on the TB date. It
    ''' returns True, also when the setting is off.
    ''' </summary>
    Function EodAutoCapitalBetweenFund(ByVal v_iCycle As Integer, ByVal v_TBDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim l_dBankamount As Double = Nothing
        If CType(GetSetting(g_CompanyID, "AutoCapBetweenFund"), Boolean) Then
            Dim BankAmountTblAdapter As New DsProCshFoTableAdapters.sp_GetTBBankAmountForAutoCapBetweenFundTableAdapter
            Dim l_strTrnCode As String
            Dim BankAmountDataTable As New DsProCshFo.sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Dim l_strBaseCurrency As String = GetGlobalCurrency()
            Dim l_strBankCode As String = Nothing
            Dim l_strBankAccNo As String = Nothing
            Dim dsrBankAccountInfo() As DataRow


            BankAmountTblAdapter.Connection = FendarenCommon.GetConnection()
            ' The stored procedure returns, per fund, the bank total on v_TBDate together with the
            ' payment entity, fund currency, FG1 fund and multi-class type, filtered by the global
            ' currency.
            BankAmountDataTable = BankAmountTblAdapter.GetTBBankAmountForAutoCapBetweenFund(g_CompanyID, v_TBDate, l_strBaseCurrency)
            For i As Integer = 0 To BankAmountDataTable.Rows.Count - 1
                Dim l_strMasterPaymentEntity As String = BankAmountDataTable(i).PaymentEntityLoc
                Dim l_strFundCurrency As String = BankAmountDataTable(i).FundCurrency
                ' The fund's bank code and account are those of the defaulted bank of its payment
                ' entity in the fund currency. Single quotes in the currency are doubled, so the
                ' value stays inside its quoted SQL literal.
                l_strBankCode = GetDesc("qCPCode", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_strMasterPaymentEntity, " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(l_strFundCurrency, "'", "''") & "'")
                'getting the tran code
                l_strBankAccNo = GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_strMasterPaymentEntity, " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(l_strFundCurrency, "'", "''") & "'")
                ' The source fund is booked with the negated bank total: a positive total becomes
                ' a CN of the same size, and a negative or zero total a CR. For example, a total
                ' of 500 books CN -500 here and CR 500 into FG1. A UPMCT5 multi-class type sets
                ' the FX debit account override.
                If BankAmountDataTable(i).BankTotal > 0 Then
                    l_strTrnCode = "CN"
                Else
                    l_strTrnCode = "CR"
                End If


                '====================================
                CapitalInjectionDriver(BankAmountDataTable(i).qFundCode, "CAP" & "*" & BankAmountDataTable(i).qCurrencyCode, l_strBankCode, l_strBankAccNo, -1 * BankAmountDataTable(i).BankTotal, v_TBDate, v_TBDate, v_TBDate, "CAPT", l_strTrnCode, "", "AUTO CAPITAL TRANSFER (FG1)", 0, "", IIf(BankAmountDataTable(i).UPMultiClassType = UPMultiClassType.UPMCT5, True, False))
                ' The FG1 leg uses the opposite code on the un-negated total, so both legs net to
                ' zero.
                l_dBankamount = CDbl(BankAmountDataTable(i).BankTotal)
                If l_dBankamount > 0 Then
                    l_strTrnCode = "CR"
                Else
                    l_strTrnCode = "CN"
                End If
                ' FG1's bank is resolved the same way, but from FG1's own payment entity and still
                ' in the source fund's currency.
                Dim l_strFG1PaymentEntity As String = GetDesc("PaymentEntityLoc", "aaDORDAVIOFundSdf", "qFundCode", BankAmountDataTable(i).FG1, " ")
                Dim l_strFG1BankCode As String = GetDesc("qCPCode", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_strFG1PaymentEntity, " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(l_strFundCurrency, "'", "''") & "'")
                Dim l_strFG1BankAccNo As String = GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_strFG1PaymentEntity, " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(l_strFundCurrency, "'", "''") & "'")
                CapitalInjectionDriver(BankAmountDataTable(i).FG1, "CAP" & "*" & BankAmountDataTable(i).qCurrencyCode, l_strFG1BankCode, l_strFG1BankAccNo, l_dBankamount, v_TBDate, v_TBDate, v_TBDate, "CAPT", l_strTrnCode, "", "AUTO CAPITAL TRANSFER (FG1)", 0, "", IIf(BankAmountDataTable(i).UPMultiClassType = UPMultiClassType.UPMCT5, True, False))
                Dim l_sremark As String = "Auto Capital Between Funds : (" & BankAmountDataTable(i).qFundCode & " & " & BankAmountDataTable(i).FG1 & " )"
            Next
        End If
        Return True
    End Function


    ''' <summary>
    ''' Stages each caller row not yet marked "Done" as a front-office CSH transaction under one new
    ''' "SEC" batch number. All staged rows are saved with one adapter Update, and doneNum counts
    ''' the rows staged.
    ''' </summary>
    Sub CapitalInjectionToUOT(ByRef dtCapital As DataTable, ByRef doneNum As Integer)
        Dim l_sBatchNum As String = RiskkRunNo(g_CompanyID, "SEC")
        Dim l_tblTrxAdapter As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
        Dim l_dtbTrx As New DsProGenFo.FoDORDAVIOTransactionTrnDataTable

        l_tblTrxAdapter.Connection = FendarenCommon.GetConnection

        Dim l_sTrnCode As String
        For i As Integer = 0 To dtCapital.Rows.Count - 1
            ' Rows marked "Done" are skipped, so a repeated call does not stage them again.
            If dtCapital(i).Item("Upload") <> "Done" Then
                l_sTrnCode = "CN"
                ' Only a positive UnitFaceValue gives CR; zero or negative gives CN.
                If dtCapital(i).Item("UnitFaceValue") > 0 Then l_sTrnCode = "CR"
                Dim l_drwTrx As DsProGenFo.FoDORDAVIOTransactionTrnRow = ClassIntegration.InitFoDORDAVIOTransactionTrnRow(l_dtbTrx)

                l_drwTrx.qBatchID = l_sBatchNum
                l_drwTrx.qFundCode = dtCapital(i).Item("qFundCode")
                l_drwTrx.qProductType = "CSH"
                l_drwTrx.qStockCode = dtCapital(i).Item("qStockCode")
                l_drwTrx.qTrnCode = l_sTrnCode
                l_drwTrx.qCPCode = dtCapital(i).Item("BankCode")
                l_drwTrx.qUniqueRef = dtCapital(i).Item("Remark")
                ' The settlement currency is the last three characters of the stock code, e.g.
                ' "USD" from "CAP*USD".
                l_drwTrx.SettCurrency = Microsoft.VisualBasic.Right(dtCapital(i).Item("qStockCode"), 3)
                l_drwTrx.UnitFaceValue = dtCapital(i).Item("UnitFaceValue")
                l_drwTrx.TranPrice = 1
                l_drwTrx.ExchgRateSF = 1
                l_drwTrx.GrossProceed = dtCapital(i).Item("UnitFaceValue")
                ' Gross keeps the signed amount, while net is the absolute amount less the sales
                ' charge. For example, -1000 with a sales charge of 10 gives gross -1000 and net
                ' 990.
                l_drwTrx.NetProceed = Math.Abs(dtCapital(i).Item("UnitFaceValue")) - dtCapital(i).Item("SalesCharge")
                l_drwTrx.ExpBrokerageFee = dtCapital(i).Item("SalesCharge")

                ' The accounting date is set to a fixed date literal, and UploadFlag "B" marks the
                ' row for the later upload step.
                l_drwTrx.AccDate = "1-1-3000"
                l_drwTrx.TradeDate = dtCapital(i).Item("TradeDate")
                l_drwTrx.SettleDate = dtCapital(i).Item("SettleDate")
                l_drwTrx.UploadFlag = "B"
                l_dtbTrx.Rows.Add(l_drwTrx)
                ' The caller's row is marked and counted while staging, before the single Update
                ' below runs.
                dtCapital(i).Item("Upload") = "Done"
                doneNum += 1
            End If
        Next
        ' All staged rows are written together; this method opens no TransactionScope of its own.
        l_tblTrxAdapter.Update(l_dtbTrx)
    End Sub

    ''' <summary>
    ''' Creates a temporary withdrawal process row, in status "W" and batch "N/A", for each selected
    ''' caller row still "Pending". The caller's row gets the new temp ID and "Waiting Approval",
    ''' and doneNum counts the rows created. Everything is saved in one 10-minute TransactionScope.
    ''' </summary>
    Sub UploadCYDATRAWithdrawal(ByRef dtCapital As DataTable, ByRef doneNum As Integer)
        Dim l_tblCshTrxAdapter As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        Dim l_dtbCshTrx As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
        Dim l_tblTmpAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        Dim l_tblAcMouAdapter As New DsProGenBoTableAdapters.sp_AccountMovementTableAdapter
        Dim l_tblMstAdapter As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim l_tblFundAdapter As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        l_tblCshTrxAdapter.Connection = FendarenCommon.GetConnection
        l_tblTmpAdapter.Connection = FendarenCommon.GetConnection
        l_tblAcMouAdapter.Connection = FendarenCommon.GetConnection
        l_tblMstAdapter.Connection = FendarenCommon.GetConnection
        l_tblFundAdapter.Connection = FendarenCommon.GetConnection
        Dim l_dtmToday As Date = GetBoBizDate(1, 0)
        Using scope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New TimeSpan(0, 10, 0))
            For i As Integer = 0 To dtCapital.Rows.Count - 1
                ' Both the Select tick and the Pending status are required, so rows already sent
                ' for approval are not duplicated.
                If dtCapital(i).Item("Select") = True Then
                    If dtCapital(i).Item("Status") = "Pending" Then

                        Dim l_drwTmp As DsProCshFo.TmpCYDATRAWithdrawalProcessRow = l_dtbTmp.NewTmpCYDATRAWithdrawalProcessRow
                        ' Each temp row gets its own "SEC" running number, which later calls use
                        ' to find it through GetDataByqTempTrnID.
                        l_drwTmp.qTempTrnID = RiskkRunNo(g_CompanyID, "SEC")
                        l_drwTmp.qBatchID = "N/A"
                        l_drwTmp.NotificationDate = dtCapital(i).Item("NotificationDate")
                        l_drwTmp.ProcessDate = "1-1-3000"
                        l_drwTmp.GenFeeDate = "1-1-3000"


                        l_drwTmp.qFundCode = dtCapital(i).Item("qFundCode")
                        l_drwTmp.GrossProceed = dtCapital(i).Item("Amount")
                        l_drwTmp.ExpBankCharges = 0
                        l_drwTmp.ExpMngFee = 0
                        l_drwTmp.ExpPerformanceFee = 0

                        ' All expenses start at zero, so net equals gross until GenWithdrawalFees
                        ' and the final upload overwrite them.
                        l_drwTmp.NetProceed = l_drwTmp.GrossProceed - l_drwTmp.ExpBankCharges - l_drwTmp.ExpMngFee - l_drwTmp.ExpPerformanceFee

                        l_drwTmp.Type = dtCapital(i).Item("Type")
                        ' "W" is the starting status; WithdrawalRequestApproveReject later sets
                        ' the caller's status and may move it to "S".
                        l_drwTmp.Status = "W"
                        l_drwTmp.ExchgRateToMYR = 1
                        l_drwTmp.MiddleExchangeRate = 1
                        l_drwTmp.GrossAmountMYR = 0
                        l_drwTmp.NetAmountMYR = 0
                        l_drwTmp.ExpBankChargesMYR = 0
                        l_drwTmp.PaymentMode = "N/A"
                        l_drwTmp.ChequeNo = ""
                        l_drwTmp.ChequeDate = "1-1-3000"
                        l_drwTmp.ReportDateOne = "1-1-3000"
                        l_drwTmp.ReportDateTwo = "1-1-3000"

                        l_drwTmp.Remarks = dtCapital(i).Item("Remark")
                        l_drwTmp.KeyInDate = FendarenUtility.G_dtSysNow
                        l_drwTmp.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        l_drwTmp.ProcessedDate = "1-1-3000"
                        l_drwTmp.ProcessedBy = "N/A"
                        l_drwTmp.ApproveDate = "1-1-3000"
                        l_drwTmp.ApprovedBy = "N/A"
                        l_drwTmp.RequestApproveDate = "1-1-3000"
                        l_drwTmp.RequestApprovedBy = "N/A"

                        ' The temp ID is written back so the caller's table can drive the later
                        ' request, batch, fee and final steps.
                        dtCapital(i).Item("qTempTrnID") = l_drwTmp.qTempTrnID
                        dtCapital(i).Item("Status") = "Waiting Approval"
                        l_dtbTmp.Rows.Add(l_drwTmp)
                        doneNum += 1
                    End If
                End If
            Next
            ' The cash reservation table saved here was created empty above; reservations are
            ' created in WithdrawalRequestApproveReject.
            l_tblTmpAdapter.Update(l_dtbTmp)
            l_tblCshTrxAdapter.Update(l_dtbCshTrx)
            scope.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Accrues month-end management and performance fees for every temp withdrawal row in
    ''' v_sBatchNum, records the fee date and fees on each row, and takes gross and net from the
    ''' matching caller rows. It saves the rows, then rolls the trial balance and NAV for each fund
    ''' on its fee date. Errors are logged locally and rethrown.
    ''' </summary>
    Sub GenWithdrawalFees(ByVal dtCapital As DataTable, ByVal v_sBatchNum As String)
        Dim l_tblTempAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        l_tblTempAdapter.Connection = FendarenCommon.GetConnection
        ' Rows are loaded by batch ID, so only rows put in this batch by
        ' CYDATRAWithdrawalBatchConfirmation get fees.
        l_dtbTmp = l_tblTempAdapter.GetDataByqBatchID(v_sBatchNum)


        Dim l_tblPosAdap As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        l_tblPosAdap.Connection = FendarenCommon.GetConnection()

        Dim l_dtmToday As Date = FendarenUtility.GetBoBizDate(1, 0)

        ' Month end, first day and last working day are all computed once from the current
        ' business date, not from each row's process date.
        Dim l_dtmEOM As New Date(l_dtmToday.Year, l_dtmToday.Month, Date.DaysInMonth(l_dtmToday.Year, l_dtmToday.Month))
        Dim l_dtmCur As Date = l_dtmToday
        Dim l_dtmFirstDay, l_dtmLastWDOfMonth As Date

        ' Both bounds come from WorkDay on the "MY" calendar: the first of the month with offset
        ' 0, and month end with offset 1.
        l_dtmFirstDay = WorkDay(New Date(l_dtmToday.Year, l_dtmToday.Month, 1), 0, "MY")
        l_dtmLastWDOfMonth = WorkDay(l_dtmEOM, 1, "MY")

        Dim l_tblFeeHisAdapter As New dsSDFAccountingTableAdapters.BoDORDAVIOFeeAccrualEOMHstTableAdapter
        l_tblFeeHisAdapter.Connection = FendarenCommon.GetConnection

        Dim l_clsAcct As New ClassAccounting
        Dim l_clsSODEOD As New ClassSODEOD

        Try
            If l_dtbTmp.Rows.Count > 0 Then
                For i As Integer = 0 To l_dtbTmp.Rows.Count - 1
                    ' A process date equal to month end moves to l_dtmLastWDOfMonth, and one
                    ' before l_dtmFirstDay moves up to it. Any other date is kept and becomes the
                    ' fee date.
                    l_dtmToday = l_dtbTmp(i).ProcessDate
                    If l_dtmToday = l_dtmEOM Then l_dtmToday = l_dtmLastWDOfMonth Else If l_dtmToday < l_dtmFirstDay Then l_dtmToday = l_dtmFirstDay
                    l_dtbTmp(i).GenFeeDate = l_dtmToday
                    ' PARTIAL rows accrue with "P" and their gross proceed; all other types accrue
                    ' with "F" and zero. If the accrual returns False the method exits at once,
                    ' before the Update below, so none of the batch's row changes are saved.
                    If l_dtbTmp(i).Type = "PARTIAL" Then
                        If Not l_clsAcct.GenPMEOMFeeAccrual(l_dtbTmp(i).qFundCode, l_dtmToday, 1, "P", l_dtmToday, l_dtbTmp(i).GrossProceed) Then Exit Sub
                    Else
                        If Not l_clsAcct.GenPMEOMFeeAccrual(l_dtbTmp(i).qFundCode, l_dtmToday, 1, "F", l_dtmToday, 0) Then Exit Sub
                    End If
                    Dim l_dtbFee As New dsSDFAccounting.BoDORDAVIOFeeAccrualEOMHstDataTable
                    ' The first fee history row for the fund on that date supplies the expected
                    ' fees; with no history the fees stay as they were.
                    l_dtbFee = l_tblFeeHisAdapter.GetDataByFundGrpNDate(g_CompanyID, l_dtbTmp(i).qFundCode, l_dtmToday, l_dtmToday)
                    If l_dtbFee.Rows.Count > 0 Then
                        l_dtbTmp(i).ExpMngFee = l_dtbFee(0).MngFee
                        l_dtbTmp(i).ExpPerformanceFee = l_dtbFee(0).PerfFee
                    End If
                    ' Gross and net are replaced from the caller's row with the same temp ID. The
                    ' first match wins, and without a match the stored values stay.
                    For x As Integer = 0 To dtCapital.Rows.Count - 1
                        If dtCapital(x).Item("qTempTrnID") = l_dtbTmp(i).qTempTrnID Then
                            l_dtbTmp(i).GrossProceed = dtCapital(x).Item("PureGrossAmount")
                            l_dtbTmp(i).NetProceed = dtCapital(x).Item("Amount")
                            Exit For
                        End If
                    Next

                Next i
                ' The rows are saved before rolling, so the rolls run after the updated rows are
                ' written.
                l_tblTempAdapter.Update(l_dtbTmp)
                ' Rolling runs per row, so a fund with several rows in the batch is rolled more
                ' than once.
                For i As Integer = 0 To l_dtbTmp.Rows.Count - 1

                    l_clsAcct.RollTB(l_dtbTmp(i).GenFeeDate, l_dtbTmp(i).qFundCode, Nothing)
                    l_clsSODEOD.RollNav(Nothing, l_dtbTmp(i).GenFeeDate, l_dtbTmp(i).qFundCode, "", "", 0)
                Next i
            End If


        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "GenWithdrawalFees")
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Books and completes each withdrawal in dtCapital. Rows still "A" are booked as CN capital
    ''' withdrawals; every "U" row is then updated with final amounts and rates, its reservation is
    ''' released and it is marked "T". Two bank-charge journal lines are added per row, and one FX
    ''' buy and sell pair is booked for the batch total, all in one 10-minute scope. The trial
    ''' balance and NAV are rolled afterwards, outside that scope. Errors are logged and rethrown.
    ''' </summary>
    Function UploadCYDATRAWithdrawalFinal(ByRef dtCapital As DataTable, _
                                      ByVal v_sCYDATRARate As Double, _
                                      ByVal v_sClientRate As Double) As Boolean
        Dim l_bolReturn As Boolean = False
        Dim l_objLastProcessDate As Object
        Try


            If dtCapital.Rows.Count > 0 Then
                Dim l_clsAcct As New ClassAccounting
                Dim l_clsSODEOD As New ClassSODEOD
                Dim l_tblTmpAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
                Dim l_tblCshTrxAdapter As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
                Dim l_tblManJouTrnAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                l_tblTmpAdapter.Connection = FendarenCommon.GetConnection
                l_tblCshTrxAdapter.Connection = FendarenCommon.GetConnection
                l_tblManJouTrnAdapter.Connection = FendarenCommon.GetConnection
                Dim l_dtbManJouTrn As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable()
                Dim l_sJournalID As String = RiskkRunNo(g_CompanyID, "JV")
                Dim l_dblIncomeTotal As Double = Nothing
                ' From the business date the method derives the first of the month and the day
                ' before it, the last day of the previous month. l_dtmAccDate is the date
                ' GetWeekDay returns for that day with argument 1.
                Dim l_dtmToday As Date = FendarenUtility.GetBoBizDate(1, 0)

                Dim l_dtmFirstDayOfMonth As New Date(l_dtmToday.Year, l_dtmToday.Month, 1)
                Dim l_dtmFinDateLastMonth, l_dtmAccDate As Date
                ' Set when any PARTIAL row is dated in an earlier month; it then moves the FX pair
                ' to l_dtmAccDate.
                Dim l_bolGenPMICP As Boolean

                l_dtmFinDateLastMonth = l_dtmFirstDayOfMonth.AddDays(-1)
                l_dtmAccDate = FendarenUtility.GetWeekDay(l_dtmFinDateLastMonth, 1)
                l_bolGenPMICP = False

                Dim l_tran As Transactions.TransactionScope
                l_tran = New Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, New System.TimeSpan(0, 10, 0))

                Using l_tran
                    For i As Integer = 0 To dtCapital.Rows.Count - 1
                        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
                        ' Each row's current temp record is re-read by its temp ID, so its stored
                        ' status decides whether it is booked, not the caller's copy.
                        l_dtbTmp = l_tblTmpAdapter.GetDataByqTempTrnID(dtCapital(i).Item("qTempTrnID"))
                        If l_dtbTmp.Rows.Count > 0 Then
                            Dim l_bolFinDateFlag As Boolean = False
                            ' A PARTIAL row whose process date is on or before the previous
                            ' month's last day is booked at l_dtmAccDate instead of its own
                            ' process date.
                            If dtCapital(i).Item("Type") = "PARTIAL" Then
                                If dtCapital(i).Item("ProcessDate") <= l_dtmFinDateLastMonth Then
                                    l_bolFinDateFlag = True
                                    l_bolGenPMICP = True
                                End If

                            End If
                            ' Booking always uses the CAP*USD stock, the "S:RHBB" FI and the "DF"
                            ' account. The temp ID goes in as the voucher ID, tying the position
                            ' row to the withdrawal.
                            If l_dtbTmp(0).Item("Status") = "A" Then
                                If l_bolFinDateFlag Then
                                    CapitalInjectionDriver(dtCapital(i).Item("qFundCode"), "CAP*USD", "S:RHBB", "DF", dtCapital(i).Item("Amount"), l_dtmAccDate, l_dtmAccDate, l_dtmAccDate, "CAPT", "CN", "", dtCapital(i).Item("Remark"), Nothing, dtCapital(i).Item("qTempTrnID"), False)
                                Else
                                    CapitalInjectionDriver(dtCapital(i).Item("qFundCode"), "CAP*USD", "S:RHBB", "DF", dtCapital(i).Item("Amount"), CType(dtCapital(i).Item("ProcessDate"), Date), CType(dtCapital(i).Item("ProcessDate"), Date), CType(dtCapital(i).Item("ProcessDate"), Date), "CAPT", "CN", "", dtCapital(i).Item("Remark"), Nothing, dtCapital(i).Item("qTempTrnID"), False)
                                End If
                                ' Setting "U" lets the same row fall through to the completion
                                ' block below in this pass; a row already "U" is completed without
                                ' booking again.
                                l_dtbTmp(0).Item("Status") = "U"
                            End If
                            If l_dtbTmp(0).Item("Status") = "U" Then

                                l_dtbTmp(0).GrossProceed = dtCapital(i).Item("PureGrossAmount")
                                l_dtbTmp(0).NetProceed = dtCapital(i).Item("Amount")

                                l_dtbTmp(0).ExpBankCharges = dtCapital(i).Item("ExpBankCharges")
                                l_dtbTmp(0).ExchgRateToMYR = v_sCYDATRARate
                                l_dtbTmp(0).MiddleExchangeRate = v_sClientRate
                                ' The gross MYR amount is net plus bank charges, rounded to two
                                ' places. For example, 4200 and 21 give 4221.00.
                                l_dtbTmp(0).GrossAmountMYR = System.Math.Round(dtCapital(i).Item("NetAmountMYR") + dtCapital(i).Item("ExpBankChargesMYR"), 2)
                                l_dtbTmp(0).ExpBankChargesMYR = dtCapital(i).Item("ExpBankChargesMYR")
                                l_dtbTmp(0).NetAmountMYR = dtCapital(i).Item("NetAmountMYR")

                                ' For PARTIAL rows ChequeNo still holds the reservation ID stored
                                ' at request approval. The reservation must therefore be deleted
                                ' before ChequeNo is overwritten with the real cheque number a few
                                ' lines below.
                                If dtCapital(i).Item("Type") = "PARTIAL" Then
                                    Dim l_dtbReserve As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
                                    l_dtbReserve = l_tblCshTrxAdapter.GetDataByqReserveID(g_CompanyID, l_dtbTmp(0).ChequeNo)
                                    If l_dtbReserve.Rows.Count > 0 Then
                                        l_dtbReserve(0).Delete()
                                        l_tblCshTrxAdapter.Update(l_dtbReserve)
                                    End If

                                End If
                                l_dtbTmp(0).PaymentMode = dtCapital(i).Item("PaymentMode")
                                l_dtbTmp(0).ChequeNo = dtCapital(i).Item("ChequeNo")
                                l_dtbTmp(0).ChequeDate = dtCapital(i).Item("ChequeDate")
                                l_dtbTmp(0).Remarks = dtCapital(i).Item("Remark")
                                l_dtbTmp(0).ReportDateOne = dtCapital(i).Item("ReportDateOne")
                                l_dtbTmp(0).ProcessedDate = FendarenUtility.G_dtSysNow
                                l_dtbTmp(0).ProcessedBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                                l_dtbTmp(0).Status = "T"
                                ' The USD income total sums net proceeds of completed rows only,
                                ' and it feeds both FX events.
                                l_dblIncomeTotal = l_dblIncomeTotal + l_dtbTmp(0).NetProceed
                                ' Each temp row is saved as soon as it is completed, inside the
                                ' shared scope.
                                l_tblTmpAdapter.Update(l_dtbTmp)

                                'JV
                                Dim l_strFundPrefix As String = FendarenUtility.GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", dtCapital(i).Item("qFundCode"), "")
                                ' Each row adds a debit and a matching credit of its bank charges
                                ' under one journal ID for the whole call. The GL codes are the
                                ' fund prefix plus fixed USD accounts, dated like the booking.
                                If l_bolFinDateFlag Then
                                    WithdrawalProcessMJAssign(l_dtbManJouTrn, dtCapital(i).Item("qFundCode"), l_dtmAccDate, dtCapital(i).Item("ExpBankCharges"), l_sJournalID, "Bank Charges(USD) - Withdrawal Process", l_strFundPrefix & "-USD000-710102")
                                    WithdrawalProcessMJAssign(l_dtbManJouTrn, dtCapital(i).Item("qFundCode"), l_dtmAccDate, -1 * dtCapital(i).Item("ExpBankCharges"), l_sJournalID, "Bank Charges(USD) - Withdrawal Process", l_strFundPrefix & "-USD000-500000")
                                Else
                                    WithdrawalProcessMJAssign(l_dtbManJouTrn, dtCapital(i).Item("qFundCode"), dtCapital(i).Item("ProcessDate"), dtCapital(i).Item("ExpBankCharges"), l_sJournalID, "Bank Charges(USD) - Withdrawal Process", l_strFundPrefix & "-USD000-710102")
                                    WithdrawalProcessMJAssign(l_dtbManJouTrn, dtCapital(i).Item("qFundCode"), dtCapital(i).Item("ProcessDate"), -1 * dtCapital(i).Item("ExpBankCharges"), l_sJournalID, "Bank Charges(USD) - Withdrawal Process", l_strFundPrefix & "-USD000-500000")
                                End If
                            End If
                            ' Tracks the latest process date among rows whose temp record exists;
                            ' it dates the FX pair when no back-dated rule applies.
                            If dtCapital(i).Item("ProcessDate") > l_objLastProcessDate Then
                                l_objLastProcessDate = dtCapital(i).Item("ProcessDate")
                            End If
                        End If
                    Next i
                    ' All journal lines are saved together after the loop, still inside the scope.
                    l_tblManJouTrnAdapter.Update(l_dtbManJouTrn)

                    Dim l_clsFX As New ClassFX
                    ' The FX pair books XP as the negative total at the CYDATRA rate and XS as the
                    ' positive total at the client rate. For example, a total of 1000 with rates
                    ' 4.20 and 4.25 gives -1000/-4200.00 and 1000/4250.00.
                    If l_bolGenPMICP AndAlso l_dtmAccDate > l_objLastProcessDate Then
                        ' The batch ID comes from the first caller row, so the whole table is
                        ' treated as one batch.
                        l_clsFX.ExecuteFRXEvt("", dtCapital(0).Item("qBatchID"), _
                                              "XP", "CYDATRA", l_dtmAccDate, l_dtmAccDate, "USD/MYR", "USD", "MYR", "USD", "N/A", _
                                              -1 * l_dblIncomeTotal, -1 * System.Math.Round((l_dblIncomeTotal * v_sCYDATRARate), 2), 0, v_sCYDATRARate, "", "", 0, True, 0, "", False, "")

                        l_clsFX.ExecuteFRXEvt("", dtCapital(0).Item("qBatchID"), _
                                              "XS", "CYDATRA", l_dtmAccDate, l_dtmAccDate, "USD/MYR", "USD", "MYR", "USD", "N/A", _
                                              l_dblIncomeTotal, System.Math.Round(l_dblIncomeTotal * v_sClientRate, 2), 0, v_sClientRate, "", "", 0, True, 0, "", False, "")
                    Else
                        l_clsFX.ExecuteFRXEvt("", dtCapital(0).Item("qBatchID"), _
                              "XP", "CYDATRA", l_objLastProcessDate, l_objLastProcessDate, "USD/MYR", "USD", "MYR", "USD", "N/A", _
                              -1 * l_dblIncomeTotal, -1 * System.Math.Round((l_dblIncomeTotal * v_sCYDATRARate), 2), 0, v_sCYDATRARate, "", "", 0, True, 0, "", False, "")

                        l_clsFX.ExecuteFRXEvt("", dtCapital(0).Item("qBatchID"), _
                                              "XS", "CYDATRA", l_objLastProcessDate, l_objLastProcessDate, "USD/MYR", "USD", "MYR", "USD", "N/A", _
                                              l_dblIncomeTotal, System.Math.Round(l_dblIncomeTotal * v_sClientRate, 2), 0, v_sClientRate, "", "", 0, True, 0, "", False, "")

                    End If

                    l_tran.Complete()
                End Using

                ' Rolling happens after the scope completes, and each row recomputes the same
                ' back-dating test to choose its roll date.
                For i As Integer = 0 To dtCapital.Rows.Count - 1
                    Dim EffectWD As Boolean = False
                    If dtCapital(i).Item("Type") = "PARTIAL" Then
                        If dtCapital(i).Item("ProcessDate") <= l_dtmFinDateLastMonth Then
                            EffectWD = True
                        End If
                    End If
                    If EffectWD Then
                        l_clsAcct.RollTB(l_dtmAccDate, dtCapital(i).Item("qFundCode"), Nothing)

                        l_clsSODEOD.RollNav(Nothing, l_dtmAccDate, dtCapital(i).Item("qFundCode"), "", "", 0)
                    Else
                        l_clsAcct.RollTB(dtCapital(i).Item("ProcessDate"), dtCapital(i).Item("qFundCode"), Nothing)

                        l_clsSODEOD.RollNav(Nothing, dtCapital(i).Item("ProcessDate"), dtCapital(i).Item("qFundCode"), "", "", 0)
                    End If
                Next
            End If
            l_bolReturn = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "UploadCYDATRAWithdrawalFinal")
            Throw
        End Try

        Return l_bolReturn
    End Function
    ''' <summary>
    ''' Adds one pending USD manual journal line for a fund, date, amount and GL code under the
    ''' given journal ID, then sets its BCC. Errors are logged locally and rethrown.
    ''' </summary>
    Sub WithdrawalProcessMJAssign(ByRef dtMJ As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable, _
                                  ByVal qFundCode As String, _
                                  ByVal accDate As Date, _
                                  ByVal amount As Double, _
                                  ByVal journalID As String, _
                                  ByVal desc As String, _
                                  ByVal glCode As String)
        Try
            Dim l_aRow As DsProGenBo.BoDORDAVIOManualJournalTrnRow = dtMJ.NewBoDORDAVIOManualJournalTrnRow
            Dim l_clsAcct As New ClassAccounting
            ' Each line gets its own "MAN" running number as its key, while JournalID groups the
            ' lines of one call.
            l_aRow.GLKey = RiskkRunNo(g_CompanyID, "MAN")
            l_aRow.JournalID = journalID
            l_aRow.GLCode = glCode
            l_aRow.qFundCode = qFundCode
            l_aRow.qCurrencyCode = "USD"
            l_aRow.AccDate = accDate
            l_aRow.Description = desc
            l_aRow.Amount = amount
            l_aRow.TrialBalanceRef = ""
            ' New lines enter as not unit-pricing and approval status "P", with a fixed approval
            ' date and "N/A" as approver.
            l_aRow.UnitPricingFlag = CommonFunctionOption.No
            l_aRow.ApprovalStatus = "P"
            l_aRow.AppDtTime = "1900-01-01"
            l_aRow.AppOrRejBy = "N/A"
            l_aRow.KeyInDate = FendarenUtility.G_dtSysNow
            l_aRow.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            l_aRow.AutoPostFlag = 0
            l_aRow.BCC = ""
            dtMJ.Rows.Add(l_aRow)
            ' BCC is computed from the row as added to the table, so this must follow Rows.Add; it
            ' reads the last row by index.
            dtMJ(dtMJ.Rows.Count - 1).BCC = l_clsAcct.MJWeKnowUDont(dtMJ(dtMJ.Rows.Count - 1))
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "WithdrawalProcessMJAssign")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Puts each selected caller row's temp record into batch v_sBatchID and returns unselected
    ''' ones to "N/A", in one 10-minute scope. GenWithdrawalFees then works only on the rows left in
    ''' the batch. Errors are logged and rethrown.
    ''' </summary>
    Sub CYDATRAWithdrawalBatchConfirmation(ByRef dtCapital As DataTable, ByRef v_sBatchID As String)
        Try
            If dtCapital.Rows.Count > 0 Then
                Dim l_tblTempAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
                l_tblTempAdapter.Connection = FendarenCommon.GetConnection
                Using l_tran As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New System.TimeSpan(0, 10, 0))
                    For i As Integer = 0 To dtCapital.Rows.Count - 1
                        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable()
                        l_dtbTmp = l_tblTempAdapter.GetDataByqTempTrnID(dtCapital(i).Item("qTempTrnID"))
                        If l_dtbTmp.Rows.Count > 0 Then
                            ' Unticking a row removes it from any batch it was in, because the ID
                            ' is overwritten with "N/A".
                            If dtCapital(i).Item("Select") = True Then
                                l_dtbTmp(0).qBatchID = v_sBatchID
                            Else
                                l_dtbTmp(0).qBatchID = "N/A"
                            End If
                            ' Each record is saved as it is changed; the scope makes the whole
                            ' batch assignment commit or roll back together.
                            l_tblTempAdapter.Update(l_dtbTmp)
                        End If

                    Next i
                    l_tran.Complete()
                End Using
            End If
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "CYDATRAWithdrawalBatchConfirmation")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Copies report date, payment mode, cheque number and cheque date from each caller row onto
    ''' its temp record, in one 10-minute scope. Errors are logged and rethrown.
    ''' </summary>
    Sub UpdateReportDate(ByVal dtCapital As DataTable)
        Try
            If dtCapital.Rows.Count > 0 Then
                Dim l_tblTempAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
                l_tblTempAdapter.Connection = FendarenCommon.GetConnection
                Using l_tran As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New System.TimeSpan(0, 10, 0))
                    For i As Integer = 0 To dtCapital.Rows.Count - 1
                        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable()
                        l_dtbTmp = l_tblTempAdapter.GetDataByqTempTrnID(dtCapital(i).Item("qTempTrnID"))
                        If l_dtbTmp.Rows.Count > 0 Then
                            l_dtbTmp(0).ReportDateOne = dtCapital(i).Item("ReportDateOne")
                            l_dtbTmp(0).PaymentMode = dtCapital(i).Item("PaymentMode")
                            ' For PARTIAL rows, ChequeNo on the temp record is the key
                            ' WithdrawalApproveReject and the final upload use to find the cash
                            ' reservation, so the value written here replaces that key.
                            l_dtbTmp(0).ChequeNo = dtCapital(i).Item("ChequeNo")
                            l_dtbTmp(0).ChequeDate = dtCapital(i).Item("ChequeDate")
                        End If
                        l_tblTempAdapter.Update(l_dtbTmp)
                    Next i
                    l_tran.Complete()
                End Using
            End If
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "UpdateReportDate")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sets v_sStatus and the approver on each selected temp record. When the status is "C" it also
    ''' releases the PARTIAL reservation or clears the fund's withdrawal flag, deletes the fee
    ''' accrual and unit-pricing journals for the process date, and rolls the trial balance and NAV.
    ''' All of this runs in one 10-minute scope; errors are logged and rethrown.
    ''' </summary>
    Sub WithdrawalApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String)
        Try
            If dtCapital.Rows.Count > 0 Then
                Dim l_tran As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New System.TimeSpan(0, 10, 0))
                Using l_tran
                    Dim l_tblTmpAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
                    Dim l_tblCshTrxAdapter As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
                    Dim l_tblManJouTrnAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                    Dim l_tblFeeAcrAdapter As New dsSDFAccountingTableAdapters.BoDORDAVIOFeeAccrualEOMHstTableAdapter
                    Dim l_tblFundSDFAdapter As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
                    l_tblTmpAdapter.Connection = FendarenCommon.GetConnection
                    l_tblCshTrxAdapter.Connection = FendarenCommon.GetConnection
                    l_tblManJouTrnAdapter.Connection = FendarenCommon.GetConnection
                    l_tblFeeAcrAdapter.Connection = FendarenCommon.GetConnection
                    l_tblFundSDFAdapter.Connection = FendarenCommon.GetConnection
                    Dim l_clsAcct As New ClassAccounting
                    Dim l_clsSODEOD As New ClassSODEOD

                    For i As Integer = 0 To dtCapital.Rows.Count - 1
                        If dtCapital(i).Item("Select") = True Then
                            Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable()
                            l_dtbTmp = l_tblTmpAdapter.GetDataByqTempTrnID(dtCapital(i).Item("qTempTrnID"))
                            If l_dtbTmp.Rows.Count > 0 Then
                                ' Any status string is accepted here; only "C" triggers the
                                ' reversal below.
                                l_dtbTmp(0).Status = v_sStatus
                                l_dtbTmp(0).ApprovedBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                                l_dtbTmp(0).ApproveDate = FendarenUtility.G_dtSysNow
                            End If
                            l_tblTmpAdapter.Update(l_dtbTmp)
                            ' Cancelling reverses what request approval set up: the reservation
                            ' for PARTIAL rows, or the fund's withdrawal flag for the other types.
                            If v_sStatus = "C" Then
                                ' The reservation is found by the ID kept in ChequeNo, so this
                                ' depends on ChequeNo not having been replaced since request
                                ' approval.
                                If l_dtbTmp(0).Type = "PARTIAL" Then
                                    Dim l_dtbReserve As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
                                    l_dtbReserve = l_tblCshTrxAdapter.GetDataByqReserveID(g_CompanyID, l_dtbTmp(0).ChequeNo)
                                    If l_dtbReserve.Rows.Count > 0 Then
                                        l_dtbReserve(0).Delete()
                                        l_tblCshTrxAdapter.Update(l_dtbReserve)
                                    End If
                                Else
                                    ' WithdrawalFlag is reset to 0, undoing the 1 set for
                                    ' non-PARTIAL requests in WithdrawalRequestApproveReject.
                                    Dim l_dtbFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
                                    l_dtbFund = l_tblFundSDFAdapter.GetDataByCode(l_dtbTmp(0).qFundCode)
                                    If l_dtbFund.Rows.Count > 0 Then
                                        l_dtbFund(0).WithdrawalFlag = 0
                                        l_tblFundSDFAdapter.Update(l_dtbFund)
                                    End If

                                End If
                                ' Only the first fee accrual row for the fund on the process date
                                ' is deleted.
                                Dim l_dtbFee As New dsSDFAccounting.BoDORDAVIOFeeAccrualEOMHstDataTable
                                l_dtbFee = l_tblFeeAcrAdapter.GetDataByFundGrpNDate(g_CompanyID, l_dtbTmp(0).qFundCode, l_dtbTmp(0).ProcessDate, l_dtbTmp(0).ProcessDate)
                                If l_dtbFee.Rows.Count > 0 Then
                                    l_dtbFee(0).Delete()
                                    l_tblFeeAcrAdapter.Update(l_dtbFee)
                                End If
                                ' Manual journals for the fund on the process date are deleted for
                                ' unit pricing flags 6 and 8.
                                l_tblManJouTrnAdapter.DeleteByFundByAccDateByUnitPricingFlag(l_dtbTmp(0).qFundCode, l_dtbTmp(0).ProcessDate, 6)
                                l_tblManJouTrnAdapter.DeleteByFundByAccDateByUnitPricingFlag(l_dtbTmp(0).qFundCode, l_dtbTmp(0).ProcessDate, 8)

                                ' The trial balance and NAV are rerolled for the process date so
                                ' they reflect the removed fee and journals.
                                l_clsAcct.RollTB(l_dtbTmp(0).ProcessDate, l_dtbTmp(0).qFundCode, Nothing)

                                l_clsSODEOD.RollNav(Nothing, l_dtbTmp(0).ProcessDate, l_dtbTmp(0).qFundCode, "", "", 0)

                            End If
                        End If
                    Next i
                    l_tran.Complete()
                End Using
            End If
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "WithdrawalApproveReject")
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Records request approval (v_sStatus, approver, time) on each selected temp record. With
    ''' status "P" it sets up the withdrawal: a cash reservation for PARTIAL rows, or the fund's
    ''' withdrawal flag for the others. It then moves the record to "S", with a process date, when
    ''' the fund can cover it. Reservations are saved together after the loop, all in one 10-minute
    ''' scope; errors are logged and rethrown.
    ''' </summary>
    Sub WithdrawalRequestApproveReject(ByVal dtCapital As DataTable, ByVal v_sStatus As String)

        Dim l_tblCshTrxAdapter As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        Dim l_dtbCshTrx As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable

        Dim l_tblAcMouAdapter As New DsProGenBoTableAdapters.sp_AccountMovementTableAdapter
        Dim l_tblMstAdapter As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim l_tblFundAdapter As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        l_tblCshTrxAdapter.Connection = FendarenCommon.GetConnection
        l_tblAcMouAdapter.Connection = FendarenCommon.GetConnection
        l_tblMstAdapter.Connection = FendarenCommon.GetConnection
        l_tblFundAdapter.Connection = FendarenCommon.GetConnection
        ' The process date window is based on the business date: month end moves to the last
        ' working day, and dates before the first working day move up to it.
        Dim l_dtmToday As Date = GetBoBizDate(1, 0)
        Dim l_dtmEOM As New Date(l_dtmToday.Year, l_dtmToday.Month, Date.DaysInMonth(l_dtmToday.Year, l_dtmToday.Month))
        Dim l_dtmFirstDay, l_dtmLastWDOfMonth As Date

        l_dtmFirstDay = WorkDay(New Date(l_dtmToday.Year, l_dtmToday.Month, 1), 0, "MY")
        l_dtmLastWDOfMonth = WorkDay(l_dtmEOM, 1, "MY")
        Try
            If dtCapital.Rows.Count > 0 Then
                Dim l_tblTmpAdapter As New DsProCshFoTableAdapters.TmpCYDATRAWithdrawalProcessTableAdapter
                l_tblTmpAdapter.Connection = FendarenCommon.GetConnection
                Using l_tran As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New System.TimeSpan(0, 10, 0))
                    For i As Integer = 0 To dtCapital.Rows.Count - 1
                        Dim l_dtbTmp As New DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable()
                        l_dtbTmp = l_tblTmpAdapter.GetDataByqTempTrnID(dtCapital(i).Item("qTempTrnID"))
                        If l_dtbTmp.Rows.Count > 0 Then
                            ' Unselected rows are saved back unchanged.
                            If dtCapital(i).Item("Select") = True Then
                                l_dtbTmp(0).Status = v_sStatus
                                l_dtbTmp(0).RequestApprovedBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                                l_dtbTmp(0).RequestApproveDate = FendarenUtility.G_dtSysNow
                                If v_sStatus = "P" Then
                                    If dtCapital(i).Item("Type") = "PARTIAL" Then
                                        ' The reservation books the amount as a negative USD
                                        ' figure from the notification date. For example, 1000
                                        ' becomes -1000, and it stays open until a fixed date
                                        ' literal.
                                        Dim l_drwReserve As DsProCshBo.BoDORDAVIOCashReservationTrnRow = l_dtbCshTrx.NewBoDORDAVIOCashReservationTrnRow

                                        l_drwReserve.qReserveID = FendarenUtility.RiskkRunNo(g_CompanyID, "RCH")
                                        l_drwReserve.qFundCode = dtCapital(i).Item("qFundCode")
                                        l_drwReserve.qCurrencyCode = "USD"
                                        l_drwReserve.Remarks = "Withdrawal Process - Cash Reservation"
                                        l_drwReserve.Amount = -1 * Math.Abs(CDec(dtCapital(i).Item("Amount")))
                                        l_drwReserve.ReserveDate = dtCapital(i).Item("NotificationDate")
                                        l_drwReserve.ReserveDateTill = "1-1-3000"
                                        l_drwReserve.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                                        l_drwReserve.KeyInDate = FendarenUtility.G_dtSysNow
                                        ' The reservation ID is kept in ChequeNo; cancel and final
                                        ' upload both use it to find and delete the reservation.
                                        l_dtbTmp(0).ChequeNo = l_drwReserve.qReserveID
                                        l_dtbCshTrx.Rows.Add(l_drwReserve)
                                        Dim l_dtbAcMou As New DsProGenBo.sp_AccountMovementDataTable
                                        ' Account movements for the fund on the business date
                                        ' decide whether the partial withdrawal can proceed.
                                        l_dtbAcMou = l_tblAcMouAdapter.GetDataforAccountMovement(l_dtmToday, l_dtmToday, dtCapital(i).Item("qFundCode"))
                                        If l_dtbAcMou.Rows.Count > 0 Then
                                            Dim l_dblGLType As Double = 0
                                            For j As Integer = 0 To l_dtbAcMou.Rows.Count - 1
                                                ' Only the last six characters of each GL code are
                                                ' tested, and codes starting with 2, 3 or 5 add
                                                ' their end balance. For example,
                                                ' "...-USD000-500000" gives "500000", which counts.
                                                Dim l_sGLType As String = l_dtbAcMou(j).GLCode.ToString.Remove(0, l_dtbAcMou(j).GLCode.ToString.Length - 6)
                                                If l_sGLType.StartsWith("2") OrElse l_sGLType.StartsWith("3") OrElse l_sGLType.StartsWith("5") Then
                                                    l_dblGLType += l_dtbAcMou(j).EndBal
                                                End If
                                            Next j
                                            ' If those balances cover the requested amount, the
                                            ' row moves to "S" with a process date; otherwise it
                                            ' keeps v_sStatus.
                                            If l_dblGLType >= dtCapital(i).Item("Amount") Then
                                                l_dtbTmp(0).Status = "S"
                                                ' On month end the process date is the last working
                                                ' day; otherwise it is the later of the first
                                                ' working day and the business date.
                                                If l_dtmEOM = l_dtmToday Then
                                                    l_dtbTmp(0).ProcessDate = l_dtmLastWDOfMonth
                                                Else
                                                    If l_dtmFirstDay > l_dtmToday Then l_dtbTmp(0).ProcessDate = l_dtmFirstDay Else l_dtbTmp(0).ProcessDate = l_dtmToday
                                                End If
                                            End If
                                        End If

                                    Else
                                        ' For non-PARTIAL withdrawals the fund's WithdrawalFlag is
                                        ' set to 1; a cancel resets it to 0.
                                        Dim l_dtbFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
                                        l_dtbFund = l_tblFundAdapter.GetDataByCode(dtCapital(i).Item("qFundCode"))
                                        If l_dtbFund.Rows.Count > 0 Then
                                            l_dtbFund(0).WithdrawalFlag = 1
                                            l_tblFundAdapter.Update(l_dtbFund)
                                        End If
                                        Dim l_dtbMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                                        ' A full withdrawal moves to "S" only when the fund has no
                                        ' EQT position master rows left; it takes the same process
                                        ' date rule as above.
                                        l_dtbMst = l_tblMstAdapter.GetDataByMstFundProduct(dtCapital(i).Item("qFundCode"), "EQT")
                                        If l_dtbMst.Rows.Count = 0 Then
                                            l_dtbTmp(0).Status = "S"
                                            If l_dtmEOM = l_dtmToday Then
                                                l_dtbTmp(0).ProcessDate = l_dtmLastWDOfMonth
                                            Else
                                                If l_dtmFirstDay > l_dtmToday Then l_dtbTmp(0).ProcessDate = l_dtmFirstDay Else l_dtbTmp(0).ProcessDate = l_dtmToday
                                            End If
                                        End If
                                    End If

                                End If

                            End If
                            l_tblTmpAdapter.Update(l_dtbTmp)
                        End If
                    Next i
                    ' All new reservations are saved in one Update after the loop, inside the same
                    ' scope as the status changes.
                    l_tblCshTrxAdapter.Update(l_dtbCshTrx)
                    l_tran.Complete()
                End Using
            End If
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "WithdrawalRequestApproveReject")
            Throw
        End Try
    End Sub

End Class
End Namespace
