' Works with fund unit pricing. It builds a checksum string from a pricing row, fills the
' management, trustee and licence fees and their GST onto a row from a stored fee routine, looks
' up the price at the last financial year or quarter boundary, and saves fund-switch records. The
' two price lookups work the same way: derive a boundary date, raise it to the end of the initial
' offer period if that is later, and read the pricing row for that date. If no row exists, they
' step back one weekday and retry once, then report the date actually queried along with the
' price. Switch saving processes all input rows inside one transaction scope and refuses any row
' whose source or target fund's pricing is closed. Several steps read class-level settings such as
' g_CompanyID, VarFundCode and VarUPPerfFeeFYByBizDate, so these must be set before the calls.
Imports ValmeLor
Imports System.Transactions
Imports RiskkSvc.DsProGenUpTableAdapters
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports WeknowUdont

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

#Region "Checksum"
    ''' <summary>
    ''' Turns one pricing row into the string returned by ClsAlgorithm.CompileBCC. Each column is
    ''' checked for null before its typed property is read. Null text columns become "NA" and null
    ''' numeric columns become 1, so a row with NAV null and a row with NAV stored as 1 give
    ''' CompileBCC identical inputs.
    ''' </summary>
    Private Function callWeKnowUDont(ByVal r_DR As DsProGenUp.BoAAAUPricingTrnRow) As String
        Dim varValDate As String
        If r_DR.IsNull("qValDate") Then
            varValDate = "NA"
        Else
            varValDate = Format(r_DR.qValDate, "yyyymmdd")
        End If

        Dim varCurCode As String
        If r_DR.IsNull("qCurrencyCode") Then
            varCurCode = "NA"
        Else
            varCurCode = r_DR.qCurrencyCode
        End If

        Dim varQFundCode As String
        If r_DR.IsNull("qFundCode") Then
            varQFundCode = "NA"
        Else
            varQFundCode = r_DR.qFundCode
        End If

        Dim varNAV As Double
        If r_DR.IsNull("NAV") Then
            varNAV = 1
        Else
            varNAV = r_DR.NAV
        End If

        Dim varTotalUnits As Decimal
        If r_DR.IsNull("TotalUnits") Then
            varTotalUnits = 1
        Else
            varTotalUnits = r_DR.TotalUnits
        End If

        Dim varBuyPrice As Double
        If r_DR.IsNull("BuyPrice") Then
            varBuyPrice = 1
        Else
            varBuyPrice = r_DR.BuyPrice
        End If

        Dim varSellPrice As Double
        If r_DR.IsNull("SellPrice") Then
            varSellPrice = 1
        Else
            varSellPrice = r_DR.SellPrice
        End If

        Dim varGAV As Double
        If r_DR.IsNull("GAV") Then
            varGAV = 1
        Else
            varGAV = r_DR.GAV
        End If

        Dim varValPrice As Double
        If r_DR.IsNull("ValPrice") Then
            varValPrice = 1
        Else
            varValPrice = r_DR.ValPrice
        End If

        Dim varUnitRatio As Double
        If r_DR.IsNull("UnitRatio") Then
            varUnitRatio = 1
        Else
            varUnitRatio = r_DR.UnitRatio
        End If

        ' The argument order is date, fund code, currency code, the seven numeric columns, then
        ' three constant 1s. Reordering or dropping any argument changes the string produced for
        ' the same row.
        Return ClsAlgorithm.CompileBCC(varValDate, varQFundCode, varCurCode, varNAV, varTotalUnits, varBuyPrice, varSellPrice, varGAV, varValPrice, varUnitRatio, 1, 1, 1)
    End Function
