' Adjusts, replaces and rebuilds cash placement records, mostly inside an ambient
' TransactionScope. executeQuickCashAdjustment re-runs the cash module for an existing event with
' a new rate and maturity date, then rolls the cash. SaveFundBankDetail deletes and then
' re-inserts a fund and currency's bank detail rows. EditReverseRollCashEvent reverses a placement
' and then calls RecreateCashEvent inside the same scope; RecreateCashEvent works out accounting
' dates and exchange rates and posts the placement leg and, once matured, the maturity leg.
' RecreateCurrentMst builds a current master history row from each transaction row of an event and
' then values the fund.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Partial Public Class ClassCash : Inherits ClassCshCalValue
#Region "New Entry - Replica of Treasury"
#Region " Others "
    ''' <summary>
    ''' Reads the event's transaction rows before the scope opens, then re-posts them through the
    ''' cash module using only the first row's fund, stock, dates, counterparty and bank details.
    ''' With no rows nothing is posted and True is still returned. Every path that returns gives
    ''' True, so failures reach the caller only as exceptions.
    ''' </summary>
    Public Function executeQuickCashAdjustment(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByRef r_sErrMesg As String) As Boolean
        Dim a_dsBoDORDAVIOPositionTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim a_dtaBoDORDAVIOPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter

        a_dtaBoDORDAVIOPositionTrn.Connection = FendarenCommon.GetConnection()
        a_dsBoDORDAVIOPositionTrn = a_dtaBoDORDAVIOPositionTrn.GetDataByEventID(v_sqMasterID)
        ' The transaction code depends only on the first row: "RP" becomes "RX", and any other
        ' code gives "FX". An event with no rows also gives "FX", but that value is never used.
        Dim v_sTrnCode As String = If(a_dsBoDORDAVIOPositionTrn.Rows.Count > 0 AndAlso a_dsBoDORDAVIOPositionTrn(0).qTrnCode = "RP", "RX", "FX")

        Dim a_ClsRollCash As New ClassRollCash
        ' Complete is reached only if both calls below return without throwing. Leaving the Using
        ' block without it rolls back the work that enlisted in the scope.
        Using t As New TransactionScope

            If a_dsBoDORDAVIOPositionTrn.Rows.Count > 0 Then
                ' The trade date is passed for all three leading date arguments. The caller's
                ' rate, maturity date and accounting date replace the stored ones, and the five
                ' amount arguments are passed as zero.
                ExecuteCshModule(False, v_sqMasterID, v_sTrnCode, a_dsBoDORDAVIOPositionTrn(0).qFundCode, a_dsBoDORDAVIOPositionTrn(0).qStockCode, a_dsBoDORDAVIOPositionTrn(0).TradeDate, a_dsBoDORDAVIOPositionTrn(0).TradeDate, a_dsBoDORDAVIOPositionTrn(0).TradeDate, v_dtMaturityDate, v_dtAccDate, a_dsBoDORDAVIOPositionTrn(0).qCPCode, a_dsBoDORDAVIOPositionTrn(0).SettCurrency, a_dsBoDORDAVIOPositionTrn(0).ExchgRateSF, v_dbRate, 0, 0, 0, 0, 0, a_dsBoDORDAVIOPositionTrn(0).CustodianCode, FendarenUtility.G_dtSysNow(), ServiceSecurityContext.Current.PrimaryIdentity.Name, a_dsBoDORDAVIOPositionTrn(0).SettleGroup, a_dsBoDORDAVIOPositionTrn(0).qBankAccNo, 0, "Adjustment On Rate & Maturity Date", True, 0, a_dsBoDORDAVIOPositionTrn(0).CshRollOverFlag, False, True, a_dsBoDORDAVIOPositionTrn(0).CshTrnAccruedValuation, "", Nothing, 0, "")

                ' Runs after the cash module for the same master ID and accounting date, inside
                ' the same scope, so it sees the adjusted event.
                a_ClsRollCash.RollCSHNew(v_sqMasterID, a_dsBoDORDAVIOPositionTrn(0).qFundCode, a_dsBoDORDAVIOPositionTrn(0).qStockCode, v_dtAccDate, "", False)
            End If
            t.Complete()
        End Using
        Return True
    End Function
    ''' <summary>
    ''' Replaces the stored bank detail rows for one fund and currency with copies of the caller's
    ''' rows. The two parameters only choose which stored rows are deleted. Each inserted row takes
    ''' its fund and currency from the caller's row, so rows for other funds would be inserted too.
    ''' No TransactionScope is opened here, so the delete and the insert are separate updates.
    ''' Returns True whenever it does not throw.
    ''' </summary>
    Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
        Dim a_sfunddr As DsProCshFo._FoCshBankDetailRow
        Dim dr As DsProCshFo._FoCshBankDetailRow
        Dim t As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        t.Connection = FendarenCommon.GetConnection()
        Dim fromDB As New DsProCshFo._FoCshBankDetailDataTable
        fromDB = t.GetDataByFundCode_CurrencyCode(v_sFundCode, v_sCurrencyCode)
        ' Marking each row deleted and then calling Update sends the deletes to the database.
        ' Removing the rows from the table instead would send nothing.
        For Each a_sfunddr In fromDB
            a_sfunddr.Delete()
        Next
        t.Update(fromDB)

        Dim r As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        r.Connection = FendarenCommon.GetConnection()
        Dim frmDtTable As New DsProCshFo._FoCshBankDetailDataTable
        ' A second read on a fresh adapter checks that the delete took effect. Copying happens
        ' only when this read finds no rows for the fund and currency.
        frmDtTable = r.GetDataByFundCode_CurrencyCode(v_sFundCode, v_sCurrencyCode)
        If frmDtTable.Rows.Count = 0 Then
            For Each fT As DsProCshFo._FoCshBankDetailRow In r_DTFundBankTrn
                ' Each row is created from the target table and filled column by column. Columns
                ' not listed here keep the table's defaults.
                dr = frmDtTable.New_FoCshBankDetailRow
                dr.qFundCode = fT.qFundCode
                dr.qCurrencyCode = fT.qCurrencyCode
                dr.AdditionalCash = fT.AdditionalCash
                dr.ActualBankBalance = fT.ActualBankBalance
                dr.GLBankBalance = fT.GLBankBalance
                dr.EffectiveBankBalance = fT.EffectiveBankBalance
                dr.Inflow = fT.Inflow
                dr.Outflow = fT.Outflow
                dr.CashAvailable = fT.CashAvailable
                dr.CapitalInOut = fT.CapitalInOut
                dr.PlaceFlag = fT.PlaceFlag
                dr.UploadedFlag = fT.UploadedFlag
                dr.KeyInBy = fT.KeyInBy
                dr.KeyInDate = fT.KeyInDate
                frmDtTable.Rows.Add(dr)
            Next
        End If
        ' The copied rows are saved as new rows. The caller's table then has its changes
        ' accepted, so it comes back with nothing pending.
        If r_DTFundBankTrn.Rows.Count > 0 Then
            r.Update(frmDtTable)
            r_DTFundBankTrn.AcceptChanges()
        End If
        Return True
    End Function
#End Region
#End Region

    ''' <summary>
    ''' The reversal must run before the recreation so that the old placement is cleared before a
    ''' new one is posted. Both use the same scope, and an exception from either call skips
    ''' Complete. Returns True whenever it does not throw.
    ''' </summary>
    Public Function EditReverseRollCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer) As Boolean
        Using t As New TransactionScope
            Dim a_ClsReverse As New ClassReverse
            a_ClsReverse.ReverseCashMultipleEvent(v_sTranIDPlacement, v_bBackAccDatePlace, v_bBackAccDateMature)

            RecreateCashEvent(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sCustodianCode, v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_sTranIDPlacement, v_bBackAccDatePlace, v_BackAccDatePlace, v_bBackAccDateMature, v_BackAccDateMature, v_bAutoSettleMaturity, v_dbInterestReceived, v_sSettleGroupOmnibus, v_iCshAccruedValuation)

            t.Complete()
        End Using
        Return True
    End Function
    Public Function RecreateCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer) As Boolean
        ' Stays empty throughout. The non-"K" placement and maturity legs pass it as their master
        ' and reverse IDs.
        Dim v_sReverseID As String = ""
        Dim a_iCycle As Integer
        ' The cycle comes from the fund when CheckEFM returns True, and from the stock otherwise.
        ' That cycle fixes the current business date used for all the date checks below.
        If CheckEFM(v_sFundCode) = True Then
            a_iCycle = GetFundCycle(v_sFundCode)
        Else
            a_iCycle = GetStockCycle(v_sStockCode)
        End If

        Dim a_dtCurrentBizDate As Date
        a_dtCurrentBizDate = FendarenUtility.GetBoBizDate(a_iCycle, 0)
        Dim a_dtAccDateMaturityFwd As Date
        Dim a_dtAccDatePlacementFwd As Date
        Dim a_sSettleGroup As String

        Dim dta_BizDateMst As New dsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
        Dim dt_BizDateMst As New dsSDFSODEOD.aaDORDAVIOBizDateHstDataTable
        dta_BizDateMst.Connection = FendarenCommon.GetConnection

        ' When back-dating is off, the placement accounting date is the current business date. A
        ' back date equal to the current date is used as given. Any other back date is used as
        ' given only if the business date history has it; otherwise GetWeekDay with offset 1
        ' supplies the date.
        If v_bBackAccDatePlace = True Then
            If v_BackAccDatePlace = a_dtCurrentBizDate Then
                a_dtAccDatePlacementFwd = v_BackAccDatePlace
            Else
                dt_BizDateMst = dta_BizDateMst.CheckBizDateExist(v_BackAccDatePlace)
                If dt_BizDateMst.Rows.Count = 0 Then
                    a_dtAccDatePlacementFwd = FendarenUtility.GetWeekDay(v_BackAccDatePlace, 1)
                Else
                    a_dtAccDatePlacementFwd = v_BackAccDatePlace
                End If
            End If
        Else
            a_dtAccDatePlacementFwd = a_dtCurrentBizDate
        End If
        ' Unlike the placement date, any maturity back date on or after the current business date
        ' is used as given. Only earlier dates are checked against the business date history.
        If v_bBackAccDateMature = True Then
            If v_BackAccDateMature >= a_dtCurrentBizDate Then
                a_dtAccDateMaturityFwd = v_BackAccDateMature
            Else
                dt_BizDateMst = dta_BizDateMst.CheckBizDateExist(v_BackAccDateMature)
                If dt_BizDateMst.Rows.Count = 0 Then
                    a_dtAccDateMaturityFwd = FendarenUtility.GetWeekDay(v_BackAccDateMature, 1)
                Else
                    a_dtAccDateMaturityFwd = v_BackAccDateMature
                End If
            End If
        Else
            a_dtAccDateMaturityFwd = a_dtCurrentBizDate
        End If

        ' A fund whose PlaceFlag is 4 settles per stock, so the stock code becomes the settle
        ' group. CInt throws if the looked-up value is not numeric.
        If CInt(GetDesc("PlaceFlag", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")) = 4 Then
            a_sSettleGroup = v_sStockCode
        Else
            a_sSettleGroup = v_sSettleGroupOmnibus
        End If
        Dim dbExRate As Double
        ' Rate from the fund currency to the settlement currency at the trade date. Errors come
        ' back through the shared VarsErrMesg member, so any non-empty text aborts the method
        ' before anything is posted.
        dbExRate = GetExchgRate(v_dtTradeDate, GetFundCurrency(v_sFundCode), v_sSettCur, 1, "F", 3, VarsMesg, VarsErrMesg, GetFundFxSource(v_sFundCode))
        If Len(VarsErrMesg) > 0 Then
            Throw New System.Exception(VarsErrMesg)
        End If

        ' Substring(1, 1) needs a code of at least two characters. A second character of "K" skips
        ' the placement leg. For example, "FP" posts a placement here and later uses "FM" for the
        ' maturity.
        If v_sTrnCode.Substring(1, 1) <> "K" Then
            ' The placement amounts are the face value negated, and one of them is divided by the
            ' rate. For example, a face value of 1,000,000 at rate 4 posts -1,000,000 and
            ' -250,000.
            ExecuteCshModule(False, "", v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtTradeDate, a_dtAccDatePlacementFwd, v_dtMaturityDate, a_dtAccDatePlacementFwd, v_sCPCode, v_sSettCur, dbExRate, v_dbIntRate, v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, (-1 * v_dbUnitFaceValue) / dbExRate, -1 * v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, v_sCustodianCode, v_dtKeyInDate, v_sKeyInBy, a_sSettleGroup, v_sSourceBankAcc, 0, v_sRemarks, True, 0, 0, v_bAutoSettleMaturity, True, v_iCshAccruedValuation, v_sReverseID, Nothing, 0, "")
        End If

        Dim v_sTrnCode1 As String = Microsoft.VisualBasic.Left(v_sTrnCode, 1) & "M"
        ' The maturity leg is posted only once the maturity date is on or before the current
        ' business date. Its rate is taken at the last business date by the maturity date, not at
        ' the trade date.
        If v_dtMaturityDate <= FendarenUtility.GetBoBizDate(a_iCycle, 0) Then
            Dim dbExRate1 As Double = GetExchgRate(FendarenUtility.GetLstBizDateByDate(v_dtMaturityDate), GetFundCurrency(v_sFundCode), v_sSettCur, 1, "F", 3, VarsMesg, VarsErrMesg, GetFundFxSource(v_sFundCode))
            If Len(VarsErrMesg) > 0 Then
                Throw New System.Exception(VarsErrMesg)
            End If
            If v_sTrnCode.Substring(1, 1) = "K" Then
                ' For "K" codes the original code is posted with positive amounts. The placement
                ' ID is passed in both ID positions, where the other branch passes the empty
                ' v_sReverseID.
                ExecuteCshModule(False, v_sTranIDPlacement, v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtTradeDate, a_dtAccDateMaturityFwd, v_dtMaturityDate, a_dtAccDateMaturityFwd, v_sCPCode, v_sSettCur, dbExRate1, v_dbIntRate, v_dbUnitFaceValue, v_dbUnitFaceValue, (v_dbUnitFaceValue) / dbExRate1, v_dbUnitFaceValue, v_dbUnitFaceValue, v_sCustodianCode, v_dtKeyInDate, v_sKeyInBy, a_sSettleGroup, v_sSourceBankAcc, 0, v_sRemarks, True, v_dbInterestReceived, 0, v_bAutoSettleMaturity, True, v_iCshAccruedValuation, v_sTranIDPlacement, Nothing, 0, "")
            Else
                ' A positive mirror of the placement leg, posted under the derived "M" code with
                ' the fixed remark "Maturity". Interest received is included only in the maturity
                ' legs.
                ExecuteCshModule(False, v_sReverseID, v_sTrnCode1, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtTradeDate, a_dtAccDateMaturityFwd, v_dtMaturityDate, a_dtAccDateMaturityFwd, v_sCPCode, v_sSettCur, dbExRate1, v_dbIntRate, v_dbUnitFaceValue, v_dbUnitFaceValue, (v_dbUnitFaceValue) / dbExRate1, v_dbUnitFaceValue, v_dbUnitFaceValue, v_sCustodianCode, v_dtKeyInDate, v_sKeyInBy, a_sSettleGroup, v_sSourceBankAcc, 0, "Maturity", True, v_dbInterestReceived, 0, v_bAutoSettleMaturity, True, v_iCshAccruedValuation, v_sReverseID, Nothing, 0, "")
            End If

        End If
        Return True
    End Function
    ''' <summary>
    ''' For each transaction row of the event, builds one master history row, saves it, and then
    ''' values the row's fund. With no rows, nothing is written or valued. The history table is
    ''' created once outside the loop, so on the second pass the table passed to UpdateCurrentMaster
    ''' still holds the first row.
    ''' </summary>
    Sub RecreateCurrentMst(ByVal v_TranID As String)
        Dim ClsTran As New ClassTransaction
        Dim ClsMsc As New ClassMaster
        Dim ClsCshValuation As New ClassCshValuation

        Dim dsMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim dr_MstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim dtTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

        dtTrn = ClsTran.GetTranByEventID(v_TranID)
        If dtTrn.Rows.Count > 0 Then
            For Each dtTrnRow As DsProGenBo.BoDORDAVIOPositionTrnRow In dtTrn
                Dim dtTranDate As Date = dtTrnRow.AccDate
                Dim dtMaturityDate As Date = dtTrnRow.MaturityDate
                Dim a_iCycle As Integer

                If CheckEFM(dtTrnRow.qFundCode) = True Then
                    a_iCycle = GetFundCycle(dtTrnRow.qFundCode)
                Else
                    a_iCycle = GetStockCycle(dtTrnRow.qStockCode)
                End If
                dr_MstHst = ClsMsc.InitMasterHstDR(dsMstHst)
                ' The default date together with master flag 1 marks this as the current master
                ' row rather than a dated history snapshot.
                dr_MstHst.HistoryDate = g_dtDefaultDate
                dr_MstHst.qMasterFlag = 1
                dr_MstHst.qMasterID = dtTrnRow.qEventTrxID
                dr_MstHst.MaturityDate = dtTrnRow.MaturityDate
                dr_MstHst.PurchaseDate = dtTrnRow.TradeDate
                dr_MstHst.PurchaseYTM = dtTrnRow.TranYTM

                dr_MstHst.qFundCode = dtTrnRow.qFundCode
                dr_MstHst.qStockCode = dtTrnRow.qStockCode
                dr_MstHst.qProductType = dtTrnRow.qProductType
                dr_MstHst.qBankAccNo = dtTrnRow.qBankAccNo
                ' ParcelID defaults to the settle group. A transaction ParcelID containing "FRZ"
                ' is kept instead, so "FRZ01" survives while "P01" is replaced by the settle
                ' group.
                dr_MstHst.ParcelID = dtTrnRow.SettleGroup
                If dtTrnRow.ParcelID.Contains("FRZ") Then
                    dr_MstHst.ParcelID = dtTrnRow.ParcelID
                End If

                dr_MstHst.UnitFaceValue = dtTrnRow.UnitFaceValue
                dr_MstHst.ExchgRate = dtTrnRow.ExchgRateSF
                dr_MstHst.CostSC = dtTrnRow.CostSC
                dr_MstHst.CostFC = dtTrnRow.CostFC
                ' Placeholder values only. BookValue, BookValue1Int and UnrealisedGainsExchg are
                ' overwritten further down, as are the zeroed accrued interest fields.
                dr_MstHst.BookValue = dtTrnRow.UnitFaceValue
                dr_MstHst.BookValue1Int = dtTrnRow.UnitFaceValue
                dr_MstHst.MarketValueSC = dtTrnRow.CostSC
                dr_MstHst.MarketValueFC = dtTrnRow.CostFC
                dr_MstHst.RefMarketValueFC = dtTrnRow.CostFC
                dr_MstHst.UnrealisedGainsStock = 0
                dr_MstHst.UnrealisedGainsExchg = 0
                dr_MstHst.ValGains = 0

                dr_MstHst.CheckValReturn = 0
                dr_MstHst.Ratio = 1
                dr_MstHst.PriceCurr = 0
                dr_MstHst.AmortYTM = 0
                dr_MstHst.ValueYTM = 0
                dr_MstHst.AccruedInterest = 0
                dr_MstHst.AccruedInterestSC = 0

                dr_MstHst.AccIntFx = 0
                dr_MstHst.AmortAccreation = 0
                dr_MstHst.AmortAccreationSC = 0
                dr_MstHst.AmortAccreFX = 0
                dr_MstHst.Diminution = 0

                dr_MstHst.ECLTest = 0
                dr_MstHst.ValMethod = "E01"
                dr_MstHst.WTHTax = 0

                ' Foreign-currency accrued interest is the income divided by the rate, rounded to
                ' 2 places with Math.Round's default banker's rounding, then made positive. For
                ' example, an income of -1234.567 at rate 2 gives -617.2835, which rounds to
                ' -617.28 and is stored as 617.28; the SC field stores 1234.57.
                dr_MstHst.AccruedInterest = Math.Abs(Math.Round((CType(dtTrnRow.TranIncome, Double) / dtTrnRow.ExchgRateSF), 2))
                dr_MstHst.AccruedInterestSC = Math.Abs(Math.Round(((dtTrnRow.TranIncome)), 2))

                ' Book value follows the same rule using net proceeds, and the one-interest book
                ' value copies it, so both always match on a new row.
                dr_MstHst.BookValue = Math.Abs(Math.Round((CType(dtTrnRow.SCNetProceed, Double) / dtTrnRow.ExchgRateSF), 2))
                dr_MstHst.BookValue1Int = dr_MstHst.BookValue
                dr_MstHst.UnrealisedGainsExchg = dtTrnRow.TranFXGnL
                dr_MstHst.vaHedgeTagKey = 0
                ' Records the cycle chosen above so that the master row and the valuation call
                ' below use the same cycle.
                dr_MstHst.CloseCycle = a_iCycle
                dr_MstHst.CshMstAccruedValuation = dtTrnRow.CshTrnAccruedValuation

                dsMstHst.AddBoDORDAVIOPositionMstHstRow(dr_MstHst)
                ClsMsc.UpdateCurrentMaster(dsMstHst)

                ' Valuation runs after the master row is written and once per transaction row. A
                ' fund with several rows is therefore valued several times, each at the business
                ' date of the row's cycle.
                ClsCshValuation.EodCshValuation(a_iCycle, 1, FendarenUtility.GetBoBizDate(a_iCycle, 0), "", "", "", dtTrnRow.qFundCode, -1)
            Next
        End If


    End Sub

End Class
End Namespace
