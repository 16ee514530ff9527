' Runs a multi-pool unit pricing cycle for the funds assigned to a pool ID. Pool prices are
' computed and stored first. Each fund's pricing row is then rolled forward from its previous
' valuation date, and gross value, fees, net value and unit prices are derived. Finally the
' per-pool data rows and each fund's per-pool unit holdings are rebuilt. The steps share state
' through instance fields (dates, sPoolID, iPoolNo, and the pivots DTPPricePvt and DTPRatioPvt),
' so ProcessMACPricing must set those fields before the steps that read them. Closing marks rows
' with CloseFlag "T", seeds the next working day's rows and posts capital transactions, all inside
' one TransactionScope. Pools 2 to 10 live in fixed columns, while pools 11 and up are packed into
' a pipe-delimited ExtraPool string that readers unpack into added PoolN columns.
Imports System.Data.SqlClient
Imports RiskkSvc.DsProGenAc
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassUmbrellaFund

#Region "Pricing"

    ''' <summary>
    ''' Number of pools in the active pool ID, counting CashPool as pool 1, so pool columns run
    ''' CashPool, Pool2 … Pool{iPoolNo}. ProcessMACPricing, ProcessInvPool and GetTotPoolNo set it,
    ''' and every pool loop and ExtraPool parse is bounded by it.
    ''' </summary>
    Private iPoolNo As Integer = 0
    Private dNAVBf As Double
    Private dNAV As Double
    Private dGAV As Double
    Private dMngFee As Double
    Private dTrusteeFee As Double
    Private dNewCapital As Double = 0
    Private dNewUnit As Double = 0
    Private dNavPerUnit As Double
    Private dBuyPrice As Double
    Private dSellPrice As Double
    ''' <summary>
    ''' Shared 1-based position of the next "|" in the list being consumed by ProcessMACPricing,
    ''' CloseACPricingByFund and CalcUnitHolding; 0 means no delimiter is left. GetFundUnitHolding
    ''' and GetPoolPrice declare their own local iPos instead.
    ''' </summary>
    Private iPos As Integer = 0
    Private iPosDate As Integer = 0
    Private dUnitsBF As Double
    Private dUnitsCF As Double
    Private dCapitalBF As Double
    Private dMgtFeeBF As Double
    Private dTrusteeFeeBF As Double
    Private dCapitalCF As Double
    Private dMgtFeeCF As Double
    Private dTrusteeFeeCF As Double
    Private dMgtFeeRate As Double
    Private dTrusteeFeeRate As Double
    Private dMargin As Double
    Private dCheck1 As Double
    ''' <summary>
    ''' Previous valuation date. ProcessMACPricing sets it to the prior working day before
    ''' CalcPoolPrice reads it. UpdateACUnitPricingTrn then overwrites it with each fund row's
    ''' LastValueDate.
    ''' </summary>
    Private dtLastValDate As Date
    Private suFundCode As String
    ''' <summary>
    ''' Current valuation date shared by the pricing path. GetUFundGAV and UpdateACUnitPricingTrn
    ''' compare it against a row's last date to detect a fund's first pricing day, where no
    ''' brought-forward figures exist.
    ''' </summary>
    Private dtValDate As Date
    Private iActive As Integer
    ''' <summary>
    ''' Evaluated once per instance from g_CompanyID. It only feeds FendarenUtility.WorkDay, so
    ''' every next or previous working day in this class follows the company's country calendar.
    ''' </summary>
    Private sCompanyCountry As String = FendarenUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
    Private sMesg As String
    Private sCloseFlag As String

    ''' <summary>
    ''' Entry point for a pricing run. v_suFundList is a pipe-separated list of fund codes. Per-fund
    ''' results accumulate in r_sMesg, and the return value is True whenever no exception escapes.
    ''' </summary>
    Public Function ProcessMACPricing(ByVal v_suFundList As String, ByVal v_dtValDate As Date, ByVal v_iPoolNo As Integer, ByRef r_sMesg As String, ByVal v_sPoolID As String) As Boolean
        Dim bRes As Boolean = False

        ' Each run appends a timestamped header to the caller's message, so repeated runs build
        ' one log.
        r_sMesg = r_sMesg + CStr(DateTime.Now) + ":" + vbCrLf

        ' Adds a closing delimiter so the last code is found by the loop, e.g. "F1|F2" becomes
        ' "F1|F2|'". The loop takes F1, then F2, and stops when the remainder "'" holds no pipe.
        v_suFundList = v_suFundList + "|'"
        iPos = InStr(Trim(v_suFundList), "|")

        dtValDate = v_dtValDate
        ' Prior working day in the company's country. It is stored before CalcPoolPrice so prices
        ' span from that day to the valuation date.
        dtLastValDate = FendarenUtility.WorkDay(v_dtValDate, -1, sCompanyCountry)
        ' The pool-level routines below read dtPValDate, sPoolID and iPoolNo rather than
        ' parameters, so these assignments must come before any of those calls.
        dtPValDate = v_dtValDate
        sPoolID = v_sPoolID
        iPoolNo = v_iPoolNo

        ' Computes and stores this date's pool prices. Fund pricing and unit holdings read these
        ' prices afterwards, so this call has to run first.
        CalcPoolPrice()
        ' Reloads the stored price row, with pools 11 and up unpacked, into the shared pivot that
        ' CalcUnitHolding divides by.
        DTPPricePvt = GetPoolPrice(dtPValDate, sPoolID)

        While iPos > 0
            sMesg = ""
            ' Head of the list up to the first pipe is the next fund code. The following line
            ' drops that code and its pipe from the list.
            suFundCode = Left(v_suFundList, iPos - 1)
            v_suFundList = Right(Trim(v_suFundList), Len(v_suFundList) - (iPos))
            ' Loads margin and fee rates into shared fields. A fund with no setup row gets all
            ' three as 0, so it is priced with no fees and no spread.
            GetFeeRate(suFundCode)

            ' sMesg is reset every pass, so r_sMesg gets exactly one status line per fund code.
            UpdateACUnitPricingTrn(suFundCode, dtValDate, dMgtFeeRate, dTrusteeFeeRate, dMargin, sMesg)
            iPos = InStr(Trim(v_suFundList), "|")
            r_sMesg = r_sMesg + sMesg + vbCrLf
        End While

        ' Runs only after every fund row is recomputed. It rebuilds the pool detail rows for the
        ' date and refreshes DTPRatioPvt, which CalcUnitHolding needs.
        CalcInvPoolDetails()
        ' Splits each fund's gross value across pools by strategy and ratio, using the prices from
        ' the start of the run and the ratios just rebuilt.
        CalcUnitHolding()

        bRes = True

        Return bRes
    End Function

    ''' <summary>
    ''' Builds a detached row with neutral defaults: zero amounts, open flag "N", four decimal
    ''' places for published prices and placeholder audit values. The caller fills the keys and adds
    ''' the row to the table.
    ''' </summary>
    Private Function InitACUnitPricingTrn(ByVal V_DTACTrn As BoAAAACUnitPricingTrnDataTable) As BoAAAACUnitPricingTrnRow
        Dim DR As BoAAAACUnitPricingTrnRow = V_DTACTrn.NewBoAAAACUnitPricingTrnRow
        DR.ValueDate = g_dtDefaultDate
        DR.LastValueDate = g_dtDefaultDate
        DR.uFundCode = ""
        DR.LastNAV = 0
        DR.GAV = 0
        DR.NAV = 0
        DR.MgtFee = 0
        DR.TrusteeFee = 0
        DR.NewCapital = 0
        DR.NewUnits = 0
        DR.NAVPerUnit = 0
        DR.BuyPrice = 0
        DR.SellPrice = 0
        DR.UnitsBF = 0
        DR.UnitsCF = 0
        DR.CapitalBF = 0
        DR.MgtFeeBF = 0
        DR.TrusteeFeeBF = 0
        DR.CapitalCF = 0
        DR.MgtFeeCF = 0
        DR.TrusteeFeeCF = 0
        DR.MgtFeeRate = 0
        DR.TrusteeFeeRate = 0
        DR.Margin = 0
        DR.Check1 = 0
        DR.CloseFlag = "N"
        ' Number of decimal places used later when rounding NAVPerUnit and SellPrice. New rows
        ' start at 4, and carried-forward rows copy the previous row's value.
        DR.PubPriceRnding = 4
        DR.KeyInBy = "N/A"
        DR.KeyInDate = g_dtDefaultDate
        Return DR
    End Function

    ''' <summary>
    ''' Ensures a pricing row exists for fund and v_dtValDate, seeded from the v_dtLastValDate row.
    ''' With no previous row, a first-day row is created whose LastValueDate equals its ValueDate.
    ''' If the target row exists it is refreshed, or an exception is thrown when it is closed.
    ''' Otherwise a new row carries the previous closing figures forward.
    ''' </summary>
    Private Sub CreateACUnitPricingTrn(ByVal v_sFundCode As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date, ByVal v_dMgtFeeRate As Double, ByVal v_dTrusteeFeeRate As Double, ByVal v_dMargin As Double)
        Dim DTACTrn As New BoAAAACUnitPricingTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        TA.Connection = GetConnection()
        Dim DR As BoAAAACUnitPricingTrnRow = DTACTrn.NewBoAAAACUnitPricingTrnRow
        Dim DTLastBal As New BoAAAACUnitPricingTrnDataTable
        DTLastBal = GetTrnData(v_sFundCode, v_dtLastValDate)

        DTACTrn = GetTrnData(v_sFundCode, v_dtValDate)
        If DTLastBal.Rows.Count = 0 Then
            ' First-day row. LastValueDate is set equal to ValueDate, and UpdateACUnitPricingTrn
            ' later reads that equality as "no brought-forward balances".
            DR = InitACUnitPricingTrn(DTACTrn)
            DR.uFundCode = v_sFundCode
            DR.ValueDate = v_dtValDate
            DR.LastValueDate = v_dtValDate
            ' Audit user comes from the current WCF security context, so this path only works
            ' inside a service call that carries an identity.
            DR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            DR.KeyInDate = DateTime.Now
            DTACTrn.Rows.Add(DR)
        Else
            If DTACTrn.Rows.Count > 0 Then
                With DTACTrn(0)
                    ' A closed target row ("T") aborts the whole operation rather than being
                    ' silently refreshed.
                    If .CloseFlag = "T" Then Throw New Exception("uFund already closed!")
                    ' Brought-forward fields take the previous row's closing values: its NAV and
                    ' its UnitsCF, CapitalCF and fee CF totals.
                    .LastNAV = DTLastBal(0).NAV
                    .UnitsBF = DTLastBal(0).UnitsCF
                    .CapitalBF = DTLastBal(0).CapitalCF
                    .MgtFeeBF = DTLastBal(0).MgtFeeCF
                    .TrusteeFeeBF = DTLastBal(0).TrusteeFeeCF
                    .MgtFeeRate = v_dMgtFeeRate
                    .TrusteeFeeRate = v_dTrusteeFeeRate
                    .PubPriceRnding = DTLastBal(0).PubPriceRnding
                    .Margin = v_dMargin
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .KeyInDate = DateTime.Now()
                    ' Re-opens the row so the next pricing run recomputes it.
                    .CloseFlag = "N"
                End With
            Else
                DR = InitACUnitPricingTrn(DTACTrn)
                With DR
                    .uFundCode = v_sFundCode
                    .ValueDate = v_dtValDate
                    .LastValueDate = DTLastBal(0).ValueDate
                    .LastNAV = DTLastBal(0).NAV
                    .UnitsBF = DTLastBal(0).UnitsCF
                    .CapitalBF = DTLastBal(0).CapitalCF
                    .MgtFeeBF = DTLastBal(0).MgtFeeCF
                    .TrusteeFeeBF = DTLastBal(0).TrusteeFeeCF
                    .MgtFeeRate = v_dMgtFeeRate
                    .TrusteeFeeRate = v_dTrusteeFeeRate
                    .PubPriceRnding = DTLastBal(0).PubPriceRnding
                    .Margin = v_dMargin
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .KeyInDate = DateTime.Now()
                End With
                DTACTrn.Rows.Add(DR)
            End If
        End If
        ' A single adapter Update writes either the inserted row or the modified existing row.
        TA.Update(DTACTrn)
    End Sub

    ''' <summary>
    ''' Loads pricing rows for one fund and date. It passes "%%" as the third filter, as the class
    ''' does wherever a lookup should match any value.
    ''' </summary>
    Private Function GetTrnData(ByVal v_sFundCode As String, ByVal v_dtDate As Date) As BoAAAACUnitPricingTrnDataTable
        Dim DTTrn As New BoAAAACUnitPricingTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        TA.Connection = GetConnection()
        DTTrn = TA.GetDataByDate(v_dtDate, v_sFundCode, "%%")
        Return DTTrn

    End Function

    ''' <summary>
    ''' Recomputes one fund's pricing row for the date. Only open rows are touched, and the outcome
    ''' is written to r_sMesg instead of being thrown.
    ''' </summary>
    Private Sub UpdateACUnitPricingTrn(ByVal v_suFundCode As String, ByVal v_dtValDate As Date, ByVal v_dMgtFeeRate As Double, ByVal v_dTrusteeFeeRate As Double, ByVal v_dMargin As Double, ByRef r_sMesg As String)
        Dim DTTrn As New BoAAAACUnitPricingTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        TA.Connection = GetConnection()
        Dim DTLastBal As New BoAAAACUnitPricingTrnDataTable
        Dim dDayDiff As Long
        DTTrn = GetTrnData(v_suFundCode, v_dtValDate)

        If DTTrn.Rows.Count > 0 Then
            If DTTrn(0).CloseFlag = "N" Then
                ' Takes the last date from the row itself, so the fee period is whatever gap the
                ' row was created with. This assignment also overwrites the shared dtLastValDate
                ' field.
                dtLastValDate = DTTrn(0).LastValueDate
                ' Market-derived gross value for the period. It is 0 on a first day, when
                ' dtValDate equals the last date.
                dGAV = GetUFundGAV(v_suFundCode, v_dtValDate, dtLastValDate)
                ' For a first-day row the last date equals the value date, so this reloads the
                ' same row and row 0 still exists.
                DTLastBal = GetTrnData(v_suFundCode, dtLastValDate)
                ' Days between valuations drive fee accrual, e.g. Friday to Monday gives 3. On a
                ' first day it is 0, so both fees become 0.
                dDayDiff = (DateDiff(DateInterval.Day, dtLastValDate, v_dtValDate))

                With DTTrn(0)
                    .ValueDate = v_dtValDate
                    .LastValueDate = DTLastBal(0).ValueDate
                    ' First-day rows start with zero brought-forward balances. Other rows take the
                    ' previous row's closing figures.
                    If dtValDate = dtLastValDate Then
                        .LastNAV = 0
                        .UnitsBF = 0
                        .CapitalBF = 0
                        .MgtFeeBF = 0
                        .TrusteeFeeBF = 0
                        .MgtFeeRate = v_dMgtFeeRate
                        .TrusteeFeeRate = v_dTrusteeFeeRate
                        .Margin = v_dMargin
                    Else
                        .LastNAV = DTLastBal(0).NAV
                        .UnitsBF = DTLastBal(0).UnitsCF
                        .CapitalBF = DTLastBal(0).CapitalCF
                        .MgtFeeBF = DTLastBal(0).MgtFeeCF
                        .TrusteeFeeBF = DTLastBal(0).TrusteeFeeCF
                        .MgtFeeRate = v_dMgtFeeRate
                        .TrusteeFeeRate = v_dTrusteeFeeRate
                        .Margin = v_dMargin
                    End If
                    ' Gross value is the market value plus capital injected for the date, e.g.
                    ' 999,000 + 1,000 = 1,000,000.00.
                    .GAV = Math.Round(dGAV + CDbl(.NewCapital), 2, MidpointRounding.AwayFromZero) '2 decimal places nearest
                    ' Fee accrues on gross value per day on a 365-day year. Example: 1,000,000 ×
                    ' 0.015 × 3/365 = 123.287…, which rounds to 123.29.
                    .MgtFee = Math.Round(CDbl(.GAV) * v_dMgtFeeRate * (dDayDiff / 365), 2, MidpointRounding.AwayFromZero) '2 decimal places nearest, 365 days /365
                    ' Same accrual for the trustee fee. Example: 1,000,000 × 0.0005 × 3/365 =
                    ' 4.109…, which rounds to 4.11, giving NAV 1,000,000 − 123.29 − 4.11 =
                    ' 999,872.60.
                    .TrusteeFee = Math.Round(CDbl(.GAV) * v_dTrusteeFeeRate * (dDayDiff / 365), 2, MidpointRounding.AwayFromZero) '2 decimal places nearest, 365 days /365
                    .NAV = .GAV - .MgtFee - .TrusteeFee
                    .UnitsCF = .UnitsBF + .NewUnits
                    ' With no units in issue the price is set to 0 rather than dividing by zero.
                    If .UnitsCF = 0 Then
                        .NAVPerUnit = 0
                    Else
                        ' Example: 999,872.60 / 1,000,000 units = 0.99987…, rounded to 4 places
                        ' gives 0.9999.
                        .NAVPerUnit = Math.Round(.NAV / .UnitsCF, .PubPriceRnding, MidpointRounding.AwayFromZero)
                    End If
                    .BuyPrice = CDbl(.NAVPerUnit)
                    ' Sell price is NAV per unit less the margin, e.g. margin 0.02 gives 0.9999 ×
                    ' 0.98 = 0.979902, which rounds to 0.9799. The buy price is NAV per unit
                    ' unchanged.
                    .SellPrice = Math.Round(CDbl(.NAVPerUnit) * (1 - .Margin), .PubPriceRnding, MidpointRounding.AwayFromZero)
                    ' Closing totals are brought-forward plus today's movement. The next date's
                    ' row copies these as its brought-forward values.
                    .CapitalCF = .CapitalBF + .NewCapital
                    .MgtFeeCF = .MgtFeeBF + .MgtFee
                    .TrusteeFeeCF = .TrusteeFeeBF + .TrusteeFee
                    ' Reconciliation figure from Check1. It is 0 when the previous holdings,
                    ' valued at today's pool prices, plus new capital less fees equal the NAV.
                    .Check1 = Check1(v_dtValDate, .LastValueDate, v_suFundCode, CDbl(.NewCapital), CDbl(.TrusteeFee + .MgtFee), CDbl(.NAV), sPoolID)
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .KeyInDate = DateTime.Now()
                End With

                TA.Update(DTTrn)
                r_sMesg = v_suFundCode & " - Generated!"
            Else : r_sMesg = v_suFundCode & " - Fund already closed!"
            End If
        Else : r_sMesg = v_suFundCode & " - No record found!"
        End If

    End Sub

    ''' <summary>
    ''' Applies capital or unit subscriptions from the caller. Each input row must match a stored
    ''' row by date and fund, because row 0 of the lookup is read directly. Returns True once every
    ''' input row has been handled.
    ''' </summary>
    Public Function UpdateUnitNCapital(ByVal v_DT As BoAAAACUnitPricingTrnDataTable, ByRef r_sMesg As String) As Boolean
        Dim bRes As Boolean = False
        r_sMesg = r_sMesg + CStr(DateTime.Now) + ":" + vbCrLf
        Dim DTTrn As New BoAAAACUnitPricingTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        TA.Connection = GetConnection()
        For IX As Integer = 0 To CInt(v_DT.Rows.Count - 1)
            DTTrn = TA.GetDataByDate(v_DT(IX).ValueDate, v_DT(IX).uFundCode, "%%")
            If DTTrn(0).CloseFlag = "N" Then
                ' Only units given, so capital is derived from the caller's BuyPrice, e.g. 1,000
                ' units × 1.2345 = 1,234.50.
                If v_DT(IX).NewCapital = 0 Then
                    DTTrn(0).NewUnits = v_DT(IX).NewUnits
                    DTTrn(0).NewCapital = Math.Round(CDbl(v_DT(IX).NewUnits) * v_DT(IX).BuyPrice, 2, MidpointRounding.AwayFromZero)
                ElseIf v_DT(IX).NewUnits = 0 Then
                    DTTrn(0).NewCapital = v_DT(IX).NewCapital
                    DTTrn(0).NewUnits = Math.Round(CDbl(v_DT(IX).NewCapital) / v_DT(IX).BuyPrice, 2, MidpointRounding.AwayFromZero)
                Else
                    DTTrn(0).NewCapital = v_DT(IX).NewCapital
                    DTTrn(0).NewUnits = v_DT(IX).NewUnits
                End If
                ' Only the capital and unit inputs change here. GAV, NAV and prices stay as they
                ' were until UpdateACUnitPricingTrn runs again for the date.
                TA.Update(DTTrn(0))
                r_sMesg = r_sMesg + DTTrn(0).uFundCode + " - Updated!" + vbCrLf
            Else
                r_sMesg = r_sMesg + DTTrn(0).uFundCode + " - Fund already closed!" + vbCrLf
            End If
        Next
        bRes = True

        Return bRes
    End Function

    ''' <summary>
    ''' Fills the shared dMargin, dMgtFeeRate and dTrusteeFeeRate fields from the fund setup. All
    ''' three are set to 0 when the fund has no setup row.
    ''' </summary>
    Private Sub GetFeeRate(ByVal v_suFundCode As String)

        Dim TA As DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
        TA = New DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
        TA.Connection = GetConnection()
        Dim DT As New aaAAAACFundSdfDataTable
        DT = TA.GetDataByuFund(v_suFundCode)
        If DT.Rows.Count > 0 Then
            dMargin = DT(0).uFundMargin
            dMgtFeeRate = DT(0).MgtFeeRate
            dTrusteeFeeRate = DT(0).TrusteeFeeRate
        Else
            dMargin = 0
            dMgtFeeRate = 0
            dTrusteeFeeRate = 0
        End If
    End Sub

    Public Function ProsessAcTrnByFund(ByRef r_sMesg As String, ByVal v_bNew As Boolean, ByVal v_suFundCode As String) As Boolean

    End Function

    ''' <summary>
    ''' Prepares the next valuation day for one fund: a pricing row carrying this day's closing
    ''' balances and a copy of its pool strategy. The fee rates are loaded first because
    ''' CreateACUnitPricingTrn takes them as arguments.
    ''' </summary>
    Public Function CreateTrnNStrategy(ByVal v_suFundCode As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date) As Boolean
        CreateTrnNStrategy = False

        GetFeeRate(v_suFundCode)
        CreateACUnitPricingTrn(v_suFundCode, v_dtLastValDate, v_dtValDate, dMgtFeeRate, dTrusteeFeeRate, dMargin)
        ' Parameter order here is (current, next, fund). It creates the strategy for v_dtValDate
        ' from the one on v_dtLastValDate.
        CreateNextDayStrategy(v_dtLastValDate, v_dtValDate, v_suFundCode)
        CreateTrnNStrategy = True
    End Function

    ''' <summary>
    ''' Returns the fund's market gross value for the period and also stores it in dGAV. The first
    ''' day, detected against the shared dtValDate, yields 0. Otherwise the stored procedure must
    ''' return at least one row.
    ''' </summary>
    Private Function GetUFundGAV(ByVal v_suFundCode As String, ByVal v_dtValDate As Date, ByVal v_dtLastValDate As Date) As Double
        If dtValDate = v_dtLastValDate Then
            dGAV = 0
        Else
            Dim DT As New sp_GetUFundGAVDataTable
            Dim TA As New DsProGenAcTableAdapters.sp_GetUFundGAVTableAdapter
            TA.Connection = GetConnection()

            DT = TA.GetUFundGAV(v_suFundCode, v_dtValDate, v_dtLastValDate)
            dGAV = CDbl(DT(0).GAV)
        End If
        Return dGAV
    End Function

    ''' <summary>
    ''' Closes pricing for a list of funds, each with its own valuation date, and then posts pool
    ''' capital for v_dtPoolDate. All of this happens in one ambient transaction, so an exception
    ''' anywhere leaves no partial close.
    ''' </summary>
    Public Function CloseACPricingByFund(ByVal v_suFundList As String, ByVal v_sValDate As String, ByVal v_dtPoolDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer, ByRef r_sMesg As String) As Boolean
        ' Created before any adapter work, so every connection opened afterwards enlists in this
        ' ambient transaction.
        Dim oTx As New System.Transactions.TransactionScope
        Dim DTTrn As New BoAAAACUnitPricingTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        TA.Connection = GetConnection()

        CloseACPricingByFund = False
        Using oTx
            r_sMesg = r_sMesg + CStr(DateTime.Now) + ":" + vbCrLf
            ' Two parallel lists with matching positions, e.g. "F1|F2" and "d1|d2". The loop stops
            ' when either list runs out of delimiters.
            v_suFundList = v_suFundList + "|'"
            v_sValDate = v_sValDate + "|"
            iPos = InStr(Trim(v_suFundList), "|")
            iPosDate = InStr(Trim(v_sValDate), "|")

            While iPos > 0 And iPosDate > 0
                suFundCode = Left(v_suFundList, iPos - 1)
                ' Date text is parsed with CDate, which follows the current culture's date format.
                dtValDate = CDate(Left(v_sValDate, iPosDate - 1))
                v_suFundList = Right(Trim(v_suFundList), Len(v_suFundList) - (iPos))
                v_sValDate = Right(Trim(v_sValDate), Len(v_sValDate) - (iPosDate))
                DTTrn = TA.GetDataByDate(dtValDate, suFundCode, "%%")

                If DTTrn.Rows.Count > 0 Then
                    If DTTrn(0).CloseFlag = "T" Then
                        r_sMesg = r_sMesg + DTTrn(0).uFundCode + " already closed" & vbCrLf
                    Else
                        ' The next working day's pricing row and strategy are created before this
                        ' row is flagged closed. CreateACUnitPricingTrn refuses only closed target
                        ' rows, so this order leaves the current row readable as the source.
                        Call CreateTrnNStrategy(suFundCode, dtValDate, FendarenUtility.WorkDay(dtValDate, 1, sCompanyCountry))
                        ' "T" marks the row closed. UpdateACUnitPricingTrn, UpdateUnitNCapital and
                        ' ChangeTrnNStgyValDate all skip closed rows.
                        DTTrn(0).CloseFlag = "T"
                        TA.Update(DTTrn(0))
                        r_sMesg = r_sMesg + DTTrn(0).uFundCode + " closed" & vbCrLf
                    End If
                Else
                    r_sMesg = r_sMesg + suFundCode + " - Record not found!" & vbCrLf
                End If
                iPos = InStr(Trim(v_suFundList), "|")
                iPosDate = InStr(Trim(v_sValDate), "|")
            End While

            ' Throws when the pool has no detail rows or a transfer fails. Because this happens
            ' before Complete, the whole close, fund flags included, rolls back.
            CreateCapTransaction(v_dtPoolDate, v_sPoolID, v_iPoolNo)
            ' Seeds zero price and data rows for the next working day, so that day's pricing run
            ' has rows to start from.
            CreatePriceNDataDefault(FendarenUtility.WorkDay(v_dtPoolDate, 1, sCompanyCountry), v_sPoolID, v_iPoolNo)
            ' Without Complete, disposing the scope at End Using rolls back every change made
            ' above.
            oTx.Complete()
        End Using

        CloseACPricingByFund = True
    End Function

    ''' <summary>
    ''' Reconciles a fund's NAV against pool holdings. It takes last-date units times today's price
    ''' per pool, each rounded to 2 places, adds new capital and subtracts fees and NAV. Example:
    ''' 500 cash units at 1 plus 100 Pool2 units at 5 gives 1,000; with no new capital, fees of 2
    ''' and NAV of 998 the result is 0.
    ''' </summary>
    Private Function Check1(ByVal v_dtValDate As Date, ByVal v_dtLastValDate As Date, ByVal v_suFundCode As String, ByVal v_dNewCap As Double, ByVal v_dFees As Double, ByVal v_dNav As Double, ByVal v_sPoolID As String) As Double
        Dim DTLastTrn As New DataTable
        Dim DTPrice As New DataTable

        DTLastTrn = GetFundUnitHolding(v_suFundCode, v_dtLastValDate, v_sPoolID)
        DTPrice = GetPoolPrice(v_dtValDate, v_sPoolID)
        Dim dUnits As Double = 0
        ' On a first day there are no prior holdings, so only NewCap − fees − NAV remains.
        If v_dtValDate <> v_dtLastValDate Then
            ' Reads row 0 of both tables, so a holding row on the last date and a price row on the
            ' current date must exist.
            dUnits = Math.Round(CDbl(DTLastTrn(0).Item("CashPool")) * CDbl(DTPrice(0).Item("CashPool")), 2, MidpointRounding.AwayFromZero)

            ' Pools 2 to iPoolNo come from the shared field, so it must match the pool count of
            ' the tables read.
            For iX As Integer = 2 To iPoolNo
                dUnits = dUnits + Math.Round(CDbl(DTLastTrn(0).Item("Pool" & CStr(iX))) * CDbl(DTPrice(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
            Next
        End If
        dUnits = dUnits + v_dNewCap - v_dFees - v_dNav
        Check1 = Math.Round(dUnits, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Moves open rows from one date to another. Each entry has the form "fund|PRICE|pool" or
    ''' "fund|STRATEGY|pool". When r_sMesg comes in starting with "POOL", as "POOL|poolId", the pool
    ''' data and price rows for that date move too. Everything is applied in one transaction.
    ''' </summary>
    Public Function ChangeTrnNStgyValDate(ByVal v_arrFundList() As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date, ByRef r_sMesg As String) As Boolean
        Dim oTx As New System.Transactions.TransactionScope
        Dim arrFund() As String
        Dim sAllMesg As String
        Dim DTStgy As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim TAStgy As New DsProGenAcTableAdapters.BoAAAACFundStrategyTableAdapter
        Dim DTPool As New DsProGenAc.BoAAAACUnitPricingTrnDataTable
        Dim TAPool As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        Dim DTActual As New DsProGenAc.BoAAAACAssetUnitHoldingHstDataTable
        Dim TAActual As New DsProGenAcTableAdapters.BoAAAACAssetUnitHoldingHstTableAdapter

        TAStgy.Connection = GetConnection()
        TAPool.Connection = GetConnection()
        TAActual.Connection = GetConnection()
        ' The incoming message is used as a command and then cleared, so on return r_sMesg holds
        ' only the per-entry status lines.
        sAllMesg = r_sMesg
        r_sMesg = ""
        ChangeTrnNStgyValDate = False
        Using oTx
            For X As Integer = 0 To v_arrFundList.Length - 1
                arrFund = v_arrFundList(X).Split("|")
                If arrFund(1) = "PRICE" Then
                    DTPool = TAPool.GetDataByDate(v_dtCurValDate, arrFund(0), arrFund(2))
                    If DTPool.Rows.Count > 0 Then
                        If DTPool(0).CloseFlag = "N" Then
                            ' A first-day row keeps ValueDate equal to LastValueDate so it is
                            ' still treated as having no brought-forward balances. Other rows keep
                            ' their original last date.
                            If DTPool(0).ValueDate = DTPool(0).LastValueDate Then
                                DTPool(0).ValueDate = v_dtNewValDate
                                DTPool(0).LastValueDate = v_dtNewValDate
                            Else
                                DTPool(0).ValueDate = v_dtNewValDate
                            End If
                            TAPool.Update(DTPool(0))
                            ' The fund's unit holding row for the date moves with its pricing row.
                            ' Only the first matching row is moved.
                            DTActual = TAActual.GetDataByFundNDate(arrFund(0), v_dtCurValDate, arrFund(2))
                            If DTActual.Rows.Count > 0 Then
                                DTActual(0).ValueDate = v_dtNewValDate
                                TAActual.Update(DTActual(0))
                            End If
                            r_sMesg = r_sMesg + vbCrLf + DTPool(0).uFundCode + " transaction: Updated!"
                        Else : r_sMesg = r_sMesg + vbCrLf + DTPool(0).uFundCode + " transaction: Already closed!"
                        End If
                    Else : r_sMesg = r_sMesg + vbCrLf + arrFund(0) + " transaction: No record found!"
                    End If
                ElseIf arrFund(1) = "STRATEGY" Then
                    DTStgy = TAStgy.GetFundStrategyByDate(v_dtCurValDate, arrFund(0), arrFund(2))
                    If DTStgy.Rows.Count > 0 Then
                        If DTStgy(0).CloseFlag = "N" Then
                            DTStgy(0).StrategyDate = v_dtNewValDate
                            TAStgy.Update(DTStgy(0))
                            r_sMesg = r_sMesg + vbCrLf + DTStgy(0).uFundCode + " strategy: Updated!"
                        Else : r_sMesg = r_sMesg + vbCrLf + DTStgy(0).uFundCode + " strategy: Already closed!"
                        End If
                    Else : r_sMesg = r_sMesg + vbCrLf + arrFund(0) + " strategy: No record found!"
                    End If
                End If
            Next
            ' Only the first four characters are checked. arrStr(1) is then taken as the pool ID.
            If Left(sAllMesg, 4) = "POOL" Then
                Dim arrStr() As String
                arrStr = sAllMesg.Split("|")
                Dim DTTrn As New DsProGenAc.BoAAAACPoolDataTrnDataTable
                Dim TATrn As New DsProGenAcTableAdapters.BoAAAACPoolDataTrnTableAdapter
                Dim DTPrice As New DsProGenAc.BoAAAACPoolPriceSdfDataTable
                Dim TAPrice As New DsProGenAcTableAdapters.BoAAAACPoolPriceSdfTableAdapter
                TATrn.Connection = GetConnection()
                TAPrice.Connection = GetConnection()

                DTTrn = TATrn.GetDataByDateNPools(v_dtCurValDate, "%%", arrStr(1))
                If DTTrn.Rows.Count > 0 Then
                    For IX As Integer = 0 To CInt(DTTrn.Rows.Count - 1)
                        DTTrn(IX).ValueDate = v_dtNewValDate
                    Next
                    TATrn.Update(DTTrn)
                End If
                DTPrice = TAPrice.GetDataByDate(v_dtCurValDate, arrStr(1))
                If DTPrice.Rows.Count > 0 Then
                    For IX As Integer = 0 To CInt(DTPrice.Rows.Count - 1)
                        DTPrice(IX).ValueDate = v_dtNewValDate
                    Next
                    TAPrice.Update(DTPrice)
                End If
            End If
            ' Every price, strategy, holding and pool row change above commits together here, or
            ' none of them do.
            oTx.Complete()
        End Using
        ChangeTrnNStgyValDate = True
    End Function