#End Region

    ''' <summary>
    ''' Fills the six fee columns of r_DR (management, trustee and licence fees, plus GST on each)
    ''' from the first row returned by sp_GenerateUPFee. Inputs come from the pricing row, its MCR
    ''' extension row, v_dGAVBC and v_dMCR. Results are written into r_DR itself, so the caller sees
    ''' them on the row it passed in.
    ''' </summary>
    Private Sub CalcMCFee(ByRef r_DR As DsProGenUp.BoAAAUPricingTrnRow, ByVal r_DRMCR As DsProGenUp.BoAAAUPricingTrnMCRExtRow, ByVal v_dGAVBC As Decimal, ByVal v_dLstExchgRate As Double, ByVal v_dtEndOfInitOffPeriod As Date, ByVal v_dMCR As Double)
        ' Re-reads the leap-year calculation setting on every call and stores it in the shared
        ' field, so the fee routine always receives the company's current value.
        VarSetLeapYearCalcMethod = GetSetting(g_CompanyID, "LeapYearCalcMethod")

        Dim FeeTableAdapter As New sp_GenerateUPFeeTableAdapter
        FeeTableAdapter.Connection = GetConnection()
        Dim FeeDataTable As DsProGenUp.sp_GenerateUPFeeDataTable
        FeeDataTable = New DsProGenUp.sp_GenerateUPFeeDataTable
        ' OvrMngFee, OvrTrusteeFee and CustodianFeeAmt are divided by the row's ExchgRate before
        ' sending; for example, OvrMngFee 500 with ExchgRate 4 sends 125. OvrLicenseFee is sent
        ' unchanged. The unit argument is TotalUnitsBF plus UnitsBonus, UnitsRedeem, UnitsCreated,
        ' UnitsReInvest, EqualCreditUnit and ContRedeemUnit. The cash argument is Cash plus
        ' CashFX. The literal zeros, "0" strings and False flags are fixed values from this
        ' caller.
        FeeDataTable = FeeTableAdapter.GetUPFee(r_DR.qFundCode, r_DR.qValDate, r_DR.LastValDate, v_dGAVBC, r_DRMCR.NAVBFBC, _
                                              r_DR.FeeCalcMethod, r_DR.MngFeeRate, r_DR.TrusteeFeeRate, _
                                              "0", 0, "0", 0, 0, VarSetMinTrusteeFeeAmt, _
                                              r_DR.OvrMngFee / r_DR.ExchgRate, 0, _
                                              r_DR.OvrTrusteeFee / r_DR.ExchgRate, _
                                              0, 0, 0, 0, 0, VarSetLeapYearCalcMethod, "0", 0, r_DR.LicenseFeeRate, r_DR.GSTFeeRate, 0, 0, 0, r_DR.OvrLicenseFee, 0, 0, r_DR.GSTFlagMngFee, r_DR.GSTFlagTrusteeFee, False, False, False, False, r_DR.GSTFlagLicenseFee, False, _
                                                r_DR.CustodianFeeAmt / r_DR.ExchgRate, g_CompanyID, VarCoCountryID, _
                                                r_DR.ExchgRate, r_DR.EquityFXN + r_DR.EquityLoc, _
                                                r_DR.TotalUnitsBF + r_DR.UnitsBonus + r_DR.UnitsRedeem + r_DR.UnitsCreated + r_DR.UnitsReInvest + r_DR.EqualCreditUnit + r_DR.ContRedeemUnit, r_DR.Cash + r_DR.CashFX, r_DR.Repo, v_dMCR)

        ' Fees are kept only when the routine returned a row and the valuation date is strictly
        ' after the end of the initial offer period. On or before that date, or with no result
        ' row, all six fees are set to 0 rather than left at earlier values. The And operator
        ' evaluates both sides, so the date comparison runs even when the table is empty.
        If FeeDataTable.Rows.Count <> 0 And r_DR.qValDate > v_dtEndOfInitOffPeriod Then
            r_DR.MngFee = FeeDataTable.Item(0).ManagementFee
            r_DR.TrusteeFee = FeeDataTable.Item(0).TrusteeFee
            r_DR.LicensesFees = FeeDataTable.Item(0).LicenseFee
            r_DR.GSTMngFee = FeeDataTable.Item(0).GSTMngFee
            r_DR.GSTTrusteeFee = FeeDataTable.Item(0).GSTTrusteeFee
            r_DR.GSTLicensesFees = FeeDataTable.Item(0).GSTLicensesFee
        Else
            r_DR.MngFee = 0
            r_DR.TrusteeFee = 0
            r_DR.LicensesFees = 0
            r_DR.GSTMngFee = 0
            r_DR.GSTTrusteeFee = 0
            r_DR.GSTLicensesFees = 0
        End If
    End Sub

    ''' <summary>
    ''' Finds the price at the last valuation date before the current financial year of v_sFundCode.
    ''' When v_bBaseCur is True, r_dNAVPrice receives ValPrice rounded by the publish rules;
    ''' otherwise it receives BuyPrice. r_dtFinDate receives the date finally queried, even when no
    ''' price was found.
    ''' </summary>
    Private Sub GetLstFinYrPrice(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByRef r_dNAVPrice As Decimal, ByRef r_dtFinDate As Date, Optional ByVal v_bBaseCur As Boolean = False)
        Dim varLstValDate As Date
        Dim varEndInitOffPeriod As Date
        Dim varCountryID As String
        varCountryID = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        Dim varRptAttributeValue As String
        ' The per-fund PerfFeeFYGracePeriod attribute supplies the day count used for the snap
        ' below. Single quotes in the fund code are doubled because the code is embedded in the
        ' filter text.
        varRptAttributeValue = GetDesc("Value", "aaDORDAVIORptAttributeSdf", "Attribute", "PerfFeeFYGracePeriod", " AND qFundCode = '" & Replace(v_sFundCode, "'", "''") & "' AND qRptAttGrp = 'FUND'")

        ' Decimal Nothing is 0, so a caller receives price 0 whenever no single pricing row is
        ' found. The fin date starts at a fixed default but is always overwritten at the end.
        r_dNAVPrice = Nothing
        r_dtFinDate = "01-JAN-1900"

        Dim varDivByHowMuch As Integer
        ' An empty or "0" attribute gives a grace of 0 days, which disables the snap, since an
        ' absolute day difference is never below 0. Any other text goes through CInt, so a
        ' non-numeric value throws.
        If varRptAttributeValue = "0" Or varRptAttributeValue = "" Then
            varDivByHowMuch = 0
        Else
            varDivByHowMuch = CInt(varRptAttributeValue)
        End If

        ' In business-date mode the boundary is the working day before the financial year start,
        ' using the company's country. Otherwise it is the financial year end moved back one year.
        If VarUPPerfFeeFYByBizDate = True Then
            varLstValDate = WorkDay(GetFinYearStart(v_sFundCode, v_dtValDate), -1, varCountryID)
        Else
            varLstValDate = DateAdd(DateInterval.Year, -1, GetFinYearEnd(v_sFundCode, v_dtValDate))
        End If

        'Check start date with end of init offer
        varEndInitOffPeriod = GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")

        ' GetMaxDate receives both dates as one comma-separated dd-MMM-yyyy string and returns the
        ' later one. A fund whose initial offer ended after the boundary is therefore priced from
        ' the offer end instead of an earlier date.
        varLstValDate = GetMaxDate(varLstValDate.ToString("dd-MMM-yyyy") + "," + varEndInitOffPeriod.ToString("dd-MMM-yyyy"))

        ' If the boundary lies within the grace days of the initial offer end, the offer end is
        ' used instead. Example: grace 5, boundary 31 Dec, offer end 28 Dec. The later date is 31
        ' Dec and the gap is 3 days; since 3 < 5, 28 Dec is queried.
        If Math.Abs(DateDiff(DateInterval.Day, varEndInitOffPeriod, varLstValDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) < varDivByHowMuch Then
            varLstValDate = varEndInitOffPeriod
        End If

        Dim BoAAAUPricingTrnTableAdapter As New BoAAAUPricingTrnTableAdapter
        Dim BoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        BoAAAUPricingTrnTableAdapter.Connection = GetConnection()

        BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(varLstValDate, v_sFundCode)
        ' Only an exact single match sets the price. With two or more rows, neither this block nor
        ' the retry runs, and the price stays 0.
        If BoAAAUPricingTrnDataTable.Rows.Count = 1 Then
            If v_bBaseCur = True Then
                ' Rounds ValPrice to PubPriceRnding digits according to the fund's
                ' PublishPriceRoundOption. Example with ValPrice 1.23456 and 2 digits: RoundUp
                ' gives ceiling(123.456)/100 = 1.24, while RoundDown, Truncate and Nearest give
                ' 1.23. RoundDown and Truncate differ only for negatives: -1.234 becomes -1.24 and
                ' -1.23 respectively. An unrecognised option behaves like Nearest, with halves
                ' rounded away from zero.
                Select Case BoAAAUPricingTrnDataTable.Item(0).PublishPriceRoundOption
                    Case "RoundUp"
                        r_dNAVPrice = Math.Ceiling((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case "RoundDown"
                        r_dNAVPrice = Math.Floor((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case "Nearest"
                        r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                    Case "Truncate"
                        r_dNAVPrice = Math.Truncate((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case Else
                        r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                End Select

            Else
                ' Outside base-currency mode, the stored BuyPrice is returned with no publish
                ' rounding.
                r_dNAVPrice = BoAAAUPricingTrnDataTable.Item(0).BuyPrice

            End If

        End If

        ' With no row on the boundary date, one retry is made on the preceding weekday from
        ' GetWeekDay. There is no further step back, so two missing days in a row leave the price
        ' at 0.
        If BoAAAUPricingTrnDataTable.Rows.Count = 0 Then
            varLstValDate = GetWeekDay(varLstValDate, -1)
            BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(varLstValDate, v_sFundCode)
            If BoAAAUPricingTrnDataTable.Rows.Count = 1 Then
                ' The retry row goes through the same rounding rules as the first lookup.
                If v_bBaseCur = True Then
                    Select Case BoAAAUPricingTrnDataTable.Item(0).PublishPriceRoundOption
                        Case "RoundUp"
                            r_dNAVPrice = Math.Ceiling((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case "RoundDown"
                            r_dNAVPrice = Math.Floor((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case "Nearest"
                            r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                        Case "Truncate"
                            r_dNAVPrice = Math.Truncate((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case Else
                            r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                    End Select


                Else
                    r_dNAVPrice = BoAAAUPricingTrnDataTable.Item(0).BuyPrice


                End If
            End If
        End If

        ' Reports the last date queried, which is the retry date when the first lookup found
        ' nothing. Callers can use it to see which boundary was actually priced.
        r_dtFinDate = varLstValDate

    End Sub

    ''' <summary>
    ''' Same lookup as GetLstFinYrPrice, but the boundary is the last quarter date. There is no
    ''' grace-period snap, only the raise to the initial offer end; the single-row rule, weekday
    ''' retry and rounding are unchanged.
    ''' </summary>
    Private Sub GetLstQuarterPrice(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByRef r_dNAVPrice As Decimal, ByRef r_dtFinDate As Date, Optional ByVal v_bBaseCur As Boolean = False)
        Dim varLstValDate As Date
        Dim varEndInitOffPeriod As Date
        Dim varCountryID As String
        varCountryID = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        r_dNAVPrice = Nothing
        r_dtFinDate = "01-JAN-1900"

        If VarUPPerfFeeFYByBizDate = True Then
            ' GetLstQtrDate receives 1 in business-date mode and 0 otherwise, using the same
            ' setting that chooses the financial-year boundary.
            varLstValDate = GetLstQtrDate(v_dtValDate, 1)
        Else
            varLstValDate = GetLstQtrDate(v_dtValDate, 0)
        End If

        'Check start date with end of init offer
        varEndInitOffPeriod = GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", VarFundCode, "")

        ' As with the financial year, the quarter boundary is raised to the initial offer end when
        ' that is later. The offer end is looked up by VarFundCode.
        varLstValDate = GetMaxDate(varLstValDate.ToString("dd-MMM-yyyy") + "," + varEndInitOffPeriod.ToString("dd-MMM-yyyy"))

        Dim BoAAAUPricingTrnTableAdapter As New BoAAAUPricingTrnTableAdapter
        Dim BoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        BoAAAUPricingTrnTableAdapter.Connection = GetConnection()

        BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(varLstValDate, v_sFundCode)
        ' PubPriceRnding serves both as the Math.Round digit count and as the power of ten, so
        ' every option rounds to the same decimal place.
        If BoAAAUPricingTrnDataTable.Rows.Count = 1 Then
            If v_bBaseCur = True Then
                Select Case BoAAAUPricingTrnDataTable.Item(0).PublishPriceRoundOption
                    Case "RoundUp"
                        r_dNAVPrice = Math.Ceiling((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case "RoundDown"
                        r_dNAVPrice = Math.Floor((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case "Nearest"
                        r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                    Case "Truncate"
                        r_dNAVPrice = Math.Truncate((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                    Case Else
                        r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                End Select

            Else
                r_dNAVPrice = BoAAAUPricingTrnDataTable.Item(0).BuyPrice

            End If

        End If

        ' Steps back once to the previous weekday when the quarter date has no pricing row.
        If BoAAAUPricingTrnDataTable.Rows.Count = 0 Then
            varLstValDate = GetWeekDay(varLstValDate, -1)
            BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(varLstValDate, v_sFundCode)
            If BoAAAUPricingTrnDataTable.Rows.Count = 1 Then
                If v_bBaseCur = True Then
                    Select Case BoAAAUPricingTrnDataTable.Item(0).PublishPriceRoundOption
                        Case "RoundUp"
                            r_dNAVPrice = Math.Ceiling((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case "RoundDown"
                            r_dNAVPrice = Math.Floor((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case "Nearest"
                            r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                        Case "Truncate"
                            r_dNAVPrice = Math.Truncate((BoAAAUPricingTrnDataTable.Item(0).ValPrice * Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding))) / Math.Pow(10, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding)

                        Case Else
                            r_dNAVPrice = Math.Round(BoAAAUPricingTrnDataTable.Item(0).ValPrice, BoAAAUPricingTrnDataTable.Item(0).PubPriceRnding, MidpointRounding.AwayFromZero)

                    End Select


                Else
                    r_dNAVPrice = BoAAAUPricingTrnDataTable.Item(0).BuyPrice


                End If
            End If
        End If

        ' The returned date is the one actually queried, including after a retry.
        r_dtFinDate = varLstValDate

    End Sub

    ''' <summary>
    ''' Saves each row of v_DTUPS as a switch record. It inserts when no record exists for the row's
    ''' date, FundFrom, FundTo and RefFundCode, and updates otherwise. All writes share one
    ''' TransactionScope, so a closed fund on any row throws before Complete and none of the earlier
    ''' rows' writes are committed. Returns a message containing the input row count.
    ''' </summary>
    Public Function UpdateUnitPricingSwitchTrn(ByVal v_DTUPS As DsProGenUp.BoAAAUPricingSwitchTrnDataTable) As String
        Dim varMax As Integer = 0
        Dim varLoop As Integer = 0

        ' An empty input gives -1, so the loop does not run, the empty scope completes and the
        ' message reports 0 records.
        varMax = v_DTUPS.Rows.Count - 1

        Dim varTimeSpan As New TimeSpan(0, 0, 50)

        Dim varTx As New TransactionOptions
        varTx.IsolationLevel = Transactions.IsolationLevel.Serializable

        Dim varTxScope As New TransactionScope
        Dim BoAAAUPricingSwitchTrnDataTable As New DsProGenUp.BoAAAUPricingSwitchTrnDataTable
        Dim BoAAAUPricingSwitchTrnRow As DsProGenUp.BoAAAUPricingSwitchTrnRow
        Dim BoAAAUPricingSwitchTrnTableAdapter As New BoAAAUPricingSwitchTrnTableAdapter
        BoAAAUPricingSwitchTrnTableAdapter.Connection = GetConnection()

        Dim BoAAAUPricingTrnDataTable As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim BoAAAUPricingTrnTableAdapter As New BoAAAUPricingTrnTableAdapter
        BoAAAUPricingTrnTableAdapter.Connection = GetConnection()

        ' Changes "0" to "False" in the shared setting itself, so later reads anywhere in the
        ' class see "False". Any value other than "True" selects lookup by date.
        If VarUPInputTm1CrMthdA = "0" Then
            VarUPInputTm1CrMthdA = "False"
        End If

        Using varTxScope

            For varLoop = 0 To varMax

                ' With the setting at "True", the pricing row is first sought by LastValDate. It
                ' is kept only when its UnitCreationMethod is "A"; otherwise the lookup falls back
                ' to the row valued on the input date.
                If VarUPInputTm1CrMthdA = "True" Then
                    BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByLastValDateNFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundFrom)
                    If BoAAAUPricingTrnDataTable.Rows.Count <> 0 Then
                        If BoAAAUPricingTrnDataTable.Item(0).UnitCreationMethod <> "A" Then
                            BoAAAUPricingTrnDataTable.Clear()
                            BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundFrom)
                        End If
                    End If
                Else
                    BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundFrom)
                End If

                If BoAAAUPricingTrnDataTable.Rows.Count <> 0 Then
                    ' A pricing row flagged "T" blocks input for that fund. The message shows both
                    ' the pricing row's date and the input date, because with lookup by
                    ' LastValDate they can differ.
                    If BoAAAUPricingTrnDataTable.Item(0).CloseFlag = "T" Then
                        Throw New Exception("Pricing Date " & Format(BoAAAUPricingTrnDataTable.Item(0).qValDate, "dd-MMM-yyyy") _
                                            & " ( Input Date - " & Format(v_DTUPS(varLoop).qValDate, "dd-MMM-yyyy") & " ) - " & v_DTUPS(varLoop).FundFrom & " Fund already closed, please reopen to allow input")
                    End If
                End If

                ' Repeats the same lookup and closed check for the target fund, so both sides of a
                ' switch must be open.
                If VarUPInputTm1CrMthdA = "True" Then
                    BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByLastValDateNFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundTo)
                    If BoAAAUPricingTrnDataTable.Rows.Count <> 0 Then
                        If BoAAAUPricingTrnDataTable.Item(0).UnitCreationMethod <> "A" Then
                            BoAAAUPricingTrnDataTable.Clear()
                            BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundTo)
                        End If
                    End If
                Else
                    BoAAAUPricingTrnDataTable = BoAAAUPricingTrnTableAdapter.GetDataByDateByFund(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundTo)
                End If

                If BoAAAUPricingTrnDataTable.Rows.Count <> 0 Then
                    If BoAAAUPricingTrnDataTable.Item(0).CloseFlag = "T" Then
                        Throw New Exception("Pricing Date " & Format(BoAAAUPricingTrnDataTable.Item(0).qValDate, "dd-MMM-yyyy") _
                                            & " ( Input Date - " & Format(v_DTUPS(varLoop).qValDate, "dd-MMM-yyyy") & " ) - " & v_DTUPS(varLoop).FundTo & " Fund already closed, please reopen to allow input")
                    End If
                End If

                BoAAAUPricingSwitchTrnDataTable = BoAAAUPricingSwitchTrnTableAdapter.GetDataByFundNDate(v_DTUPS(varLoop).qValDate, v_DTUPS(varLoop).FundFrom, v_DTUPS(varLoop).FundTo, v_DTUPS(varLoop).RefFundCode)


                ' A new row copies the key fields and all amounts. An existing row keeps its keys
                ' and has only the currency pair, rate, units and amounts replaced.
                If BoAAAUPricingSwitchTrnDataTable.Rows.Count = 0 Then

                    BoAAAUPricingSwitchTrnRow = BoAAAUPricingSwitchTrnDataTable.NewBoAAAUPricingSwitchTrnRow
                    BoAAAUPricingSwitchTrnRow.qValDate = v_DTUPS(varLoop).qValDate
                    BoAAAUPricingSwitchTrnRow.RefFundCode = v_DTUPS(varLoop).RefFundCode
                    BoAAAUPricingSwitchTrnRow.FundFrom = v_DTUPS(varLoop).FundFrom
                    BoAAAUPricingSwitchTrnRow.FundTo = v_DTUPS(varLoop).FundTo
                    BoAAAUPricingSwitchTrnRow.qCurrencyPair = v_DTUPS(varLoop).qCurrencyPair
                    BoAAAUPricingSwitchTrnRow.SwitchExRate = v_DTUPS(varLoop).SwitchExRate
                    BoAAAUPricingSwitchTrnRow.UnitFrom = v_DTUPS(varLoop).UnitFrom
                    BoAAAUPricingSwitchTrnRow.UnitTo = v_DTUPS(varLoop).UnitTo
                    BoAAAUPricingSwitchTrnRow.AmountFrom = v_DTUPS(varLoop).AmountFrom
                    BoAAAUPricingSwitchTrnRow.AmountTo = v_DTUPS(varLoop).AmountTo

                    ' Both paths stamp the key-in time and the caller's service identity, so an
                    ' update records the last writer. ServiceSecurityContext.Current must be
                    ' available here for the name to be read.
                    BoAAAUPricingSwitchTrnRow.KeyInDate = G_dtSysNow()
                    BoAAAUPricingSwitchTrnRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    BoAAAUPricingSwitchTrnDataTable.Rows.Add(BoAAAUPricingSwitchTrnRow)

                Else

                    BoAAAUPricingSwitchTrnRow = BoAAAUPricingSwitchTrnDataTable(0)

                    BoAAAUPricingSwitchTrnRow.qCurrencyPair = v_DTUPS(varLoop).qCurrencyPair
                    BoAAAUPricingSwitchTrnRow.SwitchExRate = v_DTUPS(varLoop).SwitchExRate
                    BoAAAUPricingSwitchTrnRow.UnitFrom = v_DTUPS(varLoop).UnitFrom
                    BoAAAUPricingSwitchTrnRow.UnitTo = v_DTUPS(varLoop).UnitTo
                    BoAAAUPricingSwitchTrnRow.AmountFrom = v_DTUPS(varLoop).AmountFrom
                    BoAAAUPricingSwitchTrnRow.AmountTo = v_DTUPS(varLoop).AmountTo

                    BoAAAUPricingSwitchTrnRow.KeyInDate = G_dtSysNow()
                    BoAAAUPricingSwitchTrnRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                End If

                ' Each row is written as it is processed; the writes stay pending in the scope
                ' until Complete.
                BoAAAUPricingSwitchTrnTableAdapter.Update(BoAAAUPricingSwitchTrnRow)

            Next

            ' Reached only when every row has passed its checks; leaving the Using block without
            ' this call rolls everything back.
            varTxScope.Complete()

            ' The count is the number of input rows, not changed rows, and inserts are not
            ' distinguished from updates.
            UpdateUnitPricingSwitchTrn = varMax + 1 & " Unit Pricing Multi Class Funds Switching Record Added/Updated"

        End Using

    End Function

End Class
End Namespace
