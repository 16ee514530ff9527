' Writes and unwinds collateral, facility and margin-call journal rows that all hang off one
' facility ID. CreateReverseRepoFacColData records collateral and facility totals when a deal is
' placed ("RE"/"RG") or closed out ("RF"/"RH"). CreateMargin, CreateMarginProcess and
' RecreateMargin post two-row manual journals that share one JV number. ReverseReverseRepoRecord
' and ReverseMarginByFacilityID post opposite journals, flag facility and collateral rows as
' reversed, and reverse the linked positions. Every table is read and saved through typed table
' adapters on connections from GetConnection.
Imports ValmeLor
Imports System.Transactions
Imports System.Data
Imports System.Data.SqlClient
Imports System.ServiceModel
Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    ''' <summary>
    ''' For "RE"/"RG", builds collateral rows from DTCol and inserts a new facility row. For
    ''' "RF"/"RH", returns the facility's existing collateral on the maturity date, adds negated
    ''' copies, and recalculates the facility's collateral and margin totals. Any other code does
    ''' nothing.
    ''' </summary>
    Public Sub CreateReverseRepoFacColData(ByVal v_sTrnCode As String, ByVal v_sFacilityID As String, _
                                           ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, _
                                           ByVal DTCol As DataTable, ByVal v_sHairCut As Double, _
                                           ByVal v_dFaceValue As Double)
        If v_sTrnCode = "RE" Or v_sTrnCode = "RG" Then
            Dim clsPortFolio As New RadarPortFolioService
            Dim DTNewCollat As New DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim sColID As String
            ' Sums the collateral values as given in DTCol, before they are negated for storage,
            ' so the facility total comes out positive.
            Dim dbTotalCollateralValue As Double = 0

            ' DTCol must have qMasterIDNew, qStockCode, FaceValue and LastMarketValue columns.
            ' CDec throws on a DBNull value. An empty DTCol still calls AddNewCollateral with no
            ' rows and gives a total of 0.
            For Each DR As DataRow In DTCol.Rows
                Dim DRNewCollat As DsProCshBo.BoCshCollateralMstTrnRow = DTNewCollat.NewBoCshCollateralMstTrnRow

                ' RiskkRunNo is called once per row, so every collateral row asks for its own
                ' "COL" number.
                sColID = RiskkRunNo(g_CompanyID, "COL")

                DRNewCollat.qColID = sColID
                DRNewCollat.qFacilityID = v_sFacilityID
                DRNewCollat.qMasterID = DR("qMasterIDNew").ToString
                DRNewCollat.qStockCode = DR("qStockCode").ToString
                ' Face and market values are stored with the opposite sign. An input
                ' LastMarketValue of 1000 is saved as -1000.
                DRNewCollat.FaceValue = CDec(DR("FaceValue")) * (-1)
                DRNewCollat.TradeDate = v_dtTradeDate
                DRNewCollat.LastValueDate = v_dtTradeDate
                DRNewCollat.LastMarketValue = CDec(DR("LastMarketValue")) * (-1)
                ' The same far-future date goes into ReversalDate and ReturnDate on every row
                ' created here. The "RF"/"RH" branch later replaces ReturnDate with the maturity
                ' date.
                DRNewCollat.ReversalDate = "1-1-3000"
                DRNewCollat.ReversalFlag = 0
                DRNewCollat.KeyInDate = G_dtSysNow()
                DRNewCollat.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                DRNewCollat.ReturnDate = "1-1-3000"
                DRNewCollat.ReturnBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                DTNewCollat.Rows.Add(DRNewCollat)

                ' With input market values 1000 and 2500, the total is 3500.
                dbTotalCollateralValue += Convert.ToDouble(CDec(DR("LastMarketValue")))
            Next

            ' Collateral is saved before the facility row is built. The two saves are separate
            ' calls with no shared transaction in this method.
            clsPortFolio.AddNewCollateral(DTNewCollat)

            Dim DTFacility As New DsProCshBo.BoCshFacilityTrnDataTable

            Dim DRFacility As DsProCshBo.BoCshFacilityTrnRow = DTFacility.NewBoCshFacilityTrnRow
            DRFacility.qFacilityID = v_sFacilityID
            ' Only "RE" keeps the face value's sign. A face value of 1,000,000 is stored as
            ' 1,000,000 for "RE" and as -1,000,000 for "RG".
            If v_sTrnCode = "RE" Then
                DRFacility.FaceValue = v_dFaceValue
            Else
                DRFacility.FaceValue = CDec(v_dFaceValue) * (-1)
            End If
            DRFacility.HairCut = v_sHairCut
            DRFacility.MaturityDate = v_dtMaturityDate
            DRFacility.ReversalDate = "1-1-3000"
            DRFacility.ReversalFlag = 0
            ' Math.Abs keeps the stored total positive whichever sign the inputs had.
            DRFacility.TotalCollateralValue = Math.Abs(CDec(dbTotalCollateralValue))
            ' Margin starts at zero here. It is filled in later by the "RF"/"RH" branch from the
            ' facility's margin journal rows.
            DRFacility.TotalNetMarginValue = 0
            DRFacility.KeyInDate = G_dtSysNow()
            DRFacility.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            DTFacility.Rows.Add(DRFacility)

            clsPortFolio.AddNewFacility(DTFacility)
        ElseIf v_sTrnCode = "RF" Or v_sTrnCode = "RH" Then

            ' Closing branch: works from rows already stored for the facility, not from DTCol.
            Dim clsPortFolio As New RadarPortFolioService
            Dim DTNewCollat As New DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim taCollateral As New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter
            Dim dtOldCollateral As New DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim sColID As String
            Dim dbTotalCollateralValue As Double = 0
            Dim dbTotalCashMarginValue As Double = 0

            taCollateral.Connection = GetConnection()
            ' Every collateral row the query returns for this facility is processed, including
            ' rows that may already carry a reversal flag.
            dtOldCollateral = taCollateral.GetDataByqFacilityID(v_sFacilityID)

            If dtOldCollateral.Rows.Count > 0 Then
                For i As Integer = 0 To dtOldCollateral.Rows.Count - 1

                    ' The original row is edited in place and written back by taCollateral.Update
                    ' after the new rows are inserted.
                    dtOldCollateral(i).ReturnDate = v_dtMaturityDate
                    dtOldCollateral(i).ReturnBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                    Dim DRNewCollat As DsProCshBo.BoCshCollateralMstTrnRow = DTNewCollat.NewBoCshCollateralMstTrnRow

                    sColID = RiskkRunNo(g_CompanyID, "COL")

                    DRNewCollat.qColID = sColID
                    DRNewCollat.qFacilityID = dtOldCollateral(i).qFacilityID
                    DRNewCollat.qMasterID = dtOldCollateral(i).qMasterID
                    DRNewCollat.qStockCode = dtOldCollateral(i).qStockCode
                    ' The copy negates the original. A stored FaceValue of -500 becomes 500 and a
                    ' LastMarketValue of -1000 becomes 1000.
                    DRNewCollat.FaceValue = dtOldCollateral(i).FaceValue * (-1)

                    ' The copy is dated on the maturity date but keeps the original's
                    ' LastValueDate.
                    DRNewCollat.TradeDate = v_dtMaturityDate
                    DRNewCollat.LastValueDate = dtOldCollateral(i).LastValueDate
                    DRNewCollat.LastMarketValue = dtOldCollateral(i).LastMarketValue * (-1)
                    DRNewCollat.ReversalDate = "1-1-3000"
                    DRNewCollat.ReversalFlag = 0
                    DRNewCollat.KeyInDate = G_dtSysNow()
                    DRNewCollat.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DRNewCollat.ReturnDate = v_dtMaturityDate
                    DRNewCollat.ReturnBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DTNewCollat.Rows.Add(DRNewCollat)

                    ' Sums the originals' stored values. For rows created by the "RE"/"RG" branch
                    ' these are negative: -1000 and -2500 give -3500, which Math.Abs turns into
                    ' 3500 below.
                    dbTotalCollateralValue += Convert.ToDouble(dtOldCollateral(i).LastMarketValue)
                Next
                ' New collateral rows are inserted first, then the edited originals are saved. A
                ' failure between the two leaves the copies without updated originals.
                clsPortFolio.AddNewCollateral(DTNewCollat)
                taCollateral.Update(dtOldCollateral)
            End If
            Dim DTMargin As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
            Dim taMargin As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter

            taMargin.Connection = GetConnection()
            ' The margin journal rows for this facility feed the TotalNetMarginValue recalculation
            ' below.
            DTMargin = taMargin.GetMarginByqFacilityID(v_sFacilityID)

            Dim taFacility As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
            Dim DTFacility As New DsProCshBo.BoCshFacilityTrnDataTable

            taFacility.Connection = GetConnection()
            DTFacility = taFacility.GetFacilityByqFacilityID(v_sFacilityID)

            ' If the facility row is missing, neither total is saved. If no collateral existed,
            ' TotalCollateralValue is overwritten with 0.
            If DTFacility.Rows.Count > 0 Then
                DTFacility(0).TotalCollateralValue = Math.Abs(CDec(dbTotalCollateralValue))
                If DTMargin.Rows.Count > 0 Then
                    For i As Integer = 0 To DTMargin.Rows.Count - 1
                        ' Margin amounts are summed with their signs. Rows of 300 and -100 give a
                        ' TotalNetMarginValue of 200.
                        dbTotalCashMarginValue += Convert.ToDouble(DTMargin(i).Amount)
                    Next
                End If
                DTFacility(0).TotalNetMarginValue = CDec(dbTotalCashMarginValue)
                taFacility.Update(DTFacility)
            End If
        End If
    End Sub
    ''' <summary>
    ''' For each GLKey in DTMargin, copies the stored journal row and adds an opposite row, both
    ''' referencing r_sTrnIDNew. All pairs go under one JV number drawn before the loop.
    ''' </summary>
    Public Sub RecreateMargin(ByVal r_sTrnIDNew As String, DTMargin As DataTable)

        Dim myAdapterM As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim DTM As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim clsAccounting As New ClassAccounting
        myAdapterM.Connection = GetConnection()
        Dim sJVNo As String = RiskkRunNo(g_CompanyID, "JV")

        For i As Integer = 0 To DTMargin.Rows.Count - 1
            ' GLKey is passed as the raw cell value. A key with no stored row is skipped without
            ' error.
            DTM = myAdapterM.GetDataByGLKey(DTMargin.Rows(i)("GLKey"))

            If DTM.Rows.Count > 0 Then

                ' The fund prefix is looked up per source row because each row may belong to a
                ' different fund.
                Dim sMGCallPrefix As String = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", DTM(0).qFundCode)

                Dim myAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                myAdapter.Connection = GetConnection()

                Dim DT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
                Dim DR As DsProGenBo.BoDORDAVIOManualJournalTrnRow = DT.NewBoDORDAVIOManualJournalTrnRow

                ' The first row repeats the source row's account, fund, currency, date,
                ' description and amount unchanged.
                With DR
                    .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                    .JournalID = sJVNo
                    .GLCode = DTM(0).GLCode
                    .qFundCode = DTM(0).qFundCode
                    .qCurrencyCode = DTM(0).qCurrencyCode
                    .AccDate = DTM(0).AccDate
                    .Description = DTM(0).Description
                    .Amount = DTM(0).Amount
                    .TrialBalanceRef = r_sTrnIDNew
                    .UnitPricingFlag = CommonFunctionOption.No
                    .ApprovalStatus = "P"
                    .AppDtTime = "1-1-1900"
                    .AppOrRejBy = "N/A"
                    .AutoPostFlag = 0
                    ' MJWeKnowUDont receives the row after the account, amount and approval fields
                    ' are set. Moving this line earlier would hand it a partly filled row.
                    .BCC = clsAccounting.MJWeKnowUDont(DR)
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End With

                DT.Rows.Add(DR)

                DR = DT.NewBoDORDAVIOManualJournalTrnRow

                With DR
                    .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                    .JournalID = sJVNo
                    ' The opposite row's GL code is built from the fund prefix, the currency and a
                    ' fixed suffix.
                    .GLCode = sMGCallPrefix & "-" & DTM(0).qCurrencyCode & "000-500000"
                    .qFundCode = DTM(0).qFundCode
                    .qCurrencyCode = DTM(0).qCurrencyCode
                    .AccDate = DTM(0).AccDate
                    .Description = DTM(0).Description
                    ' The negated amount is rounded to 2 places away from zero. A source amount of
                    ' 1234.565 gives -1234.57.
                    .Amount = Math.Round(DTM(0).Amount * (-1), 2, MidpointRounding.AwayFromZero)
                    .TrialBalanceRef = r_sTrnIDNew
                    .UnitPricingFlag = CommonFunctionOption.No
                    .ApprovalStatus = "P"
                    .AppDtTime = "1-1-1900"
                    .AppOrRejBy = "N/A"
                    .AutoPostFlag = 0
                    .BCC = clsAccounting.MJWeKnowUDont(DR)
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End With

                DT.Rows.Add(DR)

                ' Each pair is saved as soon as it is built, with no transaction scope. A failure
                ' on a later GLKey leaves the pairs already written in place.
                myAdapter.Update(DT)

            End If

        Next
    End Sub
    ''' <summary>
    ''' Passes every argument unchanged to CreateMarginProcess.
    ''' </summary>
    Public Sub CreateMargin(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, _
                            ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, _
                            ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, _
                            ByVal v_dbUnitFaceValue As Double, ByVal v_sFacilityID As String, _
                            ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, _
                            ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, _
                            ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, _
                            ByVal v_bAutoSettleMaturity As Boolean, ByVal LastColValue As Double)
        CreateMarginProcess(v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtMaturityDate, _
                            v_sCPCode, v_sSettCur, v_dbIntRate, v_dbUnitFaceValue, v_sFacilityID, _
                            v_sSourceBankAcc, v_sRemarks, v_sKeyInBy, v_dtKeyInDate, v_bBackAccDatePlace, _
                            v_bBackAccDateMature, v_bAutoSettleMaturity, LastColValue)

    End Sub

    ''' <summary>
    ''' Posts one margin top-up pair under a new JV number against v_sFacilityID. Only the fund,
    ''' currency, trade date, amount, remarks and key-in fields are used to build the rows.
    ''' </summary>
    Public Sub CreateMarginProcess(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, _
                                   ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, _
                                   ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, _
                                   ByVal v_dbUnitFaceValue As Double, ByVal v_sFacilityID As String, _
                                   ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, _
                                   ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, _
                                   ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, _
                                   ByVal v_bAutoSettleMaturity As Boolean, ByVal LastColValue As Double)

        ' The prefix and JV number are fetched before the transaction scope opens.
        Dim sMGCallPrefix As String = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode)

        Dim sJVNo As String = RiskkRunNo(g_CompanyID, "JV")

        Dim myAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim DT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim DR As DsProGenBo.BoDORDAVIOManualJournalTrnRow = DT.NewBoDORDAVIOManualJournalTrnRow
        myAdapter.Connection = GetConnection()
        Dim clsAccounting As New ClassAccounting

        ' Both journal rows are saved inside one TransactionScope. If Update throws, Complete is
        ' never reached and disposing the scope leaves the transaction uncommitted.
        Using scope As New TransactionScope()
            With DR
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sJVNo
                .GLCode = sMGCallPrefix & "-" & v_sSettCur & "000-200900"
                .qFundCode = v_sFundCode
                .qCurrencyCode = v_sSettCur
                .AccDate = v_dtTradeDate
                .Description = "MARGIN CALL TOP UP - " & v_sRemarks
                ' The first row keeps the amount exactly as passed; only the opposite row is
                ' rounded.
                .Amount = v_dbUnitFaceValue
                .TrialBalanceRef = v_sFacilityID
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-1-1900"
                .AppOrRejBy = "N/A"
                .AutoPostFlag = 0
                .BCC = clsAccounting.MJWeKnowUDont(DR)
                .KeyInDate = v_dtKeyInDate
                .KeyInBy = v_sKeyInBy
            End With

            DT.Rows.Add(DR)

            DR = DT.NewBoDORDAVIOManualJournalTrnRow

            With DR
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sJVNo
                .GLCode = sMGCallPrefix & "-" & v_sSettCur & "000-500000"
                .qFundCode = v_sFundCode
                .qCurrencyCode = v_sSettCur
                .AccDate = v_dtTradeDate
                .Description = "MARGIN CALL TOP UP - " & v_sRemarks
                ' A value of 1234.565 is saved as -1234.57 on this row.
                .Amount = Math.Round(CDec(v_dbUnitFaceValue) * (-1), 2, MidpointRounding.AwayFromZero)
                .TrialBalanceRef = v_sFacilityID
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-1-1900"
                .AppOrRejBy = "N/A"
                .AutoPostFlag = 0
                .BCC = clsAccounting.MJWeKnowUDont(DR)
                .KeyInDate = v_dtKeyInDate
                .KeyInBy = v_sKeyInBy
            End With

            DT.Rows.Add(DR)

            myAdapter.Update(DT)
            ' Complete is called only after Update returns, so the pair commits as a unit.
            scope.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Runs ReverseCashMultipleEvent first and does nothing else if that returns anything but True.
    ''' Otherwise it reverses the margin journals, flags the facility and its collateral as
    ''' reversed, and reverses and rolls each linked position. Returns True only when all steps are
    ''' reached.
    ''' </summary>
    Public Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, _
                                      ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
        Dim bResult As Boolean = False
        Dim cReverse As New ClassReverse
        Dim iBoCycleDay As Integer = 0

        If cReverse.ReverseCashMultipleEvent(v_sTranID, v_bBackAccDatePlace, v_bBackAccDateMature) = True Then
            Dim taMargin As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
            Dim dtMargin As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

            taMargin.Connection = GetConnection()
            ' Margin rows for the facility supply the fund, currency and the amounts to reverse.
            dtMargin = taMargin.GetMarginByqFacilityID(v_sFacilityID)

            If dtMargin.Rows.Count > 0 Then
                ' iBoCycleDay is set only when margin rows exist. Otherwise it stays 0 and 0 is
                ' passed to GetBoBizDate for the facility, collateral and position dates below.
                iBoCycleDay = GetFundCycle(dtMargin(0).qFundCode)
                Dim sJournalID As String = RiskkRunNo(g_CompanyID, "JV")
                Dim sFundCode As String = dtMargin(0).qFundCode
                Dim sFundPrefix As String = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", sFundCode)
                Dim sCurCode As String = dtMargin(0).qCurrencyCode
                Dim sDesc As String = "REVERSE MARGIN - " & sFundCode
                Dim dAmt As Double = 0
                Dim dtPostDate As Date

                ' With back-dating on, the reversal is posted on the first margin row's accounting
                ' date; otherwise on the business date from GetBoBizDate.
                If v_bBackAccDatePlace = True Then
                    dtPostDate = dtMargin(0).AccDate
                Else
                    dtPostDate = GetBoBizDate(iBoCycleDay, 0)
                End If

                For i As Integer = 0 To dtMargin.Rows.Count - 1
                    ' Amounts are summed with their signs. Rows of 500 and -200 give 300.
                    dAmt += Convert.ToDouble(dtMargin(i).Amount)
                Next

                ' A net of zero posts no journal. The facility, collateral and positions are still
                ' reversed.
                If dAmt <> 0 Then
                    Dim myAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                    Dim DT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
                    Dim DR As DsProGenBo.BoDORDAVIOManualJournalTrnRow = DT.NewBoDORDAVIOManualJournalTrnRow
                    myAdapter.Connection = GetConnection()
                    Dim clsAccounting As New ClassAccounting

                    With DR
                        .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                        .JournalID = sJournalID
                        .GLCode = sFundPrefix & "-" & sCurCode & "000-200900"
                        .qFundCode = sFundCode
                        .qCurrencyCode = sCurCode
                        .AccDate = dtPostDate
                        .Description = sDesc
                        ' The 200900 row takes the negated net and the 500000 row the net itself.
                        ' A net of 300 posts -300 and 300.
                        .Amount = CDec(dAmt) * (-1)
                        .TrialBalanceRef = v_sFacilityID
                        .UnitPricingFlag = CommonFunctionOption.No
                        .ApprovalStatus = "P"
                        .AppDtTime = "1-1-1900"
                        .AppOrRejBy = "N/A"
                        .AutoPostFlag = 0
                        .BCC = clsAccounting.MJWeKnowUDont(DR)
                        .KeyInDate = G_dtSysNow()
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    End With

                    DT.Rows.Add(DR)

                    DR = DT.NewBoDORDAVIOManualJournalTrnRow

                    With DR
                        .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                        .JournalID = sJournalID
                        .GLCode = sFundPrefix & "-" & sCurCode & "000-500000"
                        .qFundCode = sFundCode
                        .qCurrencyCode = sCurCode
                        .AccDate = dtPostDate
                        .Description = sDesc
                        .Amount = dAmt
                        .TrialBalanceRef = v_sFacilityID
                        .UnitPricingFlag = CommonFunctionOption.No
                        .ApprovalStatus = "P"
                        .AppDtTime = "1-1-1900"
                        .AppOrRejBy = "N/A"
                        .AutoPostFlag = 0
                        .BCC = clsAccounting.MJWeKnowUDont(DR)
                        .KeyInDate = G_dtSysNow()
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    End With

                    DT.Rows.Add(DR)

                    myAdapter.Update(DT)
                End If
            End If
            Dim taFacility As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
            Dim dtFacility As New DsProCshBo.BoCshFacilityTrnDataTable

            taFacility.Connection = GetConnection()

            ' The facility is flagged reversed even when no margin journal was posted.
            dtFacility = taFacility.GetFacilityByqFacilityID(v_sFacilityID)

            If dtFacility.Rows.Count > 0 Then
                With dtFacility(0)
                    .ReversalFlag = 1
                    .ReversalDate = GetBoBizDate(iBoCycleDay, 0)
                End With
                taFacility.Update(dtFacility)
            End If

            Dim taColl As New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter
            Dim dtColl As New DsProCshBo.BoCshCollateralMstTrnDataTable

            taColl.Connection = GetConnection()
            dtColl = taColl.GetDataByqFacilityID(v_sFacilityID)

            ' Each existing collateral row is flagged and gets a negated twin. Both are saved by
            ' the single Update after the loop.
            If dtColl.Rows.Count > 0 Then
                For i As Integer = 0 To dtColl.Rows.Count - 1
                    Dim drReverse As DsProCshBo.BoCshCollateralMstTrnRow = dtColl.NewBoCshCollateralMstTrnRow
                    With dtColl(i)
                        ' Only when both back-date flags are True do the original's ReversalDate
                        ' and the twin's TradeDate use the original TradeDate. Otherwise both take
                        ' the business date.
                        If v_bBackAccDatePlace = True And v_bBackAccDateMature = True Then
                            .ReversalDate = dtColl(i).TradeDate
                            drReverse.TradeDate = dtColl(i).TradeDate
                            drReverse.ReversalDate = dtColl(i).TradeDate
                        Else
                            .ReversalDate = GetBoBizDate(iBoCycleDay, 0)
                            drReverse.TradeDate = GetBoBizDate(iBoCycleDay, 0)
                            ' In both branches the twin's ReversalDate is the original row's
                            ' TradeDate.
                            drReverse.ReversalDate = dtColl(i).TradeDate
                        End If
                        .ReversalFlag = 1
                        ' The twin's ID is the original ID with "R" appended.
                        drReverse.qColID = .qColID & "R"
                        drReverse.qFacilityID = .qFacilityID
                        drReverse.qMasterID = .qMasterID
                        drReverse.qStockCode = .qStockCode
                        drReverse.FaceValue = .FaceValue * (-1)
                        drReverse.LastValueDate = .LastValueDate
                        drReverse.LastMarketValue = .LastMarketValue * (-1)
                        ' This copies the flag just set to 1 above, so the twin is also marked
                        ' reversed.
                        drReverse.ReversalFlag = .ReversalFlag
                        drReverse.KeyInDate = .KeyInDate
                        drReverse.KeyInBy = .KeyInBy
                        drReverse.ReturnDate = .ReturnDate
                        drReverse.ReturnBy = .ReturnBy
                    End With

                    ' The twin is added to dtColl itself, so the one Update inserts the twins and
                    ' saves the flagged originals together.
                    dtColl.AddBoCshCollateralMstTrnRow(drReverse)
                Next
                taColl.Update(dtColl)
            End If

            Dim taPosition As New DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim dtPosition As DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Dim clsReverse As New ClassReverse
            Dim clsGenRoll As New ClassGenRoll
            Dim clsBond As New ClassBond

            taPosition.Connection = GetConnection()

            ' Positions are looked up by parcel ID using the facility ID.
            dtPosition = taPosition.GetBBBCByParcelID(v_sFacilityID)

            If dtPosition.Rows.Count > 0 Then
                For i As Integer = 0 To dtPosition.Rows.Count - 1
                    Dim dtPostDate As Date
                    If v_bBackAccDatePlace = True Then
                        dtPostDate = dtPosition(i).AccDate
                    Else
                        dtPostDate = GetBoBizDate(iBoCycleDay, 0)
                    End If

                    ' Each position's event is reversed and its bond is rolled on the same post
                    ' date, chosen per row by the back-dating flag.
                    clsReverse.TranReverse(dtPosition(i).qEventTrxID, dtPostDate, Date.MinValue)
                    clsBond.RollBond(dtPostDate, "", dtPosition(i).qFundCode, dtPosition(i).qStockCode, "%%", False)
                Next
            End If
            bResult = True
        End If
        Return bResult

    End Function

    ''' <summary>
    ''' Posts the opposite journal pair for a facility's margin rows and nothing else. It returns
    ''' True whether or not any rows were found or posted.
    ''' </summary>
    Public Function ReverseMarginByFacilityID(ByVal v_sFacilityID As String) As Boolean
        ' bBackAccDatePlace is never assigned, so CBool(Nothing) is False and the business-date
        ' path below is always taken.
        Dim bBackAccDatePlace As Object = Nothing
        Dim iBoCycleDay As Integer = 0

        Dim taMargin As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim dtMargin As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

        taMargin.Connection = GetConnection()
        dtMargin = taMargin.GetMarginByqFacilityID(v_sFacilityID)

        If dtMargin.Rows.Count > 0 Then
            iBoCycleDay = GetFundCycle(dtMargin(0).qFundCode)
            Dim sJournalID As String = RiskkRunNo(g_CompanyID, "JV")
            Dim sFundCode As String = dtMargin(0).qFundCode
            Dim sFundPrefix As String = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", sFundCode)
            Dim sCurCode As String = dtMargin(0).qCurrencyCode
            Dim sDesc As String = "REVERSE MARGIN - " & sFundCode
            Dim dAmt As Double = 0
            Dim dtPostDate As Date

            If CBool(bBackAccDatePlace) Then
                dtPostDate = dtMargin(0).AccDate
            Else
                dtPostDate = GetBoBizDate(iBoCycleDay, 0)
            End If

            For i As Integer = 0 To dtMargin.Rows.Count - 1
                dAmt += Convert.ToDouble(dtMargin(i).Amount)
            Next

            ' As in ReverseReverseRepoRecord, a zero net posts nothing. Rows of 500 and -200 post
            ' -300 to 200900 and 300 to 500000.
            If dAmt <> 0 Then
                Dim myAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                Dim DT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
                Dim DR As DsProGenBo.BoDORDAVIOManualJournalTrnRow = DT.NewBoDORDAVIOManualJournalTrnRow
                myAdapter.Connection = GetConnection()
                Dim clsAccounting As New ClassAccounting

                With DR
                    .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                    .JournalID = sJournalID
                    .GLCode = sFundPrefix & "-" & sCurCode & "000-200900"
                    .qFundCode = sFundCode
                    .qCurrencyCode = sCurCode
                    .AccDate = dtPostDate
                    .Description = sDesc
                    .Amount = CDec(dAmt) * (-1)
                    .TrialBalanceRef = v_sFacilityID
                    .UnitPricingFlag = CommonFunctionOption.No
                    .ApprovalStatus = "P"
                    .AppDtTime = "1-1-1900"
                    .AppOrRejBy = "N/A"
                    .AutoPostFlag = 0
                    .BCC = clsAccounting.MJWeKnowUDont(DR)
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End With

                DT.Rows.Add(DR)

                DR = DT.NewBoDORDAVIOManualJournalTrnRow

                With DR
                    .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                    .JournalID = sJournalID
                    .GLCode = sFundPrefix & "-" & sCurCode & "000-500000"
                    .qFundCode = sFundCode
                    .qCurrencyCode = sCurCode
                    .AccDate = dtPostDate
                    .Description = sDesc
                    .Amount = dAmt
                    .TrialBalanceRef = v_sFacilityID
                    .UnitPricingFlag = CommonFunctionOption.No
                    .ApprovalStatus = "P"
                    .AppDtTime = "1-1-1900"
                    .AppOrRejBy = "N/A"
                    .AutoPostFlag = 0
                    .BCC = clsAccounting.MJWeKnowUDont(DR)
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End With

                DT.Rows.Add(DR)

                myAdapter.Update(DT)
            End If
        End If

        ' True is returned even when the facility has no margin rows.
        Return True

    End Function

End Class
End Namespace
