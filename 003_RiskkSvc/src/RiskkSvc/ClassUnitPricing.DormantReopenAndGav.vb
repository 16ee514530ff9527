' Keeps unit pricing records for funds outside the normal valuation run: it writes a fixed pricing
' row for a dormant fund, reopens closed pricing days, and loads asset and cash-flow totals into
' the class's shared fields. UpdDormantUnitPricing sets the shared VarFundCurrency, and GetUPGav
' passes that field to its stored procedure, so the currency must be set before GetUPGav runs.
' GetUPGav adds each procedure column to a matching VarSMC field and stores the sum in a Var field
' that other members of the class read. ReOpenUnitPricing calls RevClosingTrn and changes a day's
' close flag only if the reversal succeeds, with all its work inside one serializable transaction.
Imports System.ServiceModel
Imports ValmeLor.ClassCommonLib
Imports DevExpress.Spreadsheet

Imports RiskkSvc.dsSDFTran

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    ''' <summary>
    ''' Returns False with r_sErrMesg set when the fund is not flagged Dormant or is Inactive.
    ''' Otherwise it builds one complete pricing row from the given values and writes it as an
    ''' insert or an update, depending on whether a row already exists for that date and fund.
    ''' </summary>
    Public Function UpdDormantUnitPricing(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_dPrice As Double, ByVal v_dNAV As Double, ByVal v_dLstPrice As Double, ByVal v_dUnitInCir As Double, ByVal v_sDistStatus As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim bReturnValue As Boolean = False
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = GetConnection()
        Dim dtBoAAAUPricingTrn As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim dr As DsProGenUp.BoAAAUPricingTrnRow
        Dim dt_UPric As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim varClosed As Boolean = False
        Dim varUPMathod As Integer = 1
        Dim varUPMultiClassType As Int32 = 0

        Dim varDormant As Boolean
        Dim varInactive As Boolean
        ' Single quotes in the fund code are doubled because the code is placed inside a quoted
        ' filter string.
        varDormant = CBool(GetDesc("Value", "aaDORDAVIORptAttributeSdf", "qRptAttGrp", "FUND", " And qFundCode ='" & Replace(v_sFundCode, "'", "''") & "' and Attribute = 'Dormant'"))
        varInactive = CBool(GetDesc("Inactive", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
        varUPMultiClassType = CInt(GetDesc("UPMultiClassType", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))

        ' The two guards return before the message parameters are cleared, so the error text set
        ' here reaches the caller.
        If Not varDormant Then
            r_sErrMesg = "Unable to Perform Update, " & v_sFundCode & " is not a Dormant Fund"
            Exit Function
        End If

        If varInactive Then
            r_sErrMesg = "Fund Deactivated, Unable to Update"
            Exit Function
        End If

        ' Turns the fund's class type into a pricing method, so both UPMCT1 and UPMCT2 map to
        ' method UPMCT1. A type not listed here keeps the starting value of 1.
        Select Case varUPMultiClassType
            Case UPMultiClassType.None
                varUPMathod = UnitPricingMethodType.Normal
            Case UPMultiClassType.UPMCT1, UPMultiClassType.UPMCT2
                varUPMathod = UnitPricingMethodType.UPMCT1
            Case UPMultiClassType.UPMCT3, UPMultiClassType.UPMCT6
                varUPMathod = UnitPricingMethodType.UPMCT3
            Case UPMultiClassType.UPMCT4, UPMultiClassType.UPMCT5
                varUPMathod = UnitPricingMethodType.UPMCT4
        End Select

        dr = dtBoAAAUPricingTrn.NewBoAAAUPricingTrnRow
        Dim dt As DsProGenUp.BoAAAUPricingTrnDataTable
        ' This lookup only decides further down whether the new row is inserted or updates an
        ' existing one.
        dt = ta.GetDataByDateByFund(v_dtValDate, v_sFundCode)


        Dim ta1 As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta1.Connection = GetConnection()
        ' Stored in the shared field so that GetUPGav, and the currency column below, use this
        ' fund's currency.
        VarFundCurrency = ta1.GetFundCurrency(v_sFundCode)
        ' Messages are cleared only after both guards pass, so a successful call returns them
        ' empty.
        r_sMesg = ""
        r_sErrMesg = ""

        ' A dormant day has no trading, so every price field takes v_dPrice, GAV and NAV take
        ' v_dNAV, and units brought forward equal units now. Flows, fees and checks are zero. For
        ' example, a price of 1.25 with a NAV of 1,000,000 gives buy, sell and valuation prices of
        ' 1.25 and GAV = NAV = 1,000,000.
        dr.qValDate = v_dtValDate
        dr.qFundCode = v_sFundCode
        dr.LastValDate = v_dtValDate
        dr.Frequency = 0
        dr.BuyPrice = v_dPrice
        dr.SellPrice = v_dPrice
        dr.ValPrice = v_dPrice
        ' Only the brought-forward price takes the caller's last price, so it can differ from
        ' today's price.
        dr.ValPriceBF = v_dLstPrice
        dr.ValPriceB4Dist = v_dPrice
        dr.GrossPerfFeePrice = v_dPrice
        dr.HWM = 0
        dr.OvrHWM = 0
        dr.HWMDate = "01-JAN-1900"
        dr.OvrHWMDate = "01-JAN-3000"
        dr.SecReturn = 0
        dr.BenchReturn = 0
        dr.PriceChange = 0
        dr.PriceChangeChk = 0
        dr.CshFXNGainBF = 0
        dr.CshFXNGain = 0
        dr.TranPnL = 0
        dr.UnrealisedGains = 0
        dr.NAVBF = v_dNAV
        dr.ManJournal = 0
        dr.CheckZero = 0
        dr.FaceValueBF = 0
        dr.FaceValue = 0
        dr.FaceValueTran = 0
        dr.SecCostBF = 0
        dr.SecCost = 0
        dr.SecCostTran = 0
        dr.CheckZeroAll = 0
        dr.CheckTB = 0
        dr.CheckBS = 0
        dr.CheckBFTB = 0
        dr.CheckVal = 0
        dr.TotalUnits = v_dUnitInCir
        dr.TotalUnitsBF = v_dUnitInCir
        dr.UnitsCreated = 0
        dr.UnitsReInvest = 0
        dr.UnitsRedeem = 0
        dr.UnitsBonus = 0
        dr.DollarCreated = 0
        dr.DollarReinvest = 0
        dr.DollarRedeem = 0
        dr.DollarBonus = 0
        dr.GAV = v_dNAV
        dr.GAVx = v_dNAV
        dr.NAV = v_dNAV
        dr.NAVx = v_dNAV
        dr.NAVAdj = 0
        dr.EquityLoc = 0
        dr.EquityFXN = 0
        dr.BondLoc = 0
        dr.BondFXN = 0
        dr.Trusts = 0
        dr.Repo = 0
        dr.DevMV = 0
        dr.OthersMV = 0
        dr.Cash = 0
        dr.CashFX = 0
        dr.TradeDebtor = 0
        dr.TradeCreditor = 0
        dr.MngtDebtor = 0
        dr.MngtCreditor = 0
        dr.DivAccrual = 0
        dr.DivTaxRec = 0
        dr.OthDebtor = 0
        dr.OthCreditor = 0
        dr.ProTax = 0
        dr.ProDefTax = 0
        dr.ProDistri = 0
        dr.Others = 0
        dr.SumCF = 0
        dr.MngFeeBF = 0
        dr.MngRebateBF = 0
        dr.TrusteeFeeBF = 0
        dr.AuditorFeeBF = 0
        dr.CustodianFeeBF = 0
        dr.BrokerageFeeBF = 0
        dr.OthCharges1BF = 0
        dr.OthCharges2BF = 0
        dr.LicensesFeesBF = 0
        dr.GSTRevChargeBF = 0
        dr.PerfFeeBF = 0
        dr.MngFee = 0
        dr.MngRebate = 0
        dr.OneDayMngRebate = 0
        dr.Distribution = 0
        dr.TrusteeFee = 0
        dr.AuditorFee = 0
        dr.CustodianFee = 0
        dr.OneDayCustodianFee = 0
        dr.BrokerageFee = 0
        dr.OneDayBrokerageFee = 0
        dr.OthCharges1 = 0
        dr.OthCharges2 = 0
        dr.LicensesFees = 0
        dr.PerfFee = 0
        dr.PerfFeeC = 0
        dr.GSTRevCharge = 0
        dr.GSTMngFee = 0
        dr.GSTTrusteeFee = 0
        dr.GSTAuditorFee = 0
        dr.GSTCustodianFee = 0
        dr.GSTBrokerageFee = 0
        dr.GSTOthCharges1 = 0
        dr.GSTOthCharges2 = 0
        dr.GSTLicensesFees = 0
        dr.GSTPerfFee = 0
        dr.GSTPerfFeeC = 0
        dr.TaxAllowExp = 0
        dr.TaxGrossIncomeChrg = 0
        dr.TaxAggregrateGrossInc = 0
        dr.TaxInc = 0
        dr.TaxAllowExp = 0
        dr.TaxIncToday = 0
        dr.TaxDefToday = 0
        dr.FXDivDebtors = 0
        dr.FXDebtors = 0
        dr.FXCreditors = 0
        dr.TaxRate = 0
        dr.MngFeeRate = "0"
        dr.TrusteeFeeRate = "0"
        dr.AuditorFeeAmt = 0
        dr.CustodianFeeRate = "0"
        dr.CustodianFeeAmt = 0
        dr.BrokerageFeeRate = "0"
        dr.OthCharges1Rate = "0"
        dr.OthCharges2Rate = 0
        dr.LicenseFeeRate = "0"
        dr.GSTFeeRate = 0
        dr.PerfFeeRate = 0
        dr.HurdleRate = 0
        dr.OtherFeeAmt = 0
        dr.MinTrusteeFeeAmt = 0
        dr.BenchmarkIndex = "N/A"
        dr.BuySellDiff = 0
        dr.FeeCalcMethod = "N/A"
        dr.TaxCalcMethod = "N/A"
        dr.RebateMethod = "N/A"
        dr.UnitCreationMethod = "N/A"
        dr.PerfFeeCalcMethod = "N/A"
        dr.UnitCreationSettLag = 0
        dr.UnitCancellationSettLag = 0
        ' ReOpenUnitPricing reverses only rows flagged "T", so a row written here with "D" is
        ' reported there as already open.
        dr.CloseFlag = "D"
        dr.PubPriceRnding = 0
        dr.OvrMngFee = 0
        dr.OvrMngRebate = 0
        dr.OvrTrusteeFee = 0
        dr.OvrCustodianFee = 0
        dr.OvrTaxIncToday = 0
        dr.OvrTaxDefToday = 0
        dr.OvrDistribution = 0
        dr.OvrAuditorFee = 0
        dr.OvrOthCharges1 = 0
        dr.OvrOthCharges2 = 0
        dr.OvrLicenseFee = 0
        dr.OvrGSTRevCharge = 0
        dr.OvrBrokerageFee = 0
        dr.OvrBuyPrice = 0
        dr.OvrMCR = 0
        dr.OvrPerfFee = 0
        dr.OvrPerfFeeC = 0
        dr.GSTFlagMngFee = False
        dr.GSTFlagTrusteeFee = False
        dr.GSTFlagCustodianFee = False
        dr.GSTFlagAuditorFee = False
        dr.GSTFlagOthCharges1 = False
        dr.GSTFlagOthCharges2 = False
        dr.GSTFlagLicenseFee = False
        dr.GSTFlagBrokerageFee = False
        dr.GSTFlagPerfFee = False
        dr.GSTFlagPerfFeeC = False
        dr.DistriStatus = v_sDistStatus
        dr.Remarks = "Dormant Fund"

        dr.ExtFlag = 0      'Normal FIE

        dr.CalcFlag = True
        dr.UnitRatio = 1
        dr.qCurrencyCode = VarFundCurrency
        dr.RefFundCode = v_sFundCode
        dr.ExchgRate = 1
        dr.UPMethod = CShort(varUPMathod)
        dr.LastCalculation = G_dtSysNow()
        dr.PublishPriceRoundOption = "Nearest"
        ' callWeKnowUDont receives the row after all the fields above have been set.
        dr.BCC = callWeKnowUDont(dr)
        dr.CrCnFXGainInClass = "No"
        dr.EqualCreditAmt = 0
        dr.EqualCreditUnit = 0
        dr.ContRedeemAmt = 0
        dr.ContRedeemUnit = 0
        dr.KeyInDate = G_dtSysNow()
        ' This needs a WCF operation with a security context. Outside one, Current is Nothing and
        ' this line throws.
        dr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

        ' AcceptChanges marks the added row as unchanged, so the explicit state set below alone
        ' decides what the adapter does.
        dtBoAAAUPricingTrn.Rows.Add(dr)
        dr.AcceptChanges()

        ' With no existing row the adapter sends an insert. Otherwise SetModified makes it send an
        ' update for the same date and fund.
        If dt.Count = 0 Then
            dr.SetAdded()
        Else
            dr.SetModified()
        End If
        ta.Update(dtBoAAAUPricingTrn)

        bReturnValue = True

        Return bReturnValue
    End Function

    ''' <summary>
    ''' v_sFundList and v_dtValDate are parallel comma-separated lists, so the nth fund pairs with
    ''' the nth date and the fund list sets the count. For "F1,F2" with "D1,D2", F1 is reopened for
    ''' D1 and F2 for D2. Each result is added to r_sMesg as one line.
    ''' </summary>
    Public Sub ReOpenUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundList As String, ByRef r_sMesg As String)
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim VarCnt As Long
        Dim VarCnt2 As Long
        Dim varparam As String
        Dim varparam2 As Date
        Dim VarMesg As String = ""
        r_sMesg = ""

        ' The scope is serializable with a 50-second timeout. Complete is called only after the
        ' whole loop, so an exception in any fund discards every update made earlier in the call.
        Dim timeout As New TimeSpan(0, 0, 50)
        Dim options As New System.Transactions.TransactionOptions
        options.IsolationLevel = System.Transactions.IsolationLevel.Serializable

        options.Timeout = timeout
        Dim tsc As New System.Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, options)

        VarCnt = GetParamCnt(v_sFundList, ",")

        Using tsc

            For VarCnt2 = 1 To VarCnt

                varparam = GetParam(v_sFundList, ",", VarCnt2)
                ' ConvertStrToDate parses the date at the same position, so a shorter date list
                ' leaves later funds without a matching date.
                varparam2 = ConvertStrToDate(GetParam(v_dtValDate, ",", VarCnt2))

                dt = ta.GetDataByDateByFund(varparam2, varparam)

                If dt.Count > 0 Then
                    ' Only a closed "T" row is reversed. The flag becomes "N" only when
                    ' RevClosingTrn succeeds, and its message text is kept in front of the suffix.
                    If dt(0).CloseFlag = "T" Then
                        VarMesg = ""
                        If RevClosingTrn(varparam, varparam2, VarMesg) Then
                            dt(0).CloseFlag = "N"
                            ta.Update(dt)
                            VarMesg = VarMesg & "- Re-Opened"
                        Else
                            VarMesg = "- Unable to Re-Open, Failed to Reverse Transaction"
                        End If
                    Else
                        VarMesg = "- Already in Open Stated"
                    End If
                    ' The first entry has no leading line break. Later entries each start on a new
                    ' line, for example "F1 (date) - Re-Opened".
                    If Trim(r_sMesg) = "" Then
                        r_sMesg = varparam & " (" & varparam2 & ") " & VarMesg
                    Else
                        r_sMesg = r_sMesg & vbNewLine & varparam & " (" & varparam2 & ") " & VarMesg
                    End If
                    '****** Continue Re-Open Reference Fund *********
                    If dt(0).UPMethod = UnitPricingMethodType.UPMCT3 AndAlso dt(0).CloseFlag <> "T" Then
                        ' Reference funds are reopened only for the UPMCT3 method and only when
                        ' the main row is no longer "T", either because it was just reopened or
                        ' because it was already open. Each linked row flagged "CT" changes to
                        ' "CN".
                        Dim dtMain As DsProGenUp.BoAAAUPricingTrnDataTable
                        dtMain = ta.GetDataByRefFundCodeNDate(varparam, varparam2, "CT")
                        If dtMain.Rows.Count > 0 Then
                            For VarCnt3 As Integer = 0 To dtMain.Rows.Count - 1
                                If dtMain(VarCnt3).CloseFlag = "CT" Then
                                    VarMesg = ""
                                    dtMain(VarCnt3).CloseFlag = "CN"
                                    VarMesg = VarMesg & "- Re-Opened"
                                Else
                                    VarMesg = "- Already in Open Stated"
                                End If
                                If Trim(r_sMesg) = "" Then
                                    r_sMesg = dtMain(VarCnt3).qFundCode & " (" & varparam2 & ") " & VarMesg
                                Else
                                    r_sMesg = r_sMesg & vbNewLine & dtMain(VarCnt3).qFundCode & " (" & varparam2 & ") " & VarMesg
                                End If

                            Next

                        End If
                        ' A single adapter call saves every changed linked row. If none changed,
                        ' nothing is written.
                        ta.Update(dtMain)
                    End If


                End If
            Next

            tsc.Complete()
        End Using


    End Sub

    ''' <summary>
    ''' Fills the shared asset-class, cash-flow and GAV fields from the first row of the GAV
    ''' procedure. Each value is the column plus its matching VarSMC field, for example an EQT_MVFC
    ''' of 500 plus a VarSMCEquityLocal of 20 gives 520. Any other rows are ignored.
    ''' </summary>
    Private Sub GetUPGav(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date, ByVal v_sFundCode As String)
        Dim ta As New DsProGenUpTableAdapters.sp_BoGenerateGAVTableAdapter
        ta.Connection = GetConnection()

        Dim dt As New DsProGenUp.sp_BoGenerateGAVDataTable
        ' VarFundCurrency must already be set, as UpdDormantUnitPricing does, because it is passed
        ' in as the currency argument.
        dt = ta.GetDataAssetCFItem(v_dtValDate, v_dtLstValDate, 1, v_sFundCode, g_CompanyID, VarFundCurrency)

        If dt.Rows.Count <> 0 Then
            VarEquityLocal = CDbl(dt(0).EQT_MVFC) + VarSMCEquityLocal
            VarEquityFX = CDbl(dt(0).EQT_ForMVFC) + VarSMCEquityFX
            VarBondLocal = CDbl(dt(0).BND_MVFC) + VarSMCBondLocal
            VarBondFX = CDbl(dt(0).BND_ForMVFC) + VarSMCBondFX
            VarTrusts = CDbl(dt(0).CIS_MVFC) + VarSMCTrusts
            VarRepo = CDbl(dt(0).CSH_MVFC) + VarSMCRepo
            VarDev = CDbl(dt(0).DEV_MVFC) + VarSMCDev
            VarOthersMV = CDbl(dt(0).OTH_MVFC) + VarSMCOthersMV
            VarTotAssetClass = CDbl(dt(0).TOT_MVFC) + VarSMCTotAssetClass

            VarCFCashC = CDbl(dt(0).CF_CashC) + VarSMCCFCashC
            VarCFCashFX = CDbl(dt(0).CF_CashFX) + VarSMCCFCashFX
            VarCFTradeDebtor = CDbl(dt(0).CF_TradeDebtor) + VarSMCCFTradeDebtor
            VarCFTradeCreditor = CDbl(dt(0).CF_TradeCreditor) + VarSMCCFTradeCreditor
            VarCFMngtDebtor = CDbl(dt(0).CF_MngtDebtor) + VarSMCCFMngtDebtor
            VarCFMngtCreditor = CDbl(dt(0).CF_MngtCreditor) + VarSMCCFMngtCreditor
            VarCFDivAccrual = CDbl(dt(0).CF_DivAccrual) + VarSMCCFDivAccrual
            VarCFDivAccrualFX = CDbl(dt(0).CF_DivAccrualFX) + VarSMCCFDivAccrualFX
            VarCFDivTaxRec = CDbl(dt(0).CF_DivTaxRec) + VarSMCCFDivTaxRec
            VarCFOthDebtor = CDbl(dt(0).CF_OthDebtor) + VarSMCCFOthDebtor
            VarCFOthCreditor = CDbl(dt(0).CF_OthCreditor) + VarSMCCFOthCreditor
            VarCFProTax = CDbl(dt(0).CF_ProTax) + VarSMCCFProTax
            VarCFProDefTax = CDbl(dt(0).CF_ProDefTax) + VarSMCCFProDefTax
            VarCFProDistri = CDbl(dt(0).CF_ProDistri) + VarSMCCFProDistri
            VarCFMngFeeBF = CDbl(dt(0).CF_MngFeeBF) + VarSMCCFMngFeeBF
            VarCFMngRebateBF = CDbl(dt(0).CF_MngRebateBF) + VarSMCCFMngRebateBF
            VarCFTrusteeFeeBF = CDbl(dt(0).CF_TrusteeFeeBF) + VarSMCCFTrusteeFeeBF
            VarCFAuditorFeeBF = CDbl(dt(0).CF_AuditorFeeBF) + VarSMCCFAuditorFeeBF
            VarCFCustodianFeeBF = CDbl(dt(0).CF_CustodianFeeBF) + VarSMCCFCustodianFeeBF
            VarCFBrokerageFeeBF = CDbl(dt(0).CF_BrokerageFeeBF) + VarSMCCFBrokerageFeeBF
            VarCFOthers = CDbl(dt(0).CF_Others) + VarSMCCFOthers
            VarCFSumCF = CDbl(dt(0).CF_Total) + VarSMCCFSumCF
            VarGAV = CDbl(dt(0).UP_GAV) + VarSMCGAV

            VarCFOthCharges1BF = CDbl(dt(0).CF_OthCharges1BF) + VarSMCCFOthCharges1BF
            VarCFOthCharges2BF = CDbl(dt(0).CF_OthCharges2BF) + VarSMCCFOthCharges2BF
            VarCFLicensesFeeBF = CDbl(dt(0).CF_LicensesFeeBF) + VarSMCCFLicensesFeeBF
            VarCFGSTRevChargeBF = CDbl(dt(0).CF_GSTRevChargeBF) + VarSMCCFGSTRevChargeBF
            VarCFPerfFeeBF = CDbl(dt(0).CF_PerfFeeBF) + VarSMCCFPerfFeeBF
            ' For ExtFlag 1, GAV also includes the rounded value of the base units brought
            ' forward. For example, 1,000 units at 1.5 adds 1,500.
            If VarExtFlag = 1 Then
                VarGAV = VarGAV + RndMoney(VarBaseUnitBF * VarBaseUnitPrice)
            End If
        Else
            ' The message uses the shared VarFundCode and VarLstValDate, not the parameters, so it
            ' shows whatever those fields hold at the time.
            Throw New Exception("Unable to Retrieve Asset and Cash Flag Item - " & VarFundCode & "-" & VarLstValDate)
        End If

    End Sub

End Class
End Namespace
