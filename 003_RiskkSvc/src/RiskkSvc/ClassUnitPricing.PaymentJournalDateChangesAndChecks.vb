' Builds and posts a fund's payment journal from individual fee, charge and GST amounts. It also
' reverses a fund's manual journals for one date, lists open-state unit pricing records, moves an
' open unit pricing record and its linked rows to a new valuation date, and rewrites pay and
' settle dates on selected transactions. The date changes each run inside their own
' TransactionScope, so a failure part-way rolls back every row touched. The private helpers read
' and write class-level state (VarExtFlag, VarBaseUnitPrice, VarNewCapital, VarCheckVal and
' others) shared with the rest of ClassUnitPricing. GetMCBaseUnitPrice has to run before
' CalcMultiClassValue, because the latter divides by the price the former loads.
Imports System.ServiceModel
Imports ValmeLor.ClassCommonLib 'Add to ensure the Round-Off is using a correct methodology
Imports System.Timespan


Imports System.Data
Imports System.Data.SqlClient

Imports System.Transactions 'Added for initializing transaction

Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

#Region "PRICE INPUT VARIABLES"

#End Region

#Region "NON INVESTMENT VALUE"

#End Region

#Region "BASE FUND UNIT CALCULATION"

#End Region

#Region "NEW BASE FUND UNIT ALLOCATION"

#End Region

