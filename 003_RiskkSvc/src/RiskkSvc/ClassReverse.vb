' Reverses booked position transactions and their settlements by writing an offsetting row for
' each, then restores the affected holding master and posts any reversing journals. TranReverse is
' the main path: it reverses the settlement through SettReverse, makes sure the holding master
' exists (CreateMst), writes the negated "R" row and adjusts the current holding (MasterReverse).
' The class-level rows DRTran and DRSett are shared, so MasterReverse depends on TranReverse
' having set DRTran first. Each entry point opens a TransactionScope, and the nested calls join
' the ambient transaction, so an exception anywhere rolls back the whole reversal.
' UpdateTranReverse and UpdateSettReverse re-date rows that were already reversed.
Namespace RiskkSvc
Public Class ClassReverse

    ''' <summary>
    ''' Writes the original and reversal position rows (CommitTran) and supplies transaction lookups
    ''' to CreateMst.
    ''' </summary>
    Public RevTrn As New ClassTransaction

    ''' <summary>
    ''' DTTran and DRTran are shared by TranReverse, UpdateTranReverse and MasterReverse; each call
    ''' reassigns them, so one instance should not run reversals concurrently.
    ''' </summary>
    Friend DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
    Friend DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow

    ''' <summary>
    ''' Settlement adapter, table and current row, shared between SettReverse and UpdateSettReverse.
    ''' </summary>
    Friend TASett As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
    Friend DTSett As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
    Friend DRSett As DsProGenBo.BoDORDAVIOSettlementTrnRow

    ''' <summary>
    ''' Holding-master helper, used to read and update the current holding and to create a missing
    ''' master.
    ''' </summary>
    Public TrnMst As New ClassMaster

    ''' <summary>
    ''' Returns True once the scope completes; all failures are rethrown. The reversal is posted on
    ''' the later of the original AccDate and v_dtNewAccDate. v_dtRevDate is only passed on to
    ''' SettReverse.
    ''' </summary>
    Public Function TranReverse(ByVal v_sTranID As String, ByVal v_dtNewAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

        Try
            Dim l_sMasterID As String = ""
            Dim l_sPrdType As String
            Dim l_dtAccDate As Date
            Dim l_dTranYTM, l_dUnitFv, l_dCumFV, l_dSCCost, l_dFCCost, l_dSCGProceed, l_dSCNProceed As Double
            Dim l_dTranProceed, l_dTranBuyCap, l_dTranIncome, l_dTranGains, l_dTranAmortAccre As Double
            Dim l_dTranExpenses, l_dTranFXGnL, l_dBrokerageFee, l_dClearingFee, l_dStampDuty As Double
            Dim l_dCustFeeCC, l_dCustFeeFC, l_dWSProfit, l_dWSSettledValue, l_dVat As Double
            Dim l_bSettUp As Boolean
            Dim l_dTranPreAcq, l_dGSTRevCharge, l_dOtherFee As Double
            Dim l_dVATF, l_dSalesTax, l_dTransactionLevy As Double

            ' Serializable isolation with a 50-second timeout. Because the option is Required, a
            ' caller's ambient scope is joined rather than replaced, so SettReverse, CreateMst and
            ' the journal calls all commit or roll back together.
            Dim opt As New System.Transactions.TransactionOptions
            Dim timeOut As New TimeSpan(0, 0, 50)
            opt.IsolationLevel = Transactions.IsolationLevel.Serializable
            opt.Timeout = timeOut
            Using scope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, opt)

                ' Broker holdings tied to this transaction are reversed first, inside the scope,
                ' so they roll back too if a later step throws.
                ClassRadarStock.AutoReverseBrokerHoldingByTranID(v_sTranID)

                Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                TATran.Connection = RiskkCommon.GetConnection()
                ' Only the first row returned for the event ID is reversed. If no row matches,
                ' nothing is written, l_sMasterID stays empty and the method still returns True.
                DTTran = TATran.GetDataByEventID(v_sTranID)
                If DTTran.Rows.Count > 0 Then
                    DRTran = DTTran(0)

                    ' The reversal row is created from the same table as the original, so a single
                    ' CommitTran later saves both the original's new flags and the new row.
                    Dim DRTranRev As DsProGenBo.BoDORDAVIOPositionTrnRow = DTTran.NewBoDORDAVIOPositionTrnRow
                    With DRTran

                        If .SettFlag = SettlementStatus.Settle Then
                            ' Passing True stops SettReverse from resetting the transaction row
                            ' itself, because the two lines below do that on DRTran.
                            l_bSettUp = SettReverse(.SettleID, v_dtRevDate, v_dtNewAccDate, True, .qTrnCode)
                            ' IndexOf must return a value above 0, so only codes after the first
                            ' list entry also reverse a companion settlement whose ID is the
                            ' settle ID with "X" appended.
                            If Array.IndexOf("XI,XO,XC,XP,XS".Split(","c), .qTrnCode) > 0 Then
                                l_bSettUp = SettReverse(.SettleID & "X", v_dtRevDate, v_dtNewAccDate, True, "")
                            End If
                            ' The original stops pointing at its settlement. SettleID becomes a
                            ' single space and SettFlag becomes -1, the same flag value the
                            ' reversal row gets.
                            If l_bSettUp Then
                                .SettleID = " "
                                .SettFlag = -1
                            End If
                        End If

                        RiskkUtility.GetCloseCycle(.qFundCode, .qStockCode)

                        ' Yield is a rate, so it keeps its sign. Every amount and unit figure
                        ' below is negated so the reversal nets the original to zero; for example,
                        ' CostSC 5000 becomes -5000.
                        l_dTranYTM = .TranYTM * 1
                        l_dUnitFv = .UnitFaceValue * -1
                        l_dCumFV = .CummFV * -1
                        l_dSCCost = .CostSC * -1
                        l_dFCCost = .CostFC * -1
                        l_dSCGProceed = .SCGrossProceed * -1
                        l_dSCNProceed = .SCNetProceed * -1
                        l_dTranProceed = .TranProceed * -1
                        l_dTranBuyCap = .TranBuyCapital * -1
                        l_dTranIncome = .TranIncome * -1
                        l_dTranGains = .TranGains * -1

                        l_dTranAmortAccre = .TranAmortAccre * -1
                        l_dTranExpenses = .TranExpenses * -1
                        l_dTranFXGnL = .TranFXGnL * -1
                        l_dBrokerageFee = .BrokerageFee * -1
                        l_dClearingFee = .ClearingFee * -1
                        l_dStampDuty = .StampDuty * -1
                        l_dVATF = .VATF * -1
                        l_dSalesTax = .SalesTax * -1
                        l_dTransactionLevy = .TransactionLevy * -1
                        l_dCustFeeCC = .CustodianFeeCC * -1
                        l_dCustFeeFC = .CustodianFeeFC * -1
                        l_dWSProfit = .WSProfit * -1
                        l_dWSSettledValue = .WSSettledValue * -1
                        l_dVat = .VAT * -1
                        l_dTranPreAcq = .TranPreAcq * -1
                        l_dGSTRevCharge = .GSTRevCharge * -1
                        l_dOtherFee = .OtherFee * -1

                        l_dtAccDate = .AccDate
                        Dim l_dtValueDate As Date = .ValueDate

                        ' The posting date is never earlier than the original's. An original on
                        ' day 10 with a requested day 15 posts on day 15; an original on day 20
                        ' posts on day 20.
                        If .AccDate >= v_dtNewAccDate Then
                            l_dtAccDate = .AccDate
                        ElseIf .AccDate < v_dtNewAccDate Then
                            l_dtAccDate = v_dtNewAccDate
                        End If

                        l_sPrdType = .qProductType
                        ' Chooses the holding key the reversal touches. Averaged positions (EQT
                        ' other than SI/SU, SBL, and GEN with "Ave") use fund*stock. Per-event
                        ' cash, linked and FX swap legs use the event ID. Derivative, swap, loan
                        ' and forward types use MasterBuyID or qMasterID. BND, LNK "LM", EQT
                        ' SI/SU, and FRX codes other than XP/XS leave it empty.
                        Select Case .qProductType
                            Case "EQT"
                                Select Case .qTrnCode
                                    Case "SI", "SU"
                                        l_sMasterID = ""
                                    Case Else
                                        l_sMasterID = .qFundCode & "*" & .qStockCode
                                End Select
                            Case "CSH"
                                Select Case .qTrnCode
                                    Case "RM", "FM"
                                        l_sMasterID = .qMasterID
                                    Case Else
                                        l_sMasterID = .qEventTrxID
                                End Select
                            Case "FRX"
                                Select Case .qTrnCode
                                    Case "XP", "XS"
                                        l_sMasterID = .qEventTrxID
                                End Select
                            Case "BND"
                                l_sMasterID = ""
                            Case "DEV"
                                l_sMasterID = .MasterBuyID
                            Case "LNK"
                                Select Case .qTrnCode
                                    Case "LM"
                                        l_sMasterID = ""
                                    Case Else
                                        l_sMasterID = .qEventTrxID
                                End Select
                            Case "IRS", "LON"
                                l_sMasterID = .MasterBuyID
                            Case "FWD"      'Forward
                                l_sMasterID = .qMasterID
                            Case "SBL"
                                l_sMasterID = .qFundCode & "*" & .qStockCode
                            Case "GEN"
                                If .ParcelAveFlag = "Ave" Then
                                    l_sMasterID = .qFundCode & "*" & .qStockCode
                                Else
                                    l_sMasterID = .qMasterID
                                End If
                            Case Else
                                l_sMasterID = .qEventTrxID
                        End Select

                        ' Skips BND "ZB" rows. For other non-empty keys outside FRX, CSH and GEN,
                        ' a missing active master (qMasterFlag=1) is created from the original
                        ' event. If that fails, the throw rolls back the scope.
                        If (.qProductType = "BND" And .qTrnCode = "ZB") = False Then
                            If Trim(l_sMasterID) <> "" And .qProductType <> "FRX" And .qProductType <> "CSH" And .qProductType <> "GEN" Then
                                If RiskkUtility.CheckRecExist("qMasterID", l_sMasterID, "BoDORDAVIOPositionMstHst", " and qMasterFlag=1") = False Then
                                    If CreateMst(.qEventTrxID, False) = False Then
                                        Throw New Exception("Master Record " & l_sMasterID & " Not Found, Please Contact System Administrator")
                                    End If
                                End If
                            End If
                        End If

                        Dim l_dtPayDate As Date = .PayDate

                        ' The reversal ID is the original ID plus "R". UpdateTranReverse finds the
                        ' pair by this same suffix.
                        DRTranRev.qEventTrxID = v_sTranID & "R"
                        DRTranRev.qTrnCode = .qTrnCode
                        DRTranRev.qProductType = .qProductType
                        DRTranRev.Remarks = .Remarks
                        DRTranRev.PurchaseDate = .PurchaseDate
                        DRTranRev.CrossTrade = .CrossTrade
                        DRTranRev.ContraTrade = .ContraTrade
                        DRTranRev.SettleID = ""
                        DRTranRev.SettleGroup = ""
                        DRTranRev.qVoucherID = .qVoucherID

                        DRTranRev.qMasterID = .qMasterID
                        DRTranRev.MasterBuyID = .MasterBuyID
                        DRTranRev.qTranMethod = .qTranMethod
                        DRTranRev.qFundCode = .qFundCode
                        DRTranRev.qCDSAcc = .qCDSAcc
                        DRTranRev.AccSCControl = .AccSCControl
                        DRTranRev.AccSCNetProceed = .AccSCNetProceed
                        DRTranRev.TradeDate = .TradeDate
                        DRTranRev.ValueDate = .ValueDate
                        DRTranRev.PayDate = .PayDate
                        DRTranRev.CummCost = .CummCost
                        DRTranRev.CummFV = .CummFV
                        DRTranRev.MaturityDate = .MaturityDate
                        ' The dates are swapped on the reversal row: RevDate keeps the original's
                        ' accounting date and AccDate holds the posting date. UpdateTranReverse2
                        ' later re-applies the same pairing.
                        DRTranRev.RevDate = .AccDate
                        DRTranRev.AccDate = l_dtAccDate
                        DRTranRev.qAssetAccType = .qAssetAccType
                        DRTranRev.qCPCode = .qCPCode
                        DRTranRev.qBankAccNo = .qBankAccNo
                        DRTranRev.TranPrice = .TranPrice
                        DRTranRev.fTranRefPrice = .fTranRefPrice
                        DRTranRev.WSYTM = .WSYTM
                        DRTranRev.WSPrice = .WSPrice
                        DRTranRev.WSProfit = l_dWSProfit
                        DRTranRev.WSSettledValue = l_dWSSettledValue
                        DRTranRev.VAT = l_dVat
                        DRTranRev.TranPreAcq = l_dTranPreAcq
                        DRTranRev.AccPreAcq = .AccPreAcq
                        DRTranRev.GSTRevCharge = l_dGSTRevCharge

                        DRTranRev.SettCurrency = .SettCurrency
                        DRTranRev.PaymentEntity = .PaymentEntity
                        DRTranRev.qStockCode = .qStockCode
                        DRTranRev.ContractNote = .ContractNote
                        DRTranRev.ExchgRateSF = .ExchgRateSF
                        DRTranRev.AccProceed = .AccProceed
                        DRTranRev.AccCapital = .AccCapital
                        DRTranRev.AccTI = .AccTI
                        DRTranRev.TranSCControl = .TranSCControl * -1
                        DRTranRev.AccGain = .AccGain
                        DRTranRev.AccAmortAccre = .AccAmortAccre
                        DRTranRev.AccExpenses = .AccExpenses
                        DRTranRev.AccFXGnL = .AccFXGnL
                        DRTranRev.MarriedDeal = .MarriedDeal
                        DRTranRev.CustodianCode = .CustodianCode
                        DRTranRev.CustDebitGL = .CustDebitGL
                        DRTranRev.CustCreditGL = .CustCreditGL
                        DRTranRev.CustSettleID = .CustSettleID
                        DRTranRev.CustCurrency = .CustCurrency
                        ' The reversal starts unsettled, with no settlement link, and is flagged
                        ' as a reversal.
                        DRTranRev.SettFlag = -1
                        DRTranRev.ReversalFlag = 1
                        DRTranRev.TrialBalanceRef = .TrialBalanceRef


                        DRTranRev.qEvtDeclareID = .qEvtDeclareID
                        DRTranRev.CapProcDate = .CapProcDate
                        DRTranRev.ProcessDate = RiskkUtility.G_dtSysNow()
                        DRTranRev.ShortSellStatus = .ShortSellStatus
                        DRTranRev.DealerKeyInDate = RiskkUtility.G_dtSysNow()
                        ' The user comes from the WCF security context, so this must run inside a
                        ' service operation that has a caller identity; otherwise Current is
                        ' Nothing and this line throws.
                        DRTranRev.DealerKeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        DRTranRev.KeyInDate = RiskkUtility.G_dtSysNow()
                        DRTranRev.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        DRTranRev.LCD = .LCD
                        DRTranRev.NCD = .NCD
                        DRTranRev.ParcelID = .ParcelID
                        DRTranRev.qInvType = .qInvType
                        DRTranRev.BCC = "N/A"
                        DRTranRev.CshTrnAccruedValuation = .CshTrnAccruedValuation
                        DRTranRev.AmortYTM = .AmortYTM
                        DRTranRev.BaseMasterUnits = .BaseMasterUnits

                        DRTranRev.ExFaceValue = .ExFaceValue * -1
                        DRTranRev.ParcelAveFlag = .ParcelAveFlag
                        DRTranRev.ZeroRatePriceOK = .ZeroRatePriceOK
                        DRTranRev.SellParcelID = .SellParcelID
                        DRTranRev.SellYTM = .SellYTM
                        ' GL strings are split on "-" and must have at least three parts. When the
                        ' third part is "999999", the middle part keeps its first three characters
                        ' plus "000"; for example, "A-12345-999999" becomes "A-123000-999999".
                        If Trim(.AccSCControl) <> "" Then
                            Dim l_arySC() As String = .AccSCControl.Split("-"c)
                            If l_arySC(2).ToString = "999999" Then
                                DRTranRev.AccSCControl = l_arySC(0) & "-" & Left(l_arySC(1), 3) & "000-" & l_arySC(2)
                            End If
                        End If

                        If Trim(.AccProceed) <> "" Then
                            Dim l_aryAP() As String = .AccProceed.Split("-"c)
                            If l_aryAP(2).ToString = "999999" Then
                                DRTranRev.AccProceed = l_aryAP(0) & "-" & Left(l_aryAP(1), 3) & "000-" & l_aryAP(2)
                            End If
                        End If

                        'Fix cumulative balance
                        Select Case .qTrnCode
                            ' SI, BI, CN and CR keep the original cumulative face value. CSH, BND,
                            ' FRX, and rows with an empty key reset it to 0. Otherwise it is the
                            ' master's UnitFaceValue plus the negated units: master 1000 with an
                            ' original of 200 gives 1000 + (-200) = 800.
                            Case "SI", "BI", "CN", "CR"
                                DRTranRev.CummFV = .CummFV
                            Case Else
                                If .qProductType = "CSH" Or .qProductType = "BND" Or .qProductType = "FRX" Then
                                    DRTranRev.CummFV = 0
                                Else
                                    If l_sMasterID = "" Then
                                        DRTranRev.CummFV = 0
                                    Else
                                        DRTranRev.CummFV = RiskkUtility.GetDesc("UnitFaceValue", "BoDORDAVIOPositionMstHst", "qMasterID", l_sMasterID, "") + l_dUnitFv
                                    End If
                                End If
                        End Select

                        Select Case .qTrnCode
                            ' Cumulative cost follows the same pattern. RW and FW reset it to 0,
                            ' as do BND and FRX. Other types use the master CostSC plus the
                            ' negated cost. With an empty key, the value copied from the original
                            ' earlier is left in place.
                            Case "SI", "BI", "CN", "CR"
                                DRTranRev.CummCost = .CummCost
                            Case "RW", "FW"
                                DRTranRev.CummCost = 0
                            Case Else

                                If .qProductType = "BND" Or .qProductType = "FRX" Then
                                    DRTranRev.CummCost = 0
                                Else
                                    If l_sMasterID <> "" Then
                                        DRTranRev.CummCost = RiskkUtility.GetDesc("CostSC", "BoDORDAVIOPositionMstHst", "qMasterID", l_sMasterID, "") + l_dSCCost
                                    End If
                                End If

                        End Select

                        ' TranYTM is stored as Decimal, so the Double is converted.
                        DRTranRev.TranYTM = CDec(l_dTranYTM)
                        DRTranRev.UnitFaceValue = l_dUnitFv
                        l_dCumFV = DRTranRev.CummFV
                        DRTranRev.CostSC = l_dSCCost
                        DRTranRev.CostFC = l_dFCCost
                        DRTranRev.SCGrossProceed = l_dSCGProceed
                        DRTranRev.SCNetProceed = l_dSCNProceed
                        DRTranRev.TranProceed = l_dTranProceed
                        DRTranRev.TranBuyCapital = l_dTranBuyCap
                        DRTranRev.TranIncome = l_dTranIncome
                        DRTranRev.TranGains = l_dTranGains
                        DRTranRev.TranAmortAccre = l_dTranAmortAccre
                        DRTranRev.TranExpenses = l_dTranExpenses
                        DRTranRev.TranFXGnL = l_dTranFXGnL
                        DRTranRev.BrokerageFee = l_dBrokerageFee
                        DRTranRev.ClearingFee = l_dClearingFee
                        DRTranRev.StampDuty = l_dStampDuty
                        DRTranRev.OtherFee = l_dOtherFee


                        DRTranRev.VATF = l_dVATF
                        DRTranRev.SalesTax = l_dSalesTax
                        DRTranRev.TransactionLevy = l_dTransactionLevy

                        DRTranRev.CustodianFeeCC = l_dCustFeeCC
                        DRTranRev.CustodianFeeFC = l_dCustFeeFC
                        DRTranRev.CshRollOverFlag = .CshRollOverFlag


                        ' The original is marked reversed in memory only; it is saved together
                        ' with the reversal row by CommitTran below.
                        .RevDate = l_dtAccDate
                        .SettFlag = -1
                        .ReversalFlag = 1

                        '---getting info for other fields that was not captured in the original tran

                        Dim TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
                        Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                        TAMstHst.Connection = RiskkCommon.GetConnection()
                        ' Looks up the master history snapshot for the day GetWeekDay returns
                        ' before the posting date. The snapshot is used only when exactly one row
                        ' matches and the reversal posts on a different date from the original.
                        DTMstHst = TAMstHst.GetDataByHistoryDateNMasterID(RiskkUtility.GetWeekDay(DRTranRev.AccDate, -1), DRTranRev.qMasterID, 0)

                        If DTMstHst.Rows.Count = 1 And DRTranRev.AccDate <> DRTranRev.RevDate Then
                            DRTranRev.qInvType = DTMstHst(0).qInvType
                            DRTranRev.ValMethod = DTMstHst(0).ValMethod
                            DRTranRev.LCD = DTMstHst(0).LCD
                            DRTranRev.NCD = DTMstHst(0).NCD
                            DRTranRev.MaturityDate = DTMstHst(0).MaturityDate
                        Else
                            DRTranRev.qInvType = .qInvType
                            DRTranRev.ValMethod = .ValMethod
                        End If

                        ' For IRS codes ending in "I", the coupon window shifts: the last coupon
                        ' date becomes the value date and the next coupon date becomes the
                        ' original last coupon date.
                        If Right(Trim(.qTrnCode), 1) = "I" And .qProductType = "IRS" Then
                            DRTranRev.LCD = .ValueDate
                            DRTranRev.NCD = .LCD
                        End If

                        DRTranRev.SettMode = .SettMode

                        DRTranRev.SCTranNetProceed = .SCTranNetProceed * -1
                        DRTranRev.RecalcTran = .RecalcTran

                        DTTran.AddBoDORDAVIOPositionTrnRow(DRTranRev)
                        ' Both the modified original and the added reversal row are pending in
                        ' DTTran, so this one call persists both.
                        RevTrn.CommitTran(DTTran)

                    End With

                End If

                If Trim(l_sMasterID) <> "" Then
                    ' The product type is taken again from the transaction-code definition, not
                    ' from the row. Only EQT and DEV adjust the holding; BND and CSH deliberately
                    ' do nothing here.
                    l_sPrdType = RiskkUtility.GetDesc("qProductType", "aaDORDAVIOTransactionSdf", "qTrnCode", DRTran.qTrnCode, "")
                    Select Case l_sPrdType
                        Case "EQT"
                            MasterReverse(l_sMasterID, "EQT", l_dUnitFv, l_dSCCost, l_dFCCost)
                        Case "BND", "CSH"
                        Case "DEV"
                            MasterReverse(l_sMasterID, "DEV", l_dUnitFv, l_dSCCost, l_dFCCost)
                    End Select
                End If

                ' Complete is reached only when every step above succeeded; any exception skips
                ' it, so the whole scope rolls back.
                scope.Complete()
            End Using
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reverses one settlement. It flags the original, optionally unsettles its transaction,
    ''' inserts a negated "*R" row, and posts reversing journals for rounding adjustments. It
    ''' returns True whenever it finishes and does nothing when the settle ID is not found.
    ''' v_dtRevDate is not read.
    ''' </summary>
    Public Function SettReverse(ByVal v_sSettleID As String, ByVal v_dtRevDate As Date, ByVal v_dtNewAccDate As Date, Optional ByVal v_bSkipUpdTrn As Boolean = False, Optional ByVal ov_sTrnCode As String = "") As Boolean

        Dim l_dtAccDate As Date, l_dtRevDate As Date
        Dim l_sCumm As String = ""
        Dim l_sPros As String = ""
        Dim l_sAccCatCd As String = ""
        Dim l_sVal_Currency As String = ""
        Dim l_sPros2 As String = ""
        Dim l_sAccCatCd2 As String = ""
        Dim l_sInvtype As String = ""
        Dim l_sAccGLNo As String = ""
        Dim l_sAccCostGLNo As String = ""

        'Transfer Settled to Banked Amt for Trust
        Dim l_sTransferSettAmt_MultiClass As String = RiskkUtility.GetSetting(g_CompanyID, "TransferSettAmt_MultiClass")

        ' The default scope option is Required, so inside TranReverse this joins the caller's
        ' serializable transaction.
        Using scope As New Transactions.TransactionScope

            TASett.Connection = RiskkCommon.GetConnection()
            DTSett = TASett.GetDataBySettleID(v_sSettleID)
            If DTSett.Rows.Count > 0 Then
                DRSett = DTSett(0)

                With DRSett

                    ' Posting date = the later of the settlement's AccDate and v_dtNewAccDate,
                    ' matching the rule TranReverse uses for the position row.
                    l_dtRevDate = .AccDate
                    If l_dtRevDate > v_dtNewAccDate Then
                        l_dtAccDate = l_dtRevDate
                    Else
                        l_dtAccDate = v_dtNewAccDate
                    End If
                    .RevDate = l_dtAccDate
                    .ReversalFlag = 1

                    ' The original settlement is saved as reversed before the reversal row is
                    ' built.
                    TASett.Update(DRSett)

                    ' Standalone callers let this step unsettle the linked position transaction.
                    ' TranReverse passes True because it edits that row itself.
                    If Not v_bSkipUpdTrn Then
                        'Update BoDORDAVIOPositionTrn
                        Dim TATranUpd As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                        TATranUpd.Connection = RiskkCommon.GetConnection()
                        Dim DTTranUpd As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        DTTranUpd = TATranUpd.GetDataByEventID(.qEventTrxID)
                        If DTTranUpd.Rows.Count > 0 Then
                            With DTTranUpd(0)
                                .SettleID = " "
                                .SettFlag = SettlementStatus.Unsettle
                            End With
                            TATranUpd.Update(DTTranUpd)
                        End If
                    End If

                    'Insert Reversal
                    Dim DRSettRev As DsProGenBo.BoDORDAVIOSettlementTrnRow = DTSett.NewBoDORDAVIOSettlementTrnRow

                    With DRSettRev

                        ' The reversal ID is the settle ID plus "*R", the suffix UpdateSettReverse
                        ' searches for. RevDate keeps the original accounting date and AccDate
                        ' holds the posting date.
                        .qSettleID = DRSett.qSettleID & "*R"
                        .qSubSettleID = DRSett.qSubSettleID
                        .SettleDate = DRSett.SettleDate
                        .AccDate = l_dtAccDate
                        .RevDate = l_dtRevDate
                        .qEventTrxID = DRSett.qEventTrxID
                        .Remarks = DRSett.Remarks


                        .qFundCode = DRSett.qFundCode
                        .qCurrencyCode = DRSett.qCurrencyCode
                        .qCPCode = DRSett.qCPCode
                        ' RoundAdj is copied unnegated. The journals below apply the negation
                        ' themselves.
                        .RoundAdj = DRSett.RoundAdj
                        .qPaymentModeID = DRSett.qPaymentModeID
                        .SettleBankAcc = DRSett.SettleBankAcc

                        .BankedAmt = DRSett.BankedAmt * -1
                        .BankGL = DRSett.BankGL

                        .SettleAmt = DRSett.SettleAmt * -1
                        .SettleGL = DRSett.SettleGL


                        .FXGainsAmt = DRSett.FXGainsAmt * -1
                        .FXGainsGL = DRSett.FXGainsGL

                        .FCSettAmt = DRSett.FCSettAmt * -1
                        .FCSettGL = DRSett.FCSettGL

                        .FCSettCostAmt = DRSett.FCSettCostAmt * -1
                        .FCSettCostGL = DRSett.FCSettCostGL

                        .PaymentRef = DRSett.PaymentRef
                        .VoucherNo = DRSett.VoucherNo
                        .TrialBalanceRef = DRSett.TrialBalanceRef

                        .ReversalFlag = 1

                        ' The check code is computed from the reversal row's own ID, fund,
                        ' currency, posting date and negated amount, so the other fields must be
                        ' set before this line.
                        .BCC = WeknowUdont.ClsAlgorithm.CompileBCC(.qSettleID, .qFundCode, .qCurrencyCode, .AccDate.ToString("yyyyMMdd"), .SettleAmt, 1, 1, 1, 1, 1, 1, 1, 1)
                        .KeyInDate = RiskkUtility.G_dtSysNow()
                        .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    End With

                    ' Applies the same "999999" GL rewrite used in TranReverse, under the same
                    ' three-part precondition.
                    If Trim(DRSett.FCSettGL) <> "" Then
                        Dim l_FCSettGL() As String = DRSett.FCSettGL.Split("-"c)
                        If l_FCSettGL(2).ToString = "999999" Then
                            DRSettRev.FCSettGL = l_FCSettGL(0) & "-" & Left(l_FCSettGL(1), 3) & "000-" & l_FCSettGL(2)
                        End If
                    End If

                    If Trim(DRSett.FCSettCostGL) <> "" Then
                        Dim l_FCSettCostGL() As String = DRSett.FCSettCostGL.Split("-"c)
                        If l_FCSettCostGL(2).ToString = "999999" Then
                            DRSettRev.FCSettCostGL = l_FCSettCostGL(0) & "-" & Left(l_FCSettCostGL(1), 3) & "000-" & l_FCSettCostGL(2)
                        End If
                    End If

                    Dim l_sInvestType As String, l_sCurr As String
                    Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                    TATran.Connection = RiskkCommon.GetConnection()
                    Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    DTTran = TATran.GetDataByEventID(DRSett.qEventTrxID)
                    ' Product, stock, investment type and currency come from the linked position
                    ' transaction. If that transaction is missing, investment type defaults to
                    ' "FVTPL", currency to the settlement's currency, and the stock code stays
                    ' empty.
                    If DTTran.Rows.Count > 0 Then
                        l_sAccCatCd = DTTran(0).qProductType
                        l_sPros = DTTran(0).qStockCode
                        l_sInvestType = DTTran(0).qInvType
                        l_sCurr = DTTran(0).SettCurrency
                    Else
                        l_sInvestType = "FVTPL"
                        l_sCurr = DRSett.qCurrencyCode
                    End If

                    DTSett.AddBoDORDAVIOSettlementTrnRow(DRSettRev)
                    ' Updating the whole table inserts the new reversal row; the original was
                    ' already saved above.
                    TASett.Update(DTSett)

                    ' A reversal posted before the business date of the fund/stock close cycle is
                    ' queued for re-rolling as a back-dated settlement.
                    If DRSettRev.AccDate < RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(DRSettRev.qFundCode, l_sPros), 0) Then
                        ClassSystem.AddBoDORDAVIORollPendingList(0, DRSettRev.qFundCode, l_sPros, DRSettRev.AccDate, "Back-dated Settlement", "SET")
                    End If

                    Dim l_ClsAcc As New ClassAccounting

                    Dim aryDesc As New ArrayList
                    Dim aryGL As New ArrayList
                    Dim aryAmt1 As New ArrayList
                    Dim aryAmt2 As New ArrayList
                    Dim aryDesc2 As New ArrayList
                    Dim aryGL2 As New ArrayList
                    Dim aryCat2 As New ArrayList
                    Dim aryCat1 As New ArrayList

                    ' Journals are posted only when there is a rounding adjustment. "ZB" reversals
                    ' use fixed GLs, with the contra GL depending on whether the investment type
                    ' is FVOCI.
                    If ov_sTrnCode = "ZB" And DRSettRev.RoundAdj <> 0 Then
                        aryGL.Add("200000")
                        aryGL2.Add(IIf(l_sInvestType = "FVOCI", "79910C", "799100"))
                        aryAmt1.Add(-DRSettRev.RoundAdj)
                        aryAmt2.Add(-DRSettRev.RoundAdj)
                        aryDesc.Add("Reverse - SBL Billing Amount Adjustment")
                        aryDesc2.Add("Reverse - SBL Billing Amount Adjustment")
                        aryCat1.Add("600")
                        aryCat2.Add("600")
                        l_ClsAcc.CreateManualJournal(DRSettRev.qFundCode, DRSettRev.AccDate, DRSettRev.qCurrencyCode, 0, "A", aryDesc, aryDesc2, aryGL, aryGL2, aryAmt1, aryAmt2, aryCat1, aryCat2, "", False, Nothing, Nothing, True, "")
                    ElseIf DRSettRev.RoundAdj <> 0 Then
                        ' The contra GL comes from the AutoPostGLCode setting. The category is the
                        ' last three characters of the second "-" part of SettleGL, as GetParam
                        ' returns it.
                        Dim l_sFundCurrency As String = RiskkUtility.GetFundCurrency(DRSettRev.qFundCode)
                        aryGL.Add(Right(DRSettRev.SettleGL, 6))
                        aryGL2.Add(RiskkUtility.GetSetting(g_CompanyID, "AutoPostGLCode"))
                        aryAmt1.Add(-DRSettRev.RoundAdj)
                        aryAmt2.Add(-DRSettRev.RoundAdj)
                        aryDesc.Add("Reverse Settlement Adjustment - " & DRSettRev.qSettleID)
                        aryDesc2.Add("Reverse Settlement Adjustment - " & DRSettRev.qSettleID)
                        aryCat1.Add(Right(ValmeLor.ClassCommonLib.GetParam(DRSettRev.SettleGL, "-", 2), 3))
                        aryCat2.Add(Right(ValmeLor.ClassCommonLib.GetParam(DRSettRev.SettleGL, "-", 2), 3))
                        Dim strMJ As String = ""
                        ' When the fund currency differs from the trade currency, the adjustment
                        ' is routed through GL "999999". It is first posted in the settlement
                        ' currency, then converted into fund currency.
                        If l_sFundCurrency <> l_sCurr Then
                            Dim l_dForex As Double
                            Dim aryGL3 As New ArrayList
                            aryGL3.Clear()
                            aryGL3.Add("999999")
                            l_ClsAcc.CreateManualJournal(DRSettRev.qFundCode, DRSettRev.AccDate, DRSettRev.qCurrencyCode, 0, "A", aryDesc, aryDesc2, aryGL, aryGL3, aryAmt1, aryAmt2, aryCat1, aryCat2, strMJ, False, Nothing, Nothing, True, "")

                            aryAmt1.Clear()
                            ' Forex = |BankedAmt / FCSettAmt|. With BankedAmt 400 and FCSettAmt
                            ' 100, forex is 4, so a RoundAdj of 1.00 posts -0.25. If FCSettAmt is
                            ' 0, the Double division gives Infinity or NaN, the converted amount
                            ' is not above 0, and the journal is skipped.
                            l_dForex = Math.Abs(DRSett.BankedAmt / DRSett.FCSettAmt)
                            aryAmt1.Add(-Math.Round((DRSettRev.RoundAdj / l_dForex), 2, MidpointRounding.AwayFromZero))
                            ' An amount that rounds to 0.00 is not posted; for example, 0.01 / 4 =
                            ' 0.0025 rounds to 0.
                            If Math.Abs(Math.Round((DRSettRev.RoundAdj / l_dForex), 2, MidpointRounding.AwayFromZero)) > 0 Then
                                l_ClsAcc.CreateManualJournal(DRSettRev.qFundCode, DRSettRev.AccDate, l_sFundCurrency, 0, "A", aryDesc, aryDesc2, aryGL3, aryGL2, aryAmt1, aryAmt1, aryCat1, aryCat2, strMJ, False, Nothing, Nothing, True, "")
                            End If
                        Else
                            l_ClsAcc.CreateManualJournal(DRSettRev.qFundCode, DRSettRev.AccDate, DRSettRev.qCurrencyCode, 0, "A", aryDesc, aryDesc2, aryGL, aryGL2, aryAmt1, aryAmt2, aryCat1, aryCat2, strMJ, False, Nothing, Nothing, True, "")
                        End If
                    End If

                    'Transfer Settled to Banked Amt for Trust - if setting is true and fund UP = 5 (Trust), reverse MJ by trial balance ref
                    If l_sTransferSettAmt_MultiClass = "True" And RiskkUtility.GetFundUPMultiClassType(DRSettRev.qFundCode) = UPMultiClassType.UPMCT5 Then
                        l_ClsAcc.RevMJByTrialBalRef(DRSett.qSettleID, DRSettRev.AccDate, 0, DRSettRev.qSettleID)
                    End If

                End With

            End If

            scope.Complete()

        End Using
        Return True

    End Function

    ''' <summary>
    ''' Re-dates an existing reversal. The original gets RevDate = the later of v_dtRevDate and its
    ''' AccDate, and its "R" row is re-dated to match. It returns True only when the original is
    ''' found, otherwise the default False. As a side effect, it reassigns the shared DRTran.
    ''' </summary>
    Public Function UpdateTranReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date) As Boolean

        Dim l_dtAccDate As Date
        Dim l_sTranID As String = v_sTranID & "R"
        Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        TATran.Connection = RiskkCommon.GetConnection()
        DTTran = TATran.GetDataByEventID(v_sTranID)
        If DTTran.Rows.Count > 0 Then
            DRTran = DTTran(0)

            With DRTran
                l_dtAccDate = .AccDate

                ' Clamping: a requested day 5 against an original on day 8 becomes day 8. Because
                ' the parameter is ByVal, the clamped value reaches UpdateTranReverse2 without
                ' changing the caller's variable.
                If v_dtRevDate < l_dtAccDate Then
                    v_dtRevDate = l_dtAccDate
                    .RevDate = v_dtRevDate
                Else
                    .RevDate = v_dtRevDate
                End If

                TATran.Update(DTTran)

                ' Update the 2nd record.
                UpdateTranReverse2(l_sTranID, l_dtAccDate, v_dtRevDate)

            End With
            UpdateTranReverse = True
        End If

    End Function

    ''' <summary>
    ''' On the row with the given ID, RevDate becomes the original's accounting date and AccDate
    ''' becomes the clamped reversal date, the same pairing TranReverse writes. A missing row is
    ''' ignored.
    ''' </summary>
    Private Function UpdateTranReverse2(ByVal v_sTranID As String, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

        Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        TATran.Connection = RiskkCommon.GetConnection()
        DTTran = TATran.GetDataByEventID(v_sTranID)

        If DTTran.Rows.Count > 0 Then
            DRTran = DTTran(0)

            With DRTran
                .RevDate = v_dtAccDate
                .AccDate = v_dtRevDate
                TATran.Update(DTTran)
            End With
        End If

    End Function

    ''' <summary>
    ''' Both this method and UpdateSettReverse2 load the settlement whose ID is the argument plus
    ''' "*R". Its final state is RevDate = its previous AccDate and AccDate = the later of
    ''' v_dtRevDate and that previous AccDate. It returns True only when the row is found, and it
    ''' reassigns the shared DRSett.
    ''' </summary>
    Public Function UpdateSettReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date) As Boolean

        Dim l_dtAccDate As Date
        Dim l_sTranID As String = v_sTranID & "*R"
        Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        Dim DTTran As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        TATran.Connection = RiskkCommon.GetConnection()
        DTTran = TATran.GetDataBySettleID(v_sTranID)
        If DTTran.Rows.Count > 0 Then
            DRSett = DTTran(0)

            With DRSett
                l_dtAccDate = .AccDate

                If v_dtRevDate < l_dtAccDate Then
                    v_dtRevDate = l_dtAccDate
                    .RevDate = v_dtRevDate
                Else
                    .RevDate = v_dtRevDate
                End If

                TATran.Update(DTTran)

                ' Update the 2nd record.
                UpdateSettReverse2(l_sTranID, l_dtAccDate, v_dtRevDate)

            End With
            UpdateSettReverse = True
        End If

    End Function

    ''' <summary>
    ''' Sets RevDate and AccDate on the settlement with the given ID; a missing row is ignored.
    ''' </summary>
    Private Function UpdateSettReverse2(ByVal v_sTranID As String, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

        Dim TATran As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        Dim DTTran As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        TATran.Connection = RiskkCommon.GetConnection()
        DTTran = TATran.GetDataBySettleID(v_sTranID)

        If DTTran.Rows.Count > 0 Then
            DRSett = DTTran(0)

            With DRSett
                .RevDate = v_dtAccDate
                .AccDate = v_dtRevDate
                TATran.Update(DTTran)
            End With
        End If

    End Function

    ''' <summary>
    ''' Adds the already-negated reversal amounts to the current holding for DRTran's fund and stock
    ''' under the given master key. For example, 1000 units with a reversed buy of 200 (passed as
    ''' -200) leaves 800. Both book values move by the SC cost, market values are kept, and no
    ''' holding means no change.
    ''' </summary>
    Private Function MasterReverse(ByVal v_sTranID As String, ByVal v_sPrdType As String, ByVal v_dRevUnitFv As Double, ByVal v_dRevCostSC As Double, ByVal v_dRevCostFC As Double) As Boolean

        Try

            Dim l_dCurrUnitFv, l_dCurrCostSC, l_dCurrCostFC As Double
            Dim l_dRevBV, l_dMktVSC, l_dMktVFC, l_dBV1Int As Double

            Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            TrnMst.InitMasterHstDR(DTMstHst)
            ' The table prepared on the line above is replaced by the current holding lookup.
            DTMstHst = TrnMst.GetCurrenctHolding(DRTran.qFundCode, DRTran.qStockCode, v_sTranID)

            If DTMstHst.Rows.Count > 0 Then
                With DTMstHst(0)
                    l_dCurrUnitFv = .UnitFaceValue + v_dRevUnitFv
                    l_dCurrCostSC = .CostSC + v_dRevCostSC
                    l_dCurrCostFC = .CostFC + v_dRevCostFC
                    l_dRevBV = .BookValue + v_dRevCostSC
                    l_dBV1Int = .BookValue1Int + v_dRevCostSC
                    l_dMktVSC = .MarketValueSC
                    l_dMktVFC = .MarketValueFC

                    .UnitFaceValue = l_dCurrUnitFv
                    ' The product type is overwritten with the caller's value, which is taken from
                    ' the transaction-code definition.
                    .qProductType = v_sPrdType
                    .CostSC = l_dCurrCostSC
                    .CostFC = l_dCurrCostFC
                    .MarketValueSC = l_dMktVSC
                    .MarketValueFC = l_dMktVFC
                    .BookValue = l_dRevBV
                    .BookValue1Int = l_dBV1Int
                    .KeyInDate = RiskkUtility.G_dtSysNow()
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    TrnMst.UpdateCurrentMaster(DTMstHst)
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Builds and saves a master row for the event's product type, keyed by the same rules
    ''' TranReverse uses. It returns False when the event is not found or the product type is not
    ''' listed, which makes TranReverse throw.
    ''' </summary>
    Private Function CreateMst(ByVal v_sEventTrxID As String, Optional ByVal v_bBndSaleBuyCreate As Boolean = False) As Boolean

        CreateMst = False

        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        DTTran = RevTrn.GetTranByEventID(v_sEventTrxID)
        If DTTran.Rows.Count > 0 Then
            Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow = DTTran(0)

            ' When true, an existing BND master under MasterBuyID counts as success without
            ' creating anything. Within this class the call passes False.
            If v_bBndSaleBuyCreate Then
                If RiskkUtility.CheckRecExist("qMasterID", DRTran("MasterBuyID").ToString(), "BoDORDAVIOPositionMstHst", "") Then
                    'Master Exist
                    Return True
                End If
            End If
            Dim dtMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Dim drMst As DsProGenBo.BoDORDAVIOPositionMstHstRow = TrnMst.InitMasterHstDR(dtMst)

            With drMst

                Select Case DRTran("qProductType").ToString()
                    Case "EQT"
                        .Item("qMasterID") = DRTran("qFundCode").ToString() + "*" + DRTran("qStockCode").ToString()
                        .Item("qProductType") = "EQT"
                    Case "BND"
                        If v_bBndSaleBuyCreate Then
                            .Item("qMasterID") = DRTran("MasterBuyID").ToString()
                        Else
                            .Item("qMasterID") = v_sEventTrxID
                        End If
                        .Item("qProductType") = "BND"
                    Case "CSH"
                        ' Cash codes CR, CN, CB, CC, CI and CW share one fund*stock master; other
                        ' cash codes get a master per event ID.
                        If DRTran("qTrnCode").ToString() = "CR" Or DRTran("qTrnCode").ToString() = "CN" Or DRTran("qTrnCode").ToString() = "CB" Or DRTran("qTrnCode").ToString() = "CC" Or DRTran("qTrnCode").ToString() = "CI" Or DRTran("qTrnCode").ToString() = "CW" Then
                            .Item("qMasterID") = DRTran("qFundCode").ToString() + "*" + DRTran("qStockCode").ToString()
                        Else
                            .Item("qMasterID") = v_sEventTrxID
                        End If
                        .Item("qProductType") = "CSH"
                    Case "LNK"
                        .Item("qMasterID") = v_sEventTrxID
                        .Item("qProductType") = "LNK"
                    Case "DEV"
                        .Item("qMasterID") = DRTran("qMasterID").ToString()
                        .Item("qProductType") = "DEV"
                    Case "FWD"  ' Forward
                        .Item("qMasterID") = DRTran("qMasterID").ToString()
                        .Item("qProductType") = "FWD"
                    Case "IRS"
                        .Item("qMasterID") = DRTran("qMasterID").ToString()
                        .Item("qProductType") = "IRS"
                    Case "LON"
                        .Item("qMasterID") = DRTran("qMasterID").ToString()
                        .Item("qProductType") = "LON"
                    Case Else
                        Exit Function
                End Select

                ' New masters are dated at the current business date and given a far-future
                ' maturity.
                .Item("PurchaseDate") = RiskkUtility.GetBoBizDate(0, 0)
                .Item("MarketValueDate") = RiskkUtility.GetBoBizDate(0, 0)
                .Item("MaturityDate") = CDate("01/Jan/3000")
                .Item("qFundCode") = DRTran("qFundCode")
                .Item("qStockCode") = DRTran("qStockCode")

                ' The master is added and then saved as the current holding; both calls run inside
                ' the caller's transaction scope.
                TrnMst.AddMaster(dtMst, drMst, True)
                TrnMst.UpdateCurrentMaster(dtMst)

            End With
            CreateMst = True

        End If

    End Function

    ''' <summary>
    ''' Reverses a cash placement and, when one exists, its maturity event, then removes the cash
    ''' master. It returns True when done; failures propagate and roll back the scope.
    ''' </summary>
    Public Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean

        Dim l_sTranID As String
        l_sTranID = ""
        ReverseCashMultipleEvent = False

        Dim l_sFundCode As String = RiskkUtility.GetDesc("qFundCode", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTranIDPlacement, "")
        Dim l_sStockCode As String = RiskkUtility.GetDesc("qStockCode", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTranIDPlacement, "")
        ' The default posting date for both reversals is the business date of the placement's
        ' close cycle.
        Dim l_dtHistAccDate As Date = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(l_sFundCode, l_sStockCode), 0)
        Dim l_dtMatureDate As Date = RiskkUtility.GetDesc("MaturityDate", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTranIDPlacement, "")

        Dim l_bMatureMultipleEvent As Boolean = False
        ' A placement that matured by today's business date looks for its maturity event by master
        ' ID. GetDesc results of "", "N/A" or "0" mean no maturity event was found.
        If l_dtMatureDate <= RiskkUtility.GetBoBizDate(0, 0) Then
            l_sTranID = RiskkUtility.GetDesc("qEventTrxID", "BoDORDAVIOPositionTrn", "qMasterID", v_sTranIDPlacement, " and qProductType ='CSH' AND qTrnCode in ('RM', 'FM', 'RW','FW','RF','RT')")
            If l_sTranID = "" Or l_sTranID = "N/A" Or l_sTranID = "0" Then
                l_bMatureMultipleEvent = False
            Else
                l_bMatureMultipleEvent = True
            End If
        Else
            l_bMatureMultipleEvent = False
        End If

        ' For stock codes whose part before the first "*" is BAC or BAI, the HS/HM event lookup
        ' decides whether there is a second event. This overrides the maturity-date result above.
        If l_sStockCode.Split("*"c)(0) = "BAC" OrElse l_sStockCode.Split("*"c)(0) = "BAI" Then
            l_sTranID = RiskkUtility.GetDesc("qEventTrxID", "BoDORDAVIOPositionTrn", "qMasterID", v_sTranIDPlacement, " and qProductType ='CSH' AND qTrnCode in ('HS','HM')")
            If l_sTranID = "" Or l_sTranID = "N/A" Or l_sTranID = "0" Then
                l_bMatureMultipleEvent = False
            Else
                l_bMatureMultipleEvent = True
            End If
        End If

        Dim l_dtMatureAccDate As Date
        ' Each reversal posts on its own trade date only when that event's back-dating flag is
        ' set; otherwise it uses the close-cycle business date.
        If v_bBackAccDateMature = True And l_bMatureMultipleEvent = True Then
            l_dtMatureAccDate = RiskkUtility.GetDesc("TradeDate", "BoDORDAVIOPositionTrn", "qEventTrxID", l_sTranID, "")
        Else
            l_dtMatureAccDate = l_dtHistAccDate
        End If

        Dim l_dtPlaceAccDate As Date
        If v_bBackAccDatePlace = True Then
            l_dtPlaceAccDate = RiskkUtility.GetDesc("TradeDate", "BoDORDAVIOPositionTrn", "qEventTrxID", v_sTranIDPlacement, "")
        Else
            l_dtPlaceAccDate = l_dtHistAccDate
        End If

        Using scope As New Transactions.TransactionScope

            'reverse maturity event
            If l_bMatureMultipleEvent Then
                ' The maturity is reversed before the placement, so the placement reversal runs
                ' after the maturity has already been undone.
                TranReverse(l_sTranID, l_dtMatureAccDate, l_dtMatureAccDate)
            End If

            'reverse placement event
            TranReverse(v_sTranIDPlacement, l_dtPlaceAccDate, l_dtPlaceAccDate)

            'Delete Cash from Master
            Dim l_sMstClass As New ClassMaster
            ' With both events back-dated, the cash master record is deleted for the placement;
            ' otherwise the deletion is limited to the history date.
            If v_bBackAccDatePlace And v_bBackAccDateMature Then
                l_sMstClass.DeleteCashMasterRecordForReversal(v_sTranIDPlacement)
            Else
                l_sMstClass.DeleteCashMasterRecordForReversalByHisroryDate(v_sTranIDPlacement, l_dtHistAccDate)
            End If

            scope.Complete()

        End Using

        ReverseCashMultipleEvent = True

    End Function

    ''' <summary>
    ''' Wraps a single TranReverse in its own scope. It returns True on success, and any exception
    ''' propagates after rolling back.
    ''' </summary>
    Public Function ReverseFRXEvent(ByVal v_sFRXTranID As String, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

        ReverseFRXEvent = False

        Using scope As New Transactions.TransactionScope

            TranReverse(v_sFRXTranID, v_dtRevAccDate, v_dtRevDate)

            scope.Complete()

        End Using

        ReverseFRXEvent = True

    End Function

End Class
End Namespace
