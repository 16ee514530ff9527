' Books swap events with a fixed and a floating or second-currency leg, reverses them, and rolls
' the affected positions. SaveIRSTrn is the entry point: for each input row it calls
' ExecuteIRSEvt. ExecuteIRSEvt fills a transaction row through UpdateIRSTrn, adds a master
' extension row through UpdateIRSMasterExt, loads the master holding through GetIRSMst and derives
' totals through CalcValue before committing. RollIRS then rolls the master, and ReverseIRSEvent
' undoes existing events before they are rebooked. IRSDataTablewithLimit and AssignVetoandLimit
' prepare the caller's grid with default columns, veto results, limits and NAV. Every writer opens
' a TransactionScope with the default option, so nested calls join the outermost one and commit
' only when it completes.
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassIRS


    ''' <summary>
    ''' Shared helpers that ExecuteIRSEvt, UpdateIRSTrn and GetIRSMst use to build, add and commit
    ''' transaction rows and to read or update master records.
    ''' </summary>
    Dim clsTran As New ClassTransaction
    Dim clsMst As New ClassMaster
    Dim clsDev As New ClassDerivative

    ''' <summary>
    ''' Reset on every ExecuteIRSEvt call from the close cycle of that call's fund and stock, then
    ''' compared with the accounting date to flag the event.
    ''' </summary>
    Dim dtBizDate As DateTime 'use for marking event IsMaking Current =0 means historical , = 1 current

    ''' <summary>
    ''' Books one event per row of v_DT, or, when ov_sEventTrxID is given, reverses the events
    ''' listed in v_DT and rebooks only its first row. The rows must carry qFundCode, qMasterID,
    ''' ParcelID, UnitFaceValue, SCNetProceed, SwapNetProceed, VAT, ExchgRateSF, TranPrice,
    ''' WSProfit, SecondPrincipal and FXExchgRate, and for the rebooking path also qTrnCode and
    ''' qEventTrxID.
    ''' </summary>
    Public Sub SaveIRSTrn(v_DT As DataTable, v_sIRSType As String, v_sStockCode As String, v_sTrnCode As String, v_dtTradeDate As DateTime, v_dtValueDate As DateTime, v_dtAccDate As DateTime, v_dtPayDate As DateTime, v_dtMaturityDate As DateTime, v_dtLCD As DateTime, v_dtNCD As DateTime, v_dtPurchaseDate As DateTime, v_sCPCode As String, v_sSettCurr As String, v_dWSIFixedRate As Double, v_iExcelBasis As Integer, v_iFrequency As Integer, v_sIFloatIndex As String, v_dIFloatRate As Double, v_dILCDFloatRate As Double, v_sRemarks As String, v_sValCode As String, v_dCCoRate As Double, v_dCSwapRate As Double, v_dCLCDCoRate As Double, v_dCLCDSwapRate As Double, v_sCCoFloatIndex As String, v_sCSwapFloatIndex As String, v_bIntInAdv As Boolean, Optional ByVal ov_sEventTrxID As String = "", Optional v_bAutoSettle As Boolean = False)


        Dim sMasterID As String
        Dim TraScope As TransactionScope
        Dim OptionTrans As TransactionScopeOption
        Dim _dFaceValue As Double
        Dim _sMasterID As String
        Dim sCurr As String
        Dim sFloatCurr As String
        Dim i As Integer
        Dim dExRate As Double

        If ov_sEventTrxID = "" Then
            ' Codes ending in "I" or "C" leave sMasterID empty, so the loop takes each row's own
            ' ParcelID as parcel ID.
            If Right(v_sTrnCode, 1) = "I" Or Right(v_sTrnCode, 1) = "C" Then
                sMasterID = "" 'cause dordavioPostionTrn masterid = eventid, aaacontract will be expired once the transaction done.
            Else
                ' For all other codes one parcel run number is drawn before the loop, so every row
                ' booked in this call shares the same parcel ID.
                sMasterID = FendarenUtility.RiskkRunNo(g_CompanyID, "PCL")
            End If

            'cause dordavioPostionTrn masterid = eventid, aaacontract will be expired once the transaction done.

            OptionTrans = Nothing
            ' OptionTrans is Nothing, which for this enum is its zero value, Required.
            ' ExecuteIRSEvt and RollIRS therefore join this scope, and a failure on any row rolls
            ' back every row booked in this call.
            TraScope = New TransactionScope(OptionTrans, New TimeSpan(0, 5, 0)) 'CREATE TIMESPACE

            Using TraScope

                ' Both currencies are matched on qStockCode here. ExecuteIRSEvt only looks them up
                ' again, matched on qDerLink, when the row's exchange rate is 0 and the value
                ' passed in is empty.
                sCurr = FendarenUtility.GetDesc("qCurrencyCode", "aaDerSecurityPdf", "qStockCode", v_sStockCode, "")
                sFloatCurr = FendarenUtility.GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qStockCode", v_sStockCode, "")

                For i = 0 To v_DT.Rows.Count - 1
                    ' For codes ending in "O" the row's qMasterID is ignored. UpdateIRSTrn then
                    ' uses the new event ID as the master ID and hands it back through the ByRef
                    ' argument, so RollIRS below rolls that new master.
                    If Right(v_sTrnCode, 1) = "O" Then
                        _sMasterID = ""
                    Else
                        _sMasterID = CStr(v_DT(i)!qMasterID)
                    End If

                    ' Face value rule, e.g. type "2" with "XI" takes the row value, type "1" with
                    ' "XI" takes 0, type "1" with "XC" takes the row value, and type "2" with "II"
                    ' takes 0.
                    If v_sIRSType = "2" Then
                        If v_sTrnCode = "II" Then
                            _dFaceValue = 0
                        Else
                            _dFaceValue = v_DT(i)!UnitFaceValue
                        End If

                    ElseIf Right(v_sTrnCode, 1) = "C" Then
                        _dFaceValue = v_DT(i)!UnitFaceValue

                    ElseIf Right(v_sTrnCode, 1) = "I" Then

                        _dFaceValue = 0
                    Else
                        _dFaceValue = v_DT(i)!UnitFaceValue
                    End If

                    If Right(v_sTrnCode, 1) = "I" Or Right(v_sTrnCode, 1) = "C" Then
                        ' Codes ending in "I" or "C" take each row's own ParcelID here instead of
                        ' the shared run number.
                        sMasterID = v_DT(i)!ParcelID
                    End If

                    ' An empty transaction ID makes ExecuteIRSEvt draw a new run number. Cost is
                    ' passed as 0, so CostSC, CostFC and TranFXGnL come out 0 for these events.
                    ' Auto-settle and SOD fixing are both passed as False.
                    ExecuteIRSEvt(v_sIRSType, "", sMasterID, v_DT(i)!qFundCode, v_sStockCode, v_sTrnCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtPayDate, v_dtMaturityDate, v_dtLCD, v_dtNCD, v_dtPurchaseDate, _dFaceValue, 0, v_DT(i)!SCNetProceed, v_DT(i)!SwapNetProceed, v_DT(i)!VAT, v_DT(i)!ExchgRateSF, v_sCPCode, v_sSettCurr, v_dWSIFixedRate, v_DT(i)!TranPrice, v_DT(i)!WSProfit, v_iExcelBasis, v_iFrequency, v_sIFloatIndex, v_dIFloatRate, v_dILCDFloatRate, v_sRemarks, _sMasterID, v_sValCode, v_DT(i)!SecondPrincipal, v_dCCoRate, v_dCSwapRate, v_dCLCDCoRate, v_dCLCDSwapRate, v_sCCoFloatIndex, v_sCSwapFloatIndex, sCurr, sFloatCurr, v_DT(i)!FXExchgRate, v_bIntInAdv, False, False)

                    ' Rolls the master right after each row is booked and skips revaluation.
                    ' _sMasterID now holds the master ID that ExecuteIRSEvt actually used.
                    Call RollIRS(v_dtAccDate, v_DT(i)!qFundCode, v_sStockCode, _sMasterID, "", True)
                Next

                TraScope.Complete()
            End Using
        Else

            OptionTrans = Nothing
            TraScope = New TransactionScope(OptionTrans, New TimeSpan(0, 5, 0)) 'CREATE TIMESPACE
            Using TraScope


                ' Reverses the events listed in v_DT on the accounting date, with valuation
                ' skipped, before the replacement event is booked in the same scope.
                ReverseIRSEvent(v_DT, v_dtAccDate, v_dtAccDate, True, False)

                'if convert to I C then push back IP hist 
                sCurr = FendarenUtility.GetDesc("qCurrencyCode", "aaDerSecurityPdf", "qStockCode", v_sStockCode, "")
                sFloatCurr = FendarenUtility.GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qStockCode", v_sStockCode, "")

                Dim _sParID As String
                Dim _sFundCode As String
                Dim _dUnitFaceValue As Double

                ' Only the first row is rebooked, so v_DT needs at least one row; the face value
                ' follows the same type and code rule as the loop above.
                _sParID = v_DT(0)!ParcelID
                If v_sIRSType = "2" Then
                    If v_sTrnCode = "II" Then
                        _dUnitFaceValue = 0
                    Else
                        _dUnitFaceValue = v_DT(0)!UnitFaceValue
                    End If

                ElseIf Right(v_sTrnCode, 1) = "C" Then
                    _dUnitFaceValue = v_DT(0)!UnitFaceValue

                ElseIf Right(v_sTrnCode, 1) = "I" Then

                    _dUnitFaceValue = 0
                Else
                    _dUnitFaceValue = v_DT(0)!UnitFaceValue
                End If


                _sMasterID = v_DT(0)!qMasterID
                _sFundCode = v_DT(0)!qFundCode

                ' The parcel ID comes straight from the row's ParcelID for every code in this
                ' path, not from a new run number.
                ExecuteIRSEvt(v_sIRSType, "", _sParID, _sFundCode, v_sStockCode, v_sTrnCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtPayDate, v_dtMaturityDate, v_dtLCD, v_dtNCD, v_dtPurchaseDate, _dUnitFaceValue, 0, v_DT(0)!SCNetProceed, v_DT(0)!SwapNetProceed, v_DT(0)!VAT, v_DT(0)!ExchgRateSF, v_sCPCode, v_sSettCurr, v_dWSIFixedRate, v_DT(0)!TranPrice, v_DT(0)!WSProfit, v_iExcelBasis, v_iFrequency, v_sIFloatIndex, v_dIFloatRate, v_dILCDFloatRate, v_sRemarks, _sMasterID, v_sValCode, v_DT(0)!SecondPrincipal, v_dCCoRate, v_dCSwapRate, v_dCLCDCoRate, v_dCLCDSwapRate, v_sCCoFloatIndex, v_sCSwapFloatIndex, sCurr, sFloatCurr, v_DT(0)!FXExchgRate, v_bIntInAdv, False, False)
                Call RollIRS(v_dtAccDate, v_DT(0)!qFundCode, v_sStockCode, _sMasterID, "", True)

                TraScope.Complete()
            End Using


        End If

    End Sub

    ''' <summary>
    ''' Books one event. It resolves the IDs, currencies, custodian, fee and exchange rate, may
    ''' replace the proceeds with fixing interest, fills and commits the transaction row, saves the
    ''' master extension and marks the event as current or historical. v_sMasterID is both input and
    ''' output: it returns the master ID the row was booked under.
    ''' </summary>
    Public Sub ExecuteIRSEvt(v_sIRSType As String, v_sTrnID As String, v_sParID As String, v_sFundCode As String, v_sStockCode As String, v_sTrnCode As String, v_dtTradeDate As DateTime, v_dtValueDate As DateTime, v_dtAccDate As DateTime, v_dtPayDate As DateTime, v_dtMaturityDate As DateTime, v_dtLCD As DateTime, v_dtNCD As DateTime, v_dtPurchaseDate As DateTime, v_dUnitFaceValue As Double, v_dCostSC As Double, v_dNetProceed As Double, v_dOthCurNetProceed As Double, v_dOtherFee As Double, v_dExchgRate As Double, v_sCPCode As String, v_sSettCurr As String, v_dWSIFixedRate As Double, v_dIFixedRate As Double, v_dWSProfit As Double, v_iExcelBasis As Integer, v_iFrequency As Integer, v_sIFloatIndex As String, v_dIFloatRate As Double, v_dILCDFloatRate As Double, v_sRemarks As String, ByRef v_sMasterID As String, v_sValCode As String, v_dCSecondPrincipal As Double, v_dCCoRate As Double, v_dCSwapRate As Double, v_dCLCDCoRate As Double, v_dCLCDSwapRate As Double, v_sCCoFloatIndex As String, v_sCSwapFloatIndex As String, v_sCurr As String, v_sSwapCurr As String, v_dFXExchgRate As Double, v_bIntInAdv As Boolean, Optional ByVal ov_bAutoSettle As Boolean = False, Optional ByVal ov_bSODFixing As Boolean = False)


        Dim TraScope As TransactionScope
        Dim OptionTrans As TransactionScopeOption
        Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim DrMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim DTTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DrTrn As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim DTMstExt As New DsProGenBo.BoDORDAVIOMasterExtDataTable
        Dim DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow
        Dim DTAdpMstExt As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter

        Dim sCPCustCode As String
        Dim dCPFee As Double
        Dim _sMasterID As String = ""
        Dim sCurr As String
        Dim sFloatCurr As String
        Dim sCurrCountry As String
        Dim _sTrnID As String = ""

        OptionTrans = Nothing
        ' Joins the caller's scope when one exists, so the Complete call below commits only when
        ' this method is called on its own.
        TraScope = New TransactionScope(OptionTrans, New TimeSpan(0, 5, 0)) 'CREATE TIMESPACE
        Using TraScope
            DTAdpMstExt.Connection = FendarenCommon.GetConnection()

            If v_sTrnID = "" Then
                _sTrnID = FendarenUtility.RiskkRunNo(g_CompanyID, "IRS")
            Else
                _sTrnID = v_sTrnID
            End If


            ' Computed before the row is built and compared with v_dtAccDate at the end of this
            ' method.
            dtBizDate = FendarenUtility.GetBoBizDate(FendarenUtility.GetCloseCycle(v_sFundCode, v_sStockCode), 0)

            DrTrn = clsTran.InitTranDR(DTTrn)

            ' A lookup result of "" or "0" counts as not found and throws, which rolls back the
            ' scope.
            If v_sSettCurr = "" Or v_sSettCurr Is Nothing Then
                v_sSettCurr = FendarenUtility.GetStockCurrency(v_sStockCode)
                If v_sSettCurr = "" Or v_sSettCurr = "0" Then Throw New Exception("Fail to get stock settle currency!")
            End If

            If v_sCPCode = "" Or v_sCPCode Is Nothing Then
                ' Unlike SaveIRSTrn, this lookup matches the stock on qDerLink.
                v_sCPCode = FendarenUtility.GetDesc("qCPCode", "aaDerSecurityPdf", "qDerLink", v_sStockCode, "")
                If v_sCPCode = "" Or v_sCPCode = "0" Then Throw New Exception("Fail to get stock counter party!")
            End If

            sCurrCountry = FendarenUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sSettCurr, "")
            ' The custodian comes from the fund's custodian entry for the country of the
            ' settlement currency. When that lookup returns "0", the fund's own counterparty code
            ' is used instead.
            sCPCustCode = IIf(FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & sCurrCountry & "'") = "0", FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "").ToString, FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & sCurrCountry & "'")).ToString

            ' The fee is read for the same fund, country and custodian and converted with CDbl, so
            ' a non-numeric lookup result throws here.
            dCPFee = CDbl(FendarenUtility.GetDesc("TranFee", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & sCurrCountry & "' AND qCPCode = '" & sCPCustCode & "'"))

            ' Despite their names, sCurr holds the stock currency and sFloatCurr the fund
            ' currency. Together they drive the exchange rate, the interest rounding and the
            ' currency control.
            sCurr = FendarenUtility.GetStockCurrency(v_sStockCode) 'as settle curr
            sFloatCurr = FendarenUtility.GetFundCurrency(v_sFundCode) 'as

            If v_dExchgRate = 0 Then
                ' Only a zero incoming rate triggers this lookup of the fund-to-stock rate.
                v_dExchgRate = FendarenUtility.GetExchgRate(v_dtAccDate, sFloatCurr, sCurr, 1, "T", 3, "", "", FendarenUtility.GetFundFxSource(v_sFundCode))
                ' The other-currency proceed is multiplied by the opposite sign of the stock
                ' proceed, e.g. net 500 and other 300 give -300, net -500 gives 300, and net 0
                ' gives 0.
                v_dOthCurNetProceed = -1 * Math.Sign(v_dNetProceed) * v_dOthCurNetProceed 'cause other curr in diff sign with stock curr 

                If v_sCurr = "" Or v_sCurr Is Nothing Then
                    v_sCurr = FendarenUtility.GetDesc("qCurrencyCode", "aaDerSecurityPdf", "qDerLink", v_sStockCode, "")
                    If v_sCurr = "" Or v_sCurr = "0" Then Throw New Exception("Fail to get Currency IRS currency!")
                End If

                If v_sSwapCurr = "" Or v_sSwapCurr Is Nothing Then
                    ' v_sSwapCurr later becomes SecondCurrency on a new master extension row; both
                    ' lookups run only inside this zero-rate branch.
                    v_sSwapCurr = FendarenUtility.GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qDerLink", v_sStockCode, "")
                    If v_sSwapCurr = "" Or v_sSwapCurr = "0" Then Throw New Exception("Fail to get Currency IRS Swap Currenncy!")
                End If
            End If

            ' Types 3 to 6 always take the FX rate passed in, which overrides any rate looked up
            ' above.
            If (v_sIRSType = "3" Or v_sIRSType = "4" Or v_sIRSType = "5" Or v_sIRSType = "6") Then v_dExchgRate = v_dFXExchgRate

            ' And binds tighter than Or. Every "FS" event takes the swap rate, "LFS" takes it only
            ' for "XC", and everything else keeps the rate set above, or 1 when that rate is 0.
            If v_sIRSType = "FS" Or v_sIRSType = "LFS" And v_sTrnCode = "XC" Then
                v_dExchgRate = v_dCLCDSwapRate
            ElseIf v_dExchgRate = 0 Then
                v_dExchgRate = 1
            End If

            ' With SOD fixing, "II" and "XI" events replace the passed proceeds with interest
            ' computed for the period from LCD to NCD, valued at NCD.
            If ov_bSODFixing = True Then
                If v_sTrnCode = "II" Or v_sTrnCode = "XI" Then

                    If v_sIRSType <> "1" And v_sIRSType <> "2" Then

                        ' For types other than "1" and "2" the fixed rate is 0, so each leg's rate
                        ' difference is minus its LCD rate. The face value leg feeds the stock
                        ' proceed and the second principal leg feeds the other-currency proceed.
                        v_dNetProceed = IRSInterest(v_sMasterID, v_dUnitFaceValue, v_dCLCDCoRate, 0, v_dtNCD, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_dtMaturityDate, v_iExcelBasis, v_iFrequency, sCurr, False, v_dtPayDate, 0)
                        v_dOthCurNetProceed = IRSInterest(v_sMasterID, v_dCSecondPrincipal, v_dCLCDSwapRate, 0, v_dtNCD, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_dtMaturityDate, v_iExcelBasis, v_iFrequency, sCurr, False, v_dtPayDate, 0)

                    Else

                        ' Types "1" and "2" use the fixed rate minus the LCD floating rate, and
                        ' only type "2" discounts the amount to the pay date at v_dIFloatRate.
                        v_dNetProceed = IRSInterest(v_sMasterID, v_dUnitFaceValue, v_dILCDFloatRate, v_dIFixedRate, v_dtNCD, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_dtMaturityDate, v_iExcelBasis, v_iFrequency, sCurr, IIf(v_sIRSType = "1", False, True), v_dtPayDate, v_dIFloatRate)

                    End If
                    ' Zeroing both principals keeps a fixing event from changing the face value
                    ' that CalcValue adds to the master.
                    v_dUnitFaceValue = 0
                    v_dCSecondPrincipal = 0

                End If

            End If

            ' Passes the LCD co and swap rates as the row's rates and the incoming master ID as
            ' the matching master. _sMasterID comes back holding the qMasterID that UpdateIRSTrn
            ' set.
            Call UpdateIRSTrn(DrTrn, v_sIRSType, _sMasterID, _sTrnID, v_sParID, v_sFundCode, v_sStockCode, v_sTrnCode, "IRS", v_dtTradeDate, v_dtValueDate, v_dtAccDate, v_dtPayDate, v_dtMaturityDate, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_dUnitFaceValue, v_dCostSC, v_dNetProceed, v_dOthCurNetProceed, v_dOtherFee, v_dExchgRate, v_sCPCode, v_sSettCurr, v_dWSIFixedRate, v_dWSProfit, v_dIFixedRate, v_dILCDFloatRate, v_sRemarks, sCPCustCode, dCPFee, v_sMasterID, v_dCLCDCoRate, v_dCLCDSwapRate, v_bIntInAdv, v_dCSwapRate)


            ' When an extension row already exists for this master and event, its first row is
            ' used as it is and UpdateIRSMasterExt is not called.
            DTMstExt = DTAdpMstExt.GetDataByMasterIDNEventID(_sMasterID, DrTrn.qEventTrxID)

            If DTMstExt.Rows.Count > 0 Then
                DRMstExt = DTMstExt.NewBoDORDAVIOMasterExtRow
                DRMstExt = DTMstExt(0)
            Else
                DRMstExt = clsMst.InitMasterExtDR(DTMstExt)
                ' FS and LFS events store the swap rate as SwapExRate, and every other type stores
                ' the FX rate.
                Call UpdateIRSMasterExt(DRMstExt, DrTrn.qEventTrxID, _sMasterID, v_dIFixedRate, v_dIFloatRate, v_sIFloatIndex, v_iFrequency, v_iExcelBasis, v_sSwapCurr, v_sValCode, v_dWSIFixedRate, v_dCSecondPrincipal, v_sIRSType, v_dCCoRate, v_dCSwapRate, v_sCCoFloatIndex, v_sCSwapFloatIndex, IIf(v_sIRSType = "FS" Or v_sIRSType = "LFS", v_dCSwapRate, v_dFXExchgRate))
                DTMstExt.Rows.Add(DRMstExt)
            End If

            Call GetIRSMst(v_sFundCode, v_sStockCode, _sMasterID, DTMstHst, v_dtAccDate)

            ' GetIRSMst always leaves at least one row, so row 0 is safe to read here.
            DrMstHst = DTMstHst(0)

            Call CalcValue(DrTrn, DrMstHst, DRMstExt, True)

            ' Only codes starting with "I" get currency control set, using the stock and fund
            ' currencies.
            If Left(v_sTrnCode, 1) = "I" Then clsTran.SetTranCurCtrl(sCurr, sFloatCurr, DrTrn)

            clsTran.AddTran(DTTrn, DrTrn, True, "", "")

            clsTran.CommitTran(DTTrn)

            ' UpdateIRSTrn sets SettFlag to -1 for rows with no SettleID and zero proceeds, and
            ' AutoSettle acts only when ov_bAutoSettle is True.
            If DrTrn.SettFlag = SettlementStatus.Unsettle Then Call AutoSettle(ov_bAutoSettle, DTTrn)

            DTAdpMstExt.Update(DTMstExt)


            ' Events booked on the business date are flagged as current and all others as
            ' historical.
            If v_dtAccDate = dtBizDate Then
                clsMst.UpdateMstByEventID(_sTrnID, BooleanType.IsTrue)
            Else
                clsMst.UpdateMstByEventID(_sTrnID, BooleanType.IsFalse)
            End If

            v_sMasterID = _sMasterID

            TraScope.Complete()

        End Using

    End Sub
    ''' <summary>
    ''' Throws when no master rows were found. Otherwise it deletes the current master record for
    ''' v_sMstID and returns True.
    ''' </summary>
    Private Function DeleteIRSCurrentMst(v_sMstID As String, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Boolean

        If r_DTMstHst.Rows.Count = 0 Then Throw New Exception("Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator")


        Dim clsMst As New ClassMaster

        Call clsMst.DeleteCshCurrentMasterRecord(v_sMstID)

        Return True

    End Function
    ''' <summary>
    ''' Copies one event's IDs, prices, proceeds, dates and audit fields into the transaction row.
    ''' r_sMasterID returns the master ID chosen here.
    ''' </summary>
    Private Sub UpdateIRSTrn(ByRef r_DRTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, v_sIRSType As String, ByRef r_sMasterID As String, ByVal v_sTrnID As String, ByVal v_sParcelID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_sProductType As String, v_dtTradeDate As DateTime, v_dtValueDate As DateTime, v_dtAccDate As DateTime, v_dtPayDate As DateTime, v_dtMaturityDate As DateTime, v_dtLCD As DateTime, v_dtNCD As DateTime, v_dtPurchaseDate As DateTime, v_dUnitFaceValue As Double, v_dCostSC As Double, v_dNetProceed As Double, v_dOthCurNetProceed As Double, v_dOtherFee As Double, v_dExchgRate As Double, v_sCPCode As String, v_sSettCurr As String, v_dWSIFixedRate As Double, v_dWSProfit As Double, v_dIFixedRate As Double, v_dIFloatRate As Double, ByVal v_sRemarks As String, v_sCustodianCode As String, v_dCustodianFee As Double, v_sMatMasterID As String, ByVal v_dCoRate As Double, ByVal v_dOthRate As Double, v_bIntInAdv As Boolean, v_dSwapRate As Double)

        With r_DRTrn
            .qEventTrxID = v_sTrnID
            .qTrnCode = v_sTrnCode
            .qFundCode = v_sFundCode
            ' Codes ending in "O", e.g. "IO" or "XO", use their own event ID as master ID. Other
            ' codes use v_sMatMasterID.
            .qMasterID = CStr(IIf(Right(.qTrnCode, 1) = "O", .qEventTrxID, v_sMatMasterID))
            .MasterBuyID = .qMasterID 'masterid in bo same as masterbuyid , to avoid too many macthing code issue
            .qProductType = v_sProductType
            .qStockCode = v_sStockCode
            .qCPCode = v_sCPCode
            .CustodianCode = v_sCustodianCode

            ' Rounded to 2 decimals with midpoints away from zero. ExecuteIRSEvt turns a zero rate
            ' into 1 except on the FS branch, where the rate is the LCD swap rate passed in.
            .CostFC = Math.Round(v_dCostSC / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
            .CostSC = v_dCostSC
            .ExchgRateSF = v_dExchgRate


            Select Case v_sIRSType


                Case "1", "2"

                    ' "IO" events carry no fixed prices; the floating rate goes to TranYTM for
                    ' both types.
                    .TranPrice = IIf(.qTrnCode = "IO", 0, v_dIFixedRate) 'Float Fixed Price
                    .WSPrice = IIf(.qTrnCode = "IO", 0, v_dWSIFixedRate) ' WS Fixed Price
                    .TranYTM = v_dIFloatRate 'Float Rate Price
                    .WSYTM = 0 'WS Float Price

                Case "3", "4", "5", "6"

                    .WSPrice = 0  'as IRX Order No WS price
                    .TranPrice = v_dCoRate
                    .TranYTM = v_dOthRate

                Case "FS", "LFS"

                    ' FS and LFS store the exchange rate as the price and the swap rate as the
                    ' reference price, which UpdateIRSMst later copies to fRefPrice.
                    .TranPrice = v_dExchgRate
                    .fTranRefPrice = v_dSwapRate

            End Select
            .SCNetProceed = CDec(v_dNetProceed)
            ' Control carries the opposite sign of the stock-currency proceed.
            .TranSCControl = .SCNetProceed * -1


            If Left(v_sTrnCode, 1) = "X" Then
                ' Codes starting with "X" take the other-currency proceed as capital and its
                ' negative as TranProceed.
                .TranBuyCapital = v_dOthCurNetProceed
                .TranProceed = .TranBuyCapital * -1

            Else
                ' Other codes convert the proceed at the row rate, e.g. 1500 at 1.2 gives 1250.00.
                ' Capital equals CostFC.
                .TranProceed = Math.Round(.SCNetProceed / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                .TranBuyCapital = .CostFC 'for swap purchase capital is same with cost
            End If

            .UnitFaceValue = v_dUnitFaceValue

            .WSProfit = v_dWSProfit  'null for irs
            ' Settled value is profit plus proceed, e.g. profit 20 and proceed -1000 give -980.
            .WSSettledValue = .WSProfit + .SCNetProceed
            .VAT = v_dOtherFee


            .ValueDate = v_dtValueDate
            .TradeDate = v_dtTradeDate


            .PayDate = v_dtPayDate 'also payment date
            .MaturityDate = v_dtMaturityDate
            .AccDate = v_dtAccDate
            .SettCurrency = v_sSettCurr
            .PaymentEntity = clsTran.GetPaymentEnt(v_sFundCode, .SettCurrency)
            .qTranMethod = 0

            .PurchaseDate = v_dtPurchaseDate
            .LCD = v_dtLCD
            .NCD = v_dtNCD

            .CapProcDate = FendarenUtility.G_dtSysNow 'to bo time
            .ProcessDate = .CapProcDate 'process date and capproc same
            .DealerKeyInDate = FendarenUtility.G_dtSysNow
            ' Both key-in names come from the service call's security context, so this method must
            ' run inside a service call that has a primary identity.
            .DealerKeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = FendarenUtility.G_dtSysNow
            .ParcelID = v_sParcelID
            ' Rows with no SettleID and zero proceeds get SettFlag -1.
            If .SettleID = "" And .SCNetProceed = 0 Then .SettFlag = -1 'Settle Flag
            .Remarks = v_sRemarks

            r_sMasterID = .qMasterID
            ' Runs last because it reads the qMasterID, product type and accounting date set
            ' above.
            .qInvType = FendarenUtility.GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, .qMasterID, False)

        End With
    End Sub

    ''' <summary>
    ''' Loads the master holding for the fund, stock and master ID as of the history date into
    ''' r_DTMst, and always leaves at least one row.
    ''' </summary>
    Private Sub GetIRSMst(v_sFundCode As String, v_sStockCode As String, v_sMasterID As String, ByRef r_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, Optional v_dtHistoryDate As DateTime = Nothing)

        If IsNothing(v_dtHistoryDate) Then
            v_dtHistoryDate = g_dtDefaultDate
        Else 'always check input with date with bobizdate - 1

            ' The date is normalised through GetWeekDay with offset 0 before it is compared with
            ' the business date.
            v_dtHistoryDate = FendarenUtility.GetWeekDay(v_dtHistoryDate, 0)

        End If
        Dim _dtBizDate As DateTime
        _dtBizDate = FendarenUtility.GetBoBizDate(FendarenUtility.GetCloseCycle(v_sFundCode, v_sStockCode), 0)

        ' Dates before the business date read the history table; the business date or later reads
        ' the current holding.
        If v_dtHistoryDate < _dtBizDate Then
            r_DTMst = clsMst.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
        Else
            r_DTMst = clsMst.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
        End If

        If r_DTMst.Rows.Count = 0 Then
            Dim _dtMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            ' When nothing is found, the row for the date GetWeekDay gives at offset -1 is copied
            ' and restamped with the requested date. qMasterFlag is 1 only when that date equals
            ' g_dtDefaultDate.
            _dtMstHst = clsMst.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, FendarenUtility.GetWeekDay(v_dtHistoryDate, -1))
            If _dtMstHst.Rows.Count <> 0 Then
                Dim DrMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
                DrMstHst = r_DTMst.NewBoDORDAVIOPositionMstHstRow
                DrMstHst.ItemArray = _dtMstHst(0).ItemArray
                DrMstHst.qMasterFlag = IIf(v_dtHistoryDate = g_dtDefaultDate, 1, 0)
                DrMstHst.HistoryDate = v_dtHistoryDate
                r_DTMst.Rows.Add(DrMstHst)
            End If
        End If

        If r_DTMst.Rows.Count = 0 Then
            Dim DrMst As DsProGenBo.BoDORDAVIOPositionMstHstRow
            ' A fresh initialised row lets a first event on a new master start from an empty
            ' position.
            DrMst = clsMst.InitMasterHstDR(r_DTMst)
            r_DTMst.Rows.Add(DrMst)
        End If

    End Sub

    ''' <summary>
    ''' Refreshes a master row from a transaction row and its extension. Dates, rates and parcel are
    ''' copied only when the transaction is not a reversal, so reversals leave them as they were.
    ''' </summary>
    Private Sub UpdateIRSMst(ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow)

        With r_DRMst
            .HistoryDate = FendarenUtility.GetWeekDay(r_DRTran.AccDate, 0)
            .qMasterID = r_DRTran.qMasterID
            .qProductType = r_DRTran.qProductType
            .qFundCode = r_DRTran.qFundCode
            .qStockCode = r_DRTran.qStockCode
            .Status = "A"

            .ExchgRate = r_DRTran.ExchgRateSF
            .CloseCycle = FendarenUtility.GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)
            .fPriceMultiple = CDbl(FendarenUtility.GetDesc("fPriceMultiple", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode, ""))
            If r_DRTran.ReversalFlag = ReversalStatus.Normal Then
                .LCD = r_DRTran.LCD
                .NCD = r_DRTran.NCD
                ' FS and LFS masters take the swap reference price from the transaction row, and
                ' all other types take the extension's fixed rate.
                If r_DRMstExt.DerType = "FS" Or r_DRMstExt.DerType = "LFS" Then
                    .fRefPrice = r_DRTran.fTranRefPrice
                Else
                    .fRefPrice = r_DRMstExt.FixedRate
                End If
                .PurchaseYTM = r_DRMstExt.FloatRate
                .PurchaseDate = r_DRTran.PurchaseDate
                .MaturityDate = r_DRTran.MaturityDate
                .ParcelID = r_DRTran.ParcelID

            End If
        End With


    End Sub

    ''' <summary>
    ''' Fills a master extension row, picking which rates and indexes apply by swap type through a
    ''' MyValue holder.
    ''' </summary>
    Private Sub UpdateIRSMasterExt(ByRef r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow, v_sTrnID As String, v_sMasterID As String, v_dIFixRate As Double, v_dIFloatRate As Double, v_sIFloatIndex As String, v_iFrequency As Integer, v_iBasis As Integer, v_sSecCurr As String, v_sValCode As String, v_dWSFixRate As Double, v_dSecondPrincipal As Double, v_sIRSType As String, v_dCoRate As Double, v_dOthRate As Double, v_sCoFloatIndex As String, v_sOthFloatIndex As String, v_dSwapExRate As Double)


        ' The holder's defaults of 0 and "" are what FS, LFS and any other unlisted type store,
        ' since no case below matches them.
        Dim val As MyValue = New MyValue

        Select Case v_sIRSType

            Case "1", "2"
                val.FixedRate = v_dIFixRate
                val.FloatRate = v_dIFloatRate
                val.FloatIndex1 = v_sIFloatIndex
            ' Type "3" keeps both indexes empty, type "4" sets only the second, type "5" only the
            ' first, and type "6" both.
            Case "3"
                val.FixedRate = v_dCoRate
                val.FloatRate = v_dOthRate
            Case "4"
                val.FixedRate = v_dCoRate
                val.FloatRate = v_dOthRate
                val.FloatIndex2 = v_sOthFloatIndex
            Case "5"
                val.FixedRate = v_dCoRate
                val.FloatRate = v_dOthRate
                val.FloatIndex1 = v_sCoFloatIndex
            Case "6"
                val.FixedRate = v_dCoRate
                val.FloatRate = v_dOthRate
                val.FloatIndex1 = v_sCoFloatIndex
                val.FloatIndex2 = v_sOthFloatIndex
        End Select

        With r_DRMstExt
            .qEventTrxID = v_sTrnID
            .qMasterID = v_sMasterID
            .FixedRate = val.FixedRate
            .FloatRate = val.FloatRate
            .FloatIndex = val.FloatIndex1
            .SecFloatIndex = val.FloatIndex2
            .Frequency = v_iFrequency

            .DayCountBasis = v_iBasis

            .SecondPrincipal = v_dSecondPrincipal
            .SecondCurrency = v_sSecCurr
            .ValCode = v_sValCode
            .WSPrice = v_dWSFixRate

            .DerType = v_sIRSType
            ' For FS and LFS this holds the swap rate, and for other types the FX rate, as chosen
            ' by ExecuteIRSEvt.
            .SwapExRate = v_dSwapExRate

        End With

    End Sub

    ''' <summary>
    ''' Holds the two rates and two indexes picked per type, starting at 0 and "" so that cases
    ''' which skip a field leave it blank.
    ''' </summary>
    Private Class MyValue


        Private sIndex1 As String = ""
        Private dRate1 As Double = 0
        Private dRate2 As Double = 0
        Private sIndex2 As String = ""

        Property FixedRate() As Double
            Get
                Return dRate1
            End Get
            Set(ByVal v_FixedRate As Double)
                dRate1 = v_FixedRate
            End Set

        End Property

        Property FloatRate() As Double
            Get
                Return dRate2
            End Get
            Set(ByVal v_FloatRate As Double)

                dRate2 = v_FloatRate


            End Set

        End Property

        Property FloatIndex1() As String

            Get
                Return sIndex1
            End Get
            Set(ByVal v_sFloatIndex1 As String)

                sIndex1 = v_sFloatIndex1


            End Set
        End Property

        Property FloatIndex2() As String
            Get
                Return sIndex2
            End Get
            Set(ByVal v_sFloatIndex2 As String)

                sIndex2 = v_sFloatIndex2

            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds any missing columns the booking path reads, with defaults; existing rows receive the
    ''' column default when a column is added. Limit columns are added and filled only when
    ''' ov_bLimit is True.
    ''' </summary>
    Public Sub IRSDataTablewithLimit(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtAccDate As Date, v_sStockCurr As String, Optional ByVal ov_bLimit As Boolean = True)

        If r_DT.Columns.Contains("qFundCode") = False Then
            Dim dc = New DataColumn("qFundCode", GetType(String)) With {.DefaultValue = ""}

            r_DT.Columns.Add(dc)

        End If

        If r_DT.Columns.Contains("ParcelID") = False Then
            Dim dc = New DataColumn("ParcelID", GetType(String)) With {.DefaultValue = ""}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("UnitFaceValue") = False Then
            Dim dc = New DataColumn("UnitFaceValue", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("CummFV") = False Then
            Dim dc = New DataColumn("CummFV", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("SCNetProceed") = False Then
            Dim dc = New DataColumn("SCNetProceed", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("MarketValue") = False Then
            Dim dc = New DataColumn("MarketValue", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If


        If r_DT.Columns.Contains("AccruedInt") = False Then
            Dim dc = New DataColumn("AccruedInt", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("Adjustment") = False Then
            Dim dc = New DataColumn("Adjustment", GetType(Decimal)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("ExchgRateSF") = False Then
            Dim dc = New DataColumn("ExchgRateSF", GetType(Double)) With {.DefaultValue = 1}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("WSProfit") = False Then
            Dim dc = New DataColumn("WSProfit", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("TranPrice") = False Then
            Dim dc = New DataColumn("TranPrice", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If


        If r_DT.Columns.Contains("WSSettledValue") = False Then
            Dim dc = New DataColumn("WSSettledValue", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("WSCost") = False Then
            Dim dc = New DataColumn("WSCost", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("VAT") = False Then
            Dim dc = New DataColumn("VAT", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("SCGrossProceed") = False Then
            Dim dc = New DataColumn("SCGrossProceed", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("SecondPrincipal") = False Then
            Dim dc = New DataColumn("SecondPrincipal", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("SwapNetProceed") = False Then
            Dim dc = New DataColumn("SwapNetProceed", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If


        If r_DT.Columns.Contains("FXExchgRate") = False Then
            Dim dc = New DataColumn("FXExchgRate", GetType(Double)) With {.DefaultValue = 0}
            r_DT.Columns.Add(dc)
        End If

        'Veto
        If r_DT.Columns.Contains("Veto") = False Then
            ' Veto and VetoErr have no default and stay DBNull until AssignVetoandLimit fills
            ' them.
            Dim dc = New DataColumn("Veto", GetType(String))
            r_DT.Columns.Add(dc)
        End If

        If r_DT.Columns.Contains("VetoErr") = False Then
            Dim dc = New DataColumn("VetoErr", GetType(String))
            r_DT.Columns.Add(dc)
        End If

        If ov_bLimit = True Then
            If r_DT.Columns.Contains("UpFlag") = False Then
                Dim dc = New DataColumn("UpFlag", GetType(String)) With {.DefaultValue = "F"}
                r_DT.Columns.Add(dc)
            End If

            ' These three columns are added without a Contains check, so a table that already has
            ' them makes Add throw.
            Dim dc3 = New DataColumn("MaxLimit", GetType(Decimal))
            r_DT.Columns.Add(dc3)

            Dim dc4 = New DataColumn("MaxLimitAdj", GetType(Decimal))
            r_DT.Columns.Add(dc4)

            Dim dc5 = New DataColumn("NAV", GetType(Decimal))
            r_DT.Columns.Add(dc5)


            Call AssignVetoandLimit(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtAccDate, v_sStockCurr)

        End If

    End Sub

    ''' <summary>
    ''' Fills each row's exchange rate, veto result, limits and last NAV for the stock.
    ''' </summary>
    Public Sub AssignVetoandLimit(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtAccDate As Date, Optional v_sStockCurr As String = Nothing)


        Dim DR As DataRow
        Dim sVetoReason As String = ""
        Dim bUpFlagLimit As Boolean
        Dim sCurr As String
        Dim sFundCurr As String
        Dim DtTwrr As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        Dim taTwrr As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        taTwrr.Connection = FendarenCommon.GetConnection()

        sCurr = FendarenUtility.GetStockCurrency(v_sStockCode) 'as settle curr

        For i = 0 To r_DT.Rows.Count - 1
            DR = r_DT(i)

            ' Processing stops at the first row with an empty fund code, so rows after it stay
            ' unfilled.
            If DR!qFundcode.ToString = "" Then Exit For
            sVetoReason = ""
            sFundCurr = FendarenUtility.GetFundCurrency(DR!qFundcode.ToString) 'as
            If v_sStockCurr IsNot Nothing Then sCurr = v_sStockCurr
            ' The rate is fund currency to stock currency on the accounting date, using the fund's
            ' FX source. v_sStockCurr, when given, overrides the stock currency for every row.
            DR("ExchgRateSF") = FendarenUtility.GetExchgRate(v_dtAccDate, sFundCurr, sCurr, 1, "T", 2, "", "", FendarenUtility.GetFundFxSource(DR!qFundCode))

            ' A zero rate becomes 1, so the division below never divides by zero.
            DR("ExchgRateSF") = CDbl(IIf(CDbl(DR.Item("ExchgRateSF")) = 0, 1, CDbl(DR.Item("ExchgRateSF"))))

            DR("Veto") = FendarenLimitEngine.VetoChecking(DR!qFundcode.ToString, v_sStockCode, sVetoReason, "IRS", False, False).ToString
            DR("VetoErr") = sVetoReason

            DR("MaxLimit") = FendarenLimitEngine.GetLimit(bUpFlagLimit, DR!qFundcode.ToString, v_sStockCode, v_sTrn, "A", v_iRange, 1, 0, Nothing, "", "", 0)

            ' Converts the limit at the row rate, e.g. 1,000,000 at 1.25 gives 800,000.
            DR("MaxLimitAdj") = CDbl(DR.Item("MaxLimit")) / CDbl(DR.Item("ExchgRateSF"))

            ' NAV is read for the business date at offset -1, not for v_dtAccDate, and is 0 when
            ' no row exists.
            DtTwrr = taTwrr.GetDataByFundDate(DR!qFundCode.ToString, FendarenUtility.GetBoBizDate(0, -1))

            If DtTwrr.Rows.Count > 0 Then DR("NAV") = DtTwrr(0).NAV Else DR("NAV") = 0

        Next


    End Sub

    ''' <summary>
    ''' Auto-settles the first row of r_DTTran only when v_bAutoSettle is True, using its event ID,
    ''' proceed and accounting date.
    ''' </summary>
    Private Function AutoSettle(v_bAutoSettle As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean

        Dim bStatus As Boolean
        Dim bSettled As Boolean = False

        Dim clsSettle As New ClassSettlement

        If v_bAutoSettle = True Then bSettled = True

        If bSettled = True Then

            Call clsSettle.AutoSettle(r_DTTran(0).qEventTrxID, r_DTTran(0).SCNetProceed, 0, True, r_DTTran(0).AccDate, "DDT", "", "AUTO SETTLEMENT ", False)

        End If

        Return bStatus

    End Function

    ''' <summary>
    ''' Rolls one master forward from v_dtDate, then runs two revaluations from that date to the
    ''' business date unless ov_bSkipVal is True. Warnings are collected in r_sWarningMsg.
    ''' </summary>
    Public Sub RollIRS(v_dtDate As DateTime, v_sFundCode As String, v_sStockCode As String, v_sMasterID As String, ByRef r_sWarningMsg As String, Optional ByVal ov_bSkipVal As Boolean = False)

        Dim dtBusDate As DateTime = FendarenUtility.GetBoBizDate(0, 0)
        Dim clsRoll As New ClassGenRoll
        clsRoll.Roll(v_dtDate, "IRS", v_sFundCode, v_sStockCode, v_sMasterID)

        If ov_bSkipVal = False Then
            Dim clsSwapVal As New ClassIRSValuation
            clsSwapVal.IRSRevaluation(0, 2, v_dtDate, dtBusDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
            clsSwapVal.IRSRevaluation(1, 2, v_dtDate, dtBusDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If

    End Sub
    ''' <summary>
    ''' Reverses the events in v_DT inside one scope and rolls each row's master afterwards. It
    ''' returns True when no exception occurs.
    ''' </summary>
    Public Function ReverseIRSEvent(v_DT As DataTable, v_dtAccDate As DateTime, v_dtRevDate As DateTime, Optional ByVal ov_bSkipVal As Boolean = False, Optional ByVal ov_bReverseAll As Boolean = False) As Boolean

        Dim bStatus As Boolean = False
        Dim clsRev As New ClassReverse
        Dim clsTran As New ClassTransaction
        Dim TraScope As TransactionScope
        Dim OptionTrans As TransactionScopeOption
        Dim DT As DataTable

        OptionTrans = Nothing
        TraScope = New TransactionScope(OptionTrans, New TimeSpan(0, 5, 0)) 'CREATE TIMESPACE
        DT = New DataTable

        v_DT.DefaultView.Sort = "qTrnCode ASC"

        ' Works on a sorted copy, e.g. rows "XI", "IO", "II" are processed as "II", "IO", "XI".
        DT = v_DT.DefaultView.ToTable

        Using TraScope


            For i = 0 To DT.Rows.Count - 1
                Dim TrnCode As String

                TrnCode = DT(i)!qTrnCode


                If ov_bReverseAll = True Then


                    ' In reverse-all mode every IRS event booked under the row's MasterBuyID is
                    ' reversed, not only the listed one. The rows therefore need MasterBuyID,
                    ' qStockCode and qFundCode.
                    Dim _sMasterID As String = CStr(DT(i)("MasterBuyID"))

                    Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    Dim AdpTran As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter

                    AdpTran.Connection = FendarenCommon.GetConnection()

                    DTTran = AdpTran.GetDataByFundStockMstIDNProd(_sMasterID, CStr(DT(i)("qStockCode")), CStr(DT(i)("qFundCode")), "IRS")
                    DTTran.DefaultView.Sort = "qEventTrxID Desc"


                    For x = 0 To DTTran.Rows.Count - 1

                        ' Indexes the sorted view, not Rows, so events are reversed in descending
                        ' qEventTrxID order.
                        clsRev.TranReverse(DTTran.DefaultView(x)!qEventTrxID, v_dtAccDate, v_dtRevDate)

                    Next

                Else
                    clsRev.TranReverse(CStr(DT(i)("qEventTrxID")), v_dtAccDate, v_dtRevDate)

                End If

                ' Each row rolls its own master, so rows that share a master roll it again.
                Call RollIRS(v_dtAccDate, CStr(DT(i)("qFundCode")), CStr(DT(i)("qStockCode")), CStr(DT(i)("qMasterID")), "", ov_bSkipVal)

            Next

            TraScope.Complete()

        End Using

        bStatus = True

        Return bStatus

    End Function


    ''' <summary>
    ''' Adds the event's face value and costs to the in-memory master row, then sets the cumulative
    ''' and gain fields on the transaction row. Codes starting with "X" get only CummFV, and codes
    ''' starting with "I" get the full set.
    ''' </summary>
    Private Sub CalcValue(ByRef r_DRTrn As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByRef r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow, Optional ByVal ov_bCalcTrn As Boolean = True)

        Dim dSCNetProceed As Double = r_DRTrn.SCNetProceed
        r_DRMst.UnitFaceValue += r_DRTrn.UnitFaceValue
        r_DRMst.CostSC += r_DRTrn.CostSC
        r_DRMst.CostFC += r_DRTrn.CostFC

        If ov_bCalcTrn = True Then

            Dim sFirstLetter As String = Left(r_DRTrn.qTrnCode, 1)
            Select Case sFirstLetter

                Case "X"
                    r_DRTrn.CummFV = r_DRMst.UnitFaceValue
                Case "I"

                    With r_DRTrn

                        .CummFV = (r_DRMst.UnitFaceValue)
                        .CummCost = r_DRMst.CostFC  'not same with mst one
                        ' Fees are converted at the row rate, e.g. VAT 12 with other fees 0 at 1.2
                        ' gives 10.00.
                        .TranExpenses = Math.Round((.VAT + .StampDuty + .ClearingFee + .BrokerageFee) / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                        .SCGrossProceed = (.SCNetProceed + .VAT + .StampDuty + .ClearingFee + .BrokerageFee)
                        ' Gains are the negated converted proceed plus expenses, e.g. proceed
                        ' -1200 at 1.2 with expenses 10 gives 1010. SCGrossProceed for the same
                        ' row is -1188.
                        .TranGains = (((-1 * Math.Round(.SCNetProceed / .ExchgRateSF, 2, MidpointRounding.AwayFromZero)) + .TranExpenses))
                        .TranFXGnL = Math.Round(((.CostSC / CDec(.ExchgRateSF)) - .CostFC), 2, MidpointRounding.AwayFromZero)


                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Computes interest for a period as the unit amount times the accrued interest for the rate
    ''' difference, divided by 100 and rounded in the settlement currency. When v_bPV is True it is
    ''' discounted to the pay date.
    ''' </summary>
    Public Function IRSInterest(v_sMasterID As String, v_dUnit As Double, v_dFloatRate As Double, v_dFixRate As Double, v_dtValDate As DateTime, v_dtLCD As DateTime, v_dtNCD As DateTime, v_dtPurchaseDate As DateTime, v_dtMatDate As DateTime, v_iBasis As Integer, v_iFrequency As Integer, v_SettleCurr As String, Optional ByVal v_bPV As Boolean = False, Optional ByVal v_dtPayDate As DateTime = Nothing, Optional ByVal v_dDiscRate As Double = 0) As Double

        Dim dAmount As Double = 0
        Dim cVal As New ClassValuation


        dAmount = FendarenUtility.CurrencyRound(v_dUnit * cVal.AccrInt(v_dtValDate, v_dtLCD, v_dtNCD, v_dFixRate - v_dFloatRate, v_iFrequency, v_iBasis, 0, 0, v_dtMatDate, v_dtPurchaseDate, #1/1/1900#) / 100, v_SettleCurr)

        ' Simple discount over the days from pay date to NCD, e.g. 10,000 at rate 0.04, 90 days
        ' and a day count of 360 gives 10000 / 1.01 = 9900.99.
        If v_bPV = True Then dAmount = FendarenUtility.CurrencyRound(dAmount / (1 + (v_dDiscRate * DateDiff(DateInterval.Day, v_dtPayDate, v_dtNCD) / cVal.GetDayCount(v_dtPayDate, v_iBasis))), v_SettleCurr)

        Return dAmount

    End Function

    ''' <summary>
    ''' Rolls the master of each selected row whose UploadStatus is "PENDING" in any letter case,
    ''' and records the outcome in that row.
    ''' </summary>
    Public Sub IRSFixing(ByRef r_DT As DataTable, v_dtFixDate As DateTime, v_bAutoSettle As Boolean, v_bIntInAdv As Boolean)
        Dim _DT As New DataTable
        Dim TraScope As TransactionScope
        Dim OptionTrans As TransactionScopeOption


        For i = 0 To r_DT.Rows.Count - 1


            If CBool(r_DT(i)("Select")) And UCase(r_DT(i)!UploadStatus) = "PENDING" Then

                ' Set before the roll so that a throwing roll leaves the row "Failed". The
                ' exception then leaves the method and the remaining rows are not processed.
                r_DT(i)!UploadStatus = "Failed"

                OptionTrans = Nothing
                ' Each row gets its own scope, so rows already fixed stay committed if a later row
                ' fails, unless the caller runs inside an ambient transaction that these scopes
                ' join.
                TraScope = New TransactionScope(OptionTrans, New TimeSpan(0, 5, 0)) 'CREATE TIMESPACE
                Using TraScope

                    Call RollIRS(v_dtFixDate, r_DT(i)!qFundCode, r_DT(i)!qStockCode, r_DT(i)!qMasterID, "", True)

                    TraScope.Complete()
                End Using

                r_DT(i)!UploadStatus = "Fixed"
            End If


        Next

    End Sub


End Class
End Namespace
