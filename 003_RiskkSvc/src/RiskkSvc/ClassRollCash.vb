' Rebuilds the daily position history of cash transactions and re-runs their valuations.
' RollCashTrn picks the transactions either by fund and start date or by an event ID, following an
' RW or FW event back to its master event. For each trade it deletes the existing history, walks a
' date array starting at the trade's AccDate, writes one history row per date through ClsMaster,
' and calls ClassVal.EodCshValuation for that date. When the trade's range reaches past the
' current business date, the last date also gets a current-master row. RollCSHNew hands the roll
' to ClassGenRoll and then revalues both close cycles, and GetCSHMst loads a master table for a
' date with fallbacks so that it ends with at least one row.
Imports ValmeLor.BO
Imports ValmeLor.Constant
Imports ValmeLor.Check
Imports ValmeLor.Common
Imports RiskkSvc.DsProGenBo
Imports System.ServiceModel
Namespace RiskkSvc
Public Class ClassRollCash
    Inherits ClassCash
    ''' <summary>
    ''' Reads transaction rows by event ID for RollCashTrn.
    ''' </summary>
    Public CashTrn As New ClassTransaction
    ''' <summary>
    ''' Runs the end-of-day valuation and range revaluation passes after master rows are written.
    ''' </summary>
    Public ClassVal As New ClassCshValuation
    Public ClsCash As New ClassCash
    ''' <summary>
    ''' Handles the master tables: deletes and writes history rows, writes current rows, reads
    ''' holdings and creates default-filled rows.
    ''' </summary>
    Public ClsMaster As New ClassMaster


    ''' <summary>
    ''' Returns the outcome of the last transaction row handled. It is True when that row's history
    ''' was deleted, whether the row was then rebuilt or skipped because its purchase date equals
    ''' its range end. It is False when the delete reported failure or when no rows were found.
    ''' </summary>
    Public Function RollCashTrn(ByVal v_TranID As String, Optional ByVal fundCode As String = Nothing, Optional ByVal startDate As Date? = Nothing) As Boolean
        Dim wHstMaturityDate As Date
        Dim wCashTrnDT As New BoDORDAVIOPositionTrnDataTable
        Dim whstMstDT As New BoDORDAVIOPositionMstHstDataTable
        Dim whstMstDR As BoDORDAVIOPositionMstHstRow

        Dim wCurrMstDT As New BoDORDAVIOPositionMstHstDataTable
        Dim wCurrMstDR As BoDORDAVIOPositionMstHstRow

        Dim wTranTrnDT As New BoDORDAVIOPositionTrnDataTable
        Dim wFullTrnDT As New BoDORDAVIOPositionTrnDataTable

        Dim wRangeProcess As Boolean
        Dim wCloseCycle As Integer
        Dim wCurDate As Date
        Dim wMaturityDateOrWDay As Date
        Dim wHistoryDateRange As Date
        ' Carries the accrued valuation from the history row into the current-master row built for
        ' the same trade.
        Dim MstAccruedVal As Integer

        wRangeProcess = False

        ' wCurDate starts as the cycle-0 business date and is reset for each trade's own cycle.
        ' The checks inside the date loop use each trade's own cycle.
        wCurDate = GetBoBizDate(wCloseCycle, 0)

        ' Both optional arguments must be present to use the fund/date listing; if only one is
        ' given, the event-ID lookup is used instead.
        If fundCode IsNot Nothing And startDate IsNot Nothing Then
            Dim cashSvc As RadarCashService = New RadarCashService()
            wCashTrnDT = cashSvc.GetCashTrnListingByFundAndDate(fundCode, CType(startDate, Date))
        Else
            wTranTrnDT = CashTrn.GetTranByEventID(v_TranID)
            If wTranTrnDT.Rows.Count > 0 Then
                ' For an RW or FW event, the rows to rebuild belong to the master event named in
                ' qMasterID. wFullTrnDT keeps the RW/FW event's own rows so that its MaturityDate
                ' can cap the history range.
                If wTranTrnDT(0).qTrnCode = "RW" Or wTranTrnDT(0).qTrnCode = "FW" Then
                    wFullTrnDT = CashTrn.GetTranByEventID(v_TranID)
                    wCashTrnDT = CashTrn.GetTranByEventID(wTranTrnDT(0).qMasterID)
                Else
                    wCashTrnDT = CashTrn.GetTranByEventID(v_TranID)
                End If
            Else
                wCashTrnDT = CashTrn.GetTranByEventID(v_TranID)
            End If
        End If

        If wCashTrnDT.Rows.Count > 0 Then
            For Each cashTrnRow As BoDORDAVIOPositionTrnRow In wCashTrnDT
                wHstMaturityDate = cashTrnRow.AccDate 'Purchase Date

                ' An empty wFullTrnDT means a plain event or a fund listing, so the trade's own
                ' MaturityDate bounds the range; otherwise the RW/FW row's maturity is used for
                ' every trade.
                If wFullTrnDT.Rows.Count = 0 Then
                    wHistoryDateRange = cashTrnRow.MaturityDate
                Else
                    wHistoryDateRange = wFullTrnDT(0).MaturityDate
                End If

                ' Each trade's close cycle decides which business date applies, so wCurDate is
                ' recomputed for every row.
                wCloseCycle = GetCloseCycle(cashTrnRow.qFundCode, cashTrnRow.qStockCode) 'FundParam.CloseCycle
                wCurDate = GetBoBizDate(wCloseCycle, 0)

                ' If the range end has already been reached, the stop date is GetWeekDay of the
                ' range end with offset -1; otherwise the stop date is the business date. For
                ' example, a range end on the 10th with a business date of the 12th uses
                ' GetWeekDay(10th, -1), while a range end on the 20th uses the 12th.
                If wHistoryDateRange <= wCurDate Then
                    wMaturityDateOrWDay = GetWeekDay(wHistoryDateRange, -1)
                Else
                    wMaturityDateOrWDay = wCurDate
                End If
                Dim wDateDiff As Integer = DateDiff(DateInterval.Day, wHstMaturityDate, wMaturityDateOrWDay)

                ' A range end before AccDate is clamped to zero, so the array still holds the
                ' purchase date alone.
                If wDateDiff < 0 Then
                    wDateDiff = 0
                End If

                Dim wNextDate As Date = wHstMaturityDate
                ' The array is sized by calendar days, so a wDateDiff of 4 gives five slots:
                ' AccDate plus four chained GetWeekDay(previous, 1) results. When those steps skip
                ' days, the tail can fall after wMaturityDateOrWDay, and the checks in the date
                ' loop filter those dates out.
                Dim wDateArr(wDateDiff) As Date
                wDateArr(0) = wHstMaturityDate
                For con As Integer = 1 To wDateArr.Length - 1
                    wDateArr(con) = GetWeekDay(wNextDate, 1)
                    wNextDate = wDateArr(con)
                Next

                'Clear All history date for this trade
                If ClsMaster.DeleteHistoryRecordByMasterID(cashTrnRow.qEventTrxID) = True Then

                    'Purchase Date = Maturity Date = The Day The Replay Transaction was created
                    If wHstMaturityDate = wHistoryDateRange Then
                        wRangeProcess = True 'RangeProcess = True
                        ' Continue For moves on to the next trade, so later rows in
                        ' wCashTrnDT are still rebuilt.
                        Continue For 'Don't need to process as the trande has been reserve/withdraw on the same day
                    Else
                        'Loop Through Each Date From Purchase Date to Date of Txn Date
                        For Each d In wDateArr
                            'If the maturity date (= Reverse Withdraw Date) is less than BoBizDate then only use wMaturityDateOrWDay as maximum date range - means if reserve on 5 may at date 15 may process on 5th May only
                            'else it seems like it is replay by reset pricing
                            If wHistoryDateRange <= GetBoBizDate(wCloseCycle, 0) And d > wMaturityDateOrWDay And wDateArr.Length > 1 Then
                                ' This is the cutoff for a past range: the range ended on or
                                ' before the business date, so dates after the stop date are not
                                ' written. A single-slot array is exempt and always writes its one
                                ' date.
                                Exit For
                            End If

                            'If Replay Withdraw is moving from future date to past date just process 1 day only
                            If Not (wHistoryDateRange > GetBoBizDate(wCloseCycle, 0) And d > wMaturityDateOrWDay And wDateArr.Length > 1) Then
                                ' whstMstDT holds just this one row while it is saved, because the
                                ' row is removed again after the valuation call.
                                wCurrMstDR = ClsMaster.InitMasterHstDR(whstMstDT)  'Create New Row and assign default value

                                With wCurrMstDR
                                    .HistoryDate = d
                                    .qMasterID = cashTrnRow.qEventTrxID
                                    .MaturityDate = cashTrnRow.MaturityDate
                                    .PurchaseDate = cashTrnRow.TradeDate
                                    .PurchaseYTM = cashTrnRow.TranYTM
                                    .qFundCode = cashTrnRow.qFundCode
                                    .qStockCode = cashTrnRow.qStockCode
                                    .qProductType = cashTrnRow.qProductType
                                    .qBankAccNo = cashTrnRow.qBankAccNo

                                    ' Stock codes starting with RER or RDR take the parcel from
                                    ' ParcelID; all other codes use SettleGroup.
                                    If Left(cashTrnRow.qStockCode, 3) = "RER" Or Left(cashTrnRow.qStockCode, 3) = "RDR" Then
                                        .ParcelID = cashTrnRow.ParcelID
                                    Else
                                        .ParcelID = cashTrnRow.SettleGroup
                                    End If

                                    .UnitFaceValue = cashTrnRow.UnitFaceValue
                                    .ExchgRate = cashTrnRow.ExchgRateSF
                                    .CostSC = cashTrnRow.CostSC
                                    .CostFC = cashTrnRow.CostFC
                                    ' These defaults are overwritten further down, where
                                    ' BookValue, BookValue1Int and AccruedInterest take the
                                    ' exchange-rate-adjusted values.
                                    .BookValue = System.Math.Abs(cashTrnRow.CostFC)
                                    .BookValue1Int = System.Math.Abs(cashTrnRow.CostFC)
                                    .MarketValueSC = cashTrnRow.CostSC
                                    .MarketValueFC = cashTrnRow.CostFC
                                    .RefMarketValueFC = cashTrnRow.CostFC
                                    .UnrealisedGainsStock = 0
                                    .UnrealisedGainsExchg = 0
                                    .ValGains = 0
                                    .CheckValReturn = 0
                                    .Ratio = 1
                                    .PriceCurr = 0
                                    .ValueYTM = 0
                                    .CloseCycle = GetCloseCycle(cashTrnRow.qFundCode, cashTrnRow.qStockCode) 'FundParam.CloseCycle
                                    .AccruedInterest = 0
                                    .AmortAccreation = 0
                                    .Diminution = 0

                                    ' Each source amount is divided by ExchgRateSF, rounded to two
                                    ' places and made positive. For example, a TranIncome of -1000
                                    ' at rate 4 gives 250.00. BookValue uses SCNetProceed the same
                                    ' way, and BookValue1Int copies it.
                                    .AccruedInterest = System.Math.Abs(System.Math.Round(CDbl(cashTrnRow.TranIncome) / cashTrnRow.ExchgRateSF, 2))
                                    .BookValue = System.Math.Abs(System.Math.Round(CDbl(cashTrnRow.SCNetProceed) / cashTrnRow.ExchgRateSF, 2))
                                    .BookValue1Int = .BookValue

                                    .UnrealisedGainsExchg = cashTrnRow.TranFXGnL
                                    .vaHedgeTagKey = 0
                                    .CshMstAccruedValuation = cashTrnRow.CshTrnAccruedValuation
                                    MstAccruedVal = cashTrnRow.CshTrnAccruedValuation


                                End With

                                'Add the New Row to DataTable object
                                whstMstDT.AddBoDORDAVIOPositionMstHstRow(wCurrMstDR)
                                ' The save comes before the valuation call for date d. The row is
                                ' removed afterwards so that the next save holds only the next
                                ' date's row.
                                ClsMaster.UpdateHistoryMaster(whstMstDT)

                                ' Each history date passes 2 here, while the current-master step
                                ' below passes 1.
                                ClassVal.EodCshValuation(wCloseCycle, 2, d, "", "", "", cashTrnRow.qFundCode, -1)
                                whstMstDT.RemoveBoDORDAVIOPositionMstHstRow(wCurrMstDR)
                            End If

                            ' This applies only to a range ending after the business date, where
                            ' wMaturityDateOrWDay equals the business date. That date's row is
                            ' also written as a current-master row, and the loop ends there.
                            If wHistoryDateRange > GetBoBizDate(wCloseCycle, 0) And d = wMaturityDateOrWDay Then
                                whstMstDR = ClsMaster.InitMasterHstDR(wCurrMstDT)  'Create New Row and assign default value

                                With whstMstDR
                                    .HistoryDate = d
                                    .qMasterID = cashTrnRow.qEventTrxID
                                    .MaturityDate = cashTrnRow.MaturityDate
                                    .PurchaseDate = cashTrnRow.TradeDate
                                    .PurchaseYTM = cashTrnRow.TranYTM
                                    .qFundCode = cashTrnRow.qFundCode
                                    .qStockCode = cashTrnRow.qStockCode
                                    .qProductType = cashTrnRow.qProductType
                                    .qBankAccNo = cashTrnRow.qBankAccNo

                                    If Left(cashTrnRow.qStockCode, 3) = "RER" Or Left(cashTrnRow.qStockCode, 3) = "RDR" Then
                                        .ParcelID = cashTrnRow.ParcelID
                                    Else
                                        .ParcelID = cashTrnRow.SettleGroup
                                    End If

                                    .UnitFaceValue = cashTrnRow.UnitFaceValue
                                    .ExchgRate = cashTrnRow.ExchgRateSF
                                    .CostSC = cashTrnRow.CostSC
                                    .CostFC = cashTrnRow.CostFC
                                    ' Starts from UnitFaceValue, unlike the history row, but is
                                    ' overwritten below by the same rate-adjusted SCNetProceed
                                    ' value.
                                    .BookValue = cashTrnRow.UnitFaceValue
                                    .BookValue1Int = cashTrnRow.UnitFaceValue
                                    .MarketValueSC = cashTrnRow.CostSC
                                    .MarketValueFC = cashTrnRow.CostFC
                                    .RefMarketValueFC = cashTrnRow.CostFC
                                    .UnrealisedGainsStock = 0
                                    .UnrealisedGainsExchg = 0
                                    .ValGains = 0
                                    .CheckValReturn = 0
                                    .Ratio = 1
                                    .PriceCurr = 0
                                    .ValueYTM = 0
                                    .AccruedInterest = 0
                                    .AmortAccreation = 0
                                    .Diminution = 0

                                    .AccruedInterest = System.Math.Abs(System.Math.Round(CDbl(cashTrnRow.TranIncome) / cashTrnRow.ExchgRateSF, 2))
                                    .BookValue = System.Math.Abs(System.Math.Round(CDbl(cashTrnRow.SCNetProceed) / cashTrnRow.ExchgRateSF, 2))
                                    .BookValue1Int = .BookValue

                                    .UnrealisedGainsExchg = cashTrnRow.TranFXGnL
                                    .vaHedgeTagKey = 0
                                    ' Reuses the value stored when this date's history row was
                                    ' built for the same trade.
                                    .CshMstAccruedValuation = MstAccruedVal
                                    .CloseCycle = GetCloseCycle(cashTrnRow.qFundCode, cashTrnRow.qStockCode) 'FundParam.CloseCycle
                                End With

                                'Add the New Row to DataTable object
                                wCurrMstDT.AddBoDORDAVIOPositionMstHstRow(whstMstDR)
                                ClsMaster.UpdateCurrentMaster(wCurrMstDT)

                                ' RW/FW events skip this single-day valuation; they get a range
                                ' revaluation after the loop instead.
                                If Not (wTranTrnDT.Rows.Count > 0 AndAlso (wTranTrnDT(0).qTrnCode = "RW" Or wTranTrnDT(0).qTrnCode = "FW")) Then
                                    ClassVal.EodCshValuation(wCloseCycle, 1, d, "", "", "", cashTrnRow.qFundCode, -1)
                                End If
                                wCurrMstDT.RemoveBoDORDAVIOPositionMstHstRow(whstMstDR)
                                Exit For
                            End If
                        Next
                        ' When the run started from an RW or FW event, this revalues the whole
                        ' span from the purchase date to the stop date once, for the trade's close
                        ' cycle.
                        If wTranTrnDT.Rows.Count > 0 AndAlso (wTranTrnDT(0).qTrnCode = "RW" Or wTranTrnDT(0).qTrnCode = "FW") Then
                            ClassVal.CSHRevaluation(wCloseCycle, 0, wDateArr(0), wMaturityDateOrWDay, "", cashTrnRow.qFundCode, cashTrnRow.qStockCode)
                        End If

                        wRangeProcess = True
                    End If
                Else
                    ' A failed delete marks this trade False, but a later trade in the same run
                    ' can set the result back to True.
                    wRangeProcess = False
                End If
            Next
        Else
            wRangeProcess = False
        End If

        Return wRangeProcess

    End Function

    ''' <summary>
    ''' Always returns True, and any warnings from the revaluations come back through r_sWarningMsg.
    ''' The roll itself is done by ClassGenRoll with the literal CSH. Unless ov_bSkipVal is set,
    ''' close cycles 0 and 1 are then both revalued from v_dtDate up to the cycle-0 business date.
    ''' </summary>
    Public Function RollCSHNew(ByVal v_sMasterID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, Optional ByVal ov_bSkipVal As Boolean = False) As Boolean

        'Declare All Variable
        Dim wAccDate As Date
        Dim ClassRo As ClassGenRoll
        wAccDate = GetBoBizDate(0, 0)

        ClassRo = New ClassGenRoll

        ClassRo.Roll(v_dtDate, "CSH", v_sFundCode, v_sStockCode, v_sMasterID)
        If ov_bSkipVal = False Then
            ClassVal.CSHRevaluation(0, 2, v_dtDate, wAccDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
            ClassVal.CSHRevaluation(1, 2, v_dtDate, wAccDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If


        Return True
    End Function


    ''' <summary>
    ''' Fills r_DTMst with the holding for a fund, stock and master ID on a given date. It tries, in
    ''' turn, the date's own history or current holding, then a copy of the history row for
    ''' GetWeekDay(date, -1), and finally a default-filled row, so the table ends with at least one
    ''' row.
    ''' </summary>
    Private Sub GetCSHMst(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                          ByVal v_sMasterID As String, ByRef r_DTMst As BoDORDAVIOPositionMstHstDataTable,
                          Optional ByVal v_dtHistoryDate As Date = #12:00:00 AM#)

        ' The parameter's default value acts as a not-given marker and maps to g_dtDefaultDate;
        ' any other date is passed through GetWeekDay with offset 0.
        If v_dtHistoryDate = #12:00:00 AM# Then
            v_dtHistoryDate = g_dtDefaultDate
        Else
            v_dtHistoryDate = GetWeekDay(v_dtHistoryDate, 0)
        End If

        Dim wDtBizDate As Date = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)

        ' Dates before the trade's business date read the history holding; the business date or
        ' any later date reads the current holding.
        If v_dtHistoryDate < wDtBizDate Then
            r_DTMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
        Else
            r_DTMst = ClsMaster.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
        End If

        'If no MstHst Data found for BoDateAsDefault, generate current position and insert into table
        If r_DTMst.Rows.Count = 0 Then
            'Purchase on holiday (-wDay)
            Dim r_DTMstHst = New BoDORDAVIOPositionMstHstDataTable
            ' Falls back to the history row for GetWeekDay(date, -1), which covers cases such as a
            ' purchase made on a non-working day.
            r_DTMstHst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, GetWeekDay(v_dtHistoryDate, -1))
            If r_DTMstHst.Rows.Count <> 0 Then
                Dim _BoDORDAVIOPositionMstHstRow As BoDORDAVIOPositionMstHstRow = r_DTMst.NewBoDORDAVIOPositionMstHstRow()
                _BoDORDAVIOPositionMstHstRow.ItemArray = r_DTMstHst(0).ItemArray
                ' qMasterFlag is 1 only when the default date was requested, and 0 otherwise.
                ' HistoryDate is then moved to the requested date.
                _BoDORDAVIOPositionMstHstRow.qMasterFlag = IIf(v_dtHistoryDate = g_dtDefaultDate, 1, 0)
                _BoDORDAVIOPositionMstHstRow.HistoryDate = v_dtHistoryDate
                r_DTMst.Rows.Add(_BoDORDAVIOPositionMstHstRow)
            End If

        End If
        ' This is the last resort when no earlier holding exists either: a row filled with
        ' InitMasterHstDR defaults.
        If r_DTMst.Rows.Count = 0 Then
            Dim wMstHstDR As BoDORDAVIOPositionMstHstRow = ClsMaster.InitMasterHstDR(r_DTMst)   'Create New Row and assign default value
            r_DTMst.Rows.Add(wMstHstDR)
        End If

    End Sub


End Class
End Namespace
