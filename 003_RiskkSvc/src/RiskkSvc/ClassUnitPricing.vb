' Handles unit pricing input and closing checks for funds, working through typed table adapters
' that each get their connection from RiskkCommon.GetConnection. Input rows are upserted one at a
' time inside a TransactionScope. The upsert stops if the matching pricing record is already
' closed. CheckCreationTempFile and RevClosingTrn support closing: the first detects input keyed
' in after a pricing run, and the second clears manual journals and reverses creation/cancellation
' transactions. The remaining helpers build journal descriptions, choose journal GL codes, look up
' buy or sell prices and check the caller's role. VarUPInputTm1CrMthdA is shared state: a "0"
' there is rewritten to "False" before use.
Imports System.IO
Imports ValmeLor.ShrFun
Imports ValmeLor
Imports System.Math
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports ValmeLor.EventLogger
Imports System.Transactions

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    ''' <summary>
    ''' Creation method code compared with "A" in CheckCreationTempFile; together with
    ''' VarUPInputTm1CrMthdA it decides whether input is looked up on the last valuation date.
    ''' </summary>
    Private VarSetUnitCreationMethod As String


    ''' <summary>
    ''' Returns an empty string when pricing input is unchanged since v_dtKeyInDate, or a warning to
    ''' regenerate when a later key-in exists.
    ''' </summary>
    Private Function CheckCreationTempFile(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dtKeyInDate As Date, ByVal v_dtLstValDate As Date) As String
        Dim sMesg As String = ""
        Dim adptUPI As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        Dim DTUPI As DsProGenUp.BoAAAUPricingInputTrnDataTable


        adptUPI.Connection = RiskkCommon.GetConnection


        ' A "0" is normalised to "False" so the "True" test below sees only the two text values.
        If VarUPInputTm1CrMthdA = "0" Then
            VarUPInputTm1CrMthdA = "False"
        End If

        ' When input belongs to the next pricing run (flag "True" and method "A"), input is stored
        ' under the previous valuation date, so that date is used for the lookup. IIf evaluates
        ' both date arguments before it chooses one.
        DTUPI = adptUPI.GetDataByFundByDate(IIf(VarUPInputTm1CrMthdA = "True" And VarSetUnitCreationMethod = "A", v_dtLstValDate, v_dtValDate), v_sFundCode)


        ' No input row means nothing could have changed, so no warning is given.
        If DTUPI.Rows.Count = 0 Then
            sMesg = ""
        Else
            ' Only the first returned row is compared. For example, if that row was keyed in at
            ' 10:05 and v_dtKeyInDate is 10:00, input changed after pricing and the warning is
            ' returned.
            If DTUPI(0).KeyInDate > v_dtKeyInDate Then
                sMesg = "Unit Pricing Creation/cancellation Input File Record Change. Please regenerate Unit Pricing Before Close."
            Else
                sMesg = ""
            End If
        End If

        Return sMesg
    End Function

    ''' <summary>
    ''' Returns True after all creation/cancellation transactions for the fund and date are
    ''' reversed. Returns False at the first failed reversal. r_sMesg carries the text for the
    ''' caller.
    ''' </summary>
    Private Function RevClosingTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByRef r_sMesg As String) As Boolean
        Dim bRev As Boolean = False

        Dim adptBoDORDAVIOPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim DTBoDORDAVIOPositionTrn As DsProGenBo.BoDORDAVIOPositionTrnDataTable

        Dim iR As Int32
        Dim dtBusiValDate As Date
        Dim ClRev As ClassReverse

        'Clear Old Unit Princing Manual Journal Entry
        r_sMesg = ClearUTManJournalByFund(v_sFundCode, v_dtValDate, 1)


        ' Manual journals are cleared both for the valuation date (mode 1) and for the date
        ' GetUnitPricingDate derives from it (mode 9). r_sMesg is reassigned by the second clear.
        dtBusiValDate = GetUnitPricingDate(1, v_dtValDate)

        'Clear Old Unit Princing Manual Journal Entry
        r_sMesg = ClearUTManJournalByFund(v_sFundCode, dtBusiValDate, 9)

        adptBoDORDAVIOPositionTrn.Connection = RiskkCommon.GetConnection
        ' Loads the creation/cancellation position transactions for the fund and valuation date.
        ' Each qEventTrxID is then reversed.
        DTBoDORDAVIOPositionTrn = adptBoDORDAVIOPositionTrn.GetUnitPricingCreationCancellationByDateByFund(v_sFundCode, v_dtValDate)

        ClRev = New ClassReverse

        If DTBoDORDAVIOPositionTrn.Rows.Count > 0 Then
            For iR = 0 To DTBoDORDAVIOPositionTrn.Rows.Count - 1
                ' The valuation date is passed as both date arguments of TranReverse.
                If Not ClRev.TranReverse(DTBoDORDAVIOPositionTrn(iR).qEventTrxID, v_dtValDate, v_dtValDate) Then
                    r_sMesg = r_sMesg + "Unable to Reverse Transaction"
                    ' Leaving here keeps bRev at False, so the caller sees failure. Transactions
                    ' reversed earlier in the loop are not revisited.
                    Exit Function
                End If
            Next
        End If

        ' Reached also when there were no rows to reverse, so an empty result still counts as
        ' success.
        r_sMesg = r_sMesg + " Creation/Cancelation & Manual Journal Records(s) Reversed"
        bRev = True

        Return bRev
    End Function

    ''' <summary>
    ''' Returns True only if the caller's WCF identity has the "UnitPricingManager" role. When no
    ''' row matches, the function's implicit default of False is returned.
    ''' </summary>
    Public Function UPSeniorManager() As Boolean
        Dim tableAdapter As New dsClSecurityTableAdapters._User_UserRoleTableAdapter
        Dim dataTable As dsClSecurity._User_UserRoleDataTable
        Dim i As Integer

        Dim bManager As Boolean = False

        tableAdapter.Connection = RiskkCommon.GetConnection()
        ' Roles are read for the name of the current service security context, so this must run
        ' inside a WCF operation.
        dataTable = tableAdapter.GetDataByUserID(ServiceSecurityContext.Current.PrimaryIdentity.Name)

        For i = 0 To dataTable.Rows.Count - 1
            If dataTable(i).qRoleID = "UnitPricingManager" Then
                bManager = True
                ' Assigning the function name sets the return value. Exit For then stops at the
                ' first match.
                UPSeniorManager = bManager
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Builds a journal description with dates in short-date format for the current culture, giving
    ''' text in the form "(fund) item From last-date To date".
    ''' </summary>
    Private Function GenJouDesc(ByVal v_sFundCode As String, ByVal v_sGLItem As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date) As String

        ' Mixes + and & for concatenation. All operands are strings here, so both give the same
        ' result.
        Return "(" + v_sFundCode + ") " + v_sGLItem + " From " & v_dtLastValDate.ToString("d") + " To " & v_dtValDate.ToString("d")

    End Function

    'Dapet GL Code disini.
    Private Sub GenJouGLCode(ByVal v_JouDR As DsProGenUp.BoAAAUPricingJournalSdfRow, ByVal v_DRUP As DsProGenUp.BoAAAUPricingTrnRow, ByVal v_bGST As Boolean, ByRef r_sDrGLCode As String, ByRef r_sCrGLCode As String)

        ' The default debit/credit codes stand unless one of the branches below replaces them.
        r_sDrGLCode = v_JouDR.DebitGLCode
        r_sCrGLCode = v_JouDR.CreditGLCode

        ' Non-GST journals for a pricing row valued before VarUPSplitFeeCheckDate may switch to
        ' the service non-GST codes. For later rows the default codes are kept.
        If v_bGST = False And VarUPSplitFeeCheckDate > v_DRUP.qValDate Then
            ' GSTFlagField names a column of the pricing row. An empty name means no per-row flag
            ' applies, and the default codes stay.
            If v_JouDR.GSTFlagField <> "" Then
                ' The named column is read by name and converted with CBool. False keeps the
                ' default codes, and True selects the SvcNGST pair.
                If CBool(v_DRUP(v_JouDR.GSTFlagField)) = False Then
                    r_sDrGLCode = v_JouDR.DebitGLCode
                    r_sCrGLCode = v_JouDR.CreditGLCode
                    Exit Sub
                Else
                    r_sDrGLCode = v_JouDR.SvcNGSTDebitGLCode
                    r_sCrGLCode = v_JouDR.SvcNGSTCreditGLCode
                    Exit Sub
                End If
            End If
        ElseIf v_bGST = True Then
            ' GST journals always use the GST code pair, whatever the valuation date.
            r_sDrGLCode = v_JouDR.GSTDebitGLCode
            r_sCrGLCode = v_JouDR.GSTCreditGLCode
        End If

    End Sub

    ''' <summary>
    ''' Upserts each input row in a single TransactionScope and returns either a count message or
    ''' the closed-fund message that stopped the loop.
    ''' </summary>
    Public Function UpdateUnitPricingInputTrn(ByVal v_DTUPI As DsProGenUp.BoAAAUPricingInputTrnDataTable) As String
        Dim sMesg As String
        Dim iR As Int32 = 0
        Dim LastR As Int32 = 0
        Dim tso As TransactionOptions
        Dim tspTransactiontime As TimeSpan
        Dim ts As TransactionScope

        Dim DTBoAAAUPricingInputTrn As DsProGenUp.BoAAAUPricingInputTrnDataTable
        Dim AdptBoAAAUPricingInputTrn As DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        Dim DRBoAAAUPricingInputTrn As DsProGenUp.BoAAAUPricingInputTrnRow

        Dim DTBoAAAUPricingTrn As DsProGenUp.BoAAAUPricingTrnDataTable
        Dim AdptBoAAAUPricingTrn As DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter

        ' For empty input LastR is -1, so the loop is skipped and the message reports 0 records.
        LastR = v_DTUPI.Rows.Count - 1

        tspTransactiontime = New TimeSpan(0, 0, 50)

        tso = New TransactionOptions
        tso.IsolationLevel = System.Transactions.IsolationLevel.Serializable

        ' Created with default options, so the tso and tspTransactiontime values above do not
        ' reach this scope.
        ts = New TransactionScope

        DTBoAAAUPricingInputTrn = New DsProGenUp.BoAAAUPricingInputTrnDataTable
        AdptBoAAAUPricingInputTrn = New DsProGenUpTableAdapters.BoAAAUPricingInputTrnTableAdapter
        AdptBoAAAUPricingInputTrn.Connection = RiskkCommon.GetConnection

        DTBoAAAUPricingTrn = New DsProGenUp.BoAAAUPricingTrnDataTable
        AdptBoAAAUPricingTrn = New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        AdptBoAAAUPricingTrn.Connection = RiskkCommon.GetConnection

        Using ts

            For iR = 0 To LastR
                ' Checked on every row because VarUPInputTm1CrMthdA is shared state.
                If VarUPInputTm1CrMthdA = "0" Then
                    VarUPInputTm1CrMthdA = "False"
                End If

                If VarUPInputTm1CrMthdA = "True" Then
                    ' In next-run mode, the pricing record whose LastValDate equals the input date
                    ' is the one this input feeds.
                    DTBoAAAUPricingTrn = AdptBoAAAUPricingTrn.GetDataByLastValDateNFund(v_DTUPI(iR).qValDate, v_DTUPI(iR).qFundCode)

                    If DTBoAAAUPricingTrn.Rows.Count <> 0 Then
                        ' A found record that is not method "A" falls back to the record on the
                        ' input date itself. If nothing is found, the table stays empty and the
                        ' closed check is skipped.
                        If DTBoAAAUPricingTrn(0).UnitCreationMethod <> "A" Then
                            DTBoAAAUPricingTrn.Clear()
                            DTBoAAAUPricingTrn = AdptBoAAAUPricingTrn.GetDataByDateByFund(v_DTUPI(iR).qValDate, v_DTUPI(iR).qFundCode)
                        End If
                    End If
                Else
                    DTBoAAAUPricingTrn = AdptBoAAAUPricingTrn.GetDataByDateByFund(v_DTUPI(iR).qValDate, v_DTUPI(iR).qFundCode)
                End If

                If DTBoAAAUPricingTrn.Rows.Count <> 0 Then
                    ' A closed ("T") pricing record blocks input for that fund and date.
                    If DTBoAAAUPricingTrn(0).CloseFlag = "T" Then
                        sMesg = "Pricing Date " & Format(DTBoAAAUPricingTrn(0).qValDate, "dd-MMM-yyyy") & " ( Input Date - " & Format(v_DTUPI(iR).qValDate, "dd-MMM-yyyy") & " ) - " & v_DTUPI(iR).qFundCode & " Fund already closed, please reopen to allow input"
                        UpdateUnitPricingInputTrn = sMesg
                        ' Returning from inside the Using block disposes the scope without
                        ' Complete, so the ambient transaction is aborted rather than committed.
                        Exit Function
                    End If
                End If

                ' An existing input is matched on fund, valuation date and settle date. A new
                ' settle date for the same fund and date therefore adds a row rather than updating
                ' one.
                DTBoAAAUPricingInputTrn = AdptBoAAAUPricingInputTrn.GetDataByFundValNSettleDate(v_DTUPI(iR).qFundCode, v_DTUPI(iR).qValDate, v_DTUPI(iR).SettleDate)

                If DTBoAAAUPricingInputTrn.Rows.Count = 0 Then
                    DRBoAAAUPricingInputTrn = DTBoAAAUPricingInputTrn.NewBoAAAUPricingInputTrnRow
                    DRBoAAAUPricingInputTrn.qValDate = v_DTUPI(iR).qValDate
                    DRBoAAAUPricingInputTrn.qFundCode = v_DTUPI(iR).qFundCode
                    DRBoAAAUPricingInputTrn.UnitsCreated = v_DTUPI(iR).UnitsCreated
                    DRBoAAAUPricingInputTrn.UnitsReInvest = v_DTUPI(iR).UnitsReInvest
                    DRBoAAAUPricingInputTrn.UnitsRedeem = v_DTUPI(iR).UnitsRedeem
                    DRBoAAAUPricingInputTrn.UnitsBonus = v_DTUPI(iR).UnitsBonus
                    DRBoAAAUPricingInputTrn.FlagUnitBonus = v_DTUPI(iR).FlagUnitBonus
                    DRBoAAAUPricingInputTrn.FlagUnitOnly = v_DTUPI(iR).FlagUnitOnly
                    DRBoAAAUPricingInputTrn.FlagRedeemUnitOnly = v_DTUPI(iR).FlagRedeemUnitOnly
                    DRBoAAAUPricingInputTrn.DollarCreated = v_DTUPI(iR).DollarCreated
                    DRBoAAAUPricingInputTrn.DollarReinvest = v_DTUPI(iR).DollarReinvest
                    DRBoAAAUPricingInputTrn.DollarRedeem = v_DTUPI(iR).DollarRedeem
                    DRBoAAAUPricingInputTrn.DollarBonus = v_DTUPI(iR).DollarBonus
                    DRBoAAAUPricingInputTrn.SettleDate = v_DTUPI(iR).SettleDate
                    DRBoAAAUPricingInputTrn.EqualCreditAmt = v_DTUPI(iR).EqualCreditAmt
                    DRBoAAAUPricingInputTrn.EqualCreditUnit = v_DTUPI(iR).EqualCreditUnit
                    DRBoAAAUPricingInputTrn.ContRedeemAmt = v_DTUPI(iR).ContRedeemAmt
                    DRBoAAAUPricingInputTrn.ContRedeemUnit = v_DTUPI(iR).ContRedeemUnit
                    ' Key-in time and user are stamped on every write. CheckCreationTempFile later
                    ' compares KeyInDate against a pricing run's key-in date.
                    DRBoAAAUPricingInputTrn.KeyInDate = RiskkUtility.G_dtSysNow
                    DRBoAAAUPricingInputTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DTBoAAAUPricingInputTrn.Rows.Add(DRBoAAAUPricingInputTrn)
                Else
                    ' Only the first match is updated. The key fields are left as they are, and
                    ' every other field is overwritten from the input.
                    DRBoAAAUPricingInputTrn = DTBoAAAUPricingInputTrn(0)
                    DRBoAAAUPricingInputTrn.UnitsCreated = v_DTUPI(iR).UnitsCreated
                    DRBoAAAUPricingInputTrn.UnitsReInvest = v_DTUPI(iR).UnitsReInvest
                    DRBoAAAUPricingInputTrn.UnitsRedeem = v_DTUPI(iR).UnitsRedeem
                    DRBoAAAUPricingInputTrn.UnitsBonus = v_DTUPI(iR).UnitsBonus
                    DRBoAAAUPricingInputTrn.FlagUnitBonus = v_DTUPI(iR).FlagUnitBonus
                    DRBoAAAUPricingInputTrn.FlagUnitOnly = v_DTUPI(iR).FlagUnitOnly
                    DRBoAAAUPricingInputTrn.FlagRedeemUnitOnly = v_DTUPI(iR).FlagRedeemUnitOnly
                    DRBoAAAUPricingInputTrn.DollarCreated = v_DTUPI(iR).DollarCreated
                    DRBoAAAUPricingInputTrn.DollarReinvest = v_DTUPI(iR).DollarReinvest
                    DRBoAAAUPricingInputTrn.DollarRedeem = v_DTUPI(iR).DollarRedeem
                    DRBoAAAUPricingInputTrn.DollarBonus = v_DTUPI(iR).DollarBonus
                    DRBoAAAUPricingInputTrn.SettleDate = v_DTUPI(iR).SettleDate
                    DRBoAAAUPricingInputTrn.EqualCreditAmt = v_DTUPI(iR).EqualCreditAmt
                    DRBoAAAUPricingInputTrn.EqualCreditUnit = v_DTUPI(iR).EqualCreditUnit
                    DRBoAAAUPricingInputTrn.ContRedeemAmt = v_DTUPI(iR).ContRedeemAmt
                    DRBoAAAUPricingInputTrn.ContRedeemUnit = v_DTUPI(iR).ContRedeemUnit
                    DRBoAAAUPricingInputTrn.KeyInDate = RiskkUtility.G_dtSysNow
                    DRBoAAAUPricingInputTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End If

                ' Each row is written immediately within the scope instead of in one batch after
                ' the loop.
                AdptBoAAAUPricingInputTrn.Update(DRBoAAAUPricingInputTrn)

            Next iR

            ' Complete is reached only after every row was written without hitting a closed
            ' record.
            ts.Complete()

            sMesg = (LastR + 1) & " Unit Prcing Input Record Added/Updated"

        End Using

        UpdateUnitPricingInputTrn = sMesg
    End Function

    ''' <summary>
    ''' Upserts limit input rows the same way, keyed on fund and valuation date only. This path runs
    ''' no closed-fund check.
    ''' </summary>
    Public Function UpdateUnitPricingInputTrnLimit(ByVal v_DTUPI As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable) As String
        Dim sMesg As String
        Dim iR As Int32 = 0
        Dim LastR As Int32 = 0
        Dim tso As TransactionOptions
        Dim tspTransactiontime As TimeSpan
        Dim ts As TransactionScope

        Dim DTBoAAAUPricingInputTrnLimit As DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        Dim AdptBoAAAUPricingInputTrnLimit As DsProGenUpTableAdapters.BoAAAUPricingInputTrnLimitTableAdapter
        Dim DRBoAAAUPricingInputTrnLimit As DsProGenUp.BoAAAUPricingInputTrnLimitRow

        Dim DTBoAAAUPricingTrn As DsProGenUp.BoAAAUPricingTrnDataTable
        Dim AdptBoAAAUPricingTrn As DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter

        LastR = v_DTUPI.Rows.Count - 1

        tspTransactiontime = New TimeSpan(0, 0, 50)

        tso = New TransactionOptions
        tso.IsolationLevel = System.Transactions.IsolationLevel.Serializable

        ts = New TransactionScope

        DTBoAAAUPricingInputTrnLimit = New DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        AdptBoAAAUPricingInputTrnLimit = New DsProGenUpTableAdapters.BoAAAUPricingInputTrnLimitTableAdapter
        AdptBoAAAUPricingInputTrnLimit.Connection = RiskkCommon.GetConnection

        DTBoAAAUPricingTrn = New DsProGenUp.BoAAAUPricingTrnDataTable
        AdptBoAAAUPricingTrn = New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        AdptBoAAAUPricingTrn.Connection = RiskkCommon.GetConnection

        Using ts

            For iR = 0 To LastR
                ' The arguments go in date-then-fund order, although the method name lists fund
                ' first.
                DTBoAAAUPricingInputTrnLimit = AdptBoAAAUPricingInputTrnLimit.GetLimitDataByFundByDate(v_DTUPI(iR).qValDate, v_DTUPI(iR).qFundCode)

                ' With no limit row for the fund and date, a new row is built from the input and
                ' stamped with key-in time and user.
                If DTBoAAAUPricingInputTrnLimit.Rows.Count = 0 Then
                    DRBoAAAUPricingInputTrnLimit = DTBoAAAUPricingInputTrnLimit.NewBoAAAUPricingInputTrnLimitRow
                    DRBoAAAUPricingInputTrnLimit.qValDate = v_DTUPI(iR).qValDate
                    DRBoAAAUPricingInputTrnLimit.qFundCode = v_DTUPI(iR).qFundCode
                    DRBoAAAUPricingInputTrnLimit.UnitsCreated = v_DTUPI(iR).UnitsCreated
                    DRBoAAAUPricingInputTrnLimit.UnitsReinvest = v_DTUPI(iR).UnitsReinvest
                    DRBoAAAUPricingInputTrnLimit.UnitsRedeem = v_DTUPI(iR).UnitsRedeem
                    DRBoAAAUPricingInputTrnLimit.UnitsBonus = v_DTUPI(iR).UnitsBonus
                    DRBoAAAUPricingInputTrnLimit.FlagUnitBonus = v_DTUPI(iR).FlagUnitBonus
                    DRBoAAAUPricingInputTrnLimit.FlagUnitOnly = v_DTUPI(iR).FlagUnitOnly
                    DRBoAAAUPricingInputTrnLimit.FlagRedeemUnitOnly = v_DTUPI(iR).FlagRedeemUnitOnly
                    DRBoAAAUPricingInputTrnLimit.DollarCreated = v_DTUPI(iR).DollarCreated
                    DRBoAAAUPricingInputTrnLimit.DollarReinvest = v_DTUPI(iR).DollarReinvest
                    DRBoAAAUPricingInputTrnLimit.DollarRedeem = v_DTUPI(iR).DollarRedeem
                    DRBoAAAUPricingInputTrnLimit.DollarBonus = v_DTUPI(iR).DollarBonus
                    DRBoAAAUPricingInputTrnLimit.SettleDate = v_DTUPI(iR).SettleDate
                    DRBoAAAUPricingInputTrnLimit.EqualCreditAmt = v_DTUPI(iR).EqualCreditAmt
                    DRBoAAAUPricingInputTrnLimit.EqualCreditUnit = v_DTUPI(iR).EqualCreditUnit
                    DRBoAAAUPricingInputTrnLimit.ContRedeemAmt = v_DTUPI(iR).ContRedeemAmt
                    DRBoAAAUPricingInputTrnLimit.ContRedeemUnit = v_DTUPI(iR).ContRedeemUnit
                    DRBoAAAUPricingInputTrnLimit.KeyInDate = RiskkUtility.G_dtSysNow
                    DRBoAAAUPricingInputTrnLimit.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    DTBoAAAUPricingInputTrnLimit.Rows.Add(DRBoAAAUPricingInputTrnLimit)
                Else
                    ' An existing limit row keeps its key fields. Every other field, settle date
                    ' included, is replaced.
                    DRBoAAAUPricingInputTrnLimit = DTBoAAAUPricingInputTrnLimit(0)
                    DRBoAAAUPricingInputTrnLimit.UnitsCreated = v_DTUPI(iR).UnitsCreated
                    DRBoAAAUPricingInputTrnLimit.UnitsReinvest = v_DTUPI(iR).UnitsReinvest
                    DRBoAAAUPricingInputTrnLimit.UnitsRedeem = v_DTUPI(iR).UnitsRedeem
                    DRBoAAAUPricingInputTrnLimit.UnitsBonus = v_DTUPI(iR).UnitsBonus
                    DRBoAAAUPricingInputTrnLimit.FlagUnitBonus = v_DTUPI(iR).FlagUnitBonus
                    DRBoAAAUPricingInputTrnLimit.FlagUnitOnly = v_DTUPI(iR).FlagUnitOnly
                    DRBoAAAUPricingInputTrnLimit.FlagRedeemUnitOnly = v_DTUPI(iR).FlagRedeemUnitOnly
                    DRBoAAAUPricingInputTrnLimit.DollarCreated = v_DTUPI(iR).DollarCreated
                    DRBoAAAUPricingInputTrnLimit.DollarReinvest = v_DTUPI(iR).DollarReinvest
                    DRBoAAAUPricingInputTrnLimit.DollarRedeem = v_DTUPI(iR).DollarRedeem
                    DRBoAAAUPricingInputTrnLimit.DollarBonus = v_DTUPI(iR).DollarBonus
                    DRBoAAAUPricingInputTrnLimit.SettleDate = v_DTUPI(iR).SettleDate
                    DRBoAAAUPricingInputTrnLimit.EqualCreditAmt = v_DTUPI(iR).EqualCreditAmt
                    DRBoAAAUPricingInputTrnLimit.EqualCreditUnit = v_DTUPI(iR).EqualCreditUnit
                    DRBoAAAUPricingInputTrnLimit.ContRedeemAmt = v_DTUPI(iR).ContRedeemAmt
                    DRBoAAAUPricingInputTrnLimit.ContRedeemUnit = v_DTUPI(iR).ContRedeemUnit
                    DRBoAAAUPricingInputTrnLimit.KeyInDate = RiskkUtility.G_dtSysNow
                    DRBoAAAUPricingInputTrnLimit.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End If

                ' Written per row within the scope. Complete below is reached only if no write
                ' throws.
                AdptBoAAAUPricingInputTrnLimit.Update(DRBoAAAUPricingInputTrnLimit)

            Next iR

            ts.Complete()

            ' For example, three input rows give LastR = 2 and the message "3 Unit Prcing Input
            ' Record Added/Updated".
            sMesg = (LastR + 1) & " Unit Prcing Input Record Added/Updated"

        End Using

        UpdateUnitPricingInputTrnLimit = sMesg
    End Function


    ''' <summary>
    ''' Returns a price, not a computed factor. v_iPricingMode 0 uses the record on v_dtValDate, and
    ''' any other mode uses the record on that record's LastValDate. v_iPricingType 0 picks
    ''' BuyPrice, and any other type picks SellPrice.
    ''' </summary>
    Public Function GetUnitCreationMultipler(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iPricingMode As Integer, ByVal v_iPricingType As Integer) As Double

        Dim dMultiplier = 0.0#
        Dim AdptBoAAAUPricingTrn As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter()
        Dim DTBoAAAUPricingTrn As DsProGenUp.BoAAAUPricingTrnDataTable
        Dim dPrice As Double = 0.0#
        AdptBoAAAUPricingTrn.Connection = RiskkCommon.GetConnection()
        DTBoAAAUPricingTrn = AdptBoAAAUPricingTrn.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        ' A missing pricing record gives 0, which callers cannot tell apart from a real zero
        ' price.
        If DTBoAAAUPricingTrn.Rows.Count = 0 Then
            dMultiplier = 0.0#
            Return dMultiplier
        End If
        If v_iPricingMode = 0 Then
            If v_iPricingType = 0 Then
                dPrice = DTBoAAAUPricingTrn(0).BuyPrice
            Else
                dPrice = DTBoAAAUPricingTrn(0).SellPrice
            End If

        Else
            ' The record at LastValDate is the previous pricing run for the fund. If it is
            ' missing, 0 is returned as well.
            Dim DrUP2Row As DsProGenUp.BoAAAUPricingTrnDataTable = AdptBoAAAUPricingTrn.GetDataByDateByFund(DTBoAAAUPricingTrn(0).LastValDate, v_sFundCode)
            If DrUP2Row.Rows.Count = 0 Then
                dMultiplier = 0.0#
                Return dMultiplier
            End If
            If v_iPricingType = 0 Then
                dPrice = DrUP2Row(0).BuyPrice
            Else
                dPrice = DrUP2Row(0).SellPrice
            End If


        End If
        ' For example, mode 1 with type 1 returns the previous run's SellPrice unchanged.
        dMultiplier = dPrice
        Return dMultiplier
    End Function


End Class
End Namespace
