' Builds a currency shadow portfolio for one fund from a start date, then brings it up to date. A
' stored procedure generates the portfolio, equity transactions are rolled from the start date,
' and bond, cash, DEV, FWD and IRS revaluations run for the fund. These steps run in that order
' within one call.
Imports System.ServiceModel
Imports RiskkSvc.DsProBndBo
Imports RiskkSvc.DsProBndBoTableAdapters


Namespace RiskkSvc
Public Class ClassShadowPortfolio
    Dim SH_sErrMsg As String
    Dim SH_sSODEOD As String
    Dim SH_iBarRow As Integer

    Sub New()

    End Sub

    Public Sub CreateCurrencyShadowPortfolio(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date)

        Dim TapGenerateShadowPortfolio As New pGenerateShadowPortfolioTableAdapter
        TapGenerateShadowPortfolio.Connection = RiskkCommon.GetConnection
        Call TapGenerateShadowPortfolio.GenerateCurrencyShadowPortfolio(v_sFundCode, v_dtStartDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        ''Generate Equity Transaction
        Dim oEQT As New ClassEquity
        ' "%%" is passed unchanged as a pattern argument, and the start date goes through
        ' GetWeekDay, as do the revaluation dates below.
        Call oEQT.RollEQT(GetWeekDay(v_dtStartDate), v_sFundCode, "%%", "", True)

        Dim oBndVal As New ClassBndValuation
        Dim oEqtVal As New ClassEqtValuation
        Dim oCshVal As New ClassCshValuation
        Dim oDEVVal As New ClassDevValuation
        Dim oFWDVal As New ClassFWDValuation
        Dim oIRSVal As New ClassIRSValuation

        ' The revaluations run twice, with ii as 0 and then 1. Each pass uses ii both as the first
        ' argument and in GetBoBizDate, so each pass ends at that value's business date.
        For ii = 0 To 1

            Call oBndVal.BondRevaluation(ii, 2, GetWeekDay(v_dtStartDate), GetWeekDay(GetBoBizDate(ii)), "", v_sFundCode, "", True)
            Call oCshVal.CSHRevaluation(ii, 2, GetWeekDay(v_dtStartDate), GetWeekDay(GetBoBizDate(ii)), "", v_sFundCode, "")
            Call oDEVVal.DEVRevaluation(ii, 2, GetWeekDay(v_dtStartDate), GetWeekDay(GetBoBizDate(ii)), "", v_sFundCode, "")
            Call oFWDVal.FWDRevaluation(ii, 2, GetWeekDay(v_dtStartDate), GetWeekDay(GetBoBizDate(ii)), "", v_sFundCode, "")
            Call oIRSVal.IRSRevaluation(ii, 2, GetWeekDay(v_dtStartDate), GetWeekDay(GetBoBizDate(ii)), "", v_sFundCode, "")

        Next

    End Sub

End Class
End Namespace
