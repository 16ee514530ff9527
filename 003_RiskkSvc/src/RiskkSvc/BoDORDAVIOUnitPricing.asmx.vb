' Exposes the unit pricing operations of the IUnitPricingService contract as a class with no
' fields, so each call builds its own helper objects and nothing carries over between calls.
' Calculation and workflow operations, such as processing, reopening, journals, settle date
' changes and multi-class transactions, go straight to a new ClassUnitPricing, and its ByRef
' message parameters flow back to the caller. Reads and writes of the pricing, input, limit,
' switch, journal and multi-class setup tables go through typed table adapters. Each adapter is
' pointed at RiskkCommon.GetConnection() before use and filtered by the caller's fund and date,
' and some are also filtered by the global g_CompanyID. The rebate calculator combines two queries
' with arithmetic. The multi-class and input insert methods write an audit entry before each
' insert. SQL errors in the dynamic, position and settlement updates are rewrapped as plain
' exceptions whose message starts with "Sql Error - ".
Imports System.ComponentModel
Imports System.ServiceModel
Imports ValmeLor.ClassCommonLib

Namespace RiskkSvc
''' <summary>
''' Implements IUnitPricingService with no fields, so each operation depends only on its arguments,
''' the database and globals it reads such as g_CompanyID.
''' </summary>
Public Class UnitPricingService
    Implements IUnitPricingService


    ''' <summary>
    ''' Hands the fund list and start date to a new ClassUnitPricing and returns its result
    ''' unchanged. r_sMesg and r_sErrMesg are ByRef, so whatever that call writes into them reaches
    ''' the service caller. The start date stays a String in this layer and is not parsed here.
    ''' </summary>
    Public Function ProcessUnitPricing(v_sFundList As String, v_dtStartDate As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, v_bMultiClassUP As Boolean, v_bGenNewTrn As Boolean) As Boolean Implements IUnitPricingService.ProcessUnitPricing
        Dim objUnitPricing As New ClassUnitPricing
        Return objUnitPricing.ProcessUnitPricing(v_sFundList, v_dtStartDate, r_sMesg, r_sErrMesg, v_bMultiClassUP, v_bGenNewTrn)


    End Function

    ''' <summary>
    ''' Delegates reopening to ClassUnitPricing with the same string date and fund list. Since it
    ''' returns nothing, the outcome reaches the caller only through r_sMesg or an exception.
    ''' </summary>
    Public Sub ReOpenUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundList As String, ByRef r_sMesg As String) Implements IUnitPricingService.ReOpenUnitPricing
        Dim objUnitPricing As New ClassUnitPricing
        objUnitPricing.ReOpenUnitPricing(v_dtValDate, v_sFundList, r_sMesg)
    End Sub
    ''' <summary>
    ''' Forwards the dormant-fund price figures unchanged to ClassUnitPricing. Unlike the two
    ''' methods above, the valuation date arrives here as a Date, not a String.
    ''' </summary>
    Public Function UpdDormantUnitPricing(v_dtValDate As Date, v_sFundCode As String, v_dPrice As Double, v_dNAV As Double, v_dLstPrice As Double, v_dUnitInCir As Double, v_sDistStatus As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements IUnitPricingService.UpdDormantUnitPricing
        Dim objUnitPricing As New ClassUnitPricing
        Return objUnitPricing.UpdDormantUnitPricing(v_dtValDate, v_sFundCode, v_dPrice, v_dNAV, v_dLstPrice, v_dUnitInCir, v_sDistStatus, r_sMesg, r_sErrMesg)
    End Function

    ''BoAAAUPricingTrn
    Public Function GetUnitPricingTrn() As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetUnitPricingTrn
        ' Fill receives no filter arguments, so the result holds every row the adapter's default
        ' query returns.
        Dim objTa As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        objTa.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        objTa.Fill(dt)
        Return dt
    End Function
    ''' <summary>
    ''' The adapter takes the date first and the fund second, the reverse of this method's
    ''' parameters. Swapping them here would pass a fund code where a date is expected.
    ''' </summary>
    Public Function GetUnitPricingTrnByDateByFund(v_sFundCode As String, v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetUnitPricingTrnByDateByFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        dt = ta.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        Return dt
    End Function
    ''' <summary>
    ''' Only the valuation date is passed. Which rows qualify beyond that date is decided inside the
    ''' adapter query named for the UT and close flags.
    ''' </summary>
    Public Function GetUnitPricingTrnByValDate(v_qValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetUnitPricingTrnByValDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        dt = ta.GetDataByUTFlagCloseFlagValDate(v_qValDate)
        Return dt
    End Function

    ''' <summary>
    ''' Runs the price standee report query for one date with the global company id and two fixed
    ''' literal filters, so callers cannot narrow it further from here.
    ''' </summary>
    Public Function GetUnitPricingTrnByValDateWithFund(v_dtValDate As Date) As DsProGenUp.spRptPriceStandeeDataTable Implements IUnitPricingService.GetUnitPricingTrnByValDateWithFund
        Dim ta As New DsProGenUpTableAdapters.spRptPriceStandeeTableAdapter
        Dim dt As New DsProGenUp.spRptPriceStandeeDataTable
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        dt = ta.GetData(v_dtValDate, g_CompanyID, "ALLFUNDS", "PM")
        Return dt
    End Function

    ''' <summary>
    ''' Computes today's special rebate for one fund and date in both FC and SC figures and returns
    ''' them through ByRef outputs. The fund's pricing row supplies the brought-forward rebate and
    ''' the span of days. The calculator row supplies the rate, the SC market value and the exchange
    ''' rates.
    ''' </summary>
    Public Sub GetSpecialRebateCalculator(v_sFundCode As String, v_dtValDate As Date, v_dOvrMngFeeAccrSC As Double, ByRef r_dMngFeeAccrFC As Double, ByRef r_dMngFeeAccrSC As Double, ByRef r_dTodayRebFC As Double, ByRef r_dTodayRebSC As Double, ByRef r_dCFRebFC As Double, ByRef r_dCFRebSC As Double, ByRef r_dTExRate As Double, ByRef r_dLstExRate As Double) Implements IUnitPricingService.GetSpecialRebateCalculator
        Dim dblMngFeeAccrFC As Double = 0
        Dim dblMngFeeAccrSC As Double = 0
        Dim dblTodayRebFC As Double = 0
        Dim dblTodayRebSC As Double = 0
        Dim dblCFRebFC As Double = 0
        Dim dblCFRebSC As Double = 0
        ' Every output is zeroed first, so if either query finds no row the caller receives all
        ' zeros instead of whatever its own variables held.
        r_dMngFeeAccrFC = 0
        r_dMngFeeAccrSC = 0
        r_dTodayRebFC = 0
        r_dTodayRebSC = 0
        r_dCFRebFC = 0
        r_dCFRebSC = 0
        r_dTExRate = 0
        r_dLstExRate = 0
        Dim taU As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        taU.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dtU As New DsProGenUp.BoAAAUPricingTrnDataTable
        ' Only the first row is used. It supplies the brought-forward rebate (MngRebateBF), the
        ' previous valuation date (LastValDate) and the current one (qValDate).
        dtU = taU.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        ' With no pricing row for this fund and date, the calculator query is skipped entirely and
        ' the zeroed outputs stand.
        If dtU.Rows.Count > 0 Then
            Dim ta As New DsProGenUpTableAdapters.spSpecialRebateFeeCalculatorTableAdapter
            Dim dt As New DsProGenUp.spSpecialRebateFeeCalculatorDataTable
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ' The fund's currency is looked up separately because the calculator procedure needs
            ' it alongside the company id.
            Dim sFundCurr As String = RiskkUtility.GetFundCurrency(v_sFundCode)
            ' The calculator receives both the requested date and the previous valuation date from
            ' the pricing row. Reading LastValDate through the typed row throws if that column
            ' holds DBNull.
            dt = ta.GetData(v_sFundCode, v_dtValDate, dtU(0).LastValDate, g_CompanyID, sFundCurr)
            If dt.Rows.Count > 0 Then
                Dim iDateDiff As Integer
                ' Counts whole days between the two valuation dates. For example, a previous date
                ' on a Friday and a current date on the following Monday give 3, so that gap
                ' accrues three days of rebate.
                iDateDiff = DateDiff("d", dtU(0).LastValDate, dtU(0).qValDate)
                ' The brought-forward FC rebate is taken as stored and only rounded.
                dblMngFeeAccrFC = RndMoney(CDbl(dtU(0).MngRebateBF))
                ' A nonzero override replaces the converted SC accrual. Zero means no override, so
                ' an override of exactly zero cannot be requested.
                If v_dOvrMngFeeAccrSC = 0 Then
                    ' Example: MngRebateBF of 100 at an ExRate of 4 gives an SC accrual of 400.
                    dblMngFeeAccrSC = RndMoney(dblMngFeeAccrFC * dt(0).ExRate)
                Else
                    dblMngFeeAccrSC = v_dOvrMngFeeAccrSC
                End If
                ' Daily rate on a 365-day basis, times SC market value, times days. Example: a
                ' RebateFeeRate of 0.0365, an SCMV of 100000 and 1 day give 0.0001 × 100000 × 1 =
                ' 10.
                dblTodayRebSC = RndMoney(CDbl(dt(0).RebateFeeRate / 365) * dt(0).SCMV * iDateDiff)
                ' Carried-forward SC total. Continuing the example, 400 + 10 = 410.
                dblCFRebSC = RndMoney(dblMngFeeAccrSC + dblTodayRebSC)
                ' The FC total is converted back from the SC total rather than built by adding FC
                ' parts, which ties it to the SC figure. Continuing the example, 410 / 4 = 102.5.
                dblCFRebFC = RndMoney(dblCFRebSC / dt(0).ExRate)
                ' Today's FC rebate is derived as the difference, so it absorbs the conversion.
                ' Continuing the example, 102.5 − 100 = 2.5.
                dblTodayRebFC = RndMoney(dblCFRebFC - dblMngFeeAccrFC)

                ' The outputs are assigned only after every figure is computed, so an exception in
                ' the arithmetic leaves them at zero.
                r_dMngFeeAccrFC = dblMngFeeAccrFC
                r_dMngFeeAccrSC = dblMngFeeAccrSC
                r_dTodayRebFC = dblTodayRebFC
                r_dTodayRebSC = dblTodayRebSC
                r_dCFRebFC = dblCFRebFC
                r_dCFRebSC = dblCFRebSC
                ' Both the current and last exchange rates come straight from the calculator row.
                ' Only ExRate takes part in the arithmetic above.
                r_dTExRate = dt(0).ExRate
                r_dLstExRate = dt(0).LstExRate

            End If
        End If

    End Sub
    ''' <summary>
    ''' Writes the full set of fee rates, amounts and method settings for one fund and date in a
    ''' single adapter call.
    ''' </summary>
    Public Sub UpdateUnitPricingTrnByDateByFund(UnitCreationMethod As String, BuySellDiff As Decimal, CloseFlag As String, MinFeeRate As Decimal, OtherFeeAmt As Decimal, FeeCalcMethod As String, BenchmarkIndex As String, TaxCalcMethod As String, RebateMethod As String, CustodianFeeRate As Decimal, AuditorFeeAmt As Decimal, TrusteeFeeRate As Decimal, MngFeeRate As Decimal, TaxRate As Decimal, BrokerageFeeAmt As Decimal, v_sFundCode As String, v_dtValDate As Date, v_sDistriStatus As String, v_dOthCharges1Rate As Decimal, v_dOthCharges2Rate As Decimal, v_dLicenseFeeRate As Decimal, v_dGSTFeeRate As Decimal) Implements IUnitPricingService.UpdateUnitPricingTrnByDateByFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        ' All arguments are positional and must match UpdateTrnByDateByFund exactly; a reordering
        ' writes values into the wrong columns without any error. The fund code and date sit in
        ' the middle of the list, after the fee fields and before the distribution status and the
        ' remaining rates.
        ta.UpdateTrnByDateByFund(UnitCreationMethod, BuySellDiff, CloseFlag, MinFeeRate, OtherFeeAmt, FeeCalcMethod,
                                 BenchmarkIndex, TaxCalcMethod, RebateMethod, CustodianFeeRate, AuditorFeeAmt, TrusteeFeeRate,
                                 MngFeeRate, TaxRate, BrokerageFeeAmt, v_sFundCode, v_dtValDate, v_sDistriStatus, v_dOthCharges1Rate, v_dOthCharges2Rate, v_dLicenseFeeRate, v_dGSTFeeRate)
    End Sub
    ''' <summary>
    ''' Updates one column of the pricing row for one fund and date. The column is chosen at run
    ''' time and the new value is passed as text.
    ''' </summary>
    Public Sub UpdateUnitPricingTrnByDateByFundDynamic(Column As String, Value As String, v_sFundCode As String, v_dtValDate As Date, Optional ByVal v_bDirect As Boolean = False, Optional v_sExtraCondition As String = "") Implements IUnitPricingService.UpdateUnitPricingTrnByDateByFundDynamic
        Try
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            Dim sColName As String
            ' By default, Column is translated to the stored column name through
            ' RiskkUtility.GetDesc against BoAAAUPricingField, with v_sExtraCondition passed on to
            ' that lookup.
            If Not v_bDirect Then
                sColName = RiskkUtility.GetDesc("UPricingFieldName", "BoAAAUPricingField", "UPricingColName", Column, v_sExtraCondition)
            Else
                ' With v_bDirect set, Column must already be a column name. An empty typed table
                ' is built only so its schema can be read.
                Dim dtColumns As New DsProGenUp.BoAAAUPricingTrnDataTable
                ' A name that the typed pricing table does not define is rejected before any
                ' database call, so only that table's own columns reach the dynamic update.
                If Not dtColumns.Columns.Contains(Column) Then
                    Throw New ArgumentException("Unknown unit pricing column name.", "Column")
                End If
                ' The name is read back from the schema, so the declared spelling of the column is
                ' sent instead of the caller's text.
                sColName = dtColumns.Columns(Column).ColumnName
            End If
            ' Value is passed on as a String with no conversion in this method.
            ta.pBoAAAUPricingTrnUpdateDynamic(sColName, Value, v_sFundCode, v_dtValDate)
        Catch Ex As SqlClient.SqlException
            Throw New Exception("Sql Error - " & Ex.Message)
        Catch Ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Loads investment detail for one fund, date and asset class. The adapter expects the fund
    ''' first, then the date.
    ''' </summary>
    Public Function GetUnitPricingInvDetail(v_dtValDate As Date, v_sFundCode As String, v_sAssetClass As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable Implements IUnitPricingService.GetUnitPricingInvDetail
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable
        dt = ta.GetData(v_sFundCode, v_dtValDate, v_sAssetClass)
        Return dt
    End Function
    ''' <summary>
    ''' Multi-class variant: besides fund, date and asset class, it takes the fund currency and the
    ''' multi-class fund code from the caller and adds the global company id.
    ''' </summary>
    Public Function GetUnitPricingInvDetailMC(v_dtValDate As Date, v_sFundCode As String, v_sAssetClass As String, ByVal v_sFundCurr As String, ByVal v_sMCFundCode As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable Implements IUnitPricingService.GetUnitPricingInvDetailMC
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        dt = ta.GetData(v_sFundCode, v_dtValDate, v_sAssetClass, v_sFundCurr, v_sMCFundCode, g_CompanyID)
        Return dt
    End Function
    ''' <summary>
    ''' Fills a new table with trial balance rows for the fund, date and report group, in that
    ''' argument order.
    ''' </summary>
    Public Function GetDailyTBByRptGrp2(v_sFundCode As String, v_dtValDate As Date, v_sRptGrp As String) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable Implements IUnitPricingService.GetDailyTBByRptGrp2
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable
        ta.Fill(dt, v_sFundCode, v_dtValDate, v_sRptGrp)
        Return dt
    End Function
    ''' <summary>
    ''' Cash flow detail from the daily trial balance. The fund's currency is resolved here rather
    ''' than supplied by the caller, and the company id comes from the global.
    ''' </summary>
    Public Function GetUnitPricingCFDetail(v_dtValDate As Date, v_sFundCode As String, v_sCashFlag As String, v_bLocalFlag As Boolean) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable Implements IUnitPricingService.GetUnitPricingCFDetail
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable

        Dim sFundCurr As String = RiskkUtility.GetFundCurrency(v_sFundCode)
        ta.FillByCashFlag(dt, v_dtValDate, v_sFundCode, sFundCurr, g_CompanyID, v_sCashFlag, v_bLocalFlag)
        Return dt
    End Function
    ''' <summary>
    ''' Same lookup as GetUnitPricingCFDetail, with the multi-class fund code appended as the last
    ''' filter.
    ''' </summary>
    Public Function GetUnitPricingMCCFDetail(v_dtValDate As Date, v_sFundCode As String, v_sCashFlag As String, v_bLocalFlag As Boolean, ByVal v_sMCFundCode As String) As DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable Implements IUnitPricingService.GetUnitPricingMCCFDetail
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable

        Dim sFundCurr As String = RiskkUtility.GetFundCurrency(v_sFundCode)
        ta.Fill(dt, v_dtValDate, v_sFundCode, sFundCurr, g_CompanyID, v_sCashFlag, v_bLocalFlag, v_sMCFundCode)
        Return dt
    End Function
    ''' <summary>
    ''' Unsettled position transactions for the fund and date, also filtered by company and by the
    ''' fund's looked-up currency.
    ''' </summary>
    Public Function GetUnSettleByFundCode(v_dtValDate As Date, v_sFundCode As String) As DsProGenUp.pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable Implements IUnitPricingService.GetUnSettleByFundCode
        Dim ta As New DsProGenUpTableAdapters.pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable

        Dim sFundCurr As String = RiskkUtility.GetFundCurrency(v_sFundCode)
        dt = ta.GetData(v_sFundCode, v_dtValDate, g_CompanyID, sFundCurr)
        Return dt
    End Function
    Public Function CloseUnitPricingByFund(v_sFundCode As String, v_dtValDate As String) As String Implements IUnitPricingService.CloseUnitPricingByFund
        Dim sUPMsg As String = ""
        Dim objUnitPricing As New ClassUnitPricing

        Return sUPMsg
    End Function
    ''' <summary>
    ''' The adapter takes the date before the fund, the reverse of this method's parameters.
    ''' </summary>
    Public Function GetRebateList(v_sFundCode As String, v_dtValDate As Date) As DsProGenBo.sp_GetRebateAmtListDataTable Implements IUnitPricingService.GetRebateList
        Dim ta As New DsProGenBoTableAdapters.sp_GetRebateAmtListTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.sp_GetRebateAmtListDataTable
        dt = ta.GetDataRebateList(v_dtValDate, v_sFundCode)
        Return dt
    End Function
    Public Function UPSeniorManager() As Boolean Implements IUnitPricingService.UPSeniorManager
        Dim objUnitp As New ClassUnitPricing
        Return objUnitp.UPSeniorManager
    End Function
    ''' <summary>
    ''' No fund filter is passed, so the result is limited by valuation date alone.
    ''' </summary>
    Public Function GetUnitPricingtrnByDate(v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetUnitPricingtrnByDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        ta.FillByDate(dt, v_dtValDate)
        Return dt
    End Function
    Public Function GetUnitPricingtrnByDateNFile(v_dtValDate As Date, v_sFile As String) As DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable Implements IUnitPricingService.GetUnitPricingtrnByDateNFile
        Dim ta As New DsProGenUpTableAdapters.sp_RptUPricingTrnSelectByDateTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable
        dt = ta.GetData(v_dtValDate, v_sFile)
        Return dt
    End Function
    ''' <summary>
    ''' All seven filters go straight to the procedure in this method's own order, and no company id
    ''' is added.
    ''' </summary>
    Public Function GetUnitPricingFundByDate(v_dtValDate As Date, v_sFundGroup As String, v_iFundCycle As Integer, v_sCloseFlag As String, v_iGreaterFlag As Integer, v_sForeignFlag As String, v_sUTFlag As String) As DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable Implements IUnitPricingService.GetUnitPricingFundByDate
        Dim ta As New DsProGenUpTableAdapters.pBoAAAUPricingTrnSelectFundUPListByDateTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable
        ta.Fill(dt, v_dtValDate, v_sFundGroup, v_iFundCycle, v_sCloseFlag, v_iGreaterFlag, v_sForeignFlag, v_sUTFlag)
        Return dt
    End Function
    ''' <summary>
    ''' The global company id leads the argument list.
    ''' </summary>
    Public Function GetUnitPricingTrnByCompanyByState(v_sFundCode As String, v_sClosesFlag As String, v_bByDate As Boolean, v_pDate As Date, v_iFundCycle As Integer, v_sForeignFlag As String, v_sMultiClassType As String, v_sUTFlag As String) As DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable Implements IUnitPricingService.GetUnitPricingTrnByCompanyByState
        Dim ta As New DsProGenUpTableAdapters.pBoAAAUPricingTrnSelectByCompanyByStateTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        Dim dtDate As Date?
        ' When v_bByDate is False, dtDate stays Nothing, so the date filter is sent as null and
        ' v_pDate is ignored.
        If v_bByDate Then dtDate = v_pDate
        ta.Fill(dt, g_CompanyID, v_sFundCode, v_sClosesFlag, dtDate, v_iFundCycle, v_sForeignFlag, v_sMultiClassType, v_sUTFlag)
        Return dt
    End Function
    ''' <summary>
    ''' Uses the same nullable-date handling as GetUnitPricingTrnByCompanyByState, but without the
    ''' company id. The two Short arguments carry the base fund and multi-class fund types.
    ''' </summary>
    Public Function GetMultiClassUnitPricingTrn(v_sFundCode As String, v_sClosesFlag As String, v_bByDate As Boolean, v_pDate As Date, v_iFundCycle As Integer, v_sForeignFlag As String, v_iGreaterFlag As Integer, v_iBaseFundMCType As Short, v_iMCFundMCType As Short) As DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable Implements IUnitPricingService.GetMultiClassUnitPricingTrn
        Dim ta As New DsProGenUpTableAdapters.pBoAAAUPricingTrnSelectMultiClassUPTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Dim dtDate As Date?
        If v_bByDate Then dtDate = v_pDate
        dt = ta.GetData(v_sFundCode, v_sClosesFlag, dtDate, v_iFundCycle, v_sForeignFlag, v_iGreaterFlag, v_iBaseFundMCType, v_iMCFundMCType)
        Return dt
    End Function
    ''' <summary>
    ''' r_bMultipleOpen is ByRef and set by ClassUnitPricing, so callers get both the list and the
    ''' flag from one call.
    ''' </summary>
    Public Function GetMultipleOpenStateUnitPricingList(ByRef r_bMultipleOpen As Boolean) As DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable Implements IUnitPricingService.GetMultipleOpenStateUnitPricingList
        Dim obj As New ClassUnitPricing
        Return obj.GetMultipleOpenStateUnitPricingList(r_bMultipleOpen)
    End Function
    ''' <summary>
    ''' Calls DeleteMultiOpenState with no filter, so which rows are removed is fixed entirely by
    ''' that adapter query.
    ''' </summary>
    Public Function DeleteMultipleOpenStateUnitPricing() As Boolean Implements IUnitPricingService.DeleteMultipleOpenStateUnitPricing
        Dim bCheck As Boolean


        ' Returns True once the delete completes. Any failure is rethrown, so False never reaches
        ' the caller.
        Try
            bCheck = False
            Dim taTrn As New DsProGenUpTableAdapters.pBoAAAUPricingTrnSelectOpenStateCountTableAdapter
            taTrn.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            taTrn.DeleteMultiOpenState()
            bCheck = True
        Catch Ex As Exception
            Throw
        End Try
        Return bCheck
    End Function

    ''' <summary>
    ''' Pricing mode and type are integer codes passed through to ClassUnitPricing unchanged.
    ''' </summary>
    Public Function GetUnitCreationMultipler(v_dtValDate As Date, v_sFundCode As String, v_iPricingMode As Integer, v_iPricingType As Integer) As Double Implements IUnitPricingService.GetUnitCreationMultipler
        Dim obj As New ClassUnitPricing
        Return obj.GetUnitCreationMultipler(v_dtValDate, v_sFundCode, v_iPricingMode, v_iPricingType)
    End Function

    ''' <summary>
    ''' Reads BoDORDAVIOUnitPricingTrn for one date and fund. This is a different table from the
    ''' BoAAAUPricingTrn rows most other methods here use.
    ''' </summary>
    Public Function GetPricingTrnByDateFund(v_dtValDate As Date, v_sFund As String) As DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable Implements IUnitPricingService.GetPricingTrnByDateFund
        Dim ta As New DsProGenUpTableAdapters.BoDORDAVIOUnitPricingTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable
        dt = ta.GetData(v_dtValDate, v_sFund)
        Return dt
    End Function
    ''' <summary>
    ''' Update applies each row according to its RowState: added rows are inserted, modified rows
    ''' updated, deleted rows removed and unchanged rows skipped. Unlike AddUnitPricingInput, no
    ''' audit entry is written.
    ''' </summary>
    Public Sub UpdateBoAAAUPricingInputTrn(v_DT As DsProGenUp.BoAAAUPricingInputTrnDataTable) Implements IUnitPricingService.UpdateBoAAAUPricingInputTrn
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Same RowState-driven save, applied to the limit table.
    ''' </summary>
    Public Sub UpdateBoAAAUPricingInputTrnLimit(v_DT As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable) Implements IUnitPricingService.UpdateBoAAAUPricingInputTrnLimit
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnLimitTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' No fund filter is passed, so every fund's input rows for the date come back.
    ''' </summary>
    Public Function GetUnitPricingInputTrnByDate(v_dtValDate As Date) As DsProGenUp.BoAAAUPricingInputTrnDataTable Implements IUnitPricingService.GetUnitPricingInputTrnByDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingInputTrnDataTable
        ta.FillByDate(dt, v_dtValDate)
        Return dt
    End Function
    ''' <summary>
    ''' Returns input rows that match the fund, valuation date and settle date together.
    ''' </summary>
    Public Function GetUnitPricingInputTrnByFundValNSettleDate(v_sFundCode As String, v_dtValDate As Date, v_dSettleDate As Date) As DsProGenUp.BoAAAUPricingInputTrnDataTable Implements IUnitPricingService.GetUnitPricingInputTrnByFundValNSettleDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingInputTrnDataTable
        dt = ta.GetDataByFundValNSettleDate(v_sFundCode, v_dtValDate, v_dSettleDate)
        Return dt
    End Function
    Public Function GetUnitPricingInputTrnLimitByDate(v_dtValDate As Date) As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable Implements IUnitPricingService.GetUnitPricingInputTrnLimitByDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnLimitTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        ta.FillByDate(dt, v_dtValDate)
        Return dt
    End Function
    ''' <summary>
    ''' The adapter takes the date before the fund.
    ''' </summary>
    Public Function GetUnitPricingInputTrnByFundByDate(v_dtValDate As Date, v_sFundCode As String) As DsProGenUp.BoAAAUPricingInputTrnDataTable Implements IUnitPricingService.GetUnitPricingInputTrnByFundByDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetDataByFundByDate(v_dtValDate, v_sFundCode)
    End Function
    ''' <summary>
    ''' Same date-then-fund order as the input query above, run against the limit table.
    ''' </summary>
    Public Function GetUnitPricingInputTrnLimitByFundByDate(v_dtValDate As Date, v_sFundCode As String) As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable Implements IUnitPricingService.GetUnitPricingInputTrnLimitByFundByDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnLimitTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetLimitDataByFundByDate(v_dtValDate, v_sFundCode)
    End Function
    ''' <summary>
    ''' Unlike UpdateBoAAAUPricingInputTrn, this save goes through ClassUnitPricing and returns its
    ''' String result to the caller.
    ''' </summary>
    Public Function UpdateUnitPricingInputTrn(v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnDataTable) As String Implements IUnitPricingService.UpdateUnitPricingInputTrn
        Dim obj As New ClassUnitPricing
        Return obj.UpdateUnitPricingInputTrn(v_DTUPricingInput)
    End Function
    Public Function UpdateUnitPricingInputTrnLimit(v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable) As String Implements IUnitPricingService.UpdateUnitPricingInputTrnLimit
        Dim obj As New ClassUnitPricing
        Return obj.UpdateUnitPricingInputTrnLimit(v_DTUPricingInput)
    End Function
    ''' <summary>
    ''' Delegates moving a fund's pricing from its current valuation date to a new one, and returns
    ''' ClassUnitPricing's result.
    ''' </summary>
    Public Function ChangeUnitPricingValDate(v_sFundCode As String, v_dtCurValDate As Date, v_dtNewValDate As Date) As Boolean Implements IUnitPricingService.ChangeUnitPricingValDate
        Dim obj As New ClassUnitPricing
        Return obj.ChangeUnitPricingValDate(v_sFundCode, v_dtCurValDate, v_dtNewValDate)
    End Function
    ''' <summary>
    ''' Every fee, GST and charge amount is forwarded positionally, and the journal id comes back
    ''' through r_sJournalID. The performance fee pair sits after that ByRef argument at the end, so
    ''' both signatures must keep the same order.
    ''' </summary>
    Public Function CreatePaymentJournal(v_sFundCode As String, v_dtAccDate As Date, v_dManagerFee As Double, v_dManagerRebate As Double, v_dTrusteeFee As Double, v_dTaxation As Double, v_dAuditorFee As Double, v_dCustodianFee As Double, v_dBrokerageFee As Double, v_dDistriInc As Double, v_dBankCharges As Double, v_dCDSTransfer As Double, v_dOthCharges1 As Double, v_dOthCharges2 As Double, v_dLicenseFee As Double, v_dGSTManagerFee As Double, v_dGSTTrusteeFee As Double, v_dGSTAuditorFee As Double, v_dGSTCustodianFee As Double, v_dGSTBrokerageFee As Double, v_dGSTBankCharges As Double, v_dGSTOthCharges1 As Double, v_dGSTOthCharges2 As Double, v_dGSTLicenseFee As Double, v_iUTFlag As Integer, ByRef r_sJournalID As String, v_dPeformanceFee As Double, v_dGSTPeformanceFee As Double) As Boolean Implements IUnitPricingService.CreatePaymentJournal
        Dim objUnitPricing As New ClassUnitPricing
        Return objUnitPricing.CreatePaymentJournal(v_sFundCode, v_dtAccDate, v_dManagerFee, v_dManagerRebate, v_dTrusteeFee, v_dTaxation, v_dAuditorFee, v_dCustodianFee, v_dBrokerageFee, v_dDistriInc, v_dBankCharges, v_dCDSTransfer, v_dOthCharges1, v_dOthCharges2, v_dLicenseFee, v_dGSTManagerFee, v_dGSTTrusteeFee, v_dGSTAuditorFee, v_dGSTCustodianFee, v_dGSTBrokerageFee, v_dGSTBankCharges, v_dGSTOthCharges1, v_dGSTOthCharges2, v_dGSTLicenseFee, v_iUTFlag, r_sJournalID, v_dPeformanceFee, v_dGSTPeformanceFee)
    End Function
    ''' <summary>
    ''' v_bSettled is passed through as the third filter, after the fund and settle date.
    ''' </summary>
    Public Function GetSettlementTrnByFundNDate(v_sFundCode As String, v_dtSettleDate As Date, v_bSettled As Boolean) As DsProGenUp.spChangeSettlementDateDataTable Implements IUnitPricingService.GetSettlementTrnByFundNDate
        Dim ta As New DsProGenUpTableAdapters.spChangeSettlementDateTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.spChangeSettlementDateDataTable
        dt = ta.GetDataByFundNDate(v_sFundCode, v_dtSettleDate, v_bSettled)
        Return dt
    End Function
    ''' <summary>
    ''' Sets the pay date on position transactions that match the event transaction id, and stamps
    ''' who keyed it and when.
    ''' </summary>
    Public Sub UpdatePositionTrnByPayDate(v_PayDate As Date, v_keyInBy As String, v_keyInDate As Date, v_eventTrxID As String) Implements IUnitPricingService.UpdatePositionTrnByPayDate
        Try
            Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ta.UpdatePayDateByEventTRXID(v_PayDate, v_keyInBy, v_keyInDate, v_eventTrxID)
        Catch Ex As SqlClient.SqlException
            Throw New Exception("Sql Error - " & Ex.Message)
        Catch Ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' The parameter order differs from UpdatePositionTrnByPayDate: here the key-in date comes
    ''' before the key-in user, so callers moving between the two must swap those arguments.
    ''' </summary>
    Public Sub UpdateSettlementTrnBySettleDate(v_PayDate As Date, v_keyInDate As Date, v_keyInBy As String, v_eventTrxID As String) Implements IUnitPricingService.UpdateSettlementTrnBySettleDate
        Try
            Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ' The same pay date fills both date parameters of UpdateSettleDateByEventID.
            ta.UpdateSettleDateByEventID(v_PayDate, v_PayDate, v_keyInDate, v_keyInBy, v_eventTrxID)
        Catch Ex As SqlClient.SqlException
            Throw New Exception("Sql Error - " & Ex.Message)
        Catch Ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Hands the edited table, the settled flag and the bulk settle date to ClassUnitPricing.
    ''' v_dtBulkSettleDate is passed even when v_bBulkChange is False.
    ''' </summary>
    Public Function UPChangeSettleDate(v_DT As DataTable, v_bSettled As Boolean, v_bBulkChange As Boolean, v_dtBulkSettleDate As Date) As Boolean Implements IUnitPricingService.UPChangeSettleDate
        Dim obj As New ClassUnitPricing
        Return obj.UPChangeSettleDate(v_DT, v_bSettled, v_bBulkChange, v_dtBulkSettleDate)
    End Function
    ''' <summary>
    ''' Returns price check rows for the pricing date, limited to the global company id.
    ''' </summary>
    Public Function GetUnitPriceCheckByDate(v_PricingDate As Date) As DsProGenUp.sp_UnitPriceCheckDataTable Implements IUnitPricingService.GetUnitPriceCheckByDate
        Dim ta As New DsProGenUpTableAdapters.sp_UnitPriceCheckTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.sp_UnitPriceCheckDataTable
        dt = ta.GetDataByDate(v_PricingDate, g_CompanyID)
        Return dt
    End Function
    ''' <summary>
    ''' Extension rows for one fund and date. The adapter expects the date first.
    ''' </summary>
    Public Function GetUPricingTrnExtByDateByFund(v_sFundCode As String, v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnExtDataTable Implements IUnitPricingService.GetUPricingTrnExtByDateByFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnExtTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnExtDataTable
        dt = ta.GetDataByDateNFund(v_dtValDate, v_sFundCode)
        Return dt
    End Function

    ''BoAAAUPricingMultiClassSdf
    Sub AddMultiClass(FundCode As String, BaseFundCode As String) Implements IUnitPricingService.AddMultiClass

        Dim DT As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable

        ' The existing-row check reuses GetMCSDFByMultiClassFund, so a fund that already has a
        ' setup row is left untouched and repeat calls insert nothing.
        DT = GetMCSDFByMultiClassFund(FundCode, "")

        If DT.Count = 0 Then

            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter

            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()

            ' This row exists only for the audit log. The insert below passes the values to the
            ' adapter directly instead of saving this table.
            Dim row = DT.NewBoAAAUPricingMultiClassSdfRow
            row.qFundCode = FundCode
            row.BaseFundCode = BaseFundCode
            row.KeyInDate = Date.Now
            ' ServiceSecurityContext.Current is Nothing when the call carries no security context,
            ' so this line needs an identified WCF caller.
            row.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            DT.Rows.Add(row)


            ' The audit entry is recorded before the insert runs.
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta, "", DT, Nothing)

            ' The insert reads Date.Now and the caller's name again instead of reusing the row's
            ' values.
            ta.Insert(FundCode, BaseFundCode, Date.Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        End If

    End Sub
    ''BoAAAUPricingInputTrn
    Sub AddUnitPricingInput(v_DTUPricingInput As DsProGenUp.BoAAAUPricingInputTrnDataTable) Implements IUnitPricingService.AddUnitPricingInput
        ' Each input row is copied into its own one-row table, audited and inserted separately.
        ' Nothing here wraps the loop in a transaction, so rows inserted before a failing one stay
        ' in the database, and an empty input inserts nothing.
        Dim DT As New DsProGenUp.BoAAAUPricingInputTrnDataTable
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter

        For i = 0 To v_DTUPricingInput.Rows.Count - 1 Step 1

            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ' A fresh table on each pass keeps each audit entry to the single row being inserted.
            DT = New DsProGenUp.BoAAAUPricingInputTrnDataTable
            Dim row = DT.NewBoAAAUPricingInputTrnRow
            row.qValDate = v_DTUPricingInput(i).qValDate
            row.qFundCode = v_DTUPricingInput(i).qFundCode
            row.UnitsCreated = v_DTUPricingInput(i).UnitsCreated
            row.UnitsReInvest = v_DTUPricingInput(i).UnitsReInvest
            row.UnitsRedeem = v_DTUPricingInput(i).UnitsRedeem
            row.UnitsBonus = v_DTUPricingInput(i).UnitsBonus
            row.FlagUnitBonus = v_DTUPricingInput(i).FlagUnitBonus
            row.FlagUnitOnly = v_DTUPricingInput(i).FlagUnitOnly
            row.FlagRedeemUnitOnly = v_DTUPricingInput(i).FlagRedeemUnitOnly
            row.DollarCreated = v_DTUPricingInput(i).DollarCreated
            row.DollarReinvest = v_DTUPricingInput(i).DollarReinvest
            row.DollarRedeem = v_DTUPricingInput(i).DollarRedeem
            row.DollarBonus = v_DTUPricingInput(i).DollarBonus
            row.SettleDate = v_DTUPricingInput(i).SettleDate
            row.EqualCreditAmt = v_DTUPricingInput(i).EqualCreditAmt
            row.EqualCreditUnit = v_DTUPricingInput(i).EqualCreditUnit
            row.ContRedeemAmt = v_DTUPricingInput(i).ContRedeemAmt
            row.ContRedeemUnit = v_DTUPricingInput(i).ContRedeemUnit
            ' The key-in date and user are set here regardless of what the input row carries.
            row.KeyInDate = Date.Now
            row.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            DT.Rows.Add(row)

            ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta, "", DT, Nothing)

            ' The insert repeats the copied fields positionally in the adapter's column order,
            ' ending with its own Date.Now and the caller's name.
            ta.Insert(v_DTUPricingInput(i).qValDate, v_DTUPricingInput(i).qFundCode, v_DTUPricingInput(i).UnitsCreated, v_DTUPricingInput(i).UnitsReInvest, v_DTUPricingInput(i).UnitsRedeem, v_DTUPricingInput(i).UnitsBonus, v_DTUPricingInput(i).FlagUnitBonus, v_DTUPricingInput(i).FlagUnitOnly, v_DTUPricingInput(i).FlagRedeemUnitOnly, v_DTUPricingInput(i).DollarCreated, v_DTUPricingInput(i).DollarReinvest, v_DTUPricingInput(i).DollarRedeem, v_DTUPricingInput(i).DollarBonus, v_DTUPricingInput(i).SettleDate, v_DTUPricingInput(i).EqualCreditAmt, v_DTUPricingInput(i).EqualCreditUnit, v_DTUPricingInput(i).ContRedeemAmt, v_DTUPricingInput(i).ContRedeemUnit, Date.Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Next

    End Sub
    ''' <summary>
    ''' Multi-class setup rows for a base fund. The second argument is passed through as a further
    ''' filter.
    ''' </summary>
    Function GetMCSDFByBaseFund(v_sBaseFund As String, v_sExBaseFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable Implements IUnitPricingService.GetMCSDFByBaseFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim DT As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        DT = ta.GetDataByBaseFund(v_sBaseFund, v_sExBaseFund)
        Return DT
    End Function
    ''' <summary>
    ''' Returns setup rows that match both a fund and a base fund.
    ''' </summary>
    Function GetMCSDFByFundNBaseFund(v_sFund As String, v_sBaseFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable Implements IUnitPricingService.GetMCSDFByFundNBaseFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim DT As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        DT = ta.GetDataByFundNBaseFund(v_sFund, v_sBaseFund)
        Return DT
    End Function
    ''' <summary>
    ''' AddMultiClass uses this lookup to detect an existing setup for a multi-class fund.
    ''' </summary>
    Function GetMCSDFByMultiClassFund(v_sMultiClassFund As String, v_sExMultiClassFund As String) As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable Implements IUnitPricingService.GetMCSDFByMultiClassFund
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim DT As New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        DT = ta.GetDataByMultiClassFund(v_sMultiClassFund, v_sExMultiClassFund)
        Return DT
    End Function
    ''' <summary>
    ''' RowState-driven save of edited multi-class setup rows, with no audit entry.
    ''' </summary>
    Sub UpdateMultiClassSDF(v_DT As DsProGenUp.BoAAAUPricingMultiClassSdfDataTable) Implements IUnitPricingService.UpdateMultiClassSDF
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Deletes the setup rows for the base fund. It returns True on success and rethrows any
    ''' failure, so False never reaches the caller.
    ''' </summary>
    Function DeleteMCSDFByBaseFund(v_sBaseFundCode As String) As Boolean Implements IUnitPricingService.DeleteMCSDFByBaseFund

        Dim bCheck As Boolean
        Try
            bCheck = False
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ta.DeleteByBaseFund(v_sBaseFundCode)
            bCheck = True
        Catch ex As Exception
            Throw
        End Try
        Return bCheck
    End Function
    ''' <summary>
    ''' Delete multi class sdf
    ''' </summary>
    ''' <param name="v_sMultiClassFund"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function DeleteMCSDFByMultiClassFund(v_sMultiClassFund As String) As Boolean Implements IUnitPricingService.DeleteMCSDFByMultiClassFund

        ' Same True-or-throw pattern as DeleteMCSDFByBaseFund, keyed by multi-class fund.
        Dim bCheck As Boolean

        Try
            bCheck = False
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ta.DeleteByMultiClassFund(v_sMultiClassFund)
            bCheck = True
        Catch ex As Exception
            Throw
        End Try
        Return bCheck
    End Function

    ''' <summary>
    ''' Journal setup rows for one journal group. Errors are rethrown unchanged.
    ''' </summary>
    Public Function GetUPJournalSdfByJournalGrp(v_sJournalGrp As String) As DsProGenUp.BoAAAUPricingJournalSdfDataTable Implements IUnitPricingService.GetUPJournalSdfByJournalGrp
        Dim DT As New DsProGenUp.BoAAAUPricingJournalSdfDataTable
        Try
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingJournalSdfTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            DT = ta.GetDataByJournalGrp(v_sJournalGrp)

        Catch Ex As Exception
            Throw
        End Try
        Return DT
    End Function

    ''' <summary>
    ''' Saves the journal setup table by RowState and returns True, or throws.
    ''' </summary>
    Public Function UpdateUPJournal(v_DT As DsProGenUp.BoAAAUPricingJournalSdfDataTable) As Boolean Implements IUnitPricingService.UpdateUPJournal
        Dim bCheck As Boolean
        Try
            bCheck = False
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingJournalSdfTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()

            ta.Update(v_DT)
            bCheck = True
        Catch Ex As Exception
            Throw
        End Try
        Return bCheck
    End Function
    ''' <summary>
    ''' Delegates creating the multi-class transaction and passes the unit ratio unchanged. Messages
    ''' come back through the ByRef strings.
    ''' </summary>
    Public Function CreateMCCurUPTrn(v_sFundCode As String, v_dtValDate As Date, v_sMultiClassFund As String, v_dUnitRatio As Double, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean Implements IUnitPricingService.CreateMCCurUPTrn
        Try
            Dim objUP As New ClassUnitPricing
            Return objUP.CreateMCCurUPTrn(v_sFundCode, v_dtValDate, v_sMultiClassFund, v_dUnitRatio, r_sMsg, r_sErrMesg)
        Catch Ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' The Try block only rethrows, so exceptions from ClassUnitPricing reach the caller unchanged.
    ''' </summary>
    Public Function DeleteMCCurUPTrn(v_sFundCode As String, v_dtvaldate As Date, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean Implements IUnitPricingService.DeleteMCCurUPTrn
        Try
            Dim objUP As New ClassUnitPricing
            Return objUP.DeleteMCCurUPTrn(v_sFundCode, v_dtvaldate, r_sMsg, r_sErrMesg)
        Catch Ex As Exception
            Throw
        End Try
    End Function
    Public Function GetMCCurUPTrn(v_sRefFundCode As String, v_dtValDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetMCCurUPTrn
        Try
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter

            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()

            ' The third argument is the fixed literal "%%", not a value from the caller.
            Return ta.GetDataByRefFundCodeNDate(v_sRefFundCode, v_dtValDate, "%%")

        Catch Ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Fee rates arrive as strings and are passed on as given. The adapter takes them first and the
    ''' fund and date last.
    ''' </summary>
    Public Sub UpdateFeeFormula(v_sFundCode As String, v_dtDate As Date, v_MngFeeRate As String, v_TrusteeFeeRate As String, v_CustodianFeeRate As String, v_BrokerageFeeRate As String, v_OthCharges1Rate As String, v_LicenseFeeRate As String) Implements IUnitPricingService.UpdateFeeFormula
        Try
            Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
            ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
            ta.UpdateFeeFormula(v_MngFeeRate, v_TrusteeFeeRate, v_CustodianFeeRate, v_BrokerageFeeRate, v_OthCharges1Rate, v_LicenseFeeRate, v_sFundCode, v_dtDate)
        Catch Ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reads BoAAAUPricingTrn by the same date and fund key that UpdateFeeFormula writes with.
    ''' </summary>
    Public Function GetFeeFormula(v_sFundCode As String, v_dtDate As Date) As DsProGenUp.BoAAAUPricingTrnDataTable Implements IUnitPricingService.GetFeeFormula
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.BoAAAUPricingTrnDataTable
        dt = ta.GetDataByDateByFund(v_dtDate, v_sFundCode)
        Return dt
    End Function
    ''' <summary>
    ''' The price query is keyed by fund only, with no date or company filter.
    ''' </summary>
    Public Function GetUPFundPrices(v_sFundCode As String) As DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable Implements IUnitPricingService.GetUPFundPrices
        Dim ta As New DsProGenUpTableAdapters.pBoAAAUPricingTrnGetFundPricesTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Dim dt As New DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable
        dt = ta.GetData(v_sFundCode)
        Return dt
    End Function
    ''' <summary>
    ''' Returns the pGetMultiClassFWDMstHst result for the fund and date directly.
    ''' </summary>
    Public Function GetCurHedgeFWDMstList(v_sFundCode As String, v_dtValDate As Date) As DsProGenUp.pGetMultiClassFWDMstHstDataTable Implements IUnitPricingService.GetCurHedgeFWDMstList
        Dim ta As New DsProGenUpTableAdapters.pGetMultiClassFWDMstHstTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetData(v_sFundCode, v_dtValDate)
    End Function
    Public Function GetMultiClassFundMCRSum(v_sFundCode As String, v_dtValDate As Date) As DsProGenUp.pBoAAAUPricingTrnGetMCRSumDataTable Implements IUnitPricingService.GetMultiClassFundMCRSum
        Dim ta As New DsProGenUpTableAdapters.pBoAAAUPricingTrnGetMCRSumTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetData(v_sFundCode, v_dtValDate)
    End Function
    ''' <summary>
    ''' Returns all switch transactions for a valuation date.
    ''' </summary>
    Public Function GetUPSwitchTrn(v_dtValDate As Date) As DsProGenUp.BoAAAUPricingSwitchTrnDataTable Implements IUnitPricingService.GetUPSwitchTrn
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingSwitchTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetDataByValDate(v_dtValDate)
    End Function
    ''' <summary>
    ''' Switch transactions narrowed by date, source fund, target fund and base fund together.
    ''' </summary>
    Public Function GetUPSwithcTrnByFundNDate(v_dtValDate As Date, v_sFundFrom As String, v_sFundTo As String, v_sBaseFundCode As String) As DsProGenUp.BoAAAUPricingSwitchTrnDataTable Implements IUnitPricingService.GetUPSwithcTrnByFundNDate
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingSwitchTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        Return ta.GetDataByFundNDate(v_dtValDate, v_sFundFrom, v_sFundTo, v_sBaseFundCode)
    End Function
    ''' <summary>
    ''' Saves switch rows through ClassUnitPricing and returns its String.
    ''' UpdateUnitPricingSwtichTrn below saves through the adapter directly, without that step.
    ''' </summary>
    Function UpdateUPricingSwitchTrn(v_DTUPSwitchTrn As DsProGenUp.BoAAAUPricingSwitchTrnDataTable) As String Implements IUnitPricingService.UpdateUPricingSwitchTrn
        Dim obj As New ClassUnitPricing
        Return obj.UpdateUnitPricingSwitchTrn(v_DTUPSwitchTrn)
    End Function
    ''' <summary>
    ''' Direct RowState-driven save of switch rows, with no audit entry and no result returned.
    ''' </summary>
    Sub UpdateUnitPricingSwtichTrn(v_DTUPSwitch As DsProGenUp.BoAAAUPricingSwitchTrnDataTable) Implements IUnitPricingService.UpdateUnitPricingSwtichTrn
        Dim ta As New DsProGenUpTableAdapters.BoAAAUPricingSwitchTrnTableAdapter
        ta.Connection = Global.RiskkSvc.RiskkCommon.GetConnection()
        ta.Update(v_DTUPSwitch)
    End Sub

End Class
End Namespace