#Region "Checking Variable"
#End Region


    ''' <summary>
    ''' Turns each non-zero amount into one balanced debit/credit pair and posts all pairs as a
    ''' single manual journal through ClassAccounting.CreateManualJournal. Debit codes mostly come
    ''' from the "PMT" mapping rows, keyed by UPricingColName, and the credit side is the fixed code
    ''' "500000". An amount whose mapping row is absent makes the Select(...)(0) index throw. The
    ''' result is True when posting succeeds, or when every amount is zero and nothing is posted.
    ''' </summary>
    Public Function CreatePaymentJournal(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_dManagerFee As Double, ByVal v_dManagerRebate As Double, ByVal v_dTrusteeFee As Double, _
                                             ByVal v_dTaxation As Double, ByVal v_dAuditorFee As Double, ByVal v_dCustodianFee As Double, ByVal v_dBrokerageFee As Double, _
                                             ByVal v_dDistriInc As Double, ByVal v_dBankCharges As Double, ByVal v_dCDSTransfer As Double, ByVal v_dOthCharges1 As Double, _
                                             ByVal v_dOthCharges2 As Double, ByVal v_dLicenseFee As Double, ByVal v_dGSTManagerFee As Double, ByVal v_dGSTTrusteeFee As Double, ByVal v_dGSTAuditorFee As Double, _
                                             ByVal v_dGSTCustodianFee As Double, ByVal v_dGSTBrokerageFee As Double, ByVal v_dGSTBankCharges As Double, ByVal v_dGSTOthCharges1 As Double, ByVal v_dGSTOthCharges2 As Double, _
                                             ByVal v_dGSTLicenseFee As Double, ByVal v_iUTFlag As Integer, ByRef r_sJournalID As String, ByVal v_dPeformanceFee As Double, ByVal v_dGSTPeformanceFee As Double) As Boolean
        Try
            CreatePaymentJournal = False
            ' The eight lists are parallel. Each branch below adds exactly one item to every list,
            ' so index i in all of them describes the same debit/credit pair. A branch that
            ' skipped one list would misalign every pair after it.
            Dim ListDebitGLCode As New ArrayList
            Dim ListCreditGLCode As New ArrayList
            Dim ListDebitAmnt As New ArrayList
            Dim ListCreditAmnt As New ArrayList
            Dim ListDebitText As New ArrayList
            Dim ListCreditText As New ArrayList
            Dim ListDebitSubAcCode As New ArrayList
            Dim ListCreditSubAcCode As New ArrayList
            Dim sText As String = ""
            Dim sFundCur As String

            ' The fund currency is looked up once and passed to the journal posting as the
            ' journal's currency.
            sFundCur = GetFundCurrency(v_sFundCode)
            ' Cleared up front so that a call with all-zero amounts returns an empty journal ID
            ' instead of whatever the caller passed in.
            r_sJournalID = ""

            Dim DoJournal As New DsProGenUp.BoAAAUPricingJournalSdfDataTable
            Dim DrJournal As DsProGenUp.BoAAAUPricingJournalSdfRow
            Dim DaJournal As New DsProGenUpTableAdapters.BoAAAUPricingJournalSdfTableAdapter
            DaJournal.Connection = GetConnection()
            ' Loads every mapping row for journal group "PMT" once. The branches below then search
            ' this in-memory table instead of querying again.
            DoJournal = DaJournal.GetDataByJournalGrp("PMT")
            ' This detached row is replaced by a Select result in every branch that reads
            ' DrJournal, so its own values are never used.
            DrJournal = DoJournal.NewBoAAAUPricingJournalSdfRow()

            Dim sPrefix As String = ""
            ' With v_iUTFlag = 1 a line reads e.g. "UNIT PRICING : PAYMENT OF TRUSTEE FEE"; any
            ' other flag value gives just "PAYMENT OF TRUSTEE FEE".
            sPrefix = IIf(v_iUTFlag = 1, "UNIT PRICING : ", "")
            If DoJournal.Rows.Count > 0 Then
                ' The test is <> 0, so negative amounts also produce entries, with the same
                ' debit/credit direction as positive ones.
                If v_dManagerFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'MngFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF MANAGEMENT FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dManagerFee)
                    ListCreditAmnt.Add(v_dManagerFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dManagerRebate <> 0 Then
                    ' A rebate posts in the opposite direction to the fee. "500000" is debited and
                    ' the code mapped to 'MngRebate' is credited.
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'MngRebate'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF MANAGEMENT FEE REBATE"
                    ListDebitGLCode.Add("500000")
                    ListCreditGLCode.Add(DrJournal.DebitGLCode)
                    ListDebitAmnt.Add(v_dManagerRebate)
                    ListCreditAmnt.Add(v_dManagerRebate)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dTrusteeFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'TrusteeFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF TRUSTEE FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dTrusteeFee)
                    ListCreditAmnt.Add(v_dTrusteeFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dTaxation <> 0 Then
                    ' The mapping key for taxation is 'TaxIncToday', not a name derived from the
                    ' parameter.
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'TaxIncToday'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF TAXATION"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dTaxation)
                    ListCreditAmnt.Add(v_dTaxation)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dAuditorFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'AuditorFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF AUDITOR FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dAuditorFee)
                    ListCreditAmnt.Add(v_dAuditorFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dCustodianFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'CustodianFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF CUSTODIAN FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dCustodianFee)
                    ListCreditAmnt.Add(v_dCustodianFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dBrokerageFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'BrokerageFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF BROKERAGE FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dBrokerageFee)
                    ListCreditAmnt.Add(v_dBrokerageFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dDistriInc <> 0 Then
                    ' Distribution income is looked up under the key 'Distribution'.
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'Distribution'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF DISTRIBUTION INCOME"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dDistriInc)
                    ListCreditAmnt.Add(v_dDistriInc)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dBankCharges <> 0 Then
                    ' Bank charges and CDS transfer use fixed debit codes and no mapping lookup,
                    ' so they post even when the mapping table has no row for them. DrJournal is
                    ' left unchanged here.
                    sText = sPrefix & "PAYMENT OF BANK CHARGES"
                    ListDebitGLCode.Add("710102")
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dBankCharges)
                    ListCreditAmnt.Add(v_dBankCharges)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dCDSTransfer <> 0 Then
                    sText = sPrefix & "PAYMENT OF CDS TRANSFER"
                    ListDebitGLCode.Add("710121")
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dCDSTransfer)
                    ListCreditAmnt.Add(v_dCDSTransfer)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dOthCharges1 <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'OthCharges1'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    ' The text comes from the mapping row's Description, upper-cased. For example,
                    ' a Description of "Stamp duty" gives "PAYMENT OF STAMP DUTY".
                    sText = sPrefix & "PAYMENT OF " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dOthCharges1)
                    ListCreditAmnt.Add(v_dOthCharges1)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If
                If v_dOthCharges2 <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'OthCharges2'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dOthCharges2)
                    ListCreditAmnt.Add(v_dOthCharges2)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If
                If v_dLicenseFee <> 0 Then
                    ' License fees are mapped under the key 'LicensesFees'.
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'LicensesFees'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF LICENSE FEE"
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dLicenseFee)
                    ListCreditAmnt.Add(v_dLicenseFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dPeformanceFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'PerfFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    ' Like the other-charge lines, the performance-fee text takes its wording from
                    ' the mapping row's Description.
                    sText = sPrefix & "PAYMENT OF " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.DebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dPeformanceFee)
                    ListCreditAmnt.Add(v_dPeformanceFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                ' Each GST line reuses its fee's mapping row but debits GSTDebitGLCode instead of
                ' DebitGLCode. One row per fee therefore carries both codes.
                If v_dGSTManagerFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'MngFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON MANAGEMENT FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTManagerFee)
                    ListCreditAmnt.Add(v_dGSTManagerFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dGSTTrusteeFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'TrusteeFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON TRUSTEE FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTTrusteeFee)
                    ListCreditAmnt.Add(v_dGSTTrusteeFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dGSTAuditorFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'AuditorFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON AUDITOR FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTAuditorFee)
                    ListCreditAmnt.Add(v_dGSTAuditorFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dGSTCustodianFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'CustodianFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON CUSTODIAN FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTCustodianFee)
                    ListCreditAmnt.Add(v_dGSTCustodianFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If

                If v_dGSTBrokerageFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'BrokerageFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON BROKERAGE FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTBrokerageFee)
                    ListCreditAmnt.Add(v_dGSTBrokerageFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dGSTBankCharges <> 0 Then
                    ' GST on bank charges also uses a fixed debit code with no mapping lookup.
                    sText = sPrefix & "PAYMENT OF GST ON BANK CHARGES"
                    ListDebitGLCode.Add("710876")
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTBankCharges)
                    ListCreditAmnt.Add(v_dGSTBankCharges)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")
                End If
                If v_dGSTOthCharges1 <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'OthCharges1'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    ' The text is built as "PAYMENT OF GST ON " plus the upper-cased mapping
                    ' Description.
                    sText = sPrefix & "PAYMENT OF GST ON " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTOthCharges1)
                    ListCreditAmnt.Add(v_dGSTOthCharges1)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If
                If v_dGSTOthCharges2 <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'OthCharges2'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTOthCharges2)
                    ListCreditAmnt.Add(v_dGSTOthCharges2)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If
                If v_dGSTLicenseFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'LicensesFees'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON LICENSE FEE"
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTLicenseFee)
                    ListCreditAmnt.Add(v_dGSTLicenseFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If

                If v_dGSTPeformanceFee <> 0 Then
                    DrJournal = DirectCast(DoJournal.Select("UPricingColName = 'PerfFee'")(0), DsProGenUp.BoAAAUPricingJournalSdfRow)
                    sText = sPrefix & "PAYMENT OF GST ON " & UCase(DrJournal.Description)
                    ListDebitGLCode.Add(DrJournal.GSTDebitGLCode)
                    ListCreditGLCode.Add("500000")
                    ListDebitAmnt.Add(v_dGSTPeformanceFee)
                    ListCreditAmnt.Add(v_dGSTPeformanceFee)
                    ListDebitText.Add(sText)
                    ListCreditText.Add(sText)
                    ListDebitSubAcCode.Add("000")
                    ListCreditSubAcCode.Add("000")

                End If

                ' Posting happens only when at least one pair exists. If all amounts are zero, the
                ' function returns True, r_sJournalID stays "", and nothing is written.
                If ListDebitGLCode.Count <> 0 Then
                    Dim objAccounting As New ClassAccounting
                    ' The posting result becomes this function's result, and r_sJournalID is
                    ' handed to CreateManualJournal along with the lists.
                    CreatePaymentJournal = objAccounting.CreateManualJournal(v_sFundCode, v_dtAccDate, sFundCur, 500, "P", ListDebitText, ListCreditText, _
                                                                ListDebitGLCode, ListCreditGLCode, ListDebitAmnt, ListCreditAmnt, ListDebitSubAcCode, ListCreditSubAcCode, r_sJournalID, False, Nothing, Nothing, True, "")

                Else
                    CreatePaymentJournal = True
                End If
            Else
                ' An empty "PMT" mapping aborts the call even when every amount is zero, because
                ' this check runs before any amount is examined.
                Throw New Exception("Unable to retrieve Journal GL Code!")
            End If
        Catch ex As Exception
            ' A bare Throw rethrows the exception with its original stack trace; the Try block
            ' adds no handling of its own.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Reverses the fund's manual journal entries through ClassAccounting.RevManualJournal and
    ''' returns the Long ID that call writes into iAutoID. A False result from the reversal is
    ''' turned into an exception, so callers only ever see a successful ID.
    ''' </summary>
    Private Function ClearUTManJournalByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_iUPFlag As Integer) As Long
        Dim DaMnJnlTRn As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim DoMnJnlTRn As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

        DaMnJnlTRn.Connection = GetConnection()

        Dim objAccounting As New ClassAccounting
        Dim iAutoID As Long

        ' The same date is passed as both range bounds, so only entries on v_dtValDate are
        ' reversed. v_iUPFlag is forwarded unchanged.
        If Not objAccounting.RevManualJournal(v_sFundCode, v_dtValDate, v_dtValDate, v_iUPFlag, iAutoID) Then
            Throw New Exception("Process Abort! Unable to reverse manual journal entries.")
        End If

        ClearUTManJournalByFund = iAutoID
    End Function

    ''' <summary>
    ''' Fills the open-state count rows for the company in g_CompanyID and returns the table.
    ''' r_bMultipleOpen is True whenever the query returns at least one row; the stored procedure
    ''' alone decides which rows qualify.
    ''' </summary>
    Public Function GetMultipleOpenStateUnitPricingList(ByRef r_bMultipleOpen As Boolean) As DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable
        r_bMultipleOpen = False
        Dim dtOpenState As New DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable
        Dim DaOpenState As New DsProGenUpTableAdapters.pBoAAAUPricingTrnSelectOpenStateCountTableAdapter
        DaOpenState.Connection = GetConnection()
        DaOpenState.Fill(dtOpenState, g_CompanyID)
        If dtOpenState.Rows.Count > 0 Then r_bMultipleOpen = True

        GetMultipleOpenStateUnitPricingList = dtOpenState
    End Function

    ''' <summary>
    ''' Returns False when the valuation date lies after the business date of the fund's cycle, and
    ''' True otherwise. With a business date of the 10th, a valuation date of the 11th gives False
    ''' and the 10th itself gives True.
    ''' </summary>
    Private Function GetBizDateCheck(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As Boolean
        Dim iFundCycle As Integer = 0
        iFundCycle = GetFundCycle(v_sFundCode)
        If v_dtValDate > GetBoBizDate(iFundCycle, 0) Then
            GetBizDateCheck = False
        Else
            GetBizDateCheck = True
        End If
    End Function


#Region "UNIT PRICING : ASSIST USER WITH UP WITHOUT COMPLETE ALL PRE-STEPS AND CLICK NEXT TO MOVE FROM ONE TABS TO ANOTHER"
    ''' <summary>
    ''' Moves an open unit pricing record from v_dtCurValDate to v_dtNewValDate. When UPMethod = 2
    ''' it also moves the linked "CN" records, and when ExtFlag = 2 it moves the MCR extension row.
    ''' Every update happens inside one scope, so any exception before Complete leaves all rows on
    ''' the old date.
    ''' </summary>
    Public Function ChangeUnitPricingValDate(ByVal v_sFundCode As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date) As Boolean
        Try
            ChangeUnitPricingValDate = False

            ' Required joins an ambient transaction if the caller already has one; otherwise a new
            ' one is started. The TimeSpan(0, 5, 0) timeout is five minutes.
            Dim UPVal As New System.Transactions.TransactionScope(TransactionScopeOption.Required, New System.TimeSpan(0, 5, 0))

            Using (UPVal)
                Dim UPDa As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
                UPDa.Connection = GetConnection()
                'Changing Val Date
                If UPDa.GetDataByDateByFund(v_dtNewValDate, v_sFundCode).Rows.Count > 0 Then
                    ' The new date must be free for this fund. A record already on that date stops
                    ' the move before anything is changed.
                    Throw New Exception(v_dtNewValDate & " For Fund " & v_sFundCode & " Already Exist, Unable to Change Date")
                End If

                Dim UPDo As DsProGenUp.BoAAAUPricingTrnDataTable = UPDa.GetDataByDateByFund(v_dtCurValDate, v_sFundCode)
                If UPDo.Rows.Count > 0 Then
                    ' Only records whose CloseFlag is "N" may be moved; a closed record raises
                    ' "Record Must be in Open State".
                    If UPDo(0).CloseFlag = "N" Then
                        UPDo(0).qValDate = v_dtNewValDate
                        ' The previous valuation date depends on the new date, so it is recomputed
                        ' with GetLstVal instead of being kept from the old record.
                        UPDo(0).LastValDate = CDate(UPDa.GetLstVal(v_dtNewValDate, v_sFundCode))
                        UPDa.Update(UPDo)
                        'Changing For CN Fund UT 
                        If UPDo(0).UPMethod = 2 Then
                            Dim TGDo As New DsProGenUp.BoAAAUPricingTrnDataTable
                            ' Linked records are found by reference fund code, the old date and
                            ' "CN". Each one gets a LastValDate looked up with its own
                            ' RefFundCode, not the parent fund's.
                            TGDo = UPDa.GetDataByRefFundCodeNDate(v_sFundCode, v_dtCurValDate, "CN")
                            If TGDo.Rows.Count > 0 Then
                                For j As Integer = 0 To TGDo.Rows.Count - 1
                                    TGDo(j).qValDate = v_dtNewValDate
                                    TGDo(j).LastValDate = CDate(UPDa.GetLstVal(v_dtNewValDate, TGDo(j).RefFundCode))
                                Next
                                UPDa.Update(TGDo)
                            End If
                        End If
                        ''----Changing for MCR Ext Field Work

                        If UPDo(0).ExtFlag = 2 Then
                            Dim MCRUPTrnEx As New DsProGenUp.BoAAAUPricingTrnMCRExtDataTable
                            Dim MCRUPTrnExDa As New DsProGenUpTableAdapters.BoAAAUPricingTrnMCRExtTableAdapter
                            MCRUPTrnExDa.Connection = GetConnection()
                            ' The extension row is fetched by fund and the old date, and row (0)
                            ' is assumed to exist. If it is absent, the index throws and the whole
                            ' scope rolls back.
                            MCRUPTrnEx = MCRUPTrnExDa.GetDataByFundNDate(UPDo(0).qFundCode, v_dtCurValDate)
                            MCRUPTrnEx(0).qValDate = v_dtNewValDate
                            MCRUPTrnExDa.Update(MCRUPTrnEx)
                        End If
                        ChangeUnitPricingValDate = True
                    Else
                        Throw New Exception("Record Must be in Open State")
                    End If
                Else
                    Throw New Exception("Record Not Found, Unable to Modify")
                End If

                ' Complete marks the scope to commit when it is disposed. Without this call,
                ' leaving the Using block rolls back every update above.
                UPVal.Complete()
            End Using

        Catch ex As Exception
            Throw
        End Try

    End Function
#End Region


    ''' <summary>
    ''' Runs only when VarExtFlag = 1. It takes the base fund's BuyPrice on VarValDate as
    ''' VarBaseUnitPrice, or 0 when the base fund has no record for that date.
    ''' </summary>
    Private Sub GetMCBaseUnitPrice()
        If VarExtFlag = 1 Then
            Dim UPDa As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
            Dim UPDo As New DsProGenUp.BoAAAUPricingTrnDataTable

            UPDa.Connection = GetConnection()
            UPDo = UPDa.GetDataByDateByFund(VarValDate, VarBaseFundCode)
            If UPDo.Rows.Count > 0 Then
                VarBaseUnitPrice = UPDo(0).BuyPrice
            Else
                VarBaseUnitPrice = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' For VarExtFlag = 1 it derives base units and market value from the day's dollar flows and
    ''' the base unit price. For example, flows summing to 1000 at a price of 2.5 give 400 new
    ''' units; with 600 units brought forward the holding is 1000 and VarBaseMV is 2500.
    ''' </summary>
    Private Sub CalcMultiClassValue()
        If VarExtFlag = 1 Then
            ' New capital is the sum of the six dollar flows: bonus, created, redeem, reinvest,
            ' equalisation credit and contra redeem.
            VarNewCapital = VarInDollarBonus + VarInDollarCreated + VarInDollarRedeem + VarInDollarReInvest + VarInDollarEqualCredit + VarInDollarContRedeem
            ' IIf evaluates both branches, so the Double division still runs when the price is 0,
            ' yielding Infinity or NaN rather than an exception; the 0 branch is then the value
            ' chosen.
            VarNewBaseUnit = RndMoney(IIf(VarBaseUnitPrice = 0, 0, VarNewCapital / VarBaseUnitPrice))
            VarBaseUnitHold = VarBaseUnitBF + VarNewBaseUnit
            VarBaseMV = RndMoney(VarBaseUnitHold * VarBaseUnitPrice)
            ' Other asset value is the plain sum of the eight market-value variables, with no
            ' rounding applied.
            VarOtherAssetValue = VarEquityLocal + VarEquityFX + VarBondLocal + VarBondFX + VarTrusts + VarRepo + VarDev + VarOthersMV
        End If
    End Sub

#Region "UNIT PRICING : MULTIPLE SETTLE DATE UPDATE ON SELECTED TRANSACTION"
    ''' <summary>
    ''' For each row whose "Select" column is True, it updates the position's pay date by
    ''' qEventTrxID. When v_bSettled is set, it also updates the settlement dates by SettleID. The
    ''' WCF caller's identity name and G_dtSysNow are stamped on each update, and all rows share one
    ''' transaction scope.
    ''' </summary>
    Public Function UPChangeSettleDate(ByVal v_DT As DataTable, ByVal v_bSettled As Boolean, ByVal v_bBulkChange As Boolean, ByVal v_dtBulkSettleDate As Date) As Boolean
        Try
            UPChangeSettleDate = False

            Using Verify As New System.Transactions.TransactionScope(TransactionScopeOption.Required, New System.TimeSpan(0, 5, 0))
                Dim PositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                Dim SettlementTrn As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter

                PositionTrn.Connection = GetConnection()
                SettlementTrn.Connection = GetConnection()

                For i As Integer = 0 To v_DT.Rows.Count - 1

                    'Change PayDateByEventTRXID
                    If v_DT.Rows(i)("Select") Then
                        ' In bulk mode every selected row gets v_dtBulkSettleDate; otherwise each
                        ' row uses its own PayDate. Because IIf evaluates both branches, the
                        ' PayDate column is read even in bulk mode, so it must exist in v_DT.
                        PositionTrn.UpdatePayDateByEventTRXID(IIf(v_bBulkChange, v_dtBulkSettleDate, v_DT.Rows(i)("PayDate")), ServiceSecurityContext.Current.PrimaryIdentity.Name, G_dtSysNow, v_DT.Rows(i)("qEventTrxID"))

                        'Change SettleDate
                        If v_bSettled Then
                            ' The same chosen date is passed for both date arguments, so the two
                            ' settlement date fields end up equal.
                            SettlementTrn.UpdateSettleDateByEventID(IIf(v_bBulkChange, v_dtBulkSettleDate, v_DT.Rows(i)("PayDate")), IIf(v_bBulkChange, v_dtBulkSettleDate, v_DT.Rows(i)("PayDate")), _
                                                                       G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_DT.Rows(i)("SettleID"))
                        End If
                    End If
                Next

                ' Without Complete, disposing the scope rolls back every pay and settle date
                ' update made in the loop.
                Verify.Complete()
            End Using

            ' True is set only after the scope has been disposed without an exception.
            UPChangeSettleDate = True
        Catch ex As System.Data.SqlClient.SqlException
            ' SQL errors reach the caller as a plain Exception whose message begins "Sql Error -
            ' "; other exceptions are rethrown unchanged.
            Throw New Exception("Sql Error - " & ex.Message)
        Catch ex As Exception
            Throw
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Runs the valuation check for VarValDate and VarFundCode with fixed remaining arguments.
    ''' VarCheckVal becomes IncRecCnt plus LstValRecCnt from the first row (e.g. 3 + 2 = 5), or 0
    ''' when no row returns.
    ''' </summary>
    Private Sub GetCheckVal()
        Dim DoChk As New DsProGenUp.sp_BoValuationCheckDataTable
        DoChk = (New DsProGenUpTableAdapters.sp_BoValuationCheckTableAdapter With {.Connection = GetConnection()}).GetData(VarValDate, VarFundCode, -1, "", 0, "")
        If DoChk.Rows.Count > 0 Then
            VarCheckVal = DoChk(0).IncRecCnt + DoChk(0).LstValRecCnt
        Else
            VarCheckVal = 0
        End If
    End Sub
End Class
End Namespace
