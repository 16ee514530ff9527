' Settles a batch of pending trades. Each comma-separated input entry names a transaction,
' amounts, a bank account and a rate choice. UpdateSimSettle turns each entry into one settlement
' row, or into two for the FX trade codes whose capital GL differs from the FX gain control item.
' AddSettlementRow fills each row's IDs, dates and amounts through GetAccountingDate,
' GetBankFundCode and CalSett, and rejects rows whose five amount columns do not sum to zero;
' AccFXSettlement or ClassSettlement.AddSettlement then takes the finished row. For each entry,
' the trade update, position update, manual journals, multi-class transfer journals and settlement
' commit run inside one TransactionScope, and the settle ID is cleared afterwards so the next
' entry draws fresh run numbers.
Imports ValmeLor
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Configuration
Imports System.Data.OleDb
Imports System.Transactions
Imports WeknowUdont

Namespace RiskkSvc
Public Class ClassSimSettlement

    Dim ClsSett As New ClassSettlement
    Dim ClsTrn As New ClassTransaction
    ''' <summary>
    ''' Each GetTranByEventID call in the loop replaces DTTran, so after UpdateSimSettle it holds
    ''' the last transaction processed; as a field it is shared by every call made on the same
    ''' instance.
    ''' </summary>
    Private DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' Entries are split on commas: 0 event ID, 1 and 2 amounts, 3 bank account (an SC~FC pair is
    ''' allowed for XP/XS), 4 CSH, SBL or a numeric exchange rate, and an optional numeric 5.
    ''' Nothing is caught, so an EOD check failure, an unbalanced row or a failed commit throws out
    ''' of the function, while earlier entries stay committed and counted in SettTotal.
    ''' </summary>
    Public Function UpdateSimSettle(ByVal v_sTranArr() As String _
                                , ByVal v_bBackDated As Boolean _
                                , ByVal v_dtAccDate As Date _
                                , ByVal v_sPayMode As String _
                                , ByVal v_sPayRef As String _
                                , ByVal v_sRemarks As String _
                                , Optional ByVal v_bIgnoreEODFlag As Boolean = False _
                                , Optional ByRef SettTotal As Integer = 0 _
                                , Optional ByRef FailTotal As Integer = 0) As Boolean
        ' Created once for the whole call and not cleared between entries in this method.
        Dim DTSett As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        Dim DRSett As DsProGenBo.BoDORDAVIOSettlementTrnRow
        ' Later compared with the literal "True" to decide whether class-to-base-fund transfer
        ' journals are posted.
        Dim sDefTBRef As String = RiskkUtility.GetSetting(g_CompanyID, "TransferSettAmt_MultiClass")

        Dim sSCCurr As String
        Dim sFundCurr As String

        Dim sTranArr() As String = New String(4) {}
        Dim sTranID As String
        Dim sFCSC As String

        Dim sSettleID As String = ""
        Dim sVoucherNo As String = ""
        Dim iCycle As Integer
        Dim sCloseFlag As String = ""
        Dim arrTrnCode As String() = "XI,XO,XC,XP,XS".Split(",")

        Dim dtAccDate As Date
        Dim dAdjustment As Double
        Dim dProceed As Double
        Dim dSetlement As Double
        Dim dExchgRate As Double
        Dim sBankAccNo As String
        Dim sSCBankAcc As String
        Dim sFCBankAcc As String
        Dim sSettleBankAcc As String
        Dim sStockCurr As String
        Dim bFX As Boolean = False

        Dim AccOp As New ClassAccounting
        Dim ALSSCAccItem As New ArrayList
        Dim ALFCAccItem As New ArrayList
        Dim ALSSCAmt As New ArrayList
        Dim ALFCAmt As New ArrayList
        Dim ALSSCDesc As New ArrayList
        Dim ALFCDesc As New ArrayList
        Dim ALSSCSubLed As New ArrayList
        Dim ALFCSubLed As New ArrayList
        Dim ALFCCostAccItem As New ArrayList
        Dim ALFCCostSubLed As New ArrayList
        Dim ALFXSubLedAmt As New ArrayList
        Dim dtSettleDate As Date = Nothing

        UpdateSimSettle = False
        Dim ClsEOD As New ClassSODEOD

        ' The loop ends at GetUpperBound(0) - 1, so the final array element is never read.
        For i As Integer = 0 To v_sTranArr.GetUpperBound(0) - 1
            sTranArr = Split(v_sTranArr(i), ",")
            sTranID = sTranArr(0)
            ' These strings convert implicitly to Double; a non-numeric field throws
            ' InvalidCastException.
            dAdjustment = sTranArr(1)
            dSetlement = sTranArr(2)
            sBankAccNo = sTranArr(3)

            DRSett = ClsSett.InitDRSettle(DTSett)
            ' Only row 0 is used; if the table comes back empty, DTTran(0) throws.
            DTTran = ClsTrn.GetTranByEventID(sTranID)
            If DTTran(0).qTrnCode = "XP" Or DTTran(0).qTrnCode = "XS" Then
                ' With a tilde, the first part goes to sSCBankAcc and the second to sFCBankAcc,
                ' and the stock currency is read so the SC leg can later pick between them.
                If sBankAccNo.Contains("~") = True Then
                    sSCBankAcc = sBankAccNo.Split("~")(0)
                    sFCBankAcc = sBankAccNo.Split("~")(1)

                    ' The stock code must have at least two asterisk-separated parts; the second
                    ' one is the stock currency.
                    Dim sStockCode As String() = DTTran(0).qStockCode.Split("*")
                    sStockCurr = sStockCode(1)
                    Dim sFundCode As String = sStockCode(2)
                End If
            End If

            sSCCurr = RiskkUtility.GetStockCurrency(DTTran(0).qStockCode)
            sFundCurr = RiskkUtility.GetFundCurrency(DTTran(0).qFundCode)
            iCycle = RiskkUtility.GetCloseCycle(DTTran(0).qFundCode, DTTran(0).qStockCode)

            ' CSH looks up the fund-to-stock currency rate on the accounting date, SBL fixes the
            ' rate at 1, and any other value must parse as a rate; CalSett later treats a rate of
            ' zero or below as 1.
            If sTranArr(4) = "CSH" Then
                dExchgRate = RiskkUtility.GetExchgRate(v_dtAccDate, sFundCurr, sSCCurr, 1, "S", 3, "", "", RiskkUtility.GetFundFxSource(DTTran(0).qFundCode))
            ElseIf sTranArr(4) = "SBL" Then
                dExchgRate = 1
            Else
                dExchgRate = CDbl(sTranArr(4))
            End If

            ' When the net proceed GL ends in 999999, the proceeds GL is used instead and dProceed
            ' is zero, which leaves both FC amounts and the FX gain at zero on a non-FX SC leg.
            If Right(DTTran(0).AccSCNetProceed, 6) = "999999" Then
                sFCSC = DTTran(0).AccProceed
                dProceed = 0
            Else
                dProceed = Convert.ToDouble(DTTran(0).TranProceed)
                sFCSC = DTTran(0).AccSCNetProceed
            End If

            ' This check runs for each entry before anything is written for it; a closed cycle
            ' throws with sCloseFlag as the message and stops the remaining entries too.
            If Not v_bIgnoreEODFlag Then
                If ClsEOD.ChkEodEnt(iCycle, sCloseFlag) = False Then Throw New Exception(sCloseFlag)
            End If
            ' Only unsettled, unreversed transactions are settled; any other entry just increments
            ' FailTotal.
            If DTTran(0).SettFlag = SettlementStatus.Unsettle And DTTran(0).ReversalFlag = ReversalStatus.Normal Then

                ' Any code in the list, XI at index 0 included, sets bFX.
                If Array.IndexOf(arrTrnCode, DTTran(0).qTrnCode) >= 0 Then
                    bFX = True
                Else
                    bFX = False
                End If

                ' With an account pair, the SC leg settles through sSCBankAcc when the net proceed
                ' GL's second dash segment starts with the stock currency, and through sFCBankAcc
                ' otherwise.
                If DTTran(0).qTrnCode = "XP" Or DTTran(0).qTrnCode = "XS" Then
                    If sBankAccNo.Contains("~") = True Then
                        If Left(DTTran(0).AccSCNetProceed.Split("-")(1), 3) = sStockCurr Then
                            sSettleBankAcc = sSCBankAcc
                        Else
                            sSettleBankAcc = sFCBankAcc
                        End If
                        ' The positional arguments cross names: dSetlement fills
                        ' AddSettlementRow's dAdjustment parameter (stored as RoundAdj), and
                        ' dAdjustment fills its dSettlement parameter, which CalSett uses as the
                        ' SC proceed, so it becomes the banked amount on this SC leg.
                        AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sSettleBankAcc, v_sPayMode, v_sPayRef, dSetlement, sFCSC, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "SC")
                    Else
                        ' For FX trades a numeric sixth field replaces field 1 as the amount
                        ' banked on the SC leg; a blank or non-numeric field is ignored.
                        If bFX Then
                            If sTranArr.Length = 6 Then
                                If Not String.IsNullOrEmpty(sTranArr(5)) Then
                                    Dim sTmp As String = sTranArr(5)
                                    Dim dblOutParam As Double = 0
                                    If Double.TryParse(sTmp, dblOutParam) Then
                                        dAdjustment = CDbl(sTranArr(5))
                                    End If
                                End If
                            End If
                        End If
                        AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sBankAccNo, v_sPayMode, v_sPayRef, dSetlement, sFCSC, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "SC")
                    End If
                Else

                    If bFX Then
                        If sTranArr.Length = 6 Then
                            If Not String.IsNullOrEmpty(sTranArr(5)) Then
                                Dim sTmp As String = sTranArr(5)
                                Dim dblOutParam As Double = 0
                                If Double.TryParse(sTmp, dblOutParam) Then
                                    dAdjustment = CDbl(sTranArr(5))
                                End If
                            End If
                        End If
                    End If
                    AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sBankAccNo, v_sPayMode, v_sPayRef, dSetlement, sFCSC, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "SC")
                End If

                ' A sixth field edits the row AddSettlementRow already built and balance-checked.
                ' For non-FRX events FCSettAmt becomes the field and the FX gain is rebalanced,
                ' e.g. FCSettCostAmt -100 and a field of 98 give FXGainsAmt 2. For FRX events
                ' BankedAmt and SettleAmt swap sign and the FC pair becomes +field/-field, so each
                ' pair still sums to zero.
                If sTranArr.Length = 6 Then
                    If DTTran(0).qEventTrxID.Contains("FRX") = False Then
                        If Not String.IsNullOrEmpty(sTranArr(5)) Then
                            Dim sTmp As String = sTranArr(5)
                            Dim dblOutParam As Double = 0
                            If Double.TryParse(sTmp, dblOutParam) Then
                                DRSett.FCSettAmt = New Decimal(CDbl(sTranArr(5)))
                                DRSett.FXGainsAmt = (DRSett.FCSettAmt + DRSett.FCSettCostAmt) * -1
                            End If
                        End If
                    Else
                        If Not String.IsNullOrEmpty(sTranArr(5)) Then
                            Dim sTmp As String = sTranArr(5)
                            Dim dblOutParam As Double = 0
                            If Double.TryParse(sTmp, dblOutParam) Then
                                DRSett.BankedAmt = -1 * DRSett.BankedAmt
                                DRSett.SettleAmt = -1 * DRSett.SettleAmt
                                DRSett.FCSettAmt = New Decimal(CDbl(sTranArr(5)))
                                DRSett.FCSettCostAmt = New Decimal(-1 * CDbl(sTranArr(5)))
                            End If
                        End If
                    End If
                End If

                ' DTPos stays an empty table unless this is an SBL entry for a ZM trade with a
                ' matching parcel, so the Update inside the scope writes only that maturity date
                ' change.
                Dim DTPos As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                Dim TAPos As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                TAPos.Connection = RiskkCommon.GetConnection
                If sTranArr(4) = "SBL" Then
                    ' dtAccDate came back ByRef from AddSettlementRow, so here it is the SC leg's
                    ' accounting date.
                    DTTran(0).AccDate = dtAccDate
                    If DTTran(0).qTrnCode = "ZM" Then
                        DTPos = TAPos.GetDataByEventID(DTTran(0).ParcelID)
                        If DTPos.Rows.Count > 0 Then
                            DTPos(0).MaturityDate = dtAccDate
                        End If
                    End If
                End If

                ' An empty account keeps the transaction's existing bank account, which is also
                ' what AddSettlementRow fell back to for SettleBankAcc.
                If sBankAccNo <> "" Then
                    If DTTran(0).qTrnCode = "XP" Or DTTran(0).qTrnCode = "XS" Then
                        If sBankAccNo.Contains("~") = True Then
                            DTTran(0).qBankAccNo = sFCBankAcc
                        Else
                            DTTran(0).qBankAccNo = sBankAccNo
                        End If
                    Else
                        DTTran(0).qBankAccNo = sBankAccNo
                    End If

                End If

                ' The SC leg already read the old PayDate for SettleDate and the accounting date;
                ' an FC leg built below reads this new value.
                DTTran(0).PayDate = dtAccDate
                DTTran(0).SettleID = sSettleID
                DTTran(0).SettFlag = SettlementStatus.Settle
                DTTran(0).KeyInDate = RiskkUtility.G_dtSysNow
                DTTran(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                ' AccFXSettlement sets the row's GLs and appends it to DTSett, so the sixth-field
                ' edits above must come first; the non-FX path passes DTSett and DRSett to
                ' ClassSettlement.AddSettlement instead.
                If bFX Then
                    If DTTran(0).qTrnCode = "XP" Or DTTran(0).qTrnCode = "XS" Then
                        If sBankAccNo.Contains("~") = True Then
                            AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "SC", sSettleBankAcc, DTSett, DRSett)
                        Else
                            AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "SC", DTTran(0).qBankAccNo, DTSett, DRSett)
                        End If
                    Else
                        AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "SC", DTTran(0).qBankAccNo, DTSett, DRSett)
                    End If
                Else
                    ClsSett.AddSettlement(DTTran(0).qFundCode, DTTran(0).qStockCode, DTTran(0).qBankAccNo, DTTran(0).SettCurrency, DTSett, DRSett, DTTran(0).qInvType)
                End If

                If bFX Then

                    ' A second, FC leg is posted when the capital GL's last six characters differ
                    ' from the FX gain control item. Appending X to the settle ID makes
                    ' AddSettlementRow skip drawing new run numbers, so both legs share the
                    ' voucher; the FC leg's banked amount is TranBuyCapital.
                    Dim sFXGain As String = RiskkUtility.GetGLItemCode(DTTran(0).qInvType, "MCCashFXGnLControl")
                    If Right(DTTran(0).AccCapital, 6) <> sFXGain Then
                        sSettleID = sSettleID & "X"
                        DRSett = ClsSett.InitDRSettle(DTSett)
                        dProceed = Convert.ToDouble(DTTran(0).TranBuyCapital)
                        If DTTran(0).qTrnCode = "XP" Or DTTran(0).qTrnCode = "XS" Then
                            If sBankAccNo.Contains("~") = True Then
                                ' The FC leg settles through whichever account of the pair the SC
                                ' leg did not use.
                                If sSettleBankAcc = sSCBankAcc Then
                                    sSettleBankAcc = sFCBankAcc
                                Else
                                    sSettleBankAcc = sSCBankAcc
                                End If
                                AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sSettleBankAcc, v_sPayMode, v_sPayRef, dSetlement, DTTran(0).AccCapital, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "FC")
                                AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "FC", sSettleBankAcc, DTSett, DRSett)
                            Else
                                ' The sixth field is negated into dAdjustment, which reaches
                                ' AddSettlementRow's dSettlement, so FCSettAmt becomes minus the
                                ' field and FCSettCostAmt becomes the field.
                                If bFX Then
                                    If sTranArr.Length = 6 Then
                                        If Not String.IsNullOrEmpty(sTranArr(5)) Then
                                            Dim sTmp As String = sTranArr(5)
                                            Dim dblOutParam As Double = 0
                                            If Double.TryParse(sTmp, dblOutParam) Then
                                                dAdjustment = -1 * CDbl(sTranArr(5))
                                            End If
                                        End If
                                    End If
                                End If
                                AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sBankAccNo, v_sPayMode, v_sPayRef, dSetlement, DTTran(0).AccCapital, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "FC")
                                AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "FC", DTTran(0).qBankAccNo, DTSett, DRSett)
                            End If
                        Else
                            If bFX Then
                                If sTranArr.Length = 6 Then
                                    If Not String.IsNullOrEmpty(sTranArr(5)) Then
                                        Dim sTmp As String = sTranArr(5)
                                        Dim dblOutParam As Double = 0
                                        If Double.TryParse(sTmp, dblOutParam) Then
                                            dAdjustment = -1 * CDbl(sTranArr(5))
                                        End If
                                    End If
                                End If
                            End If
                            AddSettlementRow(DTTran, v_bBackDated, v_dtAccDate, iCycle, sTranID, v_sRemarks, sBankAccNo, v_sPayMode, v_sPayRef, dSetlement, DTTran(0).AccCapital, dProceed, dExchgRate, dAdjustment, sFundCurr, bFX, sSettleID, sVoucherNo, dtAccDate, DRSett, "FC")
                            AccFXSettlement(DTTran(0).AccSCNetProceed, DTTran(0).AccCapital, "FC", DTTran(0).qBankAccNo, DTSett, DRSett)
                        End If


                    End If


                End If

                ' The journal line lists are shared across entries, so they are cleared before
                ' each refill and hold one line each; journals are posted only when field 2 is
                ' nonzero.
                If DTTran(0).qTrnCode = "ZB" And dSetlement <> 0 Then
                    ALSSCAccItem.Clear()
                    ALFCAccItem.Clear()
                    ALSSCAmt.Clear()
                    ALFCAmt.Clear()
                    ALSSCDesc.Clear()
                    ALFCDesc.Clear()
                    ALSSCSubLed.Clear()
                    ALFCSubLed.Clear()
                    ' ZB entries post between fixed item 200000 and the GST item code on subledger
                    ' 600, dated from the first row in DTSett.
                    ALSSCAccItem.Add("200000")
                    ALFCAccItem.Add(RiskkUtility.GetGLItemCode(DTTran(0).qInvType, "GST"))
                    ALSSCAmt.Add(dSetlement)
                    ALFCAmt.Add(dSetlement)
                    ALSSCDesc.Add("SBL Billing Amount Adjustment")
                    ALFCDesc.Add("SBL Billing Amount Adjustment")
                    ALSSCSubLed.Add("600")
                    ALFCSubLed.Add("600")

                    dtSettleDate = DTSett(0).SettleDate
                Else
                    If dSetlement <> 0 Then
                        ALSSCAccItem.Clear()
                        ALFCAccItem.Clear()
                        ALSSCAmt.Clear()
                        ALFCAmt.Clear()
                        ALSSCDesc.Clear()
                        ALFCDesc.Clear()
                        ALSSCSubLed.Clear()
                        ALFCSubLed.Clear()
                        ' Other entries post from the last built row's SettleGL item (the FC
                        ' leg's, when one was added) to the AutoPostGLCode setting, with the
                        ' subledger cut from GetParam's result on SettleGL.
                        ALSSCAccItem.Add(Right(DRSett.SettleGL, 6))
                        ALFCAccItem.Add(RiskkUtility.GetSetting(g_CompanyID, "AutoPostGLCode"))
                        ALSSCAmt.Add(dSetlement)
                        ALFCAmt.Add(dSetlement)
                        ALSSCSubLed.Add(Right(ClassCommonLib.GetParam(DRSett.SettleGL, "-", 2), 3))
                        ALFCSubLed.Add(Right(ClassCommonLib.GetParam(DRSett.SettleGL, "-", 2), 3))
                        ALSSCDesc.Add(DTTran(0).qEventTrxID & " Settlement Adjustment")
                        ALFCDesc.Add(DTTran(0).qEventTrxID & " Settlement Adjustment")
                    End If
                End If

                Dim scope As TransactionScope = Nothing
                ' Every write for one entry shares this ten-minute scope; leaving the Using block
                ' without Complete rolls back the work enlisted in it, while entries committed
                ' earlier stay committed.
                Dim tmeOutS As New TimeSpan(0, 10, 0)    '10 Mins
                Dim options As New TransactionOptions

                options.Timeout = tmeOutS


                scope = New TransactionScope(TransactionScopeOption.Required, options)
                Using scope

                    ClsTrn.CommitTran(DTTran)
                    TAPos.Update(DTPos)

                    If DTTran(0).qTrnCode = "ZB" And dSetlement <> 0 Then
                        AccOp.CreateManualJournal(DTTran(0).qFundCode, dtSettleDate, DTTran(0).SettCurrency, 0, "A", ALSSCDesc, ALFCDesc, ALSSCAccItem, ALFCAccItem, ALSSCAmt, ALFCAmt, ALSSCSubLed, ALFCSubLed, "")
                    ElseIf dSetlement <> 0 Then
                        Dim strJVNo As String = ""
                        ' When settlement and fund currencies differ, the adjustment goes through
                        ' item 999999/000 in two journals. The first is in settlement currency;
                        ' the second is in fund currency for dSetlement / dExchgRate rounded to
                        ' cents, e.g. 10 at rate 3 gives 3.33, and it is skipped when that rounds
                        ' to zero.
                        If DTTran(0).SettCurrency <> sFundCurr Then

                            ALFCCostAccItem.Clear()
                            ALFCCostSubLed.Clear()

                            ALFCCostAccItem.Add("999999")
                            ALFCCostSubLed.Add("000")
                            AccOp.CreateManualJournal(DTTran(0).qFundCode, DRSett.AccDate, DTTran(0).SettCurrency, 0, "A", ALSSCDesc, ALFCDesc, ALSSCAccItem, ALFCCostAccItem, ALSSCAmt, ALFCAmt, ALSSCSubLed, ALFCCostSubLed, strJVNo)

                            ALSSCAmt.Clear()
                            ALSSCAmt.Add(Math.Round(dSetlement / dExchgRate, 2, MidpointRounding.AwayFromZero))

                            If Math.Abs(Math.Round(dSetlement / dExchgRate, 2, MidpointRounding.AwayFromZero)) > 0 Then
                                AccOp.CreateManualJournal(DTTran(0).qFundCode, DRSett.AccDate, sFundCurr, 0, "A", ALSSCDesc, ALFCDesc, ALFCCostAccItem, ALFCAccItem, ALSSCAmt, ALSSCAmt, ALFCCostSubLed, ALFCSubLed, strJVNo)
                            End If
                        Else
                            AccOp.CreateManualJournal(DTTran(0).qFundCode, DRSett.AccDate, DTTran(0).SettCurrency, 0, "A", ALSSCDesc, ALFCDesc, ALSSCAccItem, ALFCAccItem, ALSSCAmt, ALFCAmt, ALSSCSubLed, ALFCSubLed, strJVNo)
                        End If
                    End If

                    ' With the setting True, each DTSett row of a UPMCT5 class fund that has a
                    ' base fund gets the banked amount reversed in the class fund and re-posted in
                    ' the base fund. Each gets a fund-currency twin at BankedAmt / rate when
                    ' currencies differ, e.g. BankedAmt 1000 at rate 4 gives -1000 and -250 in the
                    ' class fund, and 1000 and 250 in the base fund.
                    Dim iTBSJVLoop As Integer
                    For iTBSJVLoop = 0 To DTSett.Rows.Count - 1
                        If sDefTBRef = "True" And RiskkUtility.GetFundUPMultiClassType(DTSett(iTBSJVLoop).qFundCode) = UPMultiClassType.UPMCT5 Then 'based on MutliClass setting only
                            Dim sSC_BaseFund As String = RiskkUtility.GetFundBaseFundCode(DTSett(iTBSJVLoop).qFundCode)
                            If sSC_BaseFund <> "N/A" Then
                                Dim strJVNo As String = ""

                                Dim sBaseFundCurr As String = RiskkUtility.GetFundCurrency(sSC_BaseFund)

                                ' The rate runs from the base fund's currency to the row's
                                ' settlement currency, on the row's accounting date.
                                Dim dSCExchgRate As Double = RiskkUtility.GetExchgRate(DTSett(iTBSJVLoop).AccDate, sBaseFundCurr, DTSett(iTBSJVLoop).qCurrencyCode, 1, "S", 3, "", "", RiskkUtility.GetFundFxSource(sSC_BaseFund))


                                ALSSCAccItem.Clear()
                                ALFCAccItem.Clear()
                                ALSSCAmt.Clear()
                                ALFCAmt.Clear()
                                ALSSCDesc.Clear()
                                ALFCDesc.Clear()
                                ALSSCSubLed.Clear()
                                ALFCSubLed.Clear()
                                ALFCCostAccItem.Clear()
                                ALFCCostSubLed.Clear()
                                ALFXSubLedAmt.Clear()

                                ALSSCAccItem.Add(Right(DTSett(iTBSJVLoop).BankGL, 6))
                                ALFCAccItem.Add(RiskkUtility.GetGLItemCode(DTTran(0).qInvType, "MCCashFXGnLControl")) '### FX Gains/Losses Control here
                                ALSSCAmt.Add(Decimal.Negate(DTSett(iTBSJVLoop).BankedAmt))
                                ALFCAmt.Add(Decimal.Negate(DTSett(iTBSJVLoop).BankedAmt))
                                ALSSCSubLed.Add(Right(ClassCommonLib.GetParam(DTSett(iTBSJVLoop).BankGL, "-", 2), 3))
                                ALFCSubLed.Add(Right(ClassCommonLib.GetParam(DTSett(iTBSJVLoop).BankGL, "-", 2), 3))
                                ALFCCostAccItem.Add("999999")
                                ALFCCostSubLed.Add("000")
                                ALFXSubLedAmt.Add(Math.Round(Convert.ToDouble(Decimal.Negate(DTSett(iTBSJVLoop).BankedAmt)) / dSCExchgRate, 2, MidpointRounding.AwayFromZero))
                                ALSSCDesc.Add(DTTran(0).qEventTrxID & " Transfer Settle Amount from Class Fund to Base Fund")
                                ALFCDesc.Add(DTTran(0).qEventTrxID & " Transfer Settle Amount from Class Fund to Base Fund")

                                ' When the base fund currency differs, the offset goes to item
                                ' 999999/000 instead of the FX gain control item, and the twin
                                ' journal below moves it from 999999 to the control item in base
                                ' fund currency.
                                AccOp.CreateManualJournal(DTSett(iTBSJVLoop).qFundCode, DTSett(iTBSJVLoop).AccDate, DTSett(iTBSJVLoop).qCurrencyCode, 500, "A", ALSSCDesc, ALFCDesc, ALSSCAccItem, IIf(sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode, ALFCCostAccItem, ALFCAccItem), ALSSCAmt, ALFCAmt, ALSSCSubLed, IIf(sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode, ALFCCostSubLed, ALFCSubLed), strJVNo, , , , True, DTSett(iTBSJVLoop).qSettleID)
                                If sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode Then
                                    If Math.Abs(Math.Round(Convert.ToDouble(Decimal.Negate(DTSett(iTBSJVLoop).BankedAmt)) / dSCExchgRate, 2, MidpointRounding.AwayFromZero)) > 0 Then
                                        AccOp.CreateManualJournal(DTSett(iTBSJVLoop).qFundCode, DTSett(iTBSJVLoop).AccDate, sBaseFundCurr, 500, "A", ALSSCDesc, ALFCDesc, ALFCCostAccItem, ALFCAccItem, ALFXSubLedAmt, ALFXSubLedAmt, ALFCCostSubLed, ALFCSubLed, strJVNo, , , , True, DTSett(iTBSJVLoop).qSettleID)
                                    End If
                                End If


                                ALSSCAmt.Clear()
                                ALFCAmt.Clear()
                                ALFXSubLedAmt.Clear()

                                ' The same lists are refilled with the positive amount for the
                                ' base fund journals.
                                ALSSCAmt.Add(DTSett(iTBSJVLoop).BankedAmt)
                                ALFCAmt.Add(DTSett(iTBSJVLoop).BankedAmt)
                                ALFXSubLedAmt.Add(Math.Round(Convert.ToDouble(DTSett(iTBSJVLoop).BankedAmt) / dSCExchgRate, 2, MidpointRounding.AwayFromZero))

                                AccOp.CreateManualJournal(sSC_BaseFund, DTSett(iTBSJVLoop).AccDate, DTSett(iTBSJVLoop).qCurrencyCode, 500, "A", ALSSCDesc, ALFCDesc, ALSSCAccItem, IIf(sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode, ALFCCostAccItem, ALFCAccItem), ALSSCAmt, ALFCAmt, ALSSCSubLed, IIf(sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode, ALFCCostSubLed, ALFCSubLed), strJVNo, , , , True, DTSett(iTBSJVLoop).qSettleID)
                                If sBaseFundCurr <> DTSett(iTBSJVLoop).qCurrencyCode Then
                                    ' This zero check uses the negated amount, whose absolute
                                    ' value equals that of the amount posted.
                                    If Math.Abs(Math.Round(Convert.ToDouble(Decimal.Negate(DTSett(iTBSJVLoop).BankedAmt)) / dSCExchgRate, 2, MidpointRounding.AwayFromZero)) > 0 Then
                                        AccOp.CreateManualJournal(sSC_BaseFund, DTSett(iTBSJVLoop).AccDate, sBaseFundCurr, 500, "A", ALSSCDesc, ALFCDesc, ALFCCostAccItem, ALFCAccItem, ALFXSubLedAmt, ALFXSubLedAmt, ALFCCostSubLed, ALFCSubLed, strJVNo, , , , True, DTSett(iTBSJVLoop).qSettleID)
                                    End If
                                End If


                            End If
                        End If
                    Next

                    ClsSett.CommitSettlement(DTSett)
                    ' The reset is required: a leftover ID ending in X would make the next entry's
                    ' AddSettlementRow reuse this entry's settle ID and voucher.
                    sSettleID = ""
                    SettTotal += 1
                    scope.Complete()
                End Using

                ' The SBL roll runs after the scope completes, outside the transaction, with the
                ' SC leg's accounting date.
                If sTranArr(4) = "SBL" Then
                    Dim sbl As New ClassSBL
                    sbl.RollSBL(dtAccDate, DTTran(0).qFundCode, DTTran(0).qStockCode, "")
                End If

            Else
                FailTotal += 1
            End If

        Next

        ' Reached only when no entry threw; the False set at the start is never returned, since
        ' exceptions are not caught.
        UpdateSimSettle = True

    End Function
    ''' <summary>
    ''' Fills r_DRSett without adding it to any table, and returns the settle ID, voucher and
    ''' accounting date through ByRef parameters. For SC, dProceed is the transaction proceed and
    ''' dSettlement the banked amount; for FC these roles swap, and the FC columns are set straight
    ''' from dSettlement.
    ''' </summary>
    Private Sub AddSettlementRow(ByVal v_DTTRan As DsProGenBo.BoDORDAVIOPositionTrnDataTable _
                            , ByVal v_bBackDated As Boolean _
                            , ByVal v_dtAccDate As Date _
                            , ByVal iCycle As Integer _
                            , ByVal sTranID As String _
                            , ByVal v_sRemarks As String _
                            , ByVal sBankAccNo As String _
                            , ByVal v_sPayMode As String _
                            , ByVal v_sPayRef As String _
                            , ByVal dAdjustment As Double _
                            , ByVal sSettleGL As String _
                            , ByVal dProceed As Double _
                            , ByVal dExchgRate As Double _
                            , ByVal dSettlement As Double _
                            , ByVal sFundCurr As String _
                            , ByVal v_bFX As Boolean _
                            , ByRef r_SettleID As String _
                            , ByRef r_VoucherNo As String _
                            , ByRef r_dtAccDate As Date _
                            , ByRef r_DRSett As DsProGenBo.BoDORDAVIOSettlementTrnRow _
                            , Optional ByVal ov_sFCSC As String = "SC" _
                            )

        'Accounting - Step 5 - Settle Cash Ledger - Settlement Entries
        Dim StError As String
        Dim dblBankedAmt As Double
        Dim dblSettleAmt As Double
        Dim dblFXGainAmt As Double
        Dim dblFCSettCostAmt As Double
        Dim dblFCSettleAmt As Double
        Dim drSettlement As DsProGenBo.BoDORDAVIOSettlementTrnRow = r_DRSett
        Dim dSettledAmt As Double
        Dim bExchgGnL As Boolean

        ' A fresh STM settle ID and VCH voucher are drawn unless the caller marked a second leg by
        ' ending the ID in X.
        If Right(r_SettleID, 1) <> "X" Then
            r_SettleID = RiskkRunNo(g_CompanyID, "STM")
            r_VoucherNo = RiskkRunNo(g_CompanyID, "VCH")
        End If

        With drSettlement
            .qSettleID = r_SettleID
            ' GetBankFundCode writes its result into StError. When the result matches the fund
            ' code, the sub settle ID is suffixed with the fund currency, otherwise with the fund
            ' code; with neither PaymentEntity setting, StError stays unset.
            GetBankFundCode(v_DTTRan(0).PaymentEntity.ToString, v_DTTRan(0).qFundCode, StError) '### Get Bank Fund Code based on BU

            If StError = v_DTTRan(0).qFundCode Then
                .qSubSettleID = .qSettleID & "*" & sFundCurr
            Else
                .qSubSettleID = .qSettleID & "*" & v_DTTRan(0).qFundCode
            End If
            .VoucherNo = r_VoucherNo
            ' On the first leg this reads the transaction's original pay date, because the caller
            ' overwrites PayDate only afterwards.
            r_dtAccDate = GetAccountingDate(v_bBackDated, v_dtAccDate, v_DTTRan(0).PayDate, iCycle, v_DTTRan(0).qTrnCode)
            .AccDate = r_dtAccDate
            .RevDate = g_dtDefaultDate
            .SettleDate = v_DTTRan(0).PayDate
            .qEventTrxID = sTranID
            .Remarks = v_sRemarks
            .qFundCode = v_DTTRan(0).qFundCode
            .qCurrencyCode = v_DTTRan(0).SettCurrency
            .qCPCode = v_DTTRan(0).qCPCode
            ' An empty account falls back to the transaction's own bank account.
            .SettleBankAcc = IIf(sBankAccNo = "", v_DTTRan(0).qBankAccNo, sBankAccNo).ToString
            .qPaymentModeID = v_sPayMode
            .PaymentRef = v_sPayRef
            .TrialBalanceRef = ""
            .ReversalFlag = 0
            .RoundAdj = dAdjustment
            .KeyInDate = G_dtSysNow()
            .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .SettleGL = sSettleGL
            ' The fund's ExchangeGnLFlag converts implicitly to Boolean; when true, CalSett's
            ' non-FX path books the capital as the FC amounts with no FX gain.
            bExchgGnL = GetDesc("ExchangeGnLFlag", "aaDORDAVIOFundSdf", "qFundCode", v_DTTRan(0).qFundCode)

            If CalSett(IIf(ov_sFCSC = "FC", dSettlement, dProceed) _
                       , dExchgRate _
                       , IIf(ov_sFCSC = "FC", dProceed, dSettlement) _
                       , CDbl(v_DTTRan(0).TranBuyCapital) _
                       , v_DTTRan(0).qTrnCode _
                       , dblBankedAmt _
                       , dblSettleAmt _
                       , dblFXGainAmt _
                       , dblFCSettCostAmt _
                       , dblFCSettleAmt _
                       , v_bFX _
                       , bExchgGnL) Then

                .BankedAmt = Math.Round(dblBankedAmt, 2, MidpointRounding.AwayFromZero)         'Dr/Cr amt to settle
                .SettleAmt = Math.Round(dblSettleAmt, 2, MidpointRounding.AwayFromZero)         'Reverse Dr/Cr amt to settle
                .FXGainsAmt = Math.Round(dblFXGainAmt, 2, MidpointRounding.AwayFromZero)        'FX Gain/Loss amt to post
                If ov_sFCSC = "FC" Then
                    .FCSettAmt = Math.Round(dSettlement, 2, MidpointRounding.AwayFromZero)          'Reverse Dr/Cr amt to settle in Fund Curr
                    .FCSettCostAmt = Math.Round(dSettlement * -1, 2, MidpointRounding.AwayFromZero) 'Reverse Dr/Cr to settle in Settle Curr
                Else
                    .FCSettAmt = Math.Round(dblFCSettleAmt, 2, MidpointRounding.AwayFromZero)       'Reverse Dr/Cr amt to settle in Fund Curr
                    .FCSettCostAmt = Math.Round(dblFCSettCostAmt, 2, MidpointRounding.AwayFromZero)

                End If


                ' The five columns must sum to exactly zero after rounding; a nonzero Double
                ' converts to True and throws with the difference. Clearing drSettlement only
                ' drops the local reference, so the caller's row stays filled.
                dSettledAmt = Math.Round(.BankedAmt + .SettleAmt + .FXGainsAmt + .FCSettAmt + .FCSettCostAmt, 2, MidpointRounding.AwayFromZero)
                If dSettledAmt Then Throw New Exception("Account Not Balance in Settlement : " & dSettledAmt)
                drSettlement = Nothing
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets the row's GL codes, currency and BCC, then appends it to DTSett; adding the same row
    ''' twice makes DataRowCollection.Add throw, so each row may pass through here only once.
    ''' </summary>
    Public Sub AccFXSettlement(ByVal v_sSCGL As String _
                                , ByVal v_sFCGL As String _
                                , ByVal v_sFCSC As String _
                                , ByVal v_sBankAccNo As String _
                                , ByVal DTSett As DsProGenBo.BoDORDAVIOSettlementTrnDataTable _
                                , ByVal DRSett As DsProGenBo.BoDORDAVIOSettlementTrnRow)

        Dim AccOp As New ClassAccounting
        Dim FXSCSettleGL As String
        Dim FXFCSettleGL As String

        Dim sSCGL As String() = v_sSCGL.Split("-")
        Dim sFCGL As String() = v_sFCGL.Split("-")

        ' Both GL strings need at least two dash segments; the result is segment0-segment1-999999,
        ' and format argument 0 is unused.
        FXSCSettleGL = String.Format("{1}-{2}-999999", 0, sSCGL(0), sSCGL(1))
        FXFCSettleGL = String.Format("{1}-{2}-999999", 0, sFCGL(0), sFCGL(1))

        With DRSett
            If v_sBankAccNo = "DF" Then
                ' BankGL keeps the chosen GL minus its last six characters, then appends 500000
                ' for account DF or the bank's GL code otherwise.
                .BankGL = IIf(v_sFCSC = "SC", Left(v_sSCGL, Len(v_sSCGL) - 6), Left(v_sFCGL, Len(v_sFCGL) - 6)).ToString & "500000"
            Else
                .BankGL = IIf(v_sFCSC = "SC", Left(v_sSCGL, Len(v_sSCGL) - 6), Left(v_sFCGL, Len(v_sFCGL) - 6)).ToString & AccOp.GetBankGLCode(v_sBankAccNo)
            End If

            .FXGainsGL = ""

            .FCSettGL = FXSCSettleGL.ToString
            .FCSettCostGL = FXFCSettleGL.ToString
            ' The currency is the first three characters of the chosen GL's second segment.
            .qCurrencyCode = IIf(v_sFCSC = "SC", Left(sSCGL(1), 3), Left(sFCGL(1), 3))
            ' The BCC is built from fund, settle ID, currency, the accounting date as a yyyyMMdd
            ' number and SettleAmt, so these must be final before this line.
            .BCC = ClsAlgorithm.CompileBCC(.qFundCode, .qSettleID, .qCurrencyCode, CDbl(.AccDate.ToString("yyyyMMdd")), CDbl(.SettleAmt), 1, 1, 1, 1, 1, 1, 1, 1)
        End With
        DTSett.Rows.Add(DRSett)

    End Sub

    ''' <summary>
    ''' Always returns True after filling the five ByRef amounts so that they sum to zero; the bank
    ''' and settle amounts are the SC proceed and its negation.
    ''' </summary>
    Private Function CalSett(ByVal v_dTrnProceed As Double _
                        , ByVal v_dExchgRate As Double _
                        , ByVal v_dSCProceed As Double _
                        , ByVal v_dTrnCapital As Double _
                        , ByVal v_sTrnCode As String _
                        , ByRef r_dStBankAmt As Double _
                        , ByRef r_dStSettAmt As Double _
                        , ByRef r_dStFxGAmt As Double _
                        , ByRef r_dFCSettCostAmt As Double _
                        , ByRef r_dFCSettleAmt As Double _
                        , ByVal v_bFX As Boolean _
                        , ByVal v_bExchgGnL As Boolean _
                        ) As Boolean

        CalSett = False
        r_dStBankAmt = 0
        r_dStSettAmt = 0
        r_dStFxGAmt = 0
        r_dFCSettCostAmt = 0
        r_dFCSettleAmt = 0

        ' A zero or negative rate becomes 1, so the division below never divides by zero.
        If v_dExchgRate <= 0 Then v_dExchgRate = 1

        r_dStBankAmt = v_dSCProceed
        r_dStSettAmt = v_dSCProceed * -1

        If Not v_bFX Then
            ' A zero transaction proceed leaves both FC amounts and the FX gain at zero.
            If v_dTrnProceed Then
                ' CI, CW, or a fund flagged for exchange gains and losses, books the capital:
                ' FCSettCostAmt is the capital and FCSettleAmt its negation.
                If v_sTrnCode = "CI" Or v_sTrnCode = "CW" Or v_bExchgGnL Then
                    r_dFCSettCostAmt = v_dTrnCapital
                    r_dFCSettleAmt = v_dTrnCapital * -1
                    r_dStFxGAmt = 0
                Else
                    ' Otherwise the FX gain absorbs the gap between converted and transaction
                    ' proceeds. E.g. SC proceed 1000 at rate 4 with proceed 260: -1000/4 = -250,
                    ' FCSettle 250, FCSettCost -260, FX gain 10, and 1000 - 1000 + 250 - 260 + 10
                    ' = 0.
                    Dim dblSCSettAmt As Double = Math.Round(r_dStSettAmt / v_dExchgRate, 2, MidpointRounding.AwayFromZero)
                    r_dFCSettleAmt = dblSCSettAmt * -1
                    r_dFCSettCostAmt = v_dTrnProceed * -1
                    r_dStFxGAmt = (r_dFCSettleAmt + r_dFCSettCostAmt) * -1
                End If
            End If
        Else
            ' For FX trades the FC pair mirrors the SC pair with no gain; on FC legs
            ' AddSettlementRow overrides this pair.
            r_dFCSettleAmt = r_dStSettAmt
            r_dFCSettCostAmt = r_dStBankAmt
            r_dStFxGAmt = 0
        End If

        CalSett = True

    End Function

    ''' <summary>
    ''' Backdated settlements use the requested date, and SI trades use the cycle's business date.
    ''' Other trades use the later of that date and the pay date, passed to GetMaxDate as one
    ''' comma-joined string.
    ''' </summary>
    Private Function GetAccountingDate(ByVal v_bBackDated As Boolean _
            , ByVal v_dtAccDate As Date _
            , ByVal v_dtPayDate As Date _
            , ByVal v_iStkCycle As Integer _
            , ByVal v_sTrnCode As String) As Date
        If v_bBackDated = True Then
            GetAccountingDate = v_dtAccDate
        Else
            If v_sTrnCode = "SI" Then
                GetAccountingDate = GetBoBizDate(v_iStkCycle)
            Else
                GetAccountingDate = GetMaxDate(GetBoBizDate(v_iStkCycle) & "," & v_dtPayDate)
            End If
        End If
    End Function

    ''' <summary>
    ''' With PaymentEntity Nominee, a fund whose UTFlag is 1 is its own bank fund and any other maps
    ''' to DUMMY. With Fund, N/A maps to DUMMY and other entities are looked up by PaymentEntityLoc.
    ''' Any other setting leaves r_sBankFundCode unchanged.
    ''' </summary>
    Public Sub GetBankFundCode(ByVal v_sPaymentEnt As String _
                            , ByVal v_sFundCode As String _
                            , ByRef r_sBankFundCode As String)
        If GetSetting(g_CompanyID, "PaymentEntity") = "Nominee" Then
            If CInt(GetDesc("UTFlag", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode)) = 1 Then
                r_sBankFundCode = v_sFundCode
            Else
                r_sBankFundCode = "DUMMY"
            End If

        ElseIf GetSetting(g_CompanyID, "PaymentEntity") = "Fund" Then
            If v_sPaymentEnt = "N/A" Then
                r_sBankFundCode = "DUMMY"
            Else
                r_sBankFundCode = GetDesc("qFundCode", "aaDORDAVIOFundSdf", "PaymentEntityLoc", v_sPaymentEnt)
            End If

        End If

    End Sub

#Region "Get Default Bank Account"
    ''' <summary>
    ''' Returns the adapter's GetDefaultedBank result for the payment entity and settlement
    ''' currency, on the connection from RiskkCommon.GetConnection.
    ''' </summary>
    Public Function GetDefaultedBankAccount(ByVal v_sPaymentEntity As String _
                                           , ByVal v_sSettCurr As String) As dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable

        Dim TABankAcc As New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        TABankAcc.Connection = RiskkCommon.GetConnection
        Dim DTBankAcc As New dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable

        GetDefaultedBankAccount = TABankAcc.GetDefaultedBank(v_sPaymentEntity, v_sSettCurr)


    End Function
#End Region

End Class
End Namespace
