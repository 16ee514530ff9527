' Two procedures are defined here. The first makes sure a counterparty and its cash-link security
' exist for a currency. The second uploads one day of cash pool fund unit movements. The upload
' runs inside one transaction scope in a fixed order. First it removes today's "US" and "UP"
' position rows for the pool fund, along with their settlement rows. Then it re-rolls the affected
' funds as of the previous business date, saves new position rows from the selected input rows,
' and auto-settles them. Last, it records the totals in the unit pricing input and the bank detail
' cash available. Each step reads what the step before it saved, so reordering them changes the
' results.
Imports System.Data
Imports System.ServiceModel
Imports System.Transactions
Imports DevExpress.Spreadsheet
Imports RiskkSvc.DsProCshFoTableAdapters
Imports RiskkSvc.DsProGenBoTableAdapters
Imports RiskkSvc.DsProGenUpTableAdapters
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

#Region "modAutoGenerateCPCodeStockCode"
    ''' <summary>
    ''' Checks four tables independently and inserts a row with fixed placeholder values into each
    ''' one where a GetDesc lookup returns "0", which the code treats as no match. Repeat calls
    ''' therefore add nothing. Four separate connections are used with no transaction, so a failure
    ''' partway leaves the earlier inserts in place.
    ''' </summary>
    Public Sub AutoGenerateCpCodeStockCode(v_sCPCode As String, v_sCurrencyCode As String)
        ' The counterparty record's external code is looked up in the mapping table, restricted to
        ' SourceType 'NomCP', using the same counterparty code.
        If RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCounterPartySdf", "qCPCode", v_sCPCode) = "0" Then
            Dim c_aaDORDAVIOCounterPartySdfAdapt As New DsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
            c_aaDORDAVIOCounterPartySdfAdapt.Connection = RiskkCommon.GetConnection

            ' CDate("1-1-3000") gives the first of January whether the culture reads day-first or
            ' month-first, so this far-future date does not depend on the server's regional
            ' settings.
            c_aaDORDAVIOCounterPartySdfAdapt.Insert(v_sCPCode, RiskkUtility.GetDesc("qExtCode", "FoPRILEDORMapStockPdf", "qLocalCode", v_sCPCode, " and SourceType='NomCP'"), 1, "N/A", 0, "N/A", "", "", "", "", "Riskk", "Riskk",
                                               "WPKL", "50050", "WLP", "XS", "NIL", "NIL", "03-1234 5678", "03-1234 5678", "N/A", 0, "N/A", "Manual",
                                               "N/A", "N/A", "N/A", "N/A", CDate("1-1-3000"), "Riskk")
        End If

        ' This second counterparty table is checked on its own, so a counterparty that exists in
        ' one table but not the other is completed here.
        If RiskkUtility.GetDesc("qCPCode", "aaCshCounterPartyPdf", "qCPCode", v_sCPCode) = "0" Then
            Dim c_aaCshCounterPartyPdfAdapt As New DsSDFCashTableAdapters.aaCshCounterPartyPdfTableAdapter
            c_aaCshCounterPartyPdfAdapt.Connection = RiskkCommon.GetConnection

            c_aaCshCounterPartyPdfAdapt.Insert(v_sCPCode, 1, v_sCPCode, "N/A", 3, "XXX", CDate("1-1-3000"), "Riskk")
        End If

        ' Builds the shared key for both security tables. For example, currency "USD" and
        ' counterparty "ABC" give "RPF*USD*ABC".
        Dim v_sCshLink As String = "RPF" & "*" & v_sCurrencyCode & "*" & v_sCPCode
        If RiskkUtility.GetDesc("qCshLink", "aaCshSecurityPdf", "qCshLink", v_sCshLink) = "0" Then
            Dim c_aaCshSecurityPdfAdapt As New DsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
            c_aaCshSecurityPdfAdapt.Connection = RiskkCommon.GetConnection
            c_aaCshSecurityPdfAdapt.Insert(v_sCshLink, v_sCPCode, "RPF", 0, 365, 0)
        End If

        ' The same link string serves as stock code, name and other identifiers, so the cash
        ' security and the security master row share one key.
        If RiskkUtility.GetDesc("qStockCode", "aaDORDAVIOSecuritySdf", "qStockCode", v_sCshLink) = "0" Then
            Dim c_aaDORDAVIOSecuritySdfAdapt As New DsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            c_aaDORDAVIOSecuritySdfAdapt.Connection = RiskkCommon.GetConnection
            ' The country ID comes from the currency record, so the currency code must already
            ' exist in aaDORDAVIOCurrencySdf.
            c_aaDORDAVIOSecuritySdfAdapt.Insert(v_sCshLink, "N/A", "N/A", v_sCshLink, "N/A", "N/A",
                                            "CSH", "CSH", v_sCshLink, v_sCshLink, "CSH", "C01",
                                            0, "N/A", 0, 0, "210", v_sCurrencyCode, RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sCurrencyCode), 0, 0, 0, 0, 0, CDate("1-1-3000"), "Riskk", False, 0, 2)
        End If

    End Sub

