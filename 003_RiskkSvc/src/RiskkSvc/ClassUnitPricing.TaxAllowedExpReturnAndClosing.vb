' Part of the unit pricing class that totals tax-allowed fee expenses, computes the fund's
' before-tax return against its benchmark, and closes pricing for one or more funds.
' GetTaxAllowedExp and CalcReturn read fee, price and date values already held in the class's Var
' fields, so those must be filled before either is called. The two close routines split their
' input strings by position and pass each fund and date to CloseFund, joining the messages it
' returns with commas. The multi-class variant also groups funds by "|" and runs each group inside
' its own transaction scope.
Option Explicit On

Imports ValmeLor
Imports ValmeLor.ClassCommonLib
Imports System.Transactions

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable




    ''' <summary>
    ''' Adds up the fee amounts for each fee column name listed for the current journal group. A
    ''' name with no matching case adds nothing, a repeated name is added again, and an empty list
    ''' returns 0.
    ''' </summary>
    Private Function GetTaxAllowedExp() As Double
        Dim dblTaxAllowedExp As Double = 0
        Dim i As Integer

        Dim dt As New DsProGenUp.GetTaxAllowedExpListDataTable
        Dim ta As New DsProGenUpTableAdapters.GetTaxAllowedExpListTableAdapter
        ' Used as a 0 or 1 multiplier so that licence, management, performance and trustee fees
        ' and their GST amounts count only when VarUPIncludeTAUMFeeInTax is True. For example,
        ' with VarFeeMngFee = 100 and the flag False, the MngFee case adds 100 * 0 = 0.
        Dim intIncludeTaxAUM As Integer = 0

        If VarUPIncludeTAUMFeeInTax = True Then
            intIncludeTaxAUM = 1
        End If

        ta.Connection = GetConnection()

        dt = ta.GetData(VarJournalGrp)


        For i = 0 To dt.Rows.Count - 1
            Select Case dt(i).UPricingColName
                Case "AuditorFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeAuditorFee
                Case "BrokerageFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeBrokerageFee
                Case "CustodianFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeCustodianFee
                Case "GSTRevCharge"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTRevCharge
                Case "LicensesFees"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeLicensesFees * intIncludeTaxAUM)
                Case "MngFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeMngFee * intIncludeTaxAUM)
                Case "MngRebate"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeMngRebate
                Case "OthCharges1"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeOthCharges1
                Case "OthCharges2"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeOthCharges2
                Case "PerfFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeePerfFee * intIncludeTaxAUM)
                Case "PerfFeeC"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeePerfFeeC * intIncludeTaxAUM)
                Case "TrusteeFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeTrusteeFee * intIncludeTaxAUM)

                Case "GSTAuditorFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTAuditorFee
                Case "GSTBrokerageFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTBrokerageFee
                Case "GSTCustodianFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTCustodianFee
                Case "GSTLicensesFees"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeGSTLicensesFees * intIncludeTaxAUM)
                Case "GSTMngFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeGSTMngFee * intIncludeTaxAUM)
                Case "GSTOthCharges1"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTOthCharges1
                Case "GSTOthCharges2"
                    dblTaxAllowedExp = dblTaxAllowedExp + VarFeeGSTOthCharges2
                Case "GSTPerfFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeGSTPerfFee * intIncludeTaxAUM)
                Case "GSTPerfFeeC"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeGSTPerfFeeC * intIncludeTaxAUM)
                Case "GSTTrusteeFee"
                    dblTaxAllowedExp = dblTaxAllowedExp + (VarFeeGSTTrusteeFee * intIncludeTaxAUM)
            End Select

        Next
        GetTaxAllowedExp = dblTaxAllowedExp

    End Function

    ''' <summary>
    ''' Sets the fund's price return without any condition, then the benchmark return. Returns True
    ''' only when index rows exist for both VarValDate and VarLstValDate. On failure it writes
    ''' r_sErrMeg and leaves VarRetBenchReturn unchanged.
    ''' </summary>
    Private Function CalcReturn(ByRef r_sErrMeg As String) As Boolean
        CalcReturn = False

        ' A zero brought-forward price would mean dividing by zero, so the return is set to 0
        ' instead. Otherwise, for example, 10.5 / 10 - 1 = 0.05.
        If VarBFValPriceBF = 0 Then
            VarRetSecReturn = 0
        Else
            VarRetSecReturn = VarPrValPrice / VarBFValPriceBF - 1 'Get Return based before tax
        End If


        Dim clsData As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        Dim dtTod As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim dtLst As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim dblTodInd As Double
        Dim dblLstInd As Double
        clsData.Connection = GetConnection()
        dtTod = clsData.GetDataByDate(VarValDate, VarSetBenchmarkIndex)
        dtLst = clsData.GetDataByDate(VarLstValDate, VarSetBenchmarkIndex)
        If dtTod.Rows.Count = 0 Then
            r_sErrMeg = "Unable to Retrieve Today Benchmark Index for (" & VarSetBenchmarkIndex & ") - " & VarFundCode & "-" & VarValDate
            CalcReturn = False
        ElseIf dtLst.Rows.Count = 0 Then
            r_sErrMeg = "Unable to Retrieve Lst Benchmark Index for (" & VarSetBenchmarkIndex & ") - " & VarFundCode & "-" & VarLstValDate
            CalcReturn = False

        Else
            ' Only the first row for each date is used, even if the query returns more than one.
            dblTodInd = dtTod(0).Indices
            dblLstInd = dtLst(0).Indices
            ' For example, index values of 1020 today and 1000 last time give RndDecimal(1.02 - 1)
            ' = 0.02. A zero last index gives 0.
            If dblLstInd <> 0 Then
                VarRetBenchReturn = RndDecimal((dblTodInd / dblLstInd) - 1)
            Else
                VarRetBenchReturn = 0
            End If
            CalcReturn = True
        End If


    End Function

    ''' <summary>
    ''' The fund, date and bar-row strings are comma lists that are matched by position, so the z-th
    ''' fund is closed with the z-th date. Positions with an empty fund code are skipped. The
    ''' resulting sMesg holds one message for each fund closed, separated by commas.
    ''' </summary>
    Public Sub CloseUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundCode As String, ByVal v_bIgnoreDeleteManJouWarning As Boolean, ByVal v_sBarRow As String, ByRef sMesg As String)
        VarMultiClass = False
        sMesg = ""
        Dim z As Long
        Dim sFundCode As String
        Dim dtValDate As Date = Nothing

        For z = 1 To ClassCommonLib.GetParamCnt(v_sFundCode, ",")

            sFundCode = ClassCommonLib.GetParam(v_sFundCode, ",", z)
            If sFundCode <> "" Then
                dtValDate = ConvertStrToDate(ClassCommonLib.GetParam(v_dtValDate, ",", z))
                Dim barrow As Integer = ClassCommonLib.GetParam(v_sBarRow, ",", z)

                ' The first message gets no leading comma, so the commas sit only between entries.
                If sMesg = "" Then
                    sMesg = CloseFund(sFundCode, dtValDate, v_bIgnoreDeleteManJouWarning)
                Else
                    sMesg &= "," & CloseFund(sFundCode, dtValDate, v_bIgnoreDeleteManJouWarning)

                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' Each input holds "|"-separated groups, and each group is a comma list matched by position.
    ''' Messages from all groups are joined into a single comma-separated sMesg.
    ''' </summary>
    Public Sub CloseMCUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundCode As String, ByVal v_bIgnoreDeleteManJouWarning As Boolean, ByVal v_sBarRow As String, ByRef sMesg As String)
        VarMultiClass = True

        Dim z As Long
        Dim sFundCode As String
        Dim dtValDate As Date = Nothing

        ' All three strings need the same number of "|" groups. Otherwise FindDate(i) or BarRow(i)
        ' goes past its array bounds and throws.
        Dim Findcode() As String = v_sFundCode.Split(CType("|", Char))
        Dim FindDate() As String = v_dtValDate.Split(CType("|", Char))
        Dim BarRow() As String = v_sBarRow.Split(CType("|", Char))


        sMesg = ""
        Dim i As Integer
        For i = 0 To Findcode.Count - 1
            Dim timeout As New TimeSpan(0, 0, 5)
            Dim txScopeOption As New TransactionOptions
            txScopeOption.IsolationLevel = System.Transactions.IsolationLevel.Serializable
            ' Every CloseFund call for this group shares one ambient transaction. If any call
            ' throws, the transaction is rolled back on disposal, because Complete is never
            ' reached.
            Using txScope As New TransactionScope

                For z = 1 To ClassCommonLib.GetParamCnt(Findcode(i), ",")
                    sFundCode = ClassCommonLib.GetParam(Findcode(i), ",", z)
                    dtValDate = ConvertStrToDate(ClassCommonLib.GetParam(FindDate(i), ",", z))

                    Dim intBarRow As Integer = ClassCommonLib.GetParam(BarRow(i), ",", z)

                    If sMesg = "" Then
                        sMesg = CloseFund(sFundCode, dtValDate, v_bIgnoreDeleteManJouWarning)
                    Else
                        sMesg &= "," & CloseFund(sFundCode, dtValDate, v_bIgnoreDeleteManJouWarning)
                    End If
                Next


                ' Marks the group as successful so that its work is committed when the scope is
                ' disposed at End Using.
                txScope.Complete()
            End Using
        Next


    End Sub

End Class
End Namespace
