' Books the placement and the later sale of a CSH-product position as transaction and history rows
' in the DsProGenBo tables. CreateBAEvent works out the cycle and business date and writes an "HP"
' transaction row through CshTrn. It then lets autoSettle act on that table, adds one history row
' for each working day from placement up to the business date, and runs a cash revaluation over
' that span. SellBA reads the placement row back by event ID and prices the sale by discounting
' face value at the sell rate. It writes an "HS" transaction tied to the same parcel and master
' ID, then deletes the history rows the adapter returns for the sell date. Both methods assign
' fresh CshTrn and CshMst objects on every call rather than reusing earlier ones.
Imports System.ServiceModel
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    ''' <summary>
    ''' The result is set to False first and to True only on the last line, so any call that throws
    ''' surfaces as an exception rather than as a False return. Callers therefore see True whenever
    ''' the method returns.
    ''' </summary>
    Function CreateBAEvent(ByVal v_sFundCode As String _
                      , ByVal v_sStockCode As String _
                      , ByVal v_dtTradeDate As Date _
                      , ByVal v_dtMaturityDate As Date _
                      , ByVal v_sCPCode As String _
                      , ByVal v_sSettCur As String _
                      , ByVal v_dbIntRate As Double _
                      , ByVal v_dbUnitFaceValue As Double _
                      , ByVal v_sCustodianCode As String _
                      , ByVal v_sSourceBankAcc As String _
                      , ByVal v_sRemarks As String _
                      , ByVal v_sKeyInBy As String _
                      , ByVal v_dtKeyInDate As Date _
                      , ByVal v_sTranIDPlacement As String _
                      , ByVal v_bBackAccDatePlace As Boolean _
                      , ByVal v_BackAccDatePlace As Date _
                      , ByVal v_bBackAccDateMature As Boolean _
                      , ByVal v_BackAccDateMature As Date _
                      , ByVal v_bAutoSettleMaturity As Boolean _
                      , ByVal v_dbInterestReceived As Double _
                      , ByVal v_sBACode As String _
                      , ByVal v_iPaidAmount As Double _
                      ) As Boolean

        CreateBAEvent = False

        '-----------------------------------------------
        ' Get Cycle & Biz Date
        '-----------------------------------------------
        Dim CycleNo As Integer
        ' Funds for which CheckEFM is True run on the fund's cycle, and all others take the
        ' stock's cycle. That cycle number picks the business date, fills CloseCycle on every
        ' history row and drives the revaluation run.
        If FendarenUtility.CheckEFM(v_sFundCode) = True Then
            CycleNo = FendarenUtility.GetFundCycle(v_sFundCode)
        Else
            CycleNo = FendarenUtility.GetStockCycle(v_sStockCode)
        End If
        Dim BoBizDate As Date = FendarenUtility.GetBoBizDate(CycleNo, 0)

        '-----------------------------------------------
        ' Change the Date to Back Date if any 
        ' Both Place & Maturity
        '-----------------------------------------------
        Dim aaDORDAVIOBizDateHst As New dsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
        Dim aaDORDAVIOBizDateHstDT As New dsSDFSODEOD.aaDORDAVIOBizDateHstDataTable
        aaDORDAVIOBizDateHst.Connection = FendarenCommon.GetConnection()
        Dim dtActualPlacementDate As Date
        ' A back date equal to the business date is used as given. Any other back date is kept
        ' only when CheckBizDateExist finds it in the business-date history; otherwise GetWeekDay
        ' with 1 moves it forward. Without the back-date flag the placement simply falls on the
        ' business date.
        If v_bBackAccDatePlace = True Then
            If v_BackAccDatePlace = BoBizDate Then
                dtActualPlacementDate = v_BackAccDatePlace
            Else
                If aaDORDAVIOBizDateHst.CheckBizDateExist(v_BackAccDatePlace).Rows.Count = 0 Then
                    dtActualPlacementDate = FendarenUtility.GetWeekDay(v_BackAccDatePlace, 1) ' One Day After
                Else
                    dtActualPlacementDate = v_BackAccDatePlace
                End If
            End If
        Else
            dtActualPlacementDate = BoBizDate
        End If
        Dim dtActualMatureDate As Date
        If v_bBackAccDateMature = True Then
            If v_BackAccDateMature < BoBizDate Then
                If aaDORDAVIOBizDateHst.CheckBizDateExist(v_BackAccDateMature).Rows.Count = 0 Then
                    dtActualMatureDate = FendarenUtility.GetWeekDay(v_BackAccDateMature, 1) ' One Day After
                End If
            End If
        End If

        '-----------------------------------------------
        ' Get the Exch Rate
        '-----------------------------------------------
        Dim dbExchgRate As Double = FendarenUtility.GetExchgRate(v_dtTradeDate, FendarenUtility.GetFundCurrency(v_sFundCode),
            v_sSettCur, 1, "F", 3, VarsMesg, VarsErrMesg, FendarenUtility.GetFundFxSource(v_sFundCode))

        '-----------------------------------------------
        ' Create the Data Table & Transaction Object
        '-----------------------------------------------
        Dim DsProGenBoTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DsProGenBoMHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        ' A new helper is created for each call: InitTranDR builds the row inside DsProGenBoTrn,
        ' and the same helper later updates and commits that table.
        CshTrn = New ClassCshTransaction
        Dim BoDORDAVIOPositionTrnDR As DsProGenBo.BoDORDAVIOPositionTrnRow = CshTrn.InitTranDR(DsProGenBoTrn)

        '-----------------------------------------------
        ' Assign Run-No
        '-----------------------------------------------
        BoDORDAVIOPositionTrnDR.qEventTrxID = FendarenUtility.RiskkRunNo _
           (MdlGlobalVariable.g_CompanyID, "CSH")
        ' The run number is kept because it becomes qMasterID on every history row below, linking
        ' them to this transaction.
        Dim v_sEvTrxID As String = BoDORDAVIOPositionTrnDR.qEventTrxID

        '-----------------------------------------------
        ' Default Value before  Assign 
        '-----------------------------------------------
        BoDORDAVIOPositionTrnDR.qProductType = "CSH"

        '-----------------------------------------------
        ' Create the Transaction Object
        '-----------------------------------------------
        CshAssignTrnValue(BoDORDAVIOPositionTrnDR.qEventTrxID, "HP", v_sFundCode _
                    , v_sSourceBankAcc, v_dbIntRate, v_sSettCur, v_sStockCode, v_dtTradeDate _
                   , dbExchgRate, v_dbUnitFaceValue, v_iPaidAmount _
                   , Math.Round(v_iPaidAmount * dbExchgRate, 2) _
                   , -1 * v_iPaidAmount, v_sCPCode, v_sCustodianCode _
                  , dtActualPlacementDate, v_sRemarks, "", v_dtKeyInDate, v_sKeyInBy _
                   , dtActualPlacementDate, True, v_dtMaturityDate, 0, dtActualPlacementDate, 1 _
                   , BoDORDAVIOPositionTrnDR, "")


        '-----------------------------------------------
        ' Modification 
        '-----------------------------------------------
        CshMst = New ClassMaster

        ' These lines override fields already filled by CshAssignTrnValue. The trade carries no
        ' price, both yields take the interest rate, proceeds are the paid amount as an outflow
        ' and buy capital is the paid amount as a positive value. For example, paying 500,000
        ' gives gross and net proceed -500,000 and buy capital 500,000.
        BoDORDAVIOPositionTrnDR.TranPrice = 0.0
        BoDORDAVIOPositionTrnDR.fTranRefPrice = 0.0
        BoDORDAVIOPositionTrnDR.TranYTM = v_dbIntRate
        BoDORDAVIOPositionTrnDR.AmortYTM = v_dbIntRate

        BoDORDAVIOPositionTrnDR.SCGrossProceed = -v_iPaidAmount
        BoDORDAVIOPositionTrnDR.SCTranNetProceed = -v_iPaidAmount
        BoDORDAVIOPositionTrnDR.TranBuyCapital = v_iPaidAmount

        BoDORDAVIOPositionTrnDR.ValMethod = "C02"

        BoDORDAVIOPositionTrnDR.ParcelID = v_sBACode

        ' The row has to be written into the table before CommitTran saves it, and autoSettle then
        ' receives that committed table.
        CshTrn.UpdateCshTransaction(DsProGenBoTrn, BoDORDAVIOPositionTrnDR)
        CshTrn.CommitTran(DsProGenBoTrn)

        '-----------------------------------------------
        ' off autosettle to avoid settlement
        '-----------------------------------------------
        autoSettle(v_bAutoSettleMaturity, DsProGenBoTrn)

        '-----------------------------------------------
        ' Update Master & Hst table
        '-----------------------------------------------
        'Create the Master Object & Hst Table
        Dim dtHistoryDate As Date = dtActualPlacementDate
        ' History stops at the maturity date when it is already before the business date, and at
        ' the business date otherwise.
        Dim dtLastHistoryDate As Date
        If v_dtMaturityDate < BoBizDate Then
            dtLastHistoryDate = v_dtMaturityDate
        Else
            dtLastHistoryDate = BoBizDate
        End If
        ' The walk advances one calendar day at a time and never writes a row for the maturity
        ' date itself. A day is skipped when GetWeekDay(day, 0) returns a different date. Example:
        ' placement on the 1st, business date the 5th and maturity the 30th give rows for the 1st
        ' to the 5th, minus any days GetWeekDay maps elsewhere. If the placement date is after the
        ' last history date, no rows are added at all.
        Do While dtHistoryDate <= dtLastHistoryDate
            If dtHistoryDate = v_dtMaturityDate Then Exit Do
            If FendarenUtility.GetWeekDay(dtHistoryDate, 0) = dtHistoryDate Then
                'Master
                Dim BoDORDAVIOPositionMstHstDR As DsProGenBo.BoDORDAVIOPositionMstHstRow = CshMst.InitMasterHstDR(DsProGenBoMHst)
                ' Flag 0 rows carry the real history date, while the single flag 1 row below is
                ' dated in the year 3000.
                BoDORDAVIOPositionMstHstDR.qMasterFlag = 0
                BoDORDAVIOPositionMstHstDR.HistoryDate = dtHistoryDate

                BoDORDAVIOPositionMstHstDR.qMasterID = v_sEvTrxID
                BoDORDAVIOPositionMstHstDR.qProductType = "CSH"
                BoDORDAVIOPositionMstHstDR.PurchaseDate = v_dtTradeDate
                BoDORDAVIOPositionMstHstDR.MaturityDate = v_dtMaturityDate
                BoDORDAVIOPositionMstHstDR.qFundCode = v_sFundCode
                BoDORDAVIOPositionMstHstDR.qStockCode = v_sStockCode
                BoDORDAVIOPositionMstHstDR.UnitFaceValue = v_dbUnitFaceValue
                BoDORDAVIOPositionMstHstDR.CostSC = v_iPaidAmount
                ' Foreign-currency cost is the paid amount times the rate, rounded to two places.
                ' For example, 500,000 at 0.2345 gives 117,250.00, the same figure passed to
                ' CshAssignTrnValue.
                BoDORDAVIOPositionMstHstDR.CostFC = Math.Round(v_iPaidAmount * dbExchgRate, 2)
                BoDORDAVIOPositionMstHstDR.DevCostFC = Math.Round(v_iPaidAmount * dbExchgRate, 2)
                BoDORDAVIOPositionMstHstDR.ExchgRate = dbExchgRate
                BoDORDAVIOPositionMstHstDR.PriceCurr = 100
                BoDORDAVIOPositionMstHstDR.PurchaseYTM = v_dbIntRate
                BoDORDAVIOPositionMstHstDR.AmortYTM = v_dbIntRate
                BoDORDAVIOPositionMstHstDR.ValueYTM = v_dbIntRate
                BoDORDAVIOPositionMstHstDR.ValMethod = "C02"
                BoDORDAVIOPositionMstHstDR.ParcelID = v_sBACode
                BoDORDAVIOPositionMstHstDR.qRank = 128
                BoDORDAVIOPositionMstHstDR.CloseCycle = CycleNo
                BoDORDAVIOPositionMstHstDR.fRefPrice = 1
                BoDORDAVIOPositionMstHstDR.KeyInDate = FendarenUtility.G_dtSysNow()
                ' This needs the call to run under a WCF security context, because
                ' ServiceSecurityContext.Current is Nothing without one.
                BoDORDAVIOPositionMstHstDR.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                DsProGenBoMHst.Rows.Add(BoDORDAVIOPositionMstHstDR)

                ' The extra row appears only when the walk actually reaches the business date.
                ' There is none when the maturity date is on or before the business date, or when
                ' the business date is a skipped day.
                If dtHistoryDate = BoBizDate Then
                    'Master
                    Dim BoDORDAVIOPositionMstHstDR2 As DsProGenBo.BoDORDAVIOPositionMstHstRow = CshMst.InitMasterHstDR(DsProGenBoMHst)
                    BoDORDAVIOPositionMstHstDR2.qMasterFlag = 1
                    ' Day and month are both 1, so the parse yields 1 January 3000 whatever
                    ' day/month order the culture uses.
                    BoDORDAVIOPositionMstHstDR2.HistoryDate = CDate("1-1-3000") '3000
                    BoDORDAVIOPositionMstHstDR2.qMasterID = v_sEvTrxID
                    BoDORDAVIOPositionMstHstDR2.qProductType = "CSH"
                    BoDORDAVIOPositionMstHstDR2.PurchaseDate = v_dtTradeDate
                    BoDORDAVIOPositionMstHstDR2.MaturityDate = v_dtMaturityDate
                    BoDORDAVIOPositionMstHstDR2.qFundCode = v_sFundCode
                    BoDORDAVIOPositionMstHstDR2.qStockCode = v_sStockCode
                    BoDORDAVIOPositionMstHstDR2.UnitFaceValue = v_dbUnitFaceValue
                    BoDORDAVIOPositionMstHstDR2.CostSC = v_iPaidAmount
                    BoDORDAVIOPositionMstHstDR2.CostFC = Math.Round(v_iPaidAmount * dbExchgRate, 2)
                    BoDORDAVIOPositionMstHstDR2.DevCostFC = Math.Round(v_iPaidAmount * dbExchgRate, 2)
                    BoDORDAVIOPositionMstHstDR2.ExchgRate = dbExchgRate
                    BoDORDAVIOPositionMstHstDR2.PriceCurr = 100
                    BoDORDAVIOPositionMstHstDR2.PurchaseYTM = v_dbIntRate
                    BoDORDAVIOPositionMstHstDR2.AmortYTM = v_dbIntRate
                    BoDORDAVIOPositionMstHstDR2.ValueYTM = v_dbIntRate
                    BoDORDAVIOPositionMstHstDR2.ValMethod = "C02"
                    BoDORDAVIOPositionMstHstDR2.ParcelID = v_sBACode
                    BoDORDAVIOPositionMstHstDR2.qRank = 128
                    BoDORDAVIOPositionMstHstDR2.CloseCycle = CycleNo

                    BoDORDAVIOPositionMstHstDR2.fRefPrice = 1
                    BoDORDAVIOPositionMstHstDR2.KeyInDate = FendarenUtility.G_dtSysNow()
                    BoDORDAVIOPositionMstHstDR2.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DsProGenBoMHst.Rows.Add(BoDORDAVIOPositionMstHstDR2)
                End If
            End If
            dtHistoryDate = dtHistoryDate.AddDays(1)
        Loop

        ' The adapter update is skipped when the walk added no rows, for example when placement
        ' falls after the last history date.
        If DsProGenBoMHst.Rows.Count > 0 Then
            Dim BoDORDAVIOPositionMstHstTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            BoDORDAVIOPositionMstHstTA.Connection = FendarenCommon.GetConnection()
            BoDORDAVIOPositionMstHstTA.Update(DsProGenBoMHst)
        End If

        '-----------------------------------------------
        ' Do The Revaluation
        '-----------------------------------------------
        Dim ClassCshValuation As New ClassCshValuation
        ' Revaluation runs from the placement date to the business date, so a back-dated placement
        ' also gets values for the past days it now covers.
        ClassCshValuation.CSHRevaluation(CycleNo, 2, dtActualPlacementDate, BoBizDate, "", v_sFundCode, v_sStockCode)

        CreateBAEvent = True

    End Function

    ''' <summary>
    ''' The method returns True whether or not the event ID is found, and writes nothing when
    ''' GetDataByEventID returns no rows. Only the first returned row is treated as the placement
    ''' being sold.
    ''' </summary>
    Public Function SellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date _
                        , ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String) As Boolean

        SellBA = False

        Dim BoDORDAVIOPositionTrnTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        BoDORDAVIOPositionTrnTA.Connection = FendarenCommon.GetConnection()
        Dim BoDORDAVIOPositionMstHstTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        BoDORDAVIOPositionMstHstTA.Connection = FendarenCommon.GetConnection()

        Dim DsProGenBoTrn = BoDORDAVIOPositionTrnTA.GetDataByEventID(v_EventID)
        If DsProGenBoTrn.Rows.Count > 0 Then

            Dim DsProGenBoTrn_New As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            CshTrn = New ClassCshTransaction
            Dim BoDORDAVIOPositionTrnDR As DsProGenBo.BoDORDAVIOPositionTrnRow = CshTrn.InitTranDR(DsProGenBoTrn_New)
            BoDORDAVIOPositionTrnDR.qEventTrxID = FendarenUtility.RiskkRunNo _
           (MdlGlobalVariable.g_CompanyID, "CSH")
            Dim v_sEvTrxID As String = BoDORDAVIOPositionTrnDR.qEventTrxID
            ' Bas is the Basis value looked up for the stock and serves as the day divisor in
            ' every formula below. Because the division happens in Double, a zero basis gives
            ' Infinity or NaN instead of an exception.
            Dim Bas As Integer = FendarenUtility.GetDesc("Basis", "aaCshSecurityPdf", "qCshLink", DsProGenBoTrn(0).qStockCode, "")
            Dim ExchgRate As Double = FendarenUtility.GetExchgRate(v_sSellDate, FendarenUtility.GetFundCurrency(DsProGenBoTrn(0).qFundCode _
                                                             ), DsProGenBoTrn(0).SettCurrency, 1, "F", 3, "", "", FendarenUtility.GetFundFxSource(DsProGenBoTrn(0).qFundCode))

            Dim SCgrosProceed, AccruedIncProceed, proceeds As Double
            Dim NoOfDays As Integer
            ' Gross proceed is face value less the discount for the days remaining to maturity at
            ' the sell rate. For example, face 1,000,000, rate 0.05, 73 days and basis 365 give a
            ' discount of 10,000 and a gross of 990,000.
            SCgrosProceed = (DsProGenBoTrn(0).UnitFaceValue) - Math.Round(((DsProGenBoTrn(0).UnitFaceValue * v_sSellRate) * DateDiff(DateInterval.Day, v_sValueDate, DsProGenBoTrn(0).MaturityDate)) / (Bas), 2)
            ' The count runs from the placement's value date to the sale's value date. An earlier
            ' sale value date makes it negative, and the accrued income then turns negative too.
            NoOfDays = DateDiff(DateInterval.Day, DsProGenBoTrn(0).ValueDate, v_sValueDate)
            ' This is the daily accrual at the original yield, rounded before it is multiplied by
            ' the days. For example, 1,000,000 × 0.04 / 365 gives 109.59 per day.
            AccruedIncProceed = Math.Round(DsProGenBoTrn(0).UnitFaceValue * DsProGenBoTrn(0).TranYTM / Bas, 2)
            ' The gain is gross less cost less accrued income. For example, 990,000 − 980,000 −
            ' 109.59 × 30 (3,287.70) gives 6,712.30.
            proceeds = Math.Round(SCgrosProceed - DsProGenBoTrn(0).CostSC - (AccruedIncProceed * NoOfDays), 2)

            BoDORDAVIOPositionTrnDR.qProductType = "CSH"
            ' Face value and cost are passed with the sign opposite to the placement's, while the
            ' gross proceed goes in as a positive amount.
            CshAssignTrnValue(BoDORDAVIOPositionTrnDR.qEventTrxID, "HS", DsProGenBoTrn(0).qFundCode, DsProGenBoTrn(0).qBankAccNo, v_sSellRate, DsProGenBoTrn(0).SettCurrency, DsProGenBoTrn(0).qStockCode, v_sSellDate _
            , ExchgRate, (-1 * DsProGenBoTrn(0).UnitFaceValue), (-1 * DsProGenBoTrn(0).CostSC _
            ), Math.Round((-1 * DsProGenBoTrn(0).CostSC) * ExchgRate, 2), SCgrosProceed, v_sCPCode, "0" _
            , v_sValueDate, DsProGenBoTrn(0).Remarks, "", FendarenUtility.G_dtSysNow(), ServiceSecurityContext.Current.PrimaryIdentity.Name, v_sValueDate, True _
            , DsProGenBoTrn(0).MaturityDate, 0, v_sValueDate, 1, BoDORDAVIOPositionTrnDR, "")

            CshMst = New ClassMaster
            BoDORDAVIOPositionTrnDR.TranPrice = 0
            BoDORDAVIOPositionTrnDR.fTranRefPrice = 0

            ' The original yield stays in TranYTM and AmortYTM, and the sell rate is stored only
            ' in SellYTM and the rate argument above.
            BoDORDAVIOPositionTrnDR.TranYTM = DsProGenBoTrn(0).TranYTM
            BoDORDAVIOPositionTrnDR.SellYTM = v_sSellRate
            BoDORDAVIOPositionTrnDR.AmortYTM = DsProGenBoTrn(0).TranYTM

            ' Copying ParcelID and qMasterID ties the sale row to the same position as the
            ' placement.
            BoDORDAVIOPositionTrnDR.ParcelID = DsProGenBoTrn(0).ParcelID
            BoDORDAVIOPositionTrnDR.qMasterID = DsProGenBoTrn(0).qMasterID


            ' The sale is split into capital, income and gains, each carrying the sign flipped.
            ' With the figures above, TranIncome is -3,287.70 and TranGains is -6,712.30.
            BoDORDAVIOPositionTrnDR.TranBuyCapital = -DsProGenBoTrn(0).TranBuyCapital
            BoDORDAVIOPositionTrnDR.TranIncome = -1 * NoOfDays * AccruedIncProceed
            BoDORDAVIOPositionTrnDR.TranGains = -1 * proceeds

            BoDORDAVIOPositionTrnDR.SCGrossProceed = SCgrosProceed
            BoDORDAVIOPositionTrnDR.SCNetProceed = SCgrosProceed
            BoDORDAVIOPositionTrnDR.SCTranNetProceed = SCgrosProceed

            BoDORDAVIOPositionTrnDR.ValMethod = "C02"

            CshTrn.UpdateCshTransaction(DsProGenBoTrn_New, BoDORDAVIOPositionTrnDR)
            CshTrn.CommitTran(DsProGenBoTrn_New)

            '-----------------------------------------------
            ' off autosettle to avoid settlement
            '-----------------------------------------------
            autoSettle(True, DsProGenBoTrn_New)

            Dim BoDORDAVIOPositionMstHst = BoDORDAVIOPositionMstHstTA.GetDataByMasterIDLargerorEqualHistorydate(v_sSellDate, DsProGenBoTrn(0).qMasterID)
            If BoDORDAVIOPositionMstHst.Rows.Count > 0 Then
                ' Delete only marks each loaded row as deleted, so looping over Rows while
                ' deleting does not shift the collection. The adapter update then sends those
                ' deletions to the database.
                For Each r As DsProGenBo.BoDORDAVIOPositionMstHstRow In BoDORDAVIOPositionMstHst.Rows
                    r.Delete()
                Next
                BoDORDAVIOPositionMstHstTA.Update(BoDORDAVIOPositionMstHst)
            End If
        End If
        SellBA = True
    End Function


End Class
End Namespace
