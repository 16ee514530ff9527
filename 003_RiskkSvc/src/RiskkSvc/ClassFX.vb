' Books foreign-exchange deals for funds as position transactions and can settle them
' automatically. The batch entry points FRXMultipleEvents, FRXEvent, AddMultiFRXTrn,
' FOEQTAutoFRXTrn and FRXBatchUpload wrap their rows in one TransactionScope, so a failure on any
' row rolls back the whole batch. For each row they work out the buy and sell currencies and
' amounts, then hand the deal to ExecuteFRXEvt. ExecuteFRXEvt derives or creates a currency-pair
' security, picks the custodian, signs the amounts against the settle currency, fills the row
' through UpdateFRXTrn, commits it and may settle it. ExecuteFRXModule instead books a deal as a
' paired capital-in and capital-withdrawal through ExecuteCapModule, and ReverseFRXEvent undoes
' existing events.
Imports System.ServiceModel
Imports System.Transactions
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassFX
    Inherits ClassCapital
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Books a deal as two capital movements in one scope: a capital-in leg for the buy currency,
    ''' with the ID suffixed "I", and a capital-withdrawal leg for the sell currency, suffixed "W".
    ''' Each leg can be auto-settled. The fund-currency value is taken straight from whichever leg
    ''' is already in fund currency, or converted from the buy amount otherwise.
    ''' </summary>
    Public Sub ExecuteFRXModule(ByVal v_sTrnID As String, ByVal v_sFundCode As String, _
    ByVal v_sBuyCurrCode As String, ByVal v_sFI As String, _
    ByVal v_sBuyBankAccNo As String, _
    ByVal v_dbBuyRetailAmount As Double, _
    ByVal BuyWSAmt As Double, _
    ByVal v_sRemarks As String, _
    ByVal v_sSettleCurr As String, ByVal v_sBuyTrnCode As String, ByVal v_sSellCurrCode As String, _
    ByVal v_sSellBankAccNo As String, _
    ByVal v_dbSellRetailAmount As Double, _
    ByVal SellWSAmt As Double, _
     ByVal v_sSellTrnCode As String, _
    ByVal v_bBuyAutoSettle As Boolean, _
     ByVal v_bSellAutoSettle As Boolean, _
     ByVal v_iCycle As Integer, _
    ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, _
    ByVal v_sStockCode As String, _
    ByVal v_dbWSExchangeRate As Double, _
    ByVal v_dbRetailExchangeRate As Double, _
    ByVal v_dbWSProfit As Double)

        Dim dbFundCurrProceed As Double = 0 'fund curr amount
        Dim dbFundCurrExchgRate As Double = 0
        Dim sFundCurr As String = ""
        Dim sErrMsg As String = ""
        Dim sMsgForRecord As String = ""
        Dim sBuyBankControl As String = ""
        Dim sSellBankControl As String = ""
        Dim dbBuyProceedExchgRate As Double = 0
        Dim dbSellProceedExchgRate As Double = 0
        Dim iFXSource As Integer = 1
        Dim ClsSettle As New ClassSettlement

        sFundCurr = GetFundCurrency(v_sFundCode)

        iFXSource = GetFundFxSource(v_sFundCode)

        ' When exactly one leg is in fund currency, that leg's retail amount is the fund-currency
        ' value as it stands. For example, fund SGD, buy USD 1000, sell SGD 1350 gives 1350.
        ' dbFundCurrExchgRate receives the same amount, not a rate.
        If (v_sSellCurrCode = sFundCurr And v_sBuyCurrCode <> sFundCurr) Then
            dbFundCurrProceed = v_dbSellRetailAmount
            dbFundCurrExchgRate = v_dbSellRetailAmount
        ElseIf (v_sBuyCurrCode = sFundCurr And v_sSellCurrCode <> sFundCurr) Then
            dbFundCurrProceed = v_dbBuyRetailAmount
            dbFundCurrExchgRate = v_dbBuyRetailAmount
        End If

        ' When neither leg is in fund currency, the buy amount is converted at the trade-date rate
        ' and rounded to 2 decimals, half away from zero, so 1000 at 1.3457 gives 1345.70. When
        ' both legs are in fund currency, the buy amount is only rounded. These cases don't
        ' overlap the two above, so exactly one branch sets the value for any currency
        ' combination.
        If (v_sBuyCurrCode <> sFundCurr And v_sSellCurrCode <> sFundCurr) Then
            dbFundCurrProceed = Math.Round(v_dbBuyRetailAmount * GetExchgRate(v_dtTradeDate, v_sBuyCurrCode, sFundCurr, 1, "T", 3, sErrMsg, sMsgForRecord, iFXSource), 2, MidpointRounding.AwayFromZero)
            dbFundCurrExchgRate = dbFundCurrProceed
        ElseIf (v_sBuyCurrCode = sFundCurr And v_sSellCurrCode = sFundCurr) Then
            dbFundCurrProceed = Math.Round(v_dbBuyRetailAmount, 2, MidpointRounding.AwayFromZero)
            dbFundCurrExchgRate = dbFundCurrProceed
        End If


        ' A non-blank sMsgForRecord after the conversion aborts the deal before any leg is
        ' written.
        If Trim(sMsgForRecord) <> "" Then
            Throw New Exception(sMsgForRecord)
        End If

        ' Leg rates against the fund currency use the last business date derived from the trade
        ' date, not the trade date itself, and ignore any message.
        dbBuyProceedExchgRate = GetExchgRate(GetLstBizDateByDate(v_dtTradeDate), v_sBuyCurrCode, sFundCurr, 1, "", 1, "", "", iFXSource)
        dbSellProceedExchgRate = GetExchgRate(GetLstBizDateByDate(v_dtTradeDate), v_sSellCurrCode, sFundCurr, 1, "", 1, "", "", iFXSource)


        ' Both legs and their settlements share this scope, so an exception before Complete rolls
        ' all of them back.
        Using DBScope As New TransactionScope

            ' The capital-in leg carries the absolute buy amount, buy bank account, wholesale
            ' amount, both rates and the wholesale profit. sBuyBankControl is handed in here and
            ' then used as the record that AutoSettle settles.
            ExecuteCapModule(False, v_sTrnID & "I", v_iCycle, True, v_dtSettleDate, "CI", v_sFundCode, v_sStockCode, _
           v_dtTradeDate, "CAPT", Math.Abs(v_dbBuyRetailAmount), v_dtSettleDate, v_sBuyBankAccNo, G_dtSysNow, v_sRemarks, ServiceSecurityContext.Current.PrimaryIdentity.Name, dbBuyProceedExchgRate, dbFundCurrProceed, BuyWSAmt, v_dbWSExchangeRate, v_dbRetailExchangeRate, v_dbWSProfit, v_sFI, "FRX", sBuyBankControl, "", v_sBuyCurrCode, _
           0.0, 0.0, "", False)

            If v_bBuyAutoSettle Then
                ' The buy leg is settled with a positive amount; the sell leg below passes a
                ' negative one.
                ClsSettle.AutoSettle(sBuyBankControl, Math.Abs(v_dbBuyRetailAmount), 0.0, True, v_dtSettleDate, "DDT", _
                                     "", "AUTO SETTLEMENT ", True)
            End If

            sBuyBankControl = Left(sBuyBankControl, Len(sBuyBankControl) - 1)

            ' The withdrawal leg carries no wholesale pricing (wholesale rate 0, retail rate 1,
            ' profit 0). It uses dbFundCurrExchgRate, which holds the same amount as
            ' dbFundCurrProceed.
            ExecuteCapModule(False, v_sTrnID & "W", v_iCycle, True, v_dtSettleDate, "CW", v_sFundCode, v_sStockCode, _
             v_dtTradeDate, "CAPT", Math.Abs(v_dbSellRetailAmount), v_dtSettleDate, v_sSellBankAccNo, G_dtSysNow, v_sRemarks, ServiceSecurityContext.Current.PrimaryIdentity.Name, dbSellProceedExchgRate, dbFundCurrExchgRate, SellWSAmt, 0.0, 1.0, 0.0, v_sFI, "FRX", sSellBankControl, "", v_sSellCurrCode, 0.0, 0.0, "", False)

            If v_bSellAutoSettle Then
                ClsSettle.AutoSettle(sSellBankControl, -Math.Abs(v_dbSellRetailAmount), 0.0, True, v_dtSettleDate, "DDT", _
                                     "", "AUTO SETTLEMENT ", True)
            End If

            DBScope.Complete()

        End Using

    End Sub


    ''' <summary>
    ''' Books each DataTable row as a separate FRX event under one shared parcel number, all in one
    ''' scope. When v_bEdit is True nothing happens.
    ''' </summary>
    Public Sub FRXMultipleEvents(ByVal v_DT As DataTable, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)

        Dim v_sGroupID As String
        Dim iRows As Integer
        Dim SplitStr() As String
        Dim BuyCurr As String
        Dim SellCurr As String

        If v_bEdit = False Then

            ' The five-minute timeout covers the whole batch, and the Required option joins any
            ' ambient transaction.
            Dim DBScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))

            v_sGroupID = RiskkRunNo(g_CompanyID, "PCL")

            iRows = v_DT.Rows.Count

            Using DBScope

                For i As Integer = 0 To v_DT.Rows.Count - 1

                    ' The pair is read as "BASE/QUOTE". XP buys the base and sells the quote, and
                    ' any other code does the reverse, so "USD/SGD" as XP buys USD and sells SGD.
                    ' A pair without "/" makes SplitStr(1) fail, which rolls back the batch.
                    SplitStr = v_DT(i).Item("CurrencyPair").ToString().Split("/")

                    If CType(v_DT(i)("qTrnCode"), String) = "XP" Then
                        BuyCurr = SplitStr(0)
                        SellCurr = SplitStr(1)
                        Else : BuyCurr = SplitStr(1)
                        SellCurr = SplitStr(0)
                    End If

                    ' The empty trade ID makes ExecuteFRXEvt draw a new number. The quote currency
                    ' becomes the settle currency, qCPCode becomes the counterparty, and the
                    ' retail rate fills both the wholesale and the retail rate.
                    ExecuteFRXEvt("", v_sGroupID, CType(v_DT(i)("qTrnCode"), String), CType(v_DT(i)("qFundCode"), String), CType(v_DT(i)("TradeDate"), Date), CType(v_DT(i)("SettleDate"), Date), CType(v_DT(i)("CurrencyPair"), String), BuyCurr, SellCurr, SplitStr(1), CType(v_DT(i)("qCPCode"), String), CType(v_DT(i)("BuyAmt"), Double), CType(v_DT(i)("SellAmt"), Double), CType(v_DT(i)("ExchgRateRetail"), Double), CType(v_DT(i)("ExchgRateRetail"), Double), CType(v_DT(i)("Remarks"), String), CType(v_DT(i)("qStockCode"), String), CType(v_DT(i)("WSProfit"), Double), v_bAutoSettle)


                Next i

                DBScope.Complete()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Books one FRX deal split across funds. The trade details come from the parameters, and each
    ''' row supplies the fund, amounts, rate, remarks and profit. In edit mode the events for all
    ''' rows are reversed, and the deal is re-booked from the first row only, keeping that row's
    ''' qGroupID.
    ''' </summary>
    Public Sub FRXEvent(ByVal v_DT As DataTable, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sBuyCurrCode As String, ByVal v_sSellCurrCode As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_dWSExchangeRate As Double, ByVal v_sStockCode As String, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)

        Dim v_sGroupID As String
        Dim iCount As Integer

        If v_bEdit = False Then
            Dim DBScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
            ' One parcel number groups every fund's event.
            v_sGroupID = RiskkRunNo(g_CompanyID, "PCL")

            Using DBScope

                For i As Integer = 0 To v_DT.Rows.Count - 1

                    ExecuteFRXEvt("", v_sGroupID, v_sTrnCode, CType(v_DT(i)("qFundCode"), String), v_dtTradeDate, v_dtSettleDate, v_sCurrencyPair, v_sBuyCurrCode, v_sSellCurrCode, v_sSettleCurr, v_sFI, CType(v_DT(i)("BuyAmt"), Double), CType(v_DT(i)("SellAmt"), Double), v_dWSExchangeRate, CType(v_DT(i)("ExchgRateRetail"), Double), CType(v_DT(i)("Remarks"), String), v_sStockCode, CType(v_DT(i)("WSProfit"), Double), v_bAutoSettle)


                Next i

                DBScope.Complete()
            End Using
        Else

            ' Reversal and re-booking commit or roll back together, because ReverseFRXEvent's own
            ' Required scope joins this one.
            Using DBScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
                ' The trade date is passed as both the accounting date and the reversal date.
                ReverseFRXEvent(v_DT, v_dtTradeDate, v_dtTradeDate)
                ExecuteFRXEvt("", CType(v_DT(0)("qGroupID"), String), v_sTrnCode, CType(v_DT(0)("qFundCode"), String), v_dtTradeDate, v_dtSettleDate, v_sCurrencyPair, v_sBuyCurrCode, v_sSellCurrCode, v_sSettleCurr, v_sFI, CType(v_DT(0)("BuyAmt"), Double), CType(v_DT(0)("SellAmt"), Double), v_dWSExchangeRate, CType(v_DT(0)("ExchgRateRetail"), Double), CType(v_DT(0)("Remarks"), String), v_sStockCode, CType(v_DT(0)("WSProfit"), Double), v_bAutoSettle)
                DBScope.Complete()
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Books a single FRX position transaction from unsigned amounts, setting the signs against the
    ''' settle currency. v_iUPSwitch is stored as the transaction method, and v_qMasterID overrides
    ''' the master ID. v_bMCFXInSubClass together with v_sMCUPTrnType redirects two GL accounts
    ''' before commit.
    ''' </summary>
    Public Sub ExecuteFRXEvt(ByVal v_sTrnID As String, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sBuyCurrCode As String, ByVal v_sSellCurrCode As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_dBuyRetailAmount As Double, ByVal v_dSellRetailAmount As Double, ByVal v_dWSExchangeRate As Double, ByVal v_dRetailExchangeRate As Double, ByVal v_sRemarks As String, ByVal v_sStockCode As String, ByVal v_dWSProfit As Double, ByVal v_bAutoSettle As Boolean, Optional ByVal v_iUPSwitch As Int16 = 0, Optional ByVal v_qMasterID As String = "", Optional ByVal v_bMCFXInSubClass As Boolean = False, Optional ByVal v_sMCUPTrnType As String = "")

        Dim oTran As New ClassTransaction

        ' AddTran fills this typed table and CommitTran writes it; the GL override and AutoSettle
        ' then read its rows.
        Dim oDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim drTran As DsProGenBo.BoDORDAVIOPositionTrnRow

        ' An empty ID draws a fresh FRX run number, while callers that pre-assign one, such as
        ' AddMultiFRXTrn, keep theirs.
        If v_sTrnID = "" Then
            v_sTrnID = RiskkRunNo(g_CompanyID, "FRX")
        End If

        Dim sRoundCurrCode As String
        Dim iCost As Double
        Dim dbCashProceed As Double
        Dim dbNetProceed As Double
        Dim SplitStr() As String


        ' Without a stock code, a security code is built from the two currencies sorted
        ' alphabetically plus the counterparty. Buying EUR against USD and the reverse therefore
        ' share one code: "CUR*EUR*USD*" followed by v_sFI.
        If v_sStockCode = "" AndAlso (v_sBuyCurrCode <> "" And v_sSellCurrCode <> "") Then
            SplitStr = v_sCurrencyPair.Split("/")
            Dim currArr(1) As String

            currArr(0) = v_sBuyCurrCode
            currArr(1) = v_sSellCurrCode

            Array.Sort(currArr)
            v_sStockCode = "CUR*" & currArr(0).ToString & "*" & currArr(1).ToString & "*" & v_sFI

            ' The security is created on first use, with the pair's first currency from
            ' v_sCurrencyPair passed to AutoCreateSecurity. A failed creation aborts the event.
            If CheckRecExist("qStockCode", v_sStockCode, "aaDORDAVIOSecuritySdf", "") = False Then
                If Not AutoCreateSecurity(v_sStockCode, v_sStockCode, "FX Between " & currArr(0).ToString & currArr(1).ToString & " With " & v_sFI, "FRX", "FRX", v_sFI, SplitStr(0), "000", "CSH", "CUR", 0, True, "", "", 0, Nothing, 0.0, -1) Then
                    Throw New System.Exception("Fail to create FRX security: " & v_sStockCode)
                End If
            End If
        End If

        drTran = oTran.InitTranDR(oDT)
        Dim sBankCode As String
        Dim sCurrencyCountry As String
        ' The country of the settle currency selects the fund's custodian for that country.
        sCurrencyCountry = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sSettleCurr, "")


        ' A custodian lookup result of "0" falls back to the fund's own qCPCode. IIf evaluates all
        ' its arguments, so the fund lookup always runs and the custodian query runs twice.
        sBankCode = IIf(RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & Replace(sCurrencyCountry, "'", "''") & "'") = "0", RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "").ToString(), RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & Replace(sCurrencyCountry, "'", "''") & "'")).ToString()


        ' A zero retail rate is rejected before any amounts are set on the row.
        If v_dRetailExchangeRate = 0 Then
            Throw New Exception("Exchange Rate can't be zero")
        End If

        ' Signs follow the settle-currency leg, and the buy side is always positive. For example,
        ' buy USD 1000, sell SGD 1350, settle SGD, profit 5 gives iCost 1000, cash proceed -1350
        ' and net -1345. Settling in the buy currency flips this: iCost is minus the sell amount,
        ' cash is the buy amount, and net is the buy amount minus the profit. A settle currency
        ' matching neither leg takes the Else branch.
        If v_sBuyCurrCode = v_sSettleCurr Then
            ' sRoundCurrCode is the non-settle currency code; v_sFI keeps the counterparty.
            sRoundCurrCode = v_sSellCurrCode
            iCost = -v_dSellRetailAmount
            dbCashProceed = v_dBuyRetailAmount
            dbNetProceed = v_dBuyRetailAmount - v_dWSProfit
            Else : sRoundCurrCode = v_sBuyCurrCode
            iCost = v_dBuyRetailAmount
            dbCashProceed = -v_dSellRetailAmount
            dbNetProceed = -v_dSellRetailAmount + v_dWSProfit
        End If

        ' In UpdateFRXTrn, iCost lands in CostSC and SCNetProceed. The cash proceed goes to
        ' TranBuyCapital and, negated, to CostFC, and the net proceed goes to WSSettledValue.
        UpdateFRXTrn(drTran, v_sTrnID, v_sParcelID, v_sTrnCode, v_sFundCode,
                                            v_dtTradeDate, v_dtSettleDate, sRoundCurrCode, v_sSettleCurr, v_sFI, sBankCode, iCost, dbCashProceed, dbNetProceed, v_dWSExchangeRate,
                                            v_dRetailExchangeRate, v_sRemarks, v_sStockCode, v_dWSProfit, v_sCurrencyPair, v_iUPSwitch, v_qMasterID)


        ' The row is added to oDT first, so the subclass GL overrides below act on the added rows
        ' before CommitTran writes them.
        oTran.AddTran(oDT, drTran, True, "", "")

        If v_bMCFXInSubClass Then

            Dim ccFXCtrlAccCode, accctrlAccCode As Object
            Dim tmpTran As New ClassTransaction

            For i As Integer = 0 To oDT.Rows.Count - 1

                ' v_sMCUPTrnType "CC" takes the management creditor item, and any other value
                ' takes the debtor item.
                ccFXCtrlAccCode = RiskkUtility.GetGLItemCode(oDT(i).qInvType, "MCCashFXGnLControl")
                accctrlAccCode = IIf(v_sMCUPTrnType = "CC", RiskkUtility.GetGLItemCode(oDT(i).qInvType, "MngtCreditor"), RiskkUtility.GetGLItemCode(oDT(i).qInvType, "MngtDebtor"))

                ' Each code is rebuilt from the parts SplitGLCode returns for indexes 0 and 1,
                ' followed by the chosen GL item as the last part.
                oDT(i).AccSCNetProceed = (tmpTran.SplitGLCode(oDT(i).AccSCNetProceed, 0) & "-" & tmpTran.SplitGLCode(oDT(i).AccSCNetProceed, 1) & "-") + accctrlAccCode

                oDT(i).AccCapital = (tmpTran.SplitGLCode(oDT(i).AccCapital, 0) & "-" & tmpTran.SplitGLCode(oDT(i).AccCapital, 1) & "-") + ccFXCtrlAccCode

            Next
        End If


        oTran.CommitTran(oDT)

        'AutoFund Internal UP & Investment class need settle import transaction
        If drTran.SettFlag = SettlementStatus.Unsettle Then
            ' Only events still unsettled after commit are settled, and only when v_bAutoSettle is
            ' True. UpdateFRXTrn sets SettFlag to -1 when the row has no SettleID.
            AutoSettle(v_bAutoSettle, oDT)

        End If

    End Sub

    ''' <summary>
    ''' Fills the position row from the values ExecuteFRXEvt prepared. The round amount drives the
    ''' SC fields and the settle amount drives the capital and proceeds fields, each paired with its
    ''' negation (TranSCControl = -SCNetProceed, TranProceed = -TranBuyCapital).
    ''' </summary>
    Private Sub UpdateFRXTrn(ByRef r_DRTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, ByVal v_sTrnID As String, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sRoundCurrCode As String, ByVal v_sSettleCurrCode As String, ByVal v_sFI As String, ByVal v_sCustodianCode As String, ByVal v_dRoundRetailAmount As Double, ByVal v_dSettleRetailAmount As Double, ByVal v_WSSettleAmount As Double, ByVal v_dWSExchangeRate As Double, ByVal v_dRetailExchangeRate As Double, ByVal v_sRemarks As String, ByVal v_sStockCode As String, ByVal v_dWSProfit As Double, ByVal v_sCurrencyPair As String, Optional ByVal v_iUPSwitch As Int16 = 0, Optional ByVal v_qMasterID As String = "")
        Dim oTran As New ClassTransaction

        With r_DRTrn

            .qEventTrxID = v_sTrnID
            .qTrnCode = v_sTrnCode

            .qFundCode = v_sFundCode

            .qMasterID = v_sTrnID

            ' MasterBuyID copies the event ID before the v_qMasterID override at the end. With an
            ' override, qMasterID points to the caller's master while MasterBuyID keeps the
            ' event's own ID.
            .MasterBuyID = .qMasterID
            .qProductType = "FRX"
            .qStockCode = v_sStockCode
            .qCPCode = v_sFI
            .CustodianCode = v_sCustodianCode
            .CostSC = v_dRoundRetailAmount
            .CostFC = -v_dSettleRetailAmount

            .ExchgRateSF = v_dRetailExchangeRate
            .TranPrice = v_dRetailExchangeRate
            .WSPrice = v_dWSExchangeRate

            .WSProfit = v_dWSProfit

            .WSSettledValue = v_WSSettleAmount

            .UnitFaceValue = v_dRoundRetailAmount
            .SCNetProceed = v_dRoundRetailAmount
            .TranSCControl = .SCNetProceed * -1

            .TranBuyCapital = v_dSettleRetailAmount
            .TranProceed = .TranBuyCapital * -1

            .qBankAccNo = "DF"

            ' Value, trade, purchase and accounting dates all use the trade date; only PayDate
            ' uses the settle date.
            .ValueDate = v_dtTradeDate
            .TradeDate = v_dtTradeDate
            .PayDate = v_dtSettleDate
            .PurchaseDate = v_dtTradeDate
            .AccDate = v_dtTradeDate


            .SettCurrency = v_sSettleCurrCode
            .PaymentEntity = oTran.GetPaymentEnt(v_sFundCode, .SettCurrency)
            .qTranMethod = v_iUPSwitch

            ' System time is read three times. ProcessDate copies CapProcDate, so those two always
            ' match each other.
            .CapProcDate = G_dtSysNow()
            .ProcessDate = .CapProcDate
            .DealerKeyInDate = G_dtSysNow()
            .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = G_dtSysNow()
            .ParcelID = v_sParcelID
            .qEvtDeclareID = v_sCurrencyPair ' to keep track forex order

            If .SettleID = "" Then

                .SettFlag = -1
            End If


            .Remarks = v_sRemarks
            ' The investment type is derived from fund, security, product type and accounting
            ' date, so qStockCode and AccDate must already be set above.
            .qInvType = GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, "", True)
            If v_qMasterID <> "" Then
                .qMasterID = v_qMasterID
            End If

        End With
    End Sub

    ''' <summary>
    ''' Books one FRX event for each row flagged SelectionFX, exchanging the row's stock currency
    ''' against its settle currency, all under one parcel and one scope. Each new FRX ID is written
    ''' back to the row's qMasterID, and the row's qEventTrxID becomes the FRX event's master ID,
    ''' linking the two in both directions.
    ''' </summary>
    Public Sub AddMultiFRXTrn(ByRef v_DT As DataTable, ByVal v_dtAccDate As Date)

        Dim sParcelID, sErrMsg As String
        Dim sFXTrnID As String
        Dim sBuyCurrency, sSellCurrency, sBuyCurrBankingAC As String
        Dim sSellCurrBankingAC As String
        Dim sSettCurr As String

        Dim DBScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
        sParcelID = RiskkRunNo(g_CompanyID, "PCL")
        sFXTrnID = ""

        Using DBScope
            For i As Integer = 0 To v_DT.Rows.Count - 1
                ' Unselected rows are skipped and get no qMasterID.
                If v_DT(i)("SelectionFX") = True Then

                    '=========check dip par & settle curr=============================================================

                    If GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode"), "") <> CStr(v_DT(i)("StockCurrency")) Then
                        sBuyCurrency = GetDesc("PaymentEntityFor", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode"), "")
                        sBuyCurrBankingAC = " and DefaultedBankFor =1 and qCurrencyCode ='" & Replace(CStr(v_DT(i)("StockCurrency")), "'", "''") & "'"
                    Else
                        sBuyCurrency = GetDesc("PaymentEntityLoc", "aaDORDAVIOFundSdf", "qFundCode", v_DT(i)("qFundCode"), "")
                        sBuyCurrBankingAC = " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(CStr(v_DT(i)("StockCurrency")), "'", "''") & "'"
                    End If



                    ' The ID is drawn here rather than in ExecuteFRXEvt so it can be stored on the
                    ' source row.
                    sFXTrnID = RiskkRunNo(g_CompanyID, "FRX")
                    v_DT(i)("qMasterID") = sFXTrnID


                    ' A positive SCNetProceed2 buys the settle currency and sells the stock
                    ' currency; otherwise the reverse. For example, SCNetProceed2 500,
                    ' SettCurrency USD, StockCurrency SGD and pair "USD/SGD" buys USD for the
                    ' absolute SettleAmt and sells SGD 500. The code is XP because USD is the
                    ' pair's first three characters, and the settle currency is SGD.
                    sSettCurr = IIf(CDbl(v_DT(i)("SCNetProceed2")) > 0, v_DT(i)("SettCurrency"), v_DT(i)("StockCurrency")).ToString
                    sSellCurrency = IIf(CDbl(v_DT(i)("SCNetProceed2")) > 0, v_DT(i)("StockCurrency"), v_DT(i)("SettCurrency")).ToString


                    ' The settle currency argument is whichever of the stock and settle currencies
                    ' is not the pair's first three characters. Amounts are made positive, and the
                    ' empty stock code makes ExecuteFRXEvt derive the pair security. No auto
                    ' settlement is requested.
                    ExecuteFRXEvt(sFXTrnID, sParcelID, IIf(sSettCurr = Left(v_DT(i)("CurrencyPair"), 3), "XP", "XS"), v_DT(i)("qFundCode"), v_dtAccDate, v_dtAccDate,
                                  v_DT(i)("CurrencyPair").ToString, sSettCurr, sSellCurrency, IIf(v_DT(i)("StockCurrency").ToString = Left(v_DT(i)("CurrencyPair"), 3), v_DT(i)("SettCurrency").ToString, v_DT(i)("StockCurrency").ToString), v_DT(i)("FXCP").ToString, IIf(CDbl(v_DT(i)("SCNetProceed2")) > 0, Math.Abs(CDbl(v_DT(i)("SettleAmt"))), Math.Abs(CDbl(v_DT(i)("SCNetProceed2")))), IIf(CDbl(v_DT(i)("SCNetProceed2")) > 0, Math.Abs(CDbl(v_DT(i)("SCNetProceed2"))), Math.Abs(CDbl(v_DT(i)("SettleAmt")))), v_DT(i)("ExchangeRate"), v_DT(i)("ExchangeRate"), "Auto Settlement Forex Transaction", "", 0.0, False, , v_DT(i)("qEventTrxID").ToString)

                End If
            Next

            DBScope.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Books the FX deal for an equity trade. The other side of the currency pair is exchanged
    ''' against the stock currency, and the fund's default bank account for the stock currency is
    ''' the counterparty.
    ''' </summary>
    Public Sub FOEQTAutoFRXTrn(ByVal v_sFund As String, ByVal v_dtAccdate As Date, ByVal v_sStockCurr As String, ByVal v_sCurrencyPair As String, ByVal v_dFXNetProceed As Double, ByVal v_dProceed As Double, ByVal v_dFXRate As Double, ByVal v_sTrnCode As String)

        Dim sParcelID As String
        Dim sPaymentEntity As String
        Dim sSellCurr As String
        Dim sBuyCurr As String
        Dim sBankAccount As String = ""
        Dim sBankAcFilter As String = ""
        Dim SplitStr() As String

        Dim CommitScope As New TransactionScope(Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
        Dim daDORDAVIO As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daDORDAVIO.Connection = GetConnection()
        Dim dtTran As New DsProEqtFo.FoEqtPositionTrnDataTable

        Using CommitScope

            sParcelID = RiskkUtility.RiskkRunNo(g_CompanyID, "PCL")

            ' Funds whose currency differs from the stock currency use the foreign payment entity
            ' and foreign default-bank flag; other funds use the local ones. Quotes in the
            ' currency code are doubled for the SQL filter.
            If GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", v_sFund, "") <> v_sStockCurr Then
                sPaymentEntity = GetDesc("PaymentEntityFor", "aaDORDAVIOFundSdf", "qFundCode", v_sFund, "")
                sBankAcFilter = " and DefaultedBankFor =1 and qCurrencyCode ='" & Replace(v_sStockCurr, "'", "''") & "'"
            Else
                sPaymentEntity = GetDesc("PaymentEntityLoc", "aaDORDAVIOFundSdf", "qFundCode", v_sFund, "")
                sBankAcFilter = " and DefaultedBankLoc =1 and qCurrencyCode ='" & Replace(v_sStockCurr, "'", "''") & "'"
            End If

            SplitStr = v_sCurrencyPair.Split("/")

            ' sSellCurr first holds the side of the pair that isn't the stock currency. For SS
            ' that side is bought and the stock currency is sold; otherwise the stock currency is
            ' bought. For example, pair "USD/SGD", stock currency SGD and SS buys USD, sells SGD
            ' and gives code XP.
            If SplitStr(0) = v_sStockCurr Then
                sSellCurr = SplitStr(1)
            Else
                sSellCurr = SplitStr(0)
            End If

            sBuyCurr = IIf(v_sTrnCode = "SS", sSellCurr, v_sStockCurr).ToString
            sSellCurr = IIf(v_sTrnCode = "SS", v_sStockCurr, sSellCurr).ToString

            sBankAccount = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOBankAccountSdf", "PaymentEntity", sPaymentEntity, sBankAcFilter)
            ' Under SS the FX net proceed is the buy amount and the trade proceed the sell amount;
            ' for other codes they swap. The settle currency is always the pair's second currency.
            ExecuteFRXEvt("", sParcelID, IIf(sBuyCurr = SplitStr(0), "XP", "XS"), v_sFund, v_dtAccdate, v_dtAccdate, v_sCurrencyPair, sBuyCurr, sSellCurr, SplitStr(1), sBankAccount, IIf(v_sTrnCode = "SS", Math.Abs(v_dFXNetProceed), Math.Abs(v_dProceed)), IIf(v_sTrnCode = "SS", Math.Abs(v_dProceed), Math.Abs(v_dFXNetProceed)), v_dFXRate, v_dFXRate, "Auto FoEQTTrn Forex Transaction", "", 0.0, False)


            CommitScope.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Books each uploaded row as its own FRX event, with no parcel ID, in one scope, so one bad
    ''' row rolls back the whole upload.
    ''' </summary>
    Public Sub FRXBatchUpload(ByVal v_DT As DataTable)

        Dim sParcelID As String
        Dim sBuyCurr As String
        Dim sSellCurr As String
        Dim sBankAccount As String = ""
        Dim sBankAcFilter As String = ""
        Dim SplitStr() As String
        Dim dAmount As Double
        Dim dSettleAmount As Double

        Using DBScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))

            For i As Integer = 0 To v_DT.Rows.Count - 1


                SplitStr = CType(v_DT(i)("qCurrencyPair").ToString(), String).Split("/")

                ' XP buys the base currency and any other code sells it. Together with the amount
                ' swap below, Amt always belongs to the pair's base currency and SettleAmt to its
                ' quote currency.
                sBuyCurr = IIf(CType(v_DT(i)("qTrnCode"), String) = "XP", SplitStr(0), SplitStr(1)).ToString
                sSellCurr = IIf(CType(v_DT(i)("qTrnCode"), String) = "XP", SplitStr(1), SplitStr(0)).ToString

                dAmount = IIf(CType(v_DT(i)("qTrnCode"), String) = "XP", v_DT(i)("Amt"), v_DT(i)("SettleAmt"))

                'When Bank Amount is +ve, currency will become -ve
                dSettleAmount = IIf(CType(v_DT(i)("qTrnCode"), String) = "XP", v_DT(i)("SettleAmt"), v_DT(i)("Amt"))

                ' Absolute values are passed because ExecuteFRXEvt applies the signs, and the
                ' upload's rate fills both rate arguments.
                ExecuteFRXEvt("", "", v_DT(i)("qTrnCode"), v_DT(i)("qFundCode"), v_DT(i)("TradeDate"), v_DT(i)("SettleDate"),
                              v_DT(i)("qCurrencyPair"), sBuyCurr, sSellCurr, SplitStr(1), v_DT(i)("qCPCode"), Math.Abs(dAmount), Math.Abs(dSettleAmount),
                              v_DT(i)("ExRate"), v_DT(i)("ExRate"), v_DT(i)("Remarks"), "", 0.0, False)
            Next

            DBScope.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Settles only the first row of the table, by its event ID, for its SCNetProceed on its
    ''' PayDate with method DDT. Nothing happens when v_bAutoSettle is False.
    ''' </summary>
    Private Function AutoSettle(ByVal v_bAutoSettle As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean
        Dim bAutoSettle As Boolean = False
        Dim oSettle As New ClassSettlement

        If v_bAutoSettle Then
            bAutoSettle = True
        End If

        If bAutoSettle Then

            oSettle.AutoSettle(r_DTTran(0).qEventTrxID, CType(r_DTTran(0).SCNetProceed, Double), 0.0, True, r_DTTran(0).PayDate, "DDT" _
                               , "", "FRX AUTO SETTLEMENT ", True)
        End If
    End Function

    ''' <summary>
    ''' Reverses each row's event by qEventTrxID in one scope, so either all rows reverse or none
    ''' do. Returns True once all are done; a failure surfaces as an exception and never as False.
    ''' </summary>
    Public Function ReverseFRXEvent(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
        Dim bReturn As Boolean = False
        Dim oRev As New ClassReverse

        Using CommitScope As New TransactionScope(System.Transactions.TransactionScopeOption.Required, New TimeSpan(0, 5, 0))

            For i As Integer = 0 To v_DT.Rows.Count - 1
                oRev.ReverseFRXEvent(v_DT(i)("qEventTrxID"), v_dtAccDate, v_dtRevDate)

            Next
            CommitScope.Complete()
        End Using


        bReturn = True

        Return bReturn

    End Function

End Class
End Namespace
