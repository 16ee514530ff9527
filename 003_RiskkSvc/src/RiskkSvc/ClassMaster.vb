' Maintains rows of the position master/history table and two extension tables through typed table
' adapters, each connected via GetConnection. A row's role comes from its qMasterFlag and
' HistoryDate pair: init methods build detached rows with defaults, read helpers check the pair
' before querying, and holding queries map 1-Jan-3000 to flag 1. The three master update paths
' share one order: round amounts, stamp KeyInDate and the WCF caller, refresh GL codes through
' ClassAccounting, blank zero-amount codes with EmptyZeroValueGL, then save. Deletes, archive and
' copy each run one adapter command, and the underlying upload replaces a date's rows inside one
' TransactionScope.
Imports WeknowUdont
Imports ValmeLor.ClassCommonLib

Namespace RiskkSvc
''' <summary>
''' Reads, writes and deletes position master and history rows. A current position has qMasterFlag 1
''' and HistoryDate g_dtDefaultDate. A history row has qMasterFlag 0 and a real history date.
''' </summary>
Public Class ClassMaster

#Region "BoDORDAVIOPositionMstHst"
    ''' <summary>
    ''' Returns a new row with default values that is not yet in the table. The caller adds it, for
    ''' example through AddMaster. Flag 0 with g_dtDefaultDate is not a pair the read methods
    ''' accept, so set the flag and date before reading the row back.
    ''' </summary>
    Public Function InitMasterHstDR(ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow

        ' NewBoDORDAVIOPositionMstHstRow builds the row from this table's own schema but does not
        ' add it, so the row stays detached and can later be added only to r_DTMstHst, not to a
        ' table of another schema; r_DTMstHst itself is not changed here.
        DRMstHst = r_DTMstHst.NewBoDORDAVIOPositionMstHstRow()

        DRMstHst.qMasterFlag = 0

        DRMstHst.HistoryDate = g_dtDefaultDate
        ' Text defaults here are a single space, while EmptyZeroValueGL and the upload use "".
        ' Code that tests for blank values must allow for both.
        DRMstHst.qMasterID = " "
        DRMstHst.qProductType = " "
        ' PurchaseDate, MarketValueDate and MaturityDate start at g_dtDefaultDate, the same value
        ' that marks a current row's HistoryDate, so nothing on the row tells an unset date apart
        ' from that marker.
        DRMstHst.PurchaseDate = g_dtDefaultDate
        DRMstHst.MarketValueDate = g_dtDefaultDate
        DRMstHst.MaturityDate = g_dtDefaultDate

        DRMstHst.qFundCode = " "
        DRMstHst.qStockCode = " "
        DRMstHst.ParcelID = " "
        ' All amounts start at zero. If the row reaches UpdateCurrentMaster, UpdateHistoryMaster
        ' or UpdateMaster with these zeros, EmptyZeroValueGL blanks every DR/CR pair it checks,
        ' even though this method and the GL lookup put values in them.
        DRMstHst.UnitFaceValue = 0
        DRMstHst.CostSC = 0
        DRMstHst.CostFC = 0
        DRMstHst.DevCostFC = 0
        ' Status starts as "A", the same value both upload branches write.
        DRMstHst.Status = "A"
        DRMstHst.BookValue = 0
        DRMstHst.BookValue1Int = 0
        DRMstHst.MarketValueSC = 0
        DRMstHst.MarketValueFC = 0
        DRMstHst.RefMarketValueFC = 0
        DRMstHst.LastMarketValue = 0
        ' ExchgRate and Ratio start at 1, whereas the upload sets Ratio to 0.
        DRMstHst.ExchgRate = 1
        DRMstHst.UnrealisedGainsStock = 0
        ' These DR/CR codes start as a single space; AddMaster with GetAccGL True overwrites all
        ' sixteen of them from the GL lookup, and with GetAccGL False they are saved as spaces
        ' unless the caller sets them.
        DRMstHst.DRGainsStock = " "
        DRMstHst.CRGainsStock = " "
        DRMstHst.UnrealisedGainsExchg = 0
        DRMstHst.DRGainsExchg = " "
        DRMstHst.CRGainsExchg = " "
        DRMstHst.TIncome = 0
        DRMstHst.TRealisedGain = 0
        DRMstHst.TRealisedGainFX = 0
        DRMstHst.TUnrealisedGainsStock = 0
        DRMstHst.TUnrealisedGainsExchg = 0
        DRMstHst.ValGains = 0
        DRMstHst.CheckValReturn = 0
        DRMstHst.Ratio = 1
        DRMstHst.PriceCurr = 0
        DRMstHst.PurchaseYTM = 0
        DRMstHst.AmortYTM = 0
        DRMstHst.ValueYTM = 0
        DRMstHst.AccruedInterest = 0
        DRMstHst.DRAccruedInt = " "
        DRMstHst.CRAccruedInt = " "
        DRMstHst.AccIntFx = 0
        DRMstHst.DrAccIntFx = " "
        DRMstHst.CrAccIntFx = " "
        DRMstHst.AmortAccreation = 0
        DRMstHst.DRAmortAccre = " "
        DRMstHst.CRAmortAccre = " "
        DRMstHst.AmortAccreFX = 0
        DRMstHst.DrAmortAccreFX = " "
        DRMstHst.CrAmortAccreFX = " "
        DRMstHst.Diminution = 0
        DRMstHst.DRDiminution = " "
        DRMstHst.CRDiminution = " "
        ' ECLTest 0 and ValMethod "E01" match the values both upload branches write, so defaulted
        ' and uploaded rows agree on these two fields.
        DRMstHst.ECLTest = 0
        DRMstHst.ValMethod = "E01"
        DRMstHst.WTHTax = 0
        DRMstHst.DrWTHTax = " "
        DRMstHst.CrWTHTax = " "
        DRMstHst.AmortAccreationSC = 0
        DRMstHst.AccruedInterestSC = 0

        ' qBankAccNo "DF" is the same literal the upload writes; it is not derived from the fund
        ' or stock.
        DRMstHst.qBankAccNo = "DF"
        DRMstHst.qIntSector = 0
        DRMstHst.qRank = 0
        DRMstHst.Board = " "

        ' CloseCycle starts at 0; the update methods copy it back unchanged and never round it.
        DRMstHst.CloseCycle = 0
        ' LCD and NCD start at g_dtDefaultDate here, whereas the type-0 upload sets them to the
        ' upload's history date and other upload types read them from the input.
        DRMstHst.LCD = g_dtDefaultDate
        DRMstHst.NCD = g_dtDefaultDate
        DRMstHst.BndCalc_c = 0
        DRMstHst.ExFaceValue = 0
        DRMstHst.ExPreAcq = 0
        DRMstHst.ExPreAcqSC = 0
        DRMstHst.PreAcqSC = 0
        DRMstHst.TestValue = 0
        ' vaHedgeTagKey starts as "" while most other text fields here start as a single space.
        DRMstHst.vaHedgeTagKey = ""
        DRMstHst.iMultiEvtFlag = 0
        DRMstHst.fPriceMultiple = 0
        DRMstHst.fRefPrice = 0
        DRMstHst.iDelta = 0
        DRMstHst.ValFlag = 0
        DRMstHst.Duration = 0
        DRMstHst.MaturityProfit = 0
        ' qInvType is one of the inputs to GetMstAccGLCode in AddMaster and the update methods, so
        ' a caller wanting codes for another investment type must change it before those calls;
        ' the upload instead reads it from the fund table.
        DRMstHst.qInvType = "FVTPL"
        ' BCC is built by ClsAlgorithm.CompileBCC from these fixed arguments, while the upload
        ' writes the literal "N/A" instead.
        DRMstHst.BCC = ClsAlgorithm.CompileBCC("1", "1", "1", 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)
        ' CshMstAccruedValuation starts at 1; GetUpliftCshMstHstRecordForCshAccruedValuationMethod
        ' later reads this column back from the current row, and the upload takes it from
        ' GetFundCshAccruedValuation.
        DRMstHst.CshMstAccruedValuation = 1
        ' KeyInDate and KeyInBy are placeholders; every update path overwrites them with
        ' G_dtSysNow and the WCF caller's name before saving.
        DRMstHst.KeyInDate = g_dtDefaultDate
        DRMstHst.KeyInBy = " "

        Return DRMstHst
    End Function

    ''' <summary>
    ''' An empty master ID selects the current rows by fund and stock. Otherwise the current row is
    ''' fetched by master ID with flag 1 and g_dtDefaultDate, which passes the flag and date check.
    ''' A Nothing master ID throws at Length.
    ''' </summary>
    Public Function GetCurrenctHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        ' The empty table created here is replaced by whichever query result is taken below.
        Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        TAMstHst.Connection = GetConnection()
        If v_sMasterID.Length = 0 Then
            ' The adapter takes stock first and fund second, the reverse of this method's
            ' parameter order; keep that order when editing the call.
            DTMstHst = TAMstHst.GetCurrentMstbyFundStock(v_sStockCode, v_sFundCode)
        Else
            ' Fund and stock are forwarded, but because the master ID is non-empty
            ' GetMstHstHolding queries by date, master ID and flag only, so they do not narrow the
            ' result.
            DTMstHst = GetMstHstHolding(g_dtDefaultDate, v_sMasterID, v_sFundCode, v_sStockCode, 1)
        End If

        Return DTMstHst
    End Function

    ''' <summary>
    ''' v_dtHistoryDate must be a real date that GetWeekDay(date, 0) returns unchanged; otherwise
    ''' GetMstHstHolding throws.
    ''' </summary>
    Public Function GetHistoryHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_dtHistoryDate As Date) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        TAMstHst.Connection = GetConnection()

        ' Flag 0 routes to the history branch: an empty master ID then selects by date, fund and
        ' stock, and any other master ID selects by date, master ID and flag 0.
        Return GetMstHstHolding(v_dtHistoryDate, v_sMasterID, v_sFundCode, v_sStockCode, 0)
    End Function

    ''' <summary>
    ''' Enforces the pairing that marks a row as current or history. Flag 1 is accepted only with
    ''' g_dtDefaultDate. Flag 0 needs a real date that GetWeekDay(date, 0) returns unchanged. Any
    ''' other combination throws before the database is queried.
    ''' </summary>
    Private Function GetMstHstHolding(ByVal v_dtmHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iMasterFlag As Integer) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        If v_iMasterFlag = 1 Then
            If v_dtmHistoryDate <> g_dtDefaultDate Then
                Throw New Exception("Error! Master Flag and HistoryDate doesn't match.")
            End If
        Else
            ' The default-date test comes before the GetWeekDay test, so a flag-0 call with
            ' g_dtDefaultDate reports the pairing error rather than an invalid date.
            If v_dtmHistoryDate = g_dtDefaultDate Then
                Throw New Exception("Error! Master Flag and HistoryDate doesn't match.")
            End If
            If GetWeekDay(v_dtmHistoryDate, 0) <> v_dtmHistoryDate Then
                Throw New Exception("Error! History Date is not valid.")
            End If
        End If

        ' GetConnection is called only after the checks, so a rejected pair throws without
        ' obtaining a connection.
        TAMstHst.Connection = GetConnection()
        ' With an empty master ID, the query uses only the date, fund and stock, and v_iMasterFlag
        ' is not passed to it. A Nothing master ID throws at Length.
        If v_sMasterID.Length = 0 Then
            DTMstHst = TAMstHst.GetDataByHistoryDateFundStock(v_dtmHistoryDate, v_sFundCode, v_sStockCode)
        Else
            ' Fund and stock are not passed on this branch; the date, master ID and flag alone
            ' select the rows.
            DTMstHst = TAMstHst.GetDataByHistoryDateNMasterID(v_dtmHistoryDate, v_sMasterID, v_iMasterFlag)
        End If

        Return DTMstHst
    End Function

    ''' <summary>
    ''' When GetAccGL is True, fund, stock, AmortAccreation, ValFlag and qInvType must already be
    ''' set on the row, because the GL lookup uses them. When False, the codes already on the row
    ''' are kept. The row is only added to the table; nothing is saved here.
    ''' </summary>
    Public Sub AddMaster(ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, Optional ByVal GetAccGL As Boolean = True)
        Try
            If GetAccGL = True Then
                Dim ClAccounting As ClassAccounting
                ClAccounting = New ClassAccounting
                ' A new ClassAccounting is created per call; GetMstAccGLCode fills its AccMst
                ' properties from the row's fund, stock, AmortAccreation, ValFlag and qInvType,
                ' and the lines below copy those properties, so they must be read only after the
                ' call.
                ClAccounting.GetMstAccGLCode(r_DRMstHst.qFundCode, r_DRMstHst.qStockCode, r_DRMstHst.AmortAccreation, r_DRMstHst.ValFlag, r_DRMstHst.qInvType)

                ' Sixteen codes are copied, one DR and one CR for each of the eight amounts that
                ' EmptyZeroValueGL later checks.
                r_DRMstHst.CRAccruedInt = ClAccounting.AccMstCrAccInt
                r_DRMstHst.DRAccruedInt = ClAccounting.AccMstDrAccInt
                r_DRMstHst.CRAmortAccre = ClAccounting.AccMstCrAmortAccre
                r_DRMstHst.DRAmortAccre = ClAccounting.AccMstDrAmortAccre
                r_DRMstHst.CRDiminution = ClAccounting.AccMstCrDiminution
                r_DRMstHst.DRDiminution = ClAccounting.AccMstDrDiminution
                r_DRMstHst.CRGainsExchg = ClAccounting.AccMstCrUnFXGain
                r_DRMstHst.DRGainsExchg = ClAccounting.AccMstDrUnFXGain
                r_DRMstHst.CRGainsStock = ClAccounting.AccMstCrStockGain
                r_DRMstHst.DRGainsStock = ClAccounting.AccMstDrStockGain
                r_DRMstHst.DrAccIntFx = ClAccounting.AccMstDrAccIntFx
                r_DRMstHst.CrAccIntFx = ClAccounting.AccMstCrAccIntFx
                r_DRMstHst.DrAmortAccreFX = ClAccounting.AccMstDrAmortAccreFX
                r_DRMstHst.CrAmortAccreFX = ClAccounting.AccMstCrAmortAccreFX
                r_DRMstHst.DrWTHTax = ClAccounting.AccMstDrWTHTax
                r_DRMstHst.CrWTHTax = ClAccounting.AccMstCrWTHTax
            End If
            ' Rows.Add throws if the row already belongs to a table or was built from another
            ' table's NewRow, so the row must come from r_DTMstHst, as InitMasterHstDR provides,
            ' and must be added only once.
            r_DTMstHst.Rows.Add(r_DRMstHst)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Makes every row in the table a current position: qMasterFlag 1 and HistoryDate
    ''' g_dtDefaultDate. It then rounds the amounts, stamps the key-in date and user, and fetches
    ''' fresh GL codes. After that it blanks the codes of zero amounts and saves the table.
    ''' </summary>
    Public Sub UpdateCurrentMaster(ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable)
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iCtr As Integer
        tAMstHst.Connection = GetConnection()
        ' The For bound is read once, and no rows are added or removed inside the loop, so every
        ' row present at the start is processed; with an empty table the loop is skipped,
        ' EmptyZeroValueGL does nothing and Update has nothing to send.
        For iCtr = 0 To r_DTMstHst.Rows.Count - 1
            r_DTMstHst(iCtr).qMasterFlag = 1
            r_DTMstHst(iCtr).HistoryDate = g_dtDefaultDate

            Dim DRDtl As DsProGenBo.BoDORDAVIOPositionMstHstRow
            DRDtl = r_DTMstHst(iCtr)

            ' Amounts are rounded half away from zero. For example, 2.345 becomes 2.35 and -2.345
            ' becomes -2.35; the default ToEven would give 2.34. UnitFaceValue and Ratio keep 4
            ' places, while rates, prices and YTMs keep 8; the rest keep 2.
            r_DTMstHst(iCtr).UnitFaceValue = Math.Round(DRDtl.UnitFaceValue, 4, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).CostSC = Math.Round(DRDtl.CostSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).CostFC = Math.Round(DRDtl.CostFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).DevCostFC = Math.Round(DRDtl.DevCostFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).BookValue = Math.Round(DRDtl.BookValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).BookValue1Int = Math.Round(DRDtl.BookValue1Int, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).MarketValueSC = Math.Round(DRDtl.MarketValueSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).MarketValueFC = Math.Round(DRDtl.MarketValueFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).RefMarketValueFC = Math.Round(DRDtl.RefMarketValueFC, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).LastMarketValue = Math.Round(DRDtl.LastMarketValue, 2, MidpointRounding.AwayFromZero)
            ' ExchgRate keeps 8 places, so 4.123456789 is stored as 4.12345679.
            r_DTMstHst(iCtr).ExchgRate = Math.Round(DRDtl.ExchgRate, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).UnrealisedGainsStock = Math.Round(DRDtl.UnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).UnrealisedGainsExchg = Math.Round(DRDtl.UnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TIncome = Math.Round(DRDtl.TIncome, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).TRealisedGain = Math.Round(DRDtl.TRealisedGain, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TRealisedGainFX = Math.Round(DRDtl.TRealisedGainFX, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TUnrealisedGainsStock = Math.Round(DRDtl.TUnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TUnrealisedGainsExchg = Math.Round(DRDtl.TUnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ValGains = Math.Round(DRDtl.ValGains, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).CheckValReturn = Math.Round(DRDtl.CheckValReturn, 2, MidpointRounding.AwayFromZero)
            ' Ratio keeps 4 places: 0.123449 becomes 0.1234 and 0.12346 becomes 0.1235.
            r_DTMstHst(iCtr).Ratio = Math.Round(DRDtl.Ratio, 4, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PriceCurr = Math.Round(DRDtl.PriceCurr, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PurchaseYTM = Math.Round(DRDtl.PurchaseYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortYTM = Math.Round(DRDtl.AmortYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ValueYTM = Math.Round(DRDtl.ValueYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccruedInterest = Math.Round(DRDtl.AccruedInterest, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccIntFx = Math.Round(DRDtl.AccIntFx, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortAccreation = Math.Round(DRDtl.AmortAccreation, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortAccreFX = Math.Round(DRDtl.AmortAccreFX, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).Diminution = Math.Round(DRDtl.Diminution, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).WTHTax = Math.Round(DRDtl.WTHTax, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).AmortAccreationSC = Math.Round(DRDtl.AmortAccreationSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccruedInterestSC = Math.Round(DRDtl.AccruedInterestSC, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).ExFaceValue = Math.Round(DRDtl.ExFaceValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ExPreAcq = Math.Round(DRDtl.ExPreAcq, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ExPreAcqSC = Math.Round(DRDtl.ExPreAcqSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PreAcqSC = Math.Round(DRDtl.PreAcqSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TestValue = Math.Round(DRDtl.TestValue, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).fRefPrice = Math.Round(DRDtl.fRefPrice, 8, MidpointRounding.AwayFromZero)
            ' The hedge tag, multi-event flag, price multiple, delta, close cycle and valuation
            ' flag are written back as they are, not rounded, so fPriceMultiple keeps full
            ' precision while fRefPrice is cut to 8 places.
            r_DTMstHst(iCtr).vaHedgeTagKey = DRDtl.vaHedgeTagKey
            r_DTMstHst(iCtr).iMultiEvtFlag = DRDtl.iMultiEvtFlag

            r_DTMstHst(iCtr).fPriceMultiple = DRDtl.fPriceMultiple

            r_DTMstHst(iCtr).iDelta = DRDtl.iDelta
            r_DTMstHst(iCtr).CloseCycle = DRDtl.CloseCycle
            r_DTMstHst(iCtr).ValFlag = DRDtl.ValFlag
            ' KeyInDate is restamped on every row in the table, whether or not any of its values
            ' changed.
            r_DTMstHst(iCtr).KeyInDate = G_dtSysNow()
            ' ServiceSecurityContext.Current is Nothing outside a secured WCF call. All update,
            ' archive, copy and upload paths therefore need to run within one.
            r_DTMstHst(iCtr).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            ' CshMstAccruedValuation, ECLTest and ValMethod are written back as they are; ECLTest
            ' is not rounded.
            r_DTMstHst(iCtr).CshMstAccruedValuation = DRDtl.CshMstAccruedValuation
            r_DTMstHst(iCtr).ECLTest = DRDtl.ECLTest
            r_DTMstHst(iCtr).ValMethod = DRDtl.ValMethod

            Dim ClAccounting As ClassAccounting
            ' A fresh ClassAccounting per row means each row's codes come only from its own
            ' lookup, not from the previous row's.
            ClAccounting = New ClassAccounting
            ' The GL lookup gets AmortAccreation after it has been rounded above. A value such as
            ' 0.004 therefore reaches the lookup as 0.
            ClAccounting.GetMstAccGLCode(r_DTMstHst(iCtr).qFundCode, r_DTMstHst(iCtr).qStockCode, r_DTMstHst(iCtr).AmortAccreation, r_DTMstHst(iCtr).ValFlag, r_DTMstHst(iCtr).qInvType)

            r_DTMstHst(iCtr).CRAccruedInt = ClAccounting.AccMstCrAccInt
            r_DTMstHst(iCtr).DRAccruedInt = ClAccounting.AccMstDrAccInt
            r_DTMstHst(iCtr).CRAmortAccre = ClAccounting.AccMstCrAmortAccre
            r_DTMstHst(iCtr).DRAmortAccre = ClAccounting.AccMstDrAmortAccre
            r_DTMstHst(iCtr).CRDiminution = ClAccounting.AccMstCrDiminution
            r_DTMstHst(iCtr).DRDiminution = ClAccounting.AccMstDrDiminution
            r_DTMstHst(iCtr).CRGainsExchg = ClAccounting.AccMstCrUnFXGain
            r_DTMstHst(iCtr).DRGainsExchg = ClAccounting.AccMstDrUnFXGain
            r_DTMstHst(iCtr).CRGainsStock = ClAccounting.AccMstCrStockGain
            r_DTMstHst(iCtr).DRGainsStock = ClAccounting.AccMstDrStockGain
            r_DTMstHst(iCtr).DrAccIntFx = ClAccounting.AccMstDrAccIntFx
            r_DTMstHst(iCtr).CrAccIntFx = ClAccounting.AccMstCrAccIntFx
            r_DTMstHst(iCtr).DrAmortAccreFX = ClAccounting.AccMstDrAmortAccreFX
            r_DTMstHst(iCtr).CrAmortAccreFX = ClAccounting.AccMstCrAmortAccreFX
            r_DTMstHst(iCtr).DrWTHTax = ClAccounting.AccMstDrWTHTax
            r_DTMstHst(iCtr).CrWTHTax = ClAccounting.AccMstCrWTHTax
        Next
        ' This must run after the loop. The loop fills every DR/CR pair from GetMstAccGLCode, and
        ' only this pass clears the pairs whose amount is zero. If the order is swapped, the
        ' cleared codes are written back.
        EmptyZeroValueGL(r_DTMstHst)
        ' TableAdapter.Update inserts Added rows and updates Modified ones, so rows added through
        ' AddMaster and rows loaded from the database can be saved in one call.
        tAMstHst.Update(r_DTMstHst)
    End Sub

    ''' <summary>
    ''' Sets qMasterFlag 0 but leaves HistoryDate as it is. Callers must set a real, valid history
    ''' date on every row before calling. A row still holding g_dtDefaultDate is saved as history
    ''' with the default date.
    ''' </summary>
    Public Sub UpdateHistoryMaster(ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable)
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iCtr As Integer
        tAMstHst.Connection = GetConnection()
        ' Apart from the flag handling, this loop matches UpdateCurrentMaster, except that ECLTest
        ' and ValMethod are not written back; they keep the values already on the row.
        For iCtr = 0 To r_DTMstHst.Rows.Count - 1
            r_DTMstHst(iCtr).qMasterFlag = 0

            Dim DRDtl As DsProGenBo.BoDORDAVIOPositionMstHstRow
            ' DRDtl is the same row object as r_DTMstHst(iCtr), so each line below rounds that row
            ' in place.
            DRDtl = r_DTMstHst(iCtr)

            r_DTMstHst(iCtr).UnitFaceValue = Math.Round(DRDtl.UnitFaceValue, 4, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).CostSC = Math.Round(DRDtl.CostSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).CostFC = Math.Round(DRDtl.CostFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).DevCostFC = Math.Round(DRDtl.DevCostFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).BookValue = Math.Round(DRDtl.BookValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).BookValue1Int = Math.Round(DRDtl.BookValue1Int, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).MarketValueSC = Math.Round(DRDtl.MarketValueSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).MarketValueFC = Math.Round(DRDtl.MarketValueFC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).RefMarketValueFC = Math.Round(DRDtl.RefMarketValueFC, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).LastMarketValue = Math.Round(DRDtl.LastMarketValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ExchgRate = Math.Round(DRDtl.ExchgRate, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).UnrealisedGainsStock = Math.Round(DRDtl.UnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).UnrealisedGainsExchg = Math.Round(DRDtl.UnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TIncome = Math.Round(DRDtl.TIncome, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).TRealisedGain = Math.Round(DRDtl.TRealisedGain, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TRealisedGainFX = Math.Round(DRDtl.TRealisedGainFX, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TUnrealisedGainsStock = Math.Round(DRDtl.TUnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TUnrealisedGainsExchg = Math.Round(DRDtl.TUnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ValGains = Math.Round(DRDtl.ValGains, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).CheckValReturn = Math.Round(DRDtl.CheckValReturn, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).Ratio = Math.Round(DRDtl.Ratio, 4, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PriceCurr = Math.Round(DRDtl.PriceCurr, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PurchaseYTM = Math.Round(DRDtl.PurchaseYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortYTM = Math.Round(DRDtl.AmortYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ValueYTM = Math.Round(DRDtl.ValueYTM, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccruedInterest = Math.Round(DRDtl.AccruedInterest, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccIntFx = Math.Round(DRDtl.AccIntFx, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortAccreation = Math.Round(DRDtl.AmortAccreation, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AmortAccreFX = Math.Round(DRDtl.AmortAccreFX, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).Diminution = Math.Round(DRDtl.Diminution, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).WTHTax = Math.Round(DRDtl.WTHTax, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).AmortAccreationSC = Math.Round(DRDtl.AmortAccreationSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).AccruedInterestSC = Math.Round(DRDtl.AccruedInterestSC, 2, MidpointRounding.AwayFromZero)

            r_DTMstHst(iCtr).ExFaceValue = Math.Round(DRDtl.ExFaceValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ExPreAcq = Math.Round(DRDtl.ExPreAcq, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).ExPreAcqSC = Math.Round(DRDtl.ExPreAcqSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).PreAcqSC = Math.Round(DRDtl.PreAcqSC, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).TestValue = Math.Round(DRDtl.TestValue, 2, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).fRefPrice = Math.Round(DRDtl.fRefPrice, 8, MidpointRounding.AwayFromZero)
            r_DTMstHst(iCtr).vaHedgeTagKey = DRDtl.vaHedgeTagKey
            r_DTMstHst(iCtr).iMultiEvtFlag = DRDtl.iMultiEvtFlag

            r_DTMstHst(iCtr).fPriceMultiple = DRDtl.fPriceMultiple

            r_DTMstHst(iCtr).iDelta = DRDtl.iDelta
            r_DTMstHst(iCtr).CloseCycle = DRDtl.CloseCycle
            r_DTMstHst(iCtr).ValFlag = DRDtl.ValFlag
            ' KeyInDate and KeyInBy are restamped, so a history row saved here shows this call's
            ' time and user, not those of the position it was taken from.
            r_DTMstHst(iCtr).KeyInDate = G_dtSysNow()
            r_DTMstHst(iCtr).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            r_DTMstHst(iCtr).CshMstAccruedValuation = DRDtl.CshMstAccruedValuation

            Dim ClAccounting As ClassAccounting
            ClAccounting = New ClassAccounting
            ' Flag and HistoryDate are not among the lookup inputs, so a history row and a current
            ' row with the same fund, stock, rounded AmortAccreation, ValFlag and qInvType get the
            ' same codes.
            ClAccounting.GetMstAccGLCode(r_DTMstHst(iCtr).qFundCode, r_DTMstHst(iCtr).qStockCode, r_DTMstHst(iCtr).AmortAccreation, r_DTMstHst(iCtr).ValFlag, r_DTMstHst(iCtr).qInvType)

            r_DTMstHst(iCtr).CRAccruedInt = ClAccounting.AccMstCrAccInt
            r_DTMstHst(iCtr).DRAccruedInt = ClAccounting.AccMstDrAccInt
            r_DTMstHst(iCtr).CRAmortAccre = ClAccounting.AccMstCrAmortAccre
            r_DTMstHst(iCtr).DRAmortAccre = ClAccounting.AccMstDrAmortAccre
            r_DTMstHst(iCtr).CRDiminution = ClAccounting.AccMstCrDiminution
            r_DTMstHst(iCtr).DRDiminution = ClAccounting.AccMstDrDiminution
            r_DTMstHst(iCtr).CRGainsExchg = ClAccounting.AccMstCrUnFXGain
            r_DTMstHst(iCtr).DRGainsExchg = ClAccounting.AccMstDrUnFXGain
            r_DTMstHst(iCtr).CRGainsStock = ClAccounting.AccMstCrStockGain
            r_DTMstHst(iCtr).DRGainsStock = ClAccounting.AccMstDrStockGain
            r_DTMstHst(iCtr).DrAccIntFx = ClAccounting.AccMstDrAccIntFx
            r_DTMstHst(iCtr).CrAccIntFx = ClAccounting.AccMstCrAccIntFx
            r_DTMstHst(iCtr).DrAmortAccreFX = ClAccounting.AccMstDrAmortAccreFX
            r_DTMstHst(iCtr).CrAmortAccreFX = ClAccounting.AccMstCrAmortAccreFX
            r_DTMstHst(iCtr).DrWTHTax = ClAccounting.AccMstDrWTHTax
            r_DTMstHst(iCtr).CrWTHTax = ClAccounting.AccMstCrWTHTax
        Next
        ' Zero-amount codes are cleared only after every row has fetched its codes, the same order
        ' as in UpdateCurrentMaster.
        EmptyZeroValueGL(r_DTMstHst)
        ' A row still holding g_dtDefaultDate is saved with flag 0 here, and GetMstHstHolding
        ' rejects that pair, so such a row cannot be read back through GetHistoryHolding.
        tAMstHst.Update(r_DTMstHst)
    End Sub

    ''' <summary>
    ''' Keeps each row's existing flag and history date, unlike UpdateCurrentMaster and
    ''' UpdateHistoryMaster, so rows must already carry a valid pair.
    ''' </summary>
    Public Sub UpdateMaster(ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable)
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iCtr As Integer
        tAMstHst.Connection = GetConnection()
        ' Each row is handed to UpdateMstRow, which changes that row object directly, so the table
        ' sees the rounded values, new stamps and fresh codes without any copy back.
        For iCtr = 0 To r_DTMstHst.Rows.Count - 1
            UpdateMstRow(r_DTMstHst(iCtr))
        Next
        ' EmptyZeroValueGL runs once over the whole table after every row has been refreshed, so
        ' codes fetched for zero amounts are cleared before the save.
        EmptyZeroValueGL(r_DTMstHst)
        tAMstHst.Update(r_DTMstHst)
    End Sub

    ''' <summary>
    ''' Rounds one row in place, stamps KeyInDate and KeyInBy, and fetches fresh GL codes. It does
    ''' not touch qMasterFlag or HistoryDate. It does not blank the codes of zero amounts. Callers
    ''' that use it alone keep codes even for zero amounts; UpdateMaster follows it with
    ''' EmptyZeroValueGL.
    ''' </summary>
    Public Sub UpdateMstRow(ByRef r_rowDRMst As DsProGenBo.BoDORDAVIOPositionMstHstRow)

        ' The same fields are rounded to the same places as in the UpdateCurrentMaster and
        ' UpdateHistoryMaster loops, so a row saved through any of the three paths carries the
        ' same precision.
        r_rowDRMst.UnitFaceValue = Math.Round(r_rowDRMst.UnitFaceValue, 4, MidpointRounding.AwayFromZero)

        r_rowDRMst.CostSC = Math.Round(r_rowDRMst.CostSC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.CostFC = Math.Round(r_rowDRMst.CostFC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.DevCostFC = Math.Round(r_rowDRMst.DevCostFC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.BookValue = Math.Round(r_rowDRMst.BookValue, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.BookValue1Int = Math.Round(r_rowDRMst.BookValue1Int, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.MarketValueSC = Math.Round(r_rowDRMst.MarketValueSC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.MarketValueFC = Math.Round(r_rowDRMst.MarketValueFC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.RefMarketValueFC = Math.Round(r_rowDRMst.RefMarketValueFC, 2, MidpointRounding.AwayFromZero)

        r_rowDRMst.LastMarketValue = Math.Round(r_rowDRMst.LastMarketValue, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.ExchgRate = Math.Round(r_rowDRMst.ExchgRate, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.UnrealisedGainsStock = Math.Round(r_rowDRMst.UnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.UnrealisedGainsExchg = Math.Round(r_rowDRMst.UnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TIncome = Math.Round(r_rowDRMst.TIncome, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TRealisedGain = Math.Round(r_rowDRMst.TRealisedGain, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TRealisedGainFX = Math.Round(r_rowDRMst.TRealisedGainFX, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TUnrealisedGainsStock = Math.Round(r_rowDRMst.TUnrealisedGainsStock, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TUnrealisedGainsExchg = Math.Round(r_rowDRMst.TUnrealisedGainsExchg, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.ValGains = Math.Round(r_rowDRMst.ValGains, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.CheckValReturn = Math.Round(r_rowDRMst.CheckValReturn, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.Ratio = Math.Round(r_rowDRMst.Ratio, 4, MidpointRounding.AwayFromZero)
        r_rowDRMst.PriceCurr = Math.Round(r_rowDRMst.PriceCurr, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.PurchaseYTM = Math.Round(r_rowDRMst.PurchaseYTM, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.AmortYTM = Math.Round(r_rowDRMst.AmortYTM, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.ValueYTM = Math.Round(r_rowDRMst.ValueYTM, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.AccruedInterest = Math.Round(r_rowDRMst.AccruedInterest, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.AccIntFx = Math.Round(r_rowDRMst.AccIntFx, 2, MidpointRounding.AwayFromZero)
        ' AmortAccreation is rounded here before the GL lookup further down reads it, the same
        ' order as in UpdateCurrentMaster.
        r_rowDRMst.AmortAccreation = Math.Round(r_rowDRMst.AmortAccreation, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.AmortAccreFX = Math.Round(r_rowDRMst.AmortAccreFX, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.Diminution = Math.Round(r_rowDRMst.Diminution, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.WTHTax = Math.Round(r_rowDRMst.WTHTax, 2, MidpointRounding.AwayFromZero)

        r_rowDRMst.AmortAccreationSC = Math.Round(r_rowDRMst.AmortAccreationSC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.AccruedInterestSC = Math.Round(r_rowDRMst.AccruedInterestSC, 2, MidpointRounding.AwayFromZero)

        r_rowDRMst.ECLTest = r_rowDRMst.ECLTest
        r_rowDRMst.ValMethod = r_rowDRMst.ValMethod

        r_rowDRMst.ExFaceValue = Math.Round(r_rowDRMst.ExFaceValue, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.ExPreAcq = Math.Round(r_rowDRMst.ExPreAcq, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.ExPreAcqSC = Math.Round(r_rowDRMst.ExPreAcqSC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.PreAcqSC = Math.Round(r_rowDRMst.PreAcqSC, 2, MidpointRounding.AwayFromZero)
        r_rowDRMst.TestValue = Math.Round(r_rowDRMst.TestValue, 2, MidpointRounding.AwayFromZero)

        r_rowDRMst.fRefPrice = Math.Round(r_rowDRMst.fRefPrice, 8, MidpointRounding.AwayFromZero)
        r_rowDRMst.vaHedgeTagKey = r_rowDRMst.vaHedgeTagKey
        r_rowDRMst.iMultiEvtFlag = r_rowDRMst.iMultiEvtFlag

        r_rowDRMst.fPriceMultiple = r_rowDRMst.fPriceMultiple

        r_rowDRMst.iDelta = r_rowDRMst.iDelta
        r_rowDRMst.CloseCycle = r_rowDRMst.CloseCycle
        r_rowDRMst.ValFlag = r_rowDRMst.ValFlag
        ' The stamps are written even when a caller uses this method alone without saving; the row
        ' then carries the new KeyInDate and KeyInBy until its table is saved or its changes are
        ' rejected.
        r_rowDRMst.KeyInDate = G_dtSysNow()
        ' Outside a secured WCF call this line throws NullReferenceException before the GL lookup
        ' runs, leaving the row already rounded and stamped with a new KeyInDate but still holding
        ' its old codes.
        r_rowDRMst.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

        r_rowDRMst.CshMstAccruedValuation = r_rowDRMst.CshMstAccruedValuation

        Dim ClAccounting As ClassAccounting
        ClAccounting = New ClassAccounting
        ' The codes fetched depend only on the row's fund, stock, rounded AmortAccreation, ValFlag
        ' and qInvType, not on its flag or history date.
        ClAccounting.GetMstAccGLCode(r_rowDRMst.qFundCode, r_rowDRMst.qStockCode, r_rowDRMst.AmortAccreation, r_rowDRMst.ValFlag, r_rowDRMst.qInvType)

        r_rowDRMst.CRAccruedInt = ClAccounting.AccMstCrAccInt
        r_rowDRMst.DRAccruedInt = ClAccounting.AccMstDrAccInt
        r_rowDRMst.CRAmortAccre = ClAccounting.AccMstCrAmortAccre
        r_rowDRMst.DRAmortAccre = ClAccounting.AccMstDrAmortAccre
        r_rowDRMst.CRDiminution = ClAccounting.AccMstCrDiminution
        r_rowDRMst.DRDiminution = ClAccounting.AccMstDrDiminution
        r_rowDRMst.CRGainsExchg = ClAccounting.AccMstCrUnFXGain
        r_rowDRMst.DRGainsExchg = ClAccounting.AccMstDrUnFXGain
        r_rowDRMst.CRGainsStock = ClAccounting.AccMstCrStockGain
        r_rowDRMst.DRGainsStock = ClAccounting.AccMstDrStockGain
        r_rowDRMst.DrAccIntFx = ClAccounting.AccMstDrAccIntFx
        r_rowDRMst.CrAccIntFx = ClAccounting.AccMstCrAccIntFx
        r_rowDRMst.DrAmortAccreFX = ClAccounting.AccMstDrAmortAccreFX
        r_rowDRMst.CrAmortAccreFX = ClAccounting.AccMstCrAmortAccreFX
        r_rowDRMst.DrWTHTax = ClAccounting.AccMstDrWTHTax
        r_rowDRMst.CrWTHTax = ClAccounting.AccMstCrWTHTax
    End Sub

    ''' <summary>
    ''' Clears both DR and CR codes of each amount that is exactly zero. The check is an exact
    ''' comparison, so it should run on rounded rows. For example, 0.004 keeps its codes unless it
    ''' was first rounded to 0.00. Amounts with no DR/CR pair, such as CostSC, are not checked.
    ''' </summary>
    Public Sub EmptyZeroValueGL(ByRef v_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable)
        ' Eight amounts are checked, each tied to its own DR/CR pair; a non-zero amount leaves its
        ' pair untouched, including a single space left from InitMasterHstDR.
        Dim iLoopCtr As Integer
        For iLoopCtr = 0 To v_DTMst.Rows.Count - 1

            ' For example, UnrealisedGainsStock 0 with AccruedInterest 12.50 empties DRGainsStock
            ' and CRGainsStock, while DRAccruedInt and CRAccruedInt keep their codes.
            If v_DTMst(iLoopCtr).UnrealisedGainsStock = 0 Then
                v_DTMst(iLoopCtr).DRGainsStock = ""
                v_DTMst(iLoopCtr).CRGainsStock = ""
            End If
            If v_DTMst(iLoopCtr).UnrealisedGainsExchg = 0 Then
                v_DTMst(iLoopCtr).DRGainsExchg = ""
                v_DTMst(iLoopCtr).CRGainsExchg = ""
            End If
            If v_DTMst(iLoopCtr).AccruedInterest = 0 Then
                v_DTMst(iLoopCtr).DRAccruedInt = ""
                v_DTMst(iLoopCtr).CRAccruedInt = ""
            End If
            ' Negative amounts are not zero: an AmortAccreation of -3.20 keeps both its codes, and
            ' only an exact 0 clears the pair.
            If v_DTMst(iLoopCtr).AmortAccreation = 0 Then
                v_DTMst(iLoopCtr).DRAmortAccre = ""
                v_DTMst(iLoopCtr).CRAmortAccre = ""
            End If
            If v_DTMst(iLoopCtr).Diminution = 0 Then
                v_DTMst(iLoopCtr).DRDiminution = ""
                v_DTMst(iLoopCtr).CRDiminution = ""
            End If
            If v_DTMst(iLoopCtr).AccIntFx = 0 Then
                v_DTMst(iLoopCtr).DrAccIntFx = ""
                v_DTMst(iLoopCtr).CrAccIntFx = ""
            End If
            If v_DTMst(iLoopCtr).AmortAccreFX = 0 Then
                v_DTMst(iLoopCtr).DrAmortAccreFX = ""
                v_DTMst(iLoopCtr).CrAmortAccreFX = ""
            End If
            If v_DTMst(iLoopCtr).WTHTax = 0 Then
                v_DTMst(iLoopCtr).DrWTHTax = ""
                v_DTMst(iLoopCtr).CrWTHTax = ""
            End If

        Next
    End Sub
#End Region

#Region "Cash Valuation"
    ''' <summary>
    ''' Returns cash holdings. A fund or stock code of "" or "%%" means all codes; other values are
    ''' trimmed. A history date of 1-Jan-3000 requests current rows. In that case, unlike the other
    ''' holding queries, the date is replaced by the business date for v_iCycle. A Nothing code
    ''' compares equal to "" in VB, so it also means all.
    ''' </summary>
    Public Function GetCashHolding(ByVal v_dtHistoryDate As Date, _
                                   ByVal v_iCycle As Integer, _
                                   ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable

        Dim TA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetCashHoldingSelectTableAdapter
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable

        Dim dtTodayMlaysia As Date
        Dim iMasterFlag As Integer
        Dim sFundCode As String
        Dim sStockCode As String

        TA.Connection = GetConnection()
        ' The business date for v_iCycle is fetched on every call, not only for current requests,
        ' because the query takes it as its own argument beside the history date.
        dtTodayMlaysia = GetBoBizDate(v_iCycle, 0)

        If v_sFundCode = "%%" Or v_sFundCode = "" Then
            sFundCode = "%%"
        Else
            ' Trim removes leading and trailing spaces, so " ABC " is sent as "ABC"; "%%" and ""
            ' are both sent as "%%".
            sFundCode = Trim(v_sFundCode)
        End If

        If v_sStockCode = "%%" Or v_sStockCode = "" Then
            sStockCode = "%%"
        Else
            sStockCode = Trim(v_sStockCode)
        End If


        ' The test is exact Date equality against the converted value, so only that precise value
        ' selects current rows; any other date, even a later one, gives flag 0.
        If v_dtHistoryDate = ConvertStrToDate("1-Jan-3000") Then
            ' For example, 1-Jan-3000 on cycle 2 sends the cycle-2 business date twice with flag
            ' 1, while a real date sends that date, the business date and flag 0.
            v_dtHistoryDate = dtTodayMlaysia
            iMasterFlag = 1
        Else
            iMasterFlag = 0
        End If

        ' g_CompanyID is added by the method, so callers cannot pick another company through this
        ' call.
        DT = TA.GetData(v_dtHistoryDate, dtTodayMlaysia, v_iCycle, iMasterFlag, sFundCode, sStockCode, g_CompanyID)

        Return DT
    End Function

    ''' <summary>
    ''' Returns equity holdings with the same code and 1-Jan-3000 rules as GetCashHolding, except
    ''' that no business date is fetched; the history date goes to the query as given, followed by
    ''' cycle, fund, stock, flag and g_CompanyID.
    ''' </summary>
    Public Function GetEqtHolding(ByVal v_dtHistoryDate As Date, _
                               ByVal v_iCycle As Integer, _
                               ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable

        Dim TA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectTableAdapter
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable

        Dim iMasterFlag As Integer
        Dim sFundCode As String
        Dim sStockCode As String

        TA.Connection = GetConnection()

        If v_sFundCode = "%%" Or v_sFundCode = "" Then
            sFundCode = "%%"
        Else
            sFundCode = Trim(v_sFundCode)
        End If

        If v_sStockCode = "%%" Or v_sStockCode = "" Then
            sStockCode = "%%"
        Else
            sStockCode = Trim(v_sStockCode)
        End If


        ' Unlike GetCashHolding, the 1-Jan-3000 date is passed to the query unchanged together
        ' with flag 1.
        If v_dtHistoryDate = ConvertStrToDate("1-Jan-3000") Then
            iMasterFlag = 1
        Else
            iMasterFlag = 0
        End If

        ' The order here is date, cycle, fund, stock, flag and company; GetBndHolding's adapter
        ' takes a different order.
        DT = TA.GetData(v_dtHistoryDate, v_iCycle, sFundCode, sStockCode, iMasterFlag, g_CompanyID)

        Return DT
    End Function

    ''' <summary>
    ''' Returns rows from the pvBoDORDAVIOPositionMstHstGetDerHoldingSelect query with the same code
    ''' trimming, "%%" handling, flag rule and argument order as GetEqtHolding.
    ''' </summary>
    Public Function GetDerHolding(ByVal v_dtHistoryDate As Date, _
                                  ByVal v_iCycle As Integer, _
                                  ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable

        Dim TA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetDerHoldingSelectTableAdapter
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable

        Dim iMasterFlag As Integer
        Dim sFundCode As String
        Dim sStockCode As String

        TA.Connection = GetConnection()

        If v_sFundCode = "%%" Or v_sFundCode = "" Then
            sFundCode = "%%"
        Else
            sFundCode = Trim(v_sFundCode)
        End If

        If v_sStockCode = "%%" Or v_sStockCode = "" Then
            sStockCode = "%%"
        Else
            sStockCode = Trim(v_sStockCode)
        End If


        If v_dtHistoryDate = ConvertStrToDate("1-Jan-3000") Then
            iMasterFlag = 1
        Else
            iMasterFlag = 0
        End If

        DT = TA.GetData(v_dtHistoryDate, v_iCycle, sFundCode, sStockCode, iMasterFlag, g_CompanyID)

        Return DT
    End Function

    ''' <summary>
    ''' Same filtering rules as GetEqtHolding, but this adapter's GetData takes the master flag
    ''' first and the history date fifth. Keep that order when editing the call.
    ''' </summary>
    Public Function GetBndHolding(ByVal v_dtHistoryDate As Date, _
                                  ByVal v_iCycle As Integer, _
                                  ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetBndHoldingSelectDataTable

        Dim TA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBndHoldingSelectTableAdapter
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBndHoldingSelectDataTable

        Dim iMasterFlag As Integer
        Dim sFundCode As String
        Dim sStockCode As String

        TA.Connection = GetConnection()

        If v_sFundCode = "%%" Or v_sFundCode = "" Then
            sFundCode = "%%"
        Else
            sFundCode = Trim(v_sFundCode)
        End If

        If v_sStockCode = "%%" Or v_sStockCode = "" Then
            sStockCode = "%%"
        Else
            sStockCode = Trim(v_sStockCode)
        End If


        If v_dtHistoryDate = ConvertStrToDate("1-Jan-3000") Then
            iMasterFlag = 1
        Else
            iMasterFlag = 0
        End If

        'pass date in input parameters to check the date
        DT = TA.GetData(iMasterFlag, v_iCycle, sFundCode, sStockCode, v_dtHistoryDate, g_CompanyID)

        Return DT
    End Function

    ''' <summary>
    ''' Returns rows from the pvBoDORDAVIOPositionMstHstGetBidHoldingSelect query with the same code
    ''' trimming, "%%" handling, flag rule and argument order as GetEqtHolding.
    ''' </summary>
    Public Function GetBidHolding(ByVal v_dtHistoryDate As Date, _
                                  ByVal v_iCycle As Integer, _
                                  ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable

        Dim TA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBidHoldingSelectTableAdapter
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable

        Dim iMasterFlag As Integer
        Dim sFundCode As String
        Dim sStockCode As String

        TA.Connection = GetConnection()

        If v_sFundCode = "%%" Or v_sFundCode = "" Then
            sFundCode = "%%"
        Else
            sFundCode = Trim(v_sFundCode)
        End If

        If v_sStockCode = "%%" Or v_sStockCode = "" Then
            sStockCode = "%%"
        Else
            sStockCode = Trim(v_sStockCode)
        End If


        ' For example, any date other than 1-Jan-3000, with any cycle, gives flag 0 and is sent to
        ' the query unchanged.
        If v_dtHistoryDate = ConvertStrToDate("1-Jan-3000") Then
            iMasterFlag = 1
        Else
            iMasterFlag = 0
        End If

        DT = TA.GetData(v_dtHistoryDate, v_iCycle, sFundCode, sStockCode, iMasterFlag, g_CompanyID)

        Return DT
    End Function

    ''' <summary>
    ''' Reads CshMstAccruedValuation from the first current row for the master ID. It throws if no
    ''' current row exists.
    ''' </summary>
    Public Function GetUpliftCshMstHstRecordForCshAccruedValuationMethod(v_sMasterID As String) As Integer
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iCshMstAccruedValuation As Integer
        Dim DT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        TA.Connection = GetConnection()

        ' Flag 1 selects current rows for the master ID; no date is passed, so the flag and date
        ' check of GetMstHstHolding does not apply here.
        DT = TA.GetDataByMasterFlagNMasterID(1, v_sMasterID)

        If DT.Count > 0 Then
            ' If several current rows exist for the ID, only the first one returned is read, so
            ' the query's order decides which value is used.
            iCshMstAccruedValuation = DT(0).CshMstAccruedValuation
        Else
            Throw New Exception("Unable to Get CshAccruedValuation for MasterID : " & v_sMasterID)
        End If

        Return iCshMstAccruedValuation
    End Function

    ''' <summary>
    ''' The result is always True; a failed delete surfaces as an exception, not as False.
    ''' </summary>
    Public Function DeleteCashMasterRecordForReversal(ByVal v_sMasterID As String) As Boolean
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

        TA.Connection = GetConnection()
        ' Only the master ID is passed, with no flag or date, unlike DeleteCshCurrentMasterRecord,
        ' which also passes flag 1.
        TA.DeleteByMasterID(v_sMasterID)

        Return True
    End Function

    ''' <summary>
    ''' Deletes rows for one master ID at one history date; the adapter takes the date first and the
    ''' ID second, the reverse of this method's parameters, and the result is True once the call
    ''' completes.
    ''' </summary>
    Public Function DeleteCashMasterRecordForReversalByHisroryDate(ByVal v_sMasterID As String, _
                                                                   ByVal v_dtBizDate As Date) As Boolean

        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

        TA.Connection = GetConnection()
        TA.DeleteByMasterIDAndHistoryDate(v_dtBizDate, v_sMasterID)

        Return True
    End Function

    ''' <summary>
    ''' Calls DeleteCshMstOnlyByMasterID with the master ID alone and returns True once it
    ''' completes; a failure arrives as an exception, not as False.
    ''' </summary>
    Public Function DeleteCashMasterRecordOnlyForReversal(ByVal v_sMasterID As String) As Boolean
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

        TA.Connection = GetConnection()
        TA.DeleteCshMstOnlyByMasterID(v_sMasterID)

        Return True
    End Function
#End Region

#Region "BoDORDAVIOMasterExtHst"
    ''' <summary>
    ''' If v_dtDate equals today's business date for the stock's close cycle, the current row is
    ''' deleted: flag 1 with g_dtDefaultDate. Any other date deletes the history row for that date,
    ''' with flag 0. For example, with business date 5 and v_dtDate 5, the call is Delete(1,
    ''' g_dtDefaultDate, masterID).
    ''' </summary>
    Public Sub DeleteRecord(ByVal v_dtDate As Date, _
                            ByVal v_sFundCode As String, _
                            ByVal v_sStockCode As String, _
                            ByVal v_sMasterID As String)

        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtToday As Date

        ' The business date comes from the close cycle GetCloseCycle gives for this fund and
        ' stock, so the same v_dtDate can count as today for one stock and as a history date for
        ' another.
        dtToday = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)
        TA.Connection = GetConnection()
        ' IIf evaluates both branches and returns Object, which is converted to the Delete
        ' parameters; both tests use the same dtToday, so the flag and date sent always form a
        ' matching pair.
        TA.Delete(IIf(v_dtDate = dtToday, 1, 0), _
                  IIf(v_dtDate = dtToday, g_dtDefaultDate, v_dtDate), _
                  v_sMasterID)

    End Sub
    ''' <summary>
    ''' Returns a new extension row that is not yet in the table. fPriceMultiple starts at 1 here,
    ''' while InitMasterHstDR uses 0.
    ''' </summary>
    Public Function InitMasterExtDR(ByRef r_DTMstExt As DsProGenBo.BoDORDAVIOMasterExtDataTable) As DsProGenBo.BoDORDAVIOMasterExtRow
        Dim DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow
        ' The row is built from r_DTMstExt's schema but stays detached until the caller adds it.
        DRMstExt = r_DTMstExt.NewBoDORDAVIOMasterExtRow

        ' Text fields here start as "" rather than the single space InitMasterHstDR uses.
        DRMstExt.qMasterID = ""
        DRMstExt.qEventTrxID = ""
        DRMstExt.FixedRate = 0
        DRMstExt.SecFixedRate = 0
        DRMstExt.FloatRate = 0
        DRMstExt.FloatIndex = ""
        DRMstExt.SecFloatIndex = ""
        DRMstExt.Frequency = 0
        DRMstExt.DayCountBasis = 0
        DRMstExt.SecondPrincipal = 0
        DRMstExt.SecondCurrency = ""
        DRMstExt.ValCode = ""
        DRMstExt.WSPrice = 0
        DRMstExt.CallPut = ""
        DRMstExt.DerType = ""
        ' UnderlyingAsset and DigitalBarrierInOut start as "N/A", while the other text fields
        ' start empty.
        DRMstExt.UnderlyingAsset = "N/A"
        DRMstExt.CapValue = 0
        DRMstExt.FloorValue = 0
        DRMstExt.DigitalBarrierInOut = "N/A"
        DRMstExt.SwapExRate = 0

        DRMstExt.fPriceMultiple = 1
        DRMstExt.MstRefPrice = 0

        Return DRMstExt
    End Function

    ''' <summary>
    ''' Removes every history row (flag 0) for the date across all master IDs. It returns True or
    ''' throws; it never returns False.
    ''' </summary>
    Public Function DeleteHistoryRecord(ByVal v_dtHistoryDate As Date) As Boolean
        ' Assigning to the function name sets the return value; False is replaced by True only
        ' after the delete returns, and the Catch rethrows, so False is never returned.
        DeleteHistoryRecord = False
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Try
            tAMstHst.Connection = GetConnection()
            ' Flag 0 limits the delete to history rows, so current rows, which carry flag 1, stay
            ' even if g_dtDefaultDate is passed as the date.
            tAMstHst.DeleteByMasterFlagNHistoryDate(0, v_dtHistoryDate)
            DeleteHistoryRecord = True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Deletes only the flag-1 row or rows for the master ID, leaving its history rows, and returns
    ''' True once the adapter call completes.
    ''' </summary>
    Public Function DeleteCshCurrentMasterRecord(ByVal v_sMasterID As String) As Boolean
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        tAMstHst.Connection = GetConnection()
        tAMstHst.DeleteByMasterFlagNMasterID(1, v_sMasterID)
        Return True
    End Function

    ''' <summary>
    ''' Archives the positions for the cycle's business date in one database call, allowing up to
    ''' 300 seconds. It returns the count reported by that call.
    ''' </summary>
    Public Function ArchiveMstRec(ByVal v_iCycle As Integer, ByVal v_sFundCode As String, _
                    ByVal v_sStockCode As String) As Integer
        Dim TACashFlow As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iArchived As Integer
        Dim dtBizDate As Date

        ' The cycle's business date is looked up once and sent with the cycle and the caller's
        ' identity.
        dtBizDate = GetBoBizDate(v_iCycle, 0)
        TACashFlow.Connection = GetConnection()
        TACashFlow.CommandTimeout = 300
        ' The caller's identity is read before EodArchValuation runs, so outside a secured WCF
        ' call this line throws and nothing is archived.
        iArchived = TACashFlow.EodArchValuation(v_iCycle, dtBizDate, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)

        Return iArchived
    End Function

    ''' <summary>
    ''' iCopied is filled by the adapter call; it stays 0 if the call reports nothing.
    ''' </summary>
    Public Function CopyMstRec(ByVal v_iCycle As Integer, _
                    ByVal v_dtDateFrom As Date, ByVal v_dtDateTo As Date) As Integer
        Dim iCopied As Integer = 0
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

        TA.Connection = GetConnection()
        ' The cycle and both dates go first, then the counter that receives the copy count, then
        ' the caller's identity and g_CompanyID.
        TA.CopyMstHst(v_iCycle, v_dtDateFrom, v_dtDateTo, iCopied, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, g_CompanyID)


        Return iCopied
    End Function
    ''' <summary>
    ''' Runs DeleteZeroUFV, which takes no arguments, and returns True once it completes; a failure
    ''' arrives as an exception.
    ''' </summary>
    Public Function ChkPosMstValue(ByVal v_iCycle As Integer) As Boolean
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

        TA.Connection = GetConnection()

        TA.DeleteZeroUFV()
        Return True
    End Function

    ''' <summary>
    ''' Uses DeleteByMasterID, the same command as DeleteCashMasterRecordForReversal, with no flag
    ''' or date; it returns True or throws.
    ''' </summary>
    Public Function DeleteHistoryRecordByMasterID(ByVal v_MasterID As String) As Boolean
        DeleteHistoryRecordByMasterID = False
        Dim tAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Try
            tAMstHst.Connection = GetConnection()
            tAMstHst.DeleteByMasterID(v_MasterID)
            DeleteHistoryRecordByMasterID = True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "BoDORDAVIOMasterExtHst"
    ''' <summary>
    ''' Builds a detached extension-history row with flag 0 and g_dtDefaultDate, a pair
    ''' GetMstExtHstHolding rejects, so callers must set a real date or save through
    ''' UpdateMasterExtHst with a non-zero flag before reading it back.
    ''' </summary>
    Public Function InitMasterExtHstDR(ByRef r_DTMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstDataTable) As DsProGenBo.BoDORDAVIOMasterExtHstRow
        Dim DRMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstRow
        DRMstExtHst = r_DTMstExtHst.NewBoDORDAVIOMasterExtHstRow

        DRMstExtHst.qMasterFlag = 0
        DRMstExtHst.HistoryDate = g_dtDefaultDate
        DRMstExtHst.qMasterID = ""
        DRMstExtHst.qLoanAccCode = ""

        DRMstExtHst.IntEarned = 0
        DRMstExtHst.IntPaid = 0
        DRMstExtHst.IntCapitalise = 0
        DRMstExtHst.PenaltyIntPaid = 0
        DRMstExtHst.ExpensePaid = 0

        Return DRMstExtHst
    End Function

    ''' <summary>
    ''' A v_iMasterFlag of 0 keeps each row's HistoryDate. Any other value makes the row current and
    ''' forces g_dtDefaultDate.
    ''' </summary>
    Public Sub UpdateMasterExtHst(ByRef r_DTMstExtHst As DsProGenBo.BoDORDAVIOMasterExtHstDataTable, ByVal v_iMasterFlag As Integer)
        Dim TAMstExtHst As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtHstTableAdapter
        Dim iCtr As Integer
        TAMstExtHst.Connection = GetConnection()

        For iCtr = 0 To r_DTMstExtHst.Rows.Count - 1
            Dim DRDtl As DsProGenBo.BoDORDAVIOMasterExtHstRow
            DRDtl = r_DTMstExtHst(iCtr)

            ' For example, a flag of 2 takes the Else branch and stores 1 with g_dtDefaultDate, so
            ' any non-zero flag becomes a current row.
            If v_iMasterFlag = 0 Then
                DRDtl.qMasterFlag = 0
            Else
                DRDtl.qMasterFlag = 1
                DRDtl.HistoryDate = g_dtDefaultDate

            End If
            ' The five interest and expense amounts are rounded half away from zero to 2 places;
            ' no GL lookup or EmptyZeroValueGL pass happens for extension rows.
            DRDtl.IntEarned = Math.Round(DRDtl.IntEarned, 2, MidpointRounding.AwayFromZero)
            DRDtl.IntPaid = Math.Round(DRDtl.IntPaid, 2, MidpointRounding.AwayFromZero)
            DRDtl.IntCapitalise = Math.Round(DRDtl.IntCapitalise, 2, MidpointRounding.AwayFromZero)
            DRDtl.PenaltyIntPaid = Math.Round(DRDtl.PenaltyIntPaid, 2, MidpointRounding.AwayFromZero)
            DRDtl.ExpensePaid = Math.Round(DRDtl.ExpensePaid, 2, MidpointRounding.AwayFromZero)


        Next
        TAMstExtHst.Update(r_DTMstExtHst)
    End Sub

    ''' <summary>
    ''' Same flag and date check as GetMstHstHolding. The query uses only the date, master ID and
    ''' flag, and an empty master ID is passed through as it is.
    ''' </summary>
    Public Function GetMstExtHstHolding(ByVal v_dtmHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iMasterFlag As Integer) As DsProGenBo.BoDORDAVIOMasterExtHstDataTable
        Dim TAMstExtHst As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtHstTableAdapter
        Dim DTMstExtHst As New DsProGenBo.BoDORDAVIOMasterExtHstDataTable

        If v_iMasterFlag = 1 Then
            If v_dtmHistoryDate <> g_dtDefaultDate Then
                ' The flag-1 message names the extension table, while the two flag-0 messages
                ' match those of GetMstHstHolding word for word.
                Throw New Exception("Error! Master Extension History - Master Flag and HistoryDate doesn't match.")
            End If
        Else
            If v_dtmHistoryDate = g_dtDefaultDate Then
                Throw New Exception("Error! Master Flag and HistoryDate doesn't match.")
            End If
            If GetWeekDay(v_dtmHistoryDate, 0) <> v_dtmHistoryDate Then
                Throw New Exception("Error! History Date is not valid.")
            End If
        End If

        TAMstExtHst.Connection = GetConnection()
        ' The adapter takes the date, master ID and flag in that order.
        DTMstExtHst = TAMstExtHst.GetDataByHstDateNMstIDNMstFlag(v_dtmHistoryDate, v_sMasterID, v_iMasterFlag)

        Return DTMstExtHst
    End Function
#End Region

#Region "Underlying Upload"
    ''' <summary>
    ''' Deletes the underlying rows for v_dtHistoryDate, then inserts one history row per input row,
    ''' all inside one TransactionScope. The delete and the inserts commit together or not at all.
    ''' If anything throws, the scope is disposed without Complete, so nothing is kept. The
    ''' exception is passed on to the caller.
    ''' </summary>
    Public Shared Sub MstHst_UnderlyingUpload(ByVal v_dtHistoryDate As Date, _
                                  ByVal v_iType As Integer, _
                                  ByVal v_DT As DataTable)
        ' The scope is created before either adapter gets its connection, so each connection joins
        ' the ambient transaction when it opens inside the scope.
        Dim TS As New Transactions.TransactionScope
        Using TS
            Try
                ' The delete uses one adapter and the inserts another, each with its own
                ' connection object from GetConnection.
                Dim TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
                TAMstHst.Connection = GetConnection()
                ' The delete runs first, but the date's old rows are removed for good only if the
                ' scope later completes.
                TAMstHst.DeleteForUnderlyingFundByDate(v_dtHistoryDate)

                ' New rows are gathered in this in-memory table and saved by one Update after the
                ' loop, so a failure on any input row is raised before any insert is sent.
                Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                Dim TAInsertMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
                TAInsertMstHst.Connection = GetConnection()

                ' An input table with no rows still runs the delete and completes the scope, so an
                ' empty upload clears the date's underlying rows.
                For itr As Integer = 0 To v_DT.Rows.Count - 1

                    ' Type 0 takes book value, cost and market value from MarketValueFC and CostFC
                    ' only, with purchase and coupon dates set to the history date. Any other type
                    ' also reads PurchaseDate, BookValue, PreAcq, UnreliasedGainStock,
                    ' PurchaseYTM, AccInt, AmortAccre, LCD and NCD. These column names must match
                    ' the input table exactly.
                    If v_iType = 0 Then
                        ' Each branch builds a fresh row from DTMstHst, so no values carry over
                        ' from one input row to the next.
                        Dim DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
                        DRMstHst = DTMstHst.NewBoDORDAVIOPositionMstHstRow
                        ' Rows are saved as history with flag 0 and the upload date, a pair
                        ' GetMstHstHolding accepts only when GetWeekDay returns that date
                        ' unchanged.
                        DRMstHst.qMasterFlag = 0
                        DRMstHst.HistoryDate = v_dtHistoryDate
                        ' Each row draws a new run number, so a master ID is never reused within
                        ' one upload.
                        DRMstHst.qMasterID = RiskkRunNo(g_CompanyID, "ULN")
                        ' ToString turns a DBNull into an empty string, so missing text values do
                        ' not throw, unlike the dates and numbers.
                        DRMstHst.qProductType = v_DT(itr)("qProductType").ToString
                        DRMstHst.PurchaseDate = v_dtHistoryDate
                        DRMstHst.MarketValueDate = v_dtHistoryDate
                        ' Values read from the input DataTable are converted implicitly. A DBNull
                        ' in a date or numeric column throws InvalidCastException, which rolls
                        ' back the whole upload.
                        DRMstHst.MaturityDate = v_DT(itr)("MaturityDate")

                        DRMstHst.qFundCode = v_DT(itr)("qFundCode").ToString
                        DRMstHst.qStockCode = v_DT(itr)("qStockCode").ToString
                        DRMstHst.ParcelID = ""
                        DRMstHst.UnitFaceValue = v_DT(itr)("UnitFaceValue")
                        ' CostSC is taken from CostFC, and ExchgRate is fixed at 1 below, so
                        ' standard-currency and foreign-currency amounts are equal for uploaded
                        ' rows.
                        DRMstHst.CostSC = v_DT(itr)("CostFC")
                        DRMstHst.CostFC = v_DT(itr)("CostFC")
                        DRMstHst.DevCostFC = 0
                        DRMstHst.Status = "A"
                        ' For type 0, the single MarketValueFC input fills BookValue,
                        ' BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC and
                        ' TestValue; an input of 1000.50 gives 1000.50 in all six.
                        DRMstHst.BookValue = v_DT(itr)("MarketValueFC")
                        DRMstHst.BookValue1Int = v_DT(itr)("MarketValueFC")
                        DRMstHst.MarketValueSC = v_DT(itr)("MarketValueFC")
                        DRMstHst.MarketValueFC = v_DT(itr)("MarketValueFC")
                        DRMstHst.RefMarketValueFC = v_DT(itr)("MarketValueFC")
                        DRMstHst.LastMarketValue = 0
                        DRMstHst.ExchgRate = 1
                        DRMstHst.UnrealisedGainsStock = 0
                        DRMstHst.DRGainsStock = ""
                        DRMstHst.CRGainsStock = ""
                        DRMstHst.UnrealisedGainsExchg = 0
                        DRMstHst.DRGainsExchg = ""
                        DRMstHst.CRGainsExchg = ""
                        DRMstHst.TIncome = 0
                        DRMstHst.TRealisedGain = 0
                        DRMstHst.TRealisedGainFX = 0
                        DRMstHst.TUnrealisedGainsStock = 0
                        DRMstHst.TUnrealisedGainsExchg = 0
                        DRMstHst.ValGains = 0
                        DRMstHst.CheckValReturn = 0
                        DRMstHst.Ratio = 0
                        DRMstHst.PriceCurr = v_DT(itr)("MarketPrice")
                        ' For type 0, the one MarketYTM value fills PurchaseYTM, AmortYTM and
                        ' ValueYTM.
                        DRMstHst.PurchaseYTM = CDec(v_DT(itr)("MarketYTM"))
                        DRMstHst.AmortYTM = CDec(v_DT(itr)("MarketYTM"))
                        DRMstHst.ValueYTM = CDec(v_DT(itr)("MarketYTM"))
                        DRMstHst.AccruedInterest = 0
                        DRMstHst.DRAccruedInt = ""
                        DRMstHst.CRAccruedInt = ""
                        DRMstHst.AccIntFx = 0
                        DRMstHst.DrAccIntFx = ""
                        DRMstHst.CrAccIntFx = ""
                        DRMstHst.AmortAccreation = 0
                        DRMstHst.DRAmortAccre = ""
                        DRMstHst.CRAmortAccre = ""
                        DRMstHst.AmortAccreFX = 0
                        DRMstHst.DrAmortAccreFX = ""
                        DRMstHst.CrAmortAccreFX = ""
                        DRMstHst.Diminution = 0
                        DRMstHst.DRDiminution = ""
                        DRMstHst.CRDiminution = ""
                        DRMstHst.ECLTest = 0
                        DRMstHst.ValMethod = "E01"
                        DRMstHst.WTHTax = 0
                        DRMstHst.DrWTHTax = ""
                        DRMstHst.CrWTHTax = ""

                        DRMstHst.AmortAccreationSC = 0
                        DRMstHst.AccruedInterestSC = 0

                        DRMstHst.qBankAccNo = "DF"
                        ' CShort throws if the lookup yields text that is not a whole number
                        ' within Short range. The whole upload then rolls back.
                        DRMstHst.qIntSector = CShort(GetDesc("qIntSector", "aaDORDAVIOSecuritySdf", "qStockCode", DRMstHst.qStockCode, ""))
                        ' qRank is looked up in aaBndSecurityPdf by qBndLink using the stock code
                        ' and assigned through implicit conversion to the column's type.
                        DRMstHst.qRank = GetDesc("qRank", "aaBndSecurityPdf", "qBndLink", DRMstHst.qStockCode, "")
                        DRMstHst.Board = ""

                        DRMstHst.CloseCycle = 0
                        DRMstHst.LCD = v_dtHistoryDate
                        DRMstHst.NCD = v_dtHistoryDate
                        DRMstHst.BndCalc_c = 0
                        DRMstHst.ExFaceValue = 0
                        DRMstHst.ExPreAcq = 0
                        DRMstHst.ExPreAcqSC = 0
                        DRMstHst.PreAcqSC = 0
                        DRMstHst.TestValue = v_DT(itr)("MarketValueFC")
                        DRMstHst.vaHedgeTagKey = ""
                        DRMstHst.iMultiEvtFlag = 0
                        DRMstHst.fPriceMultiple = 0
                        DRMstHst.fRefPrice = 0
                        DRMstHst.iDelta = 0
                        DRMstHst.ValFlag = 0
                        DRMstHst.Duration = 0
                        DRMstHst.MaturityProfit = 0

                        ' The fund column is chosen by product type: BND reads qBndInvType, EQT
                        ' reads qEqtInvType, and anything else reads qInvType.
                        DRMstHst.qInvType = GetDesc(IIf(v_DT(itr)("qProductType").ToString = "BND", "qBndInvType", IIf(v_DT(itr)("qProductType").ToString = "EQT", "qEqtInvType", "qInvType")), "aaDORDAVIOFundSdf", "qFundCode", v_DT(itr)("qFundCode").ToString, "")
                        ' BCC is the literal "N/A" here rather than the CompileBCC result
                        ' InitMasterHstDR uses.
                        DRMstHst.BCC = "N/A"
                        ' Both stamps are set per row; reading the caller's identity throws
                        ' outside a secured WCF call, which rolls back the delete and every row of
                        ' the upload.
                        DRMstHst.KeyInDate = G_dtSysNow()
                        DRMstHst.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' Each row looks up its fund's setting, so rows of the same fund repeat
                        ' the lookup.
                        DRMstHst.CshMstAccruedValuation = GetFundCshAccruedValuation(v_DT(itr)("qFundCode").ToString)
                        ' Adding the row marks it Added, which is what makes the later Update
                        ' insert it.
                        DTMstHst.Rows.Add(DRMstHst)
                    Else
                        Dim DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
                        DRMstHst = DTMstHst.NewBoDORDAVIOPositionMstHstRow
                        DRMstHst.qMasterFlag = 0
                        DRMstHst.HistoryDate = v_dtHistoryDate
                        DRMstHst.qMasterID = RiskkRunNo(g_CompanyID, "ULN")
                        DRMstHst.qProductType = v_DT(itr)("qProductType").ToString
                        ' Other types read PurchaseDate from the input, while MarketValueDate is
                        ' still the upload date.
                        DRMstHst.PurchaseDate = v_DT(itr)("PurchaseDate")
                        DRMstHst.MarketValueDate = v_dtHistoryDate
                        DRMstHst.MaturityDate = v_DT(itr)("MaturityDate")

                        DRMstHst.qFundCode = v_DT(itr)("qFundCode").ToString
                        DRMstHst.qStockCode = v_DT(itr)("qStockCode").ToString
                        DRMstHst.ParcelID = ""
                        DRMstHst.UnitFaceValue = v_DT(itr)("UnitFaceValue")
                        DRMstHst.CostSC = v_DT(itr)("CostFC")
                        DRMstHst.CostFC = v_DT(itr)("CostFC")

                        DRMstHst.DevCostFC = 0
                        DRMstHst.Status = "A"
                        ' Here BookValue and BookValue1Int come from the BookValue input and the
                        ' three market values come from MarketValueFC; BookValue 980 with
                        ' MarketValueFC 1000 gives book fields of 980 and market fields of 1000.
                        DRMstHst.BookValue = v_DT(itr)("BookValue")
                        DRMstHst.BookValue1Int = v_DT(itr)("BookValue")
                        DRMstHst.MarketValueSC = v_DT(itr)("MarketValueFC")
                        DRMstHst.MarketValueFC = v_DT(itr)("MarketValueFC")
                        DRMstHst.RefMarketValueFC = v_DT(itr)("MarketValueFC")
                        ' LastMarketValue and PreAcqSC both take the PreAcq input column.
                        DRMstHst.LastMarketValue = v_DT(itr)("PreAcq")
                        DRMstHst.ExchgRate = 1
                        DRMstHst.UnrealisedGainsStock = v_DT(itr)("UnreliasedGainStock")
                        DRMstHst.DRGainsStock = ""
                        DRMstHst.CRGainsStock = ""
                        DRMstHst.UnrealisedGainsExchg = 0
                        DRMstHst.DRGainsExchg = ""
                        DRMstHst.CRGainsExchg = ""
                        DRMstHst.TIncome = 0
                        DRMstHst.TRealisedGain = 0
                        DRMstHst.TRealisedGainFX = 0
                        DRMstHst.TUnrealisedGainsStock = 0
                        DRMstHst.TUnrealisedGainsExchg = 0
                        DRMstHst.ValGains = 0
                        DRMstHst.CheckValReturn = 0
                        DRMstHst.Ratio = 0
                        DRMstHst.PriceCurr = v_DT(itr)("MarketPrice")
                        ' The PurchaseYTM input fills both PurchaseYTM and AmortYTM, and only
                        ' ValueYTM takes MarketYTM.
                        DRMstHst.PurchaseYTM = CDec(v_DT(itr)("PurchaseYTM"))
                        DRMstHst.AmortYTM = CDec(v_DT(itr)("PurchaseYTM"))

                        DRMstHst.ValueYTM = CDec(v_DT(itr)("MarketYTM"))
                        ' AccInt fills both AccruedInterest and AccruedInterestSC, and AmortAccre
                        ' fills both AmortAccreation and AmortAccreationSC, consistent with the
                        ' ExchgRate fixed at 1 above.
                        DRMstHst.AccruedInterest = v_DT(itr)("AccInt")
                        DRMstHst.DRAccruedInt = ""
                        DRMstHst.CRAccruedInt = ""
                        DRMstHst.AccIntFx = 0
                        DRMstHst.DrAccIntFx = ""
                        DRMstHst.CrAccIntFx = ""

                        DRMstHst.AmortAccreation = v_DT(itr)("AmortAccre")
                        DRMstHst.DRAmortAccre = ""
                        DRMstHst.CRAmortAccre = ""
                        DRMstHst.AmortAccreFX = 0
                        DRMstHst.DrAmortAccreFX = ""
                        DRMstHst.CrAmortAccreFX = ""
                        DRMstHst.Diminution = 0
                        DRMstHst.DRDiminution = ""
                        DRMstHst.CRDiminution = ""
                        DRMstHst.ECLTest = 0
                        DRMstHst.ValMethod = "E01"
                        DRMstHst.WTHTax = 0
                        DRMstHst.DrWTHTax = ""
                        DRMstHst.CrWTHTax = ""

                        DRMstHst.AmortAccreationSC = v_DT(itr)("AmortAccre")
                        DRMstHst.AccruedInterestSC = v_DT(itr)("AccInt")

                        DRMstHst.qBankAccNo = "DF"
                        DRMstHst.qIntSector = CShort(GetDesc("qIntSector", "aaDORDAVIOSecuritySdf", "qStockCode", DRMstHst.qStockCode, ""))
                        DRMstHst.qRank = GetDesc("qRank", "aaBndSecurityPdf", "qBndLink", DRMstHst.qStockCode, "")
                        DRMstHst.Board = ""

                        DRMstHst.CloseCycle = 0
                        ' LCD and NCD are read from the input here, so these date columns must be
                        ' present and non-null for any type other than 0.
                        DRMstHst.LCD = v_DT(itr)("LCD")
                        DRMstHst.NCD = v_DT(itr)("NCD")
                        DRMstHst.BndCalc_c = 0
                        DRMstHst.ExFaceValue = 0
                        DRMstHst.ExPreAcq = 0
                        DRMstHst.ExPreAcqSC = 0
                        DRMstHst.PreAcqSC = v_DT(itr)("PreAcq")
                        DRMstHst.TestValue = v_DT(itr)("MarketValueFC")
                        DRMstHst.vaHedgeTagKey = ""
                        DRMstHst.iMultiEvtFlag = 0
                        DRMstHst.fPriceMultiple = 0
                        DRMstHst.fRefPrice = 0
                        DRMstHst.iDelta = 0
                        DRMstHst.ValFlag = 0
                        DRMstHst.Duration = 0
                        DRMstHst.MaturityProfit = 0

                        DRMstHst.qInvType = GetDesc(IIf(v_DT(itr)("qProductType").ToString = "BND", "qBndInvType", IIf(v_DT(itr)("qProductType").ToString = "EQT", "qEqtInvType", "qInvType")), "aaDORDAVIOFundSdf", "qFundCode", v_DT(itr)("qFundCode").ToString, "")
                        DRMstHst.BCC = "N/A"
                        DRMstHst.CshMstAccruedValuation = GetFundCshAccruedValuation(v_DT(itr)("qFundCode").ToString)
                        DRMstHst.KeyInDate = G_dtSysNow()
                        DRMstHst.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        DTMstHst.Rows.Add(DRMstHst)

                    End If

                Next

                ' Uploaded rows are saved without a GL code lookup, so all their DR/CR codes stay
                ' empty.
                TAInsertMstHst.Update(DTMstHst)

                ' Complete only marks the scope for commit; the commit happens when the Using
                ' block disposes it, and any path that skips Complete discards both the delete and
                ' the inserts.
                TS.Complete()
            Catch ex As Exception
                ' Throw with no argument passes the exception on with its stack trace kept, and
                ' the Using block still disposes the scope on the way out.
                Throw
            End Try
        End Using

    End Sub

#End Region
    ''' <summary>
    ''' Runs the update through the adapter's GetData; the returned rows are not used.
    ''' </summary>
    Public Sub UpdateMstByEventID(ByVal v_sEventID As String, ByVal v_iMasterFlag As Integer)
        Dim TA As New DsProGenBoTableAdapters.spUpdateMstByEventIDTableAdapter

        TA.Connection = GetConnection()
        ' Arguments are event ID, flag, caller identity and g_CompanyID; the identity is read
        ' before the adapter runs, so outside a secured WCF call this throws and no update
        ' happens.
        TA.GetData(v_sEventID, v_iMasterFlag, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, g_CompanyID)
    End Sub
End Class
End Namespace