#End Region

#Region "modCashBO"
    ''' <summary>
    ''' Returns False without writing anything when v_DT has no rows, and True after a full upload.
    ''' v_DT must carry the columns Select, Unit, Amount, qFundCode and qCPCode. The sign of
    ''' v_totalUnit and of v_totalCashAvailable decides whether the pricing input records creation
    ''' or redemption.
    ''' </summary>
    Public Function UploadCashPoolFund(v_totalCashAvailable As Double, v_totalUnit As Double, v_poolFundCode As String, v_FundPrice As Double, v_PricingCurrency As String, v_DT As DataTable) As Boolean
        Try
            Dim g_dtBizDate As Date = RiskkUtility.GetBoBizDate(0, 0)
            ' The previous business date drives the equity roll and the bank-detail procedure. The
            ' current one stamps every new trade, settlement and pricing row.
            Dim g_dtPrevDate As Date = RiskkUtility.GetBoBizDate(0, -1)
            ' This is the number of decimal places used to round every unit figure below, for both
            ' per-row units and the total.
            Dim v_UnitSetting As Integer = RiskkUtility.GetSetting(MdlGlobalVariable.g_CompanyID, "UPUICRndDecimal")
            Dim txOptions As New TransactionOptions
            ' The scope spans many adapter updates, rolls and settlements. If 15 minutes is
            ' exceeded, the transaction is aborted.
            txOptions.Timeout = New TimeSpan(0, 15, 0)
            ' Required joins any ambient transaction. Complete is called only after every step
            ' succeeds, so an exception leaves the scope uncompleted.
            Using txScope As New TransactionScope(TransactionScopeOption.[Required], txOptions)
                If v_DT.Rows.Count > 0 Then
                    Dim c_BoDORDAVIOPosTrnTableAdapt As New BoDORDAVIOPositionTrnTableAdapter
                    Dim c_BoDORDAVIOSettlementTrnTableAdapt As New BoDORDAVIOSettlementTrnTableAdapter
                    c_BoDORDAVIOPosTrnTableAdapt.Connection = RiskkCommon.GetConnection
                    c_BoDORDAVIOSettlementTrnTableAdapt.Connection = RiskkCommon.GetConnection
                    Dim cBoDORDAVIOPosTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    ' Collects the fund code of each deleted position row. A fund with rows in
                    ' both the "US" and "UP" passes, or with several rows, appears more than once
                    ' and is rolled once per entry.
                    Dim dtPoolFundList As New DataTable
                    dtPoolFundList.Columns.Add("qFundCode")
                    Dim c_Classequity As New ClassEquity

                    ' The call passes only a transaction code and the business date, with no fund
                    ' code. It returns the day's "US" rows for every stock, and only those of
                    ' v_poolFundCode are cleared and re-rolled.
                    cBoDORDAVIOPosTrn = c_BoDORDAVIOPosTrnTableAdapt.GetDataByTrnCodeNTradeDate("US", g_dtBizDate)
                    If cBoDORDAVIOPosTrn.Rows.Count > 0 Then
                        For i = 0 To cBoDORDAVIOPosTrn.Rows.Count - 1
                            ' Settlement IDs are read before any position row is marked deleted,
                            ' because reading a column of a deleted DataRow throws. Only the first
                            ' settlement row returned for each ID is removed, and it is saved
                            ' immediately.
                            If cBoDORDAVIOPosTrn.Item(i).SettleID <> "" AndAlso cBoDORDAVIOPosTrn.Item(i).qStockCode = v_poolFundCode Then
                                Dim c_BoDORDAVIOSettlementTrnDataTable As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
                                c_BoDORDAVIOSettlementTrnDataTable = c_BoDORDAVIOSettlementTrnTableAdapt.GetDataBySettID(cBoDORDAVIOPosTrn.Item(i).SettleID)
                                If c_BoDORDAVIOSettlementTrnDataTable.Rows.Count > 0 Then c_BoDORDAVIOSettlementTrnDataTable.Item(0).Delete() : c_BoDORDAVIOSettlementTrnTableAdapt.Update(c_BoDORDAVIOSettlementTrnDataTable)
                            End If
                        Next
                        ' Delete marks each matching row as Deleted but keeps it in the table, so
                        ' enumeration is not disturbed. The adapter update then sends the deletes.
                        For Each MyDataRow As DsProGenBo.BoDORDAVIOPositionTrnRow In cBoDORDAVIOPosTrn.Where(Function(r) r.qStockCode = v_poolFundCode)
                            Dim inv As DataRow = dtPoolFundList.NewRow
                            inv.Item("qFundCode") = MyDataRow.qFundCode
                            dtPoolFundList.Rows.Add(inv)
                            MyDataRow.Delete()
                        Next
                        c_BoDORDAVIOPosTrnTableAdapt.Update(cBoDORDAVIOPosTrn)
                    End If
                    Dim c_BoDORDAVIOPosTrnDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    ' Repeats the clearing for today's "UP" rows of the pool fund, using the same
                    ' two passes and feeding the same fund list.
                    c_BoDORDAVIOPosTrnDT = c_BoDORDAVIOPosTrnTableAdapt.GetDataByTrnCodeNTradeDate("UP", g_dtBizDate)
                    If c_BoDORDAVIOPosTrnDT.Rows.Count > 0 Then
                        For i = 0 To c_BoDORDAVIOPosTrnDT.Rows.Count - 1
                            If c_BoDORDAVIOPosTrnDT.Item(i).SettleID <> "" AndAlso c_BoDORDAVIOPosTrnDT.Item(i).qStockCode = v_poolFundCode Then
                                Dim c_BoDORDAVIOSettlementTrnDataTable As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
                                c_BoDORDAVIOSettlementTrnDataTable = c_BoDORDAVIOSettlementTrnTableAdapt.GetDataBySettID(c_BoDORDAVIOPosTrnDT.Item(i).SettleID)
                                If c_BoDORDAVIOSettlementTrnDataTable.Rows.Count > 0 Then c_BoDORDAVIOSettlementTrnDataTable.Item(0).Delete() : c_BoDORDAVIOSettlementTrnTableAdapt.Update(c_BoDORDAVIOSettlementTrnDataTable)
                            End If
                        Next
                        For Each MyDataRow As DsProGenBo.BoDORDAVIOPositionTrnRow In c_BoDORDAVIOPosTrnDT.Where(Function(r) r.qStockCode = v_poolFundCode)
                            Dim inv As DataRow = dtPoolFundList.NewRow
                            inv.Item("qFundCode") = MyDataRow.qFundCode
                            dtPoolFundList.Rows.Add(inv)
                            MyDataRow.Delete()
                        Next
                        c_BoDORDAVIOPosTrnTableAdapt.Update(c_BoDORDAVIOPosTrnDT)
                    End If


                    ' Runs only after both deletion passes have been saved, so each roll from the
                    ' previous business date sees the fund without today's removed pool-fund rows.
                    If dtPoolFundList.Rows.Count > 0 Then
                        For i = 0 To dtPoolFundList.Rows.Count - 1
                            c_Classequity.RollEQT(g_dtPrevDate, dtPoolFundList.Rows(i).Item("qFundCode"), "ILCF", "", True)
                        Next
                    End If

                    ' For each selected row, the unit is rounded to v_UnitSetting places. A
                    ' positive result saves a "UP" trade, a negative one saves a "US" trade, and a
                    ' zero is skipped. For example, with 4 places, -0.00004 rounds to 0 and is
                    ' skipped, while -12.34567 becomes a "US" trade of 12.3457 units. Amount is
                    ' rounded to 2 places and made positive, then passed twice.
                    For i = 0 To v_DT.Rows.Count - 1
                        If v_DT.Rows(i).Item("Select") = True Then
                            If Math.Round(CDec(v_DT.Rows(i).Item("Unit")), v_UnitSetting) > 0 Then
                                Dim c_UTF As New ClassUTF

                                c_UTF.SaveUTFPositionTrn(0, "UP", "", v_DT.Rows(i).Item("qFundCode"), v_poolFundCode, v_DT.Rows(i).Item("qCPCode"), "N/A" _
                                                        , Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Unit")), v_UnitSetting))), v_FundPrice, 0, 0, 0, Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Amount")), 2))), Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Amount")), 2))) _
                                                        , "NO", g_dtBizDate, g_dtBizDate, g_dtBizDate, 0, 0, 0, 0, 0, 0, 0, "", 1, "")
                            ElseIf Math.Round(CDec(v_DT.Rows(i).Item("Unit")), v_UnitSetting) < 0 Then
                                Dim c_UTF As New ClassUTF

                                c_UTF.SaveUTFPositionTrn(0, "US", "", v_DT.Rows(i).Item("qFundCode"), v_poolFundCode, v_DT.Rows(i).Item("qCPCode"), "N/A" _
                                                        , Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Unit")), v_UnitSetting))), v_FundPrice, 0, 0, 0, Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Amount")), 2))), Convert.ToDouble(Math.Abs(Math.Round(CDec(v_DT.Rows(i).Item("Amount")), 2))) _
                                                        , "NO", g_dtBizDate, g_dtBizDate, g_dtBizDate, 0, 0, 0, 0, 0, 0, 0, "", 1, "")
                            End If
                        End If

                    Next
                    Dim c_CshSettlement As New ClassSettlement
                    Dim cBoDORDAVIOPosTrn11 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    ' Re-reads from the database so the rows just saved by SaveUTFPositionTrn,
                    ' with their event IDs and net proceeds, are included. Every "US" row of the
                    ' pool fund for the day is auto-settled at its own account date.
                    cBoDORDAVIOPosTrn11 = c_BoDORDAVIOPosTrnTableAdapt.GetDataByTrnCodeNTradeDate("US", g_dtBizDate)

                    If cBoDORDAVIOPosTrn11.Rows.Count > 0 Then
                        For i = 0 To cBoDORDAVIOPosTrn11.Rows.Count - 1
                            If cBoDORDAVIOPosTrn11.Item(i).qStockCode = v_poolFundCode Then c_CshSettlement.AutoSettle(cBoDORDAVIOPosTrn11.Item(i).qEventTrxID, Convert.ToDouble(cBoDORDAVIOPosTrn11.Item(i).SCNetProceed), 0, True, cBoDORDAVIOPosTrn11.Item(i).AccDate, "DDT")

                        Next

                    End If

                    Dim c_BoDORDAVIOPosTrnDT11 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    ' Does the same for the day's "UP" rows of the pool fund.
                    c_BoDORDAVIOPosTrnDT11 = c_BoDORDAVIOPosTrnTableAdapt.GetDataByTrnCodeNTradeDate("UP", g_dtBizDate)

                    If c_BoDORDAVIOPosTrnDT11.Rows.Count > 0 Then
                        For i = 0 To c_BoDORDAVIOPosTrnDT11.Rows.Count - 1
                            If c_BoDORDAVIOPosTrnDT11.Item(i).qStockCode = v_poolFundCode Then c_CshSettlement.AutoSettle(c_BoDORDAVIOPosTrnDT11.Item(i).qEventTrxID, Convert.ToDouble(c_BoDORDAVIOPosTrnDT11.Item(i).SCNetProceed), 0, True, c_BoDORDAVIOPosTrnDT11.Item(i).AccDate, "DDT")

                        Next

                    End If

                    Dim cUPricingInput As New DsProGenUp.BoAAAUPricingInputTrnDataTable
                    Dim c_BoAAAUPricingInputTrnTA As New BoAAAUPricingInputTrnTableAdapter
                    c_BoAAAUPricingInputTrnTA.Connection = RiskkCommon.GetConnection
                    ' Finds the pricing input row for this pool fund and business date. The first
                    ' row returned is updated if one exists; otherwise a new row is built.
                    cUPricingInput = c_BoAAAUPricingInputTrnTA.GetDataByFundByDate(g_dtBizDate, v_poolFundCode)
                    If cUPricingInput.Rows.Count > 0 Then
                        ' Only one side of each pair is non-zero. For example, with 4 decimals,
                        ' v_totalUnit -100.123456 gives UnitsRedeem 100.1235 and UnitsCreated 0,
                        ' and v_totalCashAvailable -5000 gives DollarRedeem 5000.
                        If v_totalUnit < 0 Then
                            cUPricingInput(0).UnitsCreated = 0
                            cUPricingInput(0).UnitsRedeem = Math.Abs(Math.Round(v_totalUnit, v_UnitSetting))
                        Else
                            cUPricingInput(0).UnitsCreated = Math.Round(v_totalUnit, v_UnitSetting)
                            cUPricingInput(0).UnitsRedeem = 0
                        End If
                        If v_totalCashAvailable < 0 Then
                            cUPricingInput(0).DollarCreated = 0
                            cUPricingInput(0).DollarRedeem = Math.Abs(CType(v_totalCashAvailable, Decimal))
                        Else
                            cUPricingInput(0).DollarCreated = CType(v_totalCashAvailable, Decimal)
                            cUPricingInput(0).DollarRedeem = 0
                        End If

                        cUPricingInput(0).KeyInDate = RiskkUtility.G_dtSysNow
                        ' Relies on the WCF call's security context. When there is none,
                        ' ServiceSecurityContext.Current is Nothing and this line throws, which
                        ' rolls back the whole upload.
                        cUPricingInput(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    Else
                        ' Only a new row gets the remaining fields filled. On an existing row, its
                        ' reinvest, bonus, flag and settle-date values are left as stored.
                        Dim c_BoAAAUPricingInputRow As DsProGenUp.BoAAAUPricingInputTrnRow = cUPricingInput.NewBoAAAUPricingInputTrnRow
                        c_BoAAAUPricingInputRow.qValDate = g_dtBizDate
                        c_BoAAAUPricingInputRow.qFundCode = v_poolFundCode
                        If v_totalUnit < 0 Then
                            c_BoAAAUPricingInputRow.UnitsCreated = 0
                            c_BoAAAUPricingInputRow.UnitsRedeem = Math.Abs(Math.Round(v_totalUnit, v_UnitSetting))
                        Else
                            c_BoAAAUPricingInputRow.UnitsCreated = Math.Round(v_totalUnit, v_UnitSetting)
                            c_BoAAAUPricingInputRow.UnitsRedeem = 0
                        End If
                        If v_totalCashAvailable < 0 Then
                            c_BoAAAUPricingInputRow.DollarCreated = 0
                            c_BoAAAUPricingInputRow.DollarRedeem = Math.Abs(CType(v_totalCashAvailable, Decimal))
                        Else
                            c_BoAAAUPricingInputRow.DollarCreated = CType(v_totalCashAvailable, Decimal)
                            c_BoAAAUPricingInputRow.DollarRedeem = 0
                        End If

                        c_BoAAAUPricingInputRow.UnitsReInvest = 0
                        c_BoAAAUPricingInputRow.UnitsBonus = 0
                        c_BoAAAUPricingInputRow.FlagUnitBonus = False
                        c_BoAAAUPricingInputRow.FlagUnitOnly = True
                        c_BoAAAUPricingInputRow.FlagRedeemUnitOnly = True
                        c_BoAAAUPricingInputRow.DollarReinvest = 0
                        c_BoAAAUPricingInputRow.DollarBonus = 0
                        ' The settle date uses the same far-future placeholder date as the setup
                        ' records above.
                        c_BoAAAUPricingInputRow.SettleDate = CDate("1-1-3000")
                        c_BoAAAUPricingInputRow.EqualCreditAmt = 0
                        c_BoAAAUPricingInputRow.EqualCreditUnit = 0
                        c_BoAAAUPricingInputRow.ContRedeemAmt = 0
                        c_BoAAAUPricingInputRow.ContRedeemUnit = 0
                        c_BoAAAUPricingInputRow.KeyInDate = RiskkUtility.G_dtSysNow
                        c_BoAAAUPricingInputRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                        cUPricingInput.Rows.Add(c_BoAAAUPricingInputRow)
                    End If

                    ' A single Update either inserts the new row or saves the modified one.
                    c_BoAAAUPricingInputTrnTA.Update(cUPricingInput)

                    'update FoCshBankDetail, Cash Available
                    Dim cFoCshBankDT As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
                    cFoCshBankDT.Connection = RiskkCommon.GetConnection
                    Dim cFoCshBankCCDT As New DsProCshFo._FoCshBankDetailDataTable
                    ' The bank detail is keyed by pool fund and pricing currency. With no row, one
                    ' is built from the procedure; otherwise the first existing row is
                    ' recalculated.
                    cFoCshBankCCDT = cFoCshBankDT.GetDataByFundCode_CurrencyCode(v_poolFundCode, v_PricingCurrency)
                    If cFoCshBankCCDT.Rows.Count = 0 Then
                        Dim c_FoCshSettlementTA As New sp_GenRCBankDetailTableAdapter
                        c_FoCshSettlementTA.Connection = RiskkCommon.GetConnection
                        Dim c_FoCshSettlementDT As New DsProCshFo.sp_GenRCBankDetailDataTable
                        ' The procedure is given both business dates and the pricing currency. Its
                        ' result rows are still filtered by fund below.
                        c_FoCshSettlementDT = c_FoCshSettlementTA.GetData(g_dtBizDate, g_dtPrevDate, v_poolFundCode, "%%", "%%", 0, v_PricingCurrency)
                        If c_FoCshSettlementDT.Rows.Count > 0 Then
                            For i = 0 To c_FoCshSettlementDT.Rows.Count - 1
                                ' Each matching result row adds one bank-detail row, with the
                                ' currency taken from that result row rather than from
                                ' v_PricingCurrency.
                                If c_FoCshSettlementDT.Item(i).qFundCode = v_poolFundCode Then
                                    Dim c_FocshDTRow As DsProCshFo._FoCshBankDetailRow = cFoCshBankCCDT.New_FoCshBankDetailRow
                                    c_FocshDTRow.qFundCode = v_poolFundCode
                                    c_FocshDTRow.qCurrencyCode = c_FoCshSettlementDT.Item(i).qCurrencyCode
                                    c_FocshDTRow.AdditionalCash = CType(v_totalCashAvailable, Decimal)
                                    c_FocshDTRow.ActualBankBalance = 0
                                    c_FocshDTRow.GLBankBalance = c_FoCshSettlementDT.Item(i).GLBankBalance
                                    c_FocshDTRow.EffectiveBankBalance = c_FoCshSettlementDT.Item(i).GLBankBalance
                                    c_FocshDTRow.Inflow = c_FoCshSettlementDT.Item(i).Inflow
                                    c_FocshDTRow.Outflow = c_FoCshSettlementDT.Item(i).Outflow
                                    ' Cash available is the GL balance plus inflow plus outflow
                                    ' plus the uploaded cash. For example, 10,000 + 2,000 + (-500)
                                    ' + 1,500 = 13,000, so outflow is added with whatever sign it
                                    ' is stored with.
                                    c_FocshDTRow.CashAvailable = CType(CType(c_FoCshSettlementDT.Item(i).GLBankBalance + c_FoCshSettlementDT.Item(i).Inflow + c_FoCshSettlementDT.Item(i).Outflow, Double) + v_totalCashAvailable, Decimal)
                                    c_FocshDTRow.CapitalInOut = 0
                                    c_FocshDTRow.PlaceFlag = c_FoCshSettlementDT.Item(i).PlaceFlag
                                    c_FocshDTRow.UploadedFlag = "F"
                                    c_FocshDTRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                                    c_FocshDTRow.KeyInDate = RiskkUtility.G_dtSysNow
                                    cFoCshBankCCDT.Rows.Add(c_FocshDTRow)
                                End If
                            Next
                        Else
                            ' When the procedure returns nothing, a single row holds only the
                            ' uploaded cash, with every balance at zero and PlaceFlag 3.
                            Dim c_FocshDTRow As DsProCshFo._FoCshBankDetailRow = cFoCshBankCCDT.New_FoCshBankDetailRow
                            c_FocshDTRow.qFundCode = v_poolFundCode
                            c_FocshDTRow.qCurrencyCode = v_PricingCurrency
                            c_FocshDTRow.AdditionalCash = CType(v_totalCashAvailable, Decimal)
                            c_FocshDTRow.ActualBankBalance = 0
                            c_FocshDTRow.GLBankBalance = 0
                            c_FocshDTRow.EffectiveBankBalance = 0
                            c_FocshDTRow.Inflow = 0
                            c_FocshDTRow.Outflow = 0
                            c_FocshDTRow.CashAvailable = CType(v_totalCashAvailable, Decimal)
                            c_FocshDTRow.CapitalInOut = 0
                            c_FocshDTRow.PlaceFlag = 3
                            c_FocshDTRow.UploadedFlag = "F"
                            c_FocshDTRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            c_FocshDTRow.KeyInDate = RiskkUtility.G_dtSysNow
                            cFoCshBankCCDT.Rows.Add(c_FocshDTRow)
                        End If
                    Else
                        ' AdditionalCash is overwritten, not accumulated, so uploading twice
                        ' leaves only the latest total.
                        cFoCshBankCCDT.Item(0).AdditionalCash = CType(v_totalCashAvailable, Decimal)
                        ' A non-zero actual bank balance takes the place of the GL balance. For
                        ' example, with actual 0, GL 8,000, capital 1,000, inflow 500, outflow
                        ' -200 and upload 700, the result is 10,000.
                        If cFoCshBankCCDT.Item(0).ActualBankBalance <> 0 Then
                            cFoCshBankCCDT.Item(0).CashAvailable = CType(cFoCshBankCCDT.Item(0).ActualBankBalance + cFoCshBankCCDT.Item(0).CapitalInOut + cFoCshBankCCDT.Item(0).Inflow + cFoCshBankCCDT.Item(0).Outflow, Double) + v_totalCashAvailable
                        Else
                            cFoCshBankCCDT.Item(0).CashAvailable = CType(cFoCshBankCCDT.Item(0).GLBankBalance + cFoCshBankCCDT.Item(0).CapitalInOut + cFoCshBankCCDT.Item(0).Inflow + cFoCshBankCCDT.Item(0).Outflow, Double) + v_totalCashAvailable
                        End If
                    End If
                    ' Saves whichever case applied: rows built from the procedure, the single
                    ' placeholder row, or the recalculated existing row.
                    cFoCshBankDT.Update(cFoCshBankCCDT)
                Else
                    Return False
                End If
                ' Reached only when v_DT had rows and every step succeeded. This is the one place
                ' the scope's work is allowed to commit.
                txScope.Complete()
            End Using
            Return True
        Catch ex As Exception
            ' Logs under the method name, then rethrows with the original stack trace, so callers
            ' still see the failure and the scope stays uncompleted.
            Global.RiskkSvc.ClassSystem.WriteExceptionLogToLocalDB(ex, "UploadCashPoolFund")
            Throw
        End Try
    End Function
#End Region

End Class
End Namespace