#End Region

#Region "Upd Pool Data"

    ''' <summary>
    ''' Pivot and result tables shared by the pool methods. Most hold a single row whose columns are
    ''' pool names, as produced by ChangeTableToPvt or GetPoolPrice.
    ''' </summary>
    Dim DTPValuePvt As New DataTable
    Dim DTPInvValuePvt As New DataTable
    Dim DTPCashPvt As New DataTable
    Dim DTCashEquivPvt As New DataTable
    ''' <summary>
    ''' Pool prices for dtPValDate. Columns are CashPool and Pool2 onward, with pools 11 and up
    ''' added from ExtraPool. CalcUnitHolding and the reports read row 0.
    ''' </summary>
    Dim DTPPricePvt As New DataTable
    ''' <summary>
    ''' Pool ratios for the date, one row with a column per pool name. It is filled by
    ''' CalcInvPoolDetails or GetInvPoolDetails and read by CalcUnitHolding.
    ''' </summary>
    Dim DTPRatioPvt As New DataTable
    Dim DTPAllPvt As New DataTable
    Dim DTPCapPvt As New DataTable
    Dim DTPTotTVPvt As New DataTable
    Dim DTFundStgy As New DataTable
    Dim DTActFundStgy As New DataTable
    Dim DTResult As New DataTable
    Dim DTUnitPvt As New DataTable
    Dim DTAcValPvt As New DataTable
    ''' <summary>
    ''' One-row totals of actual value per pool, built as a side effect of GetFundActualValue and
    ''' read when the net asset section is assembled.
    ''' </summary>
    Dim DTTotACValPvt As New DataTable
    Dim DTUnitCreatedPvt As New DataTable
    Dim DTNetAssetTrn As New DataTable
    Dim dtPValDate As Date
    Dim dtLastPValDate As Date
    Dim sPuFundCode As String
    Dim sPoolID As String
    Dim DTPoolDet As New DsProGenAc.sp_GetACPoolDetailsDataTable
    Dim DTPoolData As New DsProGenAc.BoAAAACPoolDataTrnDataTable

    ''' <summary>
    ''' Builds the pool report for a date. With v_bFund False it returns the full sectioned
    ''' DTResult. With True it returns one row per pool for v_suFundCode. Shared fields are set
    ''' first because DefineResultTable and every pivot read them.
    ''' </summary>
    Public Function ProcessInvPool(ByVal v_dtValDate As Date, ByVal v_bFund As Boolean, ByVal v_suFundCode As String, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer) As DataTable
        ProcessInvPool = New DataTable
        dtPValDate = v_dtValDate
        dtLastPValDate = FendarenUtility.WorkDay(dtPValDate, -1, sCompanyCountry)
        sPuFundCode = v_suFundCode
        sPoolID = v_sPoolID
        iPoolNo = v_iPoolNo
        Dim TA As New DsProGenAcTableAdapters.BoAAAACPoolDataTrnTableAdapter
        TA.Connection = GetConnection()
        DTPoolData = TA.GetDataByDateNPools(dtPValDate, "%%", sPoolID)

        ' Result columns depend on iPoolNo, so this call must follow the assignment above.
        DefineResultTable()
        If DTPoolData.Rows.Count = 0 Then
            ' A Nothing source makes AddIntoResultTable add one zero-filled row labelled with the
            ' item text.
            AddIntoResultTable(DTResult, Nothing, "1. No Data", False, {"No Data"})
            ProcessInvPool = DTResult
        Else
            GetInvPoolDetails()

            If v_bFund = False Then
                GetInvPoolResult()
                ProcessInvPool = DTResult
            ElseIf v_bFund = True Then
                ProcessInvPool = GetInvPoolResultByFund()
            End If
        End If
    End Function

    ''' <summary>
    ''' Counts the pool assignment rows for the pool ID, stores the count in iPoolNo and returns it.
    ''' </summary>
    Public Function GetTotPoolNo(ByVal v_sPoolID As String) As Integer
        Dim DT As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        TA.Connection = GetConnection()
        DT = TA.GetData(v_sPoolID, "%%")
        iPoolNo = DT.Rows.Count
        Return iPoolNo
    End Function

    ''' <summary>
    ''' Pivots rows into a table with one column per distinct, trimmed header value and one row per
    ''' requested field. Example: rows (CashPool, 0.5) and (Pool2, 0.3) with field PoolRatio give
    ''' columns CashPool and Pool2 holding 0.5 and 0.3. Columns get the default String type, so
    ''' callers convert with CDbl. At least one source row is expected.
    ''' </summary>
    Private Function ChangeTableToPvt(ByVal v_DT As DataTable, ByVal v_sColHeader As String, ByVal v_arrField() As String) As DataTable
        If v_DT Is Nothing Then Return Nothing
        Dim dData As Double
        Dim drRow As DataRow
        Dim DTPvt As New DataTable
        Dim DTCol As New DataTable
        Dim DC As DataColumn
        ' Distinct header values in first-seen order become the output columns.
        DTCol = v_DT.DefaultView.ToTable(True, v_DT.Columns(v_sColHeader).ColumnName)
        For Each dr As DataRow In DTCol.Rows
            DC = New DataColumn
            DC.ColumnName = dr(v_sColHeader).ToString.Trim
            DTPvt.Columns.Add(DC)
        Next
        Dim iNoRows As Integer = v_arrField.Count - 1
        For iX As Integer = 0 To iNoRows
            drRow = DTPvt.NewRow
            ' Column 0 first gets the field name as a label. It is then overwritten by the value
            ' of whichever pool names column 0.
            drRow(0) = v_arrField(iX).ToString
            DTPvt.Rows.Add(drRow)

            For Each dr As DataRow In v_DT.Rows
                dData = CDbl(dr.Item(v_arrField(iX).ToString))
                For Each drPvt As DataRow In DTPvt.Rows
                    For iY As Integer = 0 To drPvt.Table.Columns.Count - 1
                        If drPvt.Table.Columns(iY).ColumnName = dr(v_sColHeader).ToString.Trim Then
                            DTPvt.Rows(iX)(iY) = dData
                            Exit For
                        End If
                    Next
                Next
            Next
        Next
        Return DTPvt
    End Function

    ''' <summary>
    ''' Appends report sections to DTResult in call order. The numeric prefixes in the section names
    ''' give the display grouping, not the row order.
    ''' </summary>
    Public Function GetInvPoolResult() As DataTable
        AddIntoResultTable(DTResult, DTPInvValuePvt, "1. Pool Data", False, {"Investment Value"})
        AddIntoResultTable(DTResult, DTPCashPvt, "1. Pool Data", False, {"Cash"})
        AddIntoResultTable(DTResult, DTPValuePvt, "1. Pool Data", False, {"Pool Value"})
        AddIntoResultTable(DTResult, DTPPricePvt, "3. Pool Items", False, {"Pool Price"})
        AddIntoResultTable(DTResult, DTPRatioPvt, "3. Pool Items", False, {"Pool Ratio"})
        AddIntoResultTable(DTResult, DTPCapPvt, "2. Summary Data", False, {"Capital"})
        AddIntoResultTable(DTResult, DTUnitCreatedPvt, "2. Summary Data", False, {"Units"})

        DTFundStgy = GetFundStrategy(dtPValDate)
        AddIntoResultTable(DTResult, DTFundStgy, "5. Fund Strategy (%)", True, {"N/A"})

        ' Start-of-day holdings use the prior working day computed in ProcessInvPool.
        DTUnitPvt = GetFundUnitHolding("%%", dtLastPValDate, sPoolID)
        AddIntoResultTable(DTResult, DTUnitPvt, "7. Actual Units (At Start)", True, {"N/A"})

        DTUnitPvt = GetFundUnitHolding("%%", dtPValDate, sPoolID)
        AddIntoResultTable(DTResult, DTUnitPvt, "8. Actual Units (At End)", True, {"N/A"})

        ' Values the end-of-day holdings. As a side effect this fills DTTotACValPvt, which the
        ' next two sections and GetNetAssetTrn read.
        DTAcValPvt = GetFundActualValue(DTUnitPvt, DTPPricePvt)
        AddIntoResultTable(DTResult, DTAcValPvt, "6. Actual Asset Value", True, {"N/A"})
        AddIntoResultTable(DTResult, DTTotACValPvt, "4. Net Asset Value", False, {"2. Current Sector Asset"})
        AddIntoResultTable(DTResult, DTPTotTVPvt, "4. Net Asset Value", False, {"1. Target Sector Asset"})
        ' Net transfer per pool is target minus actual, so a positive figure means the pool is
        ' below its target.
        GetNetAssetTrn(DTPTotTVPvt, DTTotACValPvt)
        AddIntoResultTable(DTResult, DTNetAssetTrn, "4. Net Asset Value", False, {"3. NetAssetTran"})

        Return DTResult
    End Function

    ''' <summary>
    ''' Report columns are Type, Items, InvPools, CashPool and Pool2 … Pool{iPoolNo}, so iPoolNo
    ''' must be set first.
    ''' </summary>
    Private Sub DefineResultTable()
        DTResult.TableName = "PoolResult"
        Dim DC As New DataColumn("Type", GetType(String))
        DTResult.Columns.Add(DC)
        DC = New DataColumn("Items", GetType(String))
        DTResult.Columns.Add(DC)
        DC = New DataColumn("InvPools", GetType(String))
        DTResult.Columns.Add(DC)
        DC = New DataColumn("CashPool", GetType(Double))
        DTResult.Columns.Add(DC)
        For iX As Integer = 2 To iPoolNo
            DC = New DataColumn("Pool" & CStr(iX), GetType(Double))
            DTResult.Columns.Add(DC)
        Next
    End Sub

    ''' <summary>
    ''' Replaces the date's pool data rows with fresh stored-procedure output and refreshes
    ''' DTPRatioPvt from what was written.
    ''' </summary>
    Private Sub CalcInvPoolDetails()
        Dim TATrn As New DsProGenAcTableAdapters.BoAAAACPoolDataTrnTableAdapter
        Dim DTDet As New DsProGenAc.BoAAAACPoolDataTrnDataTable
        TATrn.Connection = GetConnection()

        ' Deleting first makes a re-run for the same date replace the rows instead of duplicating
        ' them.
        TATrn.DeleteDataByDate(dtPValDate, sPoolID)

        Dim TA As New DsProGenAcTableAdapters.sp_GetACPoolDetailsTableAdapter
        TA.Connection = GetConnection()
        ' An empty result leaves the date with no pool rows. In that case the Update below writes
        ' nothing.
        DTPoolDet = TA.GetACPoolDetails(dtPValDate, iPoolNo, sPoolID, g_CompanyID)

        If DTPoolDet.Rows.Count > 0 Then
            Dim drNew As BoAAAACPoolDataTrnRow
            For iRow As Integer = 0 To CInt(DTPoolDet.Rows.Count - 1)
                drNew = DTDet.NewBoAAAACPoolDataTrnRow
                drNew.qPoolID = sPoolID
                drNew.Pools = DTPoolDet(iRow).Pools
                drNew.qFundCode = DTPoolDet(iRow).qFundCode
                drNew.ValueDate = dtPValDate
                drNew.PoolValue = DTPoolDet(iRow).PoolValue
                drNew.PoolInvValue = DTPoolDet(iRow).MarketValue
                drNew.CashBalance = DTPoolDet(iRow).CashValue
                drNew.Capital = DTPoolDet(iRow).Capital
                drNew.PoolRatio = DTPoolDet(iRow).PoolRatio
                drNew.TotTargetVal = DTPoolDet(iRow).TotPoolTV
                drNew.Unit = CDec(DTPoolDet(iRow).Unit)
                DTDet.Rows.Add(drNew)
            Next
        End If
        TATrn.Update(DTDet)

        ' Reads back from the table rather than reusing DTDet, so the ratios pivoted are exactly
        ' what was stored.
        DTDet = TATrn.GetDataByDateNPools(dtPValDate, "%%", sPoolID)
        DTPRatioPvt = ChangeTableToPvt(DTDet, "Pools", {"PoolRatio"})
    End Sub

    ''' <summary>
    ''' Pivots each stored pool measure into a one-row table keyed by pool name, and loads the pool
    ''' prices, for the report builders.
    ''' </summary>
    Private Sub GetInvPoolDetails()
        DTPPricePvt = GetPoolPrice(dtPValDate, sPoolID)
        DTPInvValuePvt = ChangeTableToPvt(DTPoolData, "Pools", {"PoolInvValue"})
        DTPValuePvt = ChangeTableToPvt(DTPoolData, "Pools", {"PoolValue"})
        DTPCashPvt = ChangeTableToPvt(DTPoolData, "Pools", {"CashBalance"})
        DTPCapPvt = ChangeTableToPvt(DTPoolData, "Pools", {"Capital"})
        DTPRatioPvt = ChangeTableToPvt(DTPoolData, "Pools", {"PoolRatio"})
        DTPTotTVPvt = ChangeTableToPvt(DTPoolData, "Pools", {"TotTargetVal"})
        DTUnitCreatedPvt = ChangeTableToPvt(DTPoolData, "Pools", {"Unit"})
    End Sub

    ''' <summary>
    ''' One row per stored pool row, holding its ratio, price, the chosen fund's actual units and
    ''' value, and the fund assigned to that pool. Values are matched by comparing each pool name
    ''' with the column names of the pivot tables.
    ''' </summary>
    Public Function GetInvPoolResultByFund() As DataTable
        Dim DTRes As New DataTable
        DTRes.TableName = "PoolResultByFund"
        Dim DC As New DataColumn("Pools", GetType(String))
        DTRes.Columns.Add(DC)
        DC = New DataColumn("PoolRatio", GetType(Double))
        DTRes.Columns.Add(DC)

        For iX As Integer = 0 To CInt(DTPoolData.Rows.Count - 1)
            Dim DR As DataRow = DTRes.NewRow
            DR("Pools") = DTPoolData(iX).Item("Pools")
            DR("PoolRatio") = DTPoolData(iX).Item("PoolRatio")
            DTRes.Rows.Add(DR)
        Next

        DC = New DataColumn("PoolPrice", GetType(String))
        DTRes.Columns.Add(DC)
        For iY As Integer = 0 To CInt(DTRes.Rows.Count - 1)
            ' An empty price table gives 0. A pool name missing from the columns leaves the cell
            ' DBNull.
            If DTPPricePvt.Rows.Count > 0 Then
                For iX As Integer = 0 To CInt(DTPPricePvt.Columns.Count - 1)
                    If DTPPricePvt.Columns(iX).ColumnName = CStr(DTRes(iY).Item("Pools")) Then
                        Dim sColName As String = DTPPricePvt.Columns(iX).ColumnName
                        DTRes(iY).Item("PoolPrice") = DTPPricePvt(0).Item(sColName)
                    End If
                Next
            Else : DTRes(iY).Item("PoolPrice") = 0
            End If
        Next

        ' Holdings for the single fund chosen in ProcessInvPool at the valuation date.
        DTUnitPvt = GetFundUnitHolding(sPuFundCode, dtPValDate, sPoolID)
        DC = New DataColumn("ActualUnits", GetType(Double))
        DTRes.Columns.Add(DC)
        For iY As Integer = 0 To CInt(DTRes.Rows.Count - 1)
            If DTUnitPvt.Rows.Count > 0 Then
                For iX As Integer = 0 To CInt(DTUnitPvt.Columns.Count - 1)
                    If DTUnitPvt.Columns(iX).ColumnName = CStr(DTRes(iY).Item("Pools")) Then
                        Dim sColName As String = DTUnitPvt.Columns(iX).ColumnName
                        DTRes(iY).Item("ActualUnits") = DTUnitPvt(0).Item(sColName)
                    End If
                Next
            Else : DTRes(iY).Item("ActualUnits") = 0
            End If
        Next

        DTAcValPvt = GetFundActualValue(DTUnitPvt, DTPPricePvt)
        DC = New DataColumn("ActualValue", GetType(Double))
        DTRes.Columns.Add(DC)
        For iY As Integer = 0 To CInt(DTRes.Rows.Count - 1)
            If DTAcValPvt.Rows.Count > 0 Then
                For iX As Integer = 0 To CInt(DTAcValPvt.Columns.Count - 1)
                    If DTAcValPvt.Columns(iX).ColumnName = CStr(DTRes(iY).Item("Pools")) Then
                        ' Only row 0 of the value table is used, so with several funds this shows
                        ' the first fund's figures.
                        DTRes(iY).Item("ActualValue") = DTAcValPvt(0).Item(iX)
                    End If
                Next
            Else : DTRes(iY).Item("ActualValue") = 0
            End If
        Next

        Dim DTAssigned As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim TAAssigned As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        TAAssigned.Connection = GetConnection()
        ' Reads assignments for every pool ID. If the same pool name is assigned under several
        ' IDs, the last match in the loop wins.
        DTAssigned = TAAssigned.GetData("%%", "%%")

        DC = New DataColumn("qFundCode", GetType(String))
        DTRes.Columns.Add(DC)
        For iY As Integer = 0 To CInt(DTRes.Rows.Count - 1)
            If DTAssigned.Rows.Count > 0 Then
                For iX As Integer = 0 To CInt(DTAssigned.Rows.Count - 1)
                    If DTAssigned(iX).Pools = CStr(DTRes(iY).Item("Pools")) Then
                        DTRes(iY).Item("qFundCode") = DTAssigned(iX).qFundCode
                    End If
                Next
            Else : DTRes(iY).Item("qFundCode") = ""
            End If
        Next

        Return DTRes
    End Function

    ''' <summary>
    ''' Builds one row of target minus actual value per pool. Columns are named by position: the
    ''' first is CashPool, and position n becomes Pool{n}. Example: target CashPool 1,000 and actual
    ''' 800 give 200.
    ''' </summary>
    Private Sub GetNetAssetTrn(ByVal v_DTTotTV As DataTable, ByVal v_DTTotActValue As DataTable)

        For iX As Integer = 1 To v_DTTotTV.Columns.Count
            If iX = 1 Then
                Dim DC As New DataColumn("CashPool", GetType(Double))
                DTNetAssetTrn.Columns.Add(DC)
            Else
                Dim DC As New DataColumn("Pool" & CStr(iX), GetType(Double))
                DTNetAssetTrn.Columns.Add(DC)
            End If
        Next

        Dim DRow As DataRow = DTNetAssetTrn.NewRow
        DRow("CashPool") = CDbl(v_DTTotTV(0).Item("CashPool")) - CDbl(v_DTTotActValue(0).Item("CashPool"))

        For iX As Integer = 2 To v_DTTotTV.Columns.Count
            DRow("Pool" & CStr(iX)) = CDbl(v_DTTotTV(0).Item("Pool" & CStr(iX))) - CDbl(v_DTTotActValue(0).Item("Pool" & CStr(iX)))
        Next

        DTNetAssetTrn.Rows.Add(DRow)
    End Sub

    ''' <summary>
    ''' Adds one report row per source row. Items comes from uFundCode for fund tables, or otherwise
    ''' from v_sItem by row index, so non-fund sources need at least as many labels as rows. Missing
    ''' pool columns and DBNull pool values become 0.
    ''' </summary>
    Private Sub AddIntoResultTable(ByVal v_DTResult As DataTable, ByVal v_DT As DataTable, ByVal v_sType As String, ByVal v_bFund As Boolean, ByVal v_sItem() As String)
        If v_DT Is Nothing = False Then
            For iX As Integer = 0 To CInt(v_DT.Rows.Count - 1)
                Dim DR As DataRow = v_DTResult.NewRow
                DR("Type") = v_sType
                If v_bFund Then
                    DR("Items") = v_DT(iX).Item("uFundCode")
                Else : DR("Items") = v_sItem(iX)
                End If
                ' Every row carries the same header text built from the shared pool ID and date.
                DR("InvPools") = "Investment Pools for " & sPoolID & " on " & CStr(dtPValDate)
                If v_DT(iX).Table.Columns.Contains("CashPool") Then
                    DR("CashPool") = CDec(v_DT(iX).Item("CashPool"))
                Else : DR("CashPool") = 0
                End If
                For iY As Integer = 2 To iPoolNo
                    If v_DT(iX).Table.Columns.Contains("Pool" & CStr(iY)) Then
                        If IsDBNull(v_DT(iX).Item("Pool" & CStr(iY))) Then
                            DR("Pool" & CStr(iY)) = 0
                        Else
                            DR("Pool" & CStr(iY)) = CDec(v_DT(iX).Item("Pool" & CStr(iY)))
                        End If
                    Else : DR("Pool" & CStr(iY)) = 0
                    End If
                Next
                v_DTResult.Rows.Add(DR)
            Next
        Else
            ' A Nothing source still produces one zero row, so each section always appears in the
            ' report.
            Dim DR As DataRow = v_DTResult.NewRow
            DR("Type") = v_sType
            DR("Items") = v_sItem(0)
            DR("InvPools") = "Investment Pools"
            DR("CashPool") = 0
            For iY As Integer = 2 To iPoolNo
                DR("Pool" & CStr(iY)) = 0
            Next
            v_DTResult.Rows.Add(DR)
        End If
    End Sub

    ''' <summary>
    ''' Loads unit holdings for fund (or "%%" for all funds), date and pool ID. When there are more
    ''' than 10 pools, columns Pool11 onward are added and filled from ExtraPool. Example:
    ''' "12.5|0|3" with 13 pools gives 12.5, 0 and 3.
    ''' </summary>
    Private Function GetFundUnitHolding(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sPoolID As String) As DataTable
        Dim DTUnit As New DsProGenAc.BoAAAACAssetUnitHoldingHstDataTable
        Dim TAUnit As New DsProGenAcTableAdapters.BoAAAACAssetUnitHoldingHstTableAdapter
        Dim dActUnits As Double = 0
        Dim iPos As Integer
        Dim sStr As String
        TAUnit.Connection = GetConnection()
        DTUnit = TAUnit.GetDataByFundNDate(v_sFundCode, v_dtValDate, v_sPoolID)
        If iPoolNo > 10 Then
            For iX As Integer = 11 To iPoolNo
                Dim DataColumn As New DataColumn("Pool" & CStr(iX), GetType(Double))
                DTUnit.Columns.Add(DataColumn)
            Next
            For iY As Integer = 0 To CInt(DTUnit.Rows.Count - 1)
                sStr = Trim(DTUnit(iY).ExtraPool)
                sStr = Trim(DTUnit(iY).ExtraPool) & "|"
                ' Segments are consumed in order. Running out of segments gives 0. An empty
                ' segment also gives 0 and is not consumed, so every later pool in that row reads
                ' 0 as well.
                For iX As Integer = 11 To iPoolNo
                    iPos = InStr(sStr, "|")
                    If iPos > 0 Then
                        If Left(sStr, iPos - 1) <> "" Then
                            dActUnits = CDbl(Left(sStr, iPos - 1))
                            DTUnit(iY).Item("Pool" & CStr(iX)) = dActUnits
                            sStr = Right(sStr, (Len(sStr)) - iPos)
                        Else : DTUnit(iY).Item("Pool" & CStr(iX)) = 0
                        End If
                    Else : DTUnit(iY).Item("Pool" & CStr(iX)) = 0
                    End If
                Next
            Next
        End If
        Return DTUnit
    End Function

    ''' <summary>
    ''' Values each fund's holdings at the given prices and returns one row per fund. The CashPool
    ''' column ends up as NAV minus the summed non-cash pool values. Example: NAV 10,000, with Pool2
    ''' at 100 × 20 and Pool3 at 50 × 40, gives CashPool 6,000. Per-pool totals go into
    ''' DTTotACValPvt.
    ''' </summary>
    Private Function GetFundActualValue(ByVal v_DTUnit As DataTable, ByVal v_DTPrice As DataTable) As DataTable
        Dim DT As New DataTable
        DT.TableName = "FundActualValue"
        Dim DC As New DataColumn("uFundCode", GetType(String))
        DT.Columns.Add(DC)
        DC = New DataColumn("CashPool", GetType(Double))
        DT.Columns.Add(DC)
        DC = New DataColumn("CashPool", GetType(Double))
        ' Columns are added to the shared totals table on every call.
        DTTotACValPvt.Columns.Add(DC)
        ' SumTot(0) accumulates the cash residual, and SumTot(k) accumulates Pool{k+1}.
        Dim SumTot(iPoolNo) As Double
        Dim dCashPool As Double = 0
        Dim dAcValPool As Double = 0
        Dim dTot As Double = 0

        For iX As Integer = 2 To iPoolNo
            Dim DC2 As New DataColumn("Pool" & CStr(iX), GetType(Double))
            DC = New DataColumn("Pool" & CStr(iX), GetType(Double))
            DT.Columns.Add(DC2)
            DTTotACValPvt.Columns.Add(DC)
        Next
        For iY As Integer = 0 To CInt(v_DTUnit.Rows.Count - 1)
            dAcValPool = 0
            Dim DR As DataRow = DT.NewRow
            DR("uFundCode") = v_DTUnit(iY).Item("uFundCode")
            ' This units × cash-price figure is replaced at the CashPool assignment further down
            ' by the NAV residual.
            dCashPool = Math.Round(CDbl(v_DTUnit(iY).Item("CashPool")) * CDbl(v_DTPrice(0).Item("CashPool")), 2, MidpointRounding.AwayFromZero)
            DR("CashPool") = dCashPool
            For iX As Integer = 2 To iPoolNo
                dCashPool = Math.Round(CDbl(v_DTUnit(iY).Item("Pool" & CStr(iX))) * CDbl(v_DTPrice(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
                DR("Pool" & CStr(iX)) = dCashPool
                SumTot(iX - 1) = SumTot(iX - 1) + dCashPool
                dAcValPool = dCashPool + dAcValPool
            Next
            ' Cash is whatever NAV is not held in the priced pools, rounded to 2 places, so the
            ' row always sums to NAV.
            dTot = Math.Round(CDbl(v_DTUnit(iY).Item("NAV")) - dAcValPool, 2, MidpointRounding.AwayFromZero)
            DR("CashPool") = dTot
            SumTot(0) = SumTot(0) + dTot
            DT.Rows.Add(DR)
        Next
        Dim DRT As DataRow = DTTotACValPvt.NewRow
        For iX As Integer = 0 To iPoolNo - 1
            If iX = 0 Then
                DRT("CashPool") = SumTot(iX)
            Else
                DRT("Pool" & CStr(iX + 1)) = SumTot(iX)
            End If
        Next
        DTTotACValPvt.Rows.Add(DRT)
        Return DT
    End Function

    ''' <summary>
    ''' Rebuilds every fund's unit holdings for dtPValDate. Each pool's value is strategy percent ÷
    ''' 100 × GAV × pool ratio, and units are that value ÷ pool price. Cash units take the GAV left
    ''' over. Existing holdings for the date and pool ID are deleted first, so re-runs replace them.
    ''' DTPPricePvt and DTPRatioPvt must already be loaded.
    ''' </summary>
    Private Sub CalcUnitHolding()
        Dim sStr As String
        Dim dPoolVal, dCalcUnit, dNPV As Double
        Dim DT As New DsProGenAc.pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
        Dim TA As New DsProGenAcTableAdapters.pBoAAAACUnitPricingTrnSelectNAVNStrategyTableAdapter
        TA.Connection = GetConnection()
        ' Per-fund GAV and strategy percentages for the date, across all funds in the pool ID.
        DT = TA.GetData("%%", dtPValDate, sPoolID)

        Dim DTUnitHold As New DsProGenAc.BoAAAACAssetUnitHoldingHstDataTable
        Dim TAUnitHold As New DsProGenAcTableAdapters.BoAAAACAssetUnitHoldingHstTableAdapter

        TAUnitHold.Connection = GetConnection()
        TAUnitHold.DeleteByFundNName(dtPValDate, sPoolID)

        If DT.Rows.Count > 0 Then
            If iPoolNo > 10 Then
                For iX As Integer = 11 To iPoolNo
                    Dim DataColumn As New DataColumn("Pool" & CStr(iX), GetType(Double))
                    DT.Columns.Add(DataColumn)
                Next
                For iY As Integer = 0 To CInt(DT.Rows.Count - 1)
                    sStr = Trim(DT(iY).ExtraPool) & "|"
                    For iX As Integer = 11 To iPoolNo
                        iPos = InStr(sStr, "|")
                        If iPos > 0 Then
                            If Left(sStr, iPos - 1) <> "" Then
                                dPoolVal = CDbl(Left(sStr, iPos - 1))
                                DT(iY).Item("Pool" & CStr(iX)) = dPoolVal
                                sStr = Right(sStr, (Len(sStr)) - iPos)
                            Else : DT(iY).Item("Pool" & CStr(iX)) = 0
                            End If
                        Else : DT(iY).Item("Pool" & CStr(iX)) = 0
                        End If
                    Next
                Next
            End If
        End If

        Dim DR As DsProGenAc.BoAAAACAssetUnitHoldingHstRow

        dPoolVal = 0
        Dim sTemp As String = ""
        Dim sPTemp As String = ""
        For iY As Integer = 0 To CInt(DT.Rows.Count - 1)
            dPoolVal = 0
            DR = DTUnitHold.NewBoAAAACAssetUnitHoldingHstRow
            DR("ValueDate") = dtPValDate
            DR("uFundCode") = DT(iY).uFundCode
            ' Example: GAV 100,000 with 30% in Pool2, ratio 1 and price 2 gives a value of 30,000
            ' and 15,000 units.
            For iX As Integer = 2 To 10
                If iX <= iPoolNo Then
                    ' A zero price yields 0 value and 0 units instead of a division. dCalcUnit is
                    ' reset to 0 at the end of every pass.
                    If CDbl(DTPPricePvt(0).Item("Pool" & CStr(iX))) <> 0 Then
                        dNPV = Math.Round(CDbl(DT(iY).Item("Pool" & CStr(iX))) / 100 * CDbl(DT(iY).GAV) * CDbl(DTPRatioPvt(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
                        dCalcUnit = Math.Round(dNPV / CDbl(DTPPricePvt(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
                    Else : dNPV = 0
                    End If
                    DR("Pool" & CStr(iX)) = CDec(dCalcUnit)
                    dPoolVal = dPoolVal + dNPV
                Else
                    dNPV = 0
                    ' Fixed pool columns beyond the pool count are stored as 0.
                    DR("Pool" & CStr(iX)) = 0
                    dPoolVal = dPoolVal + dNPV
                End If
                dCalcUnit = 0
            Next
            If iPoolNo > 10 Then
                sPTemp = ""
                For iX As Integer = 11 To iPoolNo
                    ' Any DBNull among percentage, ratio or price gives 0 for that extra pool.
                    If IsDBNull(DT(iY).Item("Pool" & CStr(iX))) Or IsDBNull(DTPRatioPvt(0).Item("Pool" & CStr(iX))) Or IsDBNull(DTPPricePvt(0).Item("Pool" & CStr(iX))) Then
                        dNPV = 0
                    Else
                        dNPV = Math.Round(CDbl(DT(iY).Item("Pool" & CStr(iX))) / 100 * CDbl(DT(iY).GAV) * CDbl(DTPRatioPvt(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
                        dCalcUnit = Math.Round(dNPV / CDbl(DTPPricePvt(0).Item("Pool" & CStr(iX))), 2, MidpointRounding.AwayFromZero)
                    End If
                    dPoolVal = dPoolVal + dNPV
                    ' Extra-pool units are joined with pipes in pool order. The trailing pipe is
                    ' removed after the loop, e.g. "12.5|0".
                    sTemp = CStr(dCalcUnit)
                    dCalcUnit = 0
                    sPTemp = sPTemp + sTemp & "|"
                    sPTemp = LTrim(RTrim(sPTemp))
                Next
                sPTemp = Left(sPTemp, Len(sPTemp) - 1)
            End If
            ' Stays empty when there are 10 pools or fewer.
            DR("ExtraPool") = sPTemp
            ' Cash units are the GAV not placed in other pools divided by the cash price. In the
            ' Pool2 example, 70,000 at price 1 gives 70,000 units.
            DR("CashPool") = Math.Round((CDbl(DT(iY).GAV) - dPoolVal) / CDbl(DTPPricePvt(0).Item("CashPool")), 2, MidpointRounding.AwayFromZero)
            DR("KeyInDate") = DateTime.Now()
            DR("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            DTUnitHold.Rows.Add(DR)
        Next
        TAUnitHold.Update(DTUnitHold)

    End Sub

    ''' <summary>
    ''' Computes pool prices between dtLastValDate and dtValDate through a stored procedure, pivots
    ''' them and replaces the date's single price row. Pools 11 and up are packed into ExtraPool.
    ''' </summary>
    Private Sub CalcPoolPrice()
        Dim sStr As String

        Dim sTemp As String = ""
        Dim sPTemp As String = ""
        Dim DT As New DsProGenAc.sp_CalcACPoolPriceDataTable
        Dim TA As New DsProGenAcTableAdapters.sp_CalcACPoolPriceTableAdapter
        TA.Connection = GetConnection()
        DT = TA.CalcPoolPrice(dtValDate, dtLastValDate, iPoolNo, sPoolID, g_CompanyID)
        Dim DTPivot As New DataTable
        DTPivot = ChangeTableToPvt(DT, "Pools", {"PoolPrice"})

        Dim DTPoolPriceSdf As New DsProGenAc.BoAAAACPoolPriceSdfDataTable
        Dim TAPoolPriceSdf As New DsProGenAcTableAdapters.BoAAAACPoolPriceSdfTableAdapter
        TAPoolPriceSdf.Connection = GetConnection()

        ' Deleting the date's row first makes a re-run replace the price instead of adding a
        ' second row.
        TAPoolPriceSdf.DeleteDataByDate(dtValDate, sPoolID)

        Dim DR As DsProGenAc.BoAAAACPoolPriceSdfRow
        DR = DTPoolPriceSdf.NewBoAAAACPoolPriceSdfRow
        DR("qPoolID") = sPoolID
        DR("ValueDate") = dtValDate
        DR("CashPool") = CDbl(DTPivot(0).Item("CashPool"))

        For iX As Integer = 2 To 10
            If iX <= iPoolNo Then
                DR("Pool" & CStr(iX)) = CDbl(DTPivot(0).Item("Pool" & CStr(iX)))
            Else : DR("Pool" & CStr(iX)) = 1
            End If
        Next
        If iPoolNo > 10 Then
            For iX As Integer = 11 To iPoolNo
                sStr = CStr(DTPivot(0).Item("Pool" & CStr(iX)))
                sTemp = sStr
                sPTemp = sPTemp + sTemp & "|"
                sPTemp = LTrim(RTrim(sPTemp))
            Next
            sPTemp = Left(sPTemp, Len(sPTemp) - 1)
        End If
        DR("ExtraPool") = sPTemp
        DTPoolPriceSdf.Rows.Add(DR)
        TAPoolPriceSdf.Update(DR)
    End Sub

    ''' <summary>
    ''' Loads the price row for a date and, when there are more than 10 pools, unpacks ExtraPool
    ''' into columns Pool11 onward. The query filters by the shared sPoolID field, so that field
    ''' must be set before calling.
    ''' </summary>
    Private Function GetPoolPrice(ByVal v_dtValDate As Date, ByVal v_sPoolID As String) As DataTable
        Dim DT As New DsProGenAc.BoAAAACPoolPriceSdfDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACPoolPriceSdfTableAdapter
        TA.Connection = GetConnection()

        DT = TA.GetDataByDate(v_dtValDate, sPoolID)
        Dim dPoolVer As Double = 0
        If iPoolNo > 10 Then
            Dim iPos As Integer
            Dim sStr As String
            For iX As Integer = 11 To iPoolNo
                Dim DataColumn As New DataColumn("Pool" & CStr(iX), GetType(Double))
                DT.Columns.Add(DataColumn)
            Next
            For iY As Integer = 0 To CInt(DT.Rows.Count - 1)
                sStr = Trim(DT(iY).ExtraPool) & "|"
                For iX As Integer = 11 To iPoolNo
                    iPos = InStr(sStr, "|")
                    If iPos > 0 Then
                        If Left(sStr, iPos - 1) <> "" Then
                            dPoolVer = CDbl(Left(sStr, iPos - 1))
                            DT(iY).Item("Pool" & CStr(iX)) = dPoolVer
                            sStr = Right(sStr, (Len(sStr)) - iPos)
                        Else : DT(iY).Item("Pool" & CStr(iX)) = 0
                        End If
                    Else : DT(iY).Item("Pool" & CStr(iX)) = 1
                    End If
                Next
            Next
        End If

        Return DT
    End Function

    ''' <summary>
    ''' For each pool detail row, posts that fund's capital as a capital-in ("CI") or capital-out
    ''' ("CW") transfer against the "CAP*"+currency pool, then auto-settles it. Any failure throws,
    ''' which rolls back CloseACPricingByFund.
    ''' </summary>
    Private Sub CreateCapTransaction(ByVal v_dtValDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer)
        Dim TA As New DsProGenAcTableAdapters.sp_GetACPoolDetailsTableAdapter
        Dim DT As New DsProGenAc.sp_GetACPoolDetailsDataTable
        TA.Connection = GetConnection()
        DT = TA.GetACPoolDetails(v_dtValDate, v_iPoolNo, v_sPoolID, g_CompanyID)

        Dim CAP As New ClassCapital
        Dim sTranType, sTranDesc, suFund, sFundCcy, sBankAcc, sCapPool, sStockCcy As String
        Dim dNewCap As Double
        Dim iCloseCycle As Integer
        Dim dExchangeRate As Double
        Dim sTemp As String = ""
        Dim sMesg As String = ""
        Dim sSlipNo As String = ""

        If DT.Rows.Count > 0 Then
            For iX As Integer = 0 To CInt(DT.Rows.Count - 1)
                suFund = DT(iX).qFundCode
                sFundCcy = FendarenUtility.GetFundCurrency(suFund)
                sCapPool = "CAP*" + sFundCcy
                dNewCap = CDbl(DT(iX).Capital)
                ' Zero capital is classed "CI" but skipped by the non-zero check below.
                If dNewCap >= 0 Then sTranType = "CI" Else sTranType = "CW"
                Dim TABank As New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
                TABank.Connection = GetConnection()
                sBankAcc = CStr(TABank.GetFundDefaultBankAccNo(suFund))
                sTranDesc = suFund + " - " + "Multi Asset Class Pricing Capital Transfer"
                sStockCcy = FendarenUtility.GetStockCurrency(sCapPool)
                iCloseCycle = FendarenUtility.GetCloseCycle(suFund, sCapPool)
                ' Rate from fund currency to the capital pool's stock currency. A non-empty
                ' message from the lookup aborts the whole close.
                dExchangeRate = FendarenUtility.GetExchgRate(v_dtValDate, sFundCcy, sStockCcy, 1, "T", 3, sTemp, sMesg, FendarenUtility.GetFundFxSource(suFund))
                If Trim(sMesg) <> "" Then Throw New Exception(sMesg)
                If dNewCap <> 0 Then
                    If Not CAP.ExecuteCapModule(True, "", iCloseCycle, True, v_dtValDate, sTranType, suFund, sCapPool, v_dtValDate, "CAPT", dNewCap, v_dtValDate, sBankAcc, FendarenUtility.G_dtSysNow, sTranDesc, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, dExchangeRate, dNewCap, dNewCap, 1, 1, 0, sSlipNo, "CSH", "", "", "", 0, 0, "", False) Then
                        Throw New Exception("Unable to Create Capital Transaction")
                    Else
                        Dim SETTLE As New ClassSettlement
                        ' Settles using the slip number variable that was passed to
                        ' ExecuteCapModule.
                        SETTLE.AutoSettle(sSlipNo, dNewCap, 0, True, v_dtValDate, "DDT", "", "Multi Asset Class Pricing Auto settlement", False)
                    End If
                End If
            Next
        Else : Throw New Exception("Unable to Create Capital Transaction")
        End If
    End Sub

    ''' <summary>
    ''' Seeds the given date with default rows when none exist: one zero price row, and one data row
    ''' per assigned pool with ratio 1. Existing rows are left untouched.
    ''' </summary>
    Private Sub CreatePriceNDataDefault(ByVal v_dtDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer)
        Dim sTemp As String = ""
        Dim DTPoolPrice As New DsProGenAc.BoAAAACPoolPriceSdfDataTable
        Dim TAPoolPrice As New DsProGenAcTableAdapters.BoAAAACPoolPriceSdfTableAdapter
        TAPoolPrice.Connection = GetConnection()
        DTPoolPrice = TAPoolPrice.GetDataByDate(v_dtDate, v_sPoolID)

        If DTPoolPrice.Rows.Count = 0 Then
            Dim drNew As DsProGenAc.BoAAAACPoolPriceSdfRow = DTPoolPrice.NewBoAAAACPoolPriceSdfRow
            drNew.qPoolID = v_sPoolID
            drNew.CashPool = 0
            drNew.ValueDate = v_dtDate
            For iX As Integer = 2 To 10
                drNew("Pool" & CStr(iX)) = 0
            Next
            If v_iPoolNo > 10 Then
                For iX As Integer = 11 To v_iPoolNo
                    ' One "0" per extra pool, with the trailing pipe removed, e.g. 12 pools give
                    ' "0|0".
                    sTemp = sTemp & "0|"
                Next
                sTemp = Left(sTemp, Len(sTemp) - 1)
            End If
            drNew.ExtraPool = sTemp
            DTPoolPrice.Rows.Add(drNew)
            TAPoolPrice.Update(DTPoolPrice)
        End If

        Dim DTPool As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim TAPool As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        TAPool.Connection = GetConnection()
        DTPool = TAPool.GetData(v_sPoolID, "%%")

        Dim DT As New DsProGenAc.BoAAAACPoolDataTrnDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACPoolDataTrnTableAdapter
        TA.Connection = GetConnection()
        DT = TA.GetDataByDateNPools(v_dtDate, "%%", v_sPoolID)

        If DT.Rows.Count = 0 Then
            For iX As Integer = 0 To CInt(DTPool.Rows.Count - 1)
                Dim drNew As DsProGenAc.BoAAAACPoolDataTrnRow = DT.NewBoAAAACPoolDataTrnRow
                drNew.qPoolID = v_sPoolID
                drNew.Pools = DTPool(iX).Pools
                drNew.qFundCode = DTPool(iX).qFundCode
                drNew.ValueDate = v_dtDate
                drNew.PoolValue = 0
                drNew.PoolInvValue = 0
                drNew.CashBalance = 0
                drNew.Capital = 0
                drNew.Unit = 0
                ' Ratio 1 is the neutral starting value for the new day's pool rows.
                drNew.PoolRatio = 1
                drNew.TotTargetVal = 0
                DT.AddBoAAAACPoolDataTrnRow(drNew)
            Next
            TA.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Sets up the fund strategy for the next date. With no next row, it copies the current
    ''' strategy and closes the current one; with no current strategy either, it defaults to 100%
    ''' cash. An open next row is overwritten from the current row, which must then exist. A closed
    ''' next row throws.
    ''' </summary>
    Private Sub CreateNextDayStrategy(ByVal v_dtValDate As Date, ByVal v_dtNextValDate As Date, ByVal v_suFundCode As String)
        Dim DT As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim DTNext As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACFundStrategyTableAdapter
        TA.Connection = GetConnection()

        DT = TA.GetFundStrategyByDate(v_dtValDate, v_suFundCode, "%%")
        DTNext = TA.GetFundStrategyByDate(v_dtNextValDate, v_suFundCode, "%%")
        Dim DR As DsProGenAc.BoAAAACFundStrategyRow
        ' Starts with "|", adds "|0" per extra pool and then drops the first character. For 12
        ' pools this builds "||0|0" and stores "|0|0". With 10 pools or fewer the stored value is
        ' empty.
        Dim sPoolVal As String = "|"
        If DTNext.Rows.Count = 0 Then
            DR = DTNext.NewBoAAAACFundStrategyRow
            If DT.Rows.Count > 0 Then
                DR.StrategyDate = v_dtNextValDate
                DR.uFundCode = v_suFundCode
                DR.CashPool = DT(0).CashPool
                DR.Pool2 = DT(0).Pool2
                DR.Pool3 = DT(0).Pool3
                DR.Pool4 = DT(0).Pool4
                DR.Pool5 = DT(0).Pool5
                DR.Pool6 = DT(0).Pool6
                DR.Pool7 = DT(0).Pool7
                DR.Pool8 = DT(0).Pool8
                DR.Pool9 = DT(0).Pool9
                DR.Pool10 = DT(0).Pool10
                DR.ExtraPool = DT(0).ExtraPool
                DR.PoolTotal = DT(0).PoolTotal
                DR.CloseFlag = "N"
                DR.KeyInDate = DateTime.Now
                DR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                ' The source strategy is closed only when it was copied into a newly created
                ' next-day row.
                DT(0).CloseFlag = "T"
                TA.Update(DT(0))
            Else
                With DR
                    .StrategyDate = v_dtNextValDate
                    .uFundCode = v_suFundCode
                    .CashPool = 100
                    .Pool2 = 0
                    .Pool3 = 0
                    .Pool4 = 0
                    .Pool5 = 0
                    .Pool6 = 0
                    .Pool7 = 0
                    .Pool8 = 0
                    .Pool9 = 0
                    .Pool10 = 0
                    .PoolTotal = 100
                    .CloseFlag = "N"
                    .KeyInDate = DateTime.Now
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    For iX As Integer = 11 To iPoolNo
                        sPoolVal = sPoolVal + "|0"
                    Next
                    .ExtraPool = Right(Trim(sPoolVal), Len(Trim(sPoolVal)) - 1)
                End With
            End If
            DTNext.Rows.Add(DR)
        Else
            If DTNext(0).CloseFlag = "T" Then
                ' A closed next-day strategy aborts the caller, which inside CloseACPricingByFund
                ' rolls back the close.
                Throw New Exception("uFund's Strategy Closed")
            Else
                With DTNext(0)
                    .CashPool = DT(0).CashPool
                    .Pool2 = DT(0).Pool2
                    .Pool3 = DT(0).Pool3
                    .Pool4 = DT(0).Pool4
                    .Pool5 = DT(0).Pool5
                    .Pool6 = DT(0).Pool6
                    .Pool7 = DT(0).Pool7
                    .Pool8 = DT(0).Pool8
                    .Pool9 = DT(0).Pool9
                    .Pool10 = DT(0).Pool10
                    .ExtraPool = DT(0).ExtraPool
                    .PoolTotal = DT(0).PoolTotal
                    .CloseFlag = "N"
                    .KeyInDate = DateTime.Now
                    .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                End With
            End If
        End If
        TA.Update(DTNext)
    End Sub

    ''' <summary>
    ''' Overwrites the open strategies for the date and pool ID from the caller's rows. Closed or
    ''' missing strategies are only reported in r_sMesg. Returns True once all rows are processed.
    ''' </summary>
    Public Function UpdateFundStrategy(ByVal v_dtValDate As Date, ByVal v_DT As DataTable, ByVal v_sPoolID As String, ByRef r_sMesg As String) As Boolean
        Dim bRes As Boolean
        Dim DTStrategy As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACFundStrategyTableAdapter
        TA.Connection = GetConnection()
        r_sMesg = ""
        UpdateFundStrategy = False
        Dim sfund As String

        For iX As Integer = 0 To CInt(v_DT.Rows.Count - 1)
            sfund = CStr(v_DT(iX).Item("uFundCode"))
            DTStrategy = TA.GetFundStrategyByDate(v_dtValDate, sfund, v_sPoolID)
            If DTStrategy.Rows.Count > 0 Then
                With DTStrategy(0)
                    If DTStrategy(0).CloseFlag = "N" Then
                        .CashPool = CDec(v_DT(iX).Item("CashPool"))
                        .Pool2 = CDec(v_DT(iX).Item("Pool2"))
                        .Pool3 = CDec(v_DT(iX).Item("Pool3"))
                        .Pool4 = CDec(v_DT(iX).Item("Pool4"))
                        .Pool5 = CDec(v_DT(iX).Item("Pool5"))
                        .Pool6 = CDec(v_DT(iX).Item("Pool6"))
                        .Pool7 = CDec(v_DT(iX).Item("Pool7"))
                        .Pool8 = CDec(v_DT(iX).Item("Pool8"))
                        .Pool9 = CDec(v_DT(iX).Item("Pool9"))
                        .Pool10 = CDec(v_DT(iX).Item("Pool10"))
                        .ExtraPool = CStr(v_DT(iX).Item("ExtraPool"))
                        .PoolTotal = CDec(v_DT(iX).Item("PoolTotal"))
                        ' CloseFlag comes from the caller, so this update can also close the
                        ' strategy.
                        .CloseFlag = CStr(v_DT(iX).Item("CloseFlag"))
                        .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        .KeyInDate = DateTime.Now
                        TA.Update(DTStrategy(0))
                        r_sMesg = r_sMesg & sfund & "'s strategy updated!" & vbCrLf
                    Else
                        r_sMesg = r_sMesg & sfund & "'s already closed!" & vbCrLf
                    End If
                End With
            Else : r_sMesg = r_sMesg & sfund & "'s strategy not found!" & vbCrLf
            End If
        Next
        bRes = True
        Return bRes
    End Function

    ''' <summary>
    ''' Loads all funds' strategies for the date under the shared sPoolID and unpacks ExtraPool into
    ''' columns Pool11 onward. Missing or empty segments read as 0.
    ''' </summary>
    Public Function GetFundStrategy(ByVal v_dtValDate As Date) As DataTable
        Dim DT As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACFundStrategyTableAdapter
        TA.Connection = GetConnection()
        DT = TA.GetFundStrategyByDate(v_dtValDate, "%%", sPoolID)

        Dim dPoolVer As Double = 0
        If iPoolNo > 10 Then
            Dim iPos As Integer
            Dim sStr As String
            For iX As Integer = 11 To iPoolNo
                Dim DataColumn As New DataColumn("Pool" & CStr(iX), GetType(Double))
                DT.Columns.Add(DataColumn)
            Next
            For iY As Integer = 0 To CInt(DT.Rows.Count - 1)
                sStr = Trim(DT(iY).ExtraPool) & "|"
                For iX As Integer = 11 To iPoolNo
                    iPos = InStr(sStr, "|")
                    If iPos > 0 Then
                        If Left(sStr, iPos - 1) <> "" Then
                            dPoolVer = CDbl(Left(sStr, iPos - 1))
                            DT(iY).Item("Pool" & CStr(iX)) = dPoolVer
                            sStr = Right(sStr, (Len(sStr)) - iPos)
                        Else : DT(iY).Item("Pool" & CStr(iX)) = 0
                        End If
                    Else : DT(iY).Item("Pool" & CStr(iX)) = 0
                    End If
                Next
            Next
        End If

        Return DT
    End Function

    ''' <summary>
    ''' Upserts pool assignments keyed by pool ID and pool name. For an existing assignment only
    ''' Description and the audit fields change, so its fund code and name stay as they were.
    ''' Returns True whenever no exception escapes.
    ''' </summary>
    Public Function AssignFundToPool(ByVal v_DT As DataTable, ByRef r_sMesg As String) As Boolean
        Dim bRes As Boolean = False
        Dim DT As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim TA As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        TA.Connection = GetConnection()

        If v_DT.Rows.Count > 0 Then
            For iX As Integer = 0 To CInt(v_DT.Rows.Count - 1)
                DT = TA.GetData(CStr(v_DT(iX).Item("qPoolID")), CStr(v_DT(iX).Item("Pools")))
                If DT.Rows.Count > 0 Then
                    DT(0).Description = CStr(v_DT(iX).Item("Description"))
                    DT(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DT(0).KeyInDate = DateTime.Now
                    TA.Update(DT(0))
                Else
                    Dim DR As DsProGenAc.BoAAAACFundPoolAssignedRow = CType(DT.NewRow, DsProGenAc.BoAAAACFundPoolAssignedRow)
                    DR.qPoolID = CStr(v_DT(iX).Item("qPoolID"))
                    DR.PoolIDName = CStr(v_DT(iX).Item("PoolIDName"))
                    DR.Pools = CStr(v_DT(iX).Item("Pools"))
                    DR.qFundCode = CStr(v_DT(iX).Item("qFundCode"))
                    DR.Description = CStr(v_DT(iX).Item("Description"))
                    DR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DR.KeyInDate = DateTime.Now
                    DT.Rows.Add(DR)
                    ' Writes the whole table, which at this point holds only the row just added.
                    TA.Update(DT)
                End If
            Next
            r_sMesg = "Done!"
        Else : r_sMesg = "No Data!"
        End If

        bRes = True
        Return bRes
    End Function
#End Region


End Class
End Namespace
